Imports LORVAVEX.PROCNASA
Imports LORVAVEX.PROCNASA.BusinessLayer

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal windows that the code under test opens: each time another form comes on top,
''' the next step runs on it. Titles records each answered form as "TypeName: caption".
''' </summary>
Public Class Respuestas
    Implements IDisposable

    Private WithEvents _timer As New Timer With {.Interval = 50}
    Private ReadOnly _steps As Queue(Of Action(Of Form))
    Private _last As Form
    Public ReadOnly Titles As New List(Of String)

    Public Sub New(ByVal ParamArray steps() As Action(Of Form))
        _steps = New Queue(Of Action(Of Form))(steps)
        _timer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
        If Application.OpenForms.Count = 0 OrElse _steps.Count = 0 Then Return
        Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        If top Is _last OrElse Not top.Visible Then Return
        _last = top
        Titles.Add(top.GetType().Name & ": " & top.Text)
        Dim [step] As Action(Of Form) = _steps.Dequeue()
        top.BeginInvoke([step], top)
    End Sub

    Public Shared Sub Type(ByVal f As Form, ByVal name As String, ByVal text As String)
        f.Controls.Find(name, True)(0).Text = text
    End Sub

    Public Shared Sub Click(ByVal f As Form, ByVal name As String)
        CType(f.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    Public Shared ReadOnly Cerrar As Action(Of Form) = Sub(f) f.Close()

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class

''' <summary>Writes a store file of the test's own in a new folder and makes it the current project's.</summary>
Public Module Almacen
    Public Function Crear(ByVal proyecto As String, ByVal contenido As String) As CLS_Config99
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        Dim cfg As New CLS_Config99 With {.Proyecto = proyecto, .Archivo = Path.Combine(dir, "store.xml")}
        File.WriteAllText(cfg.Archivo, "<Minetra>" & contenido & "</Minetra>")
        [GLOBAL].gConfig = cfg
        [GLOBAL].gUsuario = Nothing
        Return cfg
    End Function

    Public Function Bitacora() As String()
        Dim file As String = Path.Combine(Path.GetDirectoryName([GLOBAL].gConfig.Archivo), "bitacora.log")
        Return If(System.IO.File.Exists(file), System.IO.File.ReadAllLines(file), New String() {})
    End Function
End Module
