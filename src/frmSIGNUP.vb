''' <summary>
''' Sign-up window: Save calls SignUp and Clear calls ClearData, each with the empty strSignUp.
''' </summary>
Public Class frmSIGNUP
    Public strSignUp As String = ""

    Private Sub btnSAVE_Click(sender As Object, e As EventArgs) Handles btnSAVE.Click
        Call SignUp(strSignUp)
    End Sub

    Private Sub btnCLEAR_Click(sender As Object, e As EventArgs) Handles btnCLEAR.Click
        Call ClearData(strSignUp)
    End Sub
End Class
