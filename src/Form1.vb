Imports VB = Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
#End Region

    Private Glob_MFound As Boolean
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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

End Class
