' SCAFFOLD (issue 6): replaced by the real form.
Public Class partsearch
    Inherits System.Windows.Forms.Form
    Public publicrefid As String
End Class
