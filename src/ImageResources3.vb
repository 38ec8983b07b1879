Imports System.Globalization

''' <summary>
''' A Module's members are shared, so the culture and the manager are process-wide state rather than
''' per-form state. With Just My Code enabled, the debugger steps over these members because of
''' DebuggerNonUserCodeAttribute.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Module ImageResources3
  
  ''' <summary>
  ''' This single instance is shared by all members of the module and lives for the rest of the
  ''' process once created.
  ''' </summary>
  Private resourceMan As Global.System.Resources.ResourceManager
  
  ''' <summary>
  ''' This is Nothing until SetCulture is called. When GetObject receives Nothing, it uses the
  ''' calling thread's CurrentUICulture at the moment of each lookup, so threads with different UI
  ''' cultures can get different images.
  ''' </summary>
  Private resourceCulture As Global.System.Globalization.CultureInfo
  
  '<summary>
  '  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
  '</summary>
  Friend Function ResourceManager() As Global.System.Resources.ResourceManager
    ' The manager is created on the first call and then reused by every accessor. No other code in
    ' this module clears it.
    If Object.ReferenceEquals(resourceMan, Nothing) Then
      ' The base name and the assembly must together match an embedded .resources file. If they do
      ' not, the constructor still succeeds, and the error appears later as
      ' MissingManifestResourceException on the first GetObject call.
      Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(x.a(-747785405), GetType(ImageResources3).Assembly)
      ' The field is set only after the constructor has returned. If construction throws,
      ' resourceMan stays Nothing and the next call tries again.
      resourceMan = temp
    End If
    ' Control only reaches this line once resourceMan is set, either earlier or by the block
    ' above. A constructor that throws leaves the function before this line, so no accessor ever
    ' receives Nothing from here.
    Return resourceMan
  End Function
  
  '<summary>
  '  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
  '  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
  '</summary>
  Friend Function Culture() As Global.System.Globalization.CultureInfo
    ' This returns Nothing until SetCulture has stored a value. Nothing here means lookups follow
    ' the thread's UI culture, not that no culture is in use.
    Return resourceCulture
  End Function
  
  ''' <summary>
  ''' The value is stored in a module-level field, so it applies to all later lookups on every
  ''' thread, not only the caller's. Bitmaps already returned do not change. Passing Nothing returns
  ''' to using each thread's CurrentUICulture. A culture that has no satellite resources falls back
  ''' through its parent cultures to the neutral resources in the main assembly.
  ''' </summary>
  Friend Sub SetCulture(ByVal value As Global.System.Globalization.CultureInfo)
    ' The field takes the passed reference as it is, and Culture returns that same reference
    ' afterward. Each accessor reads the field at the moment it is called, so any call that starts
    ' after this assignment, on any thread, uses the new value.
    resourceCulture = value
  End Sub
  
  ''' <summary>
  ''' Every accessor below follows this pattern. They differ only in the argument passed to x.a,
  ''' which selects the resource name. The arguments do not rise with the function numbers, so a
  ''' function's position says nothing about its key. Keep each function paired with its own
  ''' argument, because swapping two arguments silently swaps the icons.
  ''' </summary>
  Friend Function BitmapResource001() As System.Drawing.Bitmap
    ' GetObject returns Nothing when no culture in the fallback chain, not even the neutral one,
    ' has this name. CType of Nothing gives Nothing, so a missing image reaches the caller as
    ' Nothing, not as an exception. A resource stored under this name that is not a Bitmap makes
    ' CType throw InvalidCastException.
    Return CType(ResourceManager().GetObject(x.a(-747795196), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' Like every accessor, this one needs no setup call first. If it is the first accessor to run,
  ''' ResourceManager() builds the shared manager before any resource name is computed or looked up.
  ''' </summary>
  Friend Function BitmapResource002() As System.Drawing.Bitmap
    ' The parts of this call are evaluated in order: ResourceManager() for the instance, then x.a
    ' with this accessor's argument, then the current value of resourceCulture. The name is
    ' computed again on every call, and nothing in this module stores it or the resulting Bitmap.
    Return CType(ResourceManager().GetObject(x.a(-747793686), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' Members of a Module are promoted to the enclosing namespace, so code in the same assembly can
  ''' call BitmapResource003() without the ImageResources3 prefix. Friend keeps every accessor out
  ''' of reach of other assemblies.
  ''' </summary>
  Friend Function BitmapResource003() As System.Drawing.Bitmap
    ' Worked case: after SetCulture(New CultureInfo("fr-CA")), this lookup tries the fr-CA
    ' satellite, then fr, then the neutral resources, and returns the first match. After
    ' SetCulture(Nothing) on a thread whose UI culture is de-DE, it tries de-DE, then de, then the
    ' neutral resources.
    Return CType(ResourceManager().GetObject(x.a(-747793739), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource004() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793768), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource005() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747785394), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource006() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793824), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' No accessor has a Try block. A failure in ResourceManager(), in x.a or in GetObject therefore
  ''' reaches the caller of this function unchanged, and any accessor, not only the first one
  ''' called, can be where it surfaces.
  ''' </summary>
  Friend Function BitmapResource007() As System.Drawing.Bitmap
    ' A name that is merely absent gives Nothing. A name that is itself Nothing is different: if
    ' x.a returned Nothing, GetObject would throw ArgumentNullException instead of returning
    ' Nothing.
    Return CType(ResourceManager().GetObject(x.a(-747793851), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource008() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793873), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource009() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793421), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' If SetCulture is given CultureInfo.InvariantCulture, this lookup and every other one go
  ''' straight to the neutral resources in the main assembly and skip satellite assemblies, whatever
  ''' the thread's UI culture is.
  ''' </summary>
  Friend Function BitmapResource010() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793444), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource011() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793473), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource012() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793529), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource013() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793557), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource014() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793612), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' The culture argument here is the resourceCulture field. An accessor that called GetObject with
  ''' the name alone would always use the thread's CurrentUICulture, and SetCulture would have no
  ''' effect on it. Any new accessor must therefore pass this field or Culture(), which returns the
  ''' same value.
  ''' </summary>
  Friend Function BitmapResource015() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793637), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource016() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747794201), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource017() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747794230), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource018() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747794286), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource019() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747794315), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' A new accessor should follow this exact shape: ResourceManager() for the shared instance, an
  ''' x.a argument that no other accessor passes, resourceCulture as the culture, and a CType to
  ''' Bitmap. Keeping this shape gives it the same culture behaviour and the same Nothing result for
  ''' a missing name.
  ''' </summary>
  Friend Function BitmapResource020() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747794339), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource021() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747794400), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource022() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747794424), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource023() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793941), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource024() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793997), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource025() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747794026), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource026() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747794050), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource027() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747794111), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' The Bitmap is returned as a plain value, and no field in this module keeps a reference to it.
  ''' How long it lives and when it is released is left to the code that called this function.
  ''' </summary>
  Friend Function BitmapResource028() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747785456), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource029() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747785996), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource030() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747794135), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource031() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792655), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource032() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792674), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource033() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792708), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource034() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792737), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource035() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792799), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource036() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792828), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource037() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792853), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' Culture() and the field used here always hold the same reference. Code that reads Culture() to
  ''' predict which image this call returns sees exactly what the lookup uses, unless SetCulture
  ''' runs between the two.
  ''' </summary>
  Friend Function BitmapResource038() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792393), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource039() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792427), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource040() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792456), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource041() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792483), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource042() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792537), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource043() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792588), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource044() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792609), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' No other accessor in the module passes the argument used here, and neither does
  ''' ResourceManager for the base name. The same is true of every accessor. When a function is
  ''' copied to add a new one, its argument has to be changed as well.
  ''' </summary>
  Friend Function BitmapResource045() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793174), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource046() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793229), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource047() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793252), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource048() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793298), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource049() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793348), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource050() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793395), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource051() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792938), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource052() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792964), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource053() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793022), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource054() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793048), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource055() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793074), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource056() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747793125), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' Worked case: suppose the image under this name exists only in an it satellite and not in the
  ''' neutral resources. A thread whose effective culture is en-US then searches en-US, en and the
  ''' neutral resources, finds nothing, and gets Nothing back rather than the Italian image.
  ''' </summary>
  Friend Function BitmapResource057() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791644), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource058() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791666), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource059() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791719), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource060() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791748), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource061() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791804), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource062() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791832), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource063() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791375), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource064() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791406), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource065() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791439), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource066() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791466), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource067() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791520), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource068() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791548), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource069() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791576), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' Neither Culture() nor SetCulture creates the manager; only ResourceManager() does. Setting the
  ''' culture before the first accessor call is therefore allowed, and the value already applies to
  ''' that first lookup.
  ''' </summary>
  Friend Function BitmapResource070() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792143), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource071() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792175), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource072() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792206), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource073() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792239), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource074() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792267), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource075() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792298), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource076() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792324), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource077() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792354), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource078() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791899), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource079() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791926), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource080() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791980), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource081() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792011), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource082() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792037), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource083() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792068), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource084() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747792126), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' Nothing in the name BitmapResource085 or in its argument tells a caller which picture it
  ''' returns. The only link between callers and this image is the function name, so renaming it
  ''' requires updating every caller in the assembly.
  ''' </summary>
  Friend Function BitmapResource085() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790621), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource086() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790647), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource087() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790678), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource088() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790736), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource089() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790767), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource090() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747786019), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource091() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747786049), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource092() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790793), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource093() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790818), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource094() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790358), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource095() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790416), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource096() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790437), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource097() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790495), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource098() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790516), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource099() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747790574), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' Name matching here is case-sensitive, because nothing in this module sets IgnoreCase on the
  ''' manager. ResourceManager() hands out the shared instance itself, so any code that sets
  ''' IgnoreCase on it changes this lookup and every other accessor's lookup from then on.
  ''' </summary>
  Friend Function BitmapResource100() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791107), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource101() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791168), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource102() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791192), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource103() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791226), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource104() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791258), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource105() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791285), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  Friend Function BitmapResource106() As System.Drawing.Bitmap
    Return CType(ResourceManager().GetObject(x.a(-747791314), resourceCulture), System.Drawing.Bitmap)
  End Function
  
  ''' <summary>
  ''' The list of accessors is not recorded anywhere else in this module. A function added after
  ''' this one needs no registration, because callers reach it by name and the manager resolves the
  ''' computed resource name only when the function is called.
  ''' </summary>
  Friend Function BitmapResource107() As System.Drawing.Bitmap
    ' GetObject is typed As Object, so the explicit CType is needed whenever Option Strict is On.
    ' It narrows the result to Bitmap, and a Nothing result passes through it unchanged.
    Return CType(ResourceManager().GetObject(x.a(-747791345), resourceCulture), System.Drawing.Bitmap)
  End Function
End Module
