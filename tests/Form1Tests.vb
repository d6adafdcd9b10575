' Each test runs Form1 as the program shows it, in a folder of its own holding a Registration.mdb
' made from src/Registration.sql. The README's test command puts stubs/ on PATH and preloads
' stubs/ptyioctl.so.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new Form1Tests for each test, so every test gets its own random folder under
    ''' the temp path and starts with a fresh database there.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Four levels up from the test binary's folder, e.g. tests/bin/Debug/&lt;framework&gt;/ climbs
    ''' to the folder holding tests, then into stubs, where the rfid-reader program is started from.
    ''' </summary>
    Private ReadOnly stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
    ''' <summary>
    ''' A field initializer runs before the body of New, so the form exists before the folder change
    ''' and the database build; each test calls Show only afterwards.
    ''' </summary>
    Private ReadOnly form As New rfid_Utility.Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Relative paths resolve here: Sql's Registration.mdb, the form connection's bare file
        ' name, and IEXPLORE.log.
        Environment.CurrentDirectory = folder
        ' This connection has no FailIfMissing, so SQLite creates Registration.mdb while running
        ' the schema script, and the form's connection, which fails on a missing file, then finds
        ' it.
        Sql(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Registration.sql")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Each call opens its own connection; the adapter opens and closes it around Fill, and
    ''' statements that return no rows, such as CREATE or INSERT, give an empty table.
    ''' </summary>
    Private Function Sql(ByVal text As String) As Data.DataTable
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=Registration.mdb"),
              adapter As New Mono.Data.Sqlite.SqliteDataAdapter(text, connection)
            Dim table As New Data.DataTable
            adapter.Fill(table)
            Return table
        End Using
    End Function

    ' A user's click, through the control's own OnClick, which labels don't expose.
    Private Shared Sub Click(ByVal control As Control)
        ' The protected OnClick raises Click as a user's click would; Button has PerformClick but
        ' Label has none, so reflection reaches it on both.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim until As Date = Now.AddSeconds(10)
        ' Pumping messages with DoEvents lets the form's timers and events run on this thread
        ' while waiting, for up to 10 seconds.
        Do Until condition() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' Checked once more so a last-moment success counts; a timeout returns False, failing the
        ' Assert instead of hanging.
        Return condition()
    End Function

    <Fact>
    Public Sub StartShowsTabsPicturesAndPorts()
        form.Show()
        Dim tabs = form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(page) page.Text.Trim())
        Assert.Equal({"RFID Testing", "Registration", "Demo", "Product", "Contact Us", "Help"}, tabs)
        Assert.NotNull(form.Icon)
        For Each picture In {form.PictureBox1, form.PictureBox2, form.PictureBox3, form.PictureBox4}
            Assert.NotNull(picture.Image)
        Next
        Dim ports As String() = IO.Ports.SerialPort.GetPortNames()
        Assert.Equal(ports, form.commPortCmbBx.Items.Cast(Of String))
        ' Index 0 is expected when any port exists, -1 for an empty list.
        Assert.Equal(If(ports.Length > 0, 0, -1), form.commPortCmbBx.SelectedIndex)
    End Sub

    <Fact>
    Public Sub CardReadShowsInDisplayAndDemoBox()
        Dim link As String = "/dev/ttyUSB97"
        ' UseShellExecute must be False to redirect standard input, through which the test types
        ' card data to the reader.
        Using reader As Process = Process.Start(New ProcessStartInfo(Path.Combine(stubs, "rfid-reader"), link) With {.UseShellExecute = False, .RedirectStandardInput = True})
            Assert.True(WaitFor(Function() File.Exists(link)))
            form.Show()
            form.commPortCmbBx.SelectedItem = link
            reader.StandardInput.WriteLine("0F00A1B2C3D4")
            reader.StandardInput.Flush()
            ' The text only arrives on a 100 ms readTimer tick, which needs WaitFor's message
            ' pumping; the same data is appended to both boxes.
            Assert.True(WaitFor(Function() form.rfidTextBox.Text = "0F00A1B2C3D4"))
            Assert.Equal("0F00A1B2C3D4", form.display.Text)
            ' Closing input lets the reader exit, and waiting for it ends the process before Using
            ' disposes it.
            reader.StandardInput.Close()
            reader.WaitForExit()
        End Using
    End Sub

    <Fact>
    Public Sub PortThatCannotOpenIsToldAndProgramGoesOn()
        form.Show()
        form.commPortCmbBx.Items.Add("/dev/ttyUSB_none")
        form.commPortCmbBx.SelectedItem = "/dev/ttyUSB_none"
        ' OpenPort catches the failure and appends its message to the display, so the form stays
        ' up.
        Assert.NotEqual("", form.display.Text)
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Public Sub RegisterStoresPersonAndClearsFields()
        form.Show()
        form.rfidTxt.Text = "0F00A1B2C3D4"
        form.NameTextBox.Text = "Asha Rao"
        form.EmailTextBox.Text = "asha@example.org"
        form.CntactNum.Text = "5550100"
        form.DesignationText.Text = "Engineer"
        Click(form.Button1)
        Dim row As Data.DataRow = Sql("SELECT * FROM PersonInfo").Rows.Cast(Of Data.DataRow).Single()
        Assert.Equal({"0F00A1B2C3D4", "Asha Rao", "asha@example.org", "5550100", "Engineer", "", "No"}, row.ItemArray)
        For Each box In {form.rfidTxt, form.NameTextBox, form.EmailTextBox, form.CntactNum, form.DesignationText}
            Assert.Equal("", box.Text)
        Next
    End Sub

    <Fact>
    Public Sub CardLookupShowsOnlyItsOwnPerson()
        ' The 9-character card shares the 12-character card's prefix, so only an exact match keeps
        ' the lookup to one person.
        Sql("INSERT INTO PersonInfo VALUES ('0F00A1B2C3D4', 'Asha Rao', 'asha@example.org', '5550100', 'Engineer', '/tmp/asha.png', 'No'), " &
            "('0F00A1B2C', 'Short Card', 'short@example.org', '5550101', 'Guest', '', 'No')")
        form.Show()
        form.rfidTextBox.Text = "0F00A1B2C3D4"
        Assert.Equal({"Asha Rao", "asha@example.org", "5550100", "Engineer", "/tmp/asha.png"},
                     {form.NameTxtBox2.Text, form.EmailTextBox3.Text, form.cntactTextBox4.Text, form.DesignationTextBox2.Text, form.ImagePictureBox2.ImageLocation})
        ' An unregistered card shows no one's details.
        form.rfidTextBox.Text = "0F00FFFFFFFF"
        Assert.Equal({"", "", "", "", ""},
                     {form.NameTxtBox2.Text, form.EmailTextBox3.Text, form.cntactTextBox4.Text, form.DesignationTextBox2.Text, form.ImagePictureBox2.ImageLocation})
        ' and leaves the database closed.
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim con As Object = GetType(rfid_Utility.Form1).GetField("con", flags).GetValue(form)
        ' Reflection reaches Form1's private con, then its sqlite field, to read the real
        ' connection's state.
        Assert.Equal(Data.ConnectionState.Closed, DirectCast(con.GetType().GetField("sqlite", flags).GetValue(con), Mono.Data.Sqlite.SqliteConnection).State)
        ' Fewer than 10 characters look nothing up.
        form.rfidTextBox.Text = "0F00A1B2C"
        ' Still blank from the unknown card, since 9 characters are too few for a lookup.
        Assert.Equal("", form.NameTxtBox2.Text)
    End Sub

    <Fact>
    Public Sub ResetClearsDemoFields()
        Dim photo As String = Path.Combine(folder, "asha.png")
        ' A real 8x8 picture is saved so the stored path loads an Image, which Reset must then
        ' clear.
        Using image As New Drawing.Bitmap(8, 8)
            image.Save(photo)
        End Using
        Sql("INSERT INTO PersonInfo VALUES ('0F00A1B2C3D4', 'Asha Rao', 'asha@example.org', '5550100', 'Engineer', '" & photo & "', 'No')")
        form.Show()
        form.rfidTextBox.Text = "0F00A1B2C3D4"
        Assert.NotNull(form.ImagePictureBox2.Image)
        Click(form.resetButtn)
        Assert.Equal({"", "", "", "", "", ""},
                     {form.rfidTextBox.Text, form.NameTxtBox2.Text, form.EmailTextBox3.Text, form.cntactTextBox4.Text, form.DesignationTextBox2.Text, form.ImagePictureBox2.ImageLocation})
        Assert.Null(form.ImagePictureBox2.Image)
    End Sub

    <Fact>
    Public Sub LinksAskTheBrowserForTheirPages()
        form.Show()
        For Each label In {form.Label15, form.Label16, form.Label35, form.Label37}
            Click(label)
        Next
        ' Four lines are awaited, since each click may log separately and late; sorting removes
        ' order, and two labels share one page.
        Assert.True(WaitFor(Function() File.Exists("IEXPLORE.log") AndAlso File.ReadAllLines("IEXPLORE.log").Length = 4))
        Assert.Equal({"http://vendor.example/rfid-reader-serial.html", "http://vendor.example/rfid-reader-serial.html", "http://vendor.example/rfid-reader-usb.html", "www.vendor.example"},
                     File.ReadAllLines("IEXPLORE.log").OrderBy(Function(line) line))
    End Sub
End Class
