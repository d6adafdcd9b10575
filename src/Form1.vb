' A Windows form that registers people by RFID card into an Access database through Jet OLE DB,
' and shows a registered person's details when a card number appears in rfidTextBox. A single
' comMangr holds the serial settings, and the form hands it the display box and rfidTextBox.
' Choosing a port closes, configures and reopens it. The database handlers share one connection,
' which Form1_Load creates and each handler closes before reopening. The labels open web pages or
' help PDFs.
Imports System.IO.Ports
Imports System.Data
Imports System.Data.OleDb

Public Class Form1
    ''' <summary>
    ''' One CommManager serves the whole form; each port choice reconfigures it rather than
    ''' replacing it.
    ''' </summary>
    Private comMangr As New CommManager
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's PictureBox keeps a picture it loaded in the background when ImageLocation is
        ' cleared; one loaded at once goes, so Reset and a person without a photo show none.
        imageBox.WaitOnLoad = True
        ImagePictureBox2.WaitOnLoad = True
        'Fill the combobox with the com ports, and set the index 
        Try
            ' Setting SelectedIndex to 0 raises SelectedIndexChanged, which opens the first port
            ' at startup. With no ports listed the assignment throws, and the empty catch leaves
            ' the port closed.
            comMangr.SetPortNameValues(commPortCmbBx)
            commPortCmbBx.SelectedIndex = 0

        Catch ex As Exception


        End Try

        ' Every database handler uses this connection, so the other handlers depend on this
        ' assignment having run first.
        con = New OleDbConnection("Provider=microsoft.Jet.OLEDB.4.0;Data Source=D:\Registration.mdb;Persist Security Info=False;")


    End Sub
    ''' <summary>
    ''' Configures 9600 baud, 8 data bits, no parity and one stop bit, with the port name taken from
    ''' the selected item. If a step fails, the properties set before it stay as they are.
    ''' </summary>
    Private Sub configSerialPort()
        Try
            comMangr.BaudRate = "9600"
            comMangr.DataBits = "8"
            comMangr.Parity = "None"
            comMangr.DisplayWindow = display
            comMangr.rfidDisplay = rfidTextBox
            comMangr.PortName = commPortCmbBx.Items(commPortCmbBx.SelectedIndex).ToString
            comMangr.StopBits = "One"
        Catch ex As Exception
        End Try
    End Sub
    Dim con As OleDbConnection
    ''' <summary>
    ''' Only Button1_Click uses this command, and it clears the parameters each time it runs.
    ''' </summary>
    Dim cmnd As New OleDb.OleDbCommand
    Dim helpfilepath As String = "C:\\RFIDutilityHelp\\"
    Private Sub browsButtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browsButtn.Click
        OpenFileDialog1.Filter = "(*.jpeg;*.gif;*.png;*.jpg;)|*.jpeg;*.gif;*.png;*.jpg;"
        OpenFileDialog1.Title = "Select Photo"
        Dim loadStatus As DialogResult = OpenFileDialog1.ShowDialog
        If loadStatus = System.Windows.Forms.DialogResult.OK Then
            ' The chosen file's path, not the image data, is what Button1_Click later stores in
            ' the photo column.
            imageBox.ImageLocation = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Reading stays off while the port is closed and reconfigured, and resumes only once the port
    ''' has been reopened.
    ''' </summary>
    Private Sub commPortCmbBx_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles commPortCmbBx.SelectedIndexChanged
        comMangr.readRfid = False
        comMangr.ClosePort()
        configSerialPort()
        comMangr.OpenPort()
        comMangr.readRfid = True
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls must follow
    ''' the column order in the insert. A new person always starts with loggedIn set to 'No'.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            con.Close()
            cmnd.CommandText = "Insert into PersonInfo(RFID,Name,Email,ContactNum,Designation,photo,loggedIn) values(?,?,?,?,?,?,'No')"
            cmnd.Parameters.Clear()
            cmnd.Parameters.AddWithValue("@RFID", rfidTxt.Text)
            cmnd.Parameters.AddWithValue("@Name", NameTextBox.Text)
            cmnd.Parameters.AddWithValue("@Email", EmailTextBox.Text)
            cmnd.Parameters.AddWithValue("@ContactNum", CntactNum.Text)
            cmnd.Parameters.AddWithValue("@Designation", DesignationText.Text)
            ' ImageLocation is Nothing when no photo was chosen, so the photo column gets an empty
            ' string instead.
            cmnd.Parameters.AddWithValue("@photo", If(imageBox.ImageLocation, ""))
            con.Open()
            cmnd.Connection = con
            cmnd.ExecuteNonQuery()
            con.Close()
            ' The inputs are cleared only after the insert succeeds. On an error the message is
            ' shown and the entries stay so the user can retry.
            resetRegFields()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing rfidTextBox raises TextChanged, but empty text fails the length test there, so no
    ''' lookup runs.
    ''' </summary>
    Private Sub resetButtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetButtn.Click
        rfidTextBox.Text() = ""
        NameTxtBox2.Text() = ""
        cntactTextBox4.Text() = ""
        EmailTextBox3.Text = ""
        DesignationTextBox2.Text = ""
        ImagePictureBox2.ImageLocation = ""


    End Sub

    Private Sub rfidTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rfidTextBox.TextChanged
        ' A lookup runs only once the text reaches 10 characters. For example, 9 characters does
        ' nothing, and every further change at 10 or more queries again.
        If rfidTextBox.Text <> String.Empty And rfidTextBox.Text.Length >= 10 Then
            ' The previous person's details go before the lookup, so a card with no row shows none.
            NameTxtBox2.Text = ""
            EmailTextBox3.Text = ""
            cntactTextBox4.Text = ""
            DesignationTextBox2.Text = ""
            ImagePictureBox2.ImageLocation = ""
            Try


                Dim txt As String
                con.Close()
                txt = "SELECT * FROM PersonInfo where RFID=?"
                con.Open()
                Dim sqlComd As OleDbCommand = New OleDbCommand(txt, con)
                sqlComd.Parameters.AddWithValue("@RFID", rfidTextBox.Text)
                Dim da As OleDbDataAdapter = New OleDbDataAdapter(sqlComd)
                Dim ds As DataSet = New DataSet
                ' The adapter leaves the already-open connection open, which is why it is closed
                ' explicitly afterwards.
                da.Fill(ds, "Pinfo")
                Dim dt As DataTable = ds.Tables("Pinfo")
                ' An unregistered card returns no rows, so this throws, and its details stay empty.
                Dim dr As DataRow = dt.Rows(0)
                ' Fields are read by column position: 1 to 4 are the name, email, contact number
                ' and designation, and 5 is the stored photo path.
                NameTxtBox2.Text = dr(1)
                EmailTextBox3.Text = dr(2)
                cntactTextBox4.Text = dr(3)
                DesignationTextBox2.Text = dr(4)
                ImagePictureBox2.ImageLocation = dr(5)
                con.Close()
            Catch ex As Exception
                ' Closing here leaves the shared connection closed for the next lookup or insert
                ' after any failure.
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The photo path is cleared as well, so the next registration does not reuse the previous
    ''' person's picture.
    ''' </summary>
    Private Sub resetRegFields()
        rfidTxt.Text = ""
        CntactNum.Text = ""
        EmailTextBox.Text = ""
        NameTextBox.Text = ""
        DesignationText.Text = ""
        imageBox.ImageLocation = ""
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        ' Opens the page in Internet Explorer, passing the address as its argument.
        System.Diagnostics.Process.Start("IEXPLORE", "www.vendor.example")
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        System.Diagnostics.Process.Start("IEXPLORE", "http://vendor.example/rfid-reader-serial.html")
    End Sub

    Private Sub TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Click

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Process.Start with a file path opens the PDF in whatever application is associated with
        ' PDFs.
        System.Diagnostics.Process.Start(helpfilepath & "ArdiunoSchm.pdf")
    End Sub



    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start(helpfilepath & "AtmelSchm.pdf")
    End Sub

    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start(helpfilepath & "PicSchm.pdf")
    End Sub

    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start(helpfilepath & "ArmSchm.pdf")
    End Sub

    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start(helpfilepath & "raspberrySchm.pdf")
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click
        System.Diagnostics.Process.Start("IEXPLORE", "http://vendor.example/rfid-reader-serial.html")
    End Sub

    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click
        System.Diagnostics.Process.Start("IEXPLORE", "http://vendor.example/rfid-reader-usb.html")
    End Sub
End Class
