Namespace eBOOK
''' <summary>
''' A template field placed on a form, with the settings that CLS_ListViewItem copies from it.
''' TabIndex and Width are the control's own.
''' </summary>
Public Class CLS_Controles
    Inherits System.Windows.Forms.UserControl

    Public Property Campo_Filtro As String
    Public Property Campo_Padre As String
    Public Property Configuracion As Integer
    ''' <summary>
    ''' Becomes the text of the list item that represents this field, for example "Cliente".
    ''' </summary>
    Public Property Descripcion As String
    Public Property Documentacion As String
    Public Property Duplicado As String
    ''' <summary>
    ''' Yes/no settings such as this one, Obligatorio, Oculto, SoloLectura and Password are typed as
    ''' String here, while Multilinea and HourType are Boolean.
    ''' </summary>
    Public Property Es_Campo_Llave_BNG As String
    Public Property esCampoBase As String
    Public Property Formula As String
    Public Property FuncionAutomatica As String
    Public Property FuncionEspecial As String
    Public Property ID As Integer
    Public Property ID_Datos As Integer
    Public Property ID_Plantilla As Integer
    Public Property idMaximo As Integer
    Public Property Letra As String
    Public Property LinkaVista As Integer
    Public Property Longitud As Integer
    Public Property Multiple As String
    Public Property Nombre As String
    Public Property Nombre_Campo_BNG As String
    Public Property Obligatorio As String
    Public Property Oculto As String
    Public Property OrdenCalculo As Integer
    Public Property Password As String
    Public Property Relacional As String
    Public Property SoloLectura As String
    Public Property Tabla_BNG As Integer
    Public Property TablaPassword As Integer
    ''' <summary>
    ''' Picks the list icon; trailing spaces are ignored, so "Entrada  " gets index 0 like
    ''' "Entrada", and "Lista Seleccion" gets 1.
    ''' </summary>
    Public Property TipoCampo As String
    Public Property Validacion As String
    Public Property ValidacionEspecial As String
    Public Property WebService As String
    ''' <summary>
    ''' Only the control form of a field has Multilinea and esCampoBase; CLS_TextBoxColumn has
    ''' NombreColumna and TabIndex instead.
    ''' </summary>
    Public Property Multilinea As Boolean
    Public Property HourType As Boolean
End Class
End Namespace
