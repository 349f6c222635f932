''' <summary>
''' Lets the user browse, edit and delete the rows of the WorkRequestTB table through a grid and a
''' set of edit controls. The load handler and mereload fill the grid's table from the table
''' adapter. Clicking a row copies its fields into the edit controls. Button3 writes them back with
''' UpdateQuery, keyed by the reference id in refidbox, and Button2 deletes the current row by its
''' first cell. After a change the form refills its own table first and then calls
''' Home.formreloadme, so the other form sees the change as well.
''' </summary>
Public Class WorkRequest

    Private Sub WorkRequest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WorkRequestTBTableAdapter.Fill(Me.MsWRdbDataSet.WorkRequestTB)
    End Sub
    ''' <summary>
    ''' Does the same refill as the load handler, so that code outside this form and the update and
    ''' delete handlers can bring the grid up to date with the database.
    ''' </summary>
    Public Sub mereload()
        WorkRequestTBTableAdapter.Fill(MsWRdbDataSet.WorkRequestTB)
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Shows the project's default instance of the form, so clicking again reuses one window
        ' instead of opening another.
        NewWorkRequest.Show()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        Work_Report_Viewer.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' Cell indexes follow the column order in the designer's Columns.AddRange; the fields the
        ' grid has no column for are read from the bound row by the table's column index.
        Me.refidbox.Text = Me.DataGridView1.CurrentRow.Cells(0).Value.ToString
        Me.downtimebox.Text = Me.DataGridView1.CurrentRow.Cells(1).Value.ToString
        Me.descriptionbox.Text = Me.DataGridView1.CurrentRow.Cells(2).Value.ToString
        Me.requestby.Text = Me.DataGridView1.CurrentRow.Cells(3).Value.ToString
        Me.requestdatebox.Text = Me.DataGridView1.CurrentRow.Cells(4).Value.ToString
        Me.classificationbox.Text = Me.DataGridView1.CurrentRow.Cells(5).Value.ToString
        Me.safetyinstructionbox.Text = Me.DataGridView1.CurrentRow.Cells(6).Value.ToString
        Me.equipmentbox.Text = Me.DataGridView1.CurrentRow.Cells(7).Value.ToString
        ' The stored type text selects one of four radio buttons. Any other value leaves the
        ' checked button as it was, so the type shown for the previously selected row can stay
        ' selected.
        Dim tyype As String = Me.DataGridView1.CurrentRow.Cells(8).Value.ToString
        Select Case tyype
            Case "type1"
                Me.worktype1.Checked = True
            Case "type2"
                Me.worktype2.Checked = True
            Case "type3"
                Me.worktype3.Checked = True
            Case "type4"
                Me.worktype4.Checked = True
        End Select
        Me.detailsbox.Text = Me.DataGridView1.CurrentRow.Cells(9).Value.ToString
        Me.commentsbox.Text = Me.DataGridView1.CurrentRow.Cells(10).Value.ToString
        ' CDate parses the cell text with the current culture. Text that is not a date throws
        ' here, and the boxes after this line are then not filled for the clicked row.
        Me.Startdatbox.Value = CDate(Me.DataGridView1.CurrentRow.Cells(11).Value.ToString)
        Me.enddatebox.Text = Me.DataGridView1.CurrentRow.Cells(12).Value.ToString
        Me.assignedtobox.Text = Me.DataGridView1.CurrentRow.Cells(13).Value.ToString
        Me.Endtime.Text = Me.DataGridView1.CurrentRow.Cells(14).Value.ToString
        Me.Starttimebox.Text = Me.DataGridView1.CurrentRow.Cells(15).Value.ToString
        Me.responsibleManager.Text = Me.DataGridView1.CurrentRow.Cells(16).Value.ToString
        Me.completedDate.Text = Me.DataGridView1.CurrentRow.DataBoundItem(17).ToString
        Me.CompletedBY.Text = Me.DataGridView1.CurrentRow.DataBoundItem(18).ToString
        Me.TimeHRS.Text = Me.DataGridView1.CurrentRow.DataBoundItem(19).ToString
        Me.TimeMINS.Text = Me.DataGridView1.CurrentRow.DataBoundItem(20).ToString
        Me.MeterValuebox.Text = Me.DataGridView1.CurrentRow.DataBoundItem(21).ToString
        Me.statusbox.Text = Me.DataGridView1.CurrentRow.DataBoundItem(22).ToString
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' The checks run in order, so the first checked button wins. If none is checked, tyype
        ' keeps its default value.
        Dim tyype
        Try
            If (worktype1.Checked) Then
                tyype = "type1"
            ElseIf (worktype2.Checked) Then
                tyype = "type2"
            ElseIf (worktype3.Checked) Then
                tyype = "type3"
            ElseIf (worktype4.Checked) Then
                tyype = "type4"
            End If
            ' Dates are sent as ToLongDateString text, so the stored form follows the machine's
            ' culture. The reference id comes last, after the 22 field values, which is the order
            ' this call expects.
            Me.WorkRequestTBTableAdapter.UpdateQuery(Me.downtimebox.Text, Me.descriptionbox.Text, Me.requestby.Text, Me.requestdatebox.Value.ToLongDateString, Me.classificationbox.Text, Me.safetyinstructionbox.Text, Me.equipmentbox.Text, CStr(tyype), Me.detailsbox.Text, Me.commentsbox.Text, Me.Startdatbox.Value.ToLongDateString, Me.enddatebox.Value.ToLongDateString, Me.assignedtobox.Text, Me.Endtime.Text, Me.Starttimebox.Text, Me.responsibleManager.Text, Me.completedDate.Value.ToLongDateString, Me.CompletedBY.Text, Me.TimeHRS.Text, Me.TimeMINS.Text, Me.MeterValuebox.Text, Me.statusbox.Text, Me.refidbox.Text)
            ' The local grid is refilled before the home form so that both show the updated row.
            mereload()
            Home.formreloadme()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' The first cell holds the reference id used as the delete key.
            Me.WorkRequestTBTableAdapter.DeleteQuery(DataGridView1.CurrentRow.Cells(0).Value.ToString)
            MsgBox("Delete Successfull")
            mereload()
            Home.formreloadme()
        Catch ex As Exception
            MsgBox("please select a row")
        End Try
    End Sub
End Class
