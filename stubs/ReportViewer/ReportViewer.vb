' Stands in for Microsoft.Reporting.WinForms (ReportViewer, LocalReport, ReportDataSource), which no
' registry serves and whose .rdlc reports are not in the repository. No report file is read or written:
' RefreshReport() lays out, read-only, the rows each data source holds, one captioned grid per source.

Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class

Public Class ReportDataSourceCollection
    Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
End Class

Public Class LocalReport
    Public ReadOnly Property DataSources As New ReportDataSourceCollection
    Public Property ReportEmbeddedResource As String
End Class

Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly _grids As New List(Of DataGridView)
    Public ReadOnly Property LocalReport As New LocalReport

    ' The grids of the last RefreshReport(), in the order of LocalReport.DataSources.
    Public ReadOnly Property Grids As IReadOnlyList(Of DataGridView)
        Get
            Return _grids
        End Get
    End Property

    Public Sub RefreshReport()
        SuspendLayout()
        For Each c As Control In Controls.Cast(Of Control).ToArray()
            c.Dispose()
        Next
        _grids.Clear()
        Dim n = LocalReport.DataSources.Count
        Dim table As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = Math.Max(1, n)}
        For Each ds In LocalReport.DataSources
            table.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0! / n))
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                .AllowUserToDeleteRows = False, .DataSource = AsList(ds.Value)}
            Dim box As New GroupBox With {.Dock = DockStyle.Fill, .Text = ds.Name}
            box.Controls.Add(grid)
            table.Controls.Add(box)
            _grids.Add(grid)
        Next
        Controls.Add(table)
        ResumeLayout()
    End Sub

    Private Shared Function AsList(value As Object) As Object
        If value Is Nothing OrElse TypeOf value Is IList OrElse TypeOf value Is ComponentModel.IListSource Then Return value
        Return New ArrayList(CType(value, IEnumerable).Cast(Of Object).ToArray())
    End Function
End Class
