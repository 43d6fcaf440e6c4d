''' <summary>
''' Administrator window: the log-in button hands the still-empty strAdmin field to LogAdmin, and
''' each other button shows the program's default instance of another window (inventory, add stock,
''' update stock, customers, delete, transactions). A default instance is one form per type, so
''' repeated clicks show that same window rather than a new one.
''' </summary>
Public Class frmADMIN
    Public strAdmin As String = ""

    Private Sub btnLOGIN_Click(sender As Object, e As EventArgs) Handles btnLOGIN.Click
        Call LogAdmin(strAdmin)
    End Sub

    Private Sub btnINVENTORY_Click(sender As Object, e As EventArgs) Handles btnINVENTORY.Click
        frmINVENTORY.Show()
    End Sub

    Private Sub btnADDSTOCK_Click(sender As Object, e As EventArgs) Handles btnADDSTOCK.Click
        frmADDSTOCK.Show()
    End Sub

    Private Sub btnUPDATESTOCK_Click(sender As Object, e As EventArgs) Handles btnUPDATESTOCK.Click
        frmUPDATESTOCK.Show()
    End Sub

    Private Sub btnCUSTOMERS_Click(sender As Object, e As EventArgs) Handles btnCUSTOMERS.Click
        frmCUSTOMERLIST.Show()
    End Sub

    Private Sub btnDELETE_Click(sender As Object, e As EventArgs) Handles btnDELETE.Click
        frmDELETE.Show()
    End Sub

    Private Sub btnTRANSACTIONS_Click(sender As Object, e As EventArgs) Handles btnTRANSACTIONS.Click
        frmTRANSACTIONLIST.Show()
    End Sub
End Class
