Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Public Class ProjektStrings
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EltaTor.ProjektStrings", GetType(ProjektStrings).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property absolutStr() As String
            Get
                Return ResourceManager.GetString("absolutStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property aktuelleStr() As String
            Get
                Return ResourceManager.GetString("aktuelleStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property alleStoerungenStr() As String
            Get
                Return ResourceManager.GetString("alleStoerungenStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property alleStr() As String
            Get
                Return ResourceManager.GetString("alleStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property allgWerkstueckStr() As String
            Get
                Return ResourceManager.GetString("allgWerkstueckStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property AnzahlStoerStr() As String
            Get
                Return ResourceManager.GetString("AnzahlStoerStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property AnzahlStr() As String
            Get
                Return ResourceManager.GetString("AnzahlStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property DauerderStoerStr() As String
            Get
                Return ResourceManager.GetString("DauerderStoerStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property EinsatzzeitStr() As String
            Get
                Return ResourceManager.GetString("EinsatzzeitStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property geplanterStillStr() As String
            Get
                Return ResourceManager.GetString("geplanterStillStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property GruppeStr() As String
            Get
                Return ResourceManager.GetString("GruppeStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property inaktivStr() As String
            Get
                Return ResourceManager.GetString("inaktivStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property ISTprodZeitStr() As String
            Get
                Return ResourceManager.GetString("ISTprodZeitStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property keineProdStr() As String
            Get
                Return ResourceManager.GetString("keineProdStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property keinTeamStr() As String
            Get
                Return ResourceManager.GetString("keinTeamStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property LeistungsverlStr() As String
            Get
                Return ResourceManager.GetString("LeistungsverlStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property loeschenStr() As String
            Get
                Return ResourceManager.GetString("loeschenStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property MinutenStr() As String
            Get
                Return ResourceManager.GetString("MinutenStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property NGAuswertungGruppeStr() As String
            Get
                Return ResourceManager.GetString("NGAuswertungGruppeStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property NGAuswertungTeamStr() As String
            Get
                Return ResourceManager.GetString("NGAuswertungTeamStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property NGEffektStr() As String
            Get
                Return ResourceManager.GetString("NGEffektStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property organisatStoerStr() As String
            Get
                Return ResourceManager.GetString("organisatStoerStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property PauseEndeStr() As String
            Get
                Return ResourceManager.GetString("PauseEndeStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property PauseStartStr() As String
            Get
                Return ResourceManager.GetString("PauseStartStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property PauseStr() As String
            Get
                Return ResourceManager.GetString("PauseStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property ProduktionStr() As String
            Get
                Return ResourceManager.GetString("ProduktionStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property prodZeitStr() As String
            Get
                Return ResourceManager.GetString("prodZeitStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property QualverlStr() As String
            Get
                Return ResourceManager.GetString("QualverlStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property SchichtenStr() As String
            Get
                Return ResourceManager.GetString("SchichtenStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property SeiteStr() As String
            Get
                Return ResourceManager.GetString("SeiteStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property SOLLprodZeitStr() As String
            Get
                Return ResourceManager.GetString("SOLLprodZeitStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property sonstgeplanterStillstandStr() As String
            Get
                Return ResourceManager.GetString("sonstgeplanterStillstandStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property sonstorganisatStoerStr() As String
            Get
                Return ResourceManager.GetString("sonstorganisatStoerStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property sonsttechnischeStoerStr() As String
            Get
                Return ResourceManager.GetString("sonsttechnischeStoerStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property StillstandStr() As String
            Get
                Return ResourceManager.GetString("StillstandStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property StoergrundStr() As String
            Get
                Return ResourceManager.GetString("StoergrundStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property StoerungenStr() As String
            Get
                Return ResourceManager.GetString("StoerungenStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property StoerungklStr() As String
            Get
                Return ResourceManager.GetString("StoerungklStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property StoerungStr() As String
            Get
                Return ResourceManager.GetString("StoerungStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property StornoStr() As String
            Get
                Return ResourceManager.GetString("StornoStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property StueckStr() As String
            Get
                Return ResourceManager.GetString("StueckStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property SummDauerStr() As String
            Get
                Return ResourceManager.GetString("SummDauerStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property TeamStr() As String
            Get
                Return ResourceManager.GetString("TeamStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property technischeStoerStr() As String
            Get
                Return ResourceManager.GetString("technischeStoerStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property unbegrStoerStr() As String
            Get
                Return ResourceManager.GetString("unbegrStoerStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property unbegruendetStr() As String
            Get
                Return ResourceManager.GetString("unbegruendetStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property VerfuegverlStr() As String
            Get
                Return ResourceManager.GetString("VerfuegverlStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public Shared ReadOnly Property ZeitraumStr() As String
            Get
                Return ResourceManager.GetString("ZeitraumStr", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
