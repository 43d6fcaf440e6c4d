''' <summary>
''' Start window: its three buttons show the default customer log-in, sign-up and administrator
''' windows, one instance of each.
''' </summary>
Public Class frmMAIN
    Private Sub btnLOGIN_Click(sender As Object, e As EventArgs) Handles btnLOGIN.Click
        frmLOGIN.Show()
    End Sub

    Private Sub btnSIGNUP_Click(sender As Object, e As EventArgs) Handles btnSIGNUP.Click
        frmSIGNUP.Show()
    End Sub

    Private Sub btnADMIN_Click(sender As Object, e As EventArgs) Handles btnADMIN.Click
        frmADMIN.Show()
    End Sub
End Class
