''' <summary>
''' Records a qualification, and attached JPEG documents, for the ID placed in refid. Loading fills
''' the documentinfo and qualification tables and copies refid into idbox. Choosing a file copies it
''' into Data\Documents beside the executable and adds a documentinfo row with that path. Saving
''' builds a qualification row from the text boxes, commits it through UpdateOrReject, refills the
''' contact form's qualification table and closes.
''' </summary>
Public Class qualifications
    Dim documentsourcepath As String
    Dim curdir As String
    Dim documentdestinationpath As String
    ''' <summary>
    ''' Set this before the form loads: it is only read once, into idbox, and later code uses
    ''' idbox.Text instead.
    ''' </summary>
    Public refid As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim row1 As msHRDataSet.qualificationRow = MsHRDataSet.qualification.NewRow
        row1.refid = idbox.Text
        row1.name = namebox.Text
        row1._date = acqdat.Text
        row1.description = notebox.Text
        row1.certificate = certbox.Text
        row1.institution = instbox.Text
        row1.expirationdate = expdat.Text
        MsHRDataSet.qualification.AddqualificationRow(row1)
        UpdateOrReject(MsHRDataSet.qualification, Sub() QualificationTableAdapter.Update(MsHRDataSet.qualification))
        contact.Refresh()
        ' Refilled from the database after the save so the contact form shows the new row.
        contact.QualificationTableAdapter.Fill(contact.MsHRDataSet.qualification)
        Me.Close()
    End Sub

    Private Sub qualifications_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DocumentinfoTableAdapter.Fill(MsHRDataSet.documentinfo)
        QualificationTableAdapter.Fill(MsHRDataSet.qualification)
        idbox.Text = refid
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Only .jpg files can be picked, matching the .jpg extension given to the copy.
        DocumentFileDialog1.Filter = "Jpeg Image (*.jpg)|*.jpg"
        DocumentFileDialog1.ShowDialog()
    End Sub

    Private Sub DocumentFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DocumentFileDialog1.FileOk
        ' FileOk fires only when a file is confirmed, so cancelling the dialog copies and records
        ' nothing.
        documentsourcepath = DocumentFileDialog1.FileName
        ' A new GUID gives each file its own name, e.g. Documents\A7-<guid>.jpg for ID A7, so
        ' no earlier file is replaced.
        Dim strRandom As String = System.Guid.NewGuid().ToString("N")
        documentdestinationpath = System.IO.Directory.GetCurrentDirectory().ToString() + strRandom + ".jpg"
        curdir = System.IO.Directory.GetParent(System.Windows.Forms.Application.ExecutablePath.ToString()).ToString() & "\Data\Documents\" & idbox.Text & "-" & strRandom & ".jpg"
        MsgBox(curdir)
        ' File.Copy throws if the Data\Documents folder does not exist.
        System.IO.File.Copy(documentsourcepath, curdir, True)
        Dim row As msHRDataSet.documentinfoRow = MsHRDataSet.documentinfo.NewRow()
        row.refid = idbox.Text
        ' The full path is stored, not just the file name.
        row.filename = curdir
        MsHRDataSet.documentinfo.AdddocumentinfoRow(row)
        UpdateOrReject(MsHRDataSet.documentinfo, Sub() DocumentinfoTableAdapter.Update(MsHRDataSet.documentinfo))
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Returns to the contact form without saving anything typed here.
        contact.Show()
        Me.Close()
    End Sub
End Class
