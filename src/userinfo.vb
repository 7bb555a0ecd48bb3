' Collects a user's contact details and chosen software on a Windows form, adds properties of this
' computer read through objWMI, and saves the combined report as an RTF file. The same five-field
' check runs on every field change and again on save, so the save button is usable only when all
' fields hold non-blank text. Button1_Click clears the rich text box, rebuilds the whole report,
' then asks for a file name. Save failures are reported through the shared MSBX_FRM message form.
' The link labels open a mail window through SendEmail.
Imports System.IO
Imports System.Runtime.InteropServices
Public Class userinfo

    ''' <summary>
    ''' Binds the ANSI shell32 entry point; the caller passes Nothing for hwnd, which becomes 0, so
    ''' no owner window is given.
    ''' </summary>
    Declare Function ShellExecute Lib "shell32.dll" _
        Alias "ShellExecuteA" _
    (ByVal hwnd As Integer, _
     ByVal lpOperation As String, _
     ByVal lpFile As String, _
     ByVal lpParameters As String, _
     ByVal lpDirectory As String, _
     ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' Show-window value handed to ShellExecute as nShowCmd.
    ''' </summary>
    Const SW_SHOW As Short = 5

    ''' <summary>
    ''' Supplies the computer name, manufacturer, model, OS, memory and Windows folder read in
    ''' Button1_Click; created once with the form and reused on every save.
    ''' </summary>
    Dim objWMI As New clsWMI 'obj from WMI class
    ''' <summary>
    ''' Message form shown after a failed save; the error path disposes it and builds a new one each
    ''' time, so only one instance exists at once.
    ''' </summary>
    Dim MSBX_FRM As New WBMBD()

    ''' <summary>
    ''' Builds a mailto link and opens it with the default mail handler. For "a@b" with subject "Hi"
    ''' and body "Text", the link is "mailto:a@b?subject=Hi&amp;body=Text". Subject and body are
    ''' appended exactly as given. Returns True when ShellExecute returned more than 32, its success.
    ''' </summary>
    Public Function SendEmail(ByVal EmailAddress As String, Optional ByRef EmlSubj As String = "", Optional ByRef MsgBdy As String = "") As Boolean
        Dim Result As Integer
        Dim SendToLink As String
        SendToLink = EmailAddress
        'if this is a raw email address without 'mailto' then add 'mailto'
        If LCase(Microsoft.VisualBasic.Left(SendToLink, 7)) <> "mailto:" Then
            SendToLink = "mailto:" & SendToLink
        End If
        'if Subject is requested then add subject
        If EmlSubj <> "" Then
            SendToLink = SendToLink & "?subject=" & EmlSubj
        End If
        'the body of the message
        If MsgBdy <> "" Then
            ' The separator depends on whether a subject was added: with subject "" and body "X"
            ' the link becomes "mailto:a@b?body=X", and with subject "S" it becomes
            ' "mailto:a@b?subject=S&body=X".
            SendToLink = SendToLink & IIf(EmlSubj = "", "?", "&") & "body=" & MsgBdy
        End If
        'now run the command
        Result = ShellExecute(Nothing, "open", SendToLink, "", "", SW_SHOW)
        'if ShellExecute returns 0 (zero) then there were insufficient resources to carry out the action
        SendEmail = (Result > 32)
    End Function

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Passes two comma-separated addresses in one recipient field, plus a subject and no body,
        ' so only "?subject=" is appended.
        SendEmail("contact@mail.example,support@mail.example", "Er. Ravi Kumar")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any error from here up to the save step is skipped and the next line runs.
        On Error Resume Next
        ' The predicate uses Or rather than OrElse, so all five trims run even after one blank is
        ' found; the same test appears in each change handler.
        If Len(Trim(ComboBox1.Text)) = 0 Or Len(Trim(TextBox1.Text)) = 0 Or Len(Trim(TextBox2.Text)) = 0 Or Len(Trim(TextBox3.Text)) = 0 Or Len(Trim(TextBox4.Text)) = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If

        ' Clearing leaves the caret at position 0; each later SelectedText assignment inserts at
        ' the caret and moves it past the new text, so the lines build up in order.
        rts.Clear()
        ' Repeats the check at click time so a blank form never reaches the report or save step;
        ' focus goes back to the first text box.
        If Len(Trim(ComboBox1.Text)) = 0 Or Len(Trim(TextBox1.Text)) = 0 Or Len(Trim(TextBox2.Text)) = 0 Or Len(Trim(TextBox3.Text)) = 0 Or Len(Trim(TextBox4.Text)) = 0 Then
            MsgBox("जानकारी अधूरी है, कृपया फ़ार्म सही से भरें।", MsgBoxStyle.Information, "User Information Form (सॉफ़्टवेयर यूज़र के बारे में जानकारी हेतु फ़ार्म)")
            TextBox1.Focus()
            Exit Sub
        End If

        rts.SelectedText = "User's/PC's Information Form: -" & vbNewLine

        rts.SelectedText = vbNewLine
        rts.SelectedText = "*** About User's Information: -" & vbNewLine

        rts.SelectedText = vbNewLine
        rts.SelectedText = "1. User Name = " & TextBox1.Text & vbNewLine

        rts.SelectedText = vbNewLine
        rts.SelectedText = "2. User's Address = " & TextBox2.Text & vbNewLine

        rts.SelectedText = vbNewLine
        rts.SelectedText = "3. Phone No.(with STD) & Cell = " & TextBox3.Text & vbNewLine

        rts.SelectedText = vbNewLine
        rts.SelectedText = "4. E-mail Id's = " & TextBox4.Text & vbNewLine

        rts.SelectedText = vbNewLine
        rts.SelectedText = "5. Software Name = " & ComboBox1.Text & vbNewLine

        rts.SelectedText = vbNewLine
        rts.SelectedText = "*** About User's PC's Information: -" & vbNewLine

        ' Each property is trimmed before it is written, except memory and Windows folder, which
        ' are joined as returned.
        With objWMI
            rts.SelectedText = vbNewLine
            rts.SelectedText = "1. Computer Name = " & Trim(.ComputerName) & vbNewLine

            rts.SelectedText = vbNewLine
            rts.SelectedText = "2. Computer Manufacturer = " & Trim(.Manufacturer) & vbNewLine

            rts.SelectedText = vbNewLine
            rts.SelectedText = "3. Computer Model = " & Trim(.Model) & vbNewLine

            rts.SelectedText = vbNewLine
            rts.SelectedText = "4. OS Name = " & Trim(.OsName) & vbNewLine

            rts.SelectedText = vbNewLine
            rts.SelectedText = "5. OS Version = " & Trim(.OSVersion) & vbNewLine

            rts.SelectedText = vbNewLine
            rts.SelectedText = "6. System Type = " & Trim(.SystemType) & vbNewLine

            rts.SelectedText = vbNewLine
            rts.SelectedText = "7. Total Physical Memory = " & .TotalPhysicalMemory & vbNewLine

            rts.SelectedText = vbNewLine
            rts.SelectedText = "8. Windows Directory = " & .WindowsDirectory & vbNewLine

            rts.SelectedText = vbNewLine
            ' Setting both colours on the empty selection makes the next inserted text white on
            ' white, so this marker line stays in the file but cannot be seen on a white
            ' background.
            rts.SelectionBackColor = Color.White
            rts.SelectionColor = Color.White  'to color the next automatic serial/regd. no enclosed with marker
            ' Packs the machine properties between fixed tags such as ":PCNM:" and ":PCOS:". The
            ' date follows the OS version with no tag before "Dated:-", and Date.Today is turned
            ' into text using the current culture's date format.
            rts.SelectedText = _
                "9.:PCNM:" & Trim(.ComputerName) & _
                ":PCMR:" & Trim(.Manufacturer) & _
                ":PCML:" & Trim(.Model) & _
                ":PCOS:" & Trim(.OsName) & _
                ":PCOSV:" & Trim(.OSVersion) & _
                "Dated:-" & Date.Today & _
                vbNewLine
        End With

        rts.SelectedText = "NOTE: -" & vbNewLine & _
            "PLEASE DO NOT MODIFY THIS USER's/PC's INFORMATION, ON THE BASIS OF THIS USER's/PC's INFORMATION THE ORIGINAL COPY OF THE SOFTWARE WILL BE COMPILED. YOU CAN SEND A PURCHASING ORDER ALONG WITH THIS FILLED USER INFO FORM TO THE GIVEN E-MAIL (contact@mail.example,support@mail.example) ADDRESSES:-" & vbNewLine & _
            " " & vbNewLine

        rts.SelectedText = "CONTACT: -" & vbNewLine
        rts.SelectedText = vbNewLine
        rts.SelectedText = "Er. RAVI KUMAR" & vbNewLine
        rts.SelectedText = "(Associate Professor, School of Language)" & vbNewLine
        rts.SelectedText = "Sample Institute, Example Town." & vbNewLine
        rts.SelectedText = "MOBILE CELL: +91-9000000000" & vbNewLine
        rts.SelectedText = "E-MAIL: contact@mail.example, support@mail.example" & vbNewLine

        ' From here on, any error jumps to L0 instead of being skipped, so a failed save can be
        ' reported.
        On Error GoTo L0
        ' Disabled while the dialog is open so a second click cannot start another save.
        Button1.Enabled = False
        SaveFileDialog1.Title = "Save User Info जानकारी को फ़ाइल के रूप में सहेजें..."
        SaveFileDialog1.OverwritePrompt = True
        SaveFileDialog1.DefaultExt = "rtf"
        SaveFileDialog1.Filter = "Rich Text Format (RTF)|*.rtf"
        SaveFileDialog1.FileName = "UserInfo"

        ' Any result other than Cancel is treated as a confirmed file name; the box content is
        ' written with its colours, then the form hides but is not closed.
        If SaveFileDialog1.ShowDialog() <> DialogResult.Cancel Then
            rts.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.RichText)
            Me.Hide()
        End If
        ' Re-enabled whether or not the user saved.
        Button1.Enabled = True
        Exit Sub
L0:
        ' Errors inside the handler itself are ignored so that showing the message cannot throw.
        On Error Resume Next
        If Not MSBX_FRM Is Nothing Then MSBX_FRM.Dispose()
        MSBX_FRM = New WBMBD()
        MSBX_FRM.Label2.Text = "इस जगह पर फ़ाइल सहेजने की अनुमति नहीं है।"
        Call Beep()
        ' Shown non-modal with this form as owner, so the handler returns at once; Beep gives a
        ' sound alongside it.
        MSBX_FRM.Show(Me)
        MSBX_FRM.Refresh()
        Button1.Enabled = True
    End Sub

    Private Sub userinfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The placeholder text is replaced moments later when SelectedItem picks the first list
        ' entry.
        ComboBox1.Text = "Please Choose The Software"
        ComboBox1.Items.Add("नगर कोश")
        ComboBox1.Items.Add("आई-ब्राउजर++ (हिंदी-एक्सप्लोरर)")
        ComboBox1.Items.Add("शब्दकोश (हिंदी-अँग्रेज़ी-हिंदी)")
        ComboBox1.Items.Add("ग्लोबल वर्ड ट्रांसलेटर (शब्दानुवादक)")
        ComboBox1.Items.Add("यूनिदेव (यूनिकोड फ़ॉन्ट से अस्की/इस्की फ़ॉन्ट)")
        ComboBox1.Items.Add("प्रखर देवनागरी फ़ॉन्ट परिवर्तक (अस्की/इस्की फ़ॉन्ट से यूनिकोड फ़ॉन्ट)")
        ComboBox1.Items.Add("प्रलेख देवनागरी लिपिक (यूनिकोडित फ़ॉनेटिक इंग्लिश टंकण प्रणाली आधारित)")
        ComboBox1.Items.Add("प्रखर देवनागरी लिपिक (यूनिकोडित रेमिंगटन टंकण प्रणाली आधारित)")
        ComboBox1.Items.Add("शब्द-ज्ञान (यूनिकोड आधारित हिंदी-अँग्रेज़ी-हिंदी डिक्शनरि)")
        ComboBox1.Items.Add("सक्षम (हिंदी वर्तनी परीक्षक)")
        ComboBox1.Items.Add("शब्द-संग्राहक")
        ' Choosing an item raises SelectedIndexChanged, which runs the five-field check; with the
        ' text boxes still empty it leaves Button1 disabled.
        ComboBox1.SelectedItem = "नगर कोश"
        ' Starts disabled because the text boxes begin empty.
        Button1.Enabled = False
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Er. Ravi Kumar")
    End Sub

    Private Sub RegNoKey_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Runs when the software choice changes, so clearing or picking an entry updates the save
        ' button at once.
        If Len(Trim(ComboBox1.Text)) = 0 Or Len(Trim(TextBox1.Text)) = 0 Or Len(Trim(TextBox2.Text)) = 0 Or Len(Trim(TextBox3.Text)) = 0 Or Len(Trim(TextBox4.Text)) = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Each text box's change handler recomputes the same all-fields test, so the button state
        ' always matches the current contents.
        If Len(Trim(ComboBox1.Text)) = 0 Or Len(Trim(TextBox1.Text)) = 0 Or Len(Trim(TextBox2.Text)) = 0 Or Len(Trim(TextBox3.Text)) = 0 Or Len(Trim(TextBox4.Text)) = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If Len(Trim(ComboBox1.Text)) = 0 Or Len(Trim(TextBox1.Text)) = 0 Or Len(Trim(TextBox2.Text)) = 0 Or Len(Trim(TextBox3.Text)) = 0 Or Len(Trim(TextBox4.Text)) = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        If Len(Trim(ComboBox1.Text)) = 0 Or Len(Trim(TextBox1.Text)) = 0 Or Len(Trim(TextBox2.Text)) = 0 Or Len(Trim(TextBox3.Text)) = 0 Or Len(Trim(TextBox4.Text)) = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If Len(Trim(ComboBox1.Text)) = 0 Or Len(Trim(TextBox1.Text)) = 0 Or Len(Trim(TextBox2.Text)) = 0 Or Len(Trim(TextBox3.Text)) = 0 Or Len(Trim(TextBox4.Text)) = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        SendEmail("contact@mail.example,support@mail.example", "Prakhar Devanagari Font Parivartak")
    End Sub

    Private Sub LinkLabel3_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Only this handler is wired to LinkLabel3.LinkClicked, so this subject is the one used.
        SendEmail("contact@mail.example,support@mail.example", "About Hindi Software Tools...")
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Opens the web page with the shell's default handler; an error when launching it is
        ' ignored.
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.university.example")
    End Sub
End Class
