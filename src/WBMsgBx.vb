''' <summary>
''' A yes/no box: Label2 holds the question. While it is open LUP_VAR is True; the answer goes into
''' YN_APP (True for Yes) and LUP_VAR turns False when the box closes.
''' </summary>
Public Class WBMsgBx

    Private Sub WBMsgBx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LUP_VAR = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        YN_APP = True
        LUP_VAR = False
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        YN_APP = False
        LUP_VAR = False
        Me.Close()
    End Sub
End Class
