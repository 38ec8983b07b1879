Imports LORVAVEX.MINETRA.WinForms.ABCP.Classes
Imports LORVAVEX.MINETRA.WinForms.eBOOK
Imports LORVAVEX.PROCNASA.BusinessLayer
Imports LORVAVEX.PROCNASA.Classes

''' <summary>
''' Example host of the library: logs in (F9 moves to the project in pruebas.xml), then shows a few
''' template fields and runs the dashboard whose id is typed.
''' </summary>
Module Program
    ''' <summary>
    ''' Login must succeed before MainForm is built, because its constructor reads the name of the
    ''' user that login stores in GLOBAL.gUsuario.
    ''' </summary>
    Sub Main()
        Application.EnableVisualStyles()
        ' pruebas.xml, beside the executable, becomes the current project only if F9 is pressed in
        ' the login dialog; until then the default project stays current.
        Dim pruebas As New CLS_Config99 With {.Proyecto = "MINETRA Pruebas", .Archivo = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "pruebas.xml")}
        ' The third and fourth arguments allow F9 and give its target project, and the last is the
        ' dialog's title, as LoginTests show; a False result (Salir or closing the dialog) ends
        ' the program before any window runs.
        If Not New CLS_User().Login(New CLS_USUARIO, Nothing, True, pruebas, "MINETRA") Then Return
        Application.Run(New MainForm)
    End Sub
End Module

Public Class MainForm
    Inherits Form

    Private dashboard As New CLS_DashboardReal
    ''' <summary>
    ''' The ImageList starts empty and the constructor fills it, so icon indices are valid only
    ''' after the loop below.
    ''' </summary>
    Private lstCampos As New ListView With {.View = View.Details, .Dock = DockStyle.Fill, .SmallImageList = New ImageList}
    Private txtId As New TextBox With {.Text = "1", .Width = 60, .Location = New Point(100, 8)}
    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on btnAbrir_Click can attach to it.
    ''' </summary>
    Private WithEvents btnAbrir As New Button With {.Text = "Abrir", .Location = New Point(170, 6)}

    Public Sub New()
        Me.Text = "MINETRA - " & LORVAVEX.PROCNASA.[GLOBAL].gUsuario.Usuario
        Me.ClientSize = New Size(420, 260)
        dashboard.MdiParent = Me
        ' Color order is icon index order: SteelBlue 0 for Entrada, SeaGreen 1 for Lista
        ' Seleccion, Orange 2 for Multiseleccion, Purple 3 for Condicional and Gray 4 for Fecha,
        ' the indices ListViewItemTests expect.
        For Each c As Color In {Color.SteelBlue, Color.SeaGreen, Color.Orange, Color.Purple, Color.Gray}
            Dim bmp As New Bitmap(16, 16)
            Graphics.FromImage(bmp).Clear(c)
            lstCampos.SmallImageList.Images.Add(bmp)
        Next
        ' The item text is the field's Descripcion, and sub-item 1, shown under Sección, reads
        ' Plantilla in ListViewItemTests.
        lstCampos.Columns.Add("Campo", 200)
        lstCampos.Columns.Add("Sección", 150)
        For Each ctrl As CLS_Controles In {New CLS_Controles With {.Descripcion = "Cliente", .TipoCampo = "Entrada"},
                                           New CLS_Controles With {.Descripcion = "Estado", .TipoCampo = "Lista Seleccion"}}
            ' A new item is needed for each field: adding one item a second time throws
            ' ArgumentException.
            Dim item As New CLS_ListViewItem(False)
            item.setPropertiesAsThisControl(ctrl)
            item.addItem(lstCampos)
        Next
        For Each col As CLS_TextBoxColumn In {New CLS_TextBoxColumn With {.Descripcion = "Productos", .TipoCampo = "Multiseleccion", .NombreColumna = "colProductos"},
                                              New CLS_TextBoxColumn With {.Descripcion = "Fecha", .TipoCampo = "Condicional", .NombreColumna = "colFecha"}}
            Dim item As New CLS_ListViewItem(False)
            item.setPropertiesAsThisColumn(col)
            item.addItem(lstCampos)
        Next
        Dim barra As New Panel With {.Dock = DockStyle.Top, .Height = 36}
        barra.Controls.AddRange(New Control() {New Label With {.Text = "Dashboard", .Location = New Point(10, 11), .AutoSize = True}, txtId, btnAbrir})
        ' The list goes in before the bar because WinForms docks the last-added control first: the
        ' bar takes the top 36 pixels and the list fills the rest, instead of covering the bar.
        Me.Controls.AddRange(New Control() {lstCampos, barra})
    End Sub

    Private Sub btnAbrir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAbrir.Click
        Dim id As Integer
        ' A failed parse leaves id at 0; for example, "abc" runs dashboard 0, which the tests show
        ' gives a "Generar dashboard" warning and no log line.
        Integer.TryParse(txtId.Text, id)
        ' The result, 0 or -1 when no user is logged in per DashboardTests, is ignored here.
        dashboard.PerformDashboard(id, 0)
    End Sub
End Class
