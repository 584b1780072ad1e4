Option Compare Text

Namespace Summary.CollectAlg
''' <summary>
''' Each constant's value is the user-facing name of a per-column calculation kind, so stored or
''' displayed text compares directly against these constants.
''' </summary>
Public Class FieldType
    ''' <summary>
    ''' 求和
    ''' </summary>
    Public Const CalSum = "求和"

    ''' <summary>
    ''' 连接
    ''' </summary>
    Public Const CalConnect = "连接"

    ''' <summary>
    ''' 连接（保留唯一值）
    ''' </summary>
    Public Const CalConnectNoRep = "连接（保留唯一值）"

    ''' <summary>
    ''' 连接（统计个数）
    ''' </summary>
    Public Const CalConnectCount = "连接（统计个数）"

    ''' <summary>
    ''' 首个
    ''' </summary>
    Public Const CalFirst = "首个出现值"

    ''' <summary>
    ''' 截止
    ''' </summary>
    Public Const CalEnd = "最后出现值"

    ''' <summary>
    ''' 计数
    ''' </summary>
    Public Const CalCount = "计数"

    ''' <summary>
    ''' 求平均值
    ''' </summary>
    Public Const CalAvg = "求平均值"

    ''' <summary>
    ''' 求最大数
    ''' </summary>
    Public Const CalMax = "求最大值"

    ''' <summary>
    ''' 求最小数
    ''' </summary>
    Public Const CalMin = "求最小值"

    ''' <summary>
    ''' Returns True only when str equals one of the ten kinds. Under Option Compare Text, "="
    ''' compares case-insensitively using the system locale.
    ''' </summary>
    Public Shared Function Contains(ByVal str As String) As Boolean
        Return FieldType.CalSum = str Or
               FieldType.CalConnect = str Or
               FieldType.CalFirst = str Or
               FieldType.CalEnd = str Or
               FieldType.CalCount = str Or
               FieldType.CalAvg = str Or
               FieldType.CalMax = str Or
               FieldType.CalMin = str Or
               FieldType.CalConnectCount = str Or
               FieldType.CalConnectNoRep = str
    End Function
End Class

Public Class FieldObj
    ''' <summary>
    ''' 字段名
    ''' </summary>
    Public name As String
    ''' <summary>
    ''' 字段类型
    ''' </summary>
    Public ftype As String
End Class
End Namespace
