''' <summary>
''' On load, fills the healthRecord and hotpermit tables, then refreshes ReportViewer1 only after
''' both are loaded.
''' </summary>
Public Class HotPermitViewer

    Private Sub HotPermitViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.healthRecordTableAdapter.Fill(Me.msHRDataSet.healthRecord)
        Me.hotpermitTableAdapter.Fill(Me.msPermitDbDataSet.hotpermit)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
