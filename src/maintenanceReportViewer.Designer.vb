<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MaintenanceReportViewer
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.msDataDataSet = New MaintainanceScheduler.msDataDataSet
        Me.scheduleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.scheduleTableAdapter = New MaintainanceScheduler.msDataDataSetTableAdapters.scheduleTableAdapter
        Me.laborTBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.laborTBTableAdapter = New MaintainanceScheduler.msDataDataSetTableAdapters.laborTBTableAdapter
        CType(Me.msDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scheduleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laborTBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "msDataDataSet_schedule"
        ReportDataSource1.Value = Me.scheduleBindingSource
        ReportDataSource2.Name = "msDataDataSet_laborTB"
        ReportDataSource2.Value = Me.laborTBBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "MaintainanceScheduler.MaintenanceReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(625, 512)
        Me.ReportViewer1.TabIndex = 0
        '
        'msDataDataSet
        '
        Me.msDataDataSet.DataSetName = "msDataDataSet"
        Me.msDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'scheduleBindingSource
        '
        Me.scheduleBindingSource.DataMember = "schedule"
        Me.scheduleBindingSource.DataSource = Me.msDataDataSet
        '
        'scheduleTableAdapter
        '
        Me.scheduleTableAdapter.ClearBeforeFill = True
        '
        'laborTBBindingSource
        '
        Me.laborTBBindingSource.DataMember = "laborTB"
        Me.laborTBBindingSource.DataSource = Me.msDataDataSet
        '
        'laborTBTableAdapter
        '
        Me.laborTBTableAdapter.ClearBeforeFill = True
        '
        'MaintenanceReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 512)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "MaintenanceReportViewer"
        Me.Text = "MaintenanceReportViewer"
        CType(Me.msDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scheduleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laborTBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents scheduleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents msDataDataSet As MaintainanceScheduler.msDataDataSet
    Friend WithEvents laborTBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents scheduleTableAdapter As MaintainanceScheduler.msDataDataSetTableAdapters.scheduleTableAdapter
    Friend WithEvents laborTBTableAdapter As MaintainanceScheduler.msDataDataSetTableAdapters.laborTBTableAdapter
End Class
