' SCAFFOLD (issue 10): replaced by the real form.
Public Class equipment
    Inherits System.Windows.Forms.Form
    Public Sub merefresh()
    End Sub
End Class
