Imports System.Data.SqlClient
Public Class Health
    ''' <summary>
    ''' Set refid and names before the form loads; refid only prefills the editable box, and the box
    ''' text is what gets saved.
    ''' </summary>
    Public refid As String
    Public names As String
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles personalhealthstatus.SelectedValueChanged
        If personalhealthstatus.Text = "No" Then
            ' Disabling alone would keep any text already typed, so the box is cleared as well and
            ' Save stores no details when "No" is chosen.
            personalhealthissues.Clear()
            personalhealthissues.Enabled = False
        Else
            personalhealthissues.Enabled = True
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim nrow As msHRDataSet.healthRecordRow = MsHRDataSet.healthRecord.NewhealthRecordRow

        nrow.refid = refidbox.Text
        nrow.healthstatus = personalhealthstatus.Text
        nrow.disease1details = personalhealthissues.Text
        nrow.familyhealth = familyhealthstatus.Text
        nrow.familymedicalhistory = familyhealthissues.Text
        nrow.immunity = imunitystatus.Text
        nrow.ears = hearing.Text
        nrow.eyes = sight.Text
        nrow.pharynx = pharynxbox.Text
        nrow.teeth = thethbox.Text
        nrow.lynphaticglands = lynphaticgglandsbox.Text
        nrow.skin = skinbox.Text
        nrow.circulatorysystem = circulatorybox.Text
        nrow.bloodpressure = bloodpressure.Text
        nrow.respiratorysystem = respiratorybox.Text
        nrow.abdomen = abdomentbox.Text
        nrow.urine = urinetest.Text
        nrow.name = names

        MsHRDataSet.healthRecord.AddhealthRecordRow(nrow)
        ' If Update throws, Close is skipped and the added row is taken back out of the dataset,
        ' so another Save sends only the new row.
        UpdateOrReject(MsHRDataSet.healthRecord, Sub() HealthRecordTableAdapter.Update(MsHRDataSet.healthRecord))
        Close()


    End Sub

    Private Sub Health_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HealthRecordTableAdapter.Fill(MsHRDataSet.healthRecord)
        refidbox.Text = refid

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub personalhealthstatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles personalhealthstatus.SelectedIndexChanged

    End Sub
End Class
