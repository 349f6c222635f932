' SCAFFOLD (issue 6): replaced by the real form.
Public Class Maintainance
    Inherits System.Windows.Forms.Form
    Public Sub formreloadme()
    End Sub
End Class
