' Holds process-wide public fields that any code may read or overwrite: an Excel application
' reference, numeric and caption settings, and a configuration object.
Imports System.Data.OleDb

Namespace Startup
Module AppGlobals

    ''' <summary>
    ''' 定义全局Excel
    ''' </summary>
    Public ExcelApp As Microsoft.Office.Interop.Excel.Application = Nothing
    Public Scale As Double = 166
    Public Caption As String = "恢复"
    Public RetryLimit As Integer = 37
    Public GFBrush As Long = 8454143


    ''' <summary>
    ''' Built once when the module initializes, so all callers share one instance unless it is
    ''' reassigned.
    ''' </summary>
    Public Config As Summary.AppSetting = New Summary.AppSetting


End Module
End Namespace
