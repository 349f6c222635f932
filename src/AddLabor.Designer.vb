<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddLabor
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
        Me.ContactTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TaskidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RefidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LaborTBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsDataDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsDataDataSet = New MaintainanceScheduler.msDataDataSet
        Me.ContactBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsHRDataSet = New MaintainanceScheduler.msHRDataSet
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Button1 = New System.Windows.Forms.Button
        Me.LaborTBTableAdapter = New MaintainanceScheduler.msDataDataSetTableAdapters.laborTBTableAdapter
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaborTBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsDataDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContactTableAdapter
        '
        Me.ContactTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TaskidDataGridViewTextBoxColumn, Me.RefidDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.TitleDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.LaborTBBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(413, 440)
        Me.DataGridView1.TabIndex = 0
        '
        'TaskidDataGridViewTextBoxColumn
        '
        Me.TaskidDataGridViewTextBoxColumn.DataPropertyName = "taskid"
        Me.TaskidDataGridViewTextBoxColumn.HeaderText = "taskid"
        Me.TaskidDataGridViewTextBoxColumn.Name = "TaskidDataGridViewTextBoxColumn"
        '
        'RefidDataGridViewTextBoxColumn
        '
        Me.RefidDataGridViewTextBoxColumn.DataPropertyName = "refid"
        Me.RefidDataGridViewTextBoxColumn.HeaderText = "refid"
        Me.RefidDataGridViewTextBoxColumn.Name = "RefidDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "title"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        '
        'LaborTBBindingSource
        '
        Me.LaborTBBindingSource.DataMember = "laborTB"
        Me.LaborTBBindingSource.DataSource = Me.MsDataDataSet
        '
        'MsDataDataSetBindingSource
        '
        Me.MsDataDataSetBindingSource.DataSource = Me.MsDataDataSet
        Me.MsDataDataSetBindingSource.Position = 0
        '
        'MsDataDataSet
        '
        Me.MsDataDataSet.DataSetName = "msDataDataSet"
        Me.MsDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Blue
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(565, 440)
        Me.SplitContainer1.SplitterDistance = 148
        Me.SplitContainer1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LaborTBTableAdapter
        '
        Me.LaborTBTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(12, 41)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(115, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'AddLabor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(565, 440)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "AddLabor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AddLabor"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaborTBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsDataDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ContactTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ContactBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MsHRDataSet As MaintainanceScheduler.msHRDataSet
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MsDataDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MsDataDataSet As MaintainanceScheduler.msDataDataSet
    Friend WithEvents LaborTBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LaborTBTableAdapter As MaintainanceScheduler.msDataDataSetTableAdapters.laborTBTableAdapter
    Friend WithEvents TaskidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
