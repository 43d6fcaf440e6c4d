''' <summary>
''' A form that passes its public string strAddStock to AddStockList when it loads and to Add_stock
''' when Save is clicked, hiding ListView1 and the ID field and label.
''' </summary>
Public Class frmADDSTOCK
    ''' <summary>
    ''' Load reads this value, so callers set it before showing the form.
    ''' </summary>
    Public strAddStock As String = ""
    Private Sub frmADDSTOCK_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ListView1.Hide()
        Call AddStockList(strAddStock)
        txtID.Visible = False
        lblID.Visible = False
    End Sub

    Private Sub btnSAVE_Click(sender As Object, e As EventArgs) Handles btnSAVE.Click
        ' Uses strAddStock as it stands when Save is clicked.
        Call Add_stock(strAddStock)
    End Sub

    Private Sub BunifuGradientPanel1_Paint(sender As Object, e As PaintEventArgs) Handles BunifuGradientPanel1.Paint

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged

    End Sub
End Class
