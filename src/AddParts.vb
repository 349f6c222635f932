''' <summary>
''' Form listing the partused table whose button, by the caller-set currentstate, passes refid to
''' partsearch to add a part ("Stage1") or passes the selected row's values to addparts2 for editing
''' ("Stage2"); any other state does nothing.
''' </summary>
Public Class AddParts
    Public refid As String
    ''' <summary>
    ''' Read in both Load and the Button1 click, so it must be set before the form is shown.
    ''' </summary>
    Public currentstate As String
    Private Sub AddParts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case currentstate
            Case "Stage1"
            Case "Stage2"
                Button1.Text = "Edit Selected Part"
            Case Else
        End Select
        Me.PartusedTableAdapter.Fill(Me.MsDataDataSet.partused)
    End Sub

    ''' <summary>
    ''' Re-fills the grid from the database, so changes made from other forms appear here.
    ''' </summary>
    Sub merefresh()
        Me.PartusedTableAdapter.Fill(Me.MsDataDataSet.partused)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Select Case currentstate
            Case "Stage1"
                'hand ref id off to part search form for adding after checking
                partsearch.publicrefid = refid
                partsearch.Show()
            Case "Stage2"
                'hand ref id off to addparts2 form for editing and show selected values

                Try
                    ' Cells(2) holds the ref id and Cells(0) the task id; with no current row the
                    ' exception is swallowed and addparts2 is not opened.
                    refid = DataGridView1.CurrentRow.Cells(2).Value.ToString

                    addparts2.refidstring = refid
                    addparts2.taskid = DataGridView1.CurrentRow.Cells(0).Value.ToString
                    addparts2.Show()
                Catch ex As Exception
                End Try

            Case Else
        End Select
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
