''' <summary>
''' Tests the staff list through msContactConnectionString: adding a person with a photo, attaching
''' documents, health records, qualifications, search, edit, delete and two report viewers. Most
''' tests begin with StaffList, which inserts a row under a fresh id, opens the list from Home,
''' shows every row and makes that row current. The later button clicks then act on that person.
''' File dialogs are answered with Choose and message boxes with Answer. Dispose closes every form
''' after each test.
''' </summary>
<Collection("program")>
Public Class StaffTests
    Implements IDisposable

    ''' <summary>
    ''' This is the name of a My.Settings connection string, which Query looks up, not a connection
    ''' string itself.
    ''' </summary>
    Private Const HR = "msContactConnectionString"

    Private Shared Function NewId() As String
        ' "T-" plus 32 hex digits gives a 34-character id that is new on each call, so rows left
        ' by other tests never match.
        Return "T-" & Guid.NewGuid().ToString("N")
    End Function

    ' A staff row put straight into the database, then the staff list opened from Home on it.
    Private Shared Function StaffList(id As String, name As String) As contact
        ' Every row inserted here has the position Fitter, which the edit test relies on when it
        ' checks that no other row became Foreman.
        Query(HR, "INSERT INTO contact (refid, name, position) VALUES (@p0, @p1, 'Fitter')", id, name)
        Forms.Home.Show()
        Forms.Home.ContactButton.PerformClick()
        Dim list = Forms.contact
        list.ShowAllButton.PerformClick()
        ' Column 0 holds the refid; Single throws if the reloaded grid lists the row zero times or
        ' more than once.
        Dim row = list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = id)
        ' Setting the current cell makes this row the grid's CurrentRow, which the later clicks
        ' and edits read.
        list.DataGridView1.CurrentCell = row.Cells(1)
        Return list
    End Function

    Private Shared Function TempFile(extension As String) As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & extension)
    End Function

    <Fact>
    Public Sub AddingAPersonSavesTheChosenPhotoRefreshesTheListAndOpensTheirHealthRecord()
        Dim photo = TempFile(".png")
        ' 31 by 17 is a size the wait loop and the stored-picture check can recognise.
        Using bmp As New Bitmap(31, 17)
            bmp.Save(photo, Imaging.ImageFormat.Png)
        End Using
        Dim list = StaffList(NewId(), "someone")
        list.AddButton.PerformClick()
        Dim add = Forms.addContact
        Dim name = "New " & NewId()
        add.namebox.Text = name
        Choose(photo, Sub() add.browsebox.PerformClick())
        Dim waited = Diagnostics.Stopwatch.StartNew()
        ' DoEvents pumps messages until the picture box shows the 31-pixel-wide image or 5000 ms
        ' pass; after a timeout the size check below fails.
        Do While add.photobox.Image.Width <> 31 AndAlso waited.ElapsedMilliseconds < 5000
            Application.DoEvents()
        Loop
        ' The test never types an id: it takes what the form put in idbox and looks the row up by
        ' it and the name.
        Dim id = add.idbox.Text
        add.Button3.PerformClick()

        ' The stored bytes are decoded and only the size is compared, so the exact encoding does
        ' not matter.
        Dim stored = CType(Query(HR, "SELECT picture FROM contact WHERE refid = @p0 AND name = @p1", id, name).Rows(0)(0), Byte())
        Assert.Equal(New Size(31, 17), Image.FromStream(New MemoryStream(stored)).Size)
        ' The list's own dataset must hold the new row, which shows that adding refreshed the
        ' list.
        Assert.Contains(list.MsHRDataSet.contact, Function(r) r.refid = id)
        Assert.True(Forms.Health.Visible)
        Assert.Equal(id, Forms.Health.refidbox.Text)
    End Sub

    <Fact>
    Public Sub AttachingDocumentsCopiesThemIntoDataDocumentsAndRecordsEach()
        Dim add = Forms.addContact
        add.Show()
        Dim copies As New List(Of String)
        For Each content In {"contract", "licence"}
            Dim doc = TempFile(".doc")
            File.WriteAllText(doc, content)
            ' Each attach must raise exactly one message box, and its text is the path of the
            ' copy.
            Dim copy = Assert.Single(Answer(Sub() Choose(doc, Sub() ClickLink(add.LinkLabel1))))
            ' For example, for id T-ab… the copy must start with the exe folder followed by
            ' \Data\Documents\T-ab…-.
            Assert.StartsWith(Path.GetDirectoryName(Application.ExecutablePath) & "\Data\Documents\" & add.idbox.Text & "-", copy)
            ' Backslashes are turned into slashes so that File can open the path whichever
            ' separator the host uses.
            Assert.Equal(content, File.ReadAllText(copy.Replace("\", "/")))
            copies.Add(copy)
        Next
        ' Sequence equality also checks order: the documentinfo rows must come back in the order
        ' the files were attached.
        Assert.Equal(copies, Query(HR, "SELECT filename FROM documentinfo WHERE refid = @p0", add.idbox.Text).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
    End Sub

    <Fact>
    Public Sub SavingAHealthRecordFromTheStaffListStoresItUnderTheirIdAndName()
        Dim id = NewId()
        Dim list = StaffList(id, "Ann Health")
        list.HealthButton.PerformClick()
        Dim health = Forms.Health
        Assert.Equal(id, health.refidbox.Text)
        health.personalhealthstatus.Text = "Yes"
        health.bloodpressure.Text = "120/80"
        health.Button1.PerformClick()

        Dim row = Query(HR, "SELECT name, healthstatus, bloodpressure FROM healthRecord WHERE refid = @p0", id).Rows(0)
        ' The name comes from the staff list row, since the health form was never given one.
        Assert.Equal({"Ann Health", "Yes", "120/80"}, row.ItemArray)
        Assert.False(health.Visible)
    End Sub

    <Fact>
    Public Sub AHealthRecordSavedAsNoStoresNoHealthIssues()
        Dim id = NewId()
        StaffList(id, "Ann Well").HealthButton.PerformClick()
        Dim health = Forms.Health
        ' Typing issues under Yes and then switching to No must leave disease1details stored
        ' empty.
        health.personalhealthstatus.SelectedItem = "Yes"
        health.personalhealthissues.Text = "asthma"
        health.personalhealthstatus.SelectedItem = "No"
        health.Button1.PerformClick()
        Assert.Equal({"No", ""}, Query(HR, "SELECT healthstatus, disease1details FROM healthRecord WHERE refid = @p0", id).Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub SavingAQualificationWithACertificateStoresBothAndRefreshesTheList()
        Dim cert = TempFile(".jpg")
        Using bmp As New Bitmap(8, 8)
            bmp.Save(cert, Imaging.ImageFormat.Jpeg)
        End Using
        Dim id = NewId()
        Dim list = StaffList(id, "Bob Welder")
        list.QualificationButton.PerformClick()
        Dim q = Forms.qualifications
        Assert.Equal(id, q.idbox.Text)
        q.namebox.Text = "Welding"
        q.instbox.Text = "Trade School"
        ' The certificate is picked in a save dialog; its replace prompt would meet Choose's repeated clicks.
        q.DocumentFileDialog1.OverwritePrompt = False
        ' Every message box raised while attaching is collected; only the last one's text is used
        ' as the copy's path.
        Dim shown = Answer(Sub() Choose(cert, Sub() ClickLink(q.LinkLabel1)))
        q.Button1.PerformClick()

        Dim copy = shown.Last()
        Assert.Equal(File.ReadAllBytes(cert), File.ReadAllBytes(copy.Replace("\", "/")))
        Assert.Equal(copy, Query(HR, "SELECT filename FROM documentinfo WHERE refid = @p0", id).Rows(0)(0))
        Assert.Equal({"Welding", "Trade School"}, Query(HR, "SELECT name, institution FROM qualification WHERE refid = @p0", id).Rows(0).ItemArray)
        Assert.Contains(list.MsHRDataSet.qualification, Function(r) r.refid = id AndAlso r.name = "Welding")
    End Sub

    <Fact>
    Public Sub DocumentsListsTheSelectedPersonsDocumentsOnly()
        Dim id = NewId()
        ' A second row for another fresh id checks that the list filters by the selected person.
        Query(HR, "INSERT INTO documentinfo (refid, filename) VALUES (@p0, @p1), (@p2, 'other.doc')", id, id & ".doc", NewId())
        StaffList(id, "Cy Docs").DocumentsButton.PerformClick()
        ' GetItemText gives the displayed text, whatever object type the list holds.
        Dim items = Forms.documents.ListBox1.Items.Cast(Of Object)().Select(Function(i) Forms.documents.ListBox1.GetItemText(i))
        Assert.Equal({id & ".doc"}, items)
    End Sub

    <Fact>
    Public Sub FindShowsOnlyTheStaffMatchingTheIdOrTheName()
        Dim id = NewId(), name = "Dee " & NewId()
        Dim list = StaffList(id, "Dee")
        ' This person is inserted after the list loaded and named with a fresh id, so a search for
        ' the full name can match only this row.
        Query(HR, "INSERT INTO contact (refid, name) VALUES (@p0, @p1)", NewId(), name)
        list.searchbox.Text = id
        list.FindButton.PerformClick()
        ' Comparing with a one-element array requires the dataset to hold exactly the matching
        ' row.
        Assert.Equal({id}, list.MsHRDataSet.contact.Select(Function(r) r.refid))
        list.searchbox.Text = name
        list.FindButton.PerformClick()
        Assert.Equal({name}, list.MsHRDataSet.contact.Select(Function(r) r.name))
    End Sub

    <Fact>
    Public Sub EditingTheSelectedPersonSavesTheirRowOnly()
        Dim id = NewId()
        Dim list = StaffList(id, "Eve")
        ' The edit goes into the current row's third cell, which the check below expects to land
        ' in the position column.
        list.DataGridView1.CurrentRow.Cells(2).Value = "Foreman"
        list.SaveButton.PerformClick()
        Assert.Equal({"Eve", "Foreman"}, Query(HR, "SELECT name, position FROM contact WHERE refid = @p0", id).Rows(0).ItemArray)
        Assert.Equal(0, Query(HR, "SELECT refid FROM contact WHERE position = 'Foreman' AND refid <> @p0", id).Rows.Count)
    End Sub

    <Fact>
    Public Sub DeletingTheSelectedPersonRemovesThemFromTheDatabaseAndTheList()
        Dim id = NewId()
        Dim list = StaffList(id, "Fay")
        list.DeleteButton.PerformClick()
        Assert.Equal(0, Query(HR, "SELECT refid FROM contact WHERE refid = @p0", id).Rows.Count)
        Assert.DoesNotContain(list.MsHRDataSet.contact, Function(r) r.refid = id)
    End Sub

    <Fact>
    Public Sub TheTrainingReportShowsTheQualificationRows()
        Dim id = NewId()
        Query(HR, "INSERT INTO qualification (refid, name) VALUES (@p0, 'First Aid')", id)
        ' The report is opened with another person selected, so it must list this qualification
        ' row whoever is current.
        StaffList(NewId(), "Gil").TrainingReportButton.PerformClick()
        Dim grid = Forms.trainingreportviewer.ReportViewer1.Grids(0)
        Assert.Contains(grid.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells("refid").Value) = id AndAlso CStr(r.Cells("name").Value) = "First Aid")
    End Sub

    <Fact>
    Public Sub TheHealthReportShowsTheHealthRecordRows()
        Dim id = NewId()
        Query(HR, "INSERT INTO healthRecord (refid, name) VALUES (@p0, 'Hal')", id)
        StaffList(NewId(), "Hal").HealthReportButton.PerformClick()
        Dim grid = Forms.HealthReportViewer.ReportViewer1.Grids(0)
        Assert.Contains(grid.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells("refid").Value) = id AndAlso CStr(r.Cells("name").Value) = "Hal")
    End Sub

    <Fact>
    Public Sub AnsweringNoToHealthIssuesDisablesTheIssuesBoxAndYesEnablesIt()
        Dim health = Forms.Health
        health.Show()
        ' Changing SelectedItem fires the combo's change event, which toggles the issues box.
        health.personalhealthstatus.SelectedItem = "No"
        Assert.False(health.personalhealthissues.Enabled)
        health.personalhealthstatus.SelectedItem = "Yes"
        Assert.True(health.personalhealthissues.Enabled)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
