' A form that hands its load, list-click and save events to helper routines, passing each the same
' strUpStock value.
Imports MySql.Data.MySqlClient
Imports VRS.Inventory

Public Class frmUPDATESTOCK
    ''' <summary>
    ''' This is public so a caller can set it before the form loads, since Load reads it first; it
    ''' stays empty unless set.
    ''' </summary>
    Public strUpStock As String = ""

    Private Sub btnSAVE_Click(sender As Object, e As EventArgs) Handles btnSAVE.Click
        UpdateItems(strUpStock)
    End Sub

    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        SelectDataList(strUpStock)
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
    End Sub

    Private Sub frmUPDATESTOCK_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateStockList(strUpStock)

    End Sub

    Private Sub BunifuGradientPanel1_Paint(sender As Object, e As PaintEventArgs) Handles BunifuGradientPanel1.Paint

    End Sub
End Class
