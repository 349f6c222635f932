<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class partsearch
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
        Me.qtyneededbox = New System.Windows.Forms.NumericUpDown()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RefidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartnumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QtyinstockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PartsDataSet = New MaintainanceScheduler.partsDataSet()
        Me.PartsTableAdapter = New MaintainanceScheduler.partsDataSetTableAdapters.partsTableAdapter()
        Me.MsDataDataSet = New MaintainanceScheduler.msDataDataSet()
        Me.PartusedTableAdapter = New MaintainanceScheduler.msDataDataSetTableAdapters.partusedTableAdapter()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.qtyneededbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(130, 400)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.qtyneededbox)
        Me.FlowLayoutPanel1.Controls.Add(Me.AddButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.CloseButton)
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Text = "Quantity needed"
        '
        'qtyneededbox
        '
        Me.qtyneededbox.Name = "qtyneededbox"
        Me.qtyneededbox.Size = New System.Drawing.Size(120, 20)
        Me.qtyneededbox.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'AddButton
        '
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(120, 30)
        Me.AddButton.Text = "Add to Task"
        '
        'CloseButton
        '
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(120, 30)
        Me.CloseButton.Text = "Close"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RefidDataGridViewTextBoxColumn, Me.DescriptionsDataGridViewTextBoxColumn, Me.PartnumberDataGridViewTextBoxColumn, Me.QtyinstockDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PartsBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        '
        'RefidDataGridViewTextBoxColumn
        '
        Me.RefidDataGridViewTextBoxColumn.DataPropertyName = "refid"
        Me.RefidDataGridViewTextBoxColumn.HeaderText = "refid"
        Me.RefidDataGridViewTextBoxColumn.Name = "RefidDataGridViewTextBoxColumn"
        '
        'DescriptionsDataGridViewTextBoxColumn
        '
        Me.DescriptionsDataGridViewTextBoxColumn.DataPropertyName = "descriptions"
        Me.DescriptionsDataGridViewTextBoxColumn.HeaderText = "descriptions"
        Me.DescriptionsDataGridViewTextBoxColumn.Name = "DescriptionsDataGridViewTextBoxColumn"
        '
        'PartnumberDataGridViewTextBoxColumn
        '
        Me.PartnumberDataGridViewTextBoxColumn.DataPropertyName = "partnumber"
        Me.PartnumberDataGridViewTextBoxColumn.HeaderText = "partnumber"
        Me.PartnumberDataGridViewTextBoxColumn.Name = "PartnumberDataGridViewTextBoxColumn"
        '
        'QtyinstockDataGridViewTextBoxColumn
        '
        Me.QtyinstockDataGridViewTextBoxColumn.DataPropertyName = "qtyinstock"
        Me.QtyinstockDataGridViewTextBoxColumn.HeaderText = "qtyinstock"
        Me.QtyinstockDataGridViewTextBoxColumn.Name = "QtyinstockDataGridViewTextBoxColumn"
        '
        'PartsBindingSource
        '
        Me.PartsBindingSource.DataMember = "parts"
        Me.PartsBindingSource.DataSource = Me.PartsDataSet
        '
        'PartsDataSet
        '
        Me.PartsDataSet.DataSetName = "partsDataSet"
        Me.PartsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PartsTableAdapter
        '
        Me.PartsTableAdapter.ClearBeforeFill = True
        '
        'MsDataDataSet
        '
        Me.MsDataDataSet.DataSetName = "msDataDataSet"
        Me.MsDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PartusedTableAdapter
        '
        Me.PartusedTableAdapter.ClearBeforeFill = True
        '
        'partsearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 400)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "partsearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Part Search"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.qtyneededbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtyneededbox As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents RefidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PartnumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtyinstockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PartsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartsDataSet As MaintainanceScheduler.partsDataSet
    Friend WithEvents PartsTableAdapter As MaintainanceScheduler.partsDataSetTableAdapters.partsTableAdapter
    Friend WithEvents MsDataDataSet As MaintainanceScheduler.msDataDataSet
    Friend WithEvents PartusedTableAdapter As MaintainanceScheduler.msDataDataSetTableAdapters.partusedTableAdapter
End Class
