Imports LORVAVEX.MINETRA.WinForms.ABCP.Classes
Imports LORVAVEX.PROCNASA
Imports LORVAVEX.PROCNASA.Classes

Public Class LoginTests
    ''' <summary>
    ''' A single user, id 7, with name luis and password pw.
    ''' </summary>
    Private Const Usuarios As String = "<Usuario><ID>7</ID><Nombre>luis</Nombre><Password>pw</Password></Usuario>"

    ''' <summary>
    ''' Fills the login fields by the names xLogin gives them, then presses Aceptar.
    ''' </summary>
    Private Shared Function Entrar(ByVal usuario As String, ByVal password As String) As Action(Of Form)
        Return Sub(f)
                   Respuestas.Type(f, "txtUsuario", usuario)
                   Respuestas.Type(f, "txtPassword", password)
                   Respuestas.Click(f, "btnAceptar")
               End Sub
    End Function

    <Fact>
    Public Sub GoodCredentialsLogIn()
        Crear("Uno", Usuarios)
        Dim usr As New CLS_USUARIO
        Using r As New Respuestas(Entrar("luis", "pw"))
            Assert.True(New CLS_User().Login(usr, Nothing, ProjectName:="Uno"))
            Assert.Equal({"xLogin: Uno"}, r.Titles)
        End Using
        ' Login publishes the very instance it was passed.
        Assert.Same(usr, [GLOBAL].gUsuario)
        Assert.Equal(7, [GLOBAL].gUsuario.ID)
    End Sub

    <Fact>
    Public Sub WrongPasswordStaysOpenThenSalirQuits()
        Crear("Uno", Usuarios)
        ' Respuestas records a form each time a different one comes on top, so after the warning
        ' box closes, the login dialog is recorded again and Salir quits it: three titles.
        Using r As New Respuestas(Entrar("luis", "mal"), Respuestas.Cerrar, Sub(f) Respuestas.Click(f, "btnSalir"))
            Assert.False(New CLS_User().Login(New CLS_USUARIO, Nothing))
            Assert.Equal(3, r.Titles.Count)
            Assert.StartsWith("MessageBox", r.Titles(1))
            Assert.StartsWith("xLogin", r.Titles(2))
        End Using
        Assert.Null([GLOBAL].gUsuario)
    End Sub

    <Fact>
    Public Sub EmptyUserWarnsThenClosingQuits()
        Crear("Uno", Usuarios)
        ' " " is trimmed to empty and warned about; the third step closes the dialog itself, which
        ' counts as quitting.
        Using r As New Respuestas(Entrar(" ", "pw"), Respuestas.Cerrar, Respuestas.Cerrar)
            Assert.False(New CLS_User().Login(New CLS_USUARIO, Nothing))
            Assert.StartsWith("MessageBox", r.Titles(1))
        End Using
        Assert.Null([GLOBAL].gUsuario)
    End Sub

    <Fact>
    Public Sub F9MovesToConnF9ProjectOnlyWhenAllowed()
        ' Dos is created first, so Uno, created second, is the current project and Dos serves only
        ' as the F9 target.
        Dim otro = Crear("Dos", "<Usuario><ID>9</ID><Nombre>eva</Nombre><Password>x</Password></Usuario>")
        Dim uno = Crear("Uno", Usuarios)
        Dim f9 As Action(Of Form) = Sub(f)
                                        ' A WM_KEYDOWN for F9 sent through PreProcessMessage
                                        ' reaches the form's ProcessCmdKey as a real key press
                                        ' would.
                                        f.Controls.Find("txtUsuario", True)(0).PreProcessMessage(New Message With {.Msg = &H100, .WParam = New IntPtr(Keys.F9)})
                                        Entrar("eva", "x")(f)
                                    End Sub
        Using r As New Respuestas(f9, Respuestas.Cerrar, Respuestas.Cerrar)
            ' With F9 disabled, eva is looked up in Uno's store and fails; the warning and then
            ' the dialog are closed, and the current project stays Uno.
            Assert.False(New CLS_User().Login(New CLS_USUARIO, Nothing, False, otro, "Uno"))
        End Using
        Assert.Same(uno, [GLOBAL].gConfig)

        Using r As New Respuestas(f9)
            ' With F9 allowed, the switch to Dos makes eva/x valid, and Dos remains the current
            ' project after login.
            Assert.True(New CLS_User().Login(New CLS_USUARIO, Nothing, True, otro, "Uno"))
            Assert.Equal(9, [GLOBAL].gUsuario.ID)
        End Using
        Assert.Same(otro, [GLOBAL].gConfig)
    End Sub
End Class
