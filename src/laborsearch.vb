''' <summary>
''' Picks staff from the contact list to add as labour on a task. The caller sets taskidf first.
''' Each Add writes one laborTB row for the current grid row and refreshes AddLabor, and the form
''' stays open for more picks.
''' </summary>
Public Class laborsearch
    Public taskidf As String

    Private Sub laborsearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ContactTableAdapter.Fill(Me.MsHRDataSet.contact)
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Cells by column order: 0 refid, 1 name, 2 position (the labour row's title).
        Me.MsDataDataSet.laborTB.AddlaborTBRow(taskidf, DataGridView1.CurrentRow.Cells(0).Value.ToString, DataGridView1.CurrentRow.Cells(1).Value.ToString, DataGridView1.CurrentRow.Cells(2).Value.ToString)
        ' If the save fails, UpdateOrReject takes the new row back out and rethrows. AddLabor is
        ' then not refreshed.
        UpdateOrReject(Me.MsDataDataSet.laborTB, Sub() Me.LaborTBTableAdapter.Update(Me.MsDataDataSet.laborTB))
        AddLabor.merefresh()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
