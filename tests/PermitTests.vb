''' <summary>
''' Covers the hot work permits: creating one, editing and deleting the clicked permit, and the
''' permits report. Dates are stored as long-date text, so Day formats expected dates the same way,
''' using the current culture. Seed writes a complete permit straight to the hotpermit table, and
''' Stored reads back its nine columns in a fixed order.
''' </summary>
<Collection("program")>
Public Class PermitTests
    Implements IDisposable

    ' A date as the pickers' long format writes it.
    Private Shared Function Day(d As Date) As String
        Return d.ToLongDateString()
    End Function

    Private Shared Function Seed() As String
        Dim id = Guid.NewGuid().ToString("N")
        ' The ten values bind in order to @p0 through @p9, with the three dates formatted by Day.
        Query("msPermitDbConnectionString", "INSERT INTO hotpermit (permitid, date, building, floorDept, worktobeperformed, starttime, expiration, signed1, title1, signed2) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)",
              id, Day(#3/5/2024#), "B1", "2/Boiler", "weld pipe", Day(#3/6/2024#), Day(#3/7/2024#), "Ann", "Fitter", "Bob")
        Return id
    End Function

    Private Shared Function Stored(id As String) As DataTable
        Return Query("msPermitDbConnectionString", "SELECT date, building, floorDept, worktobeperformed, starttime, expiration, signed1, title1, signed2 FROM hotpermit WHERE permitid = @p0", id)
    End Function

    Private Shared Function OpenPermits() As workpermit
        Forms.Home.Show()
        Forms.Home.WorkpermitButton.PerformClick()
        Return Forms.workpermit
    End Function

    <Fact>
    Public Sub NewPermitIsSavedAndListed()
        Dim permits = OpenPermits()
        ClickLink(permits.LinkLabel1)
        Dim hot = Forms.HotWork
        Dim id = Guid.NewGuid().ToString("N")
        hot.permitidbox.Text = id
        hot.dateissuedbox.Value = #5/1/2024#
        hot.buildingbox.Text = "B2"
        hot.worktodobox.Text = "cut beam"
        hot.requestbox.Text = "Cy"
        hot.titlebox.Text = "Welder"
        hot.safetyofficerbox.Text = "Di"
        hot.Button1.PerformClick()
        Dim row = Stored(id).Rows.Cast(Of DataRow).Single()
        ' requestbox is stored as signed1, titlebox as title1 and safetyofficerbox as signed2.
        Assert.Equal({Day(#5/1/2024#), "B2", "cut beam", "Cy", "Welder", "Di"}, {row!date, row!building, row!worktobeperformed, row!signed1, row!title1, row!signed2})
        Assert.True(Shows(permits.DataGridView1, 0, id))
        Assert.False(hot.Visible)
    End Sub

    <Fact>
    Public Sub EditingTheClickedPermitStoresTheBoxesAndKeepsTheRest()
        Dim id = Seed()
        Dim permits = OpenPermits()
        ClickRow(permits.DataGridView1, 0, id)
        Assert.Equal({id, "B1", "Ann", "Bob"}, {permits.permitidbox.Text, permits.buildingbox.Text, permits.requestbox.Text, permits.safetyofficerbox.Text})
        ' Only the date part is compared, since the picker's Value can also carry a time of day.
        Assert.Equal(#3/5/2024#, permits.dateissuedbox.Value.Date)
        permits.TabControl1.SelectedTab = permits.TabPage2
        permits.buildingbox.Text = "B9"
        permits.expirationbox.Value = #4/1/2024#
        Assert.Equal({"Changes Saved Successfully"}, Answer(Sub() permits.Button3.PerformClick()))
        ' Only building and expiration were changed. Every other column must come back exactly as
        ' Seed wrote it.
        Assert.Equal({Day(#3/5/2024#), "B9", "2/Boiler", "weld pipe", Day(#3/6/2024#), Day(#4/1/2024#), "Ann", "Fitter", "Bob"}, Stored(id).Rows(0).ItemArray.Cast(Of String))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedPermit()
        Dim id = Seed()
        ' A second permit checks that delete removes only the clicked one.
        Dim kept = Seed()
        Dim permits = OpenPermits()
        ClickRow(permits.DataGridView1, 0, id)
        Assert.Equal({"Delete Successfull"}, Answer(Sub() permits.Button2.PerformClick()))
        Assert.Equal(0, Stored(id).Rows.Count)
        Assert.False(Shows(permits.DataGridView1, 0, id))
        Assert.True(Shows(permits.DataGridView1, 0, kept))
    End Sub

    <Fact>
    Public Sub TheReportShowsThePermits()
        Dim id = Seed()
        Forms.Home.Show()
        Forms.Home.HotPermitViewerButton.PerformClick()
        Dim grid = Forms.HotPermitViewer.ReportViewer1.Grids.Single()
        ' The report grid's cells are looked up by column name, not by position.
        Assert.Contains(grid.Rows.Cast(Of DataGridViewRow)(), Function(r) id.Equals(r.Cells("permitid").Value) AndAlso "weld pipe".Equals(r.Cells("worktobeperformed").Value))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
