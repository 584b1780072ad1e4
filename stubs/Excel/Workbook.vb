' Stands in for Excel (a host program that is not here): the open workbooks and one workbook, in
' memory, with only the members this project calls.
Public Class Workbooks
    Implements IEnumerable

    Private ReadOnly m_App As Application
    Private ReadOnly m_Items As New List(Of Workbook)

    Friend Sub New(ByVal app As Application)
        m_App = app
    End Sub

    ''' <summary>
    ''' Opens a new workbook named Book1, Book2, ..., holding one sheet, Sheet1.
    ''' </summary>
    Public Function Add() As Workbook
        Dim wb As New Workbook(m_App, "Book" & (m_Items.Count + 1))
        wb.Worksheets.Add()
        m_Items.Add(wb)
        Return wb
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return m_Items.GetEnumerator()
    End Function
End Class

Public Class Workbook
    Public ReadOnly Property Name As String
    Public ReadOnly Property Worksheets As Sheets

    Friend Sub New(ByVal app As Application, ByVal name As String)
        Me.Name = name
        Worksheets = New Sheets(app)
    End Sub
End Class
