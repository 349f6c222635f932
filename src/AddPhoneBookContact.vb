' SCAFFOLD (issue 11): replaced by the real form.
Public Class AddPhoneBookContact
    Inherits System.Windows.Forms.Form
End Class
