''' <summary>
''' Checks program start-up, the licence window, the yes/no box and clsWMI. One test runs the built
''' program twice as separate processes; the others open forms inside the test process and press
''' their buttons with xdotool. CloseAll in TearDown disposes whatever forms a test left open.
''' </summary>
Public Class LicenceWindowTests

    <TearDown>
    Public Sub CloseForms()
        CloseAll()
    End Sub

    Private Function StartProgram() As Process
        Dim Folder = AppDomain.CurrentDomain.BaseDirectory
        ' Runs WindowsApplication1 from the test folder with the exe path as its argument.
        ' UseShellExecute is off so the process is started directly.
        Return Process.Start(New ProcessStartInfo(IO.Path.Combine(Folder, "WindowsApplication1"), IO.Path.Combine(Folder, "WindowsApplication1.exe")) With {.UseShellExecute = False})
    End Function

    <Test>
    Public Sub ProgramStartsWithTheLicenceWindowAndASecondCopyEndsItself()
        Dim First = StartProgram()
        Dim Second As Process = Nothing
        Try
            ' The licence window shows before its Load ends with the check for a second copy.
            Dim Search = Process.Start(New ProcessStartInfo("timeout", "60 xdotool search --sync --onlyvisible --name ""^Zenbero Hindi ShabdaKosh"" sleep 2") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' With --sync, xdotool waits for a visible window whose title starts with the
            ' program's name. timeout stops it after 60 seconds with a non-zero exit code.
            Search.WaitForExit()
            Assert.AreEqual(0, Search.ExitCode, "the licence window appeared")
            Second = StartProgram()
            Assert.IsTrue(Second.WaitForExit(60000), "the second copy ended itself")
            Assert.IsFalse(First.HasExited, "the first copy goes on")
        Finally
            ' Kills any copy still running, even after a failed assertion.
            For Each Copy In {First, Second}
                If Copy IsNot Nothing AndAlso Not Copy.HasExited Then Copy.Kill()
            Next
        End Try
    End Sub

    <Test>
    Public Sub OkOpensTheDictionaryAndHidesTheLicenceWindow()
        Dim Licence As New logo
        Licence.Show()
        Xdo("sleep 0.3")
        Assert.IsTrue(Licence.Button1.Enabled)
        Dim Terms = Licence.ToolTip1.GetToolTip(Licence.LinkLabel3)
        StringAssert.StartsWith("LICENSE AGREEMENT FOR THE USE OF SOFTWARE", Terms)
        ' Carriage returns are removed first, so the ending matches whether the text uses CRLF or
        ' LF.
        StringAssert.EndsWith("With Regards" & vbLf & "Arun Verma" & vbLf, Terms.Replace(vbCr, ""))
        Xdo(At(Licence.Button1) & " click 1")
        Assert.IsFalse(Licence.Visible)
        Dim Dictionary = OpenForm(Of Form1)()
        Assert.IsNotNull(Dictionary)
        Assert.IsTrue(Dictionary.Visible)
    End Sub

    <Test>
    Public Sub YesNoBoxAnswersThroughYnAppAndLupVar()
        Dim Owner As New Form
        Owner.Show()
        For Each Answer In {True, False}
            Dim Box As New WBMsgBx
            ' Both flags start opposite to what the box must leave, so each assertion passes only
            ' if the box changed them.
            LUP_VAR = False
            YN_APP = Not Answer
            Box.Show(Owner)
            Assert.IsTrue(LUP_VAR, "waiting for an answer")
            Xdo(At(If(Answer, Box.Button1, Box.Button2)) & " click 1")
            Assert.AreEqual(Answer, YN_APP)
            Assert.IsFalse(LUP_VAR)
            Assert.IsTrue(Box.IsDisposed, "the box closes")
        Next
    End Sub

    <Test>
    Public Sub ClsWmiReadsThisComputer()
        Dim Computer As New clsWMI
        Assert.AreEqual(Environment.MachineName, Computer.ComputerName)
        ' The memory value must be digits only. A Decimal then holds any byte count for the
        ' positive check.
        StringAssert.IsMatch("^[0-9]+$", Computer.TotalPhysicalMemory)
        Assert.Greater(CDec(Computer.TotalPhysicalMemory), 0)
        Assert.IsNotEmpty(Computer.OsName)
        Assert.IsNotEmpty(Computer.OSVersion)
        Assert.IsNotEmpty(Computer.SystemType)
    End Sub
End Class
