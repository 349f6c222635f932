''' <summary>
''' Tests the add-part form opened from the parts and inventory screen, plus the inventory report.
''' OpenAddNewPart opens the form and fills the reference id, description and stock quantity. Each
''' test then submits, resets or reads the result. Rows are keyed by a fresh GUID, so the database
''' checks find only this test's part.
''' </summary>
<Collection("program")>
Public Class PartsTests
    Implements IDisposable

    Private Shared Function OpenAddNewPart(id As String, qty As String) As AddNewPart
        Forms.PartsandInventory.Show()
        Forms.PartsandInventory.Button1.PerformClick()
        Dim add = Forms.AddNewPart
        add.refidbox.Text = id
        add.descriptionbox.Text = "bearing " & id
        ' The quantity is passed as text, so one test can give a value that is not a number.
        add.qtyinstockbox.Text = qty
        Return add
    End Function

    <Fact>
    Public Sub SubmitSavesThePartListsItAndCloses()
        Dim id = Guid.NewGuid().ToString("N")
        Dim add = OpenAddNewPart(id, "7")
        add.manufacturerbox.Text = "Acme " & id
        add.unitpricebox.Text = "2.50"
        add.SubmitButton.PerformClick()
        Assert.True(add.IsDisposed)
        Assert.True(Shows(Forms.PartsandInventory.DataGridView1, 0, id))
        Dim row = Query("partsConnectionString", "SELECT descriptions, manufacturer, qtyinstock, unitprice FROM parts WHERE refid = @p0", id).Rows.Cast(Of DataRow)().Single()
        ' ToString turns every stored value into text for the comparison, including the price and
        ' the quantity.
        Assert.Equal({"bearing " & id, "Acme " & id, "7", "2.50"}, row.ItemArray.Select(Function(v) v.ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub EachListKeepsTheValueChosenInIt()
        Dim id = Guid.NewGuid().ToString("N")
        For Each part In {"A", "B"}
            ' Two parts fill the manufacturer and vendor lists with several entries. Picking A's
            ' maker and B's vendor makes a mix-up between the lists show up in the saved row.
            Query("partsConnectionString", "INSERT INTO parts (refid, manufacturer, primaryvendor) VALUES (@p0, @p1, @p2)", part & id, "Maker " & part & id, "Vendor " & part & id)
        Next
        Dim add = OpenAddNewPart(id, "1")
        add.manufacturerbox.SelectedIndex = add.manufacturerbox.FindStringExact("Maker A" & id)
        add.primaryvendorbox.SelectedIndex = add.primaryvendorbox.FindStringExact("Vendor B" & id)
        add.SubmitButton.PerformClick()
        Dim row = Query("partsConnectionString", "SELECT manufacturer, primaryvendor FROM parts WHERE refid = @p0", id).Rows(0)
        Assert.Equal({"Maker A" & id, "Vendor B" & id}, row.ItemArray)
    End Sub

    <Fact>
    Public Sub InventoryReportShowsThePartsRows()
        Dim id = Guid.NewGuid().ToString("N")
        Query("partsConnectionString", "INSERT INTO parts (refid, descriptions, qtyinstock) VALUES (@p0, @p1, @p2)", id, "filter", 4)
        Forms.PartsandInventory.Show()
        Forms.PartsandInventory.Button2.PerformClick()
        Dim viewer = Forms.Inventory_viewer
        Assert.True(viewer.Visible)
        Assert.True(Shows(viewer.ReportViewer1.Grids.Single(), 0, id))
    End Sub

    <Fact>
    Public Sub NonNumericQuantitySavesNothingAndKeepsTheFormOpen()
        Dim id = Guid.NewGuid().ToString("N")
        Dim add = OpenAddNewPart(id, "many")
        ' Single requires exactly one message, and that message must begin with the failure
        ' prefix. The form must stay open, and no row may be written.
        Assert.StartsWith("The part could not be saved: ", Answer(Sub() add.SubmitButton.PerformClick()).Single())
        Assert.True(add.Visible)
        Assert.Equal(0, Query("partsConnectionString", "SELECT refid FROM parts WHERE refid = @p0", id).Rows.Count)
        Assert.False(Shows(Forms.PartsandInventory.DataGridView1, 0, id))
    End Sub

    <Fact>
    Public Sub ResetClearsEveryField()
        ' No submit follows the reset, so "P-1" is never stored.
        Dim add = OpenAddNewPart("P-1", "3")
        Dim fields As Control() = {add.refidbox, add.descriptionbox, add.manufacturerbox, add.partnumberbox, add.primaryvendorbox,
            add.storagebox, add.classificationbox, add.equipmentbox, add.specsbox, add.qtyinstockbox, add.minimumlevelbox,
            add.maximumlevelbox, add.reorderqtybox, add.unitpricebox, add.unittypebox}
        For Each field In fields
            field.Text = "x"
        Next
        add.ResetButton.PerformClick()
        ' Every one of the fifteen fields, text boxes and lists alike, must read as empty text
        ' after the reset.
        Assert.All(fields, Sub(f) Assert.Equal("", f.Text))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
