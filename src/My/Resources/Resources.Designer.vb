Namespace My.Resources
    
    '''<summary>
    '''  一个强类型的资源类，用于查找本地化的字符串等。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  返回此类使用的缓存的 ResourceManager 实例。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ZalnoTro.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  使用此强类型资源类，为所有资源查找
        '''  重写当前线程的 CurrentUICulture 属性。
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
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property allyuanjiao() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("allyuanjiao", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Aux92x91() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aux92x91", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Aux92x910() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aux92x910", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property CHA_CHB_HF_MF_LF_AUX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CHA_CHB_HF_MF_LF_AUX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property CHA90x113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CHA90x113", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property CHA90x1130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CHA90x1130", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property CHB90x113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CHB90x113", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property CHB90x1130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CHB90x1130", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Delay_AUX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Delay_AUX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property delay0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delay0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property delay1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delay1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property EditName_All0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EditName_All0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property EditName_All1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EditName_All1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property GainDelay0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GainDelay0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property GainDelay1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GainDelay1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Haux() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Haux", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hauxinputyuan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hauxinputyuan", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hauxoutput() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hauxoutput", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hcha() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hcha", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hchaandchb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hchaandchb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hchb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hchb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hdelay0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hdelay0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hdelay1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hdelay1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property HdelayH0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HdelayH0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property HdelayH1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HdelayH1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property HF_MF_LF_AUX_OUTPUT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HF_MF_LF_AUX_OUTPUT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hgain0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hgain0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hgain1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hgain1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property HgainH0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HgainH0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property HgainH1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HgainH1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hhf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hhf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hhfoutput() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hhfoutput", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property LanveVelLogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LanveVelLogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property LanvevelLogoFont() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LanvevelLogoFont", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hlf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hlfoutput() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlfoutput", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hmf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hmf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hmfoutput() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hmfoutput", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hpeq0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hpeq0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hpeq1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hpeq1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hpre0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hpre0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hpre1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hpre1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hreset() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hreset", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hxover0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hxover0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hxover1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hxover1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Hyanshidanwei() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hyanshidanwei", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Line_CHA_CHA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Line_CHA_CHA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Line_CHA_CHB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Line_CHA_CHB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Line_CHB_CHA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Line_CHB_CHA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Line_CHB_CHA_CHB_CHA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Line_CHB_CHA_CHB_CHA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Line_CHB_CHB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Line_CHB_CHB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property mouse0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mouse0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property mouse1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mouse1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Mute180_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mute180_0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Mute180_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mute180_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property opa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("opa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Out98x97() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Out98x97", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Out98x970() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Out98x970", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property p0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("p0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property p1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("p1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property PEQXoverDelayGain0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PEQXoverDelayGain0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property PEQXoverDelayGain1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PEQXoverDelayGain1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property PEQXoverDelayGain2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PEQXoverDelayGain2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property po0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("po0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property po1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("po1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property PreReset0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PreReset0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property PreReset0Green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PreReset0Green", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property PreReset1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PreReset1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property PreReset1Green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PreReset1Green", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property startLogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("startLogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property startLogo2022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("startLogo2022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property SteroSyn0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SteroSyn0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property SteroSyn1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SteroSyn1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property SWANlogo275x340() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SWANlogo275x340", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property systemSet313x289() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("systemSet313x289", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property systemSet313x2890() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("systemSet313x2890", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property T3SA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T3SA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property T3SA2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T3SA2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property PowerGreen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerGreen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property PowerRed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerRed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
