''' <summary>
''' Edits the needed and used quantities of one part on one task. The caller sets taskid and
''' refidstring (a part number) before showing the form. On load the form fills partused, finds the
''' matching row and shows its fields; Save writes the two quantities back through UpdateQuery,
''' refreshes AddParts and closes.
''' </summary>
Public Class addparts2
    Public refidstring As String
    Public taskid As String

    Private Sub addparts2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PartusedTableAdapter.Fill(Me.MsDataDataSet.partused)
        ' First throws InvalidOperationException when no row has both the task ID and the part
        ' number, so the pair must exist. If several rows match, the first one is shown.
        Dim part As DataRow = Me.MsDataDataSet.partused.First(Function(r) r("taskid").ToString = taskid AndAlso r("partnumber").ToString = refidstring)
        taskidbox.Text = taskid
        partnumberbox.Text = refidstring
        descriptionbox.Text = part("description").ToString
        qtyneededbox.Text = part("qtyneeded").ToString
        qtyusedbox.Text = part("qtyused").ToString
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Me.PartusedTableAdapter.UpdateQuery(qtyneededbox.Text, qtyusedbox.Text, taskid, refidstring)
        AddParts.merefresh()
        Me.Close()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
