''' <summary>
''' On load, fills msDataDataSet's schedule and laborTB tables, then refreshes ReportViewer1 after
''' both are loaded.
''' </summary>
Public Class MaintenanceReportViewer

    Private Sub MaintenanceReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.scheduleTableAdapter.Fill(Me.msDataDataSet.schedule)
        Me.laborTBTableAdapter.Fill(Me.msDataDataSet.laborTB)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
