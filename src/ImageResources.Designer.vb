'''<summary>
'''  A strongly-typed resource class, for looking up localized images.
'''</summary>
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0")> _
Friend NotInheritable Class ImageResources

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    Friend Shared Function GetResourceManager() As Global.System.Resources.ResourceManager
        If Object.ReferenceEquals(resourceMan, Nothing) Then
            resourceMan = New Global.System.Resources.ResourceManager(Global.x.a(-747795175), GetType(ImageResources).Assembly)
        End If
        Return resourceMan
    End Function

    Friend Shared Function GetResourceCulture() As Global.System.Globalization.CultureInfo
        Return resourceCulture
    End Function

    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    Friend Shared Sub SetResourceCulture(ByVal value As Global.System.Globalization.CultureInfo)
        resourceCulture = value
    End Sub

    Friend Shared Function GetBitmap01() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747795196), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap02() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793686), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap03() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793739), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap04() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793768), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap05() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793824), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap06() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793851), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap07() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793873), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap08() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793421), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap09() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793444), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap10() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793473), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap11() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793529), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap12() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793557), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap13() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793612), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap14() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793637), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap15() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747794201), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap16() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747794230), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap17() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747794286), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap18() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747794315), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap19() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747794339), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap20() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747794400), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap21() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747794424), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap22() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793941), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap23() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793997), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap24() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747794026), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap25() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747794050), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap26() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747794111), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap27() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747794135), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap28() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792655), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap29() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792674), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap30() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792708), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap31() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792737), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap32() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792799), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap33() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792828), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap34() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792853), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap35() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792393), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap36() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792427), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap37() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792456), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap38() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792483), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap39() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792537), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap40() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792588), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap41() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792609), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap42() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793174), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap43() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793229), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap44() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793252), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap45() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793298), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap46() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793348), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap47() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793395), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap48() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792938), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap49() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792964), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap50() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793022), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap51() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793048), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap52() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793074), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap53() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747793125), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap54() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791644), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap55() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791666), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap56() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791719), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap57() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791748), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap58() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791804), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap59() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791832), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap60() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791375), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap61() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791406), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap62() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791439), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap63() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791466), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap64() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791520), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap65() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791548), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap66() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791576), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap67() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792143), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap68() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792145), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap69() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792206), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap70() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792239), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap71() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792267), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap72() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792298), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap73() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792324), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap74() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792354), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap75() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791899), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap76() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791926), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap77() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791980), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap78() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792011), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap79() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792037), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap80() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792068), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap81() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747792126), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap82() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790621), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap83() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790647), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap84() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790678), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap85() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790736), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap86() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790767), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap87() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790793), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap88() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790818), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap89() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790358), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap90() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790416), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap91() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790437), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap92() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790495), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap93() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790516), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap94() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747790574), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap95() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791107), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap96() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791168), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap97() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791192), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap98() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791226), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap99() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791258), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap100() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791285), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap101() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791314), resourceCulture), System.Drawing.Bitmap)
    End Function

    Friend Shared Function GetBitmap102() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject(Global.x.a(-747791345), resourceCulture), System.Drawing.Bitmap)
    End Function

End Class
