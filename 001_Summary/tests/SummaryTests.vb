''' <summary>
''' Checks two lookups against fixed sets. FieldType.Contains must accept the ten listed kinds and
''' reject other text. ExcelErrorHelper.IsError must accept each ExcelErrorType code as an Integer
''' or as text, and reject the other values tried.
''' </summary>
Public Class SummaryTests
    <Fact>
    Public Sub FieldType_Contains_KnowsTheTenKinds()
        For Each kind In {FieldType.CalSum, FieldType.CalConnect, FieldType.CalConnectNoRep, FieldType.CalConnectCount,
                          FieldType.CalFirst, FieldType.CalEnd, FieldType.CalCount, FieldType.CalAvg,
                          FieldType.CalMax, FieldType.CalMin}
            Assert.True(FieldType.Contains(kind), kind)
        Next
        Assert.False(FieldType.Contains("求积"))
        Assert.False(FieldType.Contains(""))
    End Sub

    <Fact>
    Public Sub ExcelErrorHelper_IsError_KnowsTheSevenErrorCodes()
        For Each code As Integer In [Enum].GetValues(GetType(ExcelErrorHelper.ExcelErrorType))
            Assert.True(ExcelErrorHelper.IsError(code), code.ToString())
            ' Each code must also be recognised in its decimal string form.
            Assert.True(ExcelErrorHelper.IsError(code.ToString()), code.ToString())
        Next
        Assert.False(ExcelErrorHelper.IsError(Nothing))
        Assert.False(ExcelErrorHelper.IsError("#N/A"))
        Assert.False(ExcelErrorHelper.IsError(0))
        Assert.False(ExcelErrorHelper.IsError(-2146826247))
        ' This is a Long below Integer.MinValue, and the test expects False rather than an
        ' exception.
        Assert.False(ExcelErrorHelper.IsError(-2146826246L - Integer.MaxValue))
    End Sub
End Class
