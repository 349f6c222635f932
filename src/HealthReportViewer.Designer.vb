<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HealthReportViewer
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.msHRDataSet = New MaintainanceScheduler.msHRDataSet
        Me.healthRecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.healthRecordTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.healthRecordTableAdapter
        CType(Me.msHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.healthRecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "msHRDataSet_healthRecord"
        ReportDataSource1.Value = Me.healthRecordBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "MaintainanceScheduler.HealthReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(735, 474)
        Me.ReportViewer1.TabIndex = 0
        '
        'msHRDataSet
        '
        Me.msHRDataSet.DataSetName = "msHRDataSet"
        Me.msHRDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'healthRecordBindingSource
        '
        Me.healthRecordBindingSource.DataMember = "healthRecord"
        Me.healthRecordBindingSource.DataSource = Me.msHRDataSet
        '
        'healthRecordTableAdapter
        '
        Me.healthRecordTableAdapter.ClearBeforeFill = True
        '
        'HealthReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(735, 474)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "HealthReportViewer"
        Me.Text = "HealthReportViewer"
        CType(Me.msHRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.healthRecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents healthRecordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents msHRDataSet As MaintainanceScheduler.msHRDataSet
    Friend WithEvents healthRecordTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.healthRecordTableAdapter
End Class
