''' <summary>
''' Form that passes its public transaction string to Inventory.transactions_Listahan on load, and
''' to Inventory.save_transaction from SaveTransaction.
''' </summary>
Public Class frmTRANSACTIONLIST

    ''' <summary>
    ''' Any value must be assigned before the form loads, because the Load handler reads it.
    ''' </summary>
    Public transaction As String = ""

    Private Sub SaveTransaction()
        Inventory.save_transaction(transaction)
    End Sub

    Private Sub frmTRANSACTIONLIST_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inventory.transactions_Listahan(transaction)
    End Sub
End Class
