''' <summary>
''' Turns one task's entered details into a series of rows in the schedule table, one for each
''' occurrence between the start date and the recurrence end date. On load it fills four data tables
''' and puts a generated task ID in taskIDbox, and the frequency list decides whether the count box
''' NumericUpDown1 is enabled. Button1 counts how many intervals of the chosen frequency fit the
''' span. For each one it appends a row with its next-run date, writes it through
''' ScheduleTableAdapter and draws a new ID for the next row from the one shared Random. Afterwards
''' the first ID is put back in the box, so Button3 and Button4 pass that ID on to AddParts and
''' AddLabor.
''' </summary>
Public Class NewSchedule

    ''' <summary>
    ''' Set again on every Button1 click and passed to every row that click saves.
    ''' </summary>
    Public schedulenddate As String
    ''' <summary>
    ''' Button1_Click declares its own local status, which hides this field, so that handler neither
    ''' reads nor writes it.
    ''' </summary>
    Public status As String
    ' One generator for every ID suffix the form draws: Randoms made within one clock tick share
    ' a seed and would draw the same suffix.
    Private ReadOnly idgenerator As New Random()
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Every branch follows one pattern. It counts whole intervals from schedulestartdate to
    ''' reccurenceendbox and loops from 0 to that count, which gives count plus one rows. On each
    ''' pass it formats the next date, appends and saves a row, then replaces the ID. Rows are saved
    ''' one at a time, so a failure partway through leaves the rows already sent in the database.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim status As String = Nothing
        Button1.Enabled = False
        Me.Cursor = Cursors.WaitCursor
        Dim i As msDataDataSet.scheduleRow
        i = MsDataDataSet.schedule.NewRow
        ' Only the list's seven texts set status. Any other frequency text leaves it Nothing.
        Select Case frequencybox.Text
            Case "Daily"
                status = "Daily"
            Case "Weekly"
                status = "Weekly"
            Case "Monthly"
                status = "Monthly"
            Case "Yearly"
                status = "Yearly"
            Case "Every XX Days", "Every XX Weeks", "Every XX Years"
                status = frequencybox.Text
        End Select

        ' Number then unit with nothing between: duration1 at 5 and duration2 "Hours" give
        ' "5Hours". The empty string adds no separator.
        schedulenddate = duration1.Value.ToString + "" + duration2.Text
        Dim number5 As Integer
        ' Kept so the box can show the first row's ID again once every row is saved.
        Dim savedid As String = taskIDbox.Text
        ' Each Case ends with one success message. When status is Nothing, no Case matches, so no
        ' row is saved and no message shows, but the ID restore and both reloads below still run.
        Select Case status

            Case "Monthly"

                Dim diff100 As TimeSpan
                Dim x31, y31 As DateTime
                x31 = schedulestartdate.Value
                y31 = reccurenceendbox.Value
                diff100 = y31.Subtract(x31)

                Dim x30, y30 As DateTime
                Dim diff, number2 As Integer
                x30 = schedulestartdate.Value
                y30 = reccurenceendbox.Value
                Dim diff3 As TimeSpan
                diff3 = y30.Subtract(x30)


                diff = diff3.Days
                ' Whole months in the span: one less where the last monthly date falls after the end.
                number5 = (y30.Year - x30.Year) * 12 + y30.Month - x30.Month
                ' Example: start 31/1/2010 and end 15/4/2010 give 3. But 31/1 plus three months is
                ' 30/4, which is after the end, so number5 becomes 2 and the loop saves three
                ' rows. The comparison uses the full DateTime, so an end on the same day of the
                ' month with an earlier time of day also drops a month.
                If x30.AddMonths(number5) > y30 Then number5 = number5 - 1

                ' The end value of a For loop is read once on entry, so reusing number5 as both
                ' counter and bound still gives one pass per whole month, plus one. A negative
                ' span gives none.
                For number5 = 0 To number5

                    i.taskid = taskIDbox.Text

                    i.taskpriority = taskpriority.Text

                    i.Personnel1 = personnel1box.Text
                    i.personnel2 = personnel2box.Text
                    i.Personnel3 = personnel3box.Text

                    'actual start and end date

                    i.scheduledate = scheduledate.Value.ToString

                    i.scheduleend = schedulenddate

                    i.schedulestart = schedulestartdate.Text


                    i.starttime = starttimebox.Text

                    i.endtime = endtimebox.Text

                    i.requestby = workrequestby.Text

                    i.estdowntime = estimatedtimebox.Text


                    i.reccurenceends = reccurenceendbox.Text

                    i.recurrencefreq = frequencybox.Text

                    i.client = clientnamebox.Text

                    i.classification = classificationbox.Text

                    i.instructions = taskinstructions.Text

                    i.safetyinstructions = safetyinsrtuctions.Text

                    i.Comments = otherinstructionbox.Text


                    i.completedstatus = "uncompleted"
                    ' Each row is a whole number of months after the start, e.g. 31/1/2010 gives
                    ' 28/2/2010, then 31/3/2010.
                    x30 = x31.AddMonths(number5 + 1)
                    Dim r2 As Random = idgenerator
                    Dim randomNumber124 As Integer
                    ' Random.Next excludes its upper bound, so the suffix lies from 111 to
                    ' 9999998. It is drawn here but put in the box only after this row is saved.
                    randomNumber124 = r2.Next(111, 9999999)

                    Dim nextdate As String


                    ' Day, month and year with no zero padding, so 5 March 2010 becomes
                    ' "5/3/2010". With the example above, the three rows get 28/2/2010, 31/3/2010
                    ' and 30/4/2010, each counted from the start rather than from the row before.
                    nextdate = x30.Day.ToString + "/" + x30.Month.ToString + "/" + x30.Year.ToString
                    i.nextrun = nextdate

                    'commit to db
                    MsDataDataSet.schedule.AddscheduleRow(taskIDbox.Text, tasktypebox.Text, taskpriority.Text, Me.personnel1box.Text, Me.personnel2box.Text, Me.personnel3box.Text, Me.scheduledate.Value.ToString, schedulestartdate.Value.ToString, schedulenddate, starttimebox.Text, endtimebox.Text, workrequestby.Text, estimatedtimebox.Text, frequencybox.Text, reccurenceendbox.Text, clientnamebox.Text, classificationbox.Text, taskinstructions.Text, safetyinsrtuctions.Text, otherinstructionbox.Text, "", "", "", "", "", "", "uncompleted", nextdate)
                    ' AddscheduleRow builds the saved row from its arguments: the box's current
                    ' ID, the form's fields, six empty strings, "uncompleted" and nextdate. Update
                    ' then sends the table's pending changes, so each occurrence reaches the
                    ' database before the next ID is made.
                    ScheduleTableAdapter.Update(MsDataDataSet.schedule)
                    ' After the pause the box gets a new ID. Only the first row carries the ID
                    ' that was on screen, and each later row uses the one made on the pass before.
                    System.Threading.Thread.Sleep(10)
                    'generate id
                    taskIDbox.Text = Now.Date.Year.ToString + Now.Date.Day.ToString + Now.Date.Month.ToString + "-" + randomNumber124.ToString

                Next
                ' Shown once after the loop, even when a negative span gave no rows.
                MsgBox("New Task Scheduled, Successfully", MsgBoxStyle.Information)

            Case "Daily"

                Dim x3, y3 As DateTime
                Dim diff2, number1 As Integer
                x3 = schedulestartdate.Value
                y3 = reccurenceendbox.Value
                Dim diff31 As TimeSpan
                diff31 = y3.Subtract(x3)


                ' TimeSpan.Days counts whole days and drops the rest. From 1/3 10:00 to 4/3 09:00
                ' is 2 days 23 hours, so Days is 2 and the loop saves three rows. An end only a
                ' few hours before the start still gives Days 0 and one row.
                diff2 = diff31.Days
                number5 = diff31.Days


                ' One pass per day, counting the start day's pass. A span of minus one day or less
                ' gives no pass.
                For number5 = 0 To diff2

                    i.taskid = taskIDbox.Text

                    i.taskpriority = taskpriority.Text

                    i.Personnel1 = personnel1box.Text
                    i.personnel2 = personnel2box.Text
                    i.Personnel3 = personnel3box.Text

                    'actual start and end date

                    i.scheduledate = scheduledate.Value.ToString

                    i.scheduleend = schedulenddate
                    i.schedulestart = schedulestartdate.Text


                    i.starttime = starttimebox.Text

                    i.endtime = endtimebox.Text

                    i.requestby = workrequestby.Text

                    i.estdowntime = estimatedtimebox.Text


                    i.reccurenceends = reccurenceendbox.Text

                    i.recurrencefreq = frequencybox.Text

                    i.client = clientnamebox.Text

                    i.classification = classificationbox.Text

                    i.instructions = taskinstructions.Text

                    i.safetyinstructions = safetyinsrtuctions.Text

                    i.Comments = otherinstructionbox.Text


                    i.completedstatus = "uncompleted"

                    ' Stepped before the date is formatted, so the first row's next run is the day
                    ' after the start: a start of 1/3/2010 gives 2/3/2010, then 3/3/2010.
                    x3 = x3.AddDays(1)
                    Dim r1 As Random = idgenerator
                    Dim randomNumber111 As Integer
                    randomNumber111 = r1.Next(111, 9999999)

                    Dim nextdate As String


                    nextdate = x3.Day.ToString + "/" + x3.Month.ToString + "/" + x3.Year.ToString
                    i.nextrun = nextdate
                    'commit to db
                    MsDataDataSet.schedule.AddscheduleRow(taskIDbox.Text, tasktypebox.Text, taskpriority.Text, Me.personnel1box.Text, Me.personnel2box.Text, Me.personnel3box.Text, Me.scheduledate.Value.ToString, schedulestartdate.Value.ToString, schedulenddate, starttimebox.Text, endtimebox.Text, workrequestby.Text, estimatedtimebox.Text, frequencybox.Text, reccurenceendbox.Text, clientnamebox.Text, classificationbox.Text, taskinstructions.Text, safetyinsrtuctions.Text, otherinstructionbox.Text, "", "", "", "", "", "", "uncompleted", nextdate)
                    ' Same write order as the monthly branch: save this row, pause, then put the
                    ' drawn ID in the box for the next pass.
                    ScheduleTableAdapter.Update(MsDataDataSet.schedule)
                    System.Threading.Thread.Sleep(10)

                    'generate id
                    taskIDbox.Text = Now.Date.Year.ToString + Now.Date.Day.ToString + Now.Date.Month.ToString + "-" + randomNumber111.ToString

                Next
                MsgBox("New Task Scheduled, Successfully", MsgBoxStyle.Information)

            Case "Weekly"

                Dim x6, y6 As DateTime
                Dim diff4, number3 As Integer
                x6 = schedulestartdate.Value
                y6 = reccurenceendbox.Value
                Dim diff5 As TimeSpan
                diff5 = y6.Subtract(x6)


                diff4 = diff5.Days
                number5 = diff5.Days

                ' The / operator gives a Double and Int floors it. So 20 days gives 2.857, then 2,
                ' and three rows. A span of minus one day or less floors to -1 or below and saves
                ' none.
                For number5 = 0 To Int(diff4 / 7)

                    i.taskid = taskIDbox.Text

                    i.taskpriority = taskpriority.Text

                    i.Personnel1 = personnel1box.Text
                    i.personnel2 = personnel2box.Text
                    i.Personnel3 = personnel3box.Text

                    'actual start and end date

                    i.scheduledate = scheduledate.Value.ToString

                    i.scheduleend = schedulenddate
                    i.schedulestart = schedulestartdate.Text


                    i.starttime = starttimebox.Text

                    i.endtime = endtimebox.Text

                    i.requestby = workrequestby.Text

                    i.estdowntime = estimatedtimebox.Text


                    i.reccurenceends = reccurenceendbox.Text

                    i.recurrencefreq = frequencybox.Text

                    i.client = clientnamebox.Text

                    i.classification = classificationbox.Text

                    i.instructions = taskinstructions.Text

                    i.safetyinstructions = safetyinsrtuctions.Text

                    i.Comments = otherinstructionbox.Text


                    i.completedstatus = "uncompleted"

                    ' Each pass adds seven days to the previous date, so the rows for the 20-day
                    ' example fall 7, 14 and 21 days after the start.
                    x6 = x6.AddDays(7)
                    Dim r2 As Random = idgenerator
                    Dim randomNumber112 As Integer
                    randomNumber112 = r2.Next(111, 9999999)

                    Dim nextdate As String


                    nextdate = x6.Day.ToString + "/" + x6.Month.ToString + "/" + x6.Year.ToString
                    i.nextrun = nextdate
                    'commit to db
                    MsDataDataSet.schedule.AddscheduleRow(taskIDbox.Text, tasktypebox.Text, taskpriority.Text, Me.personnel1box.Text, Me.personnel2box.Text, Me.personnel3box.Text, Me.scheduledate.Value.ToString, schedulestartdate.Value.ToString, schedulenddate, starttimebox.Text, endtimebox.Text, workrequestby.Text, estimatedtimebox.Text, frequencybox.Text, reccurenceendbox.Text, clientnamebox.Text, classificationbox.Text, taskinstructions.Text, safetyinsrtuctions.Text, otherinstructionbox.Text, "", "", "", "", "", "", "uncompleted", nextdate)
                    ScheduleTableAdapter.Update(MsDataDataSet.schedule)
                    System.Threading.Thread.Sleep(10)
                    'generate id
                    taskIDbox.Text = Now.Date.Year.ToString + Now.Date.Day.ToString + Now.Date.Month.ToString + "-" + randomNumber112.ToString

                Next
                MsgBox("New Task Scheduled, Successfully", MsgBoxStyle.Information)

            Case "Every XX Years", "Yearly"

                Dim diff110 As TimeSpan
                Dim x69, y69 As DateTime
                x69 = schedulestartdate.Value
                y69 = reccurenceendbox.Value
                diff110 = y69.Subtract(x69)

                Dim x61, y61 As DateTime
                Dim diff10, number10 As Integer
                x61 = schedulestartdate.Value
                y61 = reccurenceendbox.Value
                Dim diff11 As TimeSpan
                diff11 = y61.Subtract(x61)


                ' Yearly always steps one year. Every XX Years takes its step from NumericUpDown1.
                Dim years As Integer = If(status = "Yearly", 1, Convert.ToInt32(NumericUpDown1.Value))
                ' Whole years in the span: one less where the last anniversary falls after the end.
                diff10 = y61.Year - x61.Year
                ' Same whole-unit count as the monthly branch, in years. A start of 29/2/2012 and
                ' an end of 28/2/2015 at the same time of day give 3. Since 29/2/2012 plus three
                ' years is 28/2/2015, which is not after the end, 3 stands.
                If x61.AddYears(diff10) > y61 Then diff10 = diff10 - 1
                ' With a step of 2, the example gives Int(1.5) = 1, so the loop saves two rows.
                number5 = Int(diff10 / years)

                For number5 = 0 To number5

                    i.taskid = taskIDbox.Text

                    i.taskpriority = taskpriority.Text

                    i.Personnel1 = personnel1box.Text
                    i.personnel2 = personnel2box.Text
                    i.Personnel3 = personnel3box.Text

                    'actual start and end date

                    i.scheduledate = scheduledate.Value.ToString

                    i.scheduleend = schedulenddate
                    i.schedulestart = schedulestartdate.Text


                    i.starttime = starttimebox.Text

                    i.endtime = endtimebox.Text

                    i.requestby = workrequestby.Text

                    i.estdowntime = estimatedtimebox.Text


                    i.reccurenceends = reccurenceendbox.Text

                    i.recurrencefreq = frequencybox.Text

                    i.client = clientnamebox.Text

                    i.classification = classificationbox.Text

                    i.instructions = taskinstructions.Text

                    i.safetyinstructions = safetyinsrtuctions.Text

                    i.Comments = otherinstructionbox.Text


                    i.completedstatus = "uncompleted"
                    ' Unlike the monthly branch, each step builds on the previous date. A 29
                    ' February start becomes 28 February on the first step and stays there, so the
                    ' example's rows get 28/2/2014 and 28/2/2016.
                    x61 = x61.AddYears(years)
                    Dim rt2 As Random = idgenerator
                    Dim randomNumber125 As Integer
                    randomNumber125 = rt2.Next(111, 9999999)

                    Dim nextdate As String


                    nextdate = x61.Day.ToString + "/" + x61.Month.ToString + "/" + x61.Year.ToString
                    i.nextrun = nextdate

                    'commit to db
                    MsDataDataSet.schedule.AddscheduleRow(taskIDbox.Text, tasktypebox.Text, taskpriority.Text, Me.personnel1box.Text, Me.personnel2box.Text, Me.personnel3box.Text, Me.scheduledate.Value.ToString, schedulestartdate.Value.ToString, schedulenddate, starttimebox.Text, endtimebox.Text, workrequestby.Text, estimatedtimebox.Text, frequencybox.Text, reccurenceendbox.Text, clientnamebox.Text, classificationbox.Text, taskinstructions.Text, safetyinsrtuctions.Text, otherinstructionbox.Text, "", "", "", "", "", "", "uncompleted", nextdate)
                    ScheduleTableAdapter.Update(MsDataDataSet.schedule)
                    System.Threading.Thread.Sleep(10)
                    'generate id
                    taskIDbox.Text = Now.Date.Year.ToString + Now.Date.Day.ToString + Now.Date.Month.ToString + "-" + randomNumber125.ToString

                Next
                MsgBox("New Task Scheduled, Successfully", MsgBoxStyle.Information)

            Case "Every XX Weeks"

                Dim diff106 As TimeSpan
                Dim x45, y45 As DateTime
                x45 = schedulestartdate.Value
                y45 = reccurenceendbox.Value
                diff106 = y45.Subtract(x45)

                Dim x42, y42 As DateTime
                Dim diff6, number6 As Integer
                x42 = schedulestartdate.Value
                y42 = reccurenceendbox.Value
                Dim diff61 As TimeSpan
                diff61 = y42.Subtract(x42)


                diff6 = diff61.Days
                ' The interval in weeks comes from NumericUpDown1, which the frequency list
                ' enables for this choice.
                Dim weeks As Integer = Convert.ToInt32(NumericUpDown1.Value)
                ' Example: 30 days with a step of 2 weeks gives Int(30 / 14) = 2, so three rows,
                ' dated 14, 28 and 42 days after the start.
                number5 = Int(diff6 / (7 * weeks))


                For number5 = 0 To number5

                    i.taskid = taskIDbox.Text

                    i.taskpriority = taskpriority.Text

                    i.Personnel1 = personnel1box.Text
                    i.personnel2 = personnel2box.Text
                    i.Personnel3 = personnel3box.Text

                    'actual start and end date
                    i.scheduledate = scheduledate.Value.ToString

                    i.scheduleend = schedulenddate
                    i.schedulestart = schedulestartdate.Text


                    i.starttime = starttimebox.Text

                    i.endtime = endtimebox.Text

                    i.requestby = workrequestby.Text

                    i.estdowntime = estimatedtimebox.Text


                    i.reccurenceends = reccurenceendbox.Text

                    i.recurrencefreq = frequencybox.Text

                    i.client = clientnamebox.Text

                    i.classification = classificationbox.Text

                    i.instructions = taskinstructions.Text

                    i.safetyinstructions = safetyinsrtuctions.Text

                    i.Comments = otherinstructionbox.Text


                    i.completedstatus = "uncompleted"
                    ' Steps from the previous date by the whole interval, so the dates stay on the
                    ' start's weekday.
                    x42 = x42.AddDays(7 * weeks)
                    Dim r4 As Random = idgenerator
                    Dim randomNumber126 As Integer
                    randomNumber126 = r4.Next(111, 9999999)

                    Dim nextdate As String


                    nextdate = x42.Day.ToString + "/" + x42.Month.ToString + "/" + x42.Year.ToString
                    i.nextrun = nextdate

                    'commit to db
                    MsDataDataSet.schedule.AddscheduleRow(taskIDbox.Text, tasktypebox.Text, taskpriority.Text, Me.personnel1box.Text, Me.personnel2box.Text, Me.personnel3box.Text, Me.scheduledate.Value.ToString, schedulestartdate.Value.ToString, schedulenddate, starttimebox.Text, endtimebox.Text, workrequestby.Text, estimatedtimebox.Text, frequencybox.Text, reccurenceendbox.Text, clientnamebox.Text, classificationbox.Text, taskinstructions.Text, safetyinsrtuctions.Text, otherinstructionbox.Text, "", "", "", "", "", "", "uncompleted", nextdate)
                    ScheduleTableAdapter.Update(MsDataDataSet.schedule)
                    System.Threading.Thread.Sleep(10)
                    'generate id
                    taskIDbox.Text = Now.Date.Year.ToString + Now.Date.Day.ToString + Now.Date.Month.ToString + "-" + randomNumber126.ToString

                Next
                MsgBox("New Task Scheduled, Successfully", MsgBoxStyle.Information)

            Case "Every XX Days"


                Dim diff105 As TimeSpan
                Dim x47, y47 As DateTime
                x47 = schedulestartdate.Value
                y47 = reccurenceendbox.Value
                diff105 = y47.Subtract(x47)

                Dim x43, y43 As DateTime
                Dim diff7, number7 As Integer
                x43 = schedulestartdate.Value
                y43 = reccurenceendbox.Value
                Dim diff71 As TimeSpan
                diff71 = y43.Subtract(x43)


                diff7 = diff71.Days
                Dim days As Integer = Convert.ToInt32(NumericUpDown1.Value)
                ' Example: 10 days with a step of 3 gives Int(10 / 3) = 3 and four rows, dated 3,
                ' 6, 9 and 12 days after the start.
                number5 = Int(diff7 / days)
                For number5 = 0 To number5

                    i.taskid = taskIDbox.Text

                    i.taskpriority = taskpriority.Text

                    i.Personnel1 = personnel1box.Text
                    i.personnel2 = personnel2box.Text
                    i.Personnel3 = personnel3box.Text

                    'actual start and end date
                    i.scheduledate = scheduledate.Value.ToString
                    i.scheduleend = schedulenddate
                    i.schedulestart = schedulestartdate.Text


                    i.starttime = starttimebox.Text

                    i.endtime = endtimebox.Text

                    i.requestby = workrequestby.Text

                    i.estdowntime = estimatedtimebox.Text


                    i.reccurenceends = reccurenceendbox.Text

                    i.recurrencefreq = frequencybox.Text

                    i.client = clientnamebox.Text

                    i.classification = classificationbox.Text

                    i.instructions = taskinstructions.Text

                    i.safetyinstructions = safetyinsrtuctions.Text

                    i.Comments = otherinstructionbox.Text

                    i.completedstatus = "uncompleted"
                    ' Adds the chosen number of days to the previous date, matching the count
                    ' above.
                    x43 = x43.AddDays(days)
                    Dim r8 As Random = idgenerator
                    Dim randomNumber128 As Integer
                    randomNumber128 = r8.Next(111, 9999999)

                    Dim nextdate As String


                    nextdate = x43.Day.ToString + "/" + x43.Month.ToString + "/" + x43.Year.ToString
                    i.nextrun = nextdate

                    'commit to db
                    MsDataDataSet.schedule.AddscheduleRow(taskIDbox.Text, tasktypebox.Text, taskpriority.Text, Me.personnel1box.Text, Me.personnel2box.Text, Me.personnel3box.Text, Me.scheduledate.Value.ToString, schedulestartdate.Value.ToString, schedulenddate, starttimebox.Text, endtimebox.Text, workrequestby.Text, estimatedtimebox.Text, frequencybox.Text, reccurenceendbox.Text, clientnamebox.Text, classificationbox.Text, taskinstructions.Text, safetyinsrtuctions.Text, otherinstructionbox.Text, "", "", "", "", "", "", "uncompleted", nextdate)
                    ScheduleTableAdapter.Update(MsDataDataSet.schedule)
                    System.Threading.Thread.Sleep(10)
                    'generate id
                    taskIDbox.Text = Now.Date.Year.ToString + Now.Date.Day.ToString + Now.Date.Month.ToString + "-" + randomNumber128.ToString

                Next

                MsgBox("New Task Scheduled, Successfully", MsgBoxStyle.Information)

        End Select
        ' The box shows the first saved row's ID again, so labour and parts added next go to it.
        taskIDbox.Text = savedid
        Button1.Enabled = True

        ' Called on the default instances of Home and Maintainance once per click, after all rows
        ' are saved, not once per row.
        Home.formreloadme()
        Maintainance.formreloadme()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The ID is set on the default AddLabor instance before Show. After a save, the box holds
        ' the first saved row's ID.
        AddLabor.taskidme = taskIDbox.Text
        AddLabor.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' AddParts gets the literal state "Stage1" and the ID in the box. As with AddLabor, both
        ' are set on the default instance before Show.
        AddParts.currentstate = "Stage1"
        AddParts.refid = taskIDbox.Text
        AddParts.Show()
    End Sub

    ''' <summary>
    ''' Fills the four tables from their adapters, then makes the first ID. It has the same Year,
    ''' Day, Month, "-", suffix form used after each save, so 5 March 2010 with 4821 gives
    ''' "201053-4821". Day and month carry no padding.
    ''' </summary>
    Private Sub NewSchedule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PhoneBookTableAdapter.Fill(Me.MsPBdbDataSet.PhoneBook)
        Me.EquipmentsTableAdapter.Fill(Me.EquipmentDBDataSet.equipments)
        Me.ContactTableAdapter.Fill(Me.MsHRDataSet.contact)
        Me.ScheduleTableAdapter.Fill(Me.MsDataDataSet.schedule)
        Dim r As Random = idgenerator
        Dim randomNumber As Integer
        randomNumber = r.Next(111, 9999999)
        taskIDbox.Text = Now.Date.Year.ToString + Now.Date.Day.ToString + Now.Date.Month.ToString + "-" + randomNumber.ToString
        ' Stays off until the frequency list picks one of the Every XX choices.
        NumericUpDown1.Enabled = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' "Hours" disables the two time boxes and any other unit enables them. Their text is still
    ''' saved with each row either way.
    ''' </summary>
    Private Sub duration2_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles duration2.SelectedValueChanged
        If duration2.Text = "Hours" Then
            starttimebox.Enabled = False
            endtimebox.Enabled = False
        Else
            starttimebox.Enabled = True
            endtimebox.Enabled = True
        End If
    End Sub



    Private Sub frequencybox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frequencybox.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The three Every XX choices enable the count box, and Daily, Weekly and Monthly disable it.
    ''' Yearly matches no Case, so the box keeps its previous state, and Button1 ignores its value
    ''' for Yearly anyway.
    ''' </summary>
    Private Sub frequencybox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frequencybox.SelectedValueChanged
        Select Case frequencybox.Text
            Case "Every XX Days"
                NumericUpDown1.Enabled = True
            Case "Every XX Weeks"
                NumericUpDown1.Enabled = True
            Case "Every XX Years"
                NumericUpDown1.Enabled = True

            Case "Daily"
                NumericUpDown1.Enabled = False
            Case "Weekly"
                NumericUpDown1.Enabled = False
            Case "Monthly"
                NumericUpDown1.Enabled = False

        End Select
    End Sub

    Private Sub clientnamebox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
