' A start-up form that shows the license agreement, lets the user reach the main form only after a
' fixed registration code is entered, and keeps trial counters in the current user's registry.
' Load fills the agreement box and tooltips, shows the form, and then ends the process if another
' copy is already running. Each change in the registration box either accepts the code while
' PC_Con is True or disables the continue button and offers exit and a user-info form. Two button
' handlers each step their own registry counter. Once a limit or another check is met, they show a
' yes/no box and wait on shared flags, then either end the program or open the user-info form.
Imports Microsoft.Win32

Public Class logo
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' Passed as nShowCmd so that the window of the program handling the URI is shown normally.
    ''' </summary>
    Private Const SW_SHOW As Short = 5
    ''' <summary>
    ''' Main form instance, created with this form and replaced by a fresh one on each Button1
    ''' click.
    ''' </summary>
    Dim PRAKAHAR_SOFT As New Form1
    Dim objWMI As New clsWMI
    Dim MSBX_FRM As New WBMBD
    ''' <summary>
    ''' Yes/no box that Button2 and Button3 dispose and recreate each time they show the trial-end
    ''' prompt.
    ''' </summary>
    Dim YN_MSBX As New WBMsgBx
    ''' <summary>
    ''' Set True in Load; RegNoKey_TextChanged accepts the registration code only while it is True
    ''' and otherwise writes a warning into the box.
    ''' </summary>
    Dim PC_Con As Boolean
    ''' <summary>
    ''' Late-bound values from the trial handlers: x1 and y1 hold the counters that Button2 and
    ''' Button3 read before changing them, and Button3 compares the two; trilend holds the marker
    ''' read back from the registry.
    ''' </summary>
    Dim x1, y1, trialvar, trilend, TrialVarS As Object

    ''' <summary>
    ''' Builds a mailto: URI and hands it to the shell. For example, "a@b" with subject "Hi" and no
    ''' body gives "mailto:a@b?subject=Hi". The return value is True when ShellExecute returns more
    ''' than 32, its success.
    ''' </summary>
    Public Function SendEmail(ByVal EmailAddress As String, Optional ByRef EmlSubj As String = "", Optional ByRef MsgBdy As String = "") As Boolean
        Dim Res1 As Integer
            Dim EmlLink As String
            EmlLink = EmailAddress
            ' The prefix test ignores case, so an address already starting with MAILTO: is left as
            ' it is.
            If LCase(Strings.Left(EmailAddress, 7)) <> "mailto:" Then
                EmlLink = "mailto:" & EmlLink
            End If
            If EmlSubj <> "" Then
                EmlLink = EmlLink & "?subject=" & EmlSubj
            End If
            If MsgBdy <> "" Then
                ' The body joins with ? when there is no subject and with & otherwise; for
                ' example, "a@b" with only body "Hi" gives "mailto:a@b?body=Hi".
                EmlLink = EmlLink & IIf(EmlSubj = "", "?", "&")
                EmlLink = EmlLink & "body=" & MsgBdy
            End If
            Res1 = ShellExecute(0, "open", EmlLink, "", "", SW_SHOW)
            SendEmail = (Res1 > 32)
    End Function
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The address argument is two addresses joined by a comma, passed as one mailto recipient
        ' list; the Boolean result is ignored.
        SendEmail("arun.verma@mail.example,arun.verma@post.example", "Zenbero Hindi ShabdaKosh...", "")
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Errors are skipped from here on, so a failure while building the main form still reaches
        ' the cursor reset and Me.Hide.
        On Error Resume Next
        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        Button1.Enabled = False
        Button1.Text = "Please wait... {कृपया प्रतीक्षा कीजिए...}"
        ' Disposes the current main form and builds a new one so each click shows a fresh
        ' instance; the field is set at construction, so the first click also disposes one.
        If PRAKAHAR_SOFT IsNot Nothing Then
            PRAKAHAR_SOFT.Dispose()
        End If
        PRAKAHAR_SOFT = New Form1
        Beep()
        PRAKAHAR_SOFT.Show()
        PRAKAHAR_SOFT.Refresh()
        Me.Cursor = Windows.Forms.Cursors.Default
        ' Hides rather than closes this form, so it and its fields stay alive while the main form
        ' runs.
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Returns True only when the WMI computer name, manufacturer and model match one of three
    ''' fixed triples. And binds tighter than Or, so the first test is two whole triples. A match
    ''' jumps to label 1, and any other case leaves through Exit Function with False.
    ''' </summary>
    Private Function UsrSys_Info() As Boolean
        UsrSys_Info = False
        With objWMI
            If Trim(.ComputerName) = "DEVELOPER-PC" And Trim(.Manufacturer) = "LENOVO" And Trim(.Model) = "LENOVO3000 Y410" Or _
            Trim(.ComputerName) = "DEVELOPER-PC" And Trim(.Manufacturer) = "Dell Inc." And Trim(.Model) = "Inspiron 560s" Then
                GoTo 1
            ElseIf Trim(.ComputerName) = "SONY-VAIO" And Trim(.Manufacturer) = "Sony Corporation" And Trim(.Model) = "VPCEB16FG" Then
                GoTo 1
            Else
                Exit Function
            End If
1:          UsrSys_Info = True
        End With
    End Function
    Private Sub logo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub
    Private Sub logo_AutoSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AutoSizeChanged

    End Sub
    Private Sub logo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub
    Private Sub logo_Layout(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout

    End Sub
    Private Sub logo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Errors are skipped through the whole load, so a failing step does not stop the form from
        ' appearing.
        On Error Resume Next

        ' Kept hidden while the agreement text is built, then shown once the box and tooltips are
        ' filled.
        Me.Visible = False

        PC_Con = True

        ' Each SelectedText assignment inserts at the caret, which then moves past the inserted
        ' text, so the paragraphs appear in the order written.
        TC.SelectedText = "LICENSE AGREEMENT FOR THE USE OF SOFTWARE (''Zenbero Hindi ShabdaKosh'') :-" & vbCrLf
        TC.SelectedText = vbCrLf
        TC.SelectedText = "Please read the following TERMS AND CONDITIONS carefully mentioned below. JalreNex (Software Developed By Arun Verma); " & _
        "(LICENSOR, hereafter called as JalreNex) and the LICENSEE have agreed that the LICENSOR'S grant to LICENSEE of the right to use and possession" & _
        " of this software shall be subject to all TERMS AND CONDITIONS mentioned below :-" & vbCrLf
        TC.SelectedText = vbCrLf
        TC.SelectedText = "TERMS AND CONDITIONS" & vbCrLf
        TC.SelectedText = vbCrLf
        TC.SelectedText = "LICENSE TO USE: JalreNex hereby grant you, the LICENSEE, non-exclusive paid-up license to use this software contained in the CD" & _
        " supplied to you along with Manual, hereinafter termed this software under the terms & conditions set in this agreement. The software is supplied in" & _
        " directly executable or encrypted form; you may load them on your computer for your personal use (OR AS SPECIFICALLY LICENSED)." & vbCrLf
        TC.SelectedText = vbCrLf
        TC.SelectedText = "THE LICENSE IS TO THE ORIGINAL LICENSEE ONLY AND IS TRANSFERABLE TO ANOTHER PARTY ONLY WITH WRITTEN CONSENT OF JalreNex." & _
        " IF YOU TRANSFER POSSESSION OF ANY ORIGINAL (OR COPY) OF THE ''Zenbero Hindi ShabdaKosh'' TO ANOTHER PARTY, WITHOUT THE WRITTEN CONSENT OF JalreNex," & _
        " YOUR LICENSE IS AUTOMATICALLY TERMINATED. YOU MAY USE THE SOFTWARE ON A SINGLE COMPUTER ONLY (OR AS SPECIFICALLY LICENSED)." & vbCrLf
        TC.SelectedText = vbCrLf
        TC.SelectedText = "LICENSE FEE: The license fee paid by YOU for the LICENSE TO USE ''Zenbero Hindi ShabdaKosh'' IS NON-REFUNDABLE under any circumstance." & _
        " YOU MUST NOT ENGAGE IN, NOR PERMIT THIRD PARTIES TO ENGAGE IN, ANY OF THE FOLLOWING: A) Providing or permitting use of or disclosing the" & _
        " software to third parties, in unauthorized manner; B) Providing use of the software in a computer service business, network, timesharing," & _
        " multiple CPU or multiple user arrangement to users who are not authorised by JalreNex; C) Making alteration or copies of any kind in the" & _
        " software D) Attempting to disassemble, decompile, or reverse engineer the Software in any way; E) Unauthorised granting sub-licenses, lease or other" & _
        " rights in the software to others; F) Making telecommunication data transmission on the software; G) If the software is Network Version, to extend the " & _
        "LAN to a third Party; H) Giving the software to a third Party." & vbCrLf
        TC.SelectedText = vbCrLf
        TC.SelectedText = "DISTRIBUTION: Sample Language Institute is the distributor of Zenbero Hindi ShabdaKosh." & vbCrLf
        TC.SelectedText = vbCrLf

        TC.SelectedText = "OWNERSHIP OF THE SOFTWARE: The LICENSEE shall have the 'Right to Use' the " & _
        "software supplied by JalreNex, however, JalreNex shall at all times retain the ownership of ''Zenbero Hindi ShabdaKosh'' (including the media on" & _
        " which it is recorded such as CD and also ''Zenbero Hindi ShabdaKosh'' copied subsequently. This LICENSE is NOT a SALE of LICENSEE'S copy or any other subsequent copy." & vbCrLf
        TC.SelectedText = vbCrLf

        TC.SelectedText = "LIMITATION OF LIABILITY: Neither JalreNex nor anyone else who has been" & _
        " involved in the design, development, production, or distribution of ''Zenbero Hindi ShabdaKosh'' shall be liable for any direct, incidental or " & _
        "consequential damage, such as but not limited to loss of anticipated profits or benefits, resulting from the use of the software." & vbCrLf
        TC.SelectedText = vbCrLf

        TC.SelectedText = "CD REPLACEMENT: Since the CD on which ''Zenbero Hindi ShabdaKosh'' is supplied is" & _
         " not manufactured by JalreNex. JalreNex does not offer any warranty that the CD is free from defects. In the event, that any of the CD supplied" & _
         " by JalreNex becomes unusable, due to media defect, JalreNex shall deliver a new copy of the software, strictly in exchange of the original" & _
         " defective media within a period of 30 days from date of supply. For this, you must return the original CD supplied to you. All costs towards packing, " & _
         "posting and forwarding will have to be borne by you. This is valid for a period of 30 days from the date of supply." & vbCrLf
        TC.SelectedText = vbCrLf

        TC.SelectedText = "RESTRICTIONS: You may not modify, reverse engineer, decompile, or disassemble this software in any way, including changing or Removing any images or messages or windows etc. No part of the software (other than for the specific purpose of internal backup storage) may be copied, duplicated, or reproduced by you directly or indirectly by any means whatsoever either through a single machine or multiple interconnected systems. No part of the related documents may be copied, in part or in whole, by any means whatsoever." & vbCrLf
        TC.SelectedText = vbCrLf
        TC.SelectedText = "DISCLAIMER: For any kind of damages, including incidental or consequential damages, arising from the use of this software, the developer will not be responsible, even if advised of the possibility of such damages." & vbCrLf
        TC.SelectedText = vbCrLf
        TC.SelectedText = "चेतावनीः इस सॉफ़्टवेयर के उपयोग के दौरान किसी भी तरह की क्षति के लिए विकासक जिम्मेदार नहीं होगा।" & vbCrLf
        TC.SelectedText = vbCrLf
        TC.SelectedText = "Thank you for using the ''Zenbero Hindi ShabdaKosh''." & vbCrLf
        TC.SelectedText = vbCrLf
        TC.SelectedText = "With Regards" & vbCrLf
        TC.SelectedText = "Arun Verma" & vbCrLf

        ToolTip1.SetToolTip(LinkLabel4, "RESTRICTIONS: You may not modify, reverse engineer, decompile, or disassemble this software in any way," & _
        " including changing or Removing any images or messages or windows etc. No part of the software (other than for the specific purpose of internal" & _
        " backup storage) may be copied, duplicated, or reproduced by you directly or indirectly by any means whatsoever either through a single machine" & _
        " or multiple interconnected systems. No part of the related documents may be copied, in part or in whole, by any means whatsoever.")
        ' Uses TC.Text as the tooltip, so it must come after the agreement is fully written.
        ToolTip1.SetToolTip(LinkLabel3, TC.Text)
        LinkLabel3.Text = "SINGLE-USER LICENSE :-" & vbCrLf & "FIRST OF ALL THANK YOU FOR USING THIS SOFTWARE. AS PER THE TERMS AND CONDITIONS FOR USING THIS SOFTWARE, THE LICENSE IS GIVEN TO :-"
        Me.Visible = True
        Me.Refresh()
        Button38.Visible = False
        RegNoKey.ReadOnly = True
        ' Button1 is enabled here whatever the registration state; RegNoKey_TextChanged disables
        ' it again whenever the text changes to anything but the code.
        Button1.Enabled = True
        Button1.Focus()

        Me.Refresh()

        ' GetProcessesByName includes this process, so an upper bound above 0 means at least two
        ' processes share the name, and this copy ends. This runs after the form is already
        ' visible.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            End
        End If

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        SendEmail("arun.verma@mail.example,arun.verma@post.example", "Zenbero Hindi ShabdaKosh", "")
    End Sub
    Private Sub RegNoKey_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegNoKey.TextChanged
        On Error Resume Next
        ' Accepts only the exact fixed code, and only while PC_Con is True. On success, the code
        ' is saved as plain text to regkey.txt under the user's application data folder, and the
        ' box is locked and disabled.
        If RegNoKey.Text = "PLACEHOLDER-REGCODE-0000" And PC_Con = True Then
            Button1.Enabled = True
            RegNoKey.SaveFile(Application.UserAppDataPath + "\regkey.txt", RichTextBoxStreamType.PlainText)
            RegNoKey.ReadOnly = True
            LinkLabel4.Text = "WARNING:-" & vbCrLf & _
            "THIS LICENSE IS VALID AND PERMITTED FOR SINGLE COMPUTER OR USER ONLY AND FOR MENTIONED USER'S PERSONAL USE ONLY."
            RegNoKey.Enabled = False
            Button1.Focus()
            Me.Refresh()
            Button38.Visible = False
            LinkLabel5.Visible = False
        Else
            Button1.Enabled = False
            RegNoKey.ReadOnly = False
            ' Writing Text here raises TextChanged again; the new text fails the match and is
            ' under 24 characters, so the nested call only repeats the disable steps.
            If PC_Con = False Then
                RegNoKey.Text = "UNKNOWN PC USED?"
                Beep()
            End If
            ' Any wrong entry of 24 or more characters is replaced by a 20-character prompt. For
            ' example, a 30-character guess becomes the prompt, whose own TextChanged falls under
            ' the length limit and stops there. Shorter wrong text is left for the user to keep
            ' editing.
            If RegNoKey.Text <> "PLACEHOLDER-REGCODE-0000" And RegNoKey.TextLength >= 24 Then
                RegNoKey.ReadOnly = False
                RegNoKey.Text = "ENTER VALID REG CODE"
                Beep()
            End If
            ' Wrong or partial text shows the exit button and the link to the user-info form.
            Button38.Visible = True
            LinkLabel5.Visible = True
        End If
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Turning ShowAlways off and on again leaves it True, so the tooltip holding the full
        ' agreement shows even while the form is not active.
        ToolTip1.ShowAlways = False
        ToolTip1.ShowAlways = True
    End Sub
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' Same toggle as LinkLabel3, here for the restrictions tooltip.
        ToolTip1.ShowAlways = False
        ToolTip1.ShowAlways = True
    End Sub
    ''' <summary>
    ''' End stops the whole program at once, without the normal closing of forms.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        End
    End Sub
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        On Error Resume Next
        ' The local variable shadows the Form1 field. The first instance is disposed at once, and
        ' a new one is shown owned by this form, so it minimizes and closes along with it.
        Dim PRAKAHAR_SOFT As New userinfo
        If PRAKAHAR_SOFT IsNot Nothing Then
            PRAKAHAR_SOFT.Dispose()
        End If
        PRAKAHAR_SOFT = New userinfo
        Beep()
        PRAKAHAR_SOFT.Show(Me)
        PRAKAHAR_SOFT.Refresh()
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        Dim key As RegistryKey
        Dim version As Long
        ' Creates, if needed, a subkey under the current user's Windows key, writes a marker value
        ' and reads the counter stored there. With Resume Next, a failed open leaves key as
        ' Nothing, and every later key call is skipped.
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows", True)
        key.CreateSubKey("Dsftsxm")
        key.Close()
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\Dsftsxm", True)
        key.SetValue("DsxmVL", "DeeMauAnd")
        ' A missing Version reads back as the current value 0, which the next step turns into 303.
        version = key.GetValue("Version", version)
        ' Keeps the counter as read, before any change, for Button3's comparison.
        x1 = version
        If version = 0 Then
            version = 303
            key.SetValue("Version", version)
        End If
        ' Each click adds 2 while the count is at most 603. The first click stores 305 and click n
        ' stores 303+2n, so the 150th click reaches 603 and triggers the prompt. From 605 on, the
        ' count no longer grows but still triggers.
        If version <= 603 Then
            version = version + 2
            key.SetValue("Version", version)
        End If
        If version >= 603 Then
            LUP_VAR = False
            YN_APP = False
            On Error Resume Next
            If YN_MSBX IsNot Nothing Then
                YN_MSBX.Dispose()
            End If
            YN_MSBX = New WBMsgBx
            YN_MSBX.Label2.Text = "परीक्षण काल समाप्त। क्या मूल प्रति लेना चाहते हैं?"
            Beep()
            YN_MSBX.Show(Me)
            ' LUP_VAR is cleared just above, so the loop only waits if the message box sets it
            ' True while shown. It then pumps messages until LUP_VAR goes False, after which
            ' YN_APP decides.
            Do While LUP_VAR = True
                Application.DoEvents()
            Loop
            ' True ends the program; False opens a fresh user-info form owned by this one.
            If YN_APP = True Then
                End
            End If
            If YN_APP = False Then
                On Error Resume Next
                Dim PRAKAHAR_SOFT As New userinfo
                If PRAKAHAR_SOFT IsNot Nothing Then
                    PRAKAHAR_SOFT.Dispose()
                End If
                PRAKAHAR_SOFT = New userinfo
                Beep()
                PRAKAHAR_SOFT.Show(Me)
                PRAKAHAR_SOFT.Refresh()
            End If
        End If
        trialvar = version
        key.Close()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so this declaration alone binds it to no click; its body matches
    ''' LinkLabel5's.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        On Error Resume Next
        Dim PRAKAHAR_SOFT As New userinfo
        If PRAKAHAR_SOFT IsNot Nothing Then
            PRAKAHAR_SOFT.Dispose()
        End If
        PRAKAHAR_SOFT = New userinfo
        Beep()
        PRAKAHAR_SOFT.Show(Me)
        PRAKAHAR_SOFT.Refresh()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        Dim key As RegistryKey
        Dim version As Long
        ' Same scheme as Button2, with its own subkey and counter, so the two counts advance
        ' independently.
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True)
        key.CreateSubKey("mysksm")
        key.Close()
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\mysksm", True)
        key.SetValue("TmLmt", "Tuser")
        version = key.GetValue("Version", version)
        ' y1 holds the counter as read. If Button2 has run, x1 holds its counter, and differing
        ' values count as expired in the check below.
        y1 = version
        If version = 0 Then
            version = 303
            key.SetValue("Version", version)
        End If
        If version <= 603 Then
            version = version + 2
            key.SetValue("Version", version)
        End If
        If version >= 603 Then
            ' Both branches write the same marker into the smapttrl subkey and read it back into
            ' trilend; only the limit branch creates the subkey first.
            key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True)
            key.CreateSubKey("smapttrl")
            key.Close()
            key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\smapttrl", True)
            key.SetValue("tvlue", "feeneesed")
            trilend = key.GetValue("tvlue", version)
        Else
            key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\smapttrl", True)
            key.SetValue("tvlue", "feeneesed")
            trilend = key.GetValue("tvlue", version)

        End If
        ' Shows the prompt when the counter reaches 603, when trilend holds the marker, or when
        ' the two handlers' counters as read differ; the prompt flow matches Button2.
        If version >= 603 Or trilend = "feeneesed" Or x1 <> y1 Then

            LUP_VAR = False
            YN_APP = False
            On Error Resume Next
            If YN_MSBX IsNot Nothing Then
                YN_MSBX.Dispose()
            End If
            YN_MSBX = New WBMsgBx
            YN_MSBX.Label2.Text = "परीक्षण काल समाप्त। क्या मूल प्रति लेना चाहते हैं?"
            Beep()
            YN_MSBX.Show(Me)
            Do While LUP_VAR = True
                Application.DoEvents()
            Loop
            If YN_APP = True Then
                End
            End If
            If YN_APP = False Then
                On Error Resume Next
                Dim PRAKAHAR_SOFT As New userinfo
                If PRAKAHAR_SOFT IsNot Nothing Then
                    PRAKAHAR_SOFT.Dispose()
                End If
                PRAKAHAR_SOFT = New userinfo
                Beep()
                PRAKAHAR_SOFT.Show(Me)
                PRAKAHAR_SOFT.Refresh()
            End If
        End If
        TrialVarS = version
        key.Close()

    End Sub
    Private Sub logo_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    End Sub
    Private Sub logo_ResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeBegin

    End Sub
    Private Sub logo_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        On Error Resume Next
        ' Opens the site in the default browser through the shell; any error is ignored.
        System.Diagnostics.Process.Start("http://www.sample-institute.example")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        SendEmail("arun.verma@mail.example,arun.verma@post.example", "Zenbero Hindi ShabdaKosh", "")

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        On Error Resume Next
        ' Same site and handling as PictureBox2.
        System.Diagnostics.Process.Start("http://www.sample-institute.example")
    End Sub
End Class
