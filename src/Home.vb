''' <summary>
''' The main menu form. On load it fills its schedule table with today's uncompleted tasks through
''' formreloadme. Maintainance also calls formreloadme after each update or delete, so this list
''' follows the database. Every other button only shows another form.
''' </summary>
Public Class Home

    Private Sub Home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        formreloadme()
    End Sub

    ''' <summary>
    ''' Refills the list of uncompleted tasks whose next run is today, written day/month/year unpadded.
    ''' </summary>
    Public Sub formreloadme()
        ' The date is passed as text built from the local clock, and the status as the literal
        ' "uncompleted". For example, day 5 of month 3 gives "5/3/" followed by the four-digit
        ' year.
        Me.ScheduleTableAdapter.FillBytodaystask(Me.MsDataDataSet.schedule, Now.Day.ToString + "/" + Now.Month.ToString + "/" + Now.Year.ToString, "uncompleted")
    End Sub


    ''' <summary>
    ''' Each button shows the form's default instance. Repeated clicks therefore reuse the one open
    ''' copy, and a closed form is created anew on the next click.
    ''' </summary>
    Private Sub WorkRequestButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkRequestButton.Click
        WorkRequest.Show()
    End Sub

    Private Sub MaintainanceButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaintainanceButton.Click
        Maintainance.Show()
    End Sub

    Private Sub PartsandInventoryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartsandInventoryButton.Click
        PartsandInventory.Show()
    End Sub

    Private Sub ContactButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactButton.Click
        contact.Show()
    End Sub

    Private Sub EquipmentButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquipmentButton.Click
        equipment.Show()
    End Sub

    Private Sub PhoneBookButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhoneBookButton.Click
        PhoneBook.Show()
    End Sub

    Private Sub WorkpermitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkpermitButton.Click
        workpermit.Show()
    End Sub

    Private Sub HotPermitViewerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HotPermitViewerButton.Click
        HotPermitViewer.Show()
    End Sub

    Private Sub AccidentReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccidentReportButton.Click
        AccidentReport.Show()
    End Sub

    Private Sub NotesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotesButton.Click
        notes.Show()
    End Sub

    Private Sub DbconfigButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DbconfigButton.Click
        dbconfig.Show()
    End Sub
End Class
