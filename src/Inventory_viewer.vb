''' <summary>
''' On load, fills the parts table, then refreshes ReportViewer1 once it is loaded.
''' </summary>
Public Class Inventory_viewer

    Private Sub Inventory_viewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.partsTableAdapter.Fill(Me.partsDataSet.parts)

        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
