Public Class AddNewPart

    Private Sub AddNewPart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill the parts table first, because the manufacturer, vendor, storage and classification
        ' lists are bound to it and offer values already used by parts.
        Me.PartsTableAdapter.Fill(Me.PartsDataSet.parts)

    End Sub

    Private Sub SubmitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitButton.Click
        'this button will submit the information for adding a new part
        'directly to the Parts databse so it can be used

        Try
            'create a new row in the database and fill it
            Dim newpartrow As partsDataSet.partsRow 'new row to insert into db
            ' The new row has the table's columns but is not in the table until AddpartsRow.
            newpartrow = Me.PartsDataSet.parts.NewpartsRow

            newpartrow.refid = refidbox.Text
            newpartrow.descriptions = descriptionbox.Text
            newpartrow.manufacturer = manufacturerbox.Text
            newpartrow.partnumber = partnumberbox.Text
            newpartrow.primaryvendor = primaryvendorbox.Text
            newpartrow.storagelocation = storagebox.Text
            newpartrow.classification = classificationbox.Text
            newpartrow.equipment = equipmentbox.Text
            newpartrow.specifications = specsbox.Text
            newpartrow.qtyinstock = qtyinstockbox.Text
            newpartrow.minimumlevel = minimumlevelbox.Text
            newpartrow.maximumlevel = maximumlevelbox.Text
            newpartrow.reorderqty = reorderqtybox.Text
            newpartrow.unitprice = unitpricebox.Text
            newpartrow.unittype = unittypebox.Text

            Me.PartsDataSet.parts.AddpartsRow(newpartrow)
            ' Update sends only pending changes, so the row must be added before this call.
            Me.PartsTableAdapter.Update(Me.PartsDataSet.parts)
            ' The other screens refresh only after a successful save, because any error above
            ' skips them and leaves this form open.
            PartsandInventory.reloadform()
            Home.formreloadme()
            Me.Close()
        Catch ex As Exception
            ' Drop the unsaved row so a later submit does not send it again.
            Me.PartsDataSet.parts.RejectChanges()
            MessageBox.Show("The part could not be saved: " & ex.Message, "Add New Part", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ResetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton.Click

        'this button will reset all fields so they can be started over
        Try


            Dim newpartrow As partsDataSet.partsRow 'new row to insert into db
            newpartrow = Me.PartsDataSet.parts.NewpartsRow

            refidbox.Text = ""
            descriptionbox.Text = ""
            manufacturerbox.Text = ""
            partnumberbox.Text = ""
            primaryvendorbox.Text = ""
            storagebox.Text = ""
            classificationbox.Text = ""
            equipmentbox.Text = ""
            specsbox.Text = ""
            qtyinstockbox.Text = ""
            minimumlevelbox.Text = ""
            maximumlevelbox.Text = ""
            reorderqtybox.Text = ""
            unitpricebox.Text = ""
            unittypebox.Text = ""
        Catch ex As Exception
        End Try

    End Sub
End Class
