Imports VB = Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
#End Region

    Private Glob_MFound As Boolean
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Empty or whitespace-only selections do nothing.
        If Len(VB.Trim(RichTextBox5.SelectedText)) >= 1 Then
            If Len(VB.Trim(RichTextBox5.SelectedText)) = 1 Then
                ' A single character must lie in U+0901–U+0963 (2305–2403), within the Devanagari
                ' block; anything else exits silently without a tooltip.
                If Not (AscW(VB.Trim(RichTextBox5.SelectedText)) >= 2305 And AscW(VB.Trim(RichTextBox5.SelectedText)) <= 2403) Then
                    Exit Sub
                End If
            End If
            If SpllChkdRctxt(RichTextBox5.SelectedText) Then
                ToolTip1.ShowAlways = True
                Me.Cursor = Cursors.WaitCursor
                ' The trimmed selection goes into TextBox1 before Button1_Click runs, and
                ' Glob_MFound is read only after it returns.
                TextBox1.Text = VB.Trim(RichTextBox5.SelectedText)
                Call Button1_Click(sender, e)
                If Glob_MFound Then
                    Call Button22_Click(sender, e)
                Else
                    ToolTip1.SetToolTip(RichTextBox5, "क्षमा करें इस शब्द का हिंदी अर्थ शब्दकोश में मौजूद नहीं है!")
                End If
            Else
                ToolTip1.SetToolTip(RichTextBox5, "क्षमा करें इस शब्द का हिंदी अर्थ शब्दकोश में मौजूद नहीं है!")
            End If
        End If
        ' The early exit is taken before the wait cursor is set, so it never needs this reset.
        Me.Cursor = Cursors.Default
    End Sub

    Private SELTERIX_FRM As SelterixSoft

    ''' <summary>
    ''' The dictionary data beside the program: one entry a line, its fields separated by tabs in
    ''' the order of the record form (head word, pronunciation, origin, etymology, grammatical
    ''' category, its note, meanings, usage, idioms, proverbs, synonyms, antonyms, picture).
    ''' </summary>
    Private Function KoshEntries() As String()
        Return IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ShabdaKosh.txt"), System.Text.Encoding.UTF8)
    End Function

    ''' <summary>
    ''' Search Record: fills the record fields with the entry whose head word is TextBox1's text.
    ''' Glob_MFound tells whether there was one.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Fields() As String
        Glob_MFound = False
        For Each Entry As String In KoshEntries()
            Fields = Split(Entry, vbTab)
            If Fields(0) = TextBox1.Text Then
                TextBox2.Text = Fields(1)
                ComboBox1.SelectedIndex = ComboBox1.FindStringExact(Fields(2))
                TextBox3.Text = Fields(3)
                ComboBox2.SelectedIndex = ComboBox2.FindStringExact(Fields(4))
                TextBox5.Text = Fields(5)
                TextBox6.Text = Fields(6)
                TextBox7.Text = Fields(7)
                TextBox8.Text = Fields(8)
                TextBox12.Text = Fields(9)
                TextBox9.Text = Fields(10)
                TextBox10.Text = Fields(11)
                TextBox13.Text = Fields(12)
                Glob_MFound = True
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the found record into RichTextBox5: the head word, then each filled field on its own
    ''' line after its label's caption. The italic and bold runs are set once all text is in.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim Styled As New List(Of Tuple(Of Integer, Integer, FontStyle))
        RichTextBox5.Clear()
        RichTextBox5.AppendText(TextBox1.Text)
        Call AddMeaningLine(Label2, TextBox2.Text, Styled)
        Call AddMeaningLine(Label3, ComboBox1.Text & TextBox3.Text, Styled)
        Call AddMeaningLine(Label5, ComboBox2.Text & " " & TextBox5.Text, Styled)
        Call AddMeaningLine(Label6, TextBox6.Text, Styled)
        Call AddMeaningLine(Label7, TextBox7.Text, Styled)
        Call AddMeaningLine(Label8, TextBox8.Text, Styled)
        Call AddMeaningLine(Label13, TextBox12.Text, Styled)
        Call AddMeaningLine(Label9, TextBox9.Text, Styled)
        Call AddMeaningLine(Label10, TextBox10.Text, Styled)
        For Each Run In Styled
            RichTextBox5.Select(Run.Item1, Run.Item2)
            RichTextBox5.SelectionFont = New Font(RichTextBox5.Font, Run.Item3)
        Next
        RichTextBox5.Select(0, 0)
    End Sub

    ''' <summary>
    ''' Appends one field after its caption. As Label4's note says, text between $s and $e goes in
    ''' italics and text between %s and %e in bold: those runs are noted in Styled, and the markers
    ''' themselves are dropped.
    ''' </summary>
    Private Sub AddMeaningLine(ByVal Caption As Label, ByVal Value As String, ByVal Styled As List(Of Tuple(Of Integer, Integer, FontStyle)))
        Dim Style As FontStyle = FontStyle.Regular
        If Len(VB.Trim(Value)) = 0 Then Exit Sub
        For Each Part As String In System.Text.RegularExpressions.Regex.Split(vbLf & Caption.Text & " " & VB.Trim(Value), "(\$s|\$e|%s|%e)")
            Select Case Part
                Case "$s"
                    Style = FontStyle.Italic
                Case "%s"
                    Style = FontStyle.Bold
                Case "$e", "%e"
                    Style = FontStyle.Regular
                Case Else
                    If Style <> FontStyle.Regular Then Styled.Add(Tuple.Create(RichTextBox5.TextLength, Len(Part), Style))
                    RichTextBox5.AppendText(Part)
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Shows the entry of a head word in RichTextBox5, or the apology as its tooltip.
    ''' </summary>
    Private Sub ShowMeaning(ByVal Word As String)
        TextBox1.Text = Word
        Call Button1_Click(Me, EventArgs.Empty)
        If Glob_MFound Then
            Call Button22_Click(Me, EventArgs.Empty)
        Else
            ToolTip1.SetToolTip(RichTextBox5, "क्षमा करें इस शब्द का हिंदी अर्थ शब्दकोश में मौजूद नहीं है!")
        End If
    End Sub

    ''' <summary>
    ''' True when the trimmed text is one word of Devanagari letters and signs (U+0901–U+0963).
    ''' </summary>
    Private Function SpllChkdRctxt(ByVal Word As String) As Boolean
        Word = VB.Trim(Word)
        If Len(Word) = 0 Then Return False
        For Each Letter As Char In Word
            If AscW(Letter) < 2305 Or AscW(Letter) > 2403 Then Return False
        Next
        Return True
    End Function

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Call ShowMeaning(VB.Trim(TextBox17.Text))
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Button20.PerformClick()
    End Sub

    Private Sub TextBox17_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox17.KeyDown
        If e.KeyCode = Keys.Enter Then Button20.PerformClick()
    End Sub

    ''' <summary>
    ''' Search is possible only while the input box holds more than blanks. While CheckBox5 is
    ''' checked, ListBox3 lists the head words that begin with the input.
    ''' </summary>
    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged, CheckBox5.CheckedChanged
        Button20.Enabled = Len(VB.Trim(TextBox17.Text)) > 0
        ListBox3.Items.Clear()
        If CheckBox5.Checked Then
            For Each Entry As String In KoshEntries()
                If Split(Entry, vbTab)(0).StartsWith(VB.Trim(TextBox17.Text), StringComparison.Ordinal) Then
                    ListBox3.Items.Add(Split(Entry, vbTab)(0))
                End If
            Next
        End If
    End Sub

    Private Sub ListBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.Click
        If ListBox3.SelectedIndex >= 0 Then Call ShowMeaning(ListBox3.Text)
    End Sub

    Private Sub ListBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox3.KeyDown
        If e.KeyCode = Keys.Enter Then Call ListBox3_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The visible items of ContextMenu2 act on the box whose menu it is: the one that has the
    ''' focus, which a right-click on a box gives it. A read-only box is only copied or selected.
    ''' </summary>
    Private Sub ContextMenu2_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenu2.Popup
        ContextMenu2.SourceControl.Focus()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click, MenuItem10.Click, MenuItem11.Click, MenuItem12.Click, MenuItem13.Click, MenuItem14.Click
        Dim Box As TextBoxBase = Me.ActiveControl
        If Box.ReadOnly And sender IsNot MenuItem11 And sender IsNot MenuItem14 Then Exit Sub
        If sender Is MenuItem8 Then Box.Undo()
        If sender Is MenuItem10 Then Box.Cut()
        If sender Is MenuItem11 Then Box.Copy()
        If sender Is MenuItem12 Then Box.Paste()
        If sender Is MenuItem13 Then Box.SelectedText = ""
        If sender Is MenuItem14 Then Box.SelectAll()
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.dictionary-portal.example")
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        On Error Resume Next
        If SELTERIX_FRM IsNot Nothing Then
            SELTERIX_FRM.Dispose()
        End If
        SELTERIX_FRM = New SelterixSoft
        Beep()
        SELTERIX_FRM.Show(Me)
        SELTERIX_FRM.Refresh()
    End Sub

    ''' <summary>
    ''' The licence window is only hidden while this window is open, so closing this one ends the
    ''' program.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

End Class
