''' <summary>
''' Adds a hot-work permit from the ten text boxes as a new row in the dataset and writes it with
''' the adapter's Update. On success the workpermit form reloads and this form closes.
''' </summary>
Public Class HotWork

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.MsPermitDbDataSet.hotpermit.AddhotpermitRow(permitidbox.Text, dateissuedbox.Text, buildingbox.Text, floordeptbox.Text, worktodobox.Text, startdate.Text, expirationbox.Text, requestbox.Text, titlebox.Text, safetyofficerbox.Text)
            Me.HotpermitTableAdapter.Update(Me.MsPermitDbDataSet.hotpermit)
            workpermit.mereload()
            Me.Close()
        Catch ex As Exception
            ' RejectChanges drops the added row that failed to save, so a retry does not send it
            ' twice; the form stays open for correction.
            Me.MsPermitDbDataSet.hotpermit.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
