''' <summary>
''' Drives the forms as a user would: xdotool moves the pointer, clicks and types on the Xvfb
''' display while the Windows Forms message loop runs, as it does in the program.
''' </summary>
Module UiDriver

    ''' <summary>Runs a shell line of xdotool commands and the message loop until it is done.</summary>
    Sub Xdo(ByVal Commands As String)
        Dim User = Process.Start(New ProcessStartInfo("bash", "-c '" & Commands & "'") With {.UseShellExecute = False})
        Dim Loop1 As New ApplicationContext
        Dim Ticker As New Timer With {.Interval = 50}
        Dim Settled = 0
        AddHandler Ticker.Tick, Sub()
                                    If User.HasExited Then Settled += 1
                                    If Settled > 6 Then Ticker.Stop() : Loop1.ExitThread()
                                End Sub
        Ticker.Start()
        Application.Run(Loop1)
        Ticker.Dispose()
    End Sub

    ''' <summary>"xdotool mousemove" to a point of a control, its centre unless moved by dx, dy.</summary>
    Function At(ByVal Target As Control, Optional ByVal dx As Integer = 0, Optional ByVal dy As Integer = 0) As String
        Dim Spot = Target.PointToScreen(New Point(Target.Width \ 2 + dx, Target.Height \ 2 + dy))
        Return "xdotool mousemove " & Spot.X & " " & Spot.Y
    End Function

    ''' <summary>Clicks the first link of a LinkLabel.</summary>
    Sub ClickLink(ByVal Link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Link, {New LinkLabelLinkClickedEventArgs(Link.Links(0))})
    End Sub

    ''' <summary>The open form of a type, or Nothing.</summary>
    Function OpenForm(Of T As Form)() As T
        For Each Candidate As Form In Application.OpenForms
            If TypeOf Candidate Is T AndAlso Not Candidate.IsDisposed Then Return Candidate
        Next
        Return Nothing
    End Function

    ''' <summary>Closes every open form, so each test starts with none.</summary>
    Sub CloseAll()
        For Each Open As Form In New ArrayList(Application.OpenForms)
            Open.Dispose()
        Next
    End Sub
End Module
