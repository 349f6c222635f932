''' <summary>
''' On load, fills the WorkRequestTB table first, then refreshes ReportViewer1 so the report shows
''' those rows.
''' </summary>
Public Class Work_Report_Viewer

    Private Sub Work_Report_Viewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WorkRequestTBTableAdapter.Fill(Me.msWRdbDataSet.WorkRequestTB)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
