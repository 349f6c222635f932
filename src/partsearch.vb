''' <summary>
''' Adds catalogue parts to a task's used-parts list. The caller sets publicrefid first. Each Add
''' writes one partused row with the chosen quantity needed and "0" used, then refreshes AddParts;
''' the form stays open for more.
''' </summary>
Public Class partsearch
    Public publicrefid As String

    Private Sub partsearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PartsTableAdapter.Fill(Me.PartsDataSet.parts)
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Cells by column order: 1 descriptions, 2 partnumber. Nothing is used yet.
        Me.MsDataDataSet.partused.AddpartusedRow(publicrefid, DataGridView1.CurrentRow.Cells(1).Value.ToString, DataGridView1.CurrentRow.Cells(2).Value.ToString, qtyneededbox.Value.ToString, "0")
        ' A failed save removes the added row and rethrows, so AddParts is refreshed only after a
        ' write that succeeded.
        UpdateOrReject(Me.MsDataDataSet.partused, Sub() Me.PartusedTableAdapter.Update(Me.MsDataDataSet.partused))
        AddParts.merefresh()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
