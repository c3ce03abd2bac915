''' <summary>
''' Shown by FrmCashCheck when the account number belongs to an account flagged bad.
''' </summary>
Public Class frmAlert

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
