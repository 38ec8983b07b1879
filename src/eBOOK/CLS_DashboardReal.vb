' Shows a dashboard after collecting answers to its variables. The dashboard record and its
' variables are loaded through CLS_DashboardBAL. If the parameter check passes, each variable
' becomes a report question, and the answers are gathered by CLS_Report.LoadReportAnswers using
' MdiParent. The run is then logged and the dashboard form is shown modally. The integer result is
' 0 on every normal path, including cancellations and warnings, and -1 only when an exception is
' caught.
Imports LORVAVEX.MINETRA.CoreFoundation.eBook
Imports MinetraCore.eBook.TaskObjects.Common
Imports LORVAVEX.MINETRA.CoreFoundation
Imports LORVAVEX.MINETRA.CoreFoundation.Estuder


Namespace eBOOK
Public Class CLS_DashboardReal
#Region "Propiedades"

    Public Property Id() As Integer

    ''' <summary>
    ''' Recibe o retorna el Form que será el contenedor principal
    ''' </summary>
    Public Property MdiParent() As System.Windows.Forms.Form

    Public Property UrlDocumentation As String

    Public Property connectionString() As String = String.Empty
#End Region

    ''' <summary>
    ''' Delegates to the main overload with an empty answer list and returns its result.
    ''' </summary>
    Public Function PerformDashboard(ByVal DashboardId As Integer, ByVal SessionId As Integer) As Integer

        PerformDashboard = PerformDashboard(DashboardId, New ArrayList)


    End Function
    ''' <summary>
    ''' Muestra el dashboard indicado despues de solicitar sus parametros.
    ''' </summary>
    ''' <param name="DashboardId">identificador del dashboard.</param>
    ''' <returns>
    ''' 0: ejecucion realizada o cancelada.
    ''' -1: error al cargar el dashboard.
    ''' </returns>
    Public Function PerformDashboard(ByVal DashboardId As Integer, ByVal DashboardAnswers As ArrayList) As Integer
        Dim mSession As CoreFoundation.Estuder.BusinessLayer.CLS_Bitacora
        Dim mReportQuestions As List(Of CoreFoundation.eBook.EntityObjects.CLS_ReportQuestionInfo)
        Dim mDashboardFrm As Forms.DashboardForm
        Try
            ' A zero or negative id skips every lookup and only shows a warning, so the function
            ' returns 0.
            If DashboardId > 0 Then
                'continuar con la solicitud
                Dim mobjDashboard As CoreFoundation.eBook.BusinessLayer.InternalBooks.CLS_DashboardBAL
                Dim mDashboardInfo As CoreFoundation.eBook.EntityObjects.InternalBooks.CLS_DashboardInfo

                'Obtener el proyecto informacion.
                mobjDashboard = New CoreFoundation.eBook.BusinessLayer.InternalBooks.CLS_DashboardBAL
                mDashboardInfo = mobjDashboard.GetEntityObject(DashboardId)
                ' The variables are loaded before the dashboard is confirmed to exist. They are
                ' only read inside the parameter-check branch.
                Dim mvars As List(Of CoreFoundation.eBook.EntityObjects.InternalBooks.CLS_DashboardQuestionInfo) = mobjDashboard.GetDashboardsVariables(DashboardId)

                ' A Nothing result and an Id of 0 or less both count as a missing dashboard and
                ' give the same warning.
                If Not mDashboardInfo Is Nothing Then
                    If mDashboardInfo.Id > 0 Then

                        'Verifica si esta parametrizacion del proyecto completa.
                        If mobjDashboard.CheckParametersStatus(DashboardId) Then

                            'Inicializar preguntas de tipo reporte.
                            mReportQuestions = New List(Of CoreFoundation.eBook.EntityObjects.CLS_ReportQuestionInfo)

                            'Recorrer preguntas del proyecto.
                            For Each varInfo As CoreFoundation.eBook.EntityObjects.InternalBooks.CLS_DashboardQuestionInfo In mvars
                                ' Converts each dashboard variable to the report-question shape,
                                ' keeping the order of mvars. This lets the shared answer-loading
                                ' routine prompt for them.
                                mReportQuestions.Add(CoreFoundation.eBook.BusinessLayer.InternalBooks.CLS_DashboardBAL.GetAsReportQuestion(varInfo))
                            Next

                            'Log de sistema
                            mSession = New CoreFoundation.Estuder.BusinessLayer.CLS_Bitacora

                            'Pedir las variables

                            mDashboardFrm = New Forms.DashboardForm

                            mDashboardFrm.Text = mDashboardInfo.Name.Trim.ToUpper
                            mDashboardFrm.DashboardInfo = mDashboardInfo
                            ' Cancel starts as True and is handed to LoadReportAnswers. Execution
                            ' continues only if it is still True after that call; otherwise the
                            ' function exits with 0.
                            Dim Cancel As Boolean = True
                            mDashboardFrm.Answers = eBook.CLS_Report.LoadReportAnswers(MdiParent, mReportQuestions, DashboardAnswers, Cancel)
                            If Not Cancel Then
                                Exit Function
                            End If


                            'Log
                            mSession.PushBitacora(LORVAVEX.PROCNASA.[GLOBAL].gUsuario.ID, CoreFoundation.Estuder.EntityObjects.CLS_BitacoraInfo.eType.General, String.Format("Ejecucion de reporte: {0}", mDashboardFrm.DashboardInfo.Name))

                            'Ejecutar Reporte y Cerrar el formulario.
                            mDashboardFrm.ShowDialog()
                            ' ShowDialog does not dispose the form when it closes, so it is
                            ' disposed here once the modal dashboard returns.
                            mDashboardFrm.Dispose()
                            mDashboardFrm = Nothing
                        Else
                            'no cumple con los filtros.
                        End If

                    Else
                        'No existe el dashboard.
                        MessageBox.Show("No existe dashboard con identificador " & DashboardId & ".", "Generar dashboard: ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Else
                    'No existe el dashboard.
                    MessageBox.Show("No existe dashboard con identificador " & DashboardId & ".", "Generar dashboard: ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                MessageBox.Show("No fue seleccionado finguna tarea válida por ejecutar.", "Generar dashboard: ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            ' Exceptions from lookups, conversion, logging or the form are reported to the user,
            ' and the function then returns -1. The silent branch for failed parameters returns
            ' the default 0.
            MessageBox.Show(String.Format("Error al cargar el dashboard {0}.", ex.Message))
            Return -1
        End Try

    End Function


End Class
End Namespace
