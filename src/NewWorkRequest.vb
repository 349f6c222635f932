''' <summary>
''' Collects a work request, hands the entered values to NewWorkRequest2, and closes itself. Button1
''' copies each input's text, plus a work type chosen from four options, into NewWorkRequest2's
''' members before showing it. Button2 closes without copying anything.
''' </summary>
Public Class NewWorkRequest

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        NewWorkRequest2.refidvar = refidbox.Text
        NewWorkRequest2.estimevar = downtimebox.Text
        NewWorkRequest2.descriptionvar = descriptionbox.Text
        NewWorkRequest2.requestedbyvar = requestby.Text
        NewWorkRequest2.requesteddatevar = requestdatebox.Text
        NewWorkRequest2.classification = classificationbox.Text
        NewWorkRequest2.safetyinstructionvar = safetyinstructionbox.Text
        NewWorkRequest2.equipmentvar = equipmentbox.Text

        ' The options are tested in order, and the first checked one wins. If none is checked,
        ' worktypevar is not assigned here and keeps whatever value it already held.
        If worktype1.Checked Then
            NewWorkRequest2.worktypevar = "type1"
        ElseIf worktype2.Checked Then
            NewWorkRequest2.worktypevar = "type2"
        ElseIf worktype3.Checked Then
            NewWorkRequest2.worktypevar = "type3"
        ElseIf worktype4.Checked Then
            NewWorkRequest2.worktypevar = "type4"
        End If

        NewWorkRequest2.worktodovar = detailsbox.Text
        ' Every value is assigned before Show is called, so all are in place when NewWorkRequest2
        ' appears.
        NewWorkRequest2.Show()
        Me.Close()
    End Sub

    Private Sub NewWorkRequest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the contact table of MsHRDataSet when the form opens.
        Me.ContactTableAdapter.Fill(Me.MsHRDataSet.contact)
    End Sub

    Private Sub worktype1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worktype1.CheckedChanged

    End Sub

    Private Sub descriptionbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles descriptionbox.TextChanged

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
