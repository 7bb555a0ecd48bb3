Namespace My

    ' The program starts with the licence window.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.logo
        End Sub

    End Class

End Namespace
