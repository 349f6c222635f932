''' <summary>
''' A form for copying and saving rich text notes. Choosing a file in the save dialog writes the
''' text box content as RTF to that path, copies it into the working directory under a name built
''' from unirefid and a timestamp, then adds a documentinfo row holding the chosen path and hands
''' the table to UpdateOrReject with the adapter's Update.
''' </summary>
Public Class notes
    Dim SaveasDocumentPath As String
    Dim documentsourcepath As String
    Dim documentdestpath As String


    ''' <summary>
    ''' Set from outside before saving; it prefixes the copy's file name, and a Nothing value adds
    ''' no text.
    ''' </summary>
    Public unirefid As String

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    Private Sub SplitContainer1_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub

    Private Sub CopyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripButton.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        ' All saving happens in the FileOk handler, so cancelling the dialog writes nothing.
        SaveAsFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveAsFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveAsFileDialog1.FileOk

        Dim documentdatarowvariable As msHRDataSet.documentinfoRow

        SaveasDocumentPath = SaveAsFileDialog1.FileName
        documentsourcepath = SaveasDocumentPath

        Dim currentdatetime As String
        ' Parts are zero-padded to fixed widths and joined with no separators in the order day, month, year, hour,
        ' minute, second, millisecond.
        currentdatetime = Now.ToString("ddMMyyyyHHmmssfff", System.Globalization.CultureInfo.InvariantCulture)
        ' The name is unirefid followed by the 17-digit timestamp and ".doc", e.g. "E7" gives "E7"
        ' plus 17 digits.
        documentdestpath = System.IO.Directory.GetCurrentDirectory().ToString + "\" + unirefid + currentdatetime + ".doc"

        RichTextBox1.SaveFile(SaveasDocumentPath, RichTextBoxStreamType.RichText)

        ' The copy reads the file written just above, so it must follow SaveFile; overwrite is
        ' allowed.
        System.IO.File.Copy(documentsourcepath, documentdestpath, True)

        documentdatarowvariable = MsHRDataSet.documentinfo.NewRow()
        documentdatarowvariable.refid = "nothing"
        ' The row records the chosen path, not the copy's path.
        documentdatarowvariable.documentinfo = documentsourcepath


        MsHRDataSet.documentinfo.AdddocumentinfoRow(documentdatarowvariable)
        UpdateOrReject(MsHRDataSet.documentinfo, Sub() DocumentinfoTableAdapter.Update(MsHRDataSet.documentinfo))


    End Sub

    Private Sub notes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the table first so that saved rows are added to the loaded data.
        Me.DocumentinfoTableAdapter.Fill(Me.MsHRDataSet.documentinfo)

    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click

    End Sub
End Class
