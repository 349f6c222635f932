<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Home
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ScheduleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsDataDataSet = New MaintainanceScheduler.msDataDataSet()
        Me.ScheduleTableAdapter = New MaintainanceScheduler.msDataDataSetTableAdapters.scheduleTableAdapter()
        Me.WorkRequestButton = New System.Windows.Forms.Button()
        Me.MaintainanceButton = New System.Windows.Forms.Button()
        Me.PartsandInventoryButton = New System.Windows.Forms.Button()
        Me.ContactButton = New System.Windows.Forms.Button()
        Me.EquipmentButton = New System.Windows.Forms.Button()
        Me.PhoneBookButton = New System.Windows.Forms.Button()
        Me.WorkpermitButton = New System.Windows.Forms.Button()
        Me.HotPermitViewerButton = New System.Windows.Forms.Button()
        Me.AccidentReportButton = New System.Windows.Forms.Button()
        Me.NotesButton = New System.Windows.Forms.Button()
        Me.DbconfigButton = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(150, 450)
        Me.FlowLayoutPanel1.Controls.Add(Me.WorkRequestButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.MaintainanceButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.PartsandInventoryButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.ContactButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.EquipmentButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.PhoneBookButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.WorkpermitButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.HotPermitViewerButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.AccidentReportButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.NotesButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.DbconfigButton)
        '
        'WorkRequestButton
        '
        Me.WorkRequestButton.Name = "WorkRequestButton"
        Me.WorkRequestButton.Size = New System.Drawing.Size(140, 30)
        Me.WorkRequestButton.Text = "Work Requests"
        '
        'MaintainanceButton
        '
        Me.MaintainanceButton.Name = "MaintainanceButton"
        Me.MaintainanceButton.Size = New System.Drawing.Size(140, 30)
        Me.MaintainanceButton.Text = "Maintenance"
        '
        'PartsandInventoryButton
        '
        Me.PartsandInventoryButton.Name = "PartsandInventoryButton"
        Me.PartsandInventoryButton.Size = New System.Drawing.Size(140, 30)
        Me.PartsandInventoryButton.Text = "Parts && Inventory"
        '
        'ContactButton
        '
        Me.ContactButton.Name = "ContactButton"
        Me.ContactButton.Size = New System.Drawing.Size(140, 30)
        Me.ContactButton.Text = "Staff"
        '
        'EquipmentButton
        '
        Me.EquipmentButton.Name = "EquipmentButton"
        Me.EquipmentButton.Size = New System.Drawing.Size(140, 30)
        Me.EquipmentButton.Text = "Equipment"
        '
        'PhoneBookButton
        '
        Me.PhoneBookButton.Name = "PhoneBookButton"
        Me.PhoneBookButton.Size = New System.Drawing.Size(140, 30)
        Me.PhoneBookButton.Text = "Phone Book"
        '
        'WorkpermitButton
        '
        Me.WorkpermitButton.Name = "WorkpermitButton"
        Me.WorkpermitButton.Size = New System.Drawing.Size(140, 30)
        Me.WorkpermitButton.Text = "Work Permits"
        '
        'HotPermitViewerButton
        '
        Me.HotPermitViewerButton.Name = "HotPermitViewerButton"
        Me.HotPermitViewerButton.Size = New System.Drawing.Size(140, 30)
        Me.HotPermitViewerButton.Text = "Permit Report"
        '
        'AccidentReportButton
        '
        Me.AccidentReportButton.Name = "AccidentReportButton"
        Me.AccidentReportButton.Size = New System.Drawing.Size(140, 30)
        Me.AccidentReportButton.Text = "Accident Report"
        '
        'NotesButton
        '
        Me.NotesButton.Name = "NotesButton"
        Me.NotesButton.Size = New System.Drawing.Size(140, 30)
        Me.NotesButton.Text = "Notes"
        '
        'DbconfigButton
        '
        Me.DbconfigButton.Name = "DbconfigButton"
        Me.DbconfigButton.Size = New System.Drawing.Size(140, 30)
        Me.DbconfigButton.Text = "Database"
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(650, 24)
        Me.Label1.Text = "Today's uncompleted tasks"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.DataSource = Me.ScheduleBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        '
        'ScheduleBindingSource
        '
        Me.ScheduleBindingSource.DataMember = "schedule"
        Me.ScheduleBindingSource.DataSource = Me.MsDataDataSet
        '
        'MsDataDataSet
        '
        Me.MsDataDataSet.DataSetName = "msDataDataSet"
        Me.MsDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ScheduleTableAdapter
        '
        Me.ScheduleTableAdapter.ClearBeforeFill = True
        '
        'Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Home"
        Me.Text = "Maintenance Scheduler"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ScheduleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MsDataDataSet As MaintainanceScheduler.msDataDataSet
    Friend WithEvents ScheduleTableAdapter As MaintainanceScheduler.msDataDataSetTableAdapters.scheduleTableAdapter
    Friend WithEvents WorkRequestButton As System.Windows.Forms.Button
    Friend WithEvents MaintainanceButton As System.Windows.Forms.Button
    Friend WithEvents PartsandInventoryButton As System.Windows.Forms.Button
    Friend WithEvents ContactButton As System.Windows.Forms.Button
    Friend WithEvents EquipmentButton As System.Windows.Forms.Button
    Friend WithEvents PhoneBookButton As System.Windows.Forms.Button
    Friend WithEvents WorkpermitButton As System.Windows.Forms.Button
    Friend WithEvents HotPermitViewerButton As System.Windows.Forms.Button
    Friend WithEvents AccidentReportButton As System.Windows.Forms.Button
    Friend WithEvents NotesButton As System.Windows.Forms.Button
    Friend WithEvents DbconfigButton As System.Windows.Forms.Button
End Class
