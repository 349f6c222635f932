<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewWorkRequest2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.commentsbox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.statusbox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Endtime = New System.Windows.Forms.ComboBox()
        Me.Starttimebox = New System.Windows.Forms.ComboBox()
        Me.responsibleManager = New System.Windows.Forms.ComboBox()
        Me.ContactBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsHRDataSet = New MaintainanceScheduler.msHRDataSet()
        Me.assignedtobox = New System.Windows.Forms.ComboBox()
        Me.enddatebox = New System.Windows.Forms.DateTimePicker()
        Me.Startdatbox = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CompletedBY = New System.Windows.Forms.ComboBox()
        Me.completedDate = New System.Windows.Forms.DateTimePicker()
        Me.MeterValuebox = New System.Windows.Forms.TextBox()
        Me.TimeMINS = New System.Windows.Forms.TextBox()
        Me.TimeHRS = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.workReqBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsWRdbDataSet = New MaintainanceScheduler.msWRdbDataSet()
        Me.WorkRequestTBTableAdapter = New MaintainanceScheduler.msWRdbDataSetTableAdapters.WorkRequestTBTableAdapter()
        Me.ContactTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.workReqBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsWRdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.commentsbox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(307, 131)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Delays and Completion Comments"
        '
        'commentsbox
        '
        Me.commentsbox.Location = New System.Drawing.Point(6, 18)
        Me.commentsbox.Multiline = True
        Me.commentsbox.Name = "commentsbox"
        Me.commentsbox.Size = New System.Drawing.Size(283, 107)
        Me.commentsbox.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.statusbox)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(351, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(273, 131)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Status"
        '
        'statusbox
        '
        Me.statusbox.FormattingEnabled = True
        Me.statusbox.Items.AddRange(New Object() {"On Hold", "Completed", "Cancelled", "Work Order Request"})
        Me.statusbox.Location = New System.Drawing.Point(15, 37)
        Me.statusbox.Name = "statusbox"
        Me.statusbox.Size = New System.Drawing.Size(177, 21)
        Me.statusbox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Current Status"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Endtime)
        Me.GroupBox3.Controls.Add(Me.Starttimebox)
        Me.GroupBox3.Controls.Add(Me.responsibleManager)
        Me.GroupBox3.Controls.Add(Me.assignedtobox)
        Me.GroupBox3.Controls.Add(Me.enddatebox)
        Me.GroupBox3.Controls.Add(Me.Startdatbox)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 227)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(612, 146)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Scheduling"
        '
        'Endtime
        '
        Me.Endtime.FormattingEnabled = True
        Me.Endtime.Items.AddRange(New Object() {"1:00 AM", "2:00 AM", "3:00 AM", "4:00 AM", "5:00 AM", "6:00 AM", "7:00 AM", "8:00 AM", "9:00 AM", "10:00 AM", "11:00 AM", "12:00 PM", "1:00 PM", "2:00 PM", "3:00 PM", "4:00 PM", "5:00 PM", "6:00 PM", "7:00 PM", "8:00 PM", "9:00 PM", "10:00 PM", "11:00 PM"})
        Me.Endtime.Location = New System.Drawing.Point(177, 109)
        Me.Endtime.Name = "Endtime"
        Me.Endtime.Size = New System.Drawing.Size(130, 21)
        Me.Endtime.TabIndex = 13
        Me.Endtime.Text = "12:00 AM"
        '
        'Starttimebox
        '
        Me.Starttimebox.FormattingEnabled = True
        Me.Starttimebox.Items.AddRange(New Object() {"1:00 AM", "2:00 AM", "3:00 AM", "4:00 AM", "5:00 AM", "6:00 AM", "7:00 AM", "8:00 AM", "9:00 AM", "10:00 AM", "11:00 AM", "12:00 PM", "1:00 PM", "2:00 PM", "3:00 PM", "4:00 PM", "5:00 PM", "6:00 PM", "7:00 PM", "8:00 PM", "9:00 PM", "10:00 PM", "11:00 PM"})
        Me.Starttimebox.Location = New System.Drawing.Point(26, 109)
        Me.Starttimebox.Name = "Starttimebox"
        Me.Starttimebox.Size = New System.Drawing.Size(126, 21)
        Me.Starttimebox.TabIndex = 12
        Me.Starttimebox.Text = "12:00 AM"
        '
        'responsibleManager
        '
        Me.responsibleManager.DataSource = New System.Windows.Forms.BindingSource(Me.MsHRDataSet, "contact")
        Me.responsibleManager.DisplayMember = "name"
        Me.responsibleManager.FormattingEnabled = True
        Me.responsibleManager.Location = New System.Drawing.Point(354, 109)
        Me.responsibleManager.Name = "responsibleManager"
        Me.responsibleManager.Size = New System.Drawing.Size(229, 21)
        Me.responsibleManager.TabIndex = 11
        Me.responsibleManager.ValueMember = "name"
        '
        'ContactBindingSource
        '
        Me.ContactBindingSource.DataMember = "contact"
        Me.ContactBindingSource.DataSource = Me.MsHRDataSet
        '
        'MsHRDataSet
        '
        Me.MsHRDataSet.DataSetName = "msHRDataSet"
        Me.MsHRDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'assignedtobox
        '
        Me.assignedtobox.DataSource = Me.ContactBindingSource
        Me.assignedtobox.DisplayMember = "name"
        Me.assignedtobox.FormattingEnabled = True
        Me.assignedtobox.Location = New System.Drawing.Point(354, 50)
        Me.assignedtobox.Name = "assignedtobox"
        Me.assignedtobox.Size = New System.Drawing.Size(229, 21)
        Me.assignedtobox.TabIndex = 8
        Me.assignedtobox.ValueMember = "name"
        '
        'enddatebox
        '
        Me.enddatebox.Location = New System.Drawing.Point(177, 52)
        Me.enddatebox.Name = "enddatebox"
        Me.enddatebox.Size = New System.Drawing.Size(127, 20)
        Me.enddatebox.TabIndex = 7
        '
        'Startdatbox
        '
        Me.Startdatbox.Location = New System.Drawing.Point(25, 52)
        Me.Startdatbox.Name = "Startdatbox"
        Me.Startdatbox.Size = New System.Drawing.Size(127, 20)
        Me.Startdatbox.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(351, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Responsible Manager"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(174, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "End Time"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Start Time"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(351, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Asssigned To"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(174, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Schedule End"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Schedule Start"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CompletedBY)
        Me.GroupBox4.Controls.Add(Me.completedDate)
        Me.GroupBox4.Controls.Add(Me.MeterValuebox)
        Me.GroupBox4.Controls.Add(Me.TimeMINS)
        Me.GroupBox4.Controls.Add(Me.TimeHRS)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 439)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(612, 133)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Completion Information"
        '
        'CompletedBY
        '
        Me.CompletedBY.DataSource = New System.Windows.Forms.BindingSource(Me.MsHRDataSet, "contact")
        Me.CompletedBY.DisplayMember = "name"
        Me.CompletedBY.FormattingEnabled = True
        Me.CompletedBY.Location = New System.Drawing.Point(339, 27)
        Me.CompletedBY.Name = "CompletedBY"
        Me.CompletedBY.Size = New System.Drawing.Size(244, 21)
        Me.CompletedBY.TabIndex = 12
        Me.CompletedBY.ValueMember = "name"
        '
        'completedDate
        '
        Me.completedDate.Location = New System.Drawing.Point(111, 31)
        Me.completedDate.Name = "completedDate"
        Me.completedDate.Size = New System.Drawing.Size(131, 20)
        Me.completedDate.TabIndex = 12
        Me.completedDate.Value = New Date(2010, 3, 15, 0, 0, 0, 0)
        '
        'MeterValuebox
        '
        Me.MeterValuebox.Location = New System.Drawing.Point(456, 98)
        Me.MeterValuebox.Name = "MeterValuebox"
        Me.MeterValuebox.Size = New System.Drawing.Size(125, 20)
        Me.MeterValuebox.TabIndex = 8
        '
        'TimeMINS
        '
        Me.TimeMINS.Location = New System.Drawing.Point(167, 98)
        Me.TimeMINS.Name = "TimeMINS"
        Me.TimeMINS.Size = New System.Drawing.Size(100, 20)
        Me.TimeMINS.TabIndex = 7
        '
        'TimeHRS
        '
        Me.TimeHRS.Location = New System.Drawing.Point(19, 98)
        Me.TimeHRS.Name = "TimeHRS"
        Me.TimeHRS.Size = New System.Drawing.Size(100, 20)
        Me.TimeHRS.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(376, 101)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Meter Value"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(273, 101)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Mins"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(257, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Completed By"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(127, 101)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Hrs"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(21, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Time Down"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(22, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Date Completed"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(418, 629)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Finish"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(189, 629)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "<< Back"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'workReqBindingSource1
        '
        Me.workReqBindingSource1.DataMember = "WorkRequestTB"
        Me.workReqBindingSource1.DataSource = Me.MsWRdbDataSet
        '
        'MsWRdbDataSet
        '
        Me.MsWRdbDataSet.DataSetName = "msWRdbDataSet"
        Me.MsWRdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WorkRequestTBTableAdapter
        '
        Me.WorkRequestTBTableAdapter.ClearBeforeFill = True
        '
        'ContactTableAdapter
        '
        Me.ContactTableAdapter.ClearBeforeFill = True
        '
        'NewWorkRequest2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(674, 721)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "NewWorkRequest2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewWorkRequest2"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.workReqBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsWRdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents commentsbox As System.Windows.Forms.TextBox
    Friend WithEvents statusbox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents assignedtobox As System.Windows.Forms.ComboBox
    Friend WithEvents enddatebox As System.Windows.Forms.DateTimePicker
    Friend WithEvents Startdatbox As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MeterValuebox As System.Windows.Forms.TextBox
    Friend WithEvents TimeMINS As System.Windows.Forms.TextBox
    Friend WithEvents TimeHRS As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents responsibleManager As System.Windows.Forms.ComboBox
    Friend WithEvents CompletedBY As System.Windows.Forms.ComboBox
    Friend WithEvents completedDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents workReqBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MsWRdbDataSet As MaintainanceScheduler.msWRdbDataSet
    Friend WithEvents WorkRequestTBTableAdapter As MaintainanceScheduler.msWRdbDataSetTableAdapters.WorkRequestTBTableAdapter
    Friend WithEvents MsHRDataSet As MaintainanceScheduler.msHRDataSet
    Friend WithEvents ContactBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
    Friend WithEvents Endtime As System.Windows.Forms.ComboBox
    Friend WithEvents Starttimebox As System.Windows.Forms.ComboBox
End Class
