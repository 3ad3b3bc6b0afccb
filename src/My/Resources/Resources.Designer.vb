Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Partial Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        Sub New()
            AssemblyResolver.Initialize()
        End Sub
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property accessprotect() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("^\\ZLLOMPKZ\K"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property accessprotect40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("^\\ZLLOMPKZ\K"&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(15)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property anonbrowse16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("^QPQ]MPHLZ"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(9)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apperienceandani() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("^OOZMVZQ\Z^Q[^QV"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property autodownup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("^JKP[PHQJO"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PlaceholderBitmap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property back2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]^\T"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property backforsmallextra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]^\TYPMLR^SSZGKM^"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property backfortrc2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]^\TYPMKM\"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property backoftopbar5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]^\TPYKPO]^M"&Global.Microsoft.VisualBasic.ChrW(10)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property backprocess() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]^\TOMP\ZLL"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bi_firefox() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]V`YVMZYPG"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bi_internetexplorer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bi_opera() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]V`POZM^"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property br_ch() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]M`\W"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property br_ff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]M`YY"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property br_ie() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]M`VZ"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property br_mx() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]M`RG"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property br_op() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("]M`PO"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property br_tc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cardman24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property checkbox_checked2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\WZ\T]PG`\WZ\TZ["&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property checkbox_disabled_c2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\WZ\T]PG`[VL^]SZ[`\"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property checkbox_disabled2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\WZ\T]PG`[VL^]SZ["&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property checkbox_normal2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\WZ\T]PG`QPMR^S"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property checkbox_over2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\WZ\T]PG`PIZM"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property close_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\SPLZ`Q"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property close_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\SPLZ`P"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_browser2_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\R[`]MPHLZM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(81)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_browser2_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\R[`]MPHLZM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(80)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_credit4_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\R[`\MZ[VK"&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(81)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_credit4_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\R[`\MZ[VK"&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(80)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_folder4_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\R[`YPS[ZM"&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(81)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_folder4_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\R[`YPS[ZM"&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(80)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_passman4_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_passman4_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_pman4_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_pman4_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_shreed4_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\R[`LWMZZ["&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(81)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmd_shreed4_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\R[`LWMZZ["&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(80)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property confixicon48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("\PQYVGV\PQ"&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(7)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_browser() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`]MPHLZM"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_browser_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`]MPHLZM`L"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_browser_sd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`]MPHLZM`L["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_kpi2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`TOV"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_kpi2_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`TOV"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(76)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_kpi2f_sd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`TOV"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(89)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(76)&Global.Microsoft.VisualBasic.ChrW(91)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_software() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`LPYKH^MZ"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_software_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`LPYKH^MZ`L"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_software_sd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`LPYKH^MZ`L["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_softwarerate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`LPYKH^MZM^KZ"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_softwarerate_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`LPYKH^MZM^KZ`L"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_softwarerate_sd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`LPYKH^MZM^KZ`L["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_track() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`KM^\T"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_track_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`KM^\T`L"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_track_sd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`KM^\T`L["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_webrate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`HZ]M^KZ"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_webrate_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`HZ]M^KZ`L"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd_webrate_sd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[[`HZ]M^KZ`L["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property displaypassback() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("[VLOS^FO^LL]^\T"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folderdefaults() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("YPS[ZM[ZY^JSKL"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folderlockadd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("YPS[ZMSP\T^[["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property foldermoresecure() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folderprotect() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("YPS[ZMOMPKZ\K"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folderprotect24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("YPS[ZMOMPKZ\K"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(11)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property foldshreed24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("YPS[LWMZZ["&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(11)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fp_locked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("YO`SP\TZ["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fp_unlocked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("YO`JQSP\TZ["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property free_aprotfulls2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("YMZZ`^OMPKYJSSL"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property free_fprotfulls2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("YMZZ`YOMPKYJSSL"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fshreed24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property generalconfig() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XZQZM^S\PQYVX"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gorun() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XPMJQ"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gorun_d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XPMJQ`["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gorun2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XPMJQ"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gorun2_d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XPMJQ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(91)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guide_bar2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XJV[Z`]^M"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guide_bar2_B1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XJV[Z`]^M"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(125)&Global.Microsoft.VisualBasic.ChrW(14)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guide_bar2_B2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XJV[Z`]^M"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(125)&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guide_bar2_B3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XJV[Z`]^M"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(125)&Global.Microsoft.VisualBasic.ChrW(12)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guide_bar2_B4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XJV[Z`]^M"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(125)&Global.Microsoft.VisualBasic.ChrW(11)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guide_bar2_B5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XJV[Z`]^M"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(125)&Global.Microsoft.VisualBasic.ChrW(10)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guide_bar2_B6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XJV[Z`]^M"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(125)&Global.Microsoft.VisualBasic.ChrW(9)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guiderB_G() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XJV[ZM}`x"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guiderB_W() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("XJV[ZM}`h"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hiddewindowww() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("WV[[ZHVQ[PHHH"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("WPRZ`Q"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("WPRZ`P"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home2_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("WPRZ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(81)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home2_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("WPRZ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(80)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home3_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("WPRZ"&Global.Microsoft.VisualBasic.ChrW(12)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(81)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home3_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("WPRZ"&Global.Microsoft.VisualBasic.ChrW(12)&Global.Microsoft.VisualBasic.ChrW(96)&Global.Microsoft.VisualBasic.ChrW(80)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_acceptgreen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_addcross() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("V\PQ`^[[\MPLL"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_ccard1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("V\PQ`\\^M["&Global.Microsoft.VisualBasic.ChrW(14)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_ccard2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("V\PQ`\\^M["&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_diskput() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("V\PQ`[VLTOJK"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_downloadglobeblue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("V\PQ`[PHQSP^[XSP]Z]SJZ"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_proxyglobe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_resfresgrednew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_resumeblue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_shutdownred() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("V\PQ`LWJK[PHQMZ["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_softwarecdbox() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("V\PQ`LPYKH^MZ\[]PG"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_soundvoice() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("V\PQ`LPJQ[IPV\Z"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_stopred() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("V\PQ`LKPOMZ["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_updategear() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("V\PQ`JO[^KZXZ^M"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_yellowhibernate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon128x128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property info_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("VQYP`Q"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property info_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("VQYP`P"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property latopicon48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("S^KPOV\PQ"&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(7)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liststate_alert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("SVLKLK^KZ`^SZMK"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liststate_cross() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("SVLKLK^KZ`\MPLL"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liststate_done() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderG9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loaderSW9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lockedquick() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("SP\TZ[NJV\T"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_l_g2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_l_r2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_l_u2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_l_y2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_m_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_m_r() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_m_u() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_m_y() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_r_g2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_r_r2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_r_u2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb_r_y2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property micm_cardnumber() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RV\R`\^M[QJR]ZM"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property micm_cardnumber_d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RV\R`\^M[QJR]ZM`["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mini_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RVQV`Q"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mini_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RVQV`P"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mipm_clogi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RVOR`\SPXV"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mipm_clogi_d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RVOR`\SPXV`["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mipm_cpass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RVOR`\O^LL"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mipm_cpass_d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RVOR`\O^LL`["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miu_d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RVJ`["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miu_d_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RVJ`[`P"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miu_u() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RVJ`J"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miu_u_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RVJ`J`P"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property msgbback() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RLX]]^\T"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property msgbox_alert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RLX]PG`^SZMK"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property msgbox_close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RLX]PG`\SPLZ"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property msgbox_info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RLX]PG`VQYP"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property msgbox_question() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property msgbox_stop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("RLX]PG`LKPO"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property newmain24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("QZHR^VQ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(11)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property opendocument16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("POZQ[P\JRZQK"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(9)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property options_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property options_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property passman24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("O^LLR^Q"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(11)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property poanon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("OP^QPQ"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property posplash2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("OPLOS^LW"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property power_symbol_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("OPHZM`LFR]PS`"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(9)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property protallfolders() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("OMPK^SSYPS[ZML"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property proxysettings() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property question_help24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rb_disabled() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("M]`[VL^]SZ["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rb_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("M]`QPMR^S"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rb_over() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("M]`PIZM"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rb_selected() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("M]`LZSZ\KZ["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property setupguide135() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("LZKJOXJV[Z"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(12)&Global.Microsoft.VisualBasic.ChrW(10)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property setupguide48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("LZKJOXJV[Z"&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(7)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property setupguide481() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("LZKJOXJV[Z"&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(7)&Global.Microsoft.VisualBasic.ChrW(14)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property setupguide48d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("LZKJOXJV[Z"&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(7)&Global.Microsoft.VisualBasic.ChrW(91)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property showwwindow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property silentDisabled() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property silentEnabled() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("LVSZQKzQ^]SZ["), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property speedtesticon48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("LOZZ[KZLKV\PQ"&Global.Microsoft.VisualBasic.ChrW(11)&Global.Microsoft.VisualBasic.ChrW(7)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_s_gray2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("LK^M`L`XM^F"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_s_over() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("LK^M`L`PIZM"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property THENORLELORLOGO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString(""), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarback4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^M]^\T"&Global.Microsoft.VisualBasic.ChrW(11)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarformback3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MYPMR]^\T"&Global.Microsoft.VisualBasic.ChrW(12)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(15)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(14)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(15)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(14)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(12)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(11)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(10)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(9)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(8)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(7)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(14)&Global.Microsoft.VisualBasic.ChrW(6)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(15)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(14)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(12)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(11)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(12)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(11)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(10)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(9)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(8)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(7)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topbarloader9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("KPO]^MSP^[ZM"&Global.Microsoft.VisualBasic.ChrW(6)), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property updateicoon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(StartupHelper.DecodeString("JO[^KZV\PPQ"), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
