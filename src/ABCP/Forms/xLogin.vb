Imports LORVAVEX.PROCNASA
Imports LORVAVEX.PROCNASA.Classes

Namespace ABCP.Forms
''' <summary>
''' Login dialog. Aceptar signs the user in against the current project's store; Salir, or closing
''' the window, leaves bSalir True. With ChangeProyectF9, F9 switches the current project to ConnF9.
''' </summary>
Public Class xLogin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The same object Validar fills becomes GLOBAL.gUsuario on success, so the caller's instance
    ''' is the logged-in user.
    ''' </summary>
    Private _usuario As CLS_USUARIO
    ''' <summary>
    ''' The Name values let Controls.Find locate these controls by name, which the tests rely on to
    ''' type and click.
    ''' </summary>
    Private WithEvents txtUsuario As New TextBox With {.Name = "txtUsuario", .Location = New Point(100, 15), .Width = 170}
    Private WithEvents txtPassword As New TextBox With {.Name = "txtPassword", .Location = New Point(100, 45), .Width = 170, .UseSystemPasswordChar = True}
    Private WithEvents btnAceptar As New Button With {.Name = "btnAceptar", .Text = "Aceptar", .Location = New Point(100, 80)}
    Private WithEvents btnSalir As New Button With {.Name = "btnSalir", .Text = "Salir", .Location = New Point(195, 80)}

    Public Property ConnF9 As LORVAVEX.PROCNASA.BusinessLayer.CLS_Config99
    Public Property ChangeProyectF9 As Boolean
    Public Property ProjectName As String
    ''' <summary>
    ''' Starts True so every way of closing the dialog reads as quitting, except the Aceptar path
    ''' that clears it.
    ''' </summary>
    Public Property bSalir As Boolean = True

    Public Sub New(ByVal xUsr As CLS_USUARIO)
        _usuario = xUsr
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(290, 120)
        ' Enter in either text box triggers Aceptar.
        Me.AcceptButton = btnAceptar
        Me.Controls.AddRange(New Control() {New Label With {.Text = "Usuario", .Location = New Point(15, 18), .AutoSize = True}, txtUsuario,
                                            New Label With {.Text = "Contraseña", .Location = New Point(15, 48), .AutoSize = True}, txtPassword,
                                            btnAceptar, btnSalir})
    End Sub

    Private Sub xLogin_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' The caption is set at Load, not in the constructor, because ProjectName is assigned
        ' after construction; a project Uno gives the title Uno.
        Me.Text = ProjectName
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAceptar.Click
        ' The user name is trimmed, so " " counts as empty, but the password is passed as typed;
        ' any warning leaves the dialog open for another try.
        If txtUsuario.Text.Trim = String.Empty Then
            MessageBox.Show("Escriba el usuario.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf Not _usuario.Validar(txtUsuario.Text.Trim, txtPassword.Text) Then
            MessageBox.Show("Usuario o contraseña incorrectos.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' The user is published and bSalir cleared before Close, so the caller sees success
            ' once ShowDialog returns.
            [GLOBAL].gUsuario = _usuario
            bSalir = False
            Me.Close()
        End If
    End Sub

    Private Sub btnSalir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' ProcessCmdKey runs before the focused text box handles the key, so F9 works from any
    ''' control; after the switch, Validar reads the new project's store, and in LoginTests, eva/x
    ''' then validates against Dos.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If keyData = Keys.F9 AndAlso ChangeProyectF9 AndAlso ConnF9 IsNot Nothing Then
            [GLOBAL].gConfig = ConnF9
            ProjectName = ConnF9.Proyecto
            Me.Text = ProjectName
            ' True consumes the F9 press; with F9 disabled or no ConnF9, the key goes on to the
            ' base handling and nothing changes.
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
End Class
End Namespace
