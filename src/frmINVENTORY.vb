''' <summary>
''' Movie list window, filled by InventList each time it loads.
''' </summary>
Public Class frmINVENTORY
    Public strInventory As String = ""

    Private Sub frmINVENTORY_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call InventList(strInventory)
    End Sub
End Class
