' This form records a workplace accident and saves it as a new row in the safetymanagement table
' of a typed dataset. On load, the table adapter fills that table from the database. Button1
' copies every input control into a new row, adds it to the table and asks the adapter to write
' the pending changes, removing the row again if that fails. Other handlers close the form or open
' the witnessreports form through its default instance.
Partial Public Class AccidentReport
    Inherits System.Windows.Forms.Form

    Friend WithEvents hiredatebox As System.Windows.Forms.DateTimePicker
    Friend WithEvents sexbox As System.Windows.Forms.ComboBox
    Friend WithEvents agebox As System.Windows.Forms.TextBox
    Friend WithEvents namebox As System.Windows.Forms.TextBox
    Friend WithEvents damagecostbox As System.Windows.Forms.TextBox
    Friend WithEvents witnessnamebox As System.Windows.Forms.TextBox
    Friend WithEvents injuredpartbox As System.Windows.Forms.ComboBox
    Friend WithEvents damagelocbox As System.Windows.Forms.TextBox
    Friend WithEvents equipmentdamagebox As System.Windows.Forms.TextBox
    Friend WithEvents AccidentReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WitnessReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents refidbox As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents jobissuesbox As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AccidentBindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Load and Button1 both work on this dataset's safetymanagement table, so the table must
    ''' already exist when either handler runs.
    ''' </summary>
    Friend WithEvents MsDataDataSet As MaintainanceScheduler.msDataDataSet
    Friend WithEvents MsHRDataSet As MaintainanceScheduler.msHRDataSet
    ''' <summary>
    ''' Fill reads rows into MsDataDataSet.safetymanagement, and Update writes that table's Added,
    ''' Modified and Deleted rows back.
    ''' </summary>
    Friend WithEvents SafetymanagementTableAdapter As MaintainanceScheduler.msDataDataSetTableAdapters.safetymanagementTableAdapter
    Friend WithEvents CloudGroup1 As CloudToolkitN6.CloudGroup
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

    Private Sub SplitContainer2_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer2.Paint

    End Sub

    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Paint

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' The new row has the table's columns but is detached until it is added at the Try below.
        ' Setting its fields changes nothing in the table or the database.
        Dim newaccident As msDataDataSet.safetymanagementRow = MsDataDataSet.safetymanagement.NewsafetymanagementRow

        ' Each column takes the control's current Text, or Value for the hire date picker. The
        ' control names are matched to column names one by one, so a change to either side must be
        ' made to both.
        newaccident.refid = refidbox.Text
        newaccident.name = namebox.Text
        newaccident.sex = sexbox.Text
        newaccident.age = agebox.Text
        newaccident.hiredate = hiredatebox.Value
        newaccident.accidenttype = accidenttypebox.Text
        newaccident.workstatus = workstatusbox.Text
        newaccident.damagenature = damagenaturebox.Text
        newaccident.equipmentdamage = equipmentdamagebox.Text
        newaccident.dateofincident = iccidentdatebox.Text
        newaccident.timeofincident = iccidenttimebox.Text
        newaccident.incidentdescription = incidentdescription.Text
        newaccident.nameofwitness = witnessnamebox.Text
        newaccident.natureofinjuries = injuredpartbox.Text
        newaccident.costofdamage = damagecostbox.Text
        newaccident.damagelocation = damagelocbox.Text
        newaccident.jobprocedure = jobissuesbox.Text
        newaccident.jobassignment = jobasignmentbox.Text
        newaccident.jobinstructions = jobinistructions.Text
        newaccident.treamentprovided = treatmentprovided.Text
        newaccident.risk = riskbox.Text
        newaccident.reccurencechance = reccurencebox.Text
        newaccident.immediatecause = imediatecausebox.Text
        newaccident.basiccause = basiccausebox.Text
        newaccident.rootcause = rootcausebox.Text
        newaccident.corrective = correctiveaction.Text
        newaccident.healthsafety = healthandsafetybox.Text
        newaccident.supervisor = supervisorbox.Text
        newaccident.investigationby = investigatedbybox.Text
        newaccident.safetymanger = safetymanagerbox.Text
        newaccident.platmanger = plantmanagerbox.Text


        ' Adding marks the row as Added, which is what makes the adapter send it as an insert.
        ' Update sends every pending change in the table, not only this row. If it throws, the row
        ' is taken back out of the table and the error is shown instead.
        Try
            ' The add is inside the Try, so a constraint error raised while adding the row goes to
            ' the same handler as a failed database write.
            MsDataDataSet.safetymanagement.AddsafetymanagementRow(newaccident)
            SafetymanagementTableAdapter.Update(MsDataDataSet.safetymanagement)
        Catch ex As Exception
            ' If the add itself threw, the row is still Detached and there is nothing to remove.
            ' Only a row that reached the table, state Added, is taken back out.
            If newaccident.RowState = System.Data.DataRowState.Added Then
                MsDataDataSet.safetymanagement.RemovesafetymanagementRow(newaccident)
            End If
            MsgBox(ex.Message)
            ' Returning here keeps the success message from showing after an error.
            Return
        End Try
        MsgBox("Accident Succefully Reported")
    End Sub


    Private Sub TabPage6_Click(sender As System.Object, e As System.EventArgs) Handles TabPage6.Click

    End Sub

    Private Sub AccidentRepor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fill runs once, when the form loads. The loaded rows come in unchanged, so the first
        ' Update sends only rows added afterwards.
        Me.SafetymanagementTableAdapter.Fill(Me.MsDataDataSet.safetymanagement)

    End Sub

    Private Sub CloudGroup1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles CloudGroup1.Paint

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' The form closes without saving; any field not yet submitted with Button1 is lost.
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The witness form is shown before this one closes, so the user always has a window open
        ' while switching forms.
        witnessreports.Show()
        Me.Close()
    End Sub

    Private Sub AccidentReportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        ' Calling Show on a form that is already visible has no effect.
        Me.Show()

    End Sub

    Private Sub WitnessReportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WitnessReportToolStripMenuItem.Click
        ' Unlike LinkLabel2, this menu item opens the witness form and leaves the accident form
        ' open.
        witnessreports.Show()

    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Closing from the menu behaves the same as Button2 and does not save.
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

    End Sub
End Class
