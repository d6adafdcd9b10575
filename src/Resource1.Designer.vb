Namespace My.Resources

    'Reads the pictures of Resource1.resx, as the strongly typed resource generator writes it.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Class Resource1

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("rfid_Utility.Resource1", GetType(Resource1).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Shared ReadOnly Property bravelin1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bravelin1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
