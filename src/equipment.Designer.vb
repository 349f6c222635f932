<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class equipment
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.EquipmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EquipmentDBDataSet = New MaintainanceScheduler.equipmentDBDataSet()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.NotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.refidbox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.descriptionbox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.manufacturerbox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.modelbox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.serialbox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.assignedtobox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.locationbox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.safetybox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.buildingbox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.roombox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.accountbox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.classificationbox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.vendorbox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.meterreadingbox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.metertypebox = New System.Windows.Forms.TextBox()
        Me.EquipmentsTableAdapter = New MaintainanceScheduler.equipmentDBDataSetTableAdapters.equipmentsTableAdapter()
        Me.NotesTableAdapter = New MaintainanceScheduler.equipmentDBDataSetTableAdapters.notesTableAdapter()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.metertypebox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label15)
        Me.SplitContainer1.Panel2.Controls.Add(Me.meterreadingbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label14)
        Me.SplitContainer1.Panel2.Controls.Add(Me.vendorbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label13)
        Me.SplitContainer1.Panel2.Controls.Add(Me.classificationbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.accountbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label11)
        Me.SplitContainer1.Panel2.Controls.Add(Me.roombox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.buildingbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.safetybox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.locationbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.assignedtobox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.serialbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.modelbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.manufacturerbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.descriptionbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.refidbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(984, 561)
        Me.SplitContainer1.SplitterDistance = 180
        Me.SplitContainer1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Add Equipment"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(12, 60)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 30)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Apply Changes"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(12, 100)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(150, 30)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Delete Selection"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(12, 140)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(150, 30)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Equipment Log Entry"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.DataSource = Me.EquipmentsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(770, 180)
        Me.DataGridView1.TabIndex = 0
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
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.DataSource = Me.NotesBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(12, 350)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(770, 180)
        Me.DataGridView2.TabIndex = 31
        '
        'NotesBindingSource
        '
        Me.NotesBindingSource.DataMember = "notes"
        Me.NotesBindingSource.DataSource = Me.EquipmentDBDataSet
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 208)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Equipment ID"
        '
        'refidbox
        '
        Me.refidbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "refid", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.refidbox.Location = New System.Drawing.Point(112, 205)
        Me.refidbox.Name = "refidbox"
        Me.refidbox.Size = New System.Drawing.Size(150, 20)
        Me.refidbox.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 236)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Description"
        '
        'descriptionbox
        '
        Me.descriptionbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "description", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.descriptionbox.Location = New System.Drawing.Point(112, 233)
        Me.descriptionbox.Name = "descriptionbox"
        Me.descriptionbox.Size = New System.Drawing.Size(150, 20)
        Me.descriptionbox.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 264)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Manufacturer"
        '
        'manufacturerbox
        '
        Me.manufacturerbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "manufacturer", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.manufacturerbox.Location = New System.Drawing.Point(112, 261)
        Me.manufacturerbox.Name = "manufacturerbox"
        Me.manufacturerbox.Size = New System.Drawing.Size(150, 20)
        Me.manufacturerbox.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 292)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Model"
        '
        'modelbox
        '
        Me.modelbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "model", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.modelbox.Location = New System.Drawing.Point(112, 289)
        Me.modelbox.Name = "modelbox"
        Me.modelbox.Size = New System.Drawing.Size(150, 20)
        Me.modelbox.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 320)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Serial Number"
        '
        'serialbox
        '
        Me.serialbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "serial", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.serialbox.Location = New System.Drawing.Point(112, 317)
        Me.serialbox.Name = "serialbox"
        Me.serialbox.Size = New System.Drawing.Size(150, 20)
        Me.serialbox.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(272, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Assigned To"
        '
        'assignedtobox
        '
        Me.assignedtobox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "assignedto", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.assignedtobox.Location = New System.Drawing.Point(372, 205)
        Me.assignedtobox.Name = "assignedtobox"
        Me.assignedtobox.Size = New System.Drawing.Size(150, 20)
        Me.assignedtobox.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(272, 236)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Location"
        '
        'locationbox
        '
        Me.locationbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "location", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.locationbox.Location = New System.Drawing.Point(372, 233)
        Me.locationbox.Name = "locationbox"
        Me.locationbox.Size = New System.Drawing.Size(150, 20)
        Me.locationbox.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(272, 264)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Safety Instruction"
        '
        'safetybox
        '
        Me.safetybox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "safetyinstuction", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.safetybox.Location = New System.Drawing.Point(372, 261)
        Me.safetybox.Name = "safetybox"
        Me.safetybox.Size = New System.Drawing.Size(150, 20)
        Me.safetybox.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(272, 292)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Building"
        '
        'buildingbox
        '
        Me.buildingbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "building", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.buildingbox.Location = New System.Drawing.Point(372, 289)
        Me.buildingbox.Name = "buildingbox"
        Me.buildingbox.Size = New System.Drawing.Size(150, 20)
        Me.buildingbox.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(272, 320)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Room"
        '
        'roombox
        '
        Me.roombox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "room", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.roombox.Location = New System.Drawing.Point(372, 317)
        Me.roombox.Name = "roombox"
        Me.roombox.Size = New System.Drawing.Size(150, 20)
        Me.roombox.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(532, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Account"
        '
        'accountbox
        '
        Me.accountbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "account", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.accountbox.Location = New System.Drawing.Point(632, 205)
        Me.accountbox.Name = "accountbox"
        Me.accountbox.Size = New System.Drawing.Size(150, 20)
        Me.accountbox.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(532, 236)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Classification"
        '
        'classificationbox
        '
        Me.classificationbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "classification", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.classificationbox.Location = New System.Drawing.Point(632, 233)
        Me.classificationbox.Name = "classificationbox"
        Me.classificationbox.Size = New System.Drawing.Size(150, 20)
        Me.classificationbox.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(532, 264)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Vendor"
        '
        'vendorbox
        '
        Me.vendorbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "vendor", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.vendorbox.Location = New System.Drawing.Point(632, 261)
        Me.vendorbox.Name = "vendorbox"
        Me.vendorbox.Size = New System.Drawing.Size(150, 20)
        Me.vendorbox.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(532, 292)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Meter Reading"
        '
        'meterreadingbox
        '
        Me.meterreadingbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "meterreading", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.meterreadingbox.Location = New System.Drawing.Point(632, 289)
        Me.meterreadingbox.Name = "meterreadingbox"
        Me.meterreadingbox.Size = New System.Drawing.Size(150, 20)
        Me.meterreadingbox.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(532, 320)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Meter Type"
        '
        'metertypebox
        '
        Me.metertypebox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipmentsBindingSource, "metertype", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.metertypebox.Location = New System.Drawing.Point(632, 317)
        Me.metertypebox.Name = "metertypebox"
        Me.metertypebox.Size = New System.Drawing.Size(150, 20)
        Me.metertypebox.TabIndex = 30
        '
        'EquipmentsTableAdapter
        '
        Me.EquipmentsTableAdapter.ClearBeforeFill = True
        '
        'NotesTableAdapter
        '
        Me.NotesTableAdapter.ClearBeforeFill = True
        '
        'equipment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "equipment"
        Me.Text = "Equipment"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents refidbox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents descriptionbox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents manufacturerbox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents modelbox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents serialbox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents assignedtobox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents locationbox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents safetybox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents buildingbox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents roombox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents accountbox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents classificationbox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents vendorbox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents meterreadingbox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents metertypebox As System.Windows.Forms.TextBox
    Friend WithEvents EquipmentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NotesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EquipmentDBDataSet As MaintainanceScheduler.equipmentDBDataSet
    Friend WithEvents EquipmentsTableAdapter As MaintainanceScheduler.equipmentDBDataSetTableAdapters.equipmentsTableAdapter
    Friend WithEvents NotesTableAdapter As MaintainanceScheduler.equipmentDBDataSetTableAdapters.notesTableAdapter
End Class
