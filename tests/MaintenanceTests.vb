''' <summary>
''' Exercises the maintenance scheduling screens: creating tasks, adding labour and parts, editing,
''' completing and deleting tasks, the report, and how each frequency expands into next-run rows.
''' Most tests seed rows straight into the schedule, laborTB and partused tables through Query, then
''' open the list from the home form as a user would. Checks read the database back and look for the
''' task id in the list grid, the home grid or the report grids. Home shows only uncompleted tasks
''' whose next run is today, so seeded tasks carry today's date in TodayText.
''' </summary>
<Collection("program")>
Public Class MaintenanceTests
    Implements IDisposable

    Private Const Data = "msDataConnectionString"
    ''' <summary>
    ''' Built as day/month/year with no zero padding, so the 7th of March is written as "7/3/"
    ''' followed by the year. This is the same pattern the theory parses with "d/M/yyyy".
    ''' </summary>
    Private Shared ReadOnly TodayText As String = Now.Day & "/" & Now.Month & "/" & Now.Year

    ''' <summary>
    ''' The list is opened through the home button, so the home form is also open for the tests that
    ''' check its grid.
    ''' </summary>
    Private Shared Function OpenList() As Maintainance
        Forms.Home.Show()
        Forms.Home.MaintainanceButton.PerformClick()
        Return Forms.Maintainance
    End Function

    Private Shared Function SeedTask() As String
        Dim id = Guid.NewGuid().ToString("N")
        Query(Data, "INSERT INTO schedule (taskid, tasktype, nextrun, completedstatus) VALUES (@p0, @p1, @p2, @p3)", id, "seeded", TodayText, "uncompleted")
        Return id
    End Function

    Private Shared Function Rows(grid As DataGridView) As IEnumerable(Of DataGridViewRow)
        Return grid.Rows.Cast(Of DataGridViewRow)()
    End Function

    <Fact>
    Public Sub ATaskScheduledForTodayShowsInTheListAndOnHome()
        Dim people = NewStaff()
        Dim list = OpenList()
        list.NewButton.PerformClick()
        Dim form = Forms.NewSchedule
        Dim pickers = {form.personnel1box, form.personnel2box, form.personnel3box}
        For i = 0 To 2
            ' FindStringExact returns -1 when a name is missing, and -1 leaves that picker with no
            ' selection. The final check then compares the three names in picker order.
            pickers(i).SelectedIndex = pickers(i).FindStringExact(people(i))
        Next
        form.frequencybox.SelectedItem = "Daily"
        ' The start date and the end date are both yesterday. A Daily task therefore gets one next
        ' run, today, which is why it shows on home.
        form.schedulestartdate.Value = Date.Today.AddDays(-1)
        form.reccurenceendbox.Value = Date.Today.AddDays(-1)
        Dim id = form.taskIDbox.Text
        Assert.Equal({"New Task Scheduled, Successfully"}, Answer(Sub() form.Button1.PerformClick()))
        Assert.True(Shows(list.DataGridView1, "taskid", id))
        Assert.True(Shows(Forms.Home.DataGridView1, "taskid", id))
        Assert.Equal(people, Query(Data, "SELECT Personnel1, personnel2, Personnel3 FROM schedule WHERE taskid = @p0", id).Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub LabourSearchAddsTheChosenPersonToTheSelectedTask()
        Dim task = SeedTask()
        Dim person = Guid.NewGuid().ToString("N")
        Query("msContactConnectionString", "INSERT INTO contact (refid, name, position) VALUES (@p0, @p1, @p2)", person, "Ann " & person, "Fitter")
        Dim list = OpenList()
        SelectRow(list.DataGridView1, "taskid", task)
        list.LabourButton.PerformClick()
        ' This button opens the labour search. SelectRow then finds the new contact by its refid
        ' in column 0.
        Forms.AddLabor.Button1.PerformClick()
        Dim search = Forms.laborsearch
        SelectRow(search.DataGridView1, 0, person)
        search.AddButton.PerformClick()
        Dim row = Query(Data, "SELECT taskid, refid, name, title FROM laborTB WHERE refid = @p0", person).Rows.Cast(Of DataRow)().Single()
        ' Cast(Of String) needs every selected column to come back as a string. The refid, name
        ' and title must match the seeded contact and the selected task.
        Assert.Equal({task, person, "Ann " & person, "Fitter"}, row.ItemArray.Cast(Of String))
        Assert.True(Shows(Forms.AddLabor.DataGridView1, 1, person))
    End Sub

    <Fact>
    Public Sub PartSearchAddsTheChosenPartToTheNewTask()
        Dim part = Guid.NewGuid().ToString("N")
        Query("partsConnectionString", "INSERT INTO parts (refid, descriptions, partnumber, qtyinstock) VALUES (@p0, @p1, @p2, @p3)", part, "belt", "PN-" & part, 9)
        OpenList().NewButton.PerformClick()
        ' The task has not been saved yet. The part row must still carry the id that the form
        ' shows in its task box.
        Dim task = Forms.NewSchedule.taskIDbox.Text
        Forms.NewSchedule.Button3.PerformClick()
        Forms.AddParts.Button1.PerformClick()
        Dim search = Forms.partsearch
        SelectRow(search.DataGridView1, 0, part)
        search.qtyneededbox.Value = 3
        search.AddButton.PerformClick()
        Dim row = Query(Data, "SELECT taskid, description, partnumber, qtyneeded, qtyused FROM partused WHERE partnumber = @p0", "PN-" & part).Rows.Cast(Of DataRow)().Single()
        ' The quantity chosen in the search, 3, is stored as needed, and the used quantity starts
        ' at "0".
        Assert.Equal({task, "belt", "PN-" & part, "3", "0"}, row.ItemArray.Cast(Of String))
        Assert.True(Shows(Forms.AddParts.DataGridView1, 2, "PN-" & part))
    End Sub

    <Fact>
    Public Sub EditingAPartUsedStoresItsQuantities()
        Dim task = SeedTask()
        Query(Data, "INSERT INTO partused (taskid, description, partnumber, qtyneeded, qtyused) VALUES (@p0, @p1, @p2, @p3, @p4)", task, "filter", "F-1", "2", "0")
        Dim list = OpenList()
        SelectRow(list.DataGridView1, "taskid", task)
        list.PartsButton.PerformClick()
        Dim parts = Forms.AddParts
        ' AddParts is expected to list this task's part rows, with the task id in column 0.
        SelectRow(parts.DataGridView1, 0, task)
        parts.Button1.PerformClick()
        Dim edit = Forms.addparts2
        Assert.Equal({"filter", "2", "0"}, {edit.descriptionbox.Text, edit.qtyneededbox.Text, edit.qtyusedbox.Text})
        edit.qtyneededbox.Text = "5"
        edit.qtyusedbox.Text = "4"
        edit.SaveButton.PerformClick()
        Assert.Equal({"5", "4"}, Query(Data, "SELECT qtyneeded, qtyused FROM partused WHERE taskid = @p0", task).Rows(0).ItemArray.Cast(Of String))
        ' Column 4 of the parts grid is expected to show the used quantity after the save, here
        ' "4".
        Assert.Equal("4", Rows(parts.DataGridView1).First(Function(r) task.Equals(r.Cells(0).Value)).Cells(4).Value)
    End Sub

    <Fact>
    Public Sub CompletingATaskTakesItOffHomeAndDeleteRemovesIt()
        Dim task = SeedTask()
        Dim list = OpenList()
        Assert.True(Shows(Forms.Home.DataGridView1, "taskid", task))
        SelectRow(list.DataGridView1, "taskid", task)
        ' The edits go into the grid cells, and UpdateButton must write them back to the schedule
        ' table.
        list.DataGridView1.CurrentRow.Cells("tasktype").Value = "oil change"
        list.DataGridView1.CurrentRow.Cells("completedstatus").Value = "completed"
        list.UpdateButton.PerformClick()
        Assert.Equal({"oil change", "completed"}, Query(Data, "SELECT tasktype, completedstatus FROM schedule WHERE taskid = @p0", task).Rows(0).ItemArray.Cast(Of String))
        ' Once its status is "completed", the task must drop off home even though its next run is
        ' still today.
        Assert.False(Shows(Forms.Home.DataGridView1, "taskid", task))
        SelectRow(list.DataGridView1, "taskid", task)
        list.DeleteButton.PerformClick()
        Assert.Equal(0, Query(Data, "SELECT taskid FROM schedule WHERE taskid = @p0", task).Rows.Count)
        Assert.False(Shows(list.DataGridView1, "taskid", task))
        ' This removes every schedule row, not just this test's row, and the reload that follows
        ' leaves the list with no current row. The delete button should then only ask for a
        ' selection.
        Query(Data, "DELETE FROM schedule")
        list.formreloadme()
        Assert.Equal({"Please Make a Selection first"}, Answer(Sub() list.DeleteButton.PerformClick()))
    End Sub

    <Fact>
    Public Sub TheReportShowsTheScheduleAndItsLabour()
        Dim task = SeedTask()
        Query(Data, "INSERT INTO laborTB (taskid, refid, name, title) VALUES (@p0, @p1, @p2, @p3)", task, "r1", "Bo", "Welder")
        OpenList().ReportButton.PerformClick()
        ' The first report grid is expected to list schedule rows and the second the labour rows,
        ' both keyed by taskid.
        Dim grids = Forms.MaintenanceReportViewer.ReportViewer1.Grids
        Assert.True(Shows(grids(0), "taskid", task))
        Assert.True(Shows(grids(1), "taskid", task))
    End Sub

    ''' <summary>
    ''' Each case lists the next runs expected for a start and an end date. Runs are counted from
    ''' the start, one period apart, and they keep coming while the previous run is on or before the
    ''' end. The last run can therefore land one period past the end. The Monthly case adds whole
    ''' months to a start on the 31st, so it expects the 28th, the 31st and the 30th, not dates
    ''' chained from the previous run.
    ''' </summary>
    <Theory>
    <InlineData("Daily", 0, "17/3/2010", "20/3/2010", "18/3/2010 19/3/2010 20/3/2010 21/3/2010")>
    <InlineData("Weekly", 0, "8/12/2026", "22/12/2026", "15/12/2026 22/12/2026 29/12/2026")>
    <InlineData("Monthly", 0, "31/1/2027", "31/3/2027", "28/2/2027 31/3/2027 30/4/2027")>
    <InlineData("Yearly", 0, "15/12/2025", "15/12/2028", "15/12/2026 15/12/2027 15/12/2028 15/12/2029")>
    <InlineData("Every XX Days", 3, "17/11/2026", "26/11/2026", "20/11/2026 23/11/2026 26/11/2026 29/11/2026")>
    <InlineData("Every XX Days", 0, "17/11/2026", "19/11/2026", "18/11/2026 19/11/2026 20/11/2026")>
    <InlineData("Every XX Weeks", 2, "1/12/2026", "29/12/2026", "15/12/2026 29/12/2026 12/1/2027")>
    <InlineData("Every XX Years", 2, "15/12/2025", "14/12/2029", "15/12/2027 15/12/2029")>
    Public Sub EachFrequencySavesItsRowsAndNextRuns(frequency As String, interval As Integer, start As String, ends As String, nextruns As String)
        Dim form = Forms.NewSchedule
        form.Show()
        Dim kind = Guid.NewGuid().ToString("N")
        form.tasktypebox.Text = kind
        form.frequencybox.SelectedItem = frequency
        ' An interval of 0 leaves the box as the form opens it.
        If interval > 0 Then form.NumericUpDown1.Value = interval
        form.schedulestartdate.Value = Date.ParseExact(start, "d/M/yyyy", Nothing)
        form.reccurenceendbox.Value = Date.ParseExact(ends, "d/M/yyyy", Nothing)
        Dim id = form.taskIDbox.Text
        Assert.Equal({"New Task Scheduled, Successfully"}, Answer(Sub() form.Button1.PerformClick()))
        ' The rows are matched by a fresh task type, so rows from other runs never mix in.
        Dim saved = Query(Data, "SELECT taskid, nextrun, recurrencefreq, completedstatus FROM schedule WHERE tasktype = @p0", kind).Rows.Cast(Of DataRow)().ToList()
        Assert.Equal(nextruns.Split(" "c), saved.Select(Function(r) CStr(r("nextrun"))))
        ' The first saved row carries the id the form showed before saving, and the box must still
        ' show it afterwards.
        Assert.Equal(id, saved(0)("taskid"))
        Assert.Equal(id, form.taskIDbox.Text)
        Assert.All(saved, Sub(r) Assert.Equal({frequency, "uncompleted"}, {r("recurrencefreq"), r("completedstatus")}))
    End Sub

    <Fact>
    Public Sub OnlyTheEveryXXFrequenciesEnableTheIntervalBox()
        Dim form = Forms.NewSchedule
        form.Show()
        Assert.False(form.NumericUpDown1.Enabled)
        ' Each target frequency is reached from both a disabled state (Daily) and an enabled state
        ' (Every XX Days). This checks both directions of the switch.
        For Each frequency In {"Every XX Days", "Every XX Weeks", "Every XX Years", "Daily", "Weekly", "Monthly"}
            For Each before In {"Daily", "Every XX Days"}
                form.frequencybox.SelectedItem = before
                form.frequencybox.SelectedItem = frequency
                Assert.Equal(frequency.StartsWith("Every"), form.NumericUpDown1.Enabled)
            Next
        Next
    End Sub

    <Fact>
    Public Sub AnHourDurationDisablesTheTimeBoxes()
        Dim form = Forms.NewSchedule
        form.Show()
        ' Hours appears twice, so the time boxes must be enabled again after Weeks and disabled
        ' again after the second Hours.
        For Each unit In {"Days", "Hours", "Weeks", "Hours", "Months"}
            form.duration2.SelectedItem = unit
            Assert.Equal(unit <> "Hours", form.starttimebox.Enabled)
            Assert.Equal(unit <> "Hours", form.endtimebox.Enabled)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
