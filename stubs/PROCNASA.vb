' Stand-in for the suite's PROCNASA library: the user, the project settings and the globals that
' hold the logged-in user and the current project. CLS_USUARIO.Validar is the sign-in stand-in; it
' looks the user up in the store file of the current project (see CLS_Store).
Namespace LORVAVEX.PROCNASA.Classes
Public Class CLS_USUARIO
    Public Property ID As Integer
    Public Property Usuario As String

    ''' <summary>
    ''' Fills this user and returns True when the store's users hold that name and password.
    ''' </summary>
    Public Function Validar(ByVal usuario As String, ByVal password As String) As Boolean
        For Each r As DataRow In CLS_Store.Rows("Usuario")
            If CLS_Store.Value(r, "Nombre") = usuario AndAlso CLS_Store.Value(r, "Password") = password Then
                Me.ID = CInt(CLS_Store.Value(r, "ID"))
                Me.Usuario = usuario
                Return True
            End If
        Next
        Return False
    End Function
End Class
End Namespace

Namespace LORVAVEX.PROCNASA.BusinessLayer
Public Class CLS_Config99
    Public Property Proyecto As String
    ''' <summary>The store file (a DataSet XML file) of this project.</summary>
    Public Property Archivo As String
End Class
End Namespace

Namespace LORVAVEX.PROCNASA
Public Module [GLOBAL]
    ''' <summary>The logged-in user; Nothing until a login.</summary>
    Public gUsuario As Classes.CLS_USUARIO
    ''' <summary>The current project: MINETRA_DATA when set, else minetra.xml beside the program.</summary>
    Public gConfig As New BusinessLayer.CLS_Config99 With {
        .Proyecto = "MINETRA",
        .Archivo = If(Environment.GetEnvironmentVariable("MINETRA_DATA"), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "minetra.xml"))}
End Module

''' <summary>
''' Reads the current project's store file, a DataSet XML file with the tables Usuario (ID, Nombre,
''' Password), Dashboard (Id, Name) and DashboardVariable (DashboardId, Question).
''' </summary>
Public Class CLS_Store
    Public Shared Function Rows(ByVal table As String) As DataRow()
        Dim ds As New DataSet
        ds.ReadXml([GLOBAL].gConfig.Archivo)
        If Not ds.Tables.Contains(table) Then Return New DataRow() {}
        Return ds.Tables(table).Select()
    End Function

    ''' <summary>The row's value as text; Nothing where the row has none.</summary>
    Public Shared Function Value(ByVal r As DataRow, ByVal column As String) As String
        If Not r.Table.Columns.Contains(column) OrElse r.IsNull(column) Then Return Nothing
        Return CStr(r(column))
    End Function
End Class
End Namespace
