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
    
    Friend Shared Function Get1458727492083() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("1458727492083", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function Get1458727534190() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("1458727534190", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetActivar() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Activar", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAdd_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Add_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAdminClientes_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminClientes_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAdminClientes_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminClientes_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAdminEmpresas_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminEmpresas_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAdminEmpresas_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminEmpresas_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAdminUsuarios_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminUsuarios_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAdminUsuarios_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AdminUsuarios_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAgregarSeccion_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AgregarSeccion_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAgregarSeccionComando_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AgregarSeccionComando_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAgregarTemplate_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AgregarTemplate_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAgregarVidrio_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AgregarVidrio_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetAgregarVidrioComando_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("AgregarVidrioComando_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetArbol_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Arbol_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetArbol_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Arbol_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetBasculante() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Basculante", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetBD_LOGO_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("BD_LOGO_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetBD_LOGO_32x321() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("BD_LOGO_32x321", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetCancel_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Cancel_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetCheck_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Check_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetClear_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Clear_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetClientes_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Clientes_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetClientes_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Clientes_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetConfig_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Config_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetConfig_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Config_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetCorredera() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Corredera", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetCreate_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Create_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetCrearOferta_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("CrearOferta_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetCrearOferta_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("CrearOferta_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetCristal_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Cristal_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetCristal_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Cristal_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetCristales_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Cristales_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetCristales_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Cristales_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetDatabase_Add_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Database_Add_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetDatabase_Check_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Database_Check_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetDatabase_Configuration_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Database_Configuration_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetDatabase_Go_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Database_Go_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetDepartamentos_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Departamentos_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetDepartamentos_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Departamentos_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetDesactivar() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Desactivar", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetDownload_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Download_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEdit_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Edit_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEdit_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Edit_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEliminar_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Eliminar_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEmail_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Email_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEmpresas_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Empresas_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEmpresas_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Empresas_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEstadoCristal008_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal008_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEstadoCristal008_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal008_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEstadoCristal009_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal009_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEstadoCristal009_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal009_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEstadoCristal010_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal010_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEstadoCristal010_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal010_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEstadoCristal011_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal011_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEstadoCristal011_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristal011_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEstadoCristalRepuesto_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristalRepuesto_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetEstadoCristalRepuesto_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("EstadoCristalRepuesto_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetExcel_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Excel_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetExcel_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Excel_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetFijo() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Fijo", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetGuardarCristal_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("GuardarCristal_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetGuardarCristal_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("GuardarCristal_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetLaminado_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Laminado_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetLaminado_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Laminado_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetLevantarOferta_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("LevantarOferta_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetLevantarOferta_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("LevantarOferta_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetListaMaterialCristales_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("ListaMaterialCristales_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetListaMaterialSeccion_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("ListaMaterialSeccion_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetListaMaterialSeccion_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("ListaMaterialSeccion_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetListaMaterialVidrio_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("ListaMaterialVidrio_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetListaMaterialVidrio_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("ListaMaterialVidrio_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetNuevo() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Nuevo", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetOfertas_16x16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Ofertas_16x16", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
    
    Friend Shared Function GetOfertas_32x32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Ofertas_32x32", resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function
End Class
