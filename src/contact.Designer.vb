<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class contact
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
        Me.AddButton = New System.Windows.Forms.Button()
        Me.QualificationButton = New System.Windows.Forms.Button()
        Me.DocumentsButton = New System.Windows.Forms.Button()
        Me.HealthButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.TrainingReportButton = New System.Windows.Forms.Button()
        Me.HealthReportButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.searchbox = New System.Windows.Forms.TextBox()
        Me.FindButton = New System.Windows.Forms.Button()
        Me.ShowAllButton = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RefidColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PositionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SsnColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DobColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SexColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiredateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayrateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JobsecurityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaritalstatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmergencycontactColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmergencyrelColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmergencyphoneColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsHRDataSet = New MaintainanceScheduler.msHRDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.QualificationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter()
        Me.QualificationTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.qualificationTableAdapter()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QualificationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Blue
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(170, 600)
        Me.FlowLayoutPanel1.Controls.Add(Me.AddButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.QualificationButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.DocumentsButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.HealthButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.SaveButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.DeleteButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.TrainingReportButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.HealthReportButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.CloseButton)
        '
        'AddButton
        '
        Me.AddButton.BackColor = System.Drawing.SystemColors.Control
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(160, 31)
        Me.AddButton.Text = "Add New Staff"
        '
        'QualificationButton
        '
        Me.QualificationButton.BackColor = System.Drawing.SystemColors.Control
        Me.QualificationButton.Name = "QualificationButton"
        Me.QualificationButton.Size = New System.Drawing.Size(160, 31)
        Me.QualificationButton.Text = "Add Qualification"
        '
        'DocumentsButton
        '
        Me.DocumentsButton.BackColor = System.Drawing.SystemColors.Control
        Me.DocumentsButton.Name = "DocumentsButton"
        Me.DocumentsButton.Size = New System.Drawing.Size(160, 31)
        Me.DocumentsButton.Text = "Documents"
        '
        'HealthButton
        '
        Me.HealthButton.BackColor = System.Drawing.SystemColors.Control
        Me.HealthButton.Name = "HealthButton"
        Me.HealthButton.Size = New System.Drawing.Size(160, 31)
        Me.HealthButton.Text = "Health Record"
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.SystemColors.Control
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(160, 31)
        Me.SaveButton.Text = "Save Changes"
        '
        'DeleteButton
        '
        Me.DeleteButton.BackColor = System.Drawing.SystemColors.Control
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(160, 31)
        Me.DeleteButton.Text = "Delete Selection"
        '
        'TrainingReportButton
        '
        Me.TrainingReportButton.BackColor = System.Drawing.SystemColors.Control
        Me.TrainingReportButton.Name = "TrainingReportButton"
        Me.TrainingReportButton.Size = New System.Drawing.Size(160, 31)
        Me.TrainingReportButton.Text = "Training Report"
        '
        'HealthReportButton
        '
        Me.HealthReportButton.BackColor = System.Drawing.SystemColors.Control
        Me.HealthReportButton.Name = "HealthReportButton"
        Me.HealthReportButton.Size = New System.Drawing.Size(160, 31)
        Me.HealthReportButton.Text = "Health Report"
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.SystemColors.Control
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(160, 31)
        Me.CloseButton.Text = "Close"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(180, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Staff ID or Name"
        '
        'searchbox
        '
        Me.searchbox.Location = New System.Drawing.Point(280, 12)
        Me.searchbox.Name = "searchbox"
        Me.searchbox.Size = New System.Drawing.Size(250, 20)
        '
        'FindButton
        '
        Me.FindButton.Location = New System.Drawing.Point(540, 10)
        Me.FindButton.Name = "FindButton"
        Me.FindButton.Size = New System.Drawing.Size(80, 23)
        Me.FindButton.Text = "Find"
        '
        'ShowAllButton
        '
        Me.ShowAllButton.Location = New System.Drawing.Point(630, 10)
        Me.ShowAllButton.Name = "ShowAllButton"
        Me.ShowAllButton.Size = New System.Drawing.Size(80, 23)
        Me.ShowAllButton.Text = "Show All"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RefidColumn, Me.NameColumn, Me.PositionColumn, Me.AddressColumn, Me.CityColumn, Me.StateColumn, Me.PhoneColumn, Me.DetailsColumn, Me.EmailColumn, Me.SsnColumn, Me.DobColumn, Me.SexColumn, Me.HiredateColumn, Me.PayrateColumn, Me.JobsecurityColumn, Me.MaritalstatusColumn, Me.EmergencycontactColumn, Me.EmergencyrelColumn, Me.EmergencyphoneColumn})
        Me.DataGridView1.DataSource = Me.ContactBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(180, 40)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(810, 330)
        Me.RefidColumn.DataPropertyName = "refid"
        Me.RefidColumn.HeaderText = "Staff ID"
        Me.RefidColumn.ReadOnly = True
        Me.NameColumn.DataPropertyName = "name"
        Me.NameColumn.HeaderText = "Name"
        Me.PositionColumn.DataPropertyName = "position"
        Me.PositionColumn.HeaderText = "Position"
        Me.AddressColumn.DataPropertyName = "address"
        Me.AddressColumn.HeaderText = "Address"
        Me.CityColumn.DataPropertyName = "city"
        Me.CityColumn.HeaderText = "City"
        Me.StateColumn.DataPropertyName = "state"
        Me.StateColumn.HeaderText = "State"
        Me.PhoneColumn.DataPropertyName = "phone"
        Me.PhoneColumn.HeaderText = "Phone"
        Me.DetailsColumn.DataPropertyName = "details"
        Me.DetailsColumn.HeaderText = "Details"
        Me.EmailColumn.DataPropertyName = "email"
        Me.EmailColumn.HeaderText = "E-Mail"
        Me.SsnColumn.DataPropertyName = "ssn"
        Me.SsnColumn.HeaderText = "SSN"
        Me.DobColumn.DataPropertyName = "dob"
        Me.DobColumn.HeaderText = "Date of Birth"
        Me.SexColumn.DataPropertyName = "sex"
        Me.SexColumn.HeaderText = "Sex"
        Me.HiredateColumn.DataPropertyName = "hiredate"
        Me.HiredateColumn.HeaderText = "Hire Date"
        Me.PayrateColumn.DataPropertyName = "payrate"
        Me.PayrateColumn.HeaderText = "Pay Rate"
        Me.JobsecurityColumn.DataPropertyName = "jobsecurity"
        Me.JobsecurityColumn.HeaderText = "Job Security"
        Me.MaritalstatusColumn.DataPropertyName = "maritalstatus"
        Me.MaritalstatusColumn.HeaderText = "Marital Status"
        Me.EmergencycontactColumn.DataPropertyName = "emergencycontact"
        Me.EmergencycontactColumn.HeaderText = "Next of Kin"
        Me.EmergencyrelColumn.DataPropertyName = "emergencyrel"
        Me.EmergencyrelColumn.HeaderText = "Relationship"
        Me.EmergencyphoneColumn.DataPropertyName = "emergencyphone"
        Me.EmergencyphoneColumn.HeaderText = "Next of Kin Phone"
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(180, 380)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Qualifications"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.DataSource = Me.QualificationBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(180, 400)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(810, 190)
        '
        'QualificationBindingSource
        '
        Me.QualificationBindingSource.DataMember = "qualification"
        Me.QualificationBindingSource.DataSource = Me.MsHRDataSet
        '
        'ContactTableAdapter
        '
        Me.ContactTableAdapter.ClearBeforeFill = True
        '
        'QualificationTableAdapter
        '
        Me.QualificationTableAdapter.ClearBeforeFill = True
        '
        'contact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ShowAllButton)
        Me.Controls.Add(Me.FindButton)
        Me.Controls.Add(Me.searchbox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "contact"
        Me.Text = "Staff"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QualificationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents QualificationButton As System.Windows.Forms.Button
    Friend WithEvents DocumentsButton As System.Windows.Forms.Button
    Friend WithEvents HealthButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents TrainingReportButton As System.Windows.Forms.Button
    Friend WithEvents HealthReportButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents searchbox As System.Windows.Forms.TextBox
    Friend WithEvents FindButton As System.Windows.Forms.Button
    Friend WithEvents ShowAllButton As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents RefidColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PositionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SsnColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DobColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SexColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiredateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayrateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JobsecurityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaritalstatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmergencycontactColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmergencyrelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmergencyphoneColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MsHRDataSet As MaintainanceScheduler.msHRDataSet
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents QualificationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
    Friend WithEvents QualificationTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.qualificationTableAdapter
End Class
