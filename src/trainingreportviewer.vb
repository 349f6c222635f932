''' <summary>
''' On load, fills the qualification table first, then refreshes ReportViewer1 so the report shows
''' those rows.
''' </summary>
Public Class trainingreportviewer

    Private Sub trainingreportviewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.qualificationTableAdapter.Fill(Me.msHRDataSet.qualification)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
