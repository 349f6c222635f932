''' <summary>
''' A form that inserts one phone book contact from its seventeen text boxes, passed in the
''' adapter's parameter order. After the insert it has PhoneBook reload and then closes; if the
''' insert fails, the error is shown and the form stays open.
''' </summary>
Public Class AddPhoneBookContact

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.PhoneBookTableAdapter.Insert(contactidbox.Text, acctbox.Text, companybox.Text, firstnamebox.Text, lastnamebox.Text, titlebox.Text, addressbox.Text, citybox.Text, statebox.Text, zipbox.Text, phonenobox.Text, faxbox.Text, emailbox.Text, websitebox.Text, altphonebox.Text, altemailbox.Text, altaddbox.Text)
            ' This reload runs only after a successful insert, because any exception jumps
            ' straight to the Catch.
            PhoneBook.mereload()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
