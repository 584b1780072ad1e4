' Shared helpers over the Excel interop API. They move 2D arrays into and out of ranges, find a
' worksheet by workbook and sheet name, and turn column numbers into letters. They also check
' whether Excel is installed, read its version and trim a selection to the used area. Read and
' write use 1-based (row, column) indexing.
Imports Excel = Microsoft.Office.Interop.Excel

Public Class ExcelHelper
Public Shared Function ReadRange(ByVal rng As Excel.Range, ByRef data(,) As Object) As Boolean
    If rng Is Nothing Then Return False
    ' One cell's Value is a scalar, not an array, so it is wrapped to give callers the same
    ' data(1, 1) shape as multi-cell reads.
    If rng.Cells.Count = 1 Then
        ReDim data(1, 1)
        data(1, 1) = rng.Cells(1, 1).value
    ElseIf rng.Cells.Count > 1 Then
        data = rng.Value
    End If
    Return True
End Function

Public Shared Function WriteRange(ByVal tar As Excel.Range, _
    ByRef data(,) As Object, ByVal rows As Long, ByVal cols As Long) As Boolean
    If tar Is Nothing Or data Is Nothing Then Return False
    ' rows and cols set the size of the block written from tar's top-left cell.
    If rows * cols = 1 Then
        If UBound(data, 1) >= 1 And UBound(data, 2) >= 1 Then
            tar.Cells(1, 1).value = data(1, 1)
        End If
    ElseIf rows * cols > 1 Then
        tar.Cells(1, 1).Resize(rows, cols).value = data
    End If
    Return True
End Function


Public Shared Function GetTargetWs(ByVal xlApp As Excel.Application, _
    ByVal wbName As String, ByVal wsName As String) As Excel.Worksheet
    ' Any error, such as a Nothing xlApp, jumps to return Nothing.
    On Error GoTo Finally_Exit
    Dim wb As Excel.Workbook = Nothing
    Dim ws As Excel.Worksheet = Nothing
    Dim found As Boolean = False
    For Each wb In xlApp.Workbooks
        If wb.name = wbName Then
            found = True
            Exit For
        End If
    Next
    If found = True Then
        ' The flag is reused for the sheet search, so it is cleared first.
        found = False
        For Each ws In wb.Worksheets
            If ws.name = wsName Then
                found = True
                Exit For
            End If
        Next
        If found = True Then Return ws

    End If
Finally_Exit:
    Return Nothing

End Function

Public Shared Function GetTargetWs(ByVal wb As Excel.Workbook, _
    ByVal wsName As String) As Excel.Worksheet

    On Error GoTo Finally_Exit
    For Each ws As Excel.Worksheet In wb.Worksheets
        If ws.Name = wsName Then
            Return ws
        End If
    Next
    Return Nothing
Finally_Exit:
    Return Nothing
End Function

Public Shared Function ConvertToLetter(ByVal iCol As Integer) As String
    Dim iAlpha As Integer
    Dim iRemainder As Integer
    ' For example, 28 gives iAlpha 1 and remainder 2, so "AB". 26 gives iAlpha 0 and remainder 26,
    ' so "Z".
    iAlpha = (iCol - 1) \ 26
    iRemainder = iCol - (iAlpha * 26)
    If iAlpha > 0 Then
        ConvertToLetter = Chr(iAlpha + 64)
    End If
    If iRemainder > 0 Then
        ConvertToLetter = ConvertToLetter & Chr(iRemainder + 64)
    End If
End Function

Public Shared Function isExcelInstalled() As Boolean
    Dim objExcelType As Type
    objExcelType = Type.GetTypeFromProgID("Excel.Application")
    Return Not (objExcelType Is Nothing)
End Function


Public Shared Function GetExcelVersion_ByApp(ByVal xlApp As Excel.Application) As Double
    Dim version As Double = 0
    Try
        ' Version is text such as "16.0", and the invariant culture parses the dot the same in any
        ' locale.
        version = Convert.ToDouble(xlApp.Version, Globalization.CultureInfo.InvariantCulture)
    Catch
        version = 0
    End Try
    Return version
End Function

Public Shared Function GetSelectionValid(ByVal xlApp As Excel.Application) As Excel.Range
    ' TryCast yields Nothing when the selection is not cells, such as a shape.
    Dim xlRng As Excel.Range = TryCast(xlApp.Selection, Excel.Range)
    If xlRng Is Nothing Then
        Return Nothing
    Else
        Dim xlWs_Target As Excel.Worksheet = xlRng.Worksheet
        ' Intersect returns Nothing when the selection lies wholly outside the used range.
        xlRng = xlApp.Intersect(xlWs_Target.UsedRange, xlRng)
        If xlRng Is Nothing Then
            Return Nothing
        End If
    End If
    Return xlRng

End Function

End Class
