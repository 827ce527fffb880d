<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuswertungenUebersicht
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AuswertungenUebersicht))
        Me.btnzurueck = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnDiagramm = New System.Windows.Forms.Button()
        Me.btnAuswertungen = New System.Windows.Forms.Button()
        Me.Tuning_DatenbankDataSet = New EltaTor.Tuning_DatenbankDataSet()
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.NG_HistorieTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_HistorieTableAdapter()
        Me.Timeraktualisieren = New System.Windows.Forms.Timer(Me.components)
        Me.btnletzterTakt = New System.Windows.Forms.Button()
        Me.pbprod = New System.Windows.Forms.PictureBox()
        Me.pborg = New System.Windows.Forms.PictureBox()
        Me.pbtech = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pbunb = New System.Windows.Forms.PictureBox()
        Me.DatumZeitTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.DatumZeitTableAdapter()
        Me.cbGruppe = New System.Windows.Forms.ComboBox()
        Me.lblGruppe = New System.Windows.Forms.Label()
        Me.NG_GruppenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pbgeplant = New System.Windows.Forms.PictureBox()
        Me.pbakt = New System.Windows.Forms.PictureBox()
        Me.NG_BenutzerverwaltungTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_BenutzerverwaltungTableAdapter()
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.NG_EinstellungenMATableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenMATableAdapter()
        Me.NG_StoergrundlisteTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergrundlisteTableAdapter()
        Me.NG_EinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_HistorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_GruppenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SummenTorteTableAadpter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.SummenTorteTableAadpter()
        Me.SummenTorteTableAadpter1 = New EltaTor.Tuning_DatenbankDataSetTableAdapters.SummenTorteTableAadpter()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbprod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pborg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbtech, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbunb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbgeplant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_HistorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_GruppenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnzurueck
        '
        Me.btnzurueck.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnzurueck, "btnzurueck")
        Me.btnzurueck.Name = "btnzurueck"
        Me.btnzurueck.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Name = "Label1"
        '
        'btnDiagramm
        '
        Me.btnDiagramm.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnDiagramm, "btnDiagramm")
        Me.btnDiagramm.Name = "btnDiagramm"
        Me.btnDiagramm.UseVisualStyleBackColor = False
        '
        'btnAuswertungen
        '
        Me.btnAuswertungen.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnAuswertungen, "btnAuswertungen")
        Me.btnAuswertungen.Name = "btnAuswertungen"
        Me.btnAuswertungen.UseVisualStyleBackColor = False
        '
        'Tuning_DatenbankDataSet
        '
        Me.Tuning_DatenbankDataSet.DataSetName = "Tuning_DatenbankDataSet"
        Me.Tuning_DatenbankDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NG_EinstellungenTableAdapter
        '
        Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'NG_HistorieTableAdapter
        '
        Me.NG_HistorieTableAdapter.ClearBeforeFill = True
        '
        'Timeraktualisieren
        '
        Me.Timeraktualisieren.Interval = 2500
        '
        'btnletzterTakt
        '
        Me.btnletzterTakt.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnletzterTakt, "btnletzterTakt")
        Me.btnletzterTakt.Name = "btnletzterTakt"
        Me.btnletzterTakt.UseVisualStyleBackColor = False
        '
        'pbprod
        '
        Me.pbprod.BackColor = System.Drawing.Color.Green
        Me.pbprod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.pbprod, "pbprod")
        Me.pbprod.Name = "pbprod"
        Me.pbprod.TabStop = False
        '
        'pborg
        '
        Me.pborg.BackColor = System.Drawing.Color.IndianRed
        Me.pborg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.pborg, "pborg")
        Me.pborg.Name = "pborg"
        Me.pborg.TabStop = False
        '
        'pbtech
        '
        Me.pbtech.BackColor = System.Drawing.Color.Orange
        Me.pbtech.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.pbtech, "pbtech")
        Me.pbtech.Name = "pbtech"
        Me.pbtech.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'pbunb
        '
        Me.pbunb.BackColor = System.Drawing.Color.Gray
        Me.pbunb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.pbunb, "pbunb")
        Me.pbunb.Name = "pbunb"
        Me.pbunb.TabStop = False
        '
        'cbGruppe
        '
        resources.ApplyResources(Me.cbGruppe, "cbGruppe")
        Me.cbGruppe.FormattingEnabled = True
        Me.cbGruppe.Items.AddRange(New Object() {resources.GetString("cbGruppe.Items")})
        Me.cbGruppe.Name = "cbGruppe"
        '
        'lblGruppe
        '
        resources.ApplyResources(Me.lblGruppe, "lblGruppe")
        Me.lblGruppe.Name = "lblGruppe"
        '
        'NG_GruppenTableAdapter
        '
        Me.NG_GruppenTableAdapter.ClearBeforeFill = True
        '
        'pbBrasanex
        '
        resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.TabStop = False
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'pbgeplant
        '
        Me.pbgeplant.BackColor = System.Drawing.Color.SteelBlue
        Me.pbgeplant.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.pbgeplant, "pbgeplant")
        Me.pbgeplant.Name = "pbgeplant"
        Me.pbgeplant.TabStop = False
        '
        'pbakt
        '
        Me.pbakt.BackColor = System.Drawing.Color.Coral
        Me.pbakt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.pbakt, "pbakt")
        Me.pbakt.Name = "pbakt"
        Me.pbakt.TabStop = False
        '
        'NG_BenutzerverwaltungTableAdapter
        '
        Me.NG_BenutzerverwaltungTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.NG_AuswertungsEinstellungenMATableAdapter = Nothing
        Me.TableAdapterManager.NG_AuswertungsEinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_BenutzerverwaltungTableAdapter = Nothing
        Me.TableAdapterManager.NG_Einstellungen_TaktSchnittTableAdapter = Nothing
        Me.TableAdapterManager.NG_EinstellungenMATableAdapter = Nothing
        Me.TableAdapterManager.NG_EinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_GruppenTableAdapter = Nothing
        Me.TableAdapterManager.NG_GruppeZuweisen = Nothing
        Me.TableAdapterManager.NG_MitarbeiterlisteTableAdapter = Nothing
        Me.TableAdapterManager.NG_ReportingTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodelleabfrageTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodelleTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodZuweisung = Nothing
        Me.TableAdapterManager.NG_StoergrundlisteTableAdapter = Nothing
        Me.TableAdapterManager.NG_TagebuchTableAdapter = Nothing
        Me.TableAdapterManager.NG_WerkstueckdatenTableAdapter = Nothing
        Me.TableAdapterManager.NG_WerkstueckdatenTaktSchnittTableAdapter = Nothing
        Me.TableAdapterManager.NG_ZeitübergabeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Waage_EinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.Werkstueck_GewichtTableAdapter = Nothing
        '
        'NG_EinstellungenMATableAdapter
        '
        Me.NG_EinstellungenMATableAdapter.ClearBeforeFill = True
        '
        'NG_StoergrundlisteTableAdapter
        '
        Me.NG_StoergrundlisteTableAdapter.ClearBeforeFill = True
        '
        'NG_EinstellungenBindingSource
        '
        Me.NG_EinstellungenBindingSource.DataMember = "NG_Einstellungen"
        Me.NG_EinstellungenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_HistorieBindingSource
        '
        Me.NG_HistorieBindingSource.DataMember = "NG_Historie"
        Me.NG_HistorieBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_GruppenBindingSource
        '
        Me.NG_GruppenBindingSource.DataMember = "NG_Gruppen"
        Me.NG_GruppenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'SummenTorteTableAadpter
        '
        Me.SummenTorteTableAadpter.ClearBeforeFill = True
        '
        'SummenTorteTableAadpter1
        '
        Me.SummenTorteTableAadpter1.ClearBeforeFill = True
        '
        'AuswertungenUebersicht
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.pbgeplant)
        Me.Controls.Add(Me.pbakt)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.lblGruppe)
        Me.Controls.Add(Me.cbGruppe)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.pbunb)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pbtech)
        Me.Controls.Add(Me.pborg)
        Me.Controls.Add(Me.pbprod)
        Me.Controls.Add(Me.btnletzterTakt)
        Me.Controls.Add(Me.btnAuswertungen)
        Me.Controls.Add(Me.btnDiagramm)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnzurueck)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "AuswertungenUebersicht"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbprod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pborg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbtech, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbunb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbgeplant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbakt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_HistorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_GruppenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnzurueck As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDiagramm As System.Windows.Forms.Button
    Friend WithEvents btnAuswertungen As System.Windows.Forms.Button
    Friend WithEvents Tuning_DatenbankDataSet As EltaTor.Tuning_DatenbankDataSet
    Friend WithEvents NG_EinstellungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NG_EinstellungenTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents TableAdapterManager As EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NG_HistorieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NG_HistorieTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_HistorieTableAdapter
    Friend WithEvents Timeraktualisieren As System.Windows.Forms.Timer
    Friend WithEvents btnletzterTakt As System.Windows.Forms.Button
    Friend WithEvents pbprod As System.Windows.Forms.PictureBox
    Friend WithEvents pborg As System.Windows.Forms.PictureBox
    Friend WithEvents pbtech As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pbunb As System.Windows.Forms.PictureBox
    Friend WithEvents DatumZeitTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.DatumZeitTableAdapter
    Friend WithEvents cbGruppe As ComboBox
    Friend WithEvents lblGruppe As Label
    Friend WithEvents NG_GruppenBindingSource As BindingSource
    Friend WithEvents NG_GruppenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents pbgeplant As System.Windows.Forms.PictureBox
    Friend WithEvents pbakt As System.Windows.Forms.PictureBox
    Friend WithEvents NG_BenutzerverwaltungTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_BenutzerverwaltungTableAdapter
    Friend WithEvents NG_EinstellungenMATableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenMATableAdapter
    Friend WithEvents NG_StoergrundlisteTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergrundlisteTableAdapter
    Friend WithEvents SummenTorteTableAadpter As EltaTor.Tuning_DatenbankDataSetTableAdapters.SummenTorteTableAadpter
    Friend WithEvents SummenTorteTableAadpter1 As EltaTor.Tuning_DatenbankDataSetTableAdapters.SummenTorteTableAadpter
End Class
