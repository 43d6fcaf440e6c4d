Public Class frmPAY
    Public strPay As String = ""

    Private Sub frmPAY_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblName.Text = frmLOGIN.txtUser.Text
        lblTransNo.Text = frmRENTAL.txtTran.Text
    End Sub

    ''' <summary>
    ''' The change is the cash less the sum of the Price column (index 4) of the rental list.
    ''' </summary>
    Private Sub btnPAY_Click(sender As Object, e As EventArgs) Handles btnPAY.Click
        Dim total As Double = 0
        For Each itm As ListViewItem In frmRENTAL.ListView1.Items
            total += Val(itm.SubItems(4).Text)
        Next
        lblChange.Text = (Val(txtCash.Text) - total).ToString()
        Call save_transaction(strPay)
    End Sub
End Class
