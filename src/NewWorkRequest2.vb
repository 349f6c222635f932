''' <summary>
''' Second page of a work request wizard that builds one new work request record and saves it to the
''' database. Scheduling, assignment, completion and status values are read from this form's
''' controls. The remaining values come from public string fields that this class never assigns.
''' Button1 copies everything into a new WorkRequestTB row, adds it to the data set, and sends it
''' through the table adapter. The load handler closes the first page, NewWorkRequest, and Button2
''' shows that page again before closing this one.
''' </summary>
Public Class NewWorkRequest2
    'Form populating identification tags (If adding new forms or fields to this wizard you must add values here)
    Public refidvar As String
    Public estimevar As String
    Public descriptionvar As String
    Public requestedbyvar As String
    Public requesteddatevar As String
    Public classification As String
    Public safetyinstructionvar As String
    Public equipmentvar As String
    Public worktypevar As String
    Public worktodovar As String
    Public comments As String
    Public schedulestart As String
    Public scheduleendvar As String
    Public assignedto As String
    Public endtimevar As String
    Public starttimevar As String
    Public responsiblemangervar As String
    Public datecompletedvar As String
    Public completedbyvar As String
    Public timedownhrsvar As String
    Public timedownminsvar As String
    Public metervaluevar As String
    Public currentstatusvar As String

    Private Sub NewWorkRequest2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are loaded so that the new row is created against, and later saved through,
        ' a populated WorkRequestTB table.
        Me.ContactTableAdapter.Fill(Me.MsHRDataSet.contact)
        Me.WorkRequestTBTableAdapter.Fill(Me.MsWRdbDataSet.WorkRequestTB)
        ' The first wizard page is closed once this page has loaded, and Button2 is the way back
        ' to it.
        NewWorkRequest.Close()
    End Sub

    Private Sub CompletedBY_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompletedBY.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            'sets variables from form display data
            comments = commentsbox.Text
            ' An empty control gives an empty string here, not Nothing, so blank boxes are stored
            ' as empty text.
            schedulestart = Startdatbox.Text
            scheduleendvar = enddatebox.Text
            assignedto = assignedtobox.Text
            endtimevar = Endtime.Text
            starttimevar = Starttimebox.Text
            responsiblemangervar = responsibleManager.Text
            datecompletedvar = completedDate.Text
            completedbyvar = CompletedBY.Text
            timedownhrsvar = TimeHRS.Text
            timedownminsvar = TimeMINS.Text
            metervaluevar = MeterValuebox.Text
            currentstatusvar = statusbox.Text

            'variable manipulation  within SQL table to create new record
            Dim row As msWRdbDataSet.WorkRequestTBRow = MsWRdbDataSet.WorkRequestTB.NewWorkRequestTBRow()
            row.refid = refidvar.ToString()
            row.estime = estimevar.ToString()
            row.description = descriptionvar.ToString()
            row.requestby = requestedbyvar.ToString()
            row.requestdate = requesteddatevar.ToString()
            row.classification = classification.ToString()
            row.safetyinstructions = safetyinstructionvar.ToString()
            row.equipment = equipmentvar.ToString()
            row.worktype = worktypevar.ToString()
            row.worktodo = worktodovar.ToString()
            row.comments = comments.ToString()
            row.schedulestart = schedulestart.ToString()
            row.schedulend = scheduleendvar.ToString()
            row.assignedto = assignedto.ToString()
            row.endtime = endtimevar.ToString()
            row.starttime = starttimevar.ToString()
            row.responsiblemanager = responsiblemangervar.ToString()
            row.datecompleted = datecompletedvar.ToString()
            row.completedby = completedbyvar.ToString()
            row.timedownhrs = timedownhrsvar.ToString()
            row.timdownmins = timedownminsvar.ToString()
            row.metervalue = metervaluevar.ToString()
            row.currentstatus = currentstatusvar.ToString()
            ' Adding the row only stages it in the data set as an added row. Nothing reaches the
            ' database until Update on the next line sends the insert.
            Me.MsWRdbDataSet.WorkRequestTB.AddWorkRequestTBRow(row)

            Me.WorkRequestTBTableAdapter.Update(Me.MsWRdbDataSet.WorkRequestTB)

            MsgBox("Work Successfully Requested")
            'error if invalid data, or missing data is entered ( to many values,number in names etc)
        Catch ex As Exception
            ' RejectChanges removes the row that failed to save. Without it, the row would stay
            ' pending and the next Update would try to insert it again alongside the new one.
            Me.MsWRdbDataSet.WorkRequestTB.RejectChanges()
            MsgBox("ERROR! Please Enter all required detail" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Goes back to the first form of the wizard
        NewWorkRequest.Show()
        ' Closing this page discards any values typed into its controls.
        Me.Close()
    End Sub
End Class
