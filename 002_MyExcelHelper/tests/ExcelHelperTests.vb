''' <summary>
''' Exercises ExcelHelper's reading, writing, sheet lookup, column lettering, version parsing and
''' selection clipping. Each test builds a fresh Application, fills cells through Cells(row,
''' column).Value, calls the helper and checks values, array bounds or the objects returned.
''' Workbooks.Add names books Book1, Book2 in order, which the lookup test relies on.
''' </summary>
Public Class ExcelHelperTests
    ''' <summary>
    ''' A new application's first workbook's first sheet, Sheet1 of Book1.
    ''' </summary>
    Private Shared Function NewSheet(ByVal app As Application) As Worksheet
        ' Workbooks.Add always puts Sheet1 in the new book, so the loop returns on its first pass.
        For Each ws As Worksheet In app.Workbooks.Add().Worksheets
            Return ws
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub ReadRange_GivesOneCellOrTheBlock()
        Dim ws = NewSheet(New Application())
        ws.Cells(1, 1).Value = "a"
        ws.Cells(2, 2).Value = 5
        Dim data(,) As Object = Nothing

        Assert.True(ExcelHelper.ReadRange(ws.Cells(2, 2), data))
        ' A single cell's Value is a bare value, yet ReadRange is expected to give a 1-based array
        ' holding it at (1, 1).
        Assert.Equal(5, data(1, 1))

        ' For A1:B2, data(1, 2) is B1, which is empty, and data(2, 2) is B2.
        Assert.True(ExcelHelper.ReadRange(ws.Range(ws.Cells(1, 1), ws.Cells(2, 2)), data))
        Assert.Equal(1, data.GetLowerBound(0))
        Assert.Equal(2, data.GetUpperBound(1))
        Assert.Equal("a", data(1, 1))
        Assert.Null(data(1, 2))
        Assert.Equal(5, data(2, 2))

        Assert.False(ExcelHelper.ReadRange(Nothing, data))
    End Sub

    <Fact>
    Public Sub WriteRange_WritesOneCellOrABlockThroughResize()
        Dim ws = NewSheet(New Application())
        Dim one(1, 1) As Object
        one(1, 1) = "x"
        ' one runs from 0 to 1 in each dimension, so one(0, 0) is Nothing. I9 reads x only if
        ' WriteRange writes element (1, 1) for a single cell.
        Assert.True(ExcelHelper.WriteRange(ws.Cells(9, 9), one, 1, 1))
        Assert.Equal("x", ws.Cells(9, 9).Value)

        ws.Cells(1, 1).Value = 1
        ws.Cells(2, 3).Value = 6
        Dim block(,) As Object = Nothing
        ExcelHelper.ReadRange(ws.Range(ws.Cells(1, 1), ws.Cells(2, 3)), block)
        ' block is A1:C2 as a 2 by 3 array. At B5 it lands on B5:D6, so block(1, 1)=1 goes to B5,
        ' block(2, 3)=6 goes to D6, and row 7 stays empty.
        Assert.True(ExcelHelper.WriteRange(ws.Cells(5, 2), block, 2, 3))
        Assert.Equal(1, ws.Cells(5, 2).Value)
        Assert.Equal(6, ws.Cells(6, 4).Value)
        Assert.Null(ws.Cells(7, 4).Value)

        Assert.False(ExcelHelper.WriteRange(Nothing, one, 1, 1))
        Assert.False(ExcelHelper.WriteRange(ws.Cells(1, 1), Nothing, 1, 1))
    End Sub

    <Fact>
    Public Sub GetTargetWs_FindsTheSheetByWorkbookAndSheetName()
        Dim app As New Application()
        app.Workbooks.Add()
        Dim wb = app.Workbooks.Add()
        Dim target = wb.Worksheets.Add()
        target.Name = "Data"

        ' target was added to Book2 as Sheet2 and then renamed. Book1 holds only Sheet1.
        Assert.Same(target, ExcelHelper.GetTargetWs(app, "Book2", "Data"))
        Assert.Null(ExcelHelper.GetTargetWs(app, "Book1", "Data"))
        Assert.Null(ExcelHelper.GetTargetWs(app, "Book3", "Data"))
        Assert.Null(ExcelHelper.GetTargetWs(app, "Book2", "Other"))
        Assert.Null(ExcelHelper.GetTargetWs(CType(Nothing, Application), "Book2", "Data"))

        Assert.Same(target, ExcelHelper.GetTargetWs(wb, "Data"))
        Assert.Null(ExcelHelper.GetTargetWs(wb, "Other"))
    End Sub

    <Fact>
    Public Sub ConvertToLetter_GivesTheColumnLetters()
        Assert.Equal("A", ExcelHelper.ConvertToLetter(1))
        Assert.Equal("Z", ExcelHelper.ConvertToLetter(26))
        Assert.Equal("AA", ExcelHelper.ConvertToLetter(27))
        Assert.Equal("AZ", ExcelHelper.ConvertToLetter(52))
        ' 702 = 26 + 26 * 26 counts every one- and two-letter column, so it is the last two-letter
        ' one.
        Assert.Equal("ZZ", ExcelHelper.ConvertToLetter(702))
    End Sub

    <Fact>
    Public Sub GetExcelVersion_ByApp_ReadsTheVersionTextAsANumber()
        Dim app As New Application()
        Assert.Equal(16.0, ExcelHelper.GetExcelVersion_ByApp(app))
        ' Excel writes the version with a dot whatever the culture; in German the dot groups digits.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Assert.Equal(16.0, ExcelHelper.GetExcelVersion_ByApp(app))
        Finally
            ' Restoring the culture in Finally stops a failed assert from leaving de-DE on the
            ' thread for later tests.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        app.Version = "unknown"
        ' Text that isn't a number gives 0.0 rather than an exception.
        Assert.Equal(0.0, ExcelHelper.GetExcelVersion_ByApp(app))
    End Sub

    <Fact>
    Public Sub GetSelectionValid_KeepsThePartInsideTheUsedRange()
        Dim app As New Application()
        Dim ws = NewSheet(app)
        ws.Cells(2, 2).Value = "b2"
        ws.Cells(3, 3).Value = "c3"

        ' B1:C9 meets the used range B2:C3 in all of B2:C3, so four cells remain and valid(1, 1)
        ' is B2.
        ws.Range(ws.Cells(1, 2), ws.Cells(9, 3)).Select()
        Dim valid = ExcelHelper.GetSelectionValid(app)
        Assert.Equal(4, valid.Count)
        Assert.Equal("b2", valid(1, 1).Value)
        Assert.Equal("c3", valid(2, 2).Value)

        ' E5 lies below and right of B2:C3, so the intersection is empty.
        ws.Cells(5, 5).Select()
        Assert.Null(ExcelHelper.GetSelectionValid(app))

        ' A chart or shape is selected: the selection is no range.
        app.Selection = New Object()
        Assert.Null(ExcelHelper.GetSelectionValid(app))
    End Sub
End Class
