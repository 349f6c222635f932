<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addparts2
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
        Me.taskidbox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.partnumberbox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.descriptionbox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qtyneededbox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.qtyusedbox = New System.Windows.Forms.TextBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.MsDataDataSet = New MaintainanceScheduler.msDataDataSet()
        Me.PartusedTableAdapter = New MaintainanceScheduler.msDataDataSetTableAdapters.partusedTableAdapter()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.taskidbox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel1.Controls.Add(Me.partnumberbox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel1.Controls.Add(Me.descriptionbox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel1.Controls.Add(Me.qtyneededbox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel1.Controls.Add(Me.qtyusedbox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SaveButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.CloseButton)
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.Text = "Task ID"
        '
        'taskidbox
        '
        Me.taskidbox.Name = "taskidbox"
        Me.taskidbox.ReadOnly = True
        Me.taskidbox.Size = New System.Drawing.Size(200, 20)
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 16)
        Me.Label2.Text = "Part Number"
        '
        'partnumberbox
        '
        Me.partnumberbox.Name = "partnumberbox"
        Me.partnumberbox.ReadOnly = True
        Me.partnumberbox.Size = New System.Drawing.Size(200, 20)
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 16)
        Me.Label3.Text = "Description"
        '
        'descriptionbox
        '
        Me.descriptionbox.Name = "descriptionbox"
        Me.descriptionbox.ReadOnly = True
        Me.descriptionbox.Size = New System.Drawing.Size(200, 20)
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 16)
        Me.Label4.Text = "Quantity Needed"
        '
        'qtyneededbox
        '
        Me.qtyneededbox.Name = "qtyneededbox"
        Me.qtyneededbox.Size = New System.Drawing.Size(200, 20)
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 16)
        Me.Label5.Text = "Quantity Used"
        '
        'qtyusedbox
        '
        Me.qtyusedbox.Name = "qtyusedbox"
        Me.qtyusedbox.Size = New System.Drawing.Size(200, 20)
        '
        'SaveButton
        '
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(200, 30)
        Me.SaveButton.Text = "Save"
        '
        'CloseButton
        '
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(200, 30)
        Me.CloseButton.Text = "Close"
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
        'addparts2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(220, 380)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "addparts2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Part Used"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents taskidbox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents partnumberbox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents descriptionbox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qtyneededbox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents qtyusedbox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents MsDataDataSet As MaintainanceScheduler.msDataDataSet
    Friend WithEvents PartusedTableAdapter As MaintainanceScheduler.msDataDataSetTableAdapters.partusedTableAdapter
End Class
