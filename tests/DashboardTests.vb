Imports LORVAVEX.MINETRA.WinForms.eBOOK
Imports LORVAVEX.PROCNASA
Imports LORVAVEX.PROCNASA.Classes

''' <summary>
''' xUnit builds a new instance for each test, so every test starts from a fresh store and user 7.
''' </summary>
Public Class DashboardTests
    Public Sub New()
        ' Dashboard 1 (Ventas) has the questions Año and Mes; dashboard 3 (Roto) has one variable
        ' with no Question, so its parameters check fails.
        Crear("Uno", "<Dashboard><Id>1</Id><Name>Ventas</Name></Dashboard><Dashboard><Id>3</Id><Name>Roto</Name></Dashboard>" &
              "<DashboardVariable><DashboardId>1</DashboardId><Question>Año</Question></DashboardVariable>" &
              "<DashboardVariable><DashboardId>1</DashboardId><Question>Mes</Question></DashboardVariable>" &
              "<DashboardVariable><DashboardId>3</DashboardId></DashboardVariable>")
        ' Must come after Crear, which resets gUsuario to Nothing.
        [GLOBAL].gUsuario = New CLS_USUARIO With {.ID = 7}
    End Sub

    ''' <summary>
    ''' Types each value into txtRespuesta0, txtRespuesta1 and so on, the box names the parameters
    ''' dialog uses, then presses Aceptar.
    ''' </summary>
    Private Shared Function Responder(ByVal ParamArray valores() As String) As Action(Of Form)
        Return Sub(f)
                   For i As Integer = 0 To valores.Length - 1
                       Respuestas.Type(f, "txtRespuesta" & i, valores(i))
                   Next
                   Respuestas.Click(f, "btnAceptar")
               End Sub
    End Function

    <Fact>
    Public Sub AnsweredDashboardIsLoggedAndShown()
        Dim shown As New List(Of String)
        ' The first step answers the Parámetros dialog; the second reads the answers off the
        ' dashboard window and closes it so PerformDashboard can return.
        Using r As New Respuestas(Responder("2026", "Marzo"), Sub(f)
                                                                  shown.AddRange(CType(f.Controls.Find("lstAnswers", True)(0), ListBox).Items.Cast(Of String))
                                                                  f.Close()
                                                              End Sub)
            Assert.Equal(0, New CLS_DashboardReal().PerformDashboard(1, 0))
            ' The dashboard window's caption is expected to be the dashboard name in upper case.
            Assert.Equal({"Form: Parámetros", "DashboardForm: VENTAS"}, r.Titles)
        End Using
        Assert.Equal({"2026", "Marzo"}, shown)
        Dim lines = Bitacora()
        Assert.Single(lines)
        ' The log line holds the user id between tabs and ends with the report text and the
        ' dashboard's own name.
        Assert.Contains(vbTab & "7" & vbTab, lines(0))
        Assert.EndsWith("Ejecucion de reporte: Ventas", lines(0))
    End Sub

    ''' <summary>
    ''' Neither id exists in the store, so a warning is expected instead of any dialog; the result
    ''' is still 0 and nothing is logged.
    ''' </summary>
    <Theory>
    <InlineData(0)>
    <InlineData(99)>
    Public Sub MissingDashboardWarns(ByVal id As Integer)
        Using r As New Respuestas(Respuestas.Cerrar)
            Assert.Equal(0, New CLS_DashboardReal().PerformDashboard(id, 0))
            Assert.Equal({"MessageBoxForm: Generar dashboard: "}, r.Titles)
        End Using
        Assert.Empty(Bitacora())
    End Sub

    <Fact>
    Public Sub CancelledQuestionsShowNothing()
        ' Cancelar ends the run with 0, no dashboard window and no log line.
        Using r As New Respuestas(Sub(f) Respuestas.Click(f, "btnCancelar"), Respuestas.Cerrar)
            Assert.Equal(0, New CLS_DashboardReal().PerformDashboard(1, 0))
            Assert.Equal({"Form: Parámetros"}, r.Titles)
        End Using
        Assert.Empty(Bitacora())
    End Sub

    <Fact>
    Public Sub IncompleteParametersShowNothing()
        Using r As New Respuestas(Respuestas.Cerrar)
            ' An incomplete dashboard opens no window at all, not even the parameters dialog.
            Assert.Equal(0, New CLS_DashboardReal().PerformDashboard(3, 0))
            Assert.Empty(r.Titles)
        End Using
        Assert.Empty(Bitacora())
    End Sub

    <Fact>
    Public Sub NoUserLoggedInFails()
        ' With no user, the questions are still asked and a second window follows, and the result
        ' is -1.
        [GLOBAL].gUsuario = Nothing
        Using r As New Respuestas(Responder("2026", "Marzo"), Respuestas.Cerrar)
            Assert.Equal(-1, New CLS_DashboardReal().PerformDashboard(1, 0))
            Assert.Equal(2, r.Titles.Count)
        End Using
    End Sub
End Class
