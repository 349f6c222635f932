''' <summary>
''' Tests the work request screens. These are a two-step wizard (NewWorkRequest, then
''' NewWorkRequest2) that saves rows to WorkRequestTB, the WorkRequest list where a clicked row
''' fills boxes for apply and delete, and the work report viewer. Request walks the wizard from Home
''' with fixed values and returns the save's message box texts. Click reloads the list and clicks
''' the row of a refid. Each test uses a new GUID refid, so Stored sees only its own row.
''' </summary>
<Collection("program")>
Public Class WorkRequestTests
    Implements IDisposable

    Private Shared Function Stored(refid As String) As DataTable
        ' Stored returns zero rows when nothing was saved under refid, which the negative tests
        ' rely on.
        Return Query("msWRdbConnectionString", "SELECT * FROM WorkRequestTB WHERE refid = @p0", refid)
    End Function

    Private Shared Function Screen() As WorkRequest
        Forms.Home.Show()
        Forms.Home.WorkRequestButton.PerformClick()
        Return Forms.WorkRequest
    End Function

    ' Walks the wizard from WorkRequest's "New Work Order" link: fills step one, Next, fills step two, saves.
    ' people, where given, are picked from the staff lists for assigned to, responsible manager and completed by.
    Private Shared Function Request(refid As String, worktype As Integer, Optional status As String = "On Hold", Optional people As String() = Nothing) As List(Of String)
        ClickLink(Screen().LinkLabel1)
        Dim one = Forms.NewWorkRequest
        one.refidbox.Text = refid
        one.downtimebox.Text = "2 hours"
        one.descriptionbox.Text = "Fix the pump"
        one.requestby.Text = "Ann Lee"
        one.classificationbox.Text = "Safety Related"
        one.safetyinstructionbox.Text = "Lock out"
        one.equipmentbox.Text = "Pump 3"
        ' VB date literals are month/day/year, so this is 1 March 2024.
        one.requestdatebox.Value = #3/1/2024#
        ' The first button is checked as the form takes focus; 0 leaves every button unchecked.
        one.worktype1.Checked = False
        ' For example, worktype 2 checks the radio button named worktype2 inside GroupBox1, which
        ' is saved as "type2".
        If worktype > 0 Then CType(one.GroupBox1.Controls("worktype" & worktype), RadioButton).Checked = True
        one.detailsbox.Text = "Replace the seal"
        ' Button1 moves from step one to step two.
        one.Button1.PerformClick()
        Dim two = Forms.NewWorkRequest2
        two.commentsbox.Text = "Urgent"
        two.Startdatbox.Value = #3/4/2024#
        two.enddatebox.Value = #3/5/2024#
        two.completedDate.Value = #3/6/2024#
        two.Starttimebox.Text = "8:00 AM"
        two.Endtime.Text = "5:00 PM"
        two.assignedtobox.Text = "Bob Ray"
        two.responsibleManager.Text = "Cy Dee"
        two.CompletedBY.Text = "Dan Ek"
        If people IsNot Nothing Then
            Dim pickers = {two.assignedtobox, two.responsibleManager, two.CompletedBY}
            For i = 0 To 2
                ' FindStringExact returns -1 for a name the picker does not list, which leaves
                ' nothing selected, so the staff must exist before the wizard opens.
                pickers(i).SelectedIndex = pickers(i).FindStringExact(people(i))
            Next
        End If
        two.TimeHRS.Text = "3"
        two.TimeMINS.Text = "30"
        two.MeterValuebox.Text = "1200"
        two.statusbox.Text = status
        Return Answer(Sub() two.Button1.PerformClick())
    End Function

    ' Reopens WorkRequest (its list is loaded as it opens) and clicks the row of refid; only the list's tab is ever shown.
    Private Shared Function Click(refid As String) As WorkRequest
        ' WorkRequest is reopened after Button1 so that its list, filled as it opens, includes the
        ' row Request just saved.
        Screen().Button1.PerformClick()
        Dim form = Screen()
        Dim grid = form.DataGridView1
        ' ClickRow makes the row whose column 0 equals refid current and then raises the grid's
        ' Click.
        ClickRow(grid, 0, refid)
        Return form
    End Function

    <Fact>
    Public Sub TheWizardSavesARequest()
        Dim refid = Guid.NewGuid().ToString()
        Assert.Equal({"Work Successfully Requested"}, Request(refid, 2))
        Dim row = Stored(refid).Rows(0)
        ' Each expected value is paired with the column name at the same position; worktype 2 is
        ' stored as "type2".
        Assert.Equal({"2 hours", "Fix the pump", "Ann Lee", "Safety Related", "Lock out", "Pump 3", "type2", "Replace the seal", "Urgent"},
                     {"estime", "description", "requestby", "classification", "safetyinstructions", "equipment", "worktype", "worktodo", "comments"}.Select(Function(c) CStr(row(c))))
        Assert.Equal({"8:00 AM", "5:00 PM", "Bob Ray", "Cy Dee", "Dan Ek", "3", "30", "1200", "On Hold"},
                     {"starttime", "endtime", "assignedto", "responsiblemanager", "completedby", "timedownhrs", "timdownmins", "metervalue", "currentstatus"}.Select(Function(c) CStr(row(c))))
        Dim longest = Guid.NewGuid().ToString()
        ' A second request checks that the 18-character status "Work Order Request" is stored
        ' whole.
        Assert.Equal({"Work Successfully Requested"}, Request(longest, 1, "Work Order Request"))
        Assert.Equal("Work Order Request", CStr(Stored(longest).Rows(0)("currentstatus")))
    End Sub

    <Fact>
    Public Sub TheWizardRecordsThreeDifferentPeoplePickedFromTheStaffLists()
        Dim people = NewStaff()
        Dim refid = Guid.NewGuid().ToString()
        Request(refid, 1, people:=people)
        Dim row = Stored(refid).Rows(0)
        ' The column order matches the order the people were picked: assigned to, responsible
        ' manager, completed by.
        Assert.Equal(people, {"assignedto", "responsiblemanager", "completedby"}.Select(Function(c) CStr(row(c))))
    End Sub

    <Fact>
    Public Sub ApplyChangesStoresWhatTheClickedRowsBoxesShow()
        Dim refid = Guid.NewGuid().ToString()
        Request(refid, 1)
        Dim before = Stored(refid).Rows(0).ItemArray
        Dim form = Click(refid)
        form.descriptionbox.Text = "Fix the other pump"
        form.Button3.PerformClick()
        Dim after = Stored(refid).Rows(0).ItemArray
        ' Only column 2, the description, may change; every other column must come back exactly as
        ' saved.
        before(2) = "Fix the other pump"
        Assert.Equal(before, after)
    End Sub

    <Fact>
    Public Sub EachWorkTypeSurvivesAClickAndApply()
        For worktype = 1 To 4
            Dim refid = Guid.NewGuid().ToString()
            Request(refid, worktype)
            Dim form = Click(refid)
            ' Clicking a row must check the matching radio button in the list form's GroupBox3.
            Assert.True(CType(form.GroupBox3.Controls("worktype" & worktype), RadioButton).Checked)
            form.Button3.PerformClick()
            Assert.Equal("type" & worktype, CStr(Stored(refid).Rows(0)("worktype")))
            ' Forms are closed on each pass, so every loop starts from fresh instances, as
            ' separate tests would.
            CloseAll()
        Next
    End Sub

    <Fact>
    Public Sub ARequestWithNoWorkTypeSavesNothing()
        Dim refid = Guid.NewGuid().ToString()
        ' The message has further lines after its first, so only its start is checked, and Single
        ' requires exactly one box.
        Assert.StartsWith("ERROR! Please Enter all required detail" & vbCrLf, Request(refid, 0).Single())
        Assert.Equal(0, Stored(refid).Rows.Count)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedRequest()
        Dim refid = Guid.NewGuid().ToString()
        Request(refid, 3)
        Dim form = Click(refid)
        Assert.Equal({"Delete Successfull"}, Answer(Sub() form.Button2.PerformClick()))
        Assert.Equal(0, Stored(refid).Rows.Count)
    End Sub

    <Fact>
    Public Sub DeleteWithNoRowSelectedDeletesNothing()
        Dim refid = Guid.NewGuid().ToString()
        Request(refid, 4)
        Screen().Button1.PerformClick()
        Dim form = Screen()
        ' Clearing the current cell leaves no row selected before Delete is clicked.
        form.DataGridView1.CurrentCell = Nothing
        Assert.Equal({"please select a row"}, Answer(Sub() form.Button2.PerformClick()))
        Assert.Equal(1, Stored(refid).Rows.Count)
    End Sub

    <Fact>
    Public Sub TheWorkReportListsTheRequests()
        Dim refid = Guid.NewGuid().ToString()
        Request(refid, 1)
        ClickLink(Screen().LinkLabel2)
        Dim grid = Forms.Work_Report_Viewer.ReportViewer1.Grids(0)
        ' Shows looks for the refid in the report grid's "refid" column.
        Assert.True(Shows(grid, "refid", refid))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
