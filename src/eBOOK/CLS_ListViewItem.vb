' Wraps one field definition of a template as a WinForms ListView row, so a list can show fields
' while each row keeps the field's full settings. A new item gets defaults in the constructor, is
' filled from a CLS_Controles or a CLS_TextBoxColumn by one of the two copy methods, and is then
' placed in a ListView by addItem. addItem reads Descripcion, TipoCampo and TipoSec only once, to
' set the caption, icon and second column, so the copy step must come first. Most yes/no settings
' are held as strings, defaulting to "No", rather than as Booleans.
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Namespace eBOOK
Public Class CLS_ListViewItem
    Inherits System.Windows.Forms.ListViewItem


    ''' <summary>
    ''' Set only by addItem; it is the ListView this row was added to, and stays Nothing until then.
    ''' </summary>
    Private _lstView As ListView
    Private _ID As Integer
    ''' <summary>
    ''' The String.Empty initializers mean these settings never start as Nothing, which matters for
    ''' the Trim calls in addItem on TipoCampo and TipoSec.
    ''' </summary>
    Private _Descrip As String = String.Empty
    Private _Obligatorio As String = String.Empty
    Private _Configuracion As Integer
    Private _Campo_Padre As String = String.Empty
    Private _Campo_Filtro As String = String.Empty
    Private _Tabla_BNG As Integer
    Private _Nombre_Campo_BNG As String = String.Empty
    Private _Es_Campo_Llave_BNG As String = String.Empty
    Private _ID_Plantilla As Integer
    Private _TipoCampo As String = String.Empty
    Private _TipoSec As String = String.Empty
    Private _Oculto As String = String.Empty
    Private _Multilinea As Boolean

    Private _Password As String = String.Empty
    Private _TablaPassword As Integer
    Private _Longitud As Integer
    Private _Validacion As String = String.Empty
    Private _TabIndex As Integer
    Private _ID_Datos As Integer
    Private _nombreColumna As String = String.Empty
    ''' <summary>
    ''' Fields from here without an initializer start as Nothing; the constructor replaces most of
    ''' them with "No" or String.Empty.
    ''' </summary>
    Private _webService As String
    Private _Duplicado As String
    Private _Multiple As String

    Private _Formula As String
    Private _Letra As String = String.Empty
    Private _ordenCalculo As Integer

    Private _Width As Integer
    Private _SoloLectura As String = String.Empty
    Private _esCampoBase As String
    Private _Relacional As String
    ''' <summary>
    ''' Backs Nombre, which is separate from the inherited ListViewItem.Name. The constructor does
    ''' not set it, so it stays Nothing until a copy method or caller assigns it.
    ''' </summary>
    Private _nombre As String
    Private _documentacion As String
    ''' <summary>
    ''' Backs the idMaximo property; the field and the property have different names.
    ''' </summary>
    Private _consecutivo As Integer
    Private _ValidacionEspecial As String
    Private _FuncionEspecial As String
    Private _FuncionAutomatica As String
    ''' <summary>
    ''' Backs the LinkaVista property.
    ''' </summary>
    Private _Vista As Integer
    Private _HourType As Boolean = False
    ''' <summary>
    ''' Neither copy method reads or writes this field, so it keeps the constructor's 0 unless set
    ''' directly.
    ''' </summary>
    Private _FieldIsEmail As Integer = 0

    ''' <summary>
    ''' No initializer, constructor line or copy method sets this field, so LinkToBook is 0 unless a
    ''' caller assigns it.
    ''' </summary>
    Private _LinkToBook As Integer

    ''' <summary>
    ''' Sets the defaults for a field that has not yet been copied from a source: every flag is
    ''' "No", text settings are empty, Longitud is 50, Width is 112, and LinkaVista, Multilinea and
    ''' FieldIsEmail are off or zero. The esVista argument is not read here.
    ''' </summary>
    Public Sub New(ByVal esVista As Boolean)

        Me.Obligatorio = "No"
        Me.EsCampoBase = "No"
        Me.Oculto = "No"
        Me.SoloLectura = "No"
        Me.Relacional = "No"
        ' Longitud and Width are only stored on this object; nothing in this class applies them to
        ' the ListView or its columns.
        Me.Longitud = 50
        Me.WebService = String.Empty
        Me.Duplicado = "No"
        Me.Multiple = "No"
        Me.Formula = String.Empty
        Me.Documentacion = String.Empty
        Me.ValidacionEspecial = String.Empty
        Me.FuncionEspecial = String.Empty
        ' FuncionAutomatica is a flag and defaults to "No", unlike FuncionEspecial just above,
        ' which defaults to empty text.
        Me.FuncionAutomatica = "No"
        Me.Width = 112
        Me.LinkaVista = 0
        Me.Multilinea = False
        Me.FieldIsEmail = 0

    End Sub
    Public Property ID() As Integer

        Get
            Return Me._ID
        End Get

        Set(ByVal value As Integer)
            Me._ID = value
        End Set

    End Property

    Public Property Descripcion() As String

        Get
            Return _Descrip
        End Get

        Set(ByVal value As String)
            Me._Descrip = value
        End Set

    End Property
    ''' <summary>
    ''' Holds the "No"-style flag as text. It is copied as-is from the source object, so any other
    ''' spelling the source uses is kept unchanged.
    ''' </summary>
    Public Property Obligatorio() As String

        Get
            Return Me._Obligatorio
        End Get

        Set(ByVal value As String)
            Me._Obligatorio = value
        End Set

    End Property
    Public Property Configuracion() As Integer

        Get
            Return _Configuracion
        End Get

        Set(ByVal value As Integer)
            Me._Configuracion = value
        End Set

    End Property
    Public Property Campo_Padre() As String

        Get
            Return Me._Campo_Padre
        End Get

        Set(ByVal value As String)
            Me._Campo_Padre = value
        End Set

    End Property
    Public Property Campo_Filtro() As String

        Get
            Return Me._Campo_Filtro
        End Get

        Set(ByVal value As String)
            Me._Campo_Filtro = value
        End Set

    End Property

    Public Property Tabla_BNG() As Integer

        Get
            Return Me._Tabla_BNG
        End Get

        Set(ByVal value As Integer)
            Me._Tabla_BNG = value
        End Set

    End Property
    Public Property Nombre_Campo_BNG() As String

        Get
            Return Me._Nombre_Campo_BNG
        End Get

        Set(ByVal value As String)
            Me._Nombre_Campo_BNG = value
        End Set

    End Property
    Public Property Es_Campo_Llave_BNG() As String

        Get
            Return Me._Es_Campo_Llave_BNG
        End Get

        Set(ByVal value As String)
            Me._Es_Campo_Llave_BNG = value
        End Set

    End Property
    Public Property ID_Plantilla() As Integer

        Get
            Return Me._ID_Plantilla
        End Get

        Set(ByVal value As Integer)
            Me._ID_Plantilla = value
        End Set

    End Property
    Public Property TipoCampo() As String

        Get
            Return Me._TipoCampo
        End Get

        Set(ByVal value As String)
            Me._TipoCampo = value
        End Set

    End Property
    Public Property TipoSec() As String

        Get
            Return Me._TipoSec
        End Get

        Set(ByVal value As String)
            Me._TipoSec = value
        End Set

    End Property
    Public Property Oculto() As String

        Get
            Return Me._Oculto
        End Get
        Set(ByVal value As String)

            Me._Oculto = value

        End Set

    End Property
    Public Property Password() As String

        Get
            Return Me._Password
        End Get

        Set(ByVal value As String)
            Me._Password = value
        End Set

    End Property
    Public Property TablaPassword() As Integer

        Get
            Return Me._TablaPassword
        End Get

        Set(ByVal value As Integer)
            Me._TablaPassword = value
        End Set

    End Property
    Public Property Longitud() As Integer

        Get
            Return Me._Longitud
        End Get

        Set(ByVal value As Integer)
            Me._Longitud = value
        End Set

    End Property
    Public Property Validacion() As String

        Get
            Return Me._Validacion
        End Get

        Set(ByVal value As String)
            Me._Validacion = value
        End Set

    End Property
    ''' <summary>
    ''' A plain stored value that travels with the field definition; ListViewItem has no tab order,
    ''' and this class never applies it to any control.
    ''' </summary>
    Public Property TabIndex() As Integer

        Get
            Return Me._TabIndex
        End Get

        Set(ByVal value As Integer)
            Me._TabIndex = value
        End Set

    End Property
    Public Property ID_Datos() As Integer

        Get
            Return Me._ID_Datos
        End Get

        Set(ByVal value As Integer)
            Me._ID_Datos = value
        End Set

    End Property

    Public Property NombreColumna() As String

        Get
            Return Me._nombreColumna
        End Get

        Set(ByVal value As String)
            Me._nombreColumna = value
        End Set

    End Property
    Public Property WebService() As String

        Get
            Return Me._webService
        End Get

        Set(ByVal value As String)
            Me._webService = value
        End Set

    End Property
    Public Property Duplicado() As String

        Get
            Return Me._Duplicado
        End Get

        Set(ByVal value As String)
            Me._Duplicado = value
        End Set

    End Property
    Public Property Multiple() As String

        Get
            Return Me._Multiple
        End Get

        Set(ByVal value As String)
            Me._Multiple = value
        End Set

    End Property


    Public Property Formula() As String
        Get
            Return Me._Formula
        End Get

        Set(ByVal value As String)
            Me._Formula = value
        End Set

    End Property
    Public Property Letra() As String

        Get
            Return Me._Letra
        End Get

        Set(ByVal value As String)
            Me._Letra = value
        End Set

    End Property
    Public Property OrdenCalculo() As Integer
        Get
            Return _ordenCalculo
        End Get

        Set(ByVal value As Integer)
            _ordenCalculo = value
        End Set
    End Property
    ''' <summary>
    ''' This is the field's own stored width, not the ListView column width; addItem does not use
    ''' it.
    ''' </summary>
    Public Property Width() As Integer

        Get
            Return Me._Width
        End Get

        Set(ByVal value As Integer)
            Me._Width = value
        End Set
    End Property
    Public Property SoloLectura() As String

        Get
            Return Me._SoloLectura
        End Get

        Set(ByVal value As String)
            Me._SoloLectura = value
        End Set

    End Property
    Public Property EsCampoBase() As String

        Get
            Return Me._esCampoBase
        End Get

        Set(ByVal value As String)
            Me._esCampoBase = value
        End Set

    End Property
    Public Property Relacional() As String

        Get
            Return Me._Relacional
        End Get

        Set(ByVal value As String)
            Me._Relacional = value
        End Set

    End Property
    Public Property Nombre() As String
        Get
            Return Me._nombre
        End Get
        Set(ByVal value As String)
            Me._nombre = value
        End Set
    End Property
    Public Property Documentacion() As String
        Get
            Return Me._documentacion
        End Get
        Set(ByVal value As String)
            Me._documentacion = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes _consecutivo. Both copy methods fill it from the source's idMaximo.
    ''' </summary>
    Public Property idMaximo() As Integer
        Get
            Return Me._consecutivo
        End Get
        Set(ByVal value As Integer)
            Me._consecutivo = value
        End Set
    End Property

    Public Property ValidacionEspecial() As String
        Get
            Return _ValidacionEspecial
        End Get
        Set(ByVal value As String)
            _ValidacionEspecial = value
        End Set
    End Property
    Public Property FuncionEspecial() As String
        Get
            Return _FuncionEspecial
        End Get
        Set(ByVal value As String)
            _FuncionEspecial = value
        End Set
    End Property

    Public Property FuncionAutomatica() As String
        Get
            Return _FuncionAutomatica
        End Get
        Set(ByVal value As String)
            _FuncionAutomatica = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes _Vista. The constructor starts it at 0.
    ''' </summary>
    Public Property LinkaVista() As Integer
        Get
            Return _Vista
        End Get
        Set(ByVal value As Integer)
            _Vista = value
        End Set
    End Property



    Public Property Multilinea() As Boolean

        Get
            Return Me._Multilinea
        End Get
        Set(ByVal value As Boolean)

            Me._Multilinea = value

        End Set

    End Property
    Public Property HourType() As Boolean
        Get
            Return _HourType
        End Get
        Set(ByVal value As Boolean)
            _HourType = value
        End Set
    End Property

    Public Property FieldIsEmail() As Integer
        Get
            Return _FieldIsEmail
        End Get
        Set(ByVal value As Integer)
            _FieldIsEmail = value
        End Set
    End Property


    Public Property LinkToBook() As Integer
        Get
            Return _LinkToBook
        End Get
        Set(ByVal value As Integer)
            _LinkToBook = value
        End Set
    End Property


    ''' <summary>
    ''' Shows this item as a row in lstView. The caption comes from Descripcion. The image index
    ''' comes from the trimmed TipoCampo, so the ListView's image list needs at least five images.
    ''' The second column shows the trimmed TipoSec. Call it once per item, after a copy method:
    ''' changing properties afterwards does not refresh the displayed text or icon.
    ''' </summary>
    Public Sub addItem(ByVal lstView As ListView)

        Me._lstView = lstView
        ' Every branch of the Select below assigns ImageIndex, so this value is always replaced.
        Me.ImageIndex = 0

        ' The caption is copied once. A later change to Descripcion leaves Text unchanged, so the
        ' row keeps showing the old description.
        Me.Text = Me.Descripcion

        ' Only the trimmed TipoCampo is compared, so surrounding spaces do not matter. For
        ' example, " Multiseleccion " gives icon 2, while any unlisted value, including the empty
        ' default, falls to Case Else and gives icon 4. TipoCampo must not be Nothing here,
        ' because Trim is called on it.
        Select Case Me.TipoCampo.Trim()

            Case "Entrada"

                Me.ImageIndex = 0

            Case "Lista Seleccion"

                Me.ImageIndex = 1


            Case "Multiseleccion"

                Me.ImageIndex = 2

            Case "Condicional"

                Me.ImageIndex = 3

            Case Else

                Me.ImageIndex = 4


        End Select

        ' The row is added to the list before its subitem is appended; SubItems(0) already holds
        ' Text, so the added subitem becomes the second column. A ListViewItem can belong to only
        ' one ListView at a time, so a second Add of the same item raises an exception.
        Me._lstView.Items.Add(Me)
        ' TipoSec must not be Nothing, because Trim is called on it. After either copy method, the
        ' second column reads "Plantilla".
        Me.SubItems.Add(Me.TipoSec.Trim)

    End Sub

    ''' <summary>
    ''' Copies the field definition from a CLS_Controles onto this item, property by property.
    ''' NombreColumna, FieldIsEmail and LinkToBook are not copied, so they keep their current
    ''' values. Call it before addItem, since it does not update the displayed Text.
    ''' </summary>
    Public Sub setPropertiesAsThisControl(ByVal Ctrl As CLS_Controles)


        Me.Campo_Filtro = Ctrl.Campo_Filtro
        Me.Campo_Padre = Ctrl.Campo_Padre
        Me.Configuracion = Ctrl.Configuracion
        Me.Descripcion = Ctrl.Descripcion
        Me.Documentacion = Ctrl.Documentacion
        Me.Duplicado = Ctrl.Duplicado
        Me.Es_Campo_Llave_BNG = Ctrl.Es_Campo_Llave_BNG
        ' EsCampoBase is taken from the source's esCampoBase. setPropertiesAsThisColumn has no
        ' matching line, so only this method brings it over.
        Me.EsCampoBase = Ctrl.esCampoBase
        Me.Formula = Ctrl.Formula
        Me.FuncionAutomatica = Ctrl.FuncionAutomatica
        Me.FuncionEspecial = Ctrl.FuncionEspecial
        Me.ID = Ctrl.ID
        Me.ID_Datos = Ctrl.ID_Datos
        Me.ID_Plantilla = Ctrl.ID_Plantilla
        Me.idMaximo = Ctrl.idMaximo
        Me.Letra = Ctrl.Letra
        Me.LinkaVista = Ctrl.LinkaVista
        Me.Longitud = Ctrl.Longitud
        Me.Multiple = Ctrl.Multiple
        Me.Nombre = Ctrl.Nombre
        Me.Nombre_Campo_BNG = Ctrl.Nombre_Campo_BNG
        Me.Obligatorio = Ctrl.Obligatorio
        Me.Oculto = Ctrl.Oculto
        Me.OrdenCalculo = Ctrl.OrdenCalculo
        Me.Password = Ctrl.Password
        Me.Relacional = Ctrl.Relacional
        Me.SoloLectura = Ctrl.SoloLectura
        Me.TabIndex = Ctrl.TabIndex
        Me.Tabla_BNG = Ctrl.Tabla_BNG
        Me.TablaPassword = Ctrl.TablaPassword
        Me.TipoCampo = Ctrl.TipoCampo
        ' TipoSec is fixed to "Plantilla" whatever the source holds. This is the text addItem
        ' places in the second column.
        Me.TipoSec = "Plantilla"
        Me.Validacion = Ctrl.Validacion
        Me.ValidacionEspecial = Ctrl.ValidacionEspecial
        Me.WebService = Ctrl.WebService
        Me.Width = Ctrl.Width
        ' Multilinea is copied only in this method. setPropertiesAsThisColumn leaves it at its
        ' current value, which is False if nothing else has set it.
        Me.Multilinea = Ctrl.Multilinea
        Me.HourType = Ctrl.HourType


    End Sub

    ''' <summary>
    ''' Same copy as setPropertiesAsThisControl, but the source is a grid column definition. Unlike
    ''' the control version, it fills NombreColumna. It does not copy EsCampoBase, Multilinea,
    ''' FieldIsEmail or LinkToBook, so those keep the constructor defaults ("No", False, 0, 0)
    ''' unless set elsewhere.
    ''' </summary>
    Public Sub setPropertiesAsThisColumn(ByVal col As LORVAVEX.MINETRA.WinForms.eBook.CLS_TextBoxColumn)


        Me.Campo_Filtro = col.Campo_Filtro
        Me.Campo_Padre = col.Campo_Padre
        Me.Configuracion = col.Configuracion
        Me.Descripcion = col.Descripcion
        Me.Documentacion = col.Documentacion
        Me.Duplicado = col.Duplicado
        Me.Es_Campo_Llave_BNG = col.Es_Campo_Llave_BNG
        Me.Formula = col.Formula
        Me.FuncionAutomatica = col.FuncionAutomatica
        Me.FuncionEspecial = col.FuncionEspecial
        Me.ID = col.ID
        Me.ID_Datos = col.ID_Datos
        Me.ID_Plantilla = col.ID_Plantilla
        Me.idMaximo = col.idMaximo
        Me.Letra = col.Letra
        Me.LinkaVista = col.LinkaVista
        Me.Longitud = col.Longitud
        Me.Multiple = col.Multiple
        Me.Nombre = col.Nombre
        Me.Nombre_Campo_BNG = col.Nombre_Campo_BNG
        ' This is the only place in this class where NombreColumna is assigned, apart from its
        ' property setter.
        Me.NombreColumna = col.NombreColumna
        Me.Obligatorio = col.Obligatorio
        Me.Oculto = col.Oculto
        Me.OrdenCalculo = col.OrdenCalculo
        Me.Password = col.Password
        Me.Relacional = col.Relacional
        Me.SoloLectura = col.SoloLectura
        Me.TabIndex = col.TabIndex
        Me.Tabla_BNG = col.Tabla_BNG
        Me.TablaPassword = col.TablaPassword
        Me.TipoCampo = col.TipoCampo
        ' As in the control version, TipoSec is forced to "Plantilla", so rows from either source
        ' show the same second-column text.
        Me.TipoSec = "Plantilla"
        Me.Validacion = col.Validacion
        Me.ValidacionEspecial = col.ValidacionEspecial
        Me.WebService = col.WebService
        Me.Width = col.Width
        ' HourType is copied by both methods. Its field's False initializer only applies to items
        ' that are never copied.
        Me.HourType = col.HourType

    End Sub
End Class
End Namespace
