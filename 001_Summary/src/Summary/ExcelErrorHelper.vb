' Decides whether a value equals one of the seven codes in ExcelErrorType, returning False for
' Nothing, non-numeric input or zero.
Imports NPOI.SS.UserModel
Imports Aspose.Cells

Namespace Summary
Public Class ExcelErrorHelper

    Public Enum ExcelErrorType As Integer
        ErrNull = -2146826288
        ErrDiv0 = -2146826281
        ErrValue = -2146826273
        ErrRef = -2146826265
        ErrName = -2146826259
        ErrNum = -2146826252
        ErrNA = -2146826246
    End Enum
    Public Shared Function IsError(ByVal v As Object)

        ' If Convert.ToInt32 throws, for example on 1E+20, execution continues with i still 0, so
        ' the result is False.
        On Error Resume Next
        If v Is Nothing Then Return False
        If Not IsNumeric(v) Then Return False

        Dim i As Integer = Convert.ToInt32(v)
        If i = 0 Then
            Return False
        ElseIf (i = ExcelErrorType.ErrDiv0) Or _
          (i = ExcelErrorType.ErrNA) Or _
          (i = ExcelErrorType.ErrName) Or _
          (i = ExcelErrorType.ErrNull) Or _
          (i = ExcelErrorType.ErrNum) Or _
          (i = ExcelErrorType.ErrRef) Or _
          (i = ExcelErrorType.ErrValue) Then
            ' Only exact enum members reach here; any other nonzero integer returns False.
            Return True
        Else
            Return False
        End If

    End Function
End Class
End Namespace
