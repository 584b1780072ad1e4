' Stands in for Excel (a host program that is not here): the application, holding workbooks in
' memory, with only the members this project calls.
Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks(Me)

    ''' <summary>
    ''' What Range.Select last set.
    ''' </summary>
    Public Property Selection As Object

    ''' <summary>
    ''' The version text, as Excel gives it; settable here so a caller can play another Excel.
    ''' </summary>
    Public Property Version As String = "16.0"

    ''' <summary>
    ''' The block the two ranges share, or Nothing when they share no cell.
    ''' </summary>
    Public Function Intersect(Arg1 As Range, Arg2 As Range) As Range
        Dim top = Math.Max(Arg1.Row, Arg2.Row)
        Dim left = Math.Max(Arg1.Column, Arg2.Column)
        Dim bottom = Math.Min(Arg1.Row + Arg1.Rows, Arg2.Row + Arg2.Rows) - 1
        Dim right = Math.Min(Arg1.Column + Arg1.Columns, Arg2.Column + Arg2.Columns) - 1
        If bottom < top Or right < left Then Return Nothing
        Return New Range(Arg1.Worksheet, top, left, bottom - top + 1, right - left + 1)
    End Function
End Class
