''' <summary>
''' Instance is one shared object, and with no Excel running it has no application and isn't
''' connected.
''' </summary>
Public Class ExcelConnectTests
    <Fact>
    Public Sub Instance_IsSharedAndAttachesToNoExcelWhenNoneRuns()
        Assert.Same(ExcelConnect.Instance, ExcelConnect.Instance)
        Assert.Null(ExcelConnect.Instance.GetXlApp())
        Assert.False(ExcelConnect.Instance.isExcelConnected())
    End Sub
End Class
