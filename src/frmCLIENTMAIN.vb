''' <summary>
''' Customer's main window: its two buttons show the default movie-list and rental windows.
''' </summary>
Public Class frmCLIENTMAIN
    Private Sub btnMOVIES_Click(sender As Object, e As EventArgs) Handles btnMOVIES.Click
        frmINVENTORY.Show()
    End Sub

    Private Sub btnRENT_Click(sender As Object, e As EventArgs) Handles btnRENT.Click
        frmRENTAL.Show()
    End Sub
End Class
