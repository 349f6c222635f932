' SCAFFOLD (issue 13): replaced by the real form.
Public Class witnessreports
    Inherits System.Windows.Forms.Form
End Class
