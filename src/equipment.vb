''' <summary>
''' Manages the equipment list from one set of text boxes. Button1 inserts a new record, Button2
''' updates the record whose refid is in refidbox, and Button3 deletes the grid's current row. Each
''' of these goes straight to the database through the adapter's queries and then refills the
''' equipments table. The notes table is filled alongside on load, and merefresh is public so other
''' forms can refill it.
''' </summary>
Public Class equipment

    Private Sub equipment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EquipmentsTableAdapter.Fill(Me.EquipmentDBDataSet.equipments)
        merefresh()
    End Sub

    Public Sub merefresh()
        Me.NotesTableAdapter.Fill(Me.EquipmentDBDataSet.notes)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        EquipmentsTableAdapter.Insert(refidbox.Text, descriptionbox.Text, manufacturerbox.Text, modelbox.Text, serialbox.Text, assignedtobox.Text, locationbox.Text, safetybox.Text, buildingbox.Text, roombox.Text, accountbox.Text, classificationbox.Text, vendorbox.Text, meterreadingbox.Text, metertypebox.Text)
        Me.EquipmentsTableAdapter.Fill(Me.EquipmentDBDataSet.equipments)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' refidbox is sent last, apart from the values written, and picks the record to change.
        ' Editing refidbox therefore targets a different record, or none, rather than renaming
        ' one.
        EquipmentsTableAdapter.UpdateQuery(descriptionbox.Text, manufacturerbox.Text, modelbox.Text, serialbox.Text, assignedtobox.Text, locationbox.Text, safetybox.Text, buildingbox.Text, roombox.Text, accountbox.Text, classificationbox.Text, vendorbox.Text, meterreadingbox.Text, metertypebox.Text, refidbox.Text)
        Me.EquipmentsTableAdapter.Fill(Me.EquipmentDBDataSet.equipments)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            EquipmentsTableAdapter.DeleteQuery(DataGridView1.CurrentRow.Cells(0).Value.ToString)
            Me.EquipmentsTableAdapter.Fill(Me.EquipmentDBDataSet.equipments)
        Catch ex As Exception
            ' The selection is checked only after the failure. With no current row,
            ' CurrentRow.Cells throws. On the grid's new-row line, Value is Nothing and ToString
            ' throws. Both cases show the selection prompt, and any other error shows its message.
            If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.IsNewRow Then
                MsgBox("Please Make a Selection first")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        newlog.Show()
    End Sub
End Class
