Option Strict On
Option Explicit On

Imports System.Resources

Namespace My.Resources
    
    '''<summary>
    '''  Niet-sterk getypte naslagklasse met een set met lokale tekenreeksen, enz.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Retourneert de in deze klasse gebruikte, in caching opgeslagen ResourceManager-instantie.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("IxvoTix.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Hiermee overschrijft u de CurrentUICulture-eigenschap van de huidige thread voor alle
        '''  resourcetoewijzingen die gebruikmaken van deze sterk getypte resourceklasse.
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
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgCollateOff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgCollateOff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgCollateOn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgCollateOn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgColorOptionsBlack() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgColorOptionsBlack", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgColorOptionsBY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgColorOptionsBY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgColorOptionsGR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgColorOptionsGR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgColorPreset0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgColorPreset0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgColorPreset1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgColorPreset1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgColorPreset2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgColorPreset2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgColorPreset3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgColorPreset3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgColorPreset4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgColorPreset4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgColorPreset5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgColorPreset5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgInvert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgInvert", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgDORRELOR_CircleLogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgDORRELOR_CircleLogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgMirror() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgMirror", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgOrientationLandscape() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgOrientationLandscape", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgOrientationPortrait() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgOrientationPortrait", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgOrientationReverseLandscape() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgOrientationReverseLandscape", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgOrientationReversePortrait() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgOrientationReversePortrait", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgPageOrderForward() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgPageOrderForward", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgPageOrderReverse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgPageOrderReverse", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgRequired() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgRequired", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DORRELOR_Circle_Logo_Reverse_RGB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DORRELOR_Circle_Logo_Reverse_RGB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DORRELOR_Circle_Logo_Reverse_RGB_W() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DORRELOR_Circle_Logo_Reverse_RGB_W", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Toner_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Toner_0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Toner_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Toner_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Toner_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Toner_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Toner_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Toner_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Toner_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Toner_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Toner_999() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Toner_999", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerC_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerC_0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerC_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerC_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerC_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerC_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerC_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerC_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerC_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerC_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerM_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerM_0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerM_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerM_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerM_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerM_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerM_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerM_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerM_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerM_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerY_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerY_0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerY_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerY_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerY_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerY_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerY_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerY_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Zoekt een gelokaliseerde bron van het type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TonerY_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TonerY_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
