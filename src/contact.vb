''' <summary>
''' The staff list: finds, edits and deletes staff records, lists qualifications, and opens the other
''' staff screens for the selected person.
''' </summary>
Public Class contact
    ''' <summary>
    ''' Qualifications are filled only here on load. contactreload refills just the contact table,
    ''' so Find, Save and Delete leave the qualification list as it was.
    ''' </summary>
    Private Sub contact_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        contactreload()
        Me.QualificationTableAdapter.Fill(Me.MsHRDataSet.qualification)
    End Sub

    Public Sub contactreload()
        Me.ContactTableAdapter.Fill(Me.MsHRDataSet.contact)
    End Sub

    ' Cell indexes follow the grid's column order: 0 is refid, 1 name, through 18, emergencyphone.
    Private Function cell(ByVal i As Integer) As String
        ' Every caller checks selected() first, because CurrentRow is Nothing when the grid has no
        ' rows. A DBNull cell reads as an empty string.
        Return DataGridView1.CurrentRow.Cells(i).Value.ToString
    End Function

    Private Function selected() As Boolean
        If DataGridView1.CurrentRow IsNot Nothing Then Return True
        MsgBox("Please Make a Selection first")
        Return False
    End Function

    Private Sub FindButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindButton.Click
        ' The one search text fills both parameters of FillByduals; Show All brings back the full
        ' list.
        ContactTableAdapter.FillByduals(MsHRDataSet.contact, searchbox.Text, searchbox.Text)
    End Sub

    Private Sub ShowAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllButton.Click
        contactreload()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        If Not selected() Then Exit Sub
        ' The picture is kept as stored; the staff ID goes last, matching UpdateQuery's parameters.
        Dim picture As Byte() = TryCast(CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView)("picture"), Byte())
        ' Arguments are not in column order: cells 11, 12, 15, 13, 14 and 10 are sent in that
        ' order, so moving grid columns would shift values into other fields. A DBNull picture
        ' makes TryCast give Nothing, which is what gets sent.
        ContactTableAdapter.UpdateQuery(cell(1), cell(2), cell(3), cell(4), cell(5), cell(6), cell(7), cell(8), cell(9), cell(11), cell(12), cell(15), cell(13), cell(14), cell(10), picture, cell(18), cell(17), cell(16), cell(0))
        contactreload()
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        If Not selected() Then Exit Sub
        ' Deletes the record whose refid is in cell 0 directly in the database, then refills the
        ' grid to drop it.
        ContactTableAdapter.DeleteQuery(cell(0))
        contactreload()
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ' addContact sets the cursor back once it has loaded.
        Me.Cursor = Cursors.WaitCursor
        addContact.Show()
    End Sub

    Private Sub QualificationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QualificationButton.Click
        If Not selected() Then Exit Sub
        ' The selected person's refid is placed on the qualifications default instance before it
        ' is shown, so the form that opens holds it.
        qualifications.refid = cell(0)
        qualifications.Show()
    End Sub

    Private Sub DocumentsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentsButton.Click
        If Not selected() Then Exit Sub
        documents.refid = cell(0)
        documents.Show()
    End Sub

    Private Sub HealthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HealthButton.Click
        If Not selected() Then Exit Sub
        ' Health is the only one of these screens that also receives the person's name, from cell
        ' 1, along with the refid.
        Health.refid = cell(0)
        Health.names = cell(1)
        Health.Show()
    End Sub

    Private Sub TrainingReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingReportButton.Click
        trainingreportviewer.Show()
    End Sub

    Private Sub HealthReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HealthReportButton.Click
        HealthReportViewer.Show()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
