' Stands in for Excel (a host program that is not here): a block of cells on a sheet, reading and
' writing the sheet's values in memory, with only the members this project calls.
Public Class Range
    Public ReadOnly Property Worksheet As Worksheet
    Friend ReadOnly Row, Column, Rows, Columns As Integer

    Friend Sub New(ByVal ws As Worksheet, ByVal row As Integer, ByVal column As Integer,
                   ByVal rows As Integer, ByVal columns As Integer)
        Worksheet = ws
        Me.Row = row
        Me.Column = column
        Me.Rows = rows
        Me.Columns = columns
    End Sub

    Public ReadOnly Property Cells As Range
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Return Rows * Columns
        End Get
    End Property

    ''' <summary>
    ''' One cell, counted from this block's top-left cell, which is (1, 1).
    ''' </summary>
    Default Public ReadOnly Property Item(RowIndex As Integer, ColumnIndex As Integer) As Range
        Get
            Return New Range(Worksheet, Row + RowIndex - 1, Column + ColumnIndex - 1, 1, 1)
        End Get
    End Property

    ''' <summary>
    ''' The block of the given size that starts at this block's top-left cell.
    ''' </summary>
    Public ReadOnly Property Resize(RowSize As Integer, ColumnSize As Integer) As Range
        Get
            Return New Range(Worksheet, Row, Column, RowSize, ColumnSize)
        End Get
    End Property

    ''' <summary>
    ''' One cell's value; for several cells a 1-based two-dimensional array. Set to an
    ''' array (two-dimensional), each cell takes the element at its place from the array's lower
    ''' bounds; set to anything else, every cell takes it. Nothing empties a cell.
    ''' </summary>
    Public Property Value As Object
        Get
            If Count = 1 Then Return GetCell(Row, Column)
            Dim data = Array.CreateInstance(GetType(Object), {Rows, Columns}, {1, 1})
            For r = 1 To Rows
                For c = 1 To Columns
                    data.SetValue(GetCell(Row + r - 1, Column + c - 1), r, c)
                Next
            Next
            Return data
        End Get
        Set(value As Object)
            Dim data = TryCast(value, Array)
            For r = 0 To Rows - 1
                For c = 0 To Columns - 1
                    Dim v = If(data Is Nothing, value, data.GetValue(data.GetLowerBound(0) + r, data.GetLowerBound(1) + c))
                    If v Is Nothing Then
                        Worksheet.Values.Remove((Row + r, Column + c))
                    Else
                        Worksheet.Values((Row + r, Column + c)) = v
                    End If
                Next
            Next
        End Set
    End Property

    ''' <summary>
    ''' Makes this block the application's selection.
    ''' </summary>
    Public Sub [Select]()
        Worksheet.Application.Selection = Me
    End Sub

    Private Function GetCell(ByVal r As Integer, ByVal c As Integer) As Object
        Dim v As Object = Nothing
        Worksheet.Values.TryGetValue((r, c), v)
        Return v
    End Function
End Class
