''' <summary>
''' Empty class with no members, fields or behaviour.
''' </summary>
Public Class dbrelations

End Class
