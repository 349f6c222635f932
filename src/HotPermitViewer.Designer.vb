<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HotPermitViewer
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
        Me.healthRecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.msHRDataSet = New MaintainanceScheduler.msHRDataSet
        Me.hotpermitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.msPermitDbDataSet = New MaintainanceScheduler.msPermitDbDataSet
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.hotpermitTableAdapter = New MaintainanceScheduler.msPermitDbDataSetTableAdapters.hotpermitTableAdapter
        Me.healthRecordTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.healthRecordTableAdapter
        CType(Me.healthRecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hotpermitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msPermitDbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'healthRecordBindingSource
        '
        Me.healthRecordBindingSource.DataMember = "healthRecord"
        Me.healthRecordBindingSource.DataSource = Me.msHRDataSet
        '
        'msHRDataSet
        '
        Me.msHRDataSet.DataSetName = "msHRDataSet"
        Me.msHRDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'hotpermitBindingSource
        '
        Me.hotpermitBindingSource.DataMember = "hotpermit"
        Me.hotpermitBindingSource.DataSource = Me.msPermitDbDataSet
        '
        'msPermitDbDataSet
        '
        Me.msPermitDbDataSet.DataSetName = "msPermitDbDataSet"
        Me.msPermitDbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "msPermitDbDataSet_hotpermit"
        ReportDataSource1.Value = Me.hotpermitBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "MaintainanceScheduler.HotPermitReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(742, 449)
        Me.ReportViewer1.TabIndex = 0
        '
        'hotpermitTableAdapter
        '
        Me.hotpermitTableAdapter.ClearBeforeFill = True
        '
        'healthRecordTableAdapter
        '
        Me.healthRecordTableAdapter.ClearBeforeFill = True
        '
        'HotPermitViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 449)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "HotPermitViewer"
        Me.Text = "HotPermitViewer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.healthRecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msHRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hotpermitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msPermitDbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents hotpermitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents msPermitDbDataSet As MaintainanceScheduler.msPermitDbDataSet
    Friend WithEvents hotpermitTableAdapter As MaintainanceScheduler.msPermitDbDataSetTableAdapters.hotpermitTableAdapter
    Friend WithEvents healthRecordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents msHRDataSet As MaintainanceScheduler.msHRDataSet
    Friend WithEvents healthRecordTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.healthRecordTableAdapter
End Class
