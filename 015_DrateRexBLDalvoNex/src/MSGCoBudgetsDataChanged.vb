''' <summary>
''' Empty class with no members; only its type can carry meaning.
''' </summary>
Public Class MSGCoBudgetsDataChanged
End Class
