''' <summary>
''' Rental window: Rent calls less_records and then load_records, in that order, and Pay shows the
''' payment window.
''' </summary>
Public Class frmRENTAL
    Public strRental As String = ""

    Private Sub btnRENT_Click(sender As Object, e As EventArgs) Handles btnRENT.Click
        Call less_records(strRental)
        Call load_records(strRental)
    End Sub

    Private Sub btnPAY_Click(sender As Object, e As EventArgs) Handles btnPAY.Click
        frmPAY.Show()
    End Sub
End Class
