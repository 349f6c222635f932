''' <summary>
''' Drives the accident and witness report forms through the program's default form instances,
''' filling their boxes and clicking their buttons as a user would. It then checks the message box
''' texts and the rows written through msDataConnectionString. Tests share the "program" collection
''' fixture, and Dispose closes every open form so that each test gets fresh instances.
''' </summary>
<Collection("program")>
Public Class SafetyTests
    Implements IDisposable

    <Fact>
    Public Sub ReportingAnAccidentSavesItsSafetyRow()
        ' A new GUID as refid lets the query find only this test's row, since rows from earlier
        ' tests stay in the database.
        Dim refid = Guid.NewGuid().ToString("N")
        Dim form = Forms.AccidentReport
        form.Show()
        form.refidbox.Text = refid
        form.namebox.Text = "Ann Lee"
        form.agebox.Text = "41"
        form.incidentdescription.Text = "Slipped on oil"
        form.TabControl1.SelectedTab = form.TabPage6
        ' Answer closes each message box the click raises and returns their texts, so this asserts
        ' exactly one box with that text.
        Assert.Equal({"Accident Succefully Reported"}, Answer(Sub() form.Button1.PerformClick()))
        Dim row = Query("msDataConnectionString", "SELECT * FROM safetymanagement WHERE refid = @p0", refid).Rows.Cast(Of DataRow)().Single()
        ' The test never types the three middle values, so they are what the form stores for
        ' fields left as loaded.
        Assert.Equal({"Ann Lee", "41", "First Aid", "Personal", "Returned", "Slipped on oil"},
                     {row("name"), row("age"), row("accidenttype"), row("damagenature"), row("workstatus"), row("incidentdescription")})
    End Sub

    <Fact>
    Public Sub TheLinkOpensAWitnessReportInsteadWhichSavesAWitnessRow()
        Dim accident = Forms.AccidentReport
        accident.Show()
        ' LinkLabel has no PerformClick, so ClickLink raises its click handler by reflection.
        ClickLink(accident.LinkLabel2)
        Assert.True(accident.IsDisposed)
        Dim form = Forms.witnessreports
        Assert.True(form.Visible)
        Dim name = Guid.NewGuid().ToString("N")
        form.witnamebox.Text = name
        form.reporttypebox.Text = "Near Miss"
        form.firsthandbox.Text = "No"
        form.sourceofinfobox.Text = "the foreman"
        form.harmingequipmentbox.Text = "forklift"
        Assert.Equal({"Witness Report Saved"}, Answer(Sub() form.Button1.PerformClick()))
        Dim row = Query("msDataConnectionString", "SELECT * FROM witness WHERE witname = @p0", name).Rows.Cast(Of DataRow)().Single()
        ' The date is compared with whatever the form's date box shows, since the test never sets
        ' it.
        Assert.Equal({"Near Miss", "No", "the foreman", "forklift", form.datereportedbox.Text},
                     {row("witnessreporttype"), row("witnessfirsthandview"), row("witsourceofinfo"), row("harmingequipment"), row("witdatereported")})
    End Sub

    <Fact>
    Public Sub TheMenuOpensTheWitnessReportBesideTheAccidentReport()
        Dim accident = Forms.AccidentReport
        accident.Show()
        accident.WitnessReportToolStripMenuItem.PerformClick()
        Assert.True(Forms.witnessreports.Visible)
        ' Unlike the link, the menu item leaves the accident report open.
        Assert.True(accident.Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
