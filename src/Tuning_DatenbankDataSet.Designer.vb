<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Tuning_DatenbankDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Tuning_DatenbankDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableNG_Einstellungen As NG_EinstellungenDataTable
    
    Private tableNG_Historie As NG_HistorieDataTable
    
    Private tableNG_Stoergrundliste As NG_StoergrundlisteDataTable
    
    Private tableNG_Mitarbeiterliste As NG_MitarbeiterlisteDataTable
    
    Private tableNG_Zeitübergabe As NG_ZeitübergabeDataTable
    
    Private tableNG_Benutzerverwaltung As NG_BenutzerverwaltungDataTable
    
    Private tableNG_Historie_ALT As NG_Historie_ALTDataTable
    
    Private tableNG_StoergruendeFilter_Beide As NG_StoergruendeFilter_BeideDataTable
    
    Private tableNG_Historie_Beide As NG_Historie_BeideDataTable
    
    Private tableNG_AuswertungsEinstellungen As NG_AuswertungsEinstellungenDataTable
    
    Private tableNG_Werkstueckdaten As NG_WerkstueckdatenDataTable
    
    Private tableNG_Schichtmodelle As NG_SchichtmodelleDataTable
    
    Private tableNG_Schichtmodelleabfrage As NG_SchichtmodelleabfrageDataTable
    
    Private tableNG_Gruppen As NG_GruppenDataTable
    
    Private tableNG_Reporting As NG_ReportingDataTable
    
    Private tableNG_SchichtmodZuweisung As NG_SchichtmodZuweisungDataTable
    
    Private tableWaage_Einstellungen As Waage_EinstellungenDataTable
    
    Private tableWaage_Historie As Waage_HistorieDataTable
    
    Private tableWerkstueck_Gewicht As Werkstueck_GewichtDataTable
    
    Private tableNG_GruppeZuweisen As NG_GruppeZuweisenDataTable
    
    Private tableNG_Einstellungen_TaktSchnitt As NG_Einstellungen_TaktSchnittDataTable
    
    Private tableNG_WerkstueckdatenTaktSchnitt As NG_WerkstueckdatenTaktSchnittDataTable
    
    Private tableNG_Historie_TaktSchnitt As NG_Historie_TaktSchnittDataTable
    
    Private tableNG_Historie_ALT_TaktSchnitt As NG_Historie_ALT_TaktSchnittDataTable
    
    Private tableNG_EinstellungenMA As NG_EinstellungenMADataTable
    
    Private tableNG_AuswertungsEinstellungenMA As NG_AuswertungsEinstellungenMADataTable
    
    Private tableSummenTorte As SummenTorteDataTable
    
    Private tableNG_Tagebuch As NG_TagebuchDataTable
    
    Private tableSummenSchichtdiagramm As SummenSchichtdiagrammDataTable
    
    Private tableWerteAuswertungen As WerteAuswertungenDataTable
    
    Private tableSummenAuswertung As SummenAuswertungDataTable
    
    Private tableMAXIDs As MAXIDsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("NG_Einstellungen")) Is Nothing) Then
                MyBase.Tables.Add(New NG_EinstellungenDataTable(ds.Tables("NG_Einstellungen")))
            End If
            If (Not (ds.Tables("NG_Historie")) Is Nothing) Then
                MyBase.Tables.Add(New NG_HistorieDataTable(ds.Tables("NG_Historie")))
            End If
            If (Not (ds.Tables("NG_Stoergrundliste")) Is Nothing) Then
                MyBase.Tables.Add(New NG_StoergrundlisteDataTable(ds.Tables("NG_Stoergrundliste")))
            End If
            If (Not (ds.Tables("NG_Mitarbeiterliste")) Is Nothing) Then
                MyBase.Tables.Add(New NG_MitarbeiterlisteDataTable(ds.Tables("NG_Mitarbeiterliste")))
            End If
            If (Not (ds.Tables("NG_Zeitübergabe")) Is Nothing) Then
                MyBase.Tables.Add(New NG_ZeitübergabeDataTable(ds.Tables("NG_Zeitübergabe")))
            End If
            If (Not (ds.Tables("NG_Benutzerverwaltung")) Is Nothing) Then
                MyBase.Tables.Add(New NG_BenutzerverwaltungDataTable(ds.Tables("NG_Benutzerverwaltung")))
            End If
            If (Not (ds.Tables("NG_Historie_ALT")) Is Nothing) Then
                MyBase.Tables.Add(New NG_Historie_ALTDataTable(ds.Tables("NG_Historie_ALT")))
            End If
            If (Not (ds.Tables("NG_StoergruendeFilter_Beide")) Is Nothing) Then
                MyBase.Tables.Add(New NG_StoergruendeFilter_BeideDataTable(ds.Tables("NG_StoergruendeFilter_Beide")))
            End If
            If (Not (ds.Tables("NG_Historie_Beide")) Is Nothing) Then
                MyBase.Tables.Add(New NG_Historie_BeideDataTable(ds.Tables("NG_Historie_Beide")))
            End If
            If (Not (ds.Tables("NG_AuswertungsEinstellungen")) Is Nothing) Then
                MyBase.Tables.Add(New NG_AuswertungsEinstellungenDataTable(ds.Tables("NG_AuswertungsEinstellungen")))
            End If
            If (Not (ds.Tables("NG_Werkstueckdaten")) Is Nothing) Then
                MyBase.Tables.Add(New NG_WerkstueckdatenDataTable(ds.Tables("NG_Werkstueckdaten")))
            End If
            If (Not (ds.Tables("NG_Schichtmodelle")) Is Nothing) Then
                MyBase.Tables.Add(New NG_SchichtmodelleDataTable(ds.Tables("NG_Schichtmodelle")))
            End If
            If (Not (ds.Tables("NG_Schichtmodelleabfrage")) Is Nothing) Then
                MyBase.Tables.Add(New NG_SchichtmodelleabfrageDataTable(ds.Tables("NG_Schichtmodelleabfrage")))
            End If
            If (Not (ds.Tables("NG_Gruppen")) Is Nothing) Then
                MyBase.Tables.Add(New NG_GruppenDataTable(ds.Tables("NG_Gruppen")))
            End If
            If (Not (ds.Tables("NG_Reporting")) Is Nothing) Then
                MyBase.Tables.Add(New NG_ReportingDataTable(ds.Tables("NG_Reporting")))
            End If
            If (Not (ds.Tables("NG_SchichtmodZuweisung")) Is Nothing) Then
                MyBase.Tables.Add(New NG_SchichtmodZuweisungDataTable(ds.Tables("NG_SchichtmodZuweisung")))
            End If
            If (Not (ds.Tables("Waage_Einstellungen")) Is Nothing) Then
                MyBase.Tables.Add(New Waage_EinstellungenDataTable(ds.Tables("Waage_Einstellungen")))
            End If
            If (Not (ds.Tables("Waage_Historie")) Is Nothing) Then
                MyBase.Tables.Add(New Waage_HistorieDataTable(ds.Tables("Waage_Historie")))
            End If
            If (Not (ds.Tables("Werkstueck_Gewicht")) Is Nothing) Then
                MyBase.Tables.Add(New Werkstueck_GewichtDataTable(ds.Tables("Werkstueck_Gewicht")))
            End If
            If (Not (ds.Tables("NG_GruppeZuweisen")) Is Nothing) Then
                MyBase.Tables.Add(New NG_GruppeZuweisenDataTable(ds.Tables("NG_GruppeZuweisen")))
            End If
            If (Not (ds.Tables("NG_Einstellungen_TaktSchnitt")) Is Nothing) Then
                MyBase.Tables.Add(New NG_Einstellungen_TaktSchnittDataTable(ds.Tables("NG_Einstellungen_TaktSchnitt")))
            End If
            If (Not (ds.Tables("NG_WerkstueckdatenTaktSchnitt")) Is Nothing) Then
                MyBase.Tables.Add(New NG_WerkstueckdatenTaktSchnittDataTable(ds.Tables("NG_WerkstueckdatenTaktSchnitt")))
            End If
            If (Not (ds.Tables("NG_Historie_TaktSchnitt")) Is Nothing) Then
                MyBase.Tables.Add(New NG_Historie_TaktSchnittDataTable(ds.Tables("NG_Historie_TaktSchnitt")))
            End If
            If (Not (ds.Tables("NG_Historie_ALT_TaktSchnitt")) Is Nothing) Then
                MyBase.Tables.Add(New NG_Historie_ALT_TaktSchnittDataTable(ds.Tables("NG_Historie_ALT_TaktSchnitt")))
            End If
            If (Not (ds.Tables("NG_EinstellungenMA")) Is Nothing) Then
                MyBase.Tables.Add(New NG_EinstellungenMADataTable(ds.Tables("NG_EinstellungenMA")))
            End If
            If (Not (ds.Tables("NG_AuswertungsEinstellungenMA")) Is Nothing) Then
                MyBase.Tables.Add(New NG_AuswertungsEinstellungenMADataTable(ds.Tables("NG_AuswertungsEinstellungenMA")))
            End If
            If (Not (ds.Tables("SummenTorte")) Is Nothing) Then
                MyBase.Tables.Add(New SummenTorteDataTable(ds.Tables("SummenTorte")))
            End If
            If (Not (ds.Tables("NG_Tagebuch")) Is Nothing) Then
                MyBase.Tables.Add(New NG_TagebuchDataTable(ds.Tables("NG_Tagebuch")))
            End If
            If (Not (ds.Tables("SummenSchichtdiagramm")) Is Nothing) Then
                MyBase.Tables.Add(New SummenSchichtdiagrammDataTable(ds.Tables("SummenSchichtdiagramm")))
            End If
            If (Not (ds.Tables("WerteAuswertungen")) Is Nothing) Then
                MyBase.Tables.Add(New WerteAuswertungenDataTable(ds.Tables("WerteAuswertungen")))
            End If
            If (Not (ds.Tables("SummenAuswertung")) Is Nothing) Then
                MyBase.Tables.Add(New SummenAuswertungDataTable(ds.Tables("SummenAuswertung")))
            End If
            If (Not (ds.Tables("MAXIDs")) Is Nothing) Then
                MyBase.Tables.Add(New MAXIDsDataTable(ds.Tables("MAXIDs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Einstellungen() As NG_EinstellungenDataTable
        Get
            Return Me.tableNG_Einstellungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Historie() As NG_HistorieDataTable
        Get
            Return Me.tableNG_Historie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Stoergrundliste() As NG_StoergrundlisteDataTable
        Get
            Return Me.tableNG_Stoergrundliste
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Mitarbeiterliste() As NG_MitarbeiterlisteDataTable
        Get
            Return Me.tableNG_Mitarbeiterliste
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Zeitübergabe() As NG_ZeitübergabeDataTable
        Get
            Return Me.tableNG_Zeitübergabe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Benutzerverwaltung() As NG_BenutzerverwaltungDataTable
        Get
            Return Me.tableNG_Benutzerverwaltung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Historie_ALT() As NG_Historie_ALTDataTable
        Get
            Return Me.tableNG_Historie_ALT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_StoergruendeFilter_Beide() As NG_StoergruendeFilter_BeideDataTable
        Get
            Return Me.tableNG_StoergruendeFilter_Beide
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Historie_Beide() As NG_Historie_BeideDataTable
        Get
            Return Me.tableNG_Historie_Beide
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_AuswertungsEinstellungen() As NG_AuswertungsEinstellungenDataTable
        Get
            Return Me.tableNG_AuswertungsEinstellungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Werkstueckdaten() As NG_WerkstueckdatenDataTable
        Get
            Return Me.tableNG_Werkstueckdaten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Schichtmodelle() As NG_SchichtmodelleDataTable
        Get
            Return Me.tableNG_Schichtmodelle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Schichtmodelleabfrage() As NG_SchichtmodelleabfrageDataTable
        Get
            Return Me.tableNG_Schichtmodelleabfrage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Gruppen() As NG_GruppenDataTable
        Get
            Return Me.tableNG_Gruppen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Reporting() As NG_ReportingDataTable
        Get
            Return Me.tableNG_Reporting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_SchichtmodZuweisung() As NG_SchichtmodZuweisungDataTable
        Get
            Return Me.tableNG_SchichtmodZuweisung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Waage_Einstellungen() As Waage_EinstellungenDataTable
        Get
            Return Me.tableWaage_Einstellungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Waage_Historie() As Waage_HistorieDataTable
        Get
            Return Me.tableWaage_Historie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Werkstueck_Gewicht() As Werkstueck_GewichtDataTable
        Get
            Return Me.tableWerkstueck_Gewicht
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_GruppeZuweisen() As NG_GruppeZuweisenDataTable
        Get
            Return Me.tableNG_GruppeZuweisen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Einstellungen_TaktSchnitt() As NG_Einstellungen_TaktSchnittDataTable
        Get
            Return Me.tableNG_Einstellungen_TaktSchnitt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_WerkstueckdatenTaktSchnitt() As NG_WerkstueckdatenTaktSchnittDataTable
        Get
            Return Me.tableNG_WerkstueckdatenTaktSchnitt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Historie_TaktSchnitt() As NG_Historie_TaktSchnittDataTable
        Get
            Return Me.tableNG_Historie_TaktSchnitt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Historie_ALT_TaktSchnitt() As NG_Historie_ALT_TaktSchnittDataTable
        Get
            Return Me.tableNG_Historie_ALT_TaktSchnitt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_EinstellungenMA() As NG_EinstellungenMADataTable
        Get
            Return Me.tableNG_EinstellungenMA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_AuswertungsEinstellungenMA() As NG_AuswertungsEinstellungenMADataTable
        Get
            Return Me.tableNG_AuswertungsEinstellungenMA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SummenTorte() As SummenTorteDataTable
        Get
            Return Me.tableSummenTorte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NG_Tagebuch() As NG_TagebuchDataTable
        Get
            Return Me.tableNG_Tagebuch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SummenSchichtdiagramm() As SummenSchichtdiagrammDataTable
        Get
            Return Me.tableSummenSchichtdiagramm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WerteAuswertungen() As WerteAuswertungenDataTable
        Get
            Return Me.tableWerteAuswertungen
        End Get
    End Property
    
End Class
