''' <summary>
''' Shows the labor table, filled into the dataset on load and again by merefresh, and opens
''' laborsearch carrying this form's task id when Button1 is clicked.
''' </summary>
Public Class AddLabor
    ''' <summary>
    ''' Must be set before Button1 is clicked, or laborsearch receives an unset id.
    ''' </summary>
    Public taskidme As String
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        laborsearch.taskidf = taskidme
        laborsearch.Show()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub AddLabor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LaborTBTableAdapter.Fill(Me.MsDataDataSet.laborTB)

    End Sub
    ''' <summary>
    ''' Repeats the Load fill, so calling it reloads laborTB through the table adapter.
    ''' </summary>
    Sub merefresh()
        Me.LaborTBTableAdapter.Fill(Me.MsDataDataSet.laborTB)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
