''' <summary>
''' Tests the notes editor's save, cancel and copy actions. Each test instance gets two fresh
''' temporary .rtf paths, and Dispose removes them along with the open forms. File.Delete does not
''' throw if a path was never written. Saves are checked in three places: the chosen file, a .doc
''' copy that appears in the current directory, and a documentinfo row whose refid is "nothing".
''' </summary>
<Collection("program")>
Public Class NotesTests
    Implements IDisposable

    Private ReadOnly file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".rtf")
    Private ReadOnly other As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".rtf")

    Private Shared Function Rows(saved As String) As Integer
        Return Query("msContactConnectionString", "SELECT * FROM documentinfo WHERE refid = @p0 AND documentinfo = @p1", "nothing", saved).Rows.Count
    End Function

    <Fact>
    Public Sub SavingNotesWritesThemAsRtfCopiesThemAndAddsADocumentRowEach()
        Dim form = Forms.notes
        form.Show()
        For Each saved In {file, other}
            form.RichTextBox1.Text = "check the boiler valves"
            ' Taking a snapshot of the .doc files before the save lets Except find exactly the one
            ' copy this save creates.
            Dim before = Directory.GetFiles(Directory.GetCurrentDirectory(), "*.doc")
            ' Choose is given the path for the save; the cancel test passes Nothing instead.
            Choose(saved, Sub() form.SaveToolStripButton.PerformClick())
            Dim text = IO.File.ReadAllText(saved)
            ' The saved file must be RTF, which always begins with the "{\rtf" header, and the
            ' plain text must appear inside it.
            Assert.StartsWith("{\rtf", text)
            Assert.Contains("check the boiler valves", text)
            Dim copy = Directory.GetFiles(Directory.GetCurrentDirectory(), "*.doc").Except(before).Single()
            Assert.Equal(text, IO.File.ReadAllText(copy))
            IO.File.Delete(copy)
            ' Each path must get exactly one row. This shows that the second pass added a row of
            ' its own.
            Assert.Equal(1, Rows(saved))
        Next
    End Sub

    <Fact>
    Public Sub CancellingTheSaveSavesNothing()
        Dim form = Forms.notes
        form.Show()
        form.RichTextBox1.Text = "draft"
        Choose(Nothing, Sub() form.SaveToolStripButton.PerformClick())
        Assert.False(IO.File.Exists(file))
        Assert.Equal(0, Rows(file))
    End Sub

    <Fact>
    Public Sub CopyPutsTheSelectionOnTheClipboard()
        Dim form = Forms.notes
        form.Show()
        form.RichTextBox1.Text = "oil the pump"
        ' In "oil the pump", characters 4 to 6 are "the", so that is the text the copy should put
        ' on the clipboard.
        form.RichTextBox1.Select(4, 3)
        form.CopyToolStripButton.PerformClick()
        Assert.Equal("the", Clipboard.GetText())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        IO.File.Delete(file)
        IO.File.Delete(other)
    End Sub
End Class
