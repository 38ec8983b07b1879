' Shows a modal login dialog for the given user over an owner form and reports True only when it
' closes with bSalir unset.
Imports LORVAVEX.MINETRA.WinForms.ABCP.Forms
Imports LORVAVEX.PROCNASA.Classes

Namespace ABCP.Classes
Public Class CLS_User
    Public Function Login(ByVal xUsr As CLS_USUARIO, ByVal OwnerForm As Form, Optional ByVal ChangeF9 As Boolean = False, Optional ByVal ConnF9 As LORVAVEX.PROCNASA.BusinessLayer.CLS_Config99 = Nothing, Optional ByVal ProjectName As String = "") As Boolean

        ' Using disposes the dialog on every exit path, including the early returns inside Try.
        Using ff As New xLogin(xUsr)
            ff.ConnF9 = ConnF9
            ff.ChangeProyectF9 = ChangeF9
            ff.ProjectName = ProjectName
            Try
                ff.ShowDialog(OwnerForm)
                If ff.bSalir Then
                    Return False
                End If
                Return True
            Catch ex As Exception
                ' An exception while showing the dialog is reported, then falls through to return
                ' False.
                MessageBox.Show(x.a(-747879692) & ex.Message)
            End Try
        End Using

        Return False
    End Function

End Class
End Namespace
