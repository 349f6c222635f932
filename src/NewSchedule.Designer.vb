<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewSchedule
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
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tasktypebox = New System.Windows.Forms.TextBox
        Me.taskIDbox = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.taskpriority = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SchedulerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsDataDataSet = New MaintainanceScheduler.msDataDataSet
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.duration1 = New System.Windows.Forms.NumericUpDown
        Me.duration2 = New System.Windows.Forms.ComboBox
        Me.endtimebox = New System.Windows.Forms.ComboBox
        Me.starttimebox = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.schedulestartdate = New System.Windows.Forms.DateTimePicker
        Me.scheduledate = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.personnel3box = New System.Windows.Forms.ComboBox
        Me.ContactBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsHRDataSet = New MaintainanceScheduler.msHRDataSet
        Me.personnel2box = New System.Windows.Forms.ComboBox
        Me.personnel1box = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.estimatedtimebox = New System.Windows.Forms.TextBox
        Me.workrequestby = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.clientnamebox = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PhoneBookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsPBdbDataSet = New MaintainanceScheduler.msPBdbDataSet
        Me.EquipmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EquipmentDBDataSet = New MaintainanceScheduler.equipmentDBDataSet
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.reccurenceendbox = New System.Windows.Forms.DateTimePicker
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.frequencybox = New System.Windows.Forms.ComboBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.classificationbox = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.otherinstructionbox = New System.Windows.Forms.TextBox
        Me.safetyinsrtuctions = New System.Windows.Forms.ComboBox
        Me.taskinstructions = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.ScheduleTableAdapter = New MaintainanceScheduler.msDataDataSetTableAdapters.scheduleTableAdapter
        Me.ContactTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
        Me.EquipmentsTableAdapter = New MaintainanceScheduler.equipmentDBDataSetTableAdapters.equipmentsTableAdapter
        Me.PhoneBookTableAdapter = New MaintainanceScheduler.msPBdbDataSetTableAdapters.PhoneBookTableAdapter
        Me.GroupBox1.SuspendLayout()
        CType(Me.SchedulerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.duration1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PhoneBookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsPBdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tasktypebox)
        Me.GroupBox1.Controls.Add(Me.taskIDbox)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.taskpriority)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(247, 150)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Task"
        '
        'tasktypebox
        '
        Me.tasktypebox.Location = New System.Drawing.Point(15, 64)
        Me.tasktypebox.Multiline = True
        Me.tasktypebox.Name = "tasktypebox"
        Me.tasktypebox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tasktypebox.Size = New System.Drawing.Size(210, 47)
        Me.tasktypebox.TabIndex = 5
        '
        'taskIDbox
        '
        Me.taskIDbox.Location = New System.Drawing.Point(63, 19)
        Me.taskIDbox.Name = "taskIDbox"
        Me.taskIDbox.Size = New System.Drawing.Size(163, 20)
        Me.taskIDbox.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Task ID"
        '
        'taskpriority
        '
        Me.taskpriority.FormattingEnabled = True
        Me.taskpriority.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.taskpriority.Location = New System.Drawing.Point(83, 117)
        Me.taskpriority.Name = "taskpriority"
        Me.taskpriority.Size = New System.Drawing.Size(143, 21)
        Me.taskpriority.TabIndex = 3
        Me.taskpriority.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Task Priority"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Task Details"
        '
        'SchedulerBindingSource1
        '
        Me.SchedulerBindingSource1.DataMember = "schedule"
        Me.SchedulerBindingSource1.DataSource = Me.MsDataDataSet
        '
        'MsDataDataSet
        '
        Me.MsDataDataSet.DataSetName = "msDataDataSet"
        Me.MsDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.duration1)
        Me.GroupBox2.Controls.Add(Me.duration2)
        Me.GroupBox2.Controls.Add(Me.endtimebox)
        Me.GroupBox2.Controls.Add(Me.starttimebox)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.schedulestartdate)
        Me.GroupBox2.Controls.Add(Me.scheduledate)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 182)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(246, 214)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Scheduling"
        '
        'duration1
        '
        Me.duration1.Location = New System.Drawing.Point(91, 104)
        Me.duration1.Name = "duration1"
        Me.duration1.Size = New System.Drawing.Size(52, 20)
        Me.duration1.TabIndex = 16
        '
        'duration2
        '
        Me.duration2.FormattingEnabled = True
        Me.duration2.Items.AddRange(New Object() {"Hours", "Days", "Weeks", "Months", "Years"})
        Me.duration2.Location = New System.Drawing.Point(149, 103)
        Me.duration2.Name = "duration2"
        Me.duration2.Size = New System.Drawing.Size(85, 21)
        Me.duration2.TabIndex = 7
        Me.duration2.Text = "Hours"
        '
        'endtimebox
        '
        Me.endtimebox.FormattingEnabled = True
        Me.endtimebox.Items.AddRange(New Object() {"12:00 AM", "1:00 AM", "2:00 AM", "3:00 AM", "4:00 AM", "5:00 AM", "6:00 AM", "7:00 AM", "8:00 AM", "9:00 AM", "10:00 AM", "11:00 AM", "12:00 PM", "1:00 PM", "2:00 PM", "3:00 PM", "4:00 PM", "5:00 PM", "6:00 PM", "7:00 PM", "8:00 PM", "9:00 PM", "10:00 PM", "11:00 PM"})
        Me.endtimebox.Location = New System.Drawing.Point(91, 175)
        Me.endtimebox.Name = "endtimebox"
        Me.endtimebox.Size = New System.Drawing.Size(143, 21)
        Me.endtimebox.TabIndex = 15
        Me.endtimebox.Text = "12:00 AM"
        '
        'starttimebox
        '
        Me.starttimebox.FormattingEnabled = True
        Me.starttimebox.Items.AddRange(New Object() {"12:00 AM", "1:00 AM", "2:00 AM", "3:00 AM", "4:00 AM", "5:00 AM", "6:00 AM", "7:00 AM", "8:00 AM", "9:00 AM", "10:00 AM", "11:00 AM", "12:00 PM", "1:00 PM", "2:00 PM", "3:00 PM", "4:00 PM", "5:00 PM", "6:00 PM", "7:00 PM", "8:00 PM", "9:00 PM", "10:00 PM", "11:00 PM"})
        Me.starttimebox.Location = New System.Drawing.Point(91, 140)
        Me.starttimebox.Name = "starttimebox"
        Me.starttimebox.Size = New System.Drawing.Size(143, 21)
        Me.starttimebox.TabIndex = 14
        Me.starttimebox.Text = "12:00 AM"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 178)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Start Time"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Start Time"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Task duration"
        '
        'schedulestartdate
        '
        Me.schedulestartdate.Location = New System.Drawing.Point(91, 59)
        Me.schedulestartdate.Name = "schedulestartdate"
        Me.schedulestartdate.Size = New System.Drawing.Size(143, 20)
        Me.schedulestartdate.TabIndex = 5
        Me.schedulestartdate.Value = New Date(2010, 3, 17, 0, 0, 0, 0)
        '
        'scheduledate
        '
        Me.scheduledate.CustomFormat = ""
        Me.scheduledate.Location = New System.Drawing.Point(91, 22)
        Me.scheduledate.Name = "scheduledate"
        Me.scheduledate.Size = New System.Drawing.Size(143, 20)
        Me.scheduledate.TabIndex = 4
        Me.scheduledate.Value = New Date(2010, 3, 17, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Scheduled Start"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Date"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.personnel3box)
        Me.GroupBox3.Controls.Add(Me.personnel2box)
        Me.GroupBox3.Controls.Add(Me.personnel1box)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 415)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(246, 165)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Personnel Assignments"
        '
        'personnel3box
        '
        Me.personnel3box.DataSource = New System.Windows.Forms.BindingSource(Me.MsHRDataSet, "contact")
        Me.personnel3box.DisplayMember = "name"
        Me.personnel3box.FormattingEnabled = True
        Me.personnel3box.Location = New System.Drawing.Point(15, 119)
        Me.personnel3box.Name = "personnel3box"
        Me.personnel3box.Size = New System.Drawing.Size(211, 21)
        Me.personnel3box.TabIndex = 4
        Me.personnel3box.ValueMember = "name"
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
        'personnel2box
        '
        Me.personnel2box.DataSource = New System.Windows.Forms.BindingSource(Me.MsHRDataSet, "contact")
        Me.personnel2box.DisplayMember = "name"
        Me.personnel2box.FormattingEnabled = True
        Me.personnel2box.Location = New System.Drawing.Point(15, 73)
        Me.personnel2box.Name = "personnel2box"
        Me.personnel2box.Size = New System.Drawing.Size(211, 21)
        Me.personnel2box.TabIndex = 3
        Me.personnel2box.ValueMember = "name"
        '
        'personnel1box
        '
        Me.personnel1box.DataSource = Me.ContactBindingSource
        Me.personnel1box.DisplayMember = "name"
        Me.personnel1box.FormattingEnabled = True
        Me.personnel1box.Location = New System.Drawing.Point(15, 31)
        Me.personnel1box.Name = "personnel1box"
        Me.personnel1box.Size = New System.Drawing.Size(211, 21)
        Me.personnel1box.TabIndex = 2
        Me.personnel1box.ValueMember = "name"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.estimatedtimebox)
        Me.GroupBox4.Controls.Add(Me.workrequestby)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Location = New System.Drawing.Point(283, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(247, 150)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Work Requested By"
        '
        'estimatedtimebox
        '
        Me.estimatedtimebox.Location = New System.Drawing.Point(15, 117)
        Me.estimatedtimebox.Name = "estimatedtimebox"
        Me.estimatedtimebox.Size = New System.Drawing.Size(211, 20)
        Me.estimatedtimebox.TabIndex = 3
        '
        'workrequestby
        '
        Me.workrequestby.FormattingEnabled = True
        Me.workrequestby.Location = New System.Drawing.Point(15, 49)
        Me.workrequestby.Name = "workrequestby"
        Me.workrequestby.Size = New System.Drawing.Size(211, 21)
        Me.workrequestby.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 93)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Estimated Down Time"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.clientnamebox)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Location = New System.Drawing.Point(283, 182)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(247, 161)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Machine Assignment"
        '
        'clientnamebox
        '
        Me.clientnamebox.Location = New System.Drawing.Point(18, 38)
        Me.clientnamebox.Multiline = True
        Me.clientnamebox.Name = "clientnamebox"
        Me.clientnamebox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.clientnamebox.Size = New System.Drawing.Size(211, 106)
        Me.clientnamebox.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Machine / Client Name"
        '
        'PhoneBookBindingSource
        '
        Me.PhoneBookBindingSource.DataMember = "PhoneBook"
        Me.PhoneBookBindingSource.DataSource = Me.MsPBdbDataSet
        '
        'MsPBdbDataSet
        '
        Me.MsPBdbDataSet.DataSetName = "msPBdbDataSet"
        Me.MsPBdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EquipmentsBindingSource
        '
        Me.EquipmentsBindingSource.DataMember = "equipments"
        Me.EquipmentsBindingSource.DataSource = Me.EquipmentDBDataSet
        '
        'EquipmentDBDataSet
        '
        Me.EquipmentDBDataSet.DataSetName = "equipmentDBDataSet"
        Me.EquipmentDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox6.Controls.Add(Me.reccurenceendbox)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.frequencybox)
        Me.GroupBox6.Location = New System.Drawing.Point(283, 360)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(247, 195)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Reccurence Setup"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Every XX Value"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(15, 100)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(211, 20)
        Me.NumericUpDown1.TabIndex = 8
        '
        'reccurenceendbox
        '
        Me.reccurenceendbox.Location = New System.Drawing.Point(15, 156)
        Me.reccurenceendbox.Name = "reccurenceendbox"
        Me.reccurenceendbox.Size = New System.Drawing.Size(211, 20)
        Me.reccurenceendbox.TabIndex = 7
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 131)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Until this Date"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(157, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Task Must Be Performed Every:"
        '
        'frequencybox
        '
        Me.frequencybox.FormattingEnabled = True
        Me.frequencybox.Items.AddRange(New Object() {"Daily", "Weekly", "Monthly", "Yearly", "Every XX Days", "Every XX Weeks", "Every XX Years"})
        Me.frequencybox.Location = New System.Drawing.Point(15, 38)
        Me.frequencybox.Name = "frequencybox"
        Me.frequencybox.Size = New System.Drawing.Size(211, 21)
        Me.frequencybox.TabIndex = 2
        Me.frequencybox.Text = "Daily"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.classificationbox)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Location = New System.Drawing.Point(564, 12)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(262, 94)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Classification"
        '
        'classificationbox
        '
        Me.classificationbox.FormattingEnabled = True
        Me.classificationbox.Location = New System.Drawing.Point(18, 58)
        Me.classificationbox.Name = "classificationbox"
        Me.classificationbox.Size = New System.Drawing.Size(222, 21)
        Me.classificationbox.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(15, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Classification Assignments"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(273, 657)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 29)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Schedule"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(445, 657)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(102, 29)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(6, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(252, 60)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Parts Assignments"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(6, 85)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(252, 58)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Labour Assignments"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button3)
        Me.GroupBox8.Controls.Add(Me.Button4)
        Me.GroupBox8.Location = New System.Drawing.Point(564, 112)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(264, 161)
        Me.GroupBox8.TabIndex = 13
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Page and Labor Assignments"
        '
        'otherinstructionbox
        '
        Me.otherinstructionbox.Location = New System.Drawing.Point(19, 22)
        Me.otherinstructionbox.MaxLength = 3998
        Me.otherinstructionbox.Multiline = True
        Me.otherinstructionbox.Name = "otherinstructionbox"
        Me.otherinstructionbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.otherinstructionbox.Size = New System.Drawing.Size(210, 140)
        Me.otherinstructionbox.TabIndex = 19
        '
        'safetyinsrtuctions
        '
        Me.safetyinsrtuctions.DataSource = Me.SchedulerBindingSource1
        Me.safetyinsrtuctions.DisplayMember = "safetyinstructions"
        Me.safetyinsrtuctions.FormattingEnabled = True
        Me.safetyinsrtuctions.Location = New System.Drawing.Point(16, 33)
        Me.safetyinsrtuctions.Name = "safetyinsrtuctions"
        Me.safetyinsrtuctions.Size = New System.Drawing.Size(210, 21)
        Me.safetyinsrtuctions.TabIndex = 17
        Me.safetyinsrtuctions.ValueMember = "safetyinstructions"
        '
        'taskinstructions
        '
        Me.taskinstructions.Location = New System.Drawing.Point(26, 27)
        Me.taskinstructions.MaxLength = 3998
        Me.taskinstructions.Multiline = True
        Me.taskinstructions.Name = "taskinstructions"
        Me.taskinstructions.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.taskinstructions.Size = New System.Drawing.Size(210, 140)
        Me.taskinstructions.TabIndex = 15
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.taskinstructions)
        Me.GroupBox9.Location = New System.Drawing.Point(564, 488)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(256, 177)
        Me.GroupBox9.TabIndex = 20
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Task Instructions"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.otherinstructionbox)
        Me.GroupBox10.Location = New System.Drawing.Point(564, 290)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(256, 177)
        Me.GroupBox10.TabIndex = 21
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Other Instructions"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.safetyinsrtuctions)
        Me.GroupBox11.Location = New System.Drawing.Point(12, 586)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(247, 100)
        Me.GroupBox11.TabIndex = 22
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Safety Instructions"
        '
        'ScheduleTableAdapter
        '
        Me.ScheduleTableAdapter.ClearBeforeFill = True
        '
        'ContactTableAdapter
        '
        Me.ContactTableAdapter.ClearBeforeFill = True
        '
        'EquipmentsTableAdapter
        '
        Me.EquipmentsTableAdapter.ClearBeforeFill = True
        '
        'PhoneBookTableAdapter
        '
        Me.PhoneBookTableAdapter.ClearBeforeFill = True
        '
        'NewSchedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(835, 713)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "NewSchedule"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewSchedule"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SchedulerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.duration1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PhoneBookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsPBdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents taskpriority As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents schedulestartdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents scheduledate As System.Windows.Forms.DateTimePicker
    Friend WithEvents endtimebox As System.Windows.Forms.ComboBox
    Friend WithEvents starttimebox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents personnel3box As System.Windows.Forms.ComboBox
    Friend WithEvents personnel2box As System.Windows.Forms.ComboBox
    Friend WithEvents personnel1box As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents workrequestby As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents estimatedtimebox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents frequencybox As System.Windows.Forms.ComboBox
    Friend WithEvents reccurenceendbox As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents classificationbox As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents taskIDbox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents SchedulerBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MsDataDataSet As MaintainanceScheduler.msDataDataSet
    Friend WithEvents ScheduleTableAdapter As MaintainanceScheduler.msDataDataSetTableAdapters.scheduleTableAdapter
    Friend WithEvents otherinstructionbox As System.Windows.Forms.TextBox
    Friend WithEvents safetyinsrtuctions As System.Windows.Forms.ComboBox
    Friend WithEvents taskinstructions As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents duration1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents duration2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MsHRDataSet As MaintainanceScheduler.msHRDataSet
    Friend WithEvents ContactBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
    Friend WithEvents EquipmentDBDataSet As MaintainanceScheduler.equipmentDBDataSet
    Friend WithEvents EquipmentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EquipmentsTableAdapter As MaintainanceScheduler.equipmentDBDataSetTableAdapters.equipmentsTableAdapter
    Friend WithEvents MsPBdbDataSet As MaintainanceScheduler.msPBdbDataSet
    Friend WithEvents PhoneBookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PhoneBookTableAdapter As MaintainanceScheduler.msPBdbDataSetTableAdapters.PhoneBookTableAdapter
    Friend WithEvents clientnamebox As System.Windows.Forms.TextBox
    Friend WithEvents tasktypebox As System.Windows.Forms.TextBox
End Class
