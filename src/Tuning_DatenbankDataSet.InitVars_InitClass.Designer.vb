Partial Public Class Tuning_DatenbankDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SummenAuswertung() As SummenAuswertungDataTable
        Get
            Return Me.tableSummenAuswertung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MAXIDs() As MAXIDsDataTable
        Get
            Return Me.tableMAXIDs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Tuning_DatenbankDataSet = CType(MyBase.Clone,Tuning_DatenbankDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableNG_Einstellungen = CType(MyBase.Tables("NG_Einstellungen"),NG_EinstellungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Einstellungen) Is Nothing) Then
                Me.tableNG_Einstellungen.InitVars
            End If
        End If
        Me.tableNG_Historie = CType(MyBase.Tables("NG_Historie"),NG_HistorieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Historie) Is Nothing) Then
                Me.tableNG_Historie.InitVars
            End If
        End If
        Me.tableNG_Stoergrundliste = CType(MyBase.Tables("NG_Stoergrundliste"),NG_StoergrundlisteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Stoergrundliste) Is Nothing) Then
                Me.tableNG_Stoergrundliste.InitVars
            End If
        End If
        Me.tableNG_Mitarbeiterliste = CType(MyBase.Tables("NG_Mitarbeiterliste"),NG_MitarbeiterlisteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Mitarbeiterliste) Is Nothing) Then
                Me.tableNG_Mitarbeiterliste.InitVars
            End If
        End If
        Me.tableNG_Zeitübergabe = CType(MyBase.Tables("NG_Zeitübergabe"),NG_ZeitübergabeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Zeitübergabe) Is Nothing) Then
                Me.tableNG_Zeitübergabe.InitVars
            End If
        End If
        Me.tableNG_Benutzerverwaltung = CType(MyBase.Tables("NG_Benutzerverwaltung"),NG_BenutzerverwaltungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Benutzerverwaltung) Is Nothing) Then
                Me.tableNG_Benutzerverwaltung.InitVars
            End If
        End If
        Me.tableNG_Historie_ALT = CType(MyBase.Tables("NG_Historie_ALT"),NG_Historie_ALTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Historie_ALT) Is Nothing) Then
                Me.tableNG_Historie_ALT.InitVars
            End If
        End If
        Me.tableNG_StoergruendeFilter_Beide = CType(MyBase.Tables("NG_StoergruendeFilter_Beide"),NG_StoergruendeFilter_BeideDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_StoergruendeFilter_Beide) Is Nothing) Then
                Me.tableNG_StoergruendeFilter_Beide.InitVars
            End If
        End If
        Me.tableNG_Historie_Beide = CType(MyBase.Tables("NG_Historie_Beide"),NG_Historie_BeideDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Historie_Beide) Is Nothing) Then
                Me.tableNG_Historie_Beide.InitVars
            End If
        End If
        Me.tableNG_AuswertungsEinstellungen = CType(MyBase.Tables("NG_AuswertungsEinstellungen"),NG_AuswertungsEinstellungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_AuswertungsEinstellungen) Is Nothing) Then
                Me.tableNG_AuswertungsEinstellungen.InitVars
            End If
        End If
        Me.tableNG_Werkstueckdaten = CType(MyBase.Tables("NG_Werkstueckdaten"),NG_WerkstueckdatenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Werkstueckdaten) Is Nothing) Then
                Me.tableNG_Werkstueckdaten.InitVars
            End If
        End If
        Me.tableNG_Schichtmodelle = CType(MyBase.Tables("NG_Schichtmodelle"),NG_SchichtmodelleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Schichtmodelle) Is Nothing) Then
                Me.tableNG_Schichtmodelle.InitVars
            End If
        End If
        Me.tableNG_Schichtmodelleabfrage = CType(MyBase.Tables("NG_Schichtmodelleabfrage"),NG_SchichtmodelleabfrageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Schichtmodelleabfrage) Is Nothing) Then
                Me.tableNG_Schichtmodelleabfrage.InitVars
            End If
        End If
        Me.tableNG_Gruppen = CType(MyBase.Tables("NG_Gruppen"),NG_GruppenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Gruppen) Is Nothing) Then
                Me.tableNG_Gruppen.InitVars
            End If
        End If
        Me.tableNG_Reporting = CType(MyBase.Tables("NG_Reporting"),NG_ReportingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Reporting) Is Nothing) Then
                Me.tableNG_Reporting.InitVars
            End If
        End If
        Me.tableNG_SchichtmodZuweisung = CType(MyBase.Tables("NG_SchichtmodZuweisung"),NG_SchichtmodZuweisungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_SchichtmodZuweisung) Is Nothing) Then
                Me.tableNG_SchichtmodZuweisung.InitVars
            End If
        End If
        Me.tableWaage_Einstellungen = CType(MyBase.Tables("Waage_Einstellungen"),Waage_EinstellungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWaage_Einstellungen) Is Nothing) Then
                Me.tableWaage_Einstellungen.InitVars
            End If
        End If
        Me.tableWaage_Historie = CType(MyBase.Tables("Waage_Historie"),Waage_HistorieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWaage_Historie) Is Nothing) Then
                Me.tableWaage_Historie.InitVars
            End If
        End If
        Me.tableWerkstueck_Gewicht = CType(MyBase.Tables("Werkstueck_Gewicht"),Werkstueck_GewichtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWerkstueck_Gewicht) Is Nothing) Then
                Me.tableWerkstueck_Gewicht.InitVars
            End If
        End If
        Me.tableNG_GruppeZuweisen = CType(MyBase.Tables("NG_GruppeZuweisen"),NG_GruppeZuweisenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_GruppeZuweisen) Is Nothing) Then
                Me.tableNG_GruppeZuweisen.InitVars
            End If
        End If
        Me.tableNG_Einstellungen_TaktSchnitt = CType(MyBase.Tables("NG_Einstellungen_TaktSchnitt"),NG_Einstellungen_TaktSchnittDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Einstellungen_TaktSchnitt) Is Nothing) Then
                Me.tableNG_Einstellungen_TaktSchnitt.InitVars
            End If
        End If
        Me.tableNG_WerkstueckdatenTaktSchnitt = CType(MyBase.Tables("NG_WerkstueckdatenTaktSchnitt"),NG_WerkstueckdatenTaktSchnittDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_WerkstueckdatenTaktSchnitt) Is Nothing) Then
                Me.tableNG_WerkstueckdatenTaktSchnitt.InitVars
            End If
        End If
        Me.tableNG_Historie_TaktSchnitt = CType(MyBase.Tables("NG_Historie_TaktSchnitt"),NG_Historie_TaktSchnittDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Historie_TaktSchnitt) Is Nothing) Then
                Me.tableNG_Historie_TaktSchnitt.InitVars
            End If
        End If
        Me.tableNG_Historie_ALT_TaktSchnitt = CType(MyBase.Tables("NG_Historie_ALT_TaktSchnitt"),NG_Historie_ALT_TaktSchnittDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Historie_ALT_TaktSchnitt) Is Nothing) Then
                Me.tableNG_Historie_ALT_TaktSchnitt.InitVars
            End If
        End If
        Me.tableNG_EinstellungenMA = CType(MyBase.Tables("NG_EinstellungenMA"),NG_EinstellungenMADataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_EinstellungenMA) Is Nothing) Then
                Me.tableNG_EinstellungenMA.InitVars
            End If
        End If
        Me.tableNG_AuswertungsEinstellungenMA = CType(MyBase.Tables("NG_AuswertungsEinstellungenMA"),NG_AuswertungsEinstellungenMADataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_AuswertungsEinstellungenMA) Is Nothing) Then
                Me.tableNG_AuswertungsEinstellungenMA.InitVars
            End If
        End If
        Me.tableSummenTorte = CType(MyBase.Tables("SummenTorte"),SummenTorteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSummenTorte) Is Nothing) Then
                Me.tableSummenTorte.InitVars
            End If
        End If
        Me.tableNG_Tagebuch = CType(MyBase.Tables("NG_Tagebuch"),NG_TagebuchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNG_Tagebuch) Is Nothing) Then
                Me.tableNG_Tagebuch.InitVars
            End If
        End If
        Me.tableSummenSchichtdiagramm = CType(MyBase.Tables("SummenSchichtdiagramm"),SummenSchichtdiagrammDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSummenSchichtdiagramm) Is Nothing) Then
                Me.tableSummenSchichtdiagramm.InitVars
            End If
        End If
        Me.tableWerteAuswertungen = CType(MyBase.Tables("WerteAuswertungen"),WerteAuswertungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWerteAuswertungen) Is Nothing) Then
                Me.tableWerteAuswertungen.InitVars
            End If
        End If
        Me.tableSummenAuswertung = CType(MyBase.Tables("SummenAuswertung"),SummenAuswertungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSummenAuswertung) Is Nothing) Then
                Me.tableSummenAuswertung.InitVars
            End If
        End If
        Me.tableMAXIDs = CType(MyBase.Tables("MAXIDs"),MAXIDsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAXIDs) Is Nothing) Then
                Me.tableMAXIDs.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Tuning_DatenbankDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Tuning_DatenbankDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableNG_Einstellungen = New NG_EinstellungenDataTable()
        MyBase.Tables.Add(Me.tableNG_Einstellungen)
        Me.tableNG_Historie = New NG_HistorieDataTable()
        MyBase.Tables.Add(Me.tableNG_Historie)
        Me.tableNG_Stoergrundliste = New NG_StoergrundlisteDataTable()
        MyBase.Tables.Add(Me.tableNG_Stoergrundliste)
        Me.tableNG_Mitarbeiterliste = New NG_MitarbeiterlisteDataTable()
        MyBase.Tables.Add(Me.tableNG_Mitarbeiterliste)
        Me.tableNG_Zeitübergabe = New NG_ZeitübergabeDataTable()
        MyBase.Tables.Add(Me.tableNG_Zeitübergabe)
        Me.tableNG_Benutzerverwaltung = New NG_BenutzerverwaltungDataTable()
        MyBase.Tables.Add(Me.tableNG_Benutzerverwaltung)
        Me.tableNG_Historie_ALT = New NG_Historie_ALTDataTable()
        MyBase.Tables.Add(Me.tableNG_Historie_ALT)
        Me.tableNG_StoergruendeFilter_Beide = New NG_StoergruendeFilter_BeideDataTable()
        MyBase.Tables.Add(Me.tableNG_StoergruendeFilter_Beide)
        Me.tableNG_Historie_Beide = New NG_Historie_BeideDataTable()
        MyBase.Tables.Add(Me.tableNG_Historie_Beide)
        Me.tableNG_AuswertungsEinstellungen = New NG_AuswertungsEinstellungenDataTable()
        MyBase.Tables.Add(Me.tableNG_AuswertungsEinstellungen)
        Me.tableNG_Werkstueckdaten = New NG_WerkstueckdatenDataTable()
        MyBase.Tables.Add(Me.tableNG_Werkstueckdaten)
        Me.tableNG_Schichtmodelle = New NG_SchichtmodelleDataTable()
        MyBase.Tables.Add(Me.tableNG_Schichtmodelle)
        Me.tableNG_Schichtmodelleabfrage = New NG_SchichtmodelleabfrageDataTable()
        MyBase.Tables.Add(Me.tableNG_Schichtmodelleabfrage)
        Me.tableNG_Gruppen = New NG_GruppenDataTable()
        MyBase.Tables.Add(Me.tableNG_Gruppen)
        Me.tableNG_Reporting = New NG_ReportingDataTable()
        MyBase.Tables.Add(Me.tableNG_Reporting)
        Me.tableNG_SchichtmodZuweisung = New NG_SchichtmodZuweisungDataTable()
        MyBase.Tables.Add(Me.tableNG_SchichtmodZuweisung)
        Me.tableWaage_Einstellungen = New Waage_EinstellungenDataTable()
        MyBase.Tables.Add(Me.tableWaage_Einstellungen)
        Me.tableWaage_Historie = New Waage_HistorieDataTable()
        MyBase.Tables.Add(Me.tableWaage_Historie)
        Me.tableWerkstueck_Gewicht = New Werkstueck_GewichtDataTable()
        MyBase.Tables.Add(Me.tableWerkstueck_Gewicht)
        Me.tableNG_GruppeZuweisen = New NG_GruppeZuweisenDataTable()
        MyBase.Tables.Add(Me.tableNG_GruppeZuweisen)
        Me.tableNG_Einstellungen_TaktSchnitt = New NG_Einstellungen_TaktSchnittDataTable()
        MyBase.Tables.Add(Me.tableNG_Einstellungen_TaktSchnitt)
        Me.tableNG_WerkstueckdatenTaktSchnitt = New NG_WerkstueckdatenTaktSchnittDataTable()
        MyBase.Tables.Add(Me.tableNG_WerkstueckdatenTaktSchnitt)
        Me.tableNG_Historie_TaktSchnitt = New NG_Historie_TaktSchnittDataTable()
        MyBase.Tables.Add(Me.tableNG_Historie_TaktSchnitt)
        Me.tableNG_Historie_ALT_TaktSchnitt = New NG_Historie_ALT_TaktSchnittDataTable()
        MyBase.Tables.Add(Me.tableNG_Historie_ALT_TaktSchnitt)
        Me.tableNG_EinstellungenMA = New NG_EinstellungenMADataTable()
        MyBase.Tables.Add(Me.tableNG_EinstellungenMA)
        Me.tableNG_AuswertungsEinstellungenMA = New NG_AuswertungsEinstellungenMADataTable()
        MyBase.Tables.Add(Me.tableNG_AuswertungsEinstellungenMA)
        Me.tableSummenTorte = New SummenTorteDataTable()
        MyBase.Tables.Add(Me.tableSummenTorte)
        Me.tableNG_Tagebuch = New NG_TagebuchDataTable()
        MyBase.Tables.Add(Me.tableNG_Tagebuch)
        Me.tableSummenSchichtdiagramm = New SummenSchichtdiagrammDataTable()
        MyBase.Tables.Add(Me.tableSummenSchichtdiagramm)
        Me.tableWerteAuswertungen = New WerteAuswertungenDataTable()
        MyBase.Tables.Add(Me.tableWerteAuswertungen)
        Me.tableSummenAuswertung = New SummenAuswertungDataTable()
        MyBase.Tables.Add(Me.tableSummenAuswertung)
        Me.tableMAXIDs = New MAXIDsDataTable()
        MyBase.Tables.Add(Me.tableMAXIDs)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeNG_Einstellungen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeNG_Historie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeNG_Stoergrundliste() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeNG_Mitarbeiterliste() As Boolean
        Return false
    End Function
    
End Class
