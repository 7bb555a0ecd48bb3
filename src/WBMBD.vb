''' <summary>
''' A small message box: Label2 holds the message and the OK button closes it.
''' </summary>
Public Class WBMBD

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
