''' <summary>
''' Lists every schedule task in a grid and acts on the selected row. The row can be edited in place
''' and written back, or deleted, or its task ID can be handed to the labour and parts forms. After
''' each write it refills both its own schedule table and Home's list of today's tasks, because the
''' two forms hold separate copies of the data. The cell helper reads the grid's current row by
''' column name, and selected guards the writes against an empty selection.
''' </summary>
Public Class Maintainance

    Private Sub Maintainance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        formreloadme()
    End Sub

    Public Sub formreloadme()
        Me.ScheduleTableAdapter.Fill(Me.MsDataDataSet.schedule)
    End Sub

    Private Function cell(ByVal name As String) As String
        ' Cells are found by column name, so reordering the grid's columns does no harm. A DBNull
        ' value comes back as an empty string.
        Return DataGridView1.CurrentRow.Cells(name).Value.ToString
    End Function

    Private Function selected() As Boolean
        If DataGridView1.CurrentRow IsNot Nothing Then Return True
        MsgBox("Please Make a Selection first")
        Return False
    End Function

    Private Sub NewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButton.Click
        NewSchedule.Show()
    End Sub

    Private Sub LabourButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabourButton.Click
        ' The task ID is placed on AddLabor's default instance before Show, so the form that opens
        ' is the one holding it.
        AddLabor.taskidme = cell("taskid")
        AddLabor.Show()
    End Sub

    Private Sub PartsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartsButton.Click
        ' Both fields are set on AddParts' default instance before it is shown.
        AddParts.currentstate = "Stage2"
        AddParts.refid = cell("taskid")
        AddParts.Show()
    End Sub

    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateButton.Click
        If Not selected() Then Exit Sub
        ' Writes the selected row as edited in the grid; completing a task is setting its completedstatus.
        Me.ScheduleTableAdapter.UpdateQuery(cell("tasktype"), cell("taskpriority"), cell("Personnel1"), cell("personnel2"), cell("Personnel3"), cell("scheduledate"), cell("schedulestart"), cell("scheduleend"), cell("starttime"), cell("endtime"), cell("requestby"), cell("estdowntime"), cell("client"), cell("classification"), cell("instructions"), cell("safetyinstructions"), cell("Comments"), cell("Completedate"), cell("inspectedby"), cell("completionNotes"), cell("completedstatus"), cell("taskid"))
        ' The update goes straight to the database, not through the grid's table, so both this
        ' list and Home's are refilled to show it.
        formreloadme()
        Home.formreloadme()
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        If Not selected() Then Exit Sub
        ' Deletes by task ID directly in the database. The refills after it remove the row from
        ' this grid and from Home's list.
        Me.ScheduleTableAdapter.DeleteQuery(cell("taskid"))
        formreloadme()
        Home.formreloadme()
    End Sub

    Private Sub ReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportButton.Click
        MaintenanceReportViewer.Show()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
