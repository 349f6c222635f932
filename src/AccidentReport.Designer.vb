<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccidentReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CloudGroup1 = New CloudToolkitN6.CloudGroup()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.jobissuesbox = New System.Windows.Forms.ComboBox()
        Me.jobinistructions = New System.Windows.Forms.TextBox()
        Me.jobasignmentbox = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.refidbox = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.damagecostbox = New System.Windows.Forms.TextBox()
        Me.witnessnamebox = New System.Windows.Forms.TextBox()
        Me.injuredpartbox = New System.Windows.Forms.ComboBox()
        Me.damagelocbox = New System.Windows.Forms.TextBox()
        Me.equipmentdamagebox = New System.Windows.Forms.TextBox()
        Me.iccidenttimebox = New System.Windows.Forms.TextBox()
        Me.datereportedbox = New System.Windows.Forms.DateTimePicker()
        Me.iccidentdatebox = New System.Windows.Forms.DateTimePicker()
        Me.damagenaturebox = New System.Windows.Forms.TextBox()
        Me.workstatusbox = New System.Windows.Forms.ComboBox()
        Me.accidenttypebox = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.jobtitlebox = New System.Windows.Forms.TextBox()
        Me.hiredatebox = New System.Windows.Forms.DateTimePicker()
        Me.sexbox = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.agebox = New System.Windows.Forms.TextBox()
        Me.namebox = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.reccurencebox = New System.Windows.Forms.ComboBox()
        Me.riskbox = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.treatmentprovided = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.incidentdescription = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.rootcausebox = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.basiccausebox = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.imediatecausebox = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.healthandsafetybox = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.correctiveaction = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.plantmangerbox = New System.Windows.Forms.DateTimePicker()
        Me.supervisorbybox = New System.Windows.Forms.DateTimePicker()
        Me.safetybybox = New System.Windows.Forms.DateTimePicker()
        Me.inspectedbydate = New System.Windows.Forms.DateTimePicker()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.plantmanagerbox = New System.Windows.Forms.TextBox()
        Me.supervisorbox = New System.Windows.Forms.TextBox()
        Me.safetymanagerbox = New System.Windows.Forms.TextBox()
        Me.investigatedbybox = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NjToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccidentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccidentReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WitnessReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.AccidentBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsDataDataSet = New msDataDataSet()
        Me.MsHRDataSet = New MaintainanceScheduler.msHRDataSet()
        Me.SafetymanagementTableAdapter = New MaintainanceScheduler.msDataDataSetTableAdapters.safetymanagementTableAdapter()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.CloudGroup1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.AccidentBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'SplitContainer1
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        'SplitContainer1.Panel1
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label69)
        'SplitContainer1.Panel2
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1153, 731)
        Me.SplitContainer1.SplitterDistance = 46
        Me.SplitContainer1.TabIndex = 0
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Blue
        Me.Label69.Location = New System.Drawing.Point(389, 9)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(293, 32)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "ACCIDENT REPORT"
        'SplitContainer2
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        'SplitContainer2.Panel1
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.Blue
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.CloudGroup1)
        Me.SplitContainer2.Panel1.Font = New System.Drawing.Font("Vrinda", 8.25!)
        'SplitContainer2.Panel2
        Me.SplitContainer2.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.MenuStrip1)
        Me.SplitContainer2.Size = New System.Drawing.Size(1153, 681)
        Me.SplitContainer2.SplitterDistance = 213
        Me.SplitContainer2.TabIndex = 0
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(46, 614)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(103, 29)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        'CloudGroup1
        Me.CloudGroup1.AnimationEnabled = True
        Me.CloudGroup1.AnimationSpeed = 4
        Me.CloudGroup1.BackColor = System.Drawing.Color.Transparent
        Me.CloudGroup1.BorderColor = System.Drawing.Color.DarkGray
        Me.CloudGroup1.BorderWidth = 1.0!
        Me.CloudGroup1.Controls.Add(Me.LinkLabel2)
        Me.CloudGroup1.Controls.Add(Me.LinkLabel1)
        Me.CloudGroup1.FillColor1 = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.CloudGroup1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CloudGroup1.FillColor2_1 = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.CloudGroup1.FillColor2_2 = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.CloudGroup1.FontColorMouseOn = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudGroup1.FontColorNormal = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.CloudGroup1.ForeColor = System.Drawing.SystemColors.Control
        Me.CloudGroup1.HeaderText = "Reports"
        Me.CloudGroup1.Icon = Nothing
        Me.CloudGroup1.IconAlign = CloudToolkitN6.CloudHeader.IconAlignement.Left
        Me.CloudGroup1.IconPadding = 5
        Me.CloudGroup1.ImageHeader = False
        Me.CloudGroup1.IsOpen = True
        Me.CloudGroup1.Location = New System.Drawing.Point(12, 13)
        Me.CloudGroup1.MaximumHeight = 191
        Me.CloudGroup1.Name = "CloudGroup1"
        Me.CloudGroup1.PanelColor = System.Drawing.SystemColors.Control
        Me.CloudGroup1.Size = New System.Drawing.Size(178, 148)
        Me.CloudGroup1.TabIndex = 4
        'LinkLabel2
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(13, 116)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(80, 13)
        Me.LinkLabel2.TabIndex = 1
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Witness Report"
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(936, 657)
        Me.TabControl1.TabIndex = 1
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.jobissuesbox)
        Me.TabPage2.Controls.Add(Me.jobinistructions)
        Me.TabPage2.Controls.Add(Me.jobasignmentbox)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.refidbox)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(928, 631)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "General"
        'jobissuesbox
        Me.jobissuesbox.FormattingEnabled = True
        Me.jobissuesbox.Items.AddRange(New Object() {"Yes", "No"})
        Me.jobissuesbox.Location = New System.Drawing.Point(457, 404)
        Me.jobissuesbox.Name = "jobissuesbox"
        Me.jobissuesbox.Size = New System.Drawing.Size(204, 21)
        Me.jobissuesbox.TabIndex = 21
        'jobinistructions
        Me.jobinistructions.Location = New System.Drawing.Point(460, 477)
        Me.jobinistructions.Multiline = True
        Me.jobinistructions.Name = "jobinistructions"
        Me.jobinistructions.Size = New System.Drawing.Size(201, 54)
        Me.jobinistructions.TabIndex = 16
        'jobasignmentbox
        Me.jobasignmentbox.Location = New System.Drawing.Point(460, 438)
        Me.jobasignmentbox.Name = "jobasignmentbox"
        Me.jobasignmentbox.Size = New System.Drawing.Size(201, 20)
        Me.jobasignmentbox.TabIndex = 15
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(103, 445)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(156, 13)
        Me.Label44.TabIndex = 12
        Me.Label44.Text = "Who made the job assignment?"
        'refidbox
        Me.refidbox.Location = New System.Drawing.Point(106, 21)
        Me.refidbox.Name = "refidbox"
        Me.refidbox.Size = New System.Drawing.Size(277, 20)
        Me.refidbox.TabIndex = 7
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(103, 484)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(314, 13)
        Me.Label45.TabIndex = 11
        Me.Label45.Text = "What Instruction did the employee received before starting work?"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(103, 407)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(220, 13)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "Where any specific job procedures involved?"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(29, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(53, 13)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Report ID"
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.damagecostbox)
        Me.GroupBox4.Controls.Add(Me.witnessnamebox)
        Me.GroupBox4.Controls.Add(Me.injuredpartbox)
        Me.GroupBox4.Controls.Add(Me.damagelocbox)
        Me.GroupBox4.Controls.Add(Me.equipmentdamagebox)
        Me.GroupBox4.Controls.Add(Me.iccidenttimebox)
        Me.GroupBox4.Controls.Add(Me.datereportedbox)
        Me.GroupBox4.Controls.Add(Me.iccidentdatebox)
        Me.GroupBox4.Controls.Add(Me.damagenaturebox)
        Me.GroupBox4.Controls.Add(Me.workstatusbox)
        Me.GroupBox4.Controls.Add(Me.accidenttypebox)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 176)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(832, 187)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Incident Details"
        'damagecostbox
        Me.damagecostbox.Location = New System.Drawing.Point(655, 104)
        Me.damagecostbox.Name = "damagecostbox"
        Me.damagecostbox.Size = New System.Drawing.Size(100, 20)
        Me.damagecostbox.TabIndex = 20
        'witnessnamebox
        Me.witnessnamebox.Location = New System.Drawing.Point(598, 13)
        Me.witnessnamebox.Name = "witnessnamebox"
        Me.witnessnamebox.Size = New System.Drawing.Size(172, 20)
        Me.witnessnamebox.TabIndex = 19
        'injuredpartbox
        Me.injuredpartbox.FormattingEnabled = True
        Me.injuredpartbox.Location = New System.Drawing.Point(649, 55)
        Me.injuredpartbox.Name = "injuredpartbox"
        Me.injuredpartbox.Size = New System.Drawing.Size(121, 21)
        Me.injuredpartbox.TabIndex = 18
        'damagelocbox
        Me.damagelocbox.Location = New System.Drawing.Point(558, 153)
        Me.damagelocbox.Name = "damagelocbox"
        Me.damagelocbox.Size = New System.Drawing.Size(147, 20)
        Me.damagelocbox.TabIndex = 15
        'equipmentdamagebox
        Me.equipmentdamagebox.Location = New System.Drawing.Point(120, 153)
        Me.equipmentdamagebox.Name = "equipmentdamagebox"
        Me.equipmentdamagebox.Size = New System.Drawing.Size(121, 20)
        Me.equipmentdamagebox.TabIndex = 14
        'iccidenttimebox
        Me.iccidenttimebox.Location = New System.Drawing.Point(349, 52)
        Me.iccidenttimebox.Name = "iccidenttimebox"
        Me.iccidenttimebox.Size = New System.Drawing.Size(126, 20)
        Me.iccidenttimebox.TabIndex = 13
        'datereportedbox
        Me.datereportedbox.Location = New System.Drawing.Point(349, 101)
        Me.datereportedbox.Name = "datereportedbox"
        Me.datereportedbox.Size = New System.Drawing.Size(126, 20)
        Me.datereportedbox.TabIndex = 12
        'iccidentdatebox
        Me.iccidentdatebox.Location = New System.Drawing.Point(349, 14)
        Me.iccidentdatebox.Name = "iccidentdatebox"
        Me.iccidentdatebox.Size = New System.Drawing.Size(126, 20)
        Me.iccidentdatebox.TabIndex = 11
        'damagenaturebox
        Me.damagenaturebox.Location = New System.Drawing.Point(120, 104)
        Me.damagenaturebox.Name = "damagenaturebox"
        Me.damagenaturebox.Size = New System.Drawing.Size(100, 20)
        Me.damagenaturebox.TabIndex = 10
        Me.damagenaturebox.Text = "Personal"
        'workstatusbox
        Me.workstatusbox.FormattingEnabled = True
        Me.workstatusbox.Items.AddRange(New Object() {"Returned", "Did Not Returned"})
        Me.workstatusbox.Location = New System.Drawing.Point(120, 55)
        Me.workstatusbox.Name = "workstatusbox"
        Me.workstatusbox.Size = New System.Drawing.Size(121, 21)
        Me.workstatusbox.TabIndex = 9
        Me.workstatusbox.Text = "Returned"
        'accidenttypebox
        Me.accidenttypebox.FormattingEnabled = True
        Me.accidenttypebox.Items.AddRange(New Object() {"First Aid", "Lost Time", "Near Miss", "Medical Treatment", "Restricted Work", "Property Damge", "Others"})
        Me.accidenttypebox.Location = New System.Drawing.Point(120, 13)
        Me.accidenttypebox.Name = "accidenttypebox"
        Me.accidenttypebox.Size = New System.Drawing.Size(121, 21)
        Me.accidenttypebox.TabIndex = 8
        Me.accidenttypebox.Text = "First Aid"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(386, 156)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(144, 13)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "Specific Location of Damage"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(499, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(88, 13)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "Name of Witness"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(499, 107)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(132, 13)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Estimated Cost of Damage"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(15, 156)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 13)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "Equipment Damage"
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(499, 55)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(105, 26)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "Nature of Injuries" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/Body Parts affected"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(253, 107)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(77, 13)
        Me.Label38.TabIndex = 3
        Me.Label38.Text = "Date Reported"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(253, 58)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(83, 13)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "Time of Incident"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(15, 55)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(66, 13)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "Work Status"
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(15, 107)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(94, 13)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Nature of Damage"
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(253, 16)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(83, 13)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "Date of Incident"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(15, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(88, 13)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Type of Accident"
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.jobtitlebox)
        Me.GroupBox3.Controls.Add(Me.hiredatebox)
        Me.GroupBox3.Controls.Add(Me.sexbox)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.agebox)
        Me.GroupBox3.Controls.Add(Me.namebox)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 47)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(832, 112)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Employee Information"
        'jobtitlebox
        Me.jobtitlebox.Location = New System.Drawing.Point(544, 72)
        Me.jobtitlebox.Name = "jobtitlebox"
        Me.jobtitlebox.Size = New System.Drawing.Size(277, 20)
        Me.jobtitlebox.TabIndex = 11
        'hiredatebox
        Me.hiredatebox.Location = New System.Drawing.Point(544, 46)
        Me.hiredatebox.Name = "hiredatebox"
        Me.hiredatebox.Size = New System.Drawing.Size(164, 20)
        Me.hiredatebox.TabIndex = 10
        'sexbox
        Me.sexbox.FormattingEnabled = True
        Me.sexbox.Items.AddRange(New Object() {"Male", "Female"})
        Me.sexbox.Location = New System.Drawing.Point(75, 42)
        Me.sexbox.Name = "sexbox"
        Me.sexbox.Size = New System.Drawing.Size(121, 21)
        Me.sexbox.TabIndex = 9
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(449, 47)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(52, 13)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Hire Date"
        'agebox
        Me.agebox.Location = New System.Drawing.Point(544, 16)
        Me.agebox.Name = "agebox"
        Me.agebox.Size = New System.Drawing.Size(119, 20)
        Me.agebox.TabIndex = 8
        'namebox
        Me.namebox.Location = New System.Drawing.Point(75, 13)
        Me.namebox.Name = "namebox"
        Me.namebox.Size = New System.Drawing.Size(277, 20)
        Me.namebox.TabIndex = 6
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(449, 75)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(89, 13)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "Position/Job Title"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(449, 19)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(26, 13)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Age"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(15, 47)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(25, 13)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "Sex"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(15, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(35, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Name"
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(928, 631)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Medical Details"
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.reccurencebox)
        Me.GroupBox7.Controls.Add(Me.riskbox)
        Me.GroupBox7.Controls.Add(Me.Label49)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Location = New System.Drawing.Point(21, 436)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(846, 100)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Risk Evaluation"
        'reccurencebox
        Me.reccurencebox.FormattingEnabled = True
        Me.reccurencebox.Items.AddRange(New Object() {"Frequent", "Rare", "Occasional"})
        Me.reccurencebox.Location = New System.Drawing.Point(628, 46)
        Me.reccurencebox.Name = "reccurencebox"
        Me.reccurencebox.Size = New System.Drawing.Size(202, 21)
        Me.reccurencebox.TabIndex = 3
        Me.reccurencebox.Text = "Frequent"
        'riskbox
        Me.riskbox.FormattingEnabled = True
        Me.riskbox.Items.AddRange(New Object() {"Minor", "Major", "Serious"})
        Me.riskbox.Location = New System.Drawing.Point(190, 46)
        Me.riskbox.Name = "riskbox"
        Me.riskbox.Size = New System.Drawing.Size(211, 21)
        Me.riskbox.TabIndex = 2
        Me.riskbox.Text = "Minor"
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(470, 49)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(126, 13)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Probability of Recurrence"
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(51, 49)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(111, 13)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Loss Sererity Potential"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.treatmentprovided)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Location = New System.Drawing.Point(21, 263)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(846, 157)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Medical Treatment Provided"
        'treatmentprovided
        Me.treatmentprovided.Location = New System.Drawing.Point(54, 33)
        Me.treatmentprovided.Multiline = True
        Me.treatmentprovided.Name = "treatmentprovided"
        Me.treatmentprovided.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.treatmentprovided.Size = New System.Drawing.Size(766, 101)
        Me.treatmentprovided.TabIndex = 2
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(51, 17)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(204, 13)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "What treatment was provided and by who"
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.incidentdescription)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Location = New System.Drawing.Point(21, 47)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(846, 193)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Description of Incident"
        'incidentdescription
        Me.incidentdescription.Location = New System.Drawing.Point(54, 41)
        Me.incidentdescription.Multiline = True
        Me.incidentdescription.Name = "incidentdescription"
        Me.incidentdescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.incidentdescription.Size = New System.Drawing.Size(766, 129)
        Me.incidentdescription.TabIndex = 1
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(51, 25)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(434, 13)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Describe clearly how the Incident occurred that resulted in stated injury or prope" & _
            "rty damage"
        'TabPage4
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(928, 631)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Causes"
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.rootcausebox)
        Me.GroupBox10.Controls.Add(Me.Label54)
        Me.GroupBox10.Location = New System.Drawing.Point(19, 410)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(663, 100)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Root Cause"
        'rootcausebox
        Me.rootcausebox.FormattingEnabled = True
        Me.rootcausebox.Items.AddRange(New Object() {"Rushing", "Lack of Attention"})
        Me.rootcausebox.Location = New System.Drawing.Point(296, 46)
        Me.rootcausebox.Name = "rootcausebox"
        Me.rootcausebox.Size = New System.Drawing.Size(187, 21)
        Me.rootcausebox.TabIndex = 1
        Me.rootcausebox.Text = "Rushing"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(206, 49)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(66, 13)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Root Cause:"
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.basiccausebox)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Location = New System.Drawing.Point(19, 231)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(854, 172)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Basic Causes"
        'basiccausebox
        Me.basiccausebox.Location = New System.Drawing.Point(43, 43)
        Me.basiccausebox.Multiline = True
        Me.basiccausebox.Name = "basiccausebox"
        Me.basiccausebox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.basiccausebox.Size = New System.Drawing.Size(791, 110)
        Me.basiccausebox.TabIndex = 1
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(40, 27)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(330, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "What was the underlying causes? (personal factors, job factors, etc. "
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.imediatecausebox)
        Me.GroupBox8.Controls.Add(Me.Label52)
        Me.GroupBox8.Location = New System.Drawing.Point(19, 19)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(854, 172)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Immewdiate Cause"
        'imediatecausebox
        Me.imediatecausebox.Location = New System.Drawing.Point(43, 43)
        Me.imediatecausebox.Multiline = True
        Me.imediatecausebox.Name = "imediatecausebox"
        Me.imediatecausebox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.imediatecausebox.Size = New System.Drawing.Size(791, 110)
        Me.imediatecausebox.TabIndex = 1
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(40, 27)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(270, 13)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "What substandard acts/ conditions caused this incident"
        'TabPage5
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Controls.Add(Me.GroupBox11)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(928, 631)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Action-Review"
        'GroupBox16
        Me.GroupBox16.Controls.Add(Me.healthandsafetybox)
        Me.GroupBox16.Location = New System.Drawing.Point(18, 283)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(840, 218)
        Me.GroupBox16.TabIndex = 3
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Health and Safety Review"
        'healthandsafetybox
        Me.healthandsafetybox.Location = New System.Drawing.Point(30, 29)
        Me.healthandsafetybox.Multiline = True
        Me.healthandsafetybox.Name = "healthandsafetybox"
        Me.healthandsafetybox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.healthandsafetybox.Size = New System.Drawing.Size(788, 168)
        Me.healthandsafetybox.TabIndex = 1
        Me.healthandsafetybox.Text = "Area needs padding along with other area used in the same manner"
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.correctiveaction)
        Me.GroupBox11.Controls.Add(Me.Label55)
        Me.GroupBox11.Location = New System.Drawing.Point(18, 30)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(840, 198)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Corrective Action"
        'correctiveaction
        Me.correctiveaction.Location = New System.Drawing.Point(61, 41)
        Me.correctiveaction.Multiline = True
        Me.correctiveaction.Name = "correctiveaction"
        Me.correctiveaction.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.correctiveaction.Size = New System.Drawing.Size(757, 141)
        Me.correctiveaction.TabIndex = 1
        Me.correctiveaction.Text = "Instruct employee to slow down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Instruct employee to adhere strictly t" & _
            "o the use of PPEs "
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(58, 25)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(230, 13)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Steps to prevent incident from happening again"
        'TabPage6
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Button1)
        Me.TabPage6.Controls.Add(Me.plantmangerbox)
        Me.TabPage6.Controls.Add(Me.supervisorbybox)
        Me.TabPage6.Controls.Add(Me.safetybybox)
        Me.TabPage6.Controls.Add(Me.inspectedbydate)
        Me.TabPage6.Controls.Add(Me.Label58)
        Me.TabPage6.Controls.Add(Me.Label60)
        Me.TabPage6.Controls.Add(Me.Label61)
        Me.TabPage6.Controls.Add(Me.Label62)
        Me.TabPage6.Controls.Add(Me.plantmanagerbox)
        Me.TabPage6.Controls.Add(Me.supervisorbox)
        Me.TabPage6.Controls.Add(Me.safetymanagerbox)
        Me.TabPage6.Controls.Add(Me.investigatedbybox)
        Me.TabPage6.Controls.Add(Me.Label63)
        Me.TabPage6.Controls.Add(Me.Label65)
        Me.TabPage6.Controls.Add(Me.Label66)
        Me.TabPage6.Controls.Add(Me.Label67)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(928, 631)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Investigation"
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(666, 457)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(168, 45)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "Save Report"
        Me.Button1.UseVisualStyleBackColor = False
        'plantmangerbox
        Me.plantmangerbox.Location = New System.Drawing.Point(634, 246)
        Me.plantmangerbox.Name = "plantmangerbox"
        Me.plantmangerbox.Size = New System.Drawing.Size(200, 20)
        Me.plantmangerbox.TabIndex = 39
        'supervisorbybox
        Me.supervisorbybox.Location = New System.Drawing.Point(634, 117)
        Me.supervisorbybox.Name = "supervisorbybox"
        Me.supervisorbybox.Size = New System.Drawing.Size(200, 20)
        Me.supervisorbybox.TabIndex = 38
        'safetybybox
        Me.safetybybox.Location = New System.Drawing.Point(634, 171)
        Me.safetybybox.Name = "safetybybox"
        Me.safetybybox.Size = New System.Drawing.Size(200, 20)
        Me.safetybybox.TabIndex = 36
        'inspectedbydate
        Me.inspectedbydate.Location = New System.Drawing.Point(634, 55)
        Me.inspectedbydate.Name = "inspectedbydate"
        Me.inspectedbydate.Size = New System.Drawing.Size(200, 20)
        Me.inspectedbydate.TabIndex = 35
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(566, 120)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(33, 13)
        Me.Label58.TabIndex = 34
        Me.Label58.Text = "Date:"
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(566, 174)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(33, 13)
        Me.Label60.TabIndex = 32
        Me.Label60.Text = "Date:"
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(566, 249)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(33, 13)
        Me.Label61.TabIndex = 31
        Me.Label61.Text = "Date:"
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(566, 58)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(33, 13)
        Me.Label62.TabIndex = 30
        Me.Label62.Text = "Date:"
        'plantmanagerbox
        Me.plantmanagerbox.Location = New System.Drawing.Point(193, 249)
        Me.plantmanagerbox.Name = "plantmanagerbox"
        Me.plantmanagerbox.Size = New System.Drawing.Size(287, 20)
        Me.plantmanagerbox.TabIndex = 29
        'supervisorbox
        Me.supervisorbox.Location = New System.Drawing.Point(193, 119)
        Me.supervisorbox.Name = "supervisorbox"
        Me.supervisorbox.Size = New System.Drawing.Size(287, 20)
        Me.supervisorbox.TabIndex = 28
        'safetymanagerbox
        Me.safetymanagerbox.Location = New System.Drawing.Point(193, 174)
        Me.safetymanagerbox.Name = "safetymanagerbox"
        Me.safetymanagerbox.Size = New System.Drawing.Size(287, 20)
        Me.safetymanagerbox.TabIndex = 26
        'investigatedbybox
        Me.investigatedbybox.Location = New System.Drawing.Point(193, 53)
        Me.investigatedbybox.Name = "investigatedbybox"
        Me.investigatedbybox.Size = New System.Drawing.Size(287, 20)
        Me.investigatedbybox.TabIndex = 25
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(18, 252)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(128, 13)
        Me.Label63.TabIndex = 24
        Me.Label63.Text = "Revied By-Plant Manager"
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(18, 177)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(153, 13)
        Me.Label65.TabIndex = 22
        Me.Label65.Text = "Reviewed by-Safety Cordinator"
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(18, 126)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(176, 13)
        Me.Label66.TabIndex = 21
        Me.Label66.Text = "Immediate Supervisor/Team Leader"
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(18, 60)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(80, 13)
        Me.Label67.TabIndex = 20
        Me.Label67.Text = "Investigated By"
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AccidentsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(936, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NjToolStripMenuItem, Me.PrintRecordToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        'NjToolStripMenuItem
        Me.NjToolStripMenuItem.Name = "NjToolStripMenuItem"
        Me.NjToolStripMenuItem.Size = New System.Drawing.Size(140, 6)
        'PrintRecordToolStripMenuItem
        Me.PrintRecordToolStripMenuItem.Name = "PrintRecordToolStripMenuItem"
        Me.PrintRecordToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.PrintRecordToolStripMenuItem.Text = "&Print Record"
        'PrintPreviewToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "P&rint Preview"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(140, 6)
        'CloseToolStripMenuItem
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "&Close"
        'AccidentsToolStripMenuItem
        Me.AccidentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccidentReportToolStripMenuItem, Me.WitnessReportToolStripMenuItem, Me.ToolStripSeparator2})
        Me.AccidentsToolStripMenuItem.Name = "AccidentsToolStripMenuItem"
        Me.AccidentsToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.AccidentsToolStripMenuItem.Text = "&Accidents"
        'AccidentReportToolStripMenuItem
        Me.AccidentReportToolStripMenuItem.Name = "AccidentReportToolStripMenuItem"
        Me.AccidentReportToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AccidentReportToolStripMenuItem.Text = "&Accident Report"
        'WitnessReportToolStripMenuItem
        Me.WitnessReportToolStripMenuItem.Name = "WitnessReportToolStripMenuItem"
        Me.WitnessReportToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.WitnessReportToolStripMenuItem.Text = "&Witness Report"
        'TextBox4
        Me.TextBox4.Location = New System.Drawing.Point(751, 69)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(277, 20)
        Me.TextBox4.TabIndex = 11
        'DateTimePicker1
        Me.DateTimePicker1.Location = New System.Drawing.Point(751, 43)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(164, 20)
        Me.DateTimePicker1.TabIndex = 10
        'ComboBox2
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Male", "Female"})
        Me.ComboBox2.Location = New System.Drawing.Point(75, 69)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 9
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(656, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Hire Date"
        'TextBox3
        Me.TextBox3.Location = New System.Drawing.Point(751, 13)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(119, 20)
        Me.TextBox3.TabIndex = 8
        'TextBox2
        Me.TextBox2.Location = New System.Drawing.Point(75, 41)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(277, 20)
        Me.TextBox2.TabIndex = 7
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(75, 13)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(277, 20)
        Me.TextBox1.TabIndex = 6
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(656, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Position/Job Title"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(656, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Age"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Refrence"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Sex"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Name"
        'TextBox12
        Me.TextBox12.Location = New System.Drawing.Point(577, 452)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(201, 70)
        Me.TextBox12.TabIndex = 9
        'TextBox11
        Me.TextBox11.Location = New System.Drawing.Point(577, 413)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(201, 20)
        Me.TextBox11.TabIndex = 8
        'RadioButton3
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(739, 380)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton3.TabIndex = 7
        Me.RadioButton3.Text = "No"
        Me.RadioButton3.UseVisualStyleBackColor = True
        'RadioButton1
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(577, 380)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton1.TabIndex = 5
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Yes"
        Me.RadioButton1.UseVisualStyleBackColor = True
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(220, 420)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(156, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Who made the job assignment?"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(220, 459)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(314, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "What Instruction did the employee received before starting work?"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(220, 382)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(220, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Where any specific job procedures involved?"
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.TextBox9)
        Me.GroupBox2.Controls.Add(Me.ComboBox7)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.ComboBox4)
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(33, 169)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1047, 187)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Incident Details"
        'TextBox10
        Me.TextBox10.Location = New System.Drawing.Point(833, 107)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 20
        'TextBox9
        Me.TextBox9.Location = New System.Drawing.Point(776, 16)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(172, 20)
        Me.TextBox9.TabIndex = 19
        'ComboBox7
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(827, 58)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox7.TabIndex = 18
        'TextBox8
        Me.TextBox8.Location = New System.Drawing.Point(558, 153)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(147, 20)
        Me.TextBox8.TabIndex = 15
        'TextBox7
        Me.TextBox7.Location = New System.Drawing.Point(120, 153)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(121, 20)
        Me.TextBox7.TabIndex = 14
        'TextBox6
        Me.TextBox6.Location = New System.Drawing.Point(442, 55)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(126, 20)
        Me.TextBox6.TabIndex = 13
        'DateTimePicker3
        Me.DateTimePicker3.Location = New System.Drawing.Point(442, 104)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(126, 20)
        Me.DateTimePicker3.TabIndex = 12
        'DateTimePicker2
        Me.DateTimePicker2.Location = New System.Drawing.Point(442, 17)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(126, 20)
        Me.DateTimePicker2.TabIndex = 11
        'TextBox5
        Me.TextBox5.Location = New System.Drawing.Point(120, 104)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 10
        Me.TextBox5.Text = "Personal"
        'ComboBox4
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Returned", "Did Not Returned"})
        Me.ComboBox4.Location = New System.Drawing.Point(120, 55)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.TabIndex = 9
        Me.ComboBox4.Text = "Returned"
        'ComboBox3
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"First Aid", "Lost Time", "Near Miss", "Medical Treatment", "Restricted Work", "Property Damge", "Others"})
        Me.ComboBox3.Location = New System.Drawing.Point(120, 13)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox3.TabIndex = 8
        Me.ComboBox3.Text = "First Aid"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(386, 156)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 13)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Specific Location of Damage"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(677, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Name of Witness"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(677, 110)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(132, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Estimated Cost of Damage"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(15, 156)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Equipment Damage"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(677, 58)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 26)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Nature of Injuries" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/Body Parts affected"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(346, 110)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Date Reported"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(346, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Time of Incident"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Work Status"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 107)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Nature of Damage"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(346, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Date of Incident"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Type of Accident"
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.TextBox13)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker4)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox14)
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.GroupBox1.Controls.Add(Me.TextBox16)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Location = New System.Drawing.Point(33, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(832, 112)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Employee Information"
        'TextBox13
        Me.TextBox13.Location = New System.Drawing.Point(544, 72)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(277, 20)
        Me.TextBox13.TabIndex = 11
        'DateTimePicker4
        Me.DateTimePicker4.Location = New System.Drawing.Point(544, 46)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(164, 20)
        Me.DateTimePicker4.TabIndex = 10
        'ComboBox1
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Male", "Female"})
        Me.ComboBox1.Location = New System.Drawing.Point(75, 69)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 9
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(449, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Hire Date"
        'TextBox14
        Me.TextBox14.Location = New System.Drawing.Point(544, 16)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(119, 20)
        Me.TextBox14.TabIndex = 8
        'TextBox15
        Me.TextBox15.Location = New System.Drawing.Point(75, 41)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(277, 20)
        Me.TextBox15.TabIndex = 7
        'TextBox16
        Me.TextBox16.Location = New System.Drawing.Point(75, 13)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(277, 20)
        Me.TextBox16.TabIndex = 6
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(449, 75)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(89, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Position/Job Title"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(449, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(26, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Age"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(15, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 13)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Refrence"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(15, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 13)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Sex"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(15, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Name"
        'TextBox31
        Me.TextBox31.Location = New System.Drawing.Point(43, 43)
        Me.TextBox31.Multiline = True
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox31.Size = New System.Drawing.Size(571, 110)
        Me.TextBox31.TabIndex = 1
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(40, 27)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(270, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "What substandard acts/ conditions caused this incident"
        'GroupBox12
        Me.GroupBox12.Controls.Add(Me.TextBox35)
        Me.GroupBox12.Location = New System.Drawing.Point(37, 332)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(670, 282)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Health and Safety Review"
        'TextBox35
        Me.TextBox35.Location = New System.Drawing.Point(61, 41)
        Me.TextBox35.Multiline = True
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox35.Size = New System.Drawing.Size(556, 215)
        Me.TextBox35.TabIndex = 1
        Me.TextBox35.Text = "Area needs padding along with other area used in the same manner"
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.TextBox36)
        Me.GroupBox13.Controls.Add(Me.Label56)
        Me.GroupBox13.Location = New System.Drawing.Point(37, 30)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(670, 269)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Corrective Action"
        'TextBox36
        Me.TextBox36.Location = New System.Drawing.Point(61, 41)
        Me.TextBox36.Multiline = True
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox36.Size = New System.Drawing.Size(556, 202)
        Me.TextBox36.TabIndex = 1
        Me.TextBox36.Text = "Instruct employee to slow down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Instruct employee to adhere strictly t" & _
            "o the use of PPEs "
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(58, 25)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(230, 13)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "Steps to prevent incident from happening again"
        'GroupBox14
        Me.GroupBox14.Controls.Add(Me.TextBox37)
        Me.GroupBox14.Location = New System.Drawing.Point(37, 332)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(670, 282)
        Me.GroupBox14.TabIndex = 2
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Health and Safety Review"
        'TextBox37
        Me.TextBox37.Location = New System.Drawing.Point(61, 41)
        Me.TextBox37.Multiline = True
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox37.Size = New System.Drawing.Size(556, 215)
        Me.TextBox37.TabIndex = 1
        Me.TextBox37.Text = "Area needs padding along with other area used in the same manner"
        'GroupBox15
        Me.GroupBox15.Controls.Add(Me.TextBox38)
        Me.GroupBox15.Controls.Add(Me.Label57)
        Me.GroupBox15.Location = New System.Drawing.Point(37, 30)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(670, 269)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Corrective Action"
        'TextBox38
        Me.TextBox38.Location = New System.Drawing.Point(61, 41)
        Me.TextBox38.Multiline = True
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox38.Size = New System.Drawing.Size(556, 202)
        Me.TextBox38.TabIndex = 1
        Me.TextBox38.Text = "Instruct employee to slow down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Instruct employee to adhere strictly t" & _
            "o the use of PPEs "
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(58, 25)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(230, 13)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "Steps to prevent incident from happening again"
        'AccidentBindingSource1
        Me.AccidentBindingSource1.DataMember = "safetymanagement"
        Me.AccidentBindingSource1.DataSource = Me.MsDataDataSet
        'MsDataDataSet
        Me.MsDataDataSet.DataSetName = "msDataDataSet"
        Me.MsDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'MsHRDataSet
        Me.MsHRDataSet.DataSetName = "msHRDataSet"
        Me.MsHRDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'SafetymanagementTableAdapter
        Me.SafetymanagementTableAdapter.ClearBeforeFill = True
        'LinkLabel1
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Enabled = False
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 42)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(84, 13)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Accident Report"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(156, 6)
        'AccidentReport
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1153, 731)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "AccidentReport"
        Me.Text = "Accident Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.CloudGroup1.ResumeLayout(False)
        Me.CloudGroup1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.AccidentBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents jobtitlebox As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label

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
End Class
