''' <summary>
''' Shows every contact in a grid and lets the user edit or delete one through a set of text boxes.
''' On load, and whenever mereload is called, the table adapter fills the PhoneBook table that the
''' grid shows. Clicking a grid row copies its seventeen cells into the boxes. Button1 writes the
''' boxes back into that row and stores them with UpdateQuery. Button3 deletes the row's contact,
''' then has Home reload and refills this grid. The cell indexes 0 to 16 must stay the same in both
''' copy methods.
''' </summary>
Public Class PhoneBook
    Private Sub PhoneBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid shows this table, so the first fill happens before the user sees the form.
        Me.PhoneBookTableAdapter.Fill(Me.MsPBdbDataSet.PhoneBook)

    End Sub

    ''' <summary>
    ''' Public so other code can refill this form's grid; Button3 calls it after a delete, with the
    ''' same Fill as the load.
    ''' </summary>
    Public Sub mereload()
        Me.PhoneBookTableAdapter.Fill(Me.MsPBdbDataSet.PhoneBook)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With no current row, such as an empty grid, nothing is written or stored.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Cells 0 to 16 map to the same boxes as in DataGridView1_Click, so a row that is clicked,
        ' edited and saved keeps its fields in the same columns.
        DataGridView1.CurrentRow.Cells(0).Value = contactidbox.Text
        DataGridView1.CurrentRow.Cells(1).Value = acctbox.Text
        DataGridView1.CurrentRow.Cells(2).Value = companybox.Text
        DataGridView1.CurrentRow.Cells(3).Value = firstnamebox.Text
        DataGridView1.CurrentRow.Cells(4).Value = lastnamebox.Text
        DataGridView1.CurrentRow.Cells(5).Value = titlebox.Text
        DataGridView1.CurrentRow.Cells(6).Value = addressbox.Text
        DataGridView1.CurrentRow.Cells(7).Value = citybox.Text
        DataGridView1.CurrentRow.Cells(8).Value = statebox.Text
        DataGridView1.CurrentRow.Cells(9).Value = zipbox.Text
        DataGridView1.CurrentRow.Cells(10).Value = phonenobox.Text
        DataGridView1.CurrentRow.Cells(11).Value = faxbox.Text
        DataGridView1.CurrentRow.Cells(12).Value = emailbox.Text
        DataGridView1.CurrentRow.Cells(13).Value = websitebox.Text
        DataGridView1.CurrentRow.Cells(14).Value = altphonebox.Text
        DataGridView1.CurrentRow.Cells(15).Value = altemailbox.Text
        DataGridView1.CurrentRow.Cells(16).Value = altaddbox.Text

        ' Cells 1 to 16 are passed in cell order and the contact id goes last, so a change to the
        ' query's parameters must be matched here.
        PhoneBookTableAdapter.UpdateQuery(acctbox.Text, companybox.Text, firstnamebox.Text, lastnamebox.Text, titlebox.Text, addressbox.Text, citybox.Text, statebox.Text, zipbox.Text, phonenobox.Text, faxbox.Text, emailbox.Text, websitebox.Text, altphonebox.Text, altemailbox.Text, altaddbox.Text, contactidbox.Text)
        ' UpdateQuery has stored the row; the adapter has no UpdateCommand, so the edited cells are only accepted.
        Me.MsPBdbDataSet.PhoneBook.AcceptChanges()


    End Sub

    ''' <summary>
    ''' Fills the boxes from the clicked row; it runs only on a click, so moving the current row by
    ''' keyboard leaves the boxes unchanged.
    ''' </summary>
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' The grid's blank new row is skipped because its cells hold no values, and ToString on
        ' them would throw.
        If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.IsNewRow Then Exit Sub
        contactidbox.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString
        acctbox.Text = DataGridView1.CurrentRow.Cells(1).Value.ToString
        companybox.Text = DataGridView1.CurrentRow.Cells(2).Value.ToString
        firstnamebox.Text = DataGridView1.CurrentRow.Cells(3).Value.ToString
        lastnamebox.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString
        titlebox.Text = DataGridView1.CurrentRow.Cells(5).Value.ToString
        addressbox.Text = DataGridView1.CurrentRow.Cells(6).Value.ToString
        citybox.Text = DataGridView1.CurrentRow.Cells(7).Value.ToString
        statebox.Text = DataGridView1.CurrentRow.Cells(8).Value.ToString
        zipbox.Text = DataGridView1.CurrentRow.Cells(9).Value.ToString
        phonenobox.Text = DataGridView1.CurrentRow.Cells(10).Value.ToString
        faxbox.Text = DataGridView1.CurrentRow.Cells(11).Value.ToString
        emailbox.Text = DataGridView1.CurrentRow.Cells(12).Value.ToString
        websitebox.Text = DataGridView1.CurrentRow.Cells(13).Value.ToString
        altphonebox.Text = DataGridView1.CurrentRow.Cells(14).Value.ToString
        altemailbox.Text = DataGridView1.CurrentRow.Cells(15).Value.ToString
        altaddbox.Text = DataGridView1.CurrentRow.Cells(16).Value.ToString

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Show rather than ShowDialog, so this form stays usable while the contact is added.
        AddPhoneBookContact.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Having no selected row ends in the selection message below; other errors show their own message.
            PhoneBookTableAdapter.DeleteQuery(DataGridView1.CurrentRow.Cells(0).Value.ToString)
            ' The deleted row is still in the local table at this point; the reload below is what
            ' removes it from the grid.
            Me.PhoneBookTableAdapter.Update(Me.MsPBdbDataSet.PhoneBook)
            ' Home reloads first, then this form refills its own table.
            Home.formreloadme()
            Me.mereload()
        Catch ex As Exception
            ' A missing row or the blank new row makes cell 0 unreadable above, so this check
            ' picks the selection message instead of the raw exception text.
            If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.IsNewRow Then
                MsgBox("Please Make a Selection first")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
