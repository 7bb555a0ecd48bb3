''' <summary>
''' Tests the user-details form: its Save button rules, the file it writes, the message on a failed
''' save, and the mail links of the licence, user and about windows. Each test gets its own
''' temporary folder for written files, removed in TearDown after CloseAll. The libc declarations
''' let the mail-link test redirect the process's standard error into a file while the links are
''' clicked, so each link's output can be read back.
''' </summary>
Public Class UserInfoTests
    ''' <summary>
    ''' These calls swap descriptor 2 at the operating-system level, so anything written to standard
    ''' error lands in the file, not only Console.Error output.
    ''' </summary>
    Private Declare Function dup Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (ByVal oldfd As Integer, ByVal newfd As Integer) As Integer
    Private Declare Function creat Lib "libc" (ByVal path As String, ByVal mode As Integer) As Integer
    Private Declare Function close Lib "libc" (ByVal fd As Integer) As Integer

    Private Form As userinfo
    Private Folder As String

    ''' <summary>Opens the form as a user does: a wrong full-length code shows LinkLabel5.</summary>
    <SetUp>
    Public Sub OpenUserInfo()
        Dim Licence As New logo
        Licence.Show()
        Licence.RegNoKey.Text = "ABCDEFGHIJKLMNOPQRSTUVWX"
        Assert.IsTrue(Licence.LinkLabel5.Visible)
        ClickLink(Licence.LinkLabel5)
        Xdo("sleep 0.3")
        Form = OpenForm(Of userinfo)()
        ' A GUID in the folder name keeps separate runs apart.
        Folder = IO.Path.Combine(IO.Path.GetTempPath(), "userinfo-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Folder)
    End Sub

    <TearDown>
    Public Sub CloseForms()
        CloseAll()
        ' The delete is recursive, since a test may leave files inside the folder.
        IO.Directory.Delete(Folder, True)
    End Sub

    Private Sub FillIn()
        Form.TextBox1.Text = "Asha Rani"
        Form.TextBox2.Text = "12 Station Road, Wardha"
        Form.TextBox3.Text = "07152-230000"
        Form.TextBox4.Text = "asha@mail.example"
        ' Sets the fifth field whose content the Save rule watches.
        Form.ComboBox1.SelectedIndex = 2
    End Sub

    ''' <summary>Clicks Save and types a path into the save dialog.</summary>
    Private Sub SaveAs(ByVal Path As String)
        ' Clicks Save and waits 1.5 s for the dialog, types the path with 20 ms between keys, then
        ' presses Return. bash -c lets the xdotool commands be chained with semicolons.
        Xdo(At(Form.Button1) & " click 1 sleep 1.5; xdotool type --delay 20 " & Path & "; xdotool key Return sleep 0.5")
    End Sub

    <Test>
    Public Sub MailLinksHandTheMailtoAddressToTheShell()
        Dim Log = IO.Path.Combine(Folder, "stderr.txt")
        Dim About As New SelterixSoft
        Dim Links As New List(Of LinkLabel)
        Dim Licence = OpenForm(Of logo)()
        Links.AddRange({Licence.LinkLabel1, Licence.LinkLabel2, Licence.LinkLabel7, Form.LinkLabel1, Form.LinkLabel2, Form.LinkLabel3})
        Links.AddRange({About.LinkLabel1, About.LinkLabel2, About.LinkLabel3, About.LinkLabel4, About.LinkLabel5, About.LinkLabel6, About.LinkLabel7, About.LinkLabel8, About.LinkLabel10, About.LinkLabel11, About.LinkLabel12, About.LinkLabel14})
        ' Keeps a copy of the real standard error so it can be restored.
        Dim Saved = dup(2)
        dup2(creat(Log, &H1A4), 2)
        Try
            For Each Link In Links
                ClickLink(Link)
            Next
        Finally
            ' Restoring in Finally stops a throwing click from leaving standard error redirected
            ' for later tests.
            dup2(Saved, 2)
            close(Saved)
        End Try
        Dim Lines = IO.File.ReadAllLines(Log)
        ' Every link must write exactly one line. On failure, the message shows what was written.
        Assert.AreEqual(Links.Count, Lines.Length, String.Join(vbLf, Lines))
        ' Line indexes follow click order: 0 is the licence window's LinkLabel1, 5 the user form's
        ' LinkLabel3, and 17 the about window's LinkLabel14.
        Assert.AreEqual("open mailto:arun.verma@mail.example,arun.verma@post.example?subject=Zenbero Hindi ShabdaKosh...", Lines(0))
        Assert.AreEqual("open mailto:contact@mail.example,support@mail.example?subject=About Hindi Software Tools...", Lines(5))
        Assert.AreEqual("open mailto:contact@mail.example,support@mail.example?subject=Info About ShabdaSangraahak (Unicode Hindi Words Collector)", Lines(17))
    End Sub

    <Test>
    Public Sub SaveIsEnabledOnlyWhileAllFiveFieldsHoldMoreThanBlanks()
        Assert.IsFalse(Form.Button1.Enabled)
        FillIn()
        Assert.IsTrue(Form.Button1.Enabled)
        ' Blank-only text counts as empty, just like a truly empty field.
        Form.TextBox3.Text = "   "
        Assert.IsFalse(Form.Button1.Enabled)
        Form.TextBox3.Text = "07152-230000"
        Form.TextBox2.Text = ""
        Assert.IsFalse(Form.Button1.Enabled)
    End Sub

    <Test>
    Public Sub SaveWritesTheUserAndComputerDetails()
        FillIn()
        SaveAs(IO.Path.Combine(Folder, "UserInfo.rtf"))
        Assert.IsFalse(Form.Visible, "the form is hidden once saved")
        Dim Saved As New RichTextBox
        ' Loading the file into a RichTextBox yields its plain lines, which are compared whole.
        Saved.LoadFile(IO.Path.Combine(Folder, "UserInfo.rtf"), RichTextBoxStreamType.RichText)
        ' Expected computer values come from a fresh clsWMI, since manufacturer, model and OS name
        ' differ by machine.
        Dim Computer As New clsWMI
        For Each Line In {"1. User Name = Asha Rani", "2. User's Address = 12 Station Road, Wardha", "3. Phone No.(with STD) & Cell = 07152-230000",
                          "4. E-mail Id's = asha@mail.example",
                          "1. Computer Name = " & Environment.MachineName, "2. Computer Manufacturer = " & Computer.Manufacturer,
                          "3. Computer Model = " & Computer.Model, "4. OS Name = " & Computer.OsName}
            CollectionAssert.Contains(Saved.Lines, Line)
        Next
    End Sub

    <Test>
    Public Sub SavingIntoAMissingFolderShowsTheMessage()
        FillIn()
        ' A path inside a folder that does not exist makes the save fail.
        SaveAs(IO.Path.Combine(Folder, "missing", "UserInfo.rtf"))
        Dim Message = OpenForm(Of WBMBD)()
        Assert.IsNotNull(Message)
        Assert.AreEqual("इस जगह पर फ़ाइल सहेजने की अनुमति नहीं है।", Message.Label2.Text)
        ' Save stays enabled after the failure so the user can try again.
        Assert.IsTrue(Form.Button1.Enabled)
        Xdo(At(Message.Button1) & " click 1")
        Assert.IsTrue(Message.IsDisposed, "OK closes the message")
    End Sub
End Class
