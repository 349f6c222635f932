' SCAFFOLD (issue 9): replaced by the real form.
Public Class PartsandInventory
    Inherits System.Windows.Forms.Form
    Public Sub reloadform()
    End Sub
End Class
