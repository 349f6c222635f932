''' <summary>
''' Handles a Button1 click and its own load event, but both handler bodies are empty.
''' </summary>
Public Class dbconfig

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub dbconfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
