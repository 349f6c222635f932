' Lets a user enter a new staff contact, attach a photo and Word documents, and save them through
' typed table adapters. The reference ID is generated on load and reused as the contact's key and
' as the prefix of each copied document's file name. The photo chosen in PictureFileDialog is kept
' in photobox and read back as JPEG bytes only when Button3 saves the row. Documents are copied
' and recorded as soon as one is picked, so they can be stored before the contact row exists.
Imports System.IO
Imports System.Data.OleDb
Public Class addContact
    Dim documentsourcepath, curdir, documentdestinationpath As String
    Dim passprtimage As Byte()
    Sub addContact_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xval As Integer
        Dim rann As New Random
        xval = rann.Next(111, 9999999)
        ' The ID is the year digits, then the day and the month without padding, so day 5 of month
        ' 7 gives "57". Random.Next excludes its upper bound, so the suffix runs from 111 to
        ' 9999998.
        idbox.Text = Now.Date.Year.ToString + Now.Date.Day.ToString + Now.Date.Month.ToString + "-" + xval.ToString

        Me.ContactTableAdapter.Fill(Me.MsHRDataSet.contact)
        Me.DocumentinfoTableAdapter.Fill(Me.MsHRDataSet.documentinfo)
        Me.DocumentinfoTableAdapter.Fill(Me.MsHRDataSet.documentinfo)
        Me.ContactTableAdapter.Fill(Me.MsHRDataSet.contact)
        contact.Cursor = Cursors.Arrow

    End Sub
    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub browsebox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browsebox.Click
        PictureFileDialog.ShowDialog()

    End Sub
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            ' Health receives the ID and name before the save, so it can show this contact once
            ' the form closes.
            Health.refid = idbox.Text
            Health.names = namebox.Text
            Dim row As msHRDataSet.contactRow
            ' NewRow only creates the row. It joins the table at AddcontactRow, after every field
            ' and the picture are set.
            row = MsHRDataSet.contact.NewRow
            row.refid = idbox.Text
            row.name = namebox.Text
            row.position = positionBox.Text
            row.address = addBox.Text
            row.city = CityBox.Text
            row.state = Statebox.Text
            row.phone = PhoneBox.Text
            row.details = NotesBox.Text

            row.email = emailbox.Text
            row.ssn = "NA"
            row.dob = DateTimePicker1.Text
            row.sex = SexBox.Text
            row.hiredate = hireratebox.Text
            row.payrate = payratebox.Text
            row.jobsecurity = jobsecBox.Text
            row.maritalstatus = MaritalBox.Text
            row.emergencycontact = nokBox.Text
            row.emergencyrel = nokRel.Text
            row.emergencyphone = nokPhone.Text

            'Conversion of Picture to Byte array
            Dim ms As New System.IO.MemoryStream
            ' If no photo was loaded, Image is Nothing and this throws, so control goes to the
            ' Catch and nothing is written.
            photobox.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
            Dim bytes As Byte() = ms.ToArray
            passprtimage = bytes
            row.picture = passprtimage
            'End of Conversion of Picture to Byte array
            MsHRDataSet.contact.AddcontactRow(row)

            'update

            ContactTableAdapter.Update(MsHRDataSet.contact)

            ' The contact form is reloaded and Health is shown only after Update succeeds. Any
            ' exception skips them and keeps this form open.
            contact.contactreload()

            Health.Show()

            Me.Close()
        Catch ex As Exception
            ' RejectChanges drops the pending added row, so a later save does not resend it.
            MsHRDataSet.contact.RejectChanges()
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PictureFileDialog.FileOk
        ' Setting ImageLocation loads the file into Image, which Button3 later re-encodes as JPEG.
        photobox.ImageLocation = PictureFileDialog.FileName()
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        DocumentDialog.Filter = "Documents (*.doc)|*.doc"
        DocumentDialog.ShowDialog()

    End Sub
   
    Private Sub DocumentDialog_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DocumentDialog.FileOk
        documentsourcepath = DocumentDialog.FileName()
        Dim doc As msHRDataSet.documentinfoRow
        ' A new GUID gives each copy its own name, like "<staff ID>-<guid>.doc", so no earlier file is replaced.
        Dim docrand As String = Guid.NewGuid().ToString("N")
        documentdestinationpath = Directory.GetCurrentDirectory().ToString + docrand + ".doc"
        ' The copy goes into the folder that holds the executable, not the current directory. The
        ' stored path is absolute.
        curdir = Directory.GetParent(Application.ExecutablePath.ToString).ToString + "\Data\Documents\" + idbox.Text + "-" + docrand + ".doc"
        MsgBox(curdir)
        ' The Data\Documents folder beside the executable must exist.
        File.Copy(documentsourcepath, curdir, True)
        doc = MsHRDataSet.documentinfo.NewRow
        doc.refid = idbox.Text
        doc.filename = curdir
        MsHRDataSet.documentinfo.AdddocumentinfoRow(doc)
        ' The new documentinfo row is passed with a lambda that pushes the table through its
        ' adapter.
        UpdateOrReject(MsHRDataSet.documentinfo, Sub() DocumentinfoTableAdapter.Update(MsHRDataSet.documentinfo))
    End Sub
    Private Sub cancelbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelbox.Click
        ' Reverts to the control's InitialImage, so the next save stores that image instead of the
        ' picked one.
        photobox.Image = photobox.InitialImage
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim reload As addContact
        ' A fresh instance runs its Load handler again, which clears the fields and generates a
        ' new ID.
        reload = New addContact
        reload.Show()
        Me.Close()
    End Sub
End Class
