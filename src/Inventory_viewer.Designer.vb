<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inventory_viewer
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.partsDataSet = New MaintainanceScheduler.partsDataSet
        Me.partsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.partsTableAdapter = New MaintainanceScheduler.partsDataSetTableAdapters.partsTableAdapter
        CType(Me.partsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.partsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "partsDataSet_parts"
        ReportDataSource1.Value = Me.partsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "MaintainanceScheduler.inventoryReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(797, 526)
        Me.ReportViewer1.TabIndex = 0
        '
        'partsDataSet
        '
        Me.partsDataSet.DataSetName = "partsDataSet"
        Me.partsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'partsBindingSource
        '
        Me.partsBindingSource.DataMember = "parts"
        Me.partsBindingSource.DataSource = Me.partsDataSet
        '
        'partsTableAdapter
        '
        Me.partsTableAdapter.ClearBeforeFill = True
        '
        'Inventory_viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(797, 526)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Inventory_viewer"
        Me.Text = "Inventory_viewer"
        CType(Me.partsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.partsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents partsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents partsDataSet As MaintainanceScheduler.partsDataSet
    Friend WithEvents partsTableAdapter As MaintainanceScheduler.partsDataSetTableAdapters.partsTableAdapter
End Class
