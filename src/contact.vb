' SCAFFOLD (issue 8): replaced by the real form.
Public Class contact
    Inherits System.Windows.Forms.Form
    Friend MsHRDataSet As New MaintainanceScheduler.msHRDataSet()
    Friend QualificationTableAdapter As New MaintainanceScheduler.msHRDataSetTableAdapters.qualificationTableAdapter()
    Public Sub contactreload()
    End Sub
End Class
