''' <summary>
''' Drives the equipment form through its buttons and checks each result in both the equipments
''' table and the form's grids. Each test writes rows under a fresh GUID, so earlier rows left in
''' the shared database never match its checks. AddRow and Stored go straight to the table through
''' Query, and OpenAndSelect opens the form and makes the seeded row current. Tests in the "program"
''' collection never run in parallel with each other, and xUnit calls Dispose after each test, which
''' hands cleanup to CloseAll.
''' </summary>
<Collection("program")>
Public Class EquipmentTests
    Implements IDisposable

    Private Shared Function AddRow(id As String) As String
        Query("equipmentDBConnectionString", "INSERT INTO equipments (refid, description, model, metertype) VALUES (@p0, @p1, @p2, @p3)", id, "pump " & id, "M1", "hours")
        Return "pump " & id
    End Function

    Private Shared Function Stored(id As String) As DataTable
        Return Query("equipmentDBConnectionString", "SELECT description, model, metertype FROM equipments WHERE refid = @p0", id)
    End Function

    Private Shared Function OpenAndSelect(id As String) As equipment
        Dim eq = Forms.equipment
        eq.Show()
        Dim grid = eq.DataGridView1
        ' Single throws if the id is missing from the grid or appears twice. Setting CurrentCell
        ' makes that row the current one, which the edit and delete buttons then act on.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = id).Cells(0)
        Return eq
    End Function

    <Fact>
    Public Sub AddSavesTheEquipmentAndListsIt()
        Dim id = Guid.NewGuid().ToString("N")
        Dim eq = Forms.equipment
        eq.Show()
        eq.refidbox.Text = id
        eq.descriptionbox.Text = "compressor"
        eq.metertypebox.Text = "km"
        eq.Button1.PerformClick()
        ' The model box is never filled, so the model column is expected to read as empty text.
        ' ToString also turns a DBNull into "".
        Assert.Equal({"compressor", "", "km"}, Stored(id).Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray())
        Assert.True(Shows(eq.DataGridView1, 0, id))
    End Sub

    <Fact>
    Public Sub EditWritesTheBoxesOverTheSelectedEquipment()
        Dim id = Guid.NewGuid().ToString("N")
        AddRow(id)
        Dim eq = OpenAndSelect(id)
        Assert.Equal("pump " & id, eq.descriptionbox.Text)
        eq.descriptionbox.Text = "fan " & id
        eq.Button2.PerformClick()
        ' Only the description changes. Model and meter type must still hold the values that
        ' AddRow seeded.
        Assert.Equal({"fan " & id, "M1", "hours"}, Stored(id).Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedEquipment()
        Dim id = Guid.NewGuid().ToString("N")
        AddRow(id)
        Dim eq = OpenAndSelect(id)
        ' Answer runs the click and returns a sequence of strings. This test expects that sequence
        ' to be empty.
        Assert.Empty(Answer(Sub() eq.Button3.PerformClick()))
        Assert.Equal(0, Stored(id).Rows.Count)
        Assert.False(Shows(eq.DataGridView1, 0, id))
    End Sub

    <Fact>
    Public Sub LogEntryIsSavedAndShownInTheEquipmentLog()
        Dim desc = AddRow(Guid.NewGuid().ToString("N"))
        Dim eq = Forms.equipment
        eq.Show()
        eq.Button4.PerformClick()
        Dim log = Forms.newlog
        Assert.True(log.Visible)
        ' Setting SelectedValue to the description must make that text show in the combo box,
        ' which the next assertion checks.
        log.ComboBox1.SelectedValue = desc
        Assert.Equal(desc, log.ComboBox1.Text)
        log.TextBox2.Text = "oil change"
        log.TextBox3.Text = "5 litres"
        Assert.Empty(Answer(Sub() log.Button1.PerformClick()))
        ' Cells 0, 2 and 3 of the log grid are expected to hold the equipment description, the
        ' work done and the parts used.
        Assert.Contains(eq.DataGridView2.Rows.Cast(Of DataGridViewRow)(),
            Function(r) CStr(r.Cells(0).Value) = desc AndAlso CStr(r.Cells(2).Value) = "oil change" AndAlso CStr(r.Cells(3).Value) = "5 litres")
        ' This button is expected to dispose the log form and leave the equipment form visible.
        log.Button2.PerformClick()
        Assert.True(log.IsDisposed)
        Assert.True(eq.Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
