' Plain mutable record holding two text values and an integer ordinal.
Namespace Records
Friend Class TextRecord
    Public FirstText As String
    Public Ordinal As Integer
    Public SecondText As String
End Class
End Namespace
