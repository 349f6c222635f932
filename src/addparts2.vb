' SCAFFOLD (issue 6): replaced by the real form.
Public Class addparts2
    Inherits System.Windows.Forms.Form
    Public refidstring As String
    Public taskid As String
End Class
