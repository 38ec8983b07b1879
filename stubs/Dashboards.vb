' Stand-in for the suite's CoreFoundation library: the dashboards, their questions and the
' activity log, read from and written beside the current project's store file (see CLS_Store).
Imports LORVAVEX.PROCNASA
Imports LORVAVEX.MINETRA.CoreFoundation.eBook.EntityObjects
Imports LORVAVEX.MINETRA.CoreFoundation.eBook.EntityObjects.InternalBooks

Namespace LORVAVEX.MINETRA.CoreFoundation.eBook.EntityObjects
Public Class CLS_ReportQuestionInfo
    Public Property Question As String
End Class
End Namespace

Namespace LORVAVEX.MINETRA.CoreFoundation.eBook.EntityObjects.InternalBooks
Public Class CLS_DashboardInfo
    Public Property Id As Integer
    Public Property Name As String
End Class

Public Class CLS_DashboardQuestionInfo
    Public Property Question As String
End Class
End Namespace

Namespace LORVAVEX.MINETRA.CoreFoundation.eBook.BusinessLayer.InternalBooks
Public Class CLS_DashboardBAL
    ''' <summary>The dashboard with that Id, or Nothing where none has it.</summary>
    Public Function GetEntityObject(ByVal id As Integer) As CLS_DashboardInfo
        For Each r As DataRow In CLS_Store.Rows("Dashboard")
            If CLS_Store.Value(r, "Id") = CStr(id) Then
                Return New CLS_DashboardInfo With {.Id = id, .Name = CLS_Store.Value(r, "Name")}
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>The dashboard's variables in file order; empty for an unknown id.</summary>
    Public Function GetDashboardsVariables(ByVal id As Integer) As List(Of CLS_DashboardQuestionInfo)
        Dim vars As New List(Of CLS_DashboardQuestionInfo)
        For Each r As DataRow In CLS_Store.Rows("DashboardVariable")
            If CLS_Store.Value(r, "DashboardId") = CStr(id) Then
                vars.Add(New CLS_DashboardQuestionInfo With {.Question = CLS_Store.Value(r, "Question")})
            End If
        Next
        Return vars
    End Function

    ''' <summary>True when every variable of the dashboard has its question text.</summary>
    Public Function CheckParametersStatus(ByVal id As Integer) As Boolean
        Return GetDashboardsVariables(id).TrueForAll(Function(v) Not String.IsNullOrEmpty(v.Question))
    End Function

    Public Shared Function GetAsReportQuestion(ByVal var As CLS_DashboardQuestionInfo) As CLS_ReportQuestionInfo
        Return New CLS_ReportQuestionInfo With {.Question = var.Question}
    End Function
End Class
End Namespace

Namespace LORVAVEX.MINETRA.CoreFoundation.Estuder.EntityObjects
Public Class CLS_BitacoraInfo
    Public Enum eType
        General
    End Enum
End Class
End Namespace

Namespace LORVAVEX.MINETRA.CoreFoundation.Estuder.BusinessLayer
Public Class CLS_Bitacora
    ''' <summary>Appends one line (date and time, user id, type, text) to bitacora.log beside the store file.</summary>
    Public Sub PushBitacora(ByVal userId As Integer, ByVal type As EntityObjects.CLS_BitacoraInfo.eType, ByVal text As String)
        Dim file As String = Path.Combine(Path.GetDirectoryName(Path.GetFullPath([GLOBAL].gConfig.Archivo)), "bitacora.log")
        System.IO.File.AppendAllText(file, String.Join(vbTab, Date.Now.ToString("yyyy-MM-dd HH:mm:ss"), userId, type, text) & Environment.NewLine)
    End Sub
End Class
End Namespace
