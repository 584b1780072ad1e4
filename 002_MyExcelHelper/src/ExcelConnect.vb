' Keeps one process-wide link to an already running Excel. The single instance is created on first
' use of Instance, and all state lives in Shared fields. GetXlApp attaches on its first call and
' caches the application. After that it returns the cached object without checking again.
' isExcelConnected reports the outcome of the last attach attempt.
Imports Microsoft.Office.Interop.Excel
Partial Public Class ExcelConnect
    Private Shared m_App As Application = Nothing
    Private Shared m_Connected As Boolean = False
    Private Shared m_Instance As ExcelConnect = Nothing
    Private Shared m_UserWorkbooks As List(Of Object) = Nothing

    Private Sub New()
        ' Runs once, when Instance first builds the object, so the list starts empty.
        m_UserWorkbooks = New List(Of Object)
    End Sub

    Public Shared ReadOnly Property Instance() As ExcelConnect
        Get
            If m_Instance Is Nothing Then
                m_Instance = New ExcelConnect()
            End If

            Return m_Instance
        End Get
    End Property

    Public Function GetXlApp() As Application
        ' A failed attach leaves m_App as Nothing, so the next call tries again.
        If m_App Is Nothing Then
            If AttachExcel() = False Then  'try attaching to an existing instance
                Return Nothing
            End If
        End If
        Return m_App
    End Function

    Public Function isExcelConnected() As Boolean
        Return m_Connected
    End Function

    Private Function AttachExcel() As Boolean
        ' Only an Excel that is already running is attached; none is started here.
        Try
            m_App = GetObject(, "Excel.Application")
            ' GetObject with no path binds to a running instance, and the Catch covers the case
            ' where none is running.
            m_Connected = m_App IsNot Nothing
        Catch
            m_Connected = False
        End Try
        Return m_Connected
    End Function


End Class
