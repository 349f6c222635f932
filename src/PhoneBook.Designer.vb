<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PhoneBook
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CloudGroup1 = New CloudToolkitN6.CloudGroup()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PhoneBookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsPBdbDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsPBdbDataSet = New msPBdbDataSet()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.zipbox = New System.Windows.Forms.ComboBox()
        Me.statebox = New System.Windows.Forms.ComboBox()
        Me.citybox = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.websitebox = New System.Windows.Forms.TextBox()
        Me.emailbox = New System.Windows.Forms.TextBox()
        Me.faxbox = New System.Windows.Forms.TextBox()
        Me.phonenobox = New System.Windows.Forms.TextBox()
        Me.titlebox = New System.Windows.Forms.ComboBox()
        Me.companybox = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.altaddbox = New System.Windows.Forms.TextBox()
        Me.altemailbox = New System.Windows.Forms.TextBox()
        Me.altphonebox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.addressbox = New System.Windows.Forms.TextBox()
        Me.lastnamebox = New System.Windows.Forms.TextBox()
        Me.firstnamebox = New System.Windows.Forms.TextBox()
        Me.acctbox = New System.Windows.Forms.TextBox()
        Me.contactidbox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PhoneBookTableAdapter = New MaintainanceScheduler.msPBdbDataSetTableAdapters.PhoneBookTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RefidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhonenoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WebsiteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AltphoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AltemailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AltaddDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.CloudGroup1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhoneBookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsPBdbDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsPBdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Blue
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CloudGroup1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1106, 620)
        Me.SplitContainer1.SplitterDistance = 203
        Me.SplitContainer1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(49, 586)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 31)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'CloudGroup1
        '
        Me.CloudGroup1.AnimationEnabled = True
        Me.CloudGroup1.AnimationSpeed = 4
        Me.CloudGroup1.BackColor = System.Drawing.Color.Transparent
        Me.CloudGroup1.BorderColor = System.Drawing.Color.DarkGray
        Me.CloudGroup1.BorderWidth = 1.0!
        Me.CloudGroup1.Controls.Add(Me.LinkLabel1)
        Me.CloudGroup1.FillColor1 = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.CloudGroup1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CloudGroup1.FillColor2_1 = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.CloudGroup1.FillColor2_2 = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.CloudGroup1.FontColorMouseOn = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudGroup1.FontColorNormal = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.CloudGroup1.ForeColor = System.Drawing.SystemColors.Control
        Me.CloudGroup1.HeaderText = "PhoneBook"
        Me.CloudGroup1.Icon = Nothing
        Me.CloudGroup1.IconAlign = CloudToolkitN6.CloudHeader.IconAlignement.Left
        Me.CloudGroup1.IconPadding = 5
        Me.CloudGroup1.ImageHeader = False
        Me.CloudGroup1.IsOpen = True
        Me.CloudGroup1.Location = New System.Drawing.Point(12, 25)
        Me.CloudGroup1.MaximumHeight = 191
        Me.CloudGroup1.Name = "CloudGroup1"
        Me.CloudGroup1.PanelColor = System.Drawing.SystemColors.Control
        Me.CloudGroup1.Size = New System.Drawing.Size(156, 119)
        Me.CloudGroup1.TabIndex = 2
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 38)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(91, 13)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Add New Contact"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(899, 620)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(891, 594)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Lookup View"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label15)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer3.Size = New System.Drawing.Size(885, 588)
        Me.SplitContainer3.SplitterDistance = 73
        Me.SplitContainer3.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(54, 27)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(185, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Sort By"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RefidDataGridViewTextBoxColumn, Me.AccountnoDataGridViewTextBoxColumn, Me.CompanyDataGridViewTextBoxColumn, Me.FirstnameDataGridViewTextBoxColumn, Me.LastnameDataGridViewTextBoxColumn, Me.TitleDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.StateDataGridViewTextBoxColumn, Me.ZipDataGridViewTextBoxColumn, Me.PhonenoDataGridViewTextBoxColumn, Me.FaxnoDataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn, Me.WebsiteDataGridViewTextBoxColumn, Me.AltphoneDataGridViewTextBoxColumn, Me.AltemailDataGridViewTextBoxColumn, Me.AltaddDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PhoneBookBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(885, 511)
        Me.DataGridView1.TabIndex = 0
        '
        'PhoneBookBindingSource
        '
        Me.PhoneBookBindingSource.DataMember = "PhoneBook"
        Me.PhoneBookBindingSource.DataSource = Me.MsPBdbDataSet
        '
        'MsPBdbDataSetBindingSource
        '
        Me.MsPBdbDataSetBindingSource.DataSource = Me.MsPBdbDataSet
        Me.MsPBdbDataSetBindingSource.Position = 0
        '
        'MsPBdbDataSet
        '
        Me.MsPBdbDataSet.DataSetName = "msPBdbDataSet"
        Me.MsPBdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.zipbox)
        Me.TabPage2.Controls.Add(Me.statebox)
        Me.TabPage2.Controls.Add(Me.citybox)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.websitebox)
        Me.TabPage2.Controls.Add(Me.emailbox)
        Me.TabPage2.Controls.Add(Me.faxbox)
        Me.TabPage2.Controls.Add(Me.phonenobox)
        Me.TabPage2.Controls.Add(Me.titlebox)
        Me.TabPage2.Controls.Add(Me.companybox)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.addressbox)
        Me.TabPage2.Controls.Add(Me.lastnamebox)
        Me.TabPage2.Controls.Add(Me.firstnamebox)
        Me.TabPage2.Controls.Add(Me.acctbox)
        Me.TabPage2.Controls.Add(Me.contactidbox)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(891, 594)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Detailed View"
        '
        'zipbox
        '
        Me.zipbox.FormattingEnabled = True
        Me.zipbox.Location = New System.Drawing.Point(101, 526)
        Me.zipbox.Name = "zipbox"
        Me.zipbox.Size = New System.Drawing.Size(208, 21)
        Me.zipbox.TabIndex = 70
        '
        'statebox
        '
        Me.statebox.FormattingEnabled = True
        Me.statebox.Location = New System.Drawing.Point(101, 482)
        Me.statebox.Name = "statebox"
        Me.statebox.Size = New System.Drawing.Size(208, 21)
        Me.statebox.TabIndex = 69
        '
        'citybox
        '
        Me.citybox.FormattingEnabled = True
        Me.citybox.Location = New System.Drawing.Point(101, 443)
        Me.citybox.Name = "citybox"
        Me.citybox.Size = New System.Drawing.Size(208, 21)
        Me.citybox.TabIndex = 68
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 529)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 13)
        Me.Label10.TabIndex = 67
        Me.Label10.Text = "Zip"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 485)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "State"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 446)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 13)
        Me.Label18.TabIndex = 65
        Me.Label18.Text = "City"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.ForeColor = System.Drawing.Color.BlueViolet
        Me.Button1.Location = New System.Drawing.Point(8, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 25)
        Me.Button1.TabIndex = 64
        Me.Button1.Text = "Apply Changes"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'websitebox
        '
        Me.websitebox.Location = New System.Drawing.Point(604, 173)
        Me.websitebox.Name = "websitebox"
        Me.websitebox.Size = New System.Drawing.Size(208, 20)
        Me.websitebox.TabIndex = 63
        '
        'emailbox
        '
        Me.emailbox.Location = New System.Drawing.Point(604, 126)
        Me.emailbox.Name = "emailbox"
        Me.emailbox.Size = New System.Drawing.Size(208, 20)
        Me.emailbox.TabIndex = 62
        '
        'faxbox
        '
        Me.faxbox.Location = New System.Drawing.Point(604, 85)
        Me.faxbox.Name = "faxbox"
        Me.faxbox.Size = New System.Drawing.Size(208, 20)
        Me.faxbox.TabIndex = 61
        '
        'phonenobox
        '
        Me.phonenobox.Location = New System.Drawing.Point(604, 44)
        Me.phonenobox.Name = "phonenobox"
        Me.phonenobox.Size = New System.Drawing.Size(208, 20)
        Me.phonenobox.TabIndex = 60
        '
        'titlebox
        '
        Me.titlebox.DataSource = Me.PhoneBookBindingSource
        Me.titlebox.DisplayMember = "title"
        Me.titlebox.FormattingEnabled = True
        Me.titlebox.Location = New System.Drawing.Point(101, 274)
        Me.titlebox.Name = "titlebox"
        Me.titlebox.Size = New System.Drawing.Size(208, 21)
        Me.titlebox.TabIndex = 59
        Me.titlebox.ValueMember = "title"
        '
        'companybox
        '
        Me.companybox.DataSource = Me.PhoneBookBindingSource
        Me.companybox.DisplayMember = "company"
        Me.companybox.FormattingEnabled = True
        Me.companybox.Location = New System.Drawing.Point(101, 127)
        Me.companybox.Name = "companybox"
        Me.companybox.Size = New System.Drawing.Size(208, 21)
        Me.companybox.TabIndex = 58
        Me.companybox.ValueMember = "company"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.altaddbox)
        Me.GroupBox2.Controls.Add(Me.altemailbox)
        Me.GroupBox2.Controls.Add(Me.altphonebox)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(519, 273)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(284, 274)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Alternate Details"
        '
        'altaddbox
        '
        Me.altaddbox.Location = New System.Drawing.Point(69, 185)
        Me.altaddbox.Multiline = True
        Me.altaddbox.Name = "altaddbox"
        Me.altaddbox.Size = New System.Drawing.Size(208, 83)
        Me.altaddbox.TabIndex = 28
        '
        'altemailbox
        '
        Me.altemailbox.Location = New System.Drawing.Point(69, 122)
        Me.altemailbox.Name = "altemailbox"
        Me.altemailbox.Size = New System.Drawing.Size(208, 20)
        Me.altemailbox.TabIndex = 27
        '
        'altphonebox
        '
        Me.altphonebox.Location = New System.Drawing.Point(85, 52)
        Me.altphonebox.Name = "altphonebox"
        Me.altphonebox.Size = New System.Drawing.Size(208, 20)
        Me.altphonebox.TabIndex = 26
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 187)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 26)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Alternative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 116)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 26)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Alternative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E-Mail"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 39)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Alternative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Phone" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number"
        '
        'addressbox
        '
        Me.addressbox.Location = New System.Drawing.Point(101, 318)
        Me.addressbox.Multiline = True
        Me.addressbox.Name = "addressbox"
        Me.addressbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.addressbox.Size = New System.Drawing.Size(208, 88)
        Me.addressbox.TabIndex = 56
        '
        'lastnamebox
        '
        Me.lastnamebox.Location = New System.Drawing.Point(101, 222)
        Me.lastnamebox.Name = "lastnamebox"
        Me.lastnamebox.Size = New System.Drawing.Size(208, 20)
        Me.lastnamebox.TabIndex = 55
        '
        'firstnamebox
        '
        Me.firstnamebox.Location = New System.Drawing.Point(101, 174)
        Me.firstnamebox.Name = "firstnamebox"
        Me.firstnamebox.Size = New System.Drawing.Size(208, 20)
        Me.firstnamebox.TabIndex = 54
        '
        'acctbox
        '
        Me.acctbox.Location = New System.Drawing.Point(101, 86)
        Me.acctbox.Name = "acctbox"
        Me.acctbox.Size = New System.Drawing.Size(208, 20)
        Me.acctbox.TabIndex = 53
        '
        'contactidbox
        '
        Me.contactidbox.Location = New System.Drawing.Point(101, 45)
        Me.contactidbox.Name = "contactidbox"
        Me.contactidbox.Size = New System.Drawing.Size(208, 20)
        Me.contactidbox.TabIndex = 52
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(516, 176)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 13)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "Web Site"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(516, 129)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 13)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "E-Mail"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(516, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "Fax Number"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(516, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 13)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "Phone Number"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 318)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Address"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 277)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "*Title"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 225)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Last Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 177)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "First Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "* Company"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Account Number"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "* Contact ID"
        '
        'PhoneBookTableAdapter
        '
        Me.PhoneBookTableAdapter.ClearBeforeFill = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 152)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(153, 31)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Delete Selection"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'RefidDataGridViewTextBoxColumn
        '
        Me.RefidDataGridViewTextBoxColumn.DataPropertyName = "refid"
        Me.RefidDataGridViewTextBoxColumn.HeaderText = "Reference ID"
        Me.RefidDataGridViewTextBoxColumn.Name = "RefidDataGridViewTextBoxColumn"
        '
        'AccountnoDataGridViewTextBoxColumn
        '
        Me.AccountnoDataGridViewTextBoxColumn.DataPropertyName = "accountno"
        Me.AccountnoDataGridViewTextBoxColumn.HeaderText = "Account"
        Me.AccountnoDataGridViewTextBoxColumn.Name = "AccountnoDataGridViewTextBoxColumn"
        '
        'CompanyDataGridViewTextBoxColumn
        '
        Me.CompanyDataGridViewTextBoxColumn.DataPropertyName = "company"
        Me.CompanyDataGridViewTextBoxColumn.HeaderText = "Company"
        Me.CompanyDataGridViewTextBoxColumn.Name = "CompanyDataGridViewTextBoxColumn"
        '
        'FirstnameDataGridViewTextBoxColumn
        '
        Me.FirstnameDataGridViewTextBoxColumn.DataPropertyName = "firstname"
        Me.FirstnameDataGridViewTextBoxColumn.HeaderText = "Firstname"
        Me.FirstnameDataGridViewTextBoxColumn.Name = "FirstnameDataGridViewTextBoxColumn"
        '
        'LastnameDataGridViewTextBoxColumn
        '
        Me.LastnameDataGridViewTextBoxColumn.DataPropertyName = "lastname"
        Me.LastnameDataGridViewTextBoxColumn.HeaderText = "Lastname"
        Me.LastnameDataGridViewTextBoxColumn.Name = "LastnameDataGridViewTextBoxColumn"
        '
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "city"
        Me.CityDataGridViewTextBoxColumn.HeaderText = "City"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        '
        'StateDataGridViewTextBoxColumn
        '
        Me.StateDataGridViewTextBoxColumn.DataPropertyName = "state"
        Me.StateDataGridViewTextBoxColumn.HeaderText = "State"
        Me.StateDataGridViewTextBoxColumn.Name = "StateDataGridViewTextBoxColumn"
        '
        'ZipDataGridViewTextBoxColumn
        '
        Me.ZipDataGridViewTextBoxColumn.DataPropertyName = "zip"
        Me.ZipDataGridViewTextBoxColumn.HeaderText = "Zip"
        Me.ZipDataGridViewTextBoxColumn.Name = "ZipDataGridViewTextBoxColumn"
        '
        'PhonenoDataGridViewTextBoxColumn
        '
        Me.PhonenoDataGridViewTextBoxColumn.DataPropertyName = "phoneno"
        Me.PhonenoDataGridViewTextBoxColumn.HeaderText = "Phone Number"
        Me.PhonenoDataGridViewTextBoxColumn.Name = "PhonenoDataGridViewTextBoxColumn"
        '
        'FaxnoDataGridViewTextBoxColumn
        '
        Me.FaxnoDataGridViewTextBoxColumn.DataPropertyName = "faxno"
        Me.FaxnoDataGridViewTextBoxColumn.HeaderText = "Fax Number"
        Me.FaxnoDataGridViewTextBoxColumn.Name = "FaxnoDataGridViewTextBoxColumn"
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "email"
        Me.EmailDataGridViewTextBoxColumn.HeaderText = "E-Mail"
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        '
        'WebsiteDataGridViewTextBoxColumn
        '
        Me.WebsiteDataGridViewTextBoxColumn.DataPropertyName = "website"
        Me.WebsiteDataGridViewTextBoxColumn.HeaderText = "Web Site"
        Me.WebsiteDataGridViewTextBoxColumn.Name = "WebsiteDataGridViewTextBoxColumn"
        '
        'AltphoneDataGridViewTextBoxColumn
        '
        Me.AltphoneDataGridViewTextBoxColumn.DataPropertyName = "altphone"
        Me.AltphoneDataGridViewTextBoxColumn.HeaderText = "Alternative Phone Number"
        Me.AltphoneDataGridViewTextBoxColumn.Name = "AltphoneDataGridViewTextBoxColumn"
        '
        'AltemailDataGridViewTextBoxColumn
        '
        Me.AltemailDataGridViewTextBoxColumn.DataPropertyName = "altemail"
        Me.AltemailDataGridViewTextBoxColumn.HeaderText = "Alternate E-Mail"
        Me.AltemailDataGridViewTextBoxColumn.Name = "AltemailDataGridViewTextBoxColumn"
        '
        'AltaddDataGridViewTextBoxColumn
        '
        Me.AltaddDataGridViewTextBoxColumn.DataPropertyName = "altadd"
        Me.AltaddDataGridViewTextBoxColumn.HeaderText = "Alternate Address"
        Me.AltaddDataGridViewTextBoxColumn.Name = "AltaddDataGridViewTextBoxColumn"
        '
        'PhoneBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1106, 620)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "PhoneBook"
        Me.Text = "PhoneBook"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.CloudGroup1.ResumeLayout(False)
        Me.CloudGroup1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhoneBookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsPBdbDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsPBdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents MsPBdbDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MsPBdbDataSet As MaintainanceScheduler.msPBdbDataSet
    Friend WithEvents PhoneBookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PhoneBookTableAdapter As MaintainanceScheduler.msPBdbDataSetTableAdapters.PhoneBookTableAdapter
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents AltnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents websitebox As System.Windows.Forms.TextBox
    Friend WithEvents emailbox As System.Windows.Forms.TextBox
    Friend WithEvents faxbox As System.Windows.Forms.TextBox
    Friend WithEvents phonenobox As System.Windows.Forms.TextBox
    Friend WithEvents titlebox As System.Windows.Forms.ComboBox
    Friend WithEvents companybox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents altaddbox As System.Windows.Forms.TextBox
    Friend WithEvents altemailbox As System.Windows.Forms.TextBox
    Friend WithEvents altphonebox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents addressbox As System.Windows.Forms.TextBox
    Friend WithEvents lastnamebox As System.Windows.Forms.TextBox
    Friend WithEvents firstnamebox As System.Windows.Forms.TextBox
    Friend WithEvents acctbox As System.Windows.Forms.TextBox
    Friend WithEvents contactidbox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents zipbox As System.Windows.Forms.ComboBox
    Friend WithEvents statebox As System.Windows.Forms.ComboBox
    Friend WithEvents citybox As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CloudGroup1 As CloudToolkitN6.CloudGroup
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents RefidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhonenoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WebsiteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AltphoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AltemailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AltaddDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
