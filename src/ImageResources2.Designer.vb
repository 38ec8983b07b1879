Option Strict On
Option Explicit On

Imports System

'''<summary>
'''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
'''</summary>
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0")>  _
Friend NotInheritable Class ImageResources2
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Devuelve la instancia de ResourceManager almacenada en caché utilizada por esta clase.
    '''</summary>
    Friend Shared Function GetResourceManager() As Global.System.Resources.ResourceManager
        If Object.ReferenceEquals(resourceMan, Nothing) Then
            Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ElvaLin.Resources", GetType(ImageResources2).Assembly)
            resourceMan = temp
        End If
        Return resourceMan
    End Function
    
    Friend Shared Function GetResourceCulture() As Global.System.Globalization.CultureInfo
        Return resourceCulture
    End Function
    
    '''<summary>
    '''  Reemplaza la propiedad CurrentUICulture del subproceso actual para todas las
    '''  búsquedas de recursos mediante esta clase de recurso fuertemente tipado.
    '''</summary>
    Friend Shared Sub SetResourceCulture(ByVal value As Global.System.Globalization.CultureInfo)
        resourceCulture = value
    End Sub
    
    Friend Shared Function GetImage01() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("1458727492083", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage02() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("1458727534190", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage03() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Activar", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage04() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Add_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage05() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminClientes_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage06() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminClientes_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage07() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminEmpresas_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage08() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminEmpresas_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage09() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminUsuarios_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage10() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminUsuarios_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage11() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AgregarSeccion_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage12() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AgregarSeccionComando_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage13() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AgregarTemplate_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage14() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AgregarVidrio_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage15() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AgregarVidrioComando_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Arbol_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage17() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Arbol_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage18() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Basculante", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage19() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("BD_LOGO_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage20() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("BD_LOGO_32x321", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage21() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Cancel_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage22() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Check_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage23() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Clear_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage24() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Clientes_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage25() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Clientes_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage26() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Config_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage27() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Config_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage28() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Corredera", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage29() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Create_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage30() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("CrearOferta_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage31() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("CrearOferta_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Cristal_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage33() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Cristal_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage34() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Cristales_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage35() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Cristales_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage36() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Database_Add_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage37() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Database_Check_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage38() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Database_Configuration_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage39() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Database_Go_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage40() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Departamentos_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage41() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Departamentos_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage42() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Desactivar", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage43() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Download_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage44() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Edit_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage45() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Edit_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage46() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Eliminar_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage47() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Email_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage48() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Empresas_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage49() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Empresas_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage50() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal008_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage51() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal008_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage52() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal009_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage53() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal009_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage54() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal010_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage55() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal010_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage56() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal011_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage57() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal011_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage58() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristalRepuesto_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage59() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristalRepuesto_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage60() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Excel_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage61() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Excel_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage62() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Fijo", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage63() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("GuardarCristal_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage64() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("GuardarCristal_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage65() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Laminado_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage66() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Laminado_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage67() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("LevantarOferta_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage68() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("LevantarOferta_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage69() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("ListaMaterialCristales_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage70() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("ListaMaterialSeccion_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage71() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("ListaMaterialSeccion_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage72() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("ListaMaterialVidrio_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage73() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("ListaMaterialVidrio_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage74() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Nuevo", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage75() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Ofertas_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetImage76() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Ofertas_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
End Class
