<Collection("program")>
Public Class NotesTests
    Implements IDisposable

    Private ReadOnly file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".rtf")

    Public Sub New()
        Query("msContactConnectionString", "DELETE FROM documentinfo WHERE refid = @p0", "nothing")
    End Sub

    <Fact>
    Public Sub SavingANoteWritesItAsRtfCopiesItAndAddsItsDocumentRow()
        Dim form = Forms.notes
        form.Show()
        form.RichTextBox1.Text = "check the boiler valves"
        Dim before = Directory.GetFiles(Directory.GetCurrentDirectory(), "*.doc")
        Choose(file, Sub() form.SaveToolStripButton.PerformClick())
        Dim text = IO.File.ReadAllText(file)
        Assert.StartsWith("{\rtf", text)
        Assert.Contains("check the boiler valves", text)
        Dim copy = Directory.GetFiles(Directory.GetCurrentDirectory(), "*.doc").Except(before).Single()
        Assert.Equal(text, IO.File.ReadAllText(copy))
        IO.File.Delete(copy)
        Assert.Equal(file, Query("msContactConnectionString", "SELECT documentinfo FROM documentinfo WHERE refid = @p0", "nothing").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub CancellingTheSaveSavesNothing()
        Dim form = Forms.notes
        form.Show()
        form.RichTextBox1.Text = "draft"
        Choose(Nothing, Sub() form.SaveToolStripButton.PerformClick())
        Assert.False(IO.File.Exists(file))
        Assert.Equal(0, Query("msContactConnectionString", "SELECT * FROM documentinfo WHERE refid = @p0", "nothing").Rows.Count)
    End Sub

    <Fact>
    Public Sub CopyPutsTheSelectionOnTheClipboard()
        Dim form = Forms.notes
        form.Show()
        form.RichTextBox1.Text = "oil the pump"
        form.RichTextBox1.Select(4, 3)
        form.CopyToolStripButton.PerformClick()
        Assert.Equal("the", Clipboard.GetText())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        IO.File.Delete(file)
    End Sub
End Class
