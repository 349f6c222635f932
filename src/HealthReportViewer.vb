''' <summary>
''' On load, fills the healthRecord table, then refreshes ReportViewer1 once that data is loaded.
''' </summary>
Public Class HealthReportViewer

    Private Sub HealthReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.healthRecordTableAdapter.Fill(Me.msHRDataSet.healthRecord)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
