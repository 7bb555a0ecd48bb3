' A Windows form whose link labels open the system's default mail program with a prefilled
' recipient list and subject. SendEmail builds a mailto URL from an address, an optional subject
' and an optional body, then hands it to the shell through ShellExecute. The handlers that carry a
' Handles clause differ only in their subject text, and none of them reads SendEmail's Boolean
' result. LinkLabel9_LinkClicked instead swaps in a fresh userinfo form and shows it owned by this
' one.
Imports System.Runtime.InteropServices '(To Open A Email ID)

Public Class SelterixSoft

    ''' <summary>
    ''' Passed to ShellExecute as the show-command, so whatever program handles the URL opens its
    ''' window normally.
    ''' </summary>
    Const SW_SHOW As Short = 5

    ''' <summary>
    ''' Bound to the ANSI entry point, so the URL string is marshalled through the system code page
    ''' before the shell sees it.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Int32, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Int32) As Int32

    ''' <summary>
    ''' Created along with the form, and replaced whenever LinkLabel9_LinkClicked runs.
    ''' </summary>
    Private Usr_info As userinfo = New userinfo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The subject and body are added as query fields in that order, e.g. "a@x", "Hi", "B" gives
    ''' "mailto:a@x?subject=Hi&amp;body=B". Both are appended verbatim, and neither ByRef argument
    ''' is changed.
    ''' </summary>
    Function SendEmail( _
        ByVal EmailAddress As String, _
        Optional ByRef EmlSubj As String = "", _
        Optional ByRef MsgBdy As String = "" _
    ) As Boolean
        'Function To Send An Email

        Dim EmlAdd As String
        ' ShellExecute returns a value greater than 32 on success, and 32 or less on failure,
        ' which is what the final comparison relies on.
        Dim RetVal As Integer

        'Form A "mailto:" URL, If Necessary
        EmlAdd = EmailAddress
        ' The prefix test ignores case, so "MAILTO:a@x" is kept unchanged and "a@x" becomes
        ' "mailto:a@x". Left returns the whole string when it is shorter than 7 characters, so
        ' short input simply gets the prefix.
        If LCase$(Microsoft.VisualBasic.Left(EmlAdd, 7)) <> "mailto:" Then
            EmlAdd = "mailto:" & EmlAdd
        End If

        'Add The EMl Subj, If Passed
        If EmlSubj <> "" Then EmlAdd = EmlAdd & "?subject=" & EmlSubj

        'Add The Msg Body, If Passed
        If MsgBdy <> "" Then
            ' The body needs "?" to open the query when there is no subject, and "&" to follow an
            ' existing subject field. For example, no subject with body "B" gives
            ' "mailto:a@x?body=B".
            EmlAdd = EmlAdd & IIf(EmlSubj = "", "?", "&")   'Assume No Subj But Body
            EmlAdd = EmlAdd & "body=" & MsgBdy
        End If

        'Send The Resulting URL To The OS
        RetVal = ShellExecute(0, "open", EmlAdd, "", "", SW_SHOW)

        'Return True If The Result Is Successful
        SendEmail = (RetVal > 32)

    End Function

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Both addresses are passed as one comma-separated string inside a single mailto URL.
        SendEmail("contact@mail.example,support@mail.example", "Zenbero Hindi ShabdaKosh")
    End Sub


    Private Sub SelterixSoft_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SelterixSoft_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

    End Sub

    Private Sub SelterixSoft_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Info About i-Browser++ (Hindi-Explorer)...")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Info About Shabdakosh (Eng.-Hindi-Eng.)...")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Info About Global Word Translator (Eng.-Hindi)...")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Info About UniDev (Unicode Mangal To ASCII/ISCII Font Converter)")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        SendEmail("contact@mail.example,support@mail.example", "Info About Prakhar Phonetic-Devanagari-Lipik...")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        SendEmail("contact@mail.example,support@mail.example", "Info About Prakhar InScript-Devanagari-Lipik...")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Zenbero Hindi ShabdaKosh")
    End Sub

    ''' <summary>
    ''' This handler, not LinkLabel6_LinkClicked, is the one attached to LinkLabel6's event through
    ''' its Handles clause.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Info About Prakhar Devanagari Font Parivartak (ASCII/ISCII To Unicode Converter)")

    End Sub

    ''' <summary>
    ''' This handler, not LinkLabel7_LinkClicked, is the one attached to LinkLabel7's event through
    ''' Handles.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Info About Pralekh Devanagari Lipik (Phonetic English Based Unicode Typing Tool)")

    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Any error from disposing or showing the form is skipped, and the next statement still
        ' runs.
        On Error Resume Next
        ' The previous instance is disposed before the field is overwritten, so only one userinfo
        ' form stays referenced from here.
        If Not (Usr_info Is Nothing) Then Usr_info.Dispose()

        Usr_info = New userinfo

        Beep()

        ' Passing Me makes this form the owner, and the form is shown modelessly, so the user can
        ' go back to this form.
        Usr_info.Show(Me)
        Usr_info.Refresh()

    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Info About Prakhar Devanagari Lipik (Remington Based Unicode Typing Tool)")

    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Info About ShabdaGyaan (Eng.<->Hindi) - Unicode based a duplex dictionary")

    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Info About Saksham (Unicode based Devanagari Hindi Spell Checker)")

    End Sub

    ''' <summary>
    ''' Same pattern as the other mail links, with its own subject line.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        SendEmail("contact@mail.example,support@mail.example", "Info About ShabdaSangraahak (Unicode Hindi Words Collector)")
    End Sub
End Class
