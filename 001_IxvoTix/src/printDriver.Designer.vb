Option Strict On
Option Explicit On
Imports System.Runtime.InteropServices




<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")>  _
Friend Class printDriver
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    '''<summary>
    '''  Retourneert de in deze klasse gebruikte, in caching opgeslagen ResourceManager-instantie.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("IxvoTix.printDriver", GetType(printDriver).Assembly)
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
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    Friend Shared ReadOnly Property str102() As String
        Get
            Return ResourceManager.GetString("str102", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str105() As String
        Get
            Return ResourceManager.GetString("str105", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str110() As String
        Get
            Return ResourceManager.GetString("str110", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str111() As String
        Get
            Return ResourceManager.GetString("str111", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str112() As String
        Get
            Return ResourceManager.GetString("str112", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str113() As String
        Get
            Return ResourceManager.GetString("str113", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str114() As String
        Get
            Return ResourceManager.GetString("str114", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str115() As String
        Get
            Return ResourceManager.GetString("str115", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str116() As String
        Get
            Return ResourceManager.GetString("str116", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str117() As String
        Get
            Return ResourceManager.GetString("str117", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str118() As String
        Get
            Return ResourceManager.GetString("str118", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str119() As String
        Get
            Return ResourceManager.GetString("str119", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str120() As String
        Get
            Return ResourceManager.GetString("str120", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str121() As String
        Get
            Return ResourceManager.GetString("str121", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str122() As String
        Get
            Return ResourceManager.GetString("str122", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str123() As String
        Get
            Return ResourceManager.GetString("str123", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str124() As String
        Get
            Return ResourceManager.GetString("str124", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str125() As String
        Get
            Return ResourceManager.GetString("str125", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str126() As String
        Get
            Return ResourceManager.GetString("str126", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str127() As String
        Get
            Return ResourceManager.GetString("str127", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str128() As String
        Get
            Return ResourceManager.GetString("str128", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str129() As String
        Get
            Return ResourceManager.GetString("str129", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str130() As String
        Get
            Return ResourceManager.GetString("str130", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str131() As String
        Get
            Return ResourceManager.GetString("str131", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str132() As String
        Get
            Return ResourceManager.GetString("str132", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str133() As String
        Get
            Return ResourceManager.GetString("str133", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str134() As String
        Get
            Return ResourceManager.GetString("str134", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str135() As String
        Get
            Return ResourceManager.GetString("str135", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str136() As String
        Get
            Return ResourceManager.GetString("str136", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str137() As String
        Get
            Return ResourceManager.GetString("str137", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str138() As String
        Get
            Return ResourceManager.GetString("str138", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str139() As String
        Get
            Return ResourceManager.GetString("str139", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str140() As String
        Get
            Return ResourceManager.GetString("str140", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str141() As String
        Get
            Return ResourceManager.GetString("str141", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str142() As String
        Get
            Return ResourceManager.GetString("str142", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str143() As String
        Get
            Return ResourceManager.GetString("str143", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str144() As String
        Get
            Return ResourceManager.GetString("str144", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str157() As String
        Get
            Return ResourceManager.GetString("str157", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str158() As String
        Get
            Return ResourceManager.GetString("str158", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str159() As String
        Get
            Return ResourceManager.GetString("str159", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str160() As String
        Get
            Return ResourceManager.GetString("str160", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str162() As String
        Get
            Return ResourceManager.GetString("str162", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str163() As String
        Get
            Return ResourceManager.GetString("str163", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str164() As String
        Get
            Return ResourceManager.GetString("str164", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str165() As String
        Get
            Return ResourceManager.GetString("str165", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str166() As String
        Get
            Return ResourceManager.GetString("str166", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str167() As String
        Get
            Return ResourceManager.GetString("str167", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str168() As String
        Get
            Return ResourceManager.GetString("str168", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str169() As String
        Get
            Return ResourceManager.GetString("str169", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str170() As String
        Get
            Return ResourceManager.GetString("str170", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str171() As String
        Get
            Return ResourceManager.GetString("str171", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str172() As String
        Get
            Return ResourceManager.GetString("str172", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str173() As String
        Get
            Return ResourceManager.GetString("str173", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str174() As String
        Get
            Return ResourceManager.GetString("str174", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str175() As String
        Get
            Return ResourceManager.GetString("str175", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str176() As String
        Get
            Return ResourceManager.GetString("str176", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str177() As String
        Get
            Return ResourceManager.GetString("str177", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str178() As String
        Get
            Return ResourceManager.GetString("str178", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str179() As String
        Get
            Return ResourceManager.GetString("str179", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str180() As String
        Get
            Return ResourceManager.GetString("str180", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str181() As String
        Get
            Return ResourceManager.GetString("str181", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str182() As String
        Get
            Return ResourceManager.GetString("str182", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str183() As String
        Get
            Return ResourceManager.GetString("str183", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str184() As String
        Get
            Return ResourceManager.GetString("str184", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str185() As String
        Get
            Return ResourceManager.GetString("str185", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str186() As String
        Get
            Return ResourceManager.GetString("str186", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str187() As String
        Get
            Return ResourceManager.GetString("str187", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str188() As String
        Get
            Return ResourceManager.GetString("str188", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str189() As String
        Get
            Return ResourceManager.GetString("str189", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str190() As String
        Get
            Return ResourceManager.GetString("str190", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str191() As String
        Get
            Return ResourceManager.GetString("str191", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str192() As String
        Get
            Return ResourceManager.GetString("str192", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str193() As String
        Get
            Return ResourceManager.GetString("str193", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str194() As String
        Get
            Return ResourceManager.GetString("str194", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str195() As String
        Get
            Return ResourceManager.GetString("str195", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str196() As String
        Get
            Return ResourceManager.GetString("str196", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str197() As String
        Get
            Return ResourceManager.GetString("str197", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str198() As String
        Get
            Return ResourceManager.GetString("str198", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str199() As String
        Get
            Return ResourceManager.GetString("str199", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str200() As String
        Get
            Return ResourceManager.GetString("str200", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str201() As String
        Get
            Return ResourceManager.GetString("str201", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str202() As String
        Get
            Return ResourceManager.GetString("str202", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str203() As String
        Get
            Return ResourceManager.GetString("str203", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str204() As String
        Get
            Return ResourceManager.GetString("str204", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str205() As String
        Get
            Return ResourceManager.GetString("str205", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str206() As String
        Get
            Return ResourceManager.GetString("str206", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str207() As String
        Get
            Return ResourceManager.GetString("str207", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str208() As String
        Get
            Return ResourceManager.GetString("str208", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str209() As String
        Get
            Return ResourceManager.GetString("str209", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str210() As String
        Get
            Return ResourceManager.GetString("str210", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str211() As String
        Get
            Return ResourceManager.GetString("str211", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str212() As String
        Get
            Return ResourceManager.GetString("str212", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str213() As String
        Get
            Return ResourceManager.GetString("str213", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str214() As String
        Get
            Return ResourceManager.GetString("str214", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str215() As String
        Get
            Return ResourceManager.GetString("str215", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str216() As String
        Get
            Return ResourceManager.GetString("str216", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str217() As String
        Get
            Return ResourceManager.GetString("str217", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str218() As String
        Get
            Return ResourceManager.GetString("str218", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str219() As String
        Get
            Return ResourceManager.GetString("str219", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str220() As String
        Get
            Return ResourceManager.GetString("str220", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str300() As String
        Get
            Return ResourceManager.GetString("str300", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str301() As String
        Get
            Return ResourceManager.GetString("str301", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str302() As String
        Get
            Return ResourceManager.GetString("str302", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str303() As String
        Get
            Return ResourceManager.GetString("str303", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str304() As String
        Get
            Return ResourceManager.GetString("str304", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str305() As String
        Get
            Return ResourceManager.GetString("str305", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str306() As String
        Get
            Return ResourceManager.GetString("str306", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str307() As String
        Get
            Return ResourceManager.GetString("str307", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str308() As String
        Get
            Return ResourceManager.GetString("str308", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str309() As String
        Get
            Return ResourceManager.GetString("str309", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str310() As String
        Get
            Return ResourceManager.GetString("str310", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str311() As String
        Get
            Return ResourceManager.GetString("str311", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str312() As String
        Get
            Return ResourceManager.GetString("str312", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str313() As String
        Get
            Return ResourceManager.GetString("str313", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str314() As String
        Get
            Return ResourceManager.GetString("str314", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str315() As String
        Get
            Return ResourceManager.GetString("str315", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str316() As String
        Get
            Return ResourceManager.GetString("str316", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str317() As String
        Get
            Return ResourceManager.GetString("str317", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str318() As String
        Get
            Return ResourceManager.GetString("str318", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str319() As String
        Get
            Return ResourceManager.GetString("str319", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str320() As String
        Get
            Return ResourceManager.GetString("str320", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str321() As String
        Get
            Return ResourceManager.GetString("str321", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str322() As String
        Get
            Return ResourceManager.GetString("str322", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str323() As String
        Get
            Return ResourceManager.GetString("str323", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str324() As String
        Get
            Return ResourceManager.GetString("str324", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str325() As String
        Get
            Return ResourceManager.GetString("str325", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str326() As String
        Get
            Return ResourceManager.GetString("str326", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str327() As String
        Get
            Return ResourceManager.GetString("str327", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str328() As String
        Get
            Return ResourceManager.GetString("str328", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str329() As String
        Get
            Return ResourceManager.GetString("str329", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str330() As String
        Get
            Return ResourceManager.GetString("str330", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str331() As String
        Get
            Return ResourceManager.GetString("str331", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str332() As String
        Get
            Return ResourceManager.GetString("str332", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str333() As String
        Get
            Return ResourceManager.GetString("str333", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str334() As String
        Get
            Return ResourceManager.GetString("str334", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str335() As String
        Get
            Return ResourceManager.GetString("str335", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str336() As String
        Get
            Return ResourceManager.GetString("str336", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str337() As String
        Get
            Return ResourceManager.GetString("str337", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str338() As String
        Get
            Return ResourceManager.GetString("str338", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str339() As String
        Get
            Return ResourceManager.GetString("str339", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str340() As String
        Get
            Return ResourceManager.GetString("str340", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str341() As String
        Get
            Return ResourceManager.GetString("str341", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str342() As String
        Get
            Return ResourceManager.GetString("str342", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str343() As String
        Get
            Return ResourceManager.GetString("str343", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str344() As String
        Get
            Return ResourceManager.GetString("str344", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property str345() As String
        Get
            Return ResourceManager.GetString("str345", resourceCulture)
        End Get
    End Property
End Class


<StructLayout(LayoutKind.Sequential), Serializable()>  _
Public Structure COLORADJUSTMENT

    Public caUndefined As Integer

End Structure 'COLORADJUSTMENT
