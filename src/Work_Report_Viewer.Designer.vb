<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Work_Report_Viewer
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.msWRdbDataSet = New MaintainanceScheduler.msWRdbDataSet()
        Me.WorkRequestTBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkRequestTBTableAdapter = New MaintainanceScheduler.msWRdbDataSetTableAdapters.WorkRequestTBTableAdapter()
        CType(Me.msWRdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkRequestTBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "msWRdbDataSet_WorkRequestTB"
        ReportDataSource1.Value = Me.WorkRequestTBBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "MaintainanceScheduler.WorkRequestReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(639, 432)
        Me.ReportViewer1.TabIndex = 0
        '
        'msWRdbDataSet
        '
        Me.msWRdbDataSet.DataSetName = "msWRdbDataSet"
        Me.msWRdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WorkRequestTBBindingSource
        '
        Me.WorkRequestTBBindingSource.DataMember = "WorkRequestTB"
        Me.WorkRequestTBBindingSource.DataSource = Me.msWRdbDataSet
        '
        'WorkRequestTBTableAdapter
        '
        Me.WorkRequestTBTableAdapter.ClearBeforeFill = True
        '
        'Work_Report_Viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 432)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Work_Report_Viewer"
        Me.Text = "Work Report Viewer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.msWRdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkRequestTBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents WorkRequestTBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents msWRdbDataSet As MaintainanceScheduler.msWRdbDataSet
    Friend WithEvents WorkRequestTBTableAdapter As MaintainanceScheduler.msWRdbDataSetTableAdapters.WorkRequestTBTableAdapter
End Class
