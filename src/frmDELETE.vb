''' <summary>
''' Delete window whose one button calls delete with strDelete.
''' </summary>
Public Class frmDELETE
    Public strDelete As String = ""

    Private Sub btnDELETE_Click(sender As Object, e As EventArgs) Handles btnDELETE.Click
        Call delete(strDelete)
    End Sub
End Class
