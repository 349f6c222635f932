' SCAFFOLD (issue 6): replaced by the real form.
Public Class laborsearch
    Inherits System.Windows.Forms.Form
    Public taskidf As String
End Class
