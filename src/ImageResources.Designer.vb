'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module ImageResources

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    Friend Function GetResourceManager() As Global.System.Resources.ResourceManager
        If Object.ReferenceEquals(resourceMan, Nothing) Then
            Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(StringTable.bxm(-1466636945), GetType(ImageResources).Assembly)
            resourceMan = temp
        End If
        Return resourceMan
    End Function

    Friend Function GetCulture() As Global.System.Globalization.CultureInfo
        Return resourceCulture
    End Function

    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    Friend Sub SetCulture(ByVal value As Global.System.Globalization.CultureInfo)
        resourceCulture = value
    End Sub

    Friend Function Bitmap001() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635645), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap002() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635586), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap003() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635602), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap004() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635557), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap005() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635535), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap006() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635538), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap007() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635769), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap008() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635719), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap009() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635689), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap010() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635704), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap011() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635674), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap012() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635375), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap013() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635383), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap014() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635359), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap015() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635311), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap016() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635326), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap017() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635290), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap018() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635489), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap019() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635470), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap020() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635434), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap021() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635453), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap022() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635400), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap023() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636144), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap024() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636145), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap025() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636125), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap026() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636090), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap027() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636035), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap028() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636268), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap029() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636280), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap030() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636252), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap031() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636205), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap032() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636214), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap033() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636180), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap034() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635878), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap035() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635847), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap036() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635824), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap037() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635825), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap038() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635808), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap039() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466636007), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap040() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635983), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap041() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635989), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap042() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635953), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap043() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635934), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap044() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634619), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap045() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634575), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap046() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634578), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap047() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634558), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap048() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634524), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap049() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634727), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap050() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634703), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap051() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634711), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap052() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634685), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap053() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634631), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap054() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634350), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bytes1() As Byte()
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634356), resourceCulture)
        Return CType(obj, Byte())
    End Function

    Friend Function Bytes2() As Byte()
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634310), resourceCulture)
        Return CType(obj, Byte())
    End Function

    Friend Function Bitmap055() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634288), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap056() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634298), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap057() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634242), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap058() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634474), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap059() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634488), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap060() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634449), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap061() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634430), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap062() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634397), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap063() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635123), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap064() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635097), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap065() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635065), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap066() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635036), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap067() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635234), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap068() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635203), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap069() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635184), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap070() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635189), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap071() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635157), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap072() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634828), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap073() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634839), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap074() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634803), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap075() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634782), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap076() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466635003), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap077() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634951), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap078() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634925), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap079() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634930), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap080() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466634886), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap081() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641765), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap082() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641737), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap083() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641750), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap084() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641718), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap085() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641694), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap086() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641920), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap087() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641862), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap088() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641837), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap089() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641847), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap090() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641824), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap091() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641530), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap092() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641503), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap093() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641446), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap094() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641412), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap095() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641640), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap096() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641601), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap097() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641581), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap098() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641589), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap099() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641541), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap100() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642288), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap101() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642292), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap102() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642245), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap103() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642221), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap104() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642231), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap105() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642194), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap106() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642426), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap107() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642370), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap108() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642390), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap109() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642362), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap110() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642317), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap111() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642325), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap112() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642039), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap113() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642005), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap114() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641931), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap115() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642156), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap116() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642165), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap117() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642130), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap118() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642107), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap119() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466642055), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap120() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640740), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap121() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640708), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap122() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640733), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap123() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640673), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap124() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640652), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap125() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640659), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap126() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640889), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap127() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640840), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap128() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640803), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap129() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640778), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap130() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640793), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap131() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640493), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap132() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640503), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap133() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640468), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap134() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640441), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap135() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640412), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap136() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640636), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap137() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640580), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap138() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640548), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap139() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640525), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap140() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641258), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap141() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641268), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap142() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641222), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap143() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641186), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap144() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641164), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap145() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641171), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap146() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641406), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap147() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641370), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap148() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641317), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap149() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641291), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap150() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641306), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap151() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641008), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap152() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641012), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap153() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640963), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap154() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640978), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap155() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640955), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap156() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640900), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap157() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640919), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap158() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641146), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap159() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641103), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap160() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641106), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap161() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641081), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap162() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466641030), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap163() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639720), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap164() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639684), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap165() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639657), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap166() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639669), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap167() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639641), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap168() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639853), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap169() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639862), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap170() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639839), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap171() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639779), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap172() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639798), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap173() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639762), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap174() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639486), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap175() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639438), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap176() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639446), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap177() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639397), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap178() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639371), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap179() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639389), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap180() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639590), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap181() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639563), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap182() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639581), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap183() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639526), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap184() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639504), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap185() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466639517), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap186() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640232), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    Friend Function Bitmap187() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.bxm(-1466640203), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
End Module
