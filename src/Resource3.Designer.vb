Namespace My.Resources

    'Reads the pictures of Resource3.resx, as the strongly typed resource generator writes it.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Class Resource3

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("rfid_Utility.Resource3", GetType(Resource3).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Shared ReadOnly Property serial1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("serial1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property usb2_4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("usb2_4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
