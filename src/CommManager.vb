' Drives the serial RFID reader for Form1: lists the ports, opens one with the settings Form1 gives
' as strings, and passes on what the reader sends.
Public Class CommManager
    Public BaudRate As String
    Public DataBits As String
    Public Parity As String
    Public StopBits As String
    Public PortName As String
    Public DisplayWindow As RichTextBox
    Public rfidDisplay As TextBox
    ' Form1 sets this False while it closes and reopens the port.
    Public readRfid As Boolean
    Private comPort As New IO.Ports.SerialPort
    ' SerialPort.DataReceived isn't raised under Mono, so the port is read on the form's thread.
    Private WithEvents readTimer As New Timer With {.Interval = 100, .Enabled = True}

    Public Sub SetPortNameValues(ByVal portList As ComboBox)
        For Each name As String In IO.Ports.SerialPort.GetPortNames()
            portList.Items.Add(name)
        Next
    End Sub

    Public Sub OpenPort()
        ' A port that can't be opened is told in the display window, and no port stays open.
        Try
            comPort.PortName = PortName
            comPort.BaudRate = Integer.Parse(BaudRate)
            comPort.DataBits = Integer.Parse(DataBits)
            comPort.Parity = [Enum].Parse(GetType(IO.Ports.Parity), Parity)
            comPort.StopBits = [Enum].Parse(GetType(IO.Ports.StopBits), StopBits)
            comPort.Open()
        Catch ex As Exception
            DisplayWindow.AppendText(ex.Message & vbNewLine)
        End Try
    End Sub

    Public Sub ClosePort()
        If comPort.IsOpen Then
            comPort.Close()
        End If
    End Sub

    Private Sub readTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles readTimer.Tick
        If readRfid AndAlso comPort.IsOpen AndAlso comPort.BytesToRead > 0 Then
            Dim data As String = comPort.ReadExisting()
            DisplayWindow.AppendText(data)
            rfidDisplay.AppendText(data)
        End If
    End Sub
End Class
