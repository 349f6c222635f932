''' <summary>
''' Holds one public string field, hj, that any code can set or read.
''' </summary>
Public Class variables

    Public hj As String
End Class
