''' <summary>
''' Customer log-in window; its button calls LogCustomer with strLogin.
''' </summary>
Public Class frmLOGIN
    Public strLogin As String = ""

    Private Sub btnLOGIN_Click(sender As Object, e As EventArgs) Handles btnLOGIN.Click
        Call LogCustomer(strLogin)
    End Sub
End Class
