''' <summary>
''' Shows the parts table, filled on load, with buttons that open the add-part and inventory forms.
''' reloadform is public, so other forms can call it to refill the grid.
''' </summary>
Public Class PartsandInventory

    Private Sub PartsandInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        reloadform()
    End Sub

    Public Sub reloadform()
        Me.PartsTableAdapter.Fill(Me.PartsDataSet.parts)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AddNewPart.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Inventory_viewer.Show()
    End Sub
End Class
