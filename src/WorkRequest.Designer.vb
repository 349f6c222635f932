<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkRequest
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Button1 = New System.Windows.Forms.Button
        Me.CloudGroup1 = New CloudToolkitN6.CloudGroup
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.RefidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EstimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RequestbyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RequestdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClassificationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SafetyinstructionsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EquipmentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WorktypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WorktodoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SchedulestartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SchedulendDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AssignedtoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EndtimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StarttimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResponsiblemanagerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WorkRequestTBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsWRdbDataSet = New MaintainanceScheduler.msWRdbDataSet
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.equipmentbox = New System.Windows.Forms.ComboBox
        Me.safetyinstructionbox = New System.Windows.Forms.ComboBox
        Me.classificationbox = New System.Windows.Forms.ComboBox
        Me.requestby = New System.Windows.Forms.ComboBox
        Me.ContactBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsHRDataSet = New MaintainanceScheduler.msHRDataSet
        Me.requestdatebox = New System.Windows.Forms.DateTimePicker
        Me.descriptionbox = New System.Windows.Forms.TextBox
        Me.downtimebox = New System.Windows.Forms.TextBox
        Me.refidbox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.detailsbox = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.worktype4 = New System.Windows.Forms.RadioButton
        Me.worktype3 = New System.Windows.Forms.RadioButton
        Me.worktype2 = New System.Windows.Forms.RadioButton
        Me.worktype1 = New System.Windows.Forms.RadioButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.commentsbox = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Endtime = New System.Windows.Forms.ComboBox
        Me.Starttimebox = New System.Windows.Forms.ComboBox
        Me.responsibleManager = New System.Windows.Forms.ComboBox
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsHRDataSet1 = New MaintainanceScheduler.msHRDataSet
        Me.assignedtobox = New System.Windows.Forms.ComboBox
        Me.enddatebox = New System.Windows.Forms.DateTimePicker
        Me.Startdatbox = New System.Windows.Forms.DateTimePicker
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.statusbox = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CompletedBY = New System.Windows.Forms.ComboBox
        Me.completedDate = New System.Windows.Forms.DateTimePicker
        Me.MeterValuebox = New System.Windows.Forms.TextBox
        Me.TimeMINS = New System.Windows.Forms.TextBox
        Me.TimeHRS = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.WORKORDERANDREQUESTSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WorkRequestTBTableAdapter = New MaintainanceScheduler.msWRdbDataSetTableAdapters.WorkRequestTBTableAdapter
        Me.ContactTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
        Me.MsWRdbDataSet1 = New MaintainanceScheduler.msWRdbDataSet
        Me.WorkRequestTBTableAdapter1 = New MaintainanceScheduler.msWRdbDataSetTableAdapters.WorkRequestTBTableAdapter
        Me.workReqBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactTableAdapter1 = New MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.CloudGroup1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkRequestTBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsWRdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsHRDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.MsWRdbDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.workReqBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 39)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CloudGroup1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1284, 579)
        Me.SplitContainer1.SplitterDistance = 237
        Me.SplitContainer1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(29, 537)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 30)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CloudGroup1
        '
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
        Me.CloudGroup1.HeaderText = "Maintainance"
        Me.CloudGroup1.Icon = Nothing
        Me.CloudGroup1.IconAlign = CloudToolkitN6.CloudHeader.IconAlignement.Left
        Me.CloudGroup1.IconPadding = 5
        Me.CloudGroup1.ImageHeader = False
        Me.CloudGroup1.IsOpen = True
        Me.CloudGroup1.Location = New System.Drawing.Point(12, 22)
        Me.CloudGroup1.MaximumHeight = 191
        Me.CloudGroup1.Name = "CloudGroup1"
        Me.CloudGroup1.PanelColor = System.Drawing.SystemColors.Control
        Me.CloudGroup1.Size = New System.Drawing.Size(156, 148)
        Me.CloudGroup1.TabIndex = 2
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(14, 108)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(116, 13)
        Me.LinkLabel2.TabIndex = 1
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Print Entire Work Order"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(14, 39)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(87, 13)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "New Work Order"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1043, 579)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1035, 553)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Look Up View"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.ComboBox2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer2.Size = New System.Drawing.Size(1029, 547)
        Me.SplitContainer2.SplitterDistance = 89
        Me.SplitContainer2.TabIndex = 0
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(416, 33)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(226, 21)
        Me.ComboBox2.TabIndex = 3
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(90, 33)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(226, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(369, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Sort By"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "View options"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RefidDataGridViewTextBoxColumn, Me.EstimeDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.RequestbyDataGridViewTextBoxColumn, Me.RequestdateDataGridViewTextBoxColumn, Me.ClassificationDataGridViewTextBoxColumn, Me.SafetyinstructionsDataGridViewTextBoxColumn, Me.EquipmentDataGridViewTextBoxColumn, Me.WorktypeDataGridViewTextBoxColumn, Me.WorktodoDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn, Me.SchedulestartDataGridViewTextBoxColumn, Me.SchedulendDataGridViewTextBoxColumn, Me.AssignedtoDataGridViewTextBoxColumn, Me.EndtimeDataGridViewTextBoxColumn, Me.StarttimeDataGridViewTextBoxColumn, Me.ResponsiblemanagerDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.WorkRequestTBBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1029, 454)
        Me.DataGridView1.TabIndex = 0
        '
        'RefidDataGridViewTextBoxColumn
        '
        Me.RefidDataGridViewTextBoxColumn.DataPropertyName = "refid"
        Me.RefidDataGridViewTextBoxColumn.HeaderText = "refid"
        Me.RefidDataGridViewTextBoxColumn.Name = "RefidDataGridViewTextBoxColumn"
        Me.RefidDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EstimeDataGridViewTextBoxColumn
        '
        Me.EstimeDataGridViewTextBoxColumn.DataPropertyName = "estime"
        Me.EstimeDataGridViewTextBoxColumn.HeaderText = "estime"
        Me.EstimeDataGridViewTextBoxColumn.Name = "EstimeDataGridViewTextBoxColumn"
        Me.EstimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RequestbyDataGridViewTextBoxColumn
        '
        Me.RequestbyDataGridViewTextBoxColumn.DataPropertyName = "requestby"
        Me.RequestbyDataGridViewTextBoxColumn.HeaderText = "requestby"
        Me.RequestbyDataGridViewTextBoxColumn.Name = "RequestbyDataGridViewTextBoxColumn"
        Me.RequestbyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RequestdateDataGridViewTextBoxColumn
        '
        Me.RequestdateDataGridViewTextBoxColumn.DataPropertyName = "requestdate"
        Me.RequestdateDataGridViewTextBoxColumn.HeaderText = "requestdate"
        Me.RequestdateDataGridViewTextBoxColumn.Name = "RequestdateDataGridViewTextBoxColumn"
        Me.RequestdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ClassificationDataGridViewTextBoxColumn
        '
        Me.ClassificationDataGridViewTextBoxColumn.DataPropertyName = "classification"
        Me.ClassificationDataGridViewTextBoxColumn.HeaderText = "classification"
        Me.ClassificationDataGridViewTextBoxColumn.Name = "ClassificationDataGridViewTextBoxColumn"
        Me.ClassificationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SafetyinstructionsDataGridViewTextBoxColumn
        '
        Me.SafetyinstructionsDataGridViewTextBoxColumn.DataPropertyName = "safetyinstructions"
        Me.SafetyinstructionsDataGridViewTextBoxColumn.HeaderText = "safetyinstructions"
        Me.SafetyinstructionsDataGridViewTextBoxColumn.Name = "SafetyinstructionsDataGridViewTextBoxColumn"
        Me.SafetyinstructionsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EquipmentDataGridViewTextBoxColumn
        '
        Me.EquipmentDataGridViewTextBoxColumn.DataPropertyName = "equipment"
        Me.EquipmentDataGridViewTextBoxColumn.HeaderText = "equipment"
        Me.EquipmentDataGridViewTextBoxColumn.Name = "EquipmentDataGridViewTextBoxColumn"
        Me.EquipmentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WorktypeDataGridViewTextBoxColumn
        '
        Me.WorktypeDataGridViewTextBoxColumn.DataPropertyName = "worktype"
        Me.WorktypeDataGridViewTextBoxColumn.HeaderText = "worktype"
        Me.WorktypeDataGridViewTextBoxColumn.Name = "WorktypeDataGridViewTextBoxColumn"
        Me.WorktypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WorktodoDataGridViewTextBoxColumn
        '
        Me.WorktodoDataGridViewTextBoxColumn.DataPropertyName = "worktodo"
        Me.WorktodoDataGridViewTextBoxColumn.HeaderText = "worktodo"
        Me.WorktodoDataGridViewTextBoxColumn.Name = "WorktodoDataGridViewTextBoxColumn"
        Me.WorktodoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "comments"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "comments"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        Me.CommentsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SchedulestartDataGridViewTextBoxColumn
        '
        Me.SchedulestartDataGridViewTextBoxColumn.DataPropertyName = "schedulestart"
        Me.SchedulestartDataGridViewTextBoxColumn.HeaderText = "schedulestart"
        Me.SchedulestartDataGridViewTextBoxColumn.Name = "SchedulestartDataGridViewTextBoxColumn"
        Me.SchedulestartDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SchedulendDataGridViewTextBoxColumn
        '
        Me.SchedulendDataGridViewTextBoxColumn.DataPropertyName = "schedulend"
        Me.SchedulendDataGridViewTextBoxColumn.HeaderText = "schedulend"
        Me.SchedulendDataGridViewTextBoxColumn.Name = "SchedulendDataGridViewTextBoxColumn"
        Me.SchedulendDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AssignedtoDataGridViewTextBoxColumn
        '
        Me.AssignedtoDataGridViewTextBoxColumn.DataPropertyName = "assignedto"
        Me.AssignedtoDataGridViewTextBoxColumn.HeaderText = "assignedto"
        Me.AssignedtoDataGridViewTextBoxColumn.Name = "AssignedtoDataGridViewTextBoxColumn"
        Me.AssignedtoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EndtimeDataGridViewTextBoxColumn
        '
        Me.EndtimeDataGridViewTextBoxColumn.DataPropertyName = "endtime"
        Me.EndtimeDataGridViewTextBoxColumn.HeaderText = "endtime"
        Me.EndtimeDataGridViewTextBoxColumn.Name = "EndtimeDataGridViewTextBoxColumn"
        Me.EndtimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StarttimeDataGridViewTextBoxColumn
        '
        Me.StarttimeDataGridViewTextBoxColumn.DataPropertyName = "starttime"
        Me.StarttimeDataGridViewTextBoxColumn.HeaderText = "starttime"
        Me.StarttimeDataGridViewTextBoxColumn.Name = "StarttimeDataGridViewTextBoxColumn"
        Me.StarttimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ResponsiblemanagerDataGridViewTextBoxColumn
        '
        Me.ResponsiblemanagerDataGridViewTextBoxColumn.DataPropertyName = "responsiblemanager"
        Me.ResponsiblemanagerDataGridViewTextBoxColumn.HeaderText = "responsiblemanager"
        Me.ResponsiblemanagerDataGridViewTextBoxColumn.Name = "ResponsiblemanagerDataGridViewTextBoxColumn"
        Me.ResponsiblemanagerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WorkRequestTBBindingSource
        '
        Me.WorkRequestTBBindingSource.DataMember = "WorkRequestTB"
        Me.WorkRequestTBBindingSource.DataSource = Me.MsWRdbDataSet
        '
        'MsWRdbDataSet
        '
        Me.MsWRdbDataSet.DataSetName = "msWRdbDataSet"
        Me.MsWRdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.equipmentbox)
        Me.TabPage2.Controls.Add(Me.safetyinstructionbox)
        Me.TabPage2.Controls.Add(Me.classificationbox)
        Me.TabPage2.Controls.Add(Me.requestby)
        Me.TabPage2.Controls.Add(Me.requestdatebox)
        Me.TabPage2.Controls.Add(Me.descriptionbox)
        Me.TabPage2.Controls.Add(Me.downtimebox)
        Me.TabPage2.Controls.Add(Me.refidbox)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1035, 553)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Detailed View"
        '
        'equipmentbox
        '
        Me.equipmentbox.FormattingEnabled = True
        Me.equipmentbox.Location = New System.Drawing.Point(133, 260)
        Me.equipmentbox.Name = "equipmentbox"
        Me.equipmentbox.Size = New System.Drawing.Size(197, 21)
        Me.equipmentbox.TabIndex = 39
        '
        'safetyinstructionbox
        '
        Me.safetyinstructionbox.FormattingEnabled = True
        Me.safetyinstructionbox.Location = New System.Drawing.Point(829, 218)
        Me.safetyinstructionbox.Name = "safetyinstructionbox"
        Me.safetyinstructionbox.Size = New System.Drawing.Size(197, 21)
        Me.safetyinstructionbox.TabIndex = 38
        '
        'classificationbox
        '
        Me.classificationbox.FormattingEnabled = True
        Me.classificationbox.Items.AddRange(New Object() {"Safety Related", "Support Equipment", "Vehicle Repair and Service"})
        Me.classificationbox.Location = New System.Drawing.Point(133, 204)
        Me.classificationbox.Name = "classificationbox"
        Me.classificationbox.Size = New System.Drawing.Size(197, 21)
        Me.classificationbox.TabIndex = 37
        Me.classificationbox.Text = "Production Equipment"
        '
        'requestby
        '
        Me.requestby.DataSource = Me.ContactBindingSource
        Me.requestby.DisplayMember = "name"
        Me.requestby.FormattingEnabled = True
        Me.requestby.Location = New System.Drawing.Point(133, 154)
        Me.requestby.Name = "requestby"
        Me.requestby.Size = New System.Drawing.Size(197, 21)
        Me.requestby.TabIndex = 36
        Me.requestby.ValueMember = "name"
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
        'requestdatebox
        '
        Me.requestdatebox.Location = New System.Drawing.Point(829, 169)
        Me.requestdatebox.Name = "requestdatebox"
        Me.requestdatebox.Size = New System.Drawing.Size(200, 20)
        Me.requestdatebox.TabIndex = 34
        '
        'descriptionbox
        '
        Me.descriptionbox.Location = New System.Drawing.Point(206, 57)
        Me.descriptionbox.Multiline = True
        Me.descriptionbox.Name = "descriptionbox"
        Me.descriptionbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.descriptionbox.Size = New System.Drawing.Size(820, 86)
        Me.descriptionbox.TabIndex = 32
        '
        'downtimebox
        '
        Me.downtimebox.Location = New System.Drawing.Point(844, 15)
        Me.downtimebox.Name = "downtimebox"
        Me.downtimebox.Size = New System.Drawing.Size(182, 20)
        Me.downtimebox.TabIndex = 31
        '
        'refidbox
        '
        Me.refidbox.Location = New System.Drawing.Point(120, 12)
        Me.refidbox.Name = "refidbox"
        Me.refidbox.Size = New System.Drawing.Size(182, 20)
        Me.refidbox.TabIndex = 30
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.detailsbox)
        Me.GroupBox2.Location = New System.Drawing.Point(26, 409)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1000, 148)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Work To Be Performed and Why it Should Be Performed"
        '
        'detailsbox
        '
        Me.detailsbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.detailsbox.Location = New System.Drawing.Point(3, 16)
        Me.detailsbox.Multiline = True
        Me.detailsbox.Name = "detailsbox"
        Me.detailsbox.Size = New System.Drawing.Size(994, 129)
        Me.detailsbox.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.worktype4)
        Me.GroupBox3.Controls.Add(Me.worktype3)
        Me.GroupBox3.Controls.Add(Me.worktype2)
        Me.GroupBox3.Controls.Add(Me.worktype1)
        Me.GroupBox3.Location = New System.Drawing.Point(26, 300)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1003, 92)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Work Type"
        '
        'worktype4
        '
        Me.worktype4.AutoSize = True
        Me.worktype4.Location = New System.Drawing.Point(818, 41)
        Me.worktype4.Name = "worktype4"
        Me.worktype4.Size = New System.Drawing.Size(126, 17)
        Me.worktype4.TabIndex = 3
        Me.worktype4.TabStop = True
        Me.worktype4.Text = "Standard Work Order"
        Me.worktype4.UseVisualStyleBackColor = True
        '
        'worktype3
        '
        Me.worktype3.AutoSize = True
        Me.worktype3.Location = New System.Drawing.Point(570, 41)
        Me.worktype3.Name = "worktype3"
        Me.worktype3.Size = New System.Drawing.Size(98, 17)
        Me.worktype3.TabIndex = 2
        Me.worktype3.TabStop = True
        Me.worktype3.Text = "Safety Concern"
        Me.worktype3.UseVisualStyleBackColor = True
        '
        'worktype2
        '
        Me.worktype2.AutoSize = True
        Me.worktype2.Location = New System.Drawing.Point(278, 41)
        Me.worktype2.Name = "worktype2"
        Me.worktype2.Size = New System.Drawing.Size(92, 17)
        Me.worktype2.TabIndex = 1
        Me.worktype2.TabStop = True
        Me.worktype2.Text = "Safety Hazard"
        Me.worktype2.UseVisualStyleBackColor = True
        '
        'worktype1
        '
        Me.worktype1.AutoSize = True
        Me.worktype1.Location = New System.Drawing.Point(20, 41)
        Me.worktype1.Name = "worktype1"
        Me.worktype1.Size = New System.Drawing.Size(105, 17)
        Me.worktype1.TabIndex = 0
        Me.worktype1.TabStop = True
        Me.worktype1.Text = "Imminent Danger"
        Me.worktype1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(24, 263)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Equipment"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(723, 221)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Safety Instructions"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 207)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Classification"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(723, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Request Date"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 157)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Work Requested By"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Brief Description of Work to Perform"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(677, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(151, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Estimated Down Time Needed"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(24, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Work Request ID"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1035, 553)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Scheduling and Status"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.commentsbox)
        Me.GroupBox4.Location = New System.Drawing.Point(53, 17)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(520, 131)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Delays and Completion Comments"
        '
        'commentsbox
        '
        Me.commentsbox.Location = New System.Drawing.Point(6, 18)
        Me.commentsbox.Multiline = True
        Me.commentsbox.Name = "commentsbox"
        Me.commentsbox.Size = New System.Drawing.Size(505, 107)
        Me.commentsbox.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Endtime)
        Me.GroupBox5.Controls.Add(Me.Starttimebox)
        Me.GroupBox5.Controls.Add(Me.responsibleManager)
        Me.GroupBox5.Controls.Add(Me.assignedtobox)
        Me.GroupBox5.Controls.Add(Me.enddatebox)
        Me.GroupBox5.Controls.Add(Me.Startdatbox)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Location = New System.Drawing.Point(53, 175)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1012, 146)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Scheduling"
        '
        'Endtime
        '
        Me.Endtime.FormattingEnabled = True
        Me.Endtime.Items.AddRange(New Object() {"12:00 AM", "1:00 AM", "2:00 AM", "3:00 AM", "4:00 AM", "5:00 AM", "6:00 AM", "7:00 AM", "8:00 AM", "9:00 AM", "10:00 AM", "11:00 AM", "12:00 PM", "1:00 PM", "2:00 PM", "3:00 PM", "4:00 PM", "5:00 PM", "6:00 PM", "7:00 PM", "8:00 PM", "9:00 PM", "10:00 PM", "11:00 PM"})
        Me.Endtime.Location = New System.Drawing.Point(440, 109)
        Me.Endtime.Name = "Endtime"
        Me.Endtime.Size = New System.Drawing.Size(130, 21)
        Me.Endtime.TabIndex = 13
        '
        'Starttimebox
        '
        Me.Starttimebox.FormattingEnabled = True
        Me.Starttimebox.Items.AddRange(New Object() {"1:00 AM", "2:00 AM", "3:00 AM", "4:00 AM", "5:00 AM", "6:00 AM", "7:00 AM", "8:00 AM", "9:00 AM", "10:00 AM", "11:00 AM", "12:00 PM", "1:00 PM", "2:00 PM", "3:00 PM", "4:00 PM", "5:00 PM", "6:00 PM", "7:00 PM", "8:00 PM", "9:00 PM", "10:00 PM", "11:00 PM"})
        Me.Starttimebox.Location = New System.Drawing.Point(111, 109)
        Me.Starttimebox.Name = "Starttimebox"
        Me.Starttimebox.Size = New System.Drawing.Size(126, 21)
        Me.Starttimebox.TabIndex = 12
        Me.Starttimebox.Text = "12:00 AM"
        '
        'responsibleManager
        '
        Me.responsibleManager.DataSource = Me.BindingSource1
        Me.responsibleManager.DisplayMember = "name"
        Me.responsibleManager.FormattingEnabled = True
        Me.responsibleManager.Location = New System.Drawing.Point(756, 109)
        Me.responsibleManager.Name = "responsibleManager"
        Me.responsibleManager.Size = New System.Drawing.Size(229, 21)
        Me.responsibleManager.TabIndex = 11
        Me.responsibleManager.ValueMember = "name"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "contact"
        Me.BindingSource1.DataSource = Me.MsHRDataSet1
        '
        'MsHRDataSet1
        '
        Me.MsHRDataSet1.DataSetName = "msHRDataSet"
        Me.MsHRDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'assignedtobox
        '
        Me.assignedtobox.DataSource = Me.BindingSource1
        Me.assignedtobox.DisplayMember = "name"
        Me.assignedtobox.FormattingEnabled = True
        Me.assignedtobox.Location = New System.Drawing.Point(756, 50)
        Me.assignedtobox.Name = "assignedtobox"
        Me.assignedtobox.Size = New System.Drawing.Size(229, 21)
        Me.assignedtobox.TabIndex = 8
        Me.assignedtobox.ValueMember = "name"
        '
        'enddatebox
        '
        Me.enddatebox.Location = New System.Drawing.Point(440, 52)
        Me.enddatebox.Name = "enddatebox"
        Me.enddatebox.Size = New System.Drawing.Size(127, 20)
        Me.enddatebox.TabIndex = 7
        '
        'Startdatbox
        '
        Me.Startdatbox.Location = New System.Drawing.Point(110, 42)
        Me.Startdatbox.Name = "Startdatbox"
        Me.Startdatbox.Size = New System.Drawing.Size(127, 20)
        Me.Startdatbox.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(753, 84)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Responsible Manager"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(437, 84)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 13)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "End Time"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(108, 84)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Start Time"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(753, 26)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Asssigned To"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(437, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Schedule End"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(108, 26)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(77, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Schedule Start"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.statusbox)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Location = New System.Drawing.Point(595, 17)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(443, 131)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Status"
        '
        'statusbox
        '
        Me.statusbox.FormattingEnabled = True
        Me.statusbox.Items.AddRange(New Object() {"On Hold", "Completed", "Cancelled", "Work Order Request"})
        Me.statusbox.Location = New System.Drawing.Point(22, 61)
        Me.statusbox.Name = "statusbox"
        Me.statusbox.Size = New System.Drawing.Size(218, 21)
        Me.statusbox.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(19, 42)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(74, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Current Status"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CompletedBY)
        Me.GroupBox7.Controls.Add(Me.completedDate)
        Me.GroupBox7.Controls.Add(Me.MeterValuebox)
        Me.GroupBox7.Controls.Add(Me.TimeMINS)
        Me.GroupBox7.Controls.Add(Me.TimeHRS)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Location = New System.Drawing.Point(53, 353)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1223, 133)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Completion Information"
        '
        'CompletedBY
        '
        Me.CompletedBY.DataSource = Me.BindingSource1
        Me.CompletedBY.DisplayMember = "name"
        Me.CompletedBY.FormattingEnabled = True
        Me.CompletedBY.Location = New System.Drawing.Point(743, 23)
        Me.CompletedBY.Name = "CompletedBY"
        Me.CompletedBY.Size = New System.Drawing.Size(244, 21)
        Me.CompletedBY.TabIndex = 12
        Me.CompletedBY.ValueMember = "name"
        '
        'completedDate
        '
        Me.completedDate.Location = New System.Drawing.Point(111, 31)
        Me.completedDate.Name = "completedDate"
        Me.completedDate.Size = New System.Drawing.Size(210, 20)
        Me.completedDate.TabIndex = 12
        Me.completedDate.Value = New Date(2010, 3, 15, 0, 0, 0, 0)
        '
        'MeterValuebox
        '
        Me.MeterValuebox.Location = New System.Drawing.Point(860, 94)
        Me.MeterValuebox.Name = "MeterValuebox"
        Me.MeterValuebox.Size = New System.Drawing.Size(125, 20)
        Me.MeterValuebox.TabIndex = 8
        '
        'TimeMINS
        '
        Me.TimeMINS.Location = New System.Drawing.Point(516, 94)
        Me.TimeMINS.Name = "TimeMINS"
        Me.TimeMINS.Size = New System.Drawing.Size(100, 20)
        Me.TimeMINS.TabIndex = 7
        '
        'TimeHRS
        '
        Me.TimeHRS.Location = New System.Drawing.Point(368, 94)
        Me.TimeHRS.Name = "TimeHRS"
        Me.TimeHRS.Size = New System.Drawing.Size(100, 20)
        Me.TimeHRS.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(780, 97)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Meter Value"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(319, 101)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Mins"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(661, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Completed By"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(476, 97)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Hrs"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(370, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Time Down"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(22, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Date Completed"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WORKORDERANDREQUESTSToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1284, 39)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WORKORDERANDREQUESTSToolStripMenuItem
        '
        Me.WORKORDERANDREQUESTSToolStripMenuItem.Font = New System.Drawing.Font("Arial Black", 16.25!)
        Me.WORKORDERANDREQUESTSToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.WORKORDERANDREQUESTSToolStripMenuItem.Name = "WORKORDERANDREQUESTSToolStripMenuItem"
        Me.WORKORDERANDREQUESTSToolStripMenuItem.Size = New System.Drawing.Size(408, 35)
        Me.WORKORDERANDREQUESTSToolStripMenuItem.Text = "WORK ORDERS AND REQUESTS"
        '
        'WorkRequestTBTableAdapter
        '
        Me.WorkRequestTBTableAdapter.ClearBeforeFill = True
        '
        'ContactTableAdapter
        '
        Me.ContactTableAdapter.ClearBeforeFill = True
        '
        'MsWRdbDataSet1
        '
        Me.MsWRdbDataSet1.DataSetName = "msWRdbDataSet"
        Me.MsWRdbDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WorkRequestTBTableAdapter1
        '
        Me.WorkRequestTBTableAdapter1.ClearBeforeFill = True
        '
        'workReqBindingSource1
        '
        Me.workReqBindingSource1.DataMember = "WorkRequestTB"
        Me.workReqBindingSource1.DataSource = Me.MsWRdbDataSet1
        '
        'ContactTableAdapter1
        '
        Me.ContactTableAdapter1.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(12, 191)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 30)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Delete selected"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(12, 243)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(113, 30)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Apply Changes"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'WorkRequest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 618)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "WorkRequest"
        Me.Text = "Work Request"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.CloudGroup1.ResumeLayout(False)
        Me.CloudGroup1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkRequestTBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsWRdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsHRDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.MsWRdbDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.workReqBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MsWRdbDataSet As MaintainanceScheduler.msWRdbDataSet
    Friend WithEvents WorkRequestTBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WorkRequestTBTableAdapter As MaintainanceScheduler.msWRdbDataSetTableAdapters.WorkRequestTBTableAdapter
    Friend WithEvents RefidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EstimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RequestbyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RequestdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClassificationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SafetyinstructionsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EquipmentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorktypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorktodoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchedulestartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchedulendDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AssignedtoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndtimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StarttimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResponsiblemanagerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents equipmentbox As System.Windows.Forms.ComboBox
    Friend WithEvents safetyinstructionbox As System.Windows.Forms.ComboBox
    Friend WithEvents classificationbox As System.Windows.Forms.ComboBox
    Friend WithEvents requestby As System.Windows.Forms.ComboBox
    Friend WithEvents ContactBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MsHRDataSet As MaintainanceScheduler.msHRDataSet
    Friend WithEvents requestdatebox As System.Windows.Forms.DateTimePicker
    Friend WithEvents descriptionbox As System.Windows.Forms.TextBox
    Friend WithEvents downtimebox As System.Windows.Forms.TextBox
    Friend WithEvents refidbox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents detailsbox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents worktype4 As System.Windows.Forms.RadioButton
    Friend WithEvents worktype3 As System.Windows.Forms.RadioButton
    Friend WithEvents worktype2 As System.Windows.Forms.RadioButton
    Friend WithEvents worktype1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ContactTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents commentsbox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Endtime As System.Windows.Forms.ComboBox
    Friend WithEvents Starttimebox As System.Windows.Forms.ComboBox
    Friend WithEvents responsibleManager As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MsHRDataSet1 As MaintainanceScheduler.msHRDataSet
    Friend WithEvents assignedtobox As System.Windows.Forms.ComboBox
    Friend WithEvents enddatebox As System.Windows.Forms.DateTimePicker
    Friend WithEvents Startdatbox As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents statusbox As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CompletedBY As System.Windows.Forms.ComboBox
    Friend WithEvents completedDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents MeterValuebox As System.Windows.Forms.TextBox
    Friend WithEvents TimeMINS As System.Windows.Forms.TextBox
    Friend WithEvents TimeHRS As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents MsWRdbDataSet1 As MaintainanceScheduler.msWRdbDataSet
    Friend WithEvents WorkRequestTBTableAdapter1 As MaintainanceScheduler.msWRdbDataSetTableAdapters.WorkRequestTBTableAdapter
    Friend WithEvents workReqBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ContactTableAdapter1 As MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
    Friend WithEvents WORKORDERANDREQUESTSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloudGroup1 As CloudToolkitN6.CloudGroup
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
