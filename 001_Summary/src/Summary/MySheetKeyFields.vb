' Plain data holder: four public string fields, no methods or validation.
Namespace Summary
Public Class MySheetKeyFields
    Public Fpath As String
    Public Hyplink As String
    Public keyFields As String
    Public allFields As String
End Class
End Namespace
