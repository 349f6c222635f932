''' <summary>
''' Tests adding, editing and deleting phone book entries, and deleting with no selection. Entries
''' are seeded straight into the PhoneBook table under fresh GUIDs, and the list is opened through
''' the home form. Results are checked both in the table and in the list grid.
''' </summary>
<Collection("program")>
Public Class PhoneBookTests
    Implements IDisposable

    Private Shared Function OpenPhoneBook() As PhoneBook
        Forms.Home.Show()
        Forms.Home.PhoneBookButton.PerformClick()
        Return Forms.PhoneBook
    End Function

    Private Shared Function Seed(company As String) As String
        Dim id = Guid.NewGuid().ToString("N")
        Query("msPBdbConnectionString", "INSERT INTO PhoneBook (refid, company, firstname, title, city) VALUES (@p0, @p1, @p2, @p3, @p4)", id, company, "first " & id, "Boss", "city " & id)
        Return id
    End Function

    <Fact>
    Public Sub AddSavesTheContactAndTheListShowsIt()
        Dim book = OpenPhoneBook()
        ClickLink(book.LinkLabel1)
        Dim add = Forms.AddPhoneBookContact
        Dim id = Guid.NewGuid().ToString("N")
        add.contactidbox.Text = id
        add.companybox.Text = "Acme"
        add.firstnamebox.Text = "Ada"
        add.altaddbox.Text = "2 Side St"
        add.Button1.PerformClick()
        ' altadd is filled even though it is not shown in the grid, to check that it is stored
        ' too.
        Dim row = Query("msPBdbConnectionString", "SELECT company, firstname, altadd FROM PhoneBook WHERE refid = @p0", id).Rows.Cast(Of DataRow).Single()
        Assert.Equal({"Acme", "Ada", "2 Side St"}, row.ItemArray.Cast(Of String))
        Assert.True(Shows(book.DataGridView1, 0, id))
        Assert.False(add.Visible)
    End Sub

    <Fact>
    Public Sub EditingTheClickedRowStoresTheBoxes()
        Dim id = Seed("Edit Co")
        Dim book = OpenPhoneBook()
        ClickRow(book.DataGridView1, 0, id)
        Assert.Equal("first " & id, book.firstnamebox.Text)
        book.TabControl1.SelectedTab = book.TabPage2
        book.firstnamebox.Text = "Grace"
        ' Only the first name and phone number change. Company and city must keep their seeded
        ' values.
        book.phonenobox.Text = "555-0100"
        book.Button1.PerformClick()
        Dim row = Query("msPBdbConnectionString", "SELECT company, firstname, phoneno, city FROM PhoneBook WHERE refid = @p0", id).Rows(0)
        Assert.Equal({"Edit Co", "Grace", "555-0100", "city " & id}, row.ItemArray.Cast(Of String))
        ' Cell 3 of the current row is expected to show the first name, so the grid must reflect
        ' the save and keep the edited row current.
        Assert.Equal("Grace", book.DataGridView1.CurrentRow.Cells(3).Value)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedEntry()
        Dim id = Seed("Delete Co")
        Dim kept = Seed("Keep Co")
        Dim book = OpenPhoneBook()
        ClickRow(book.DataGridView1, 0, id)
        Assert.Empty(Answer(Sub() book.Button3.PerformClick()))
        Assert.Equal(0, Query("msPBdbConnectionString", "SELECT refid FROM PhoneBook WHERE refid = @p0", id).Rows.Count)
        Assert.False(Shows(book.DataGridView1, 0, id))
        ' The second entry checks that only the clicked entry goes.
        Assert.True(Shows(book.DataGridView1, 0, kept))
    End Sub

    <Fact>
    Public Sub DeleteWithNothingSelectedAsksForASelectionAndDeletesNothing()
        Seed("Keep Co")
        Dim book = OpenPhoneBook()
        ' The count is taken before the click, so the check holds however many rows other tests
        ' left behind.
        Dim count = Query("msPBdbConnectionString", "SELECT refid FROM PhoneBook").Rows.Count
        ' Clearing CurrentCell leaves the grid with no current row. Delete then has nothing to act
        ' on and should only ask for a selection.
        book.DataGridView1.CurrentCell = Nothing
        Assert.Equal({"Please Make a Selection first"}, Answer(Sub() book.Button3.PerformClick()))
        Assert.Equal(count, Query("msPBdbConnectionString", "SELECT refid FROM PhoneBook").Rows.Count)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
