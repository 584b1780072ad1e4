' Stands in for Excel (a host program that is not here): a workbook's sheets and one sheet whose
' cells keep their values in memory, with only the members this project calls.
Public Class Sheets
    Implements IEnumerable

    Private ReadOnly m_App As Application
    Private ReadOnly m_Items As New List(Of Worksheet)

    Friend Sub New(ByVal app As Application)
        m_App = app
    End Sub

    ''' <summary>
    ''' Adds an empty sheet named Sheet1, Sheet2, ...
    ''' </summary>
    Public Function Add() As Worksheet
        Dim ws As New Worksheet(m_App) With {.Name = "Sheet" & (m_Items.Count + 1)}
        m_Items.Add(ws)
        Return ws
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return m_Items.GetEnumerator()
    End Function
End Class

Public Class Worksheet
    Friend ReadOnly Application As Application
    ''' <summary>
    ''' The non-empty cells, by row and column.
    ''' </summary>
    Friend ReadOnly Values As New Dictionary(Of (Integer, Integer), Object)

    Public Property Name As String

    Friend Sub New(ByVal app As Application)
        Application = app
    End Sub

    ''' <summary>
    ''' Every cell of the sheet.
    ''' </summary>
    Public ReadOnly Property Cells As Range
        Get
            Return New Range(Me, 1, 1, 1048576, 16384)
        End Get
    End Property

    ''' <summary>
    ''' The block from one cell to the other.
    ''' </summary>
    Public ReadOnly Property Range(Cell1 As Range, Cell2 As Range) As Range
        Get
            Dim top = Math.Min(Cell1.Row, Cell2.Row)
            Dim left = Math.Min(Cell1.Column, Cell2.Column)
            Return New Range(Me, top, left, Math.Max(Cell1.Row, Cell2.Row) - top + 1,
                             Math.Max(Cell1.Column, Cell2.Column) - left + 1)
        End Get
    End Property

    ''' <summary>
    ''' The smallest block holding every non-empty cell; A1 on an empty sheet.
    ''' </summary>
    Public ReadOnly Property UsedRange As Range
        Get
            If Values.Count = 0 Then Return New Range(Me, 1, 1, 1, 1)
            Dim top = Values.Keys.Min(Function(k) k.Item1)
            Dim left = Values.Keys.Min(Function(k) k.Item2)
            Return New Range(Me, top, left, Values.Keys.Max(Function(k) k.Item1) - top + 1,
                             Values.Keys.Max(Function(k) k.Item2) - left + 1)
        End Get
    End Property
End Class
