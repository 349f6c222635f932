''' <summary>
''' Shows the hotpermit table in a grid, copies a clicked row into edit boxes, and writes edits or
''' deletions back through HotpermitTableAdapter. Load and mereload fill the same dataset table, so
''' each save or delete is followed by a refill to keep the grid current. A save also asks Home to
''' reload. The update sends whatever the boxes hold, keyed by permitidbox, so a row must be clicked
''' first to load them.
''' </summary>
Public Class workpermit

    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel2.Paint

    End Sub

    Private Sub CloudGroup1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles CloudGroup1.Paint

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        HotWork.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub workpermit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HotpermitTableAdapter.Fill(Me.MsPermitDbDataSet.hotpermit)

    End Sub
    Public Sub mereload()
        Me.HotpermitTableAdapter.Fill(Me.MsPermitDbDataSet.hotpermit)
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' Stops on no selection or on the blank new-row placeholder, whose cells hold no values to
        ' copy.
        If Me.DataGridView1.CurrentRow Is Nothing OrElse Me.DataGridView1.CurrentRow.IsNewRow Then Exit Sub
        ' Cells are read by position, so reordering grid columns changes which box each value
        ' lands in.
        Me.permitidbox.Text = (Me.DataGridView1.CurrentRow.Cells(0).Value.ToString)
        Me.dateissuedbox.Text = (Me.DataGridView1.CurrentRow.Cells(1).Value.ToString)
        Me.buildingbox.Text = (Me.DataGridView1.CurrentRow.Cells(2).Value.ToString)
        Me.floordeptbox.Text = (Me.DataGridView1.CurrentRow.Cells(3).Value.ToString)
        Me.worktodobox.Text = (Me.DataGridView1.CurrentRow.Cells(4).Value.ToString)
        Me.startdate.Text = (Me.DataGridView1.CurrentRow.Cells(5).Value.ToString)
        Me.expirationbox.Text = (Me.DataGridView1.CurrentRow.Cells(6).Value.ToString)
        Me.requestbox.Text = (Me.DataGridView1.CurrentRow.Cells(7).Value.ToString)
        Me.safetyofficerbox.Text = (Me.DataGridView1.CurrentRow.Cells(9).Value.ToString)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' The permit ID goes last and picks the row to change. Every other value is passed as
            ' the box text.
            Me.HotpermitTableAdapter.UpdateQuery(Me.dateissuedbox.Text, Me.buildingbox.Text, Me.floordeptbox.Text, Me.worktodobox.Text, Me.expirationbox.Text, Me.requestbox.Text, Me.safetyofficerbox.Text, Me.permitidbox.Text)
            MsgBox("Changes Saved Successfully")
            Call Home.formreloadme()
            Me.mereload()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Deletes by the ID in the grid's selected row, not the one in permitidbox, so it
            ' removes whichever row is highlighted.
            Me.HotpermitTableAdapter.DeleteQuery(Me.DataGridView1.CurrentRow.Cells(0).Value.ToString)
            Me.mereload()
            MsgBox("Delete Successfull")
        Catch ex As Exception
            ' A failed delete skips the refill and only reports the error text.
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
