' SCAFFOLD (issue 12): replaced by the real form.
Public Class HotWork
    Inherits System.Windows.Forms.Form
End Class
