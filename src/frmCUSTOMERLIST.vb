''' <summary>
''' Customer list window: loading fills the list through DisplayCustomer, and Search calls
''' search_cusName, both with the empty strCustomer.
''' </summary>
Public Class frmCUSTOMERLIST
    Public strCustomer As String = ""

    Private Sub frmCUSTOMERLIST_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call DisplayCustomer(strCustomer)
    End Sub

    Private Sub btnSEARCH_Click(sender As Object, e As EventArgs) Handles btnSEARCH.Click
        Call search_cusName(strCustomer)
    End Sub
End Class
