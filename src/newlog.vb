''' <summary>
''' Form for logging a note against a piece of equipment: it loads the notes and equipment tables,
''' builds a note from the inputs, saves it, then refreshes the equipment form.
''' </summary>
Public Class newlog

    Private Sub newlog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NotesTableAdapter.Fill(Me.EquipmentDBDataSet.notes)
        Me.EquipmentsTableAdapter.Fill(Me.EquipmentDBDataSet.equipments)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' The new row stays detached from the table until AddnotesRow, so a failure before
            ' that adds nothing.
            Dim row As equipmentDBDataSet.notesRow = Me.EquipmentDBDataSet.notes.NewnotesRow()
            row.EquipmentName = Me.ComboBox1.Text
            ' CStr formats the date with the current culture, so the stored text depends on the
            ' machine's locale.
            row._date = CStr(Me.DateTimePicker1.Value)
            row.entry = Me.TextBox2.Text
            row.notes = Me.TextBox3.Text
            Me.EquipmentDBDataSet.notes.AddnotesRow(row)
            ' On failure the pending row is discarded, so the next Save does not send it again.
            Me.NotesTableAdapter.Update(Me.EquipmentDBDataSet.notes)
            equipment.merefresh()


        Catch ex As Exception
            Me.EquipmentDBDataSet.notes.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        equipment.Show()
        ' Shows the equipment form before closing this one.
        Me.Close()
    End Sub
End Class
