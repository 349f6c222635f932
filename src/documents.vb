' Shows the document rows stored for one refid and opens a double-clicked entry through Windows
' Explorer; refid must be assigned before the load event, which fills the list from it.
Imports System.IO
Public Class documents
    Private RefidSearchQuery As String
    Dim systemdir As String
    Public refid As String
    Private Sub documents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DocumentinfoTableAdapter.FillByrefid(Me.MsHRDataSet.documentinfo, refid)
        
    End Sub
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        Dim filename As String
        If ListBox1.SelectedValue Is Nothing Then Exit Sub
        filename = ListBox1.SelectedValue.ToString()
        MsgBox(filename)
        Dim p As New Process()
        ' Takes the root of the system folder's drive, so C:\Windows\System32 gives C:\ and the
        ' appended path becomes C:\Windows\Explorer.exe.
        systemdir = System.IO.Directory.GetDirectoryRoot(System.Environment.GetFolderPath(System.Environment.SpecialFolder.System)).ToString()
        systemdir += "Windows\Explorer.exe"
            
        ' Quoting the selected value keeps a path with spaces together as one argument to
        ' Explorer.
        Process.Start(systemdir, """" & filename & """")
    End Sub


    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        
    End Sub
End Class
