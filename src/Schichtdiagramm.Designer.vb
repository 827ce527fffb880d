<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Schichtdiagramm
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
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Schichtdiagramm))
Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
Dim SOLLprodZeit As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
Dim ISTprodZeit As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
Me.btnzurueck = New System.Windows.Forms.Button()
Me.PictureBox1 = New System.Windows.Forms.PictureBox()
Me.btnaktualisieren = New System.Windows.Forms.Button()
Me.plganzesBild = New System.Windows.Forms.Panel()
Me.lblwekstueck = New System.Windows.Forms.Label()
Me.lblzeitstoer = New System.Windows.Forms.Label()
Me.nudSchicht = New System.Windows.Forms.NumericUpDown()
Me.chbganzeSchicht = New System.Windows.Forms.CheckBox()
Me.chbStueckanzeige = New System.Windows.Forms.CheckBox()
Me.lblDauer3 = New System.Windows.Forms.Label()
Me.lblDauer2 = New System.Windows.Forms.Label()
Me.lblDauer1 = New System.Windows.Forms.Label()
Me.lblStoer3 = New System.Windows.Forms.Label()
Me.lblStoer2 = New System.Windows.Forms.Label()
Me.lblStoer1 = New System.Windows.Forms.Label()
Me.Label2 = New System.Windows.Forms.Label()
Me.lblaktStoerung = New System.Windows.Forms.Label()
Me.lblStoergr = New System.Windows.Forms.Label()
Me.pbLogo = New System.Windows.Forms.PictureBox()
Me.lblStueck = New System.Windows.Forms.Label()
Me.lblTaktSchrift = New System.Windows.Forms.Label()
Me.cbTeamName = New System.Windows.Forms.ComboBox()
Me.dtpDatum = New System.Windows.Forms.DateTimePicker()
Me.lblNGIST = New System.Windows.Forms.Label()
Me.lblproduktiv = New System.Windows.Forms.Label()
Me.pbproduktiv = New System.Windows.Forms.PictureBox()
Me.lblISTNG = New System.Windows.Forms.Label()
Me.lblNG = New System.Windows.Forms.Label()
Me.Label5 = New System.Windows.Forms.Label()
Me.Label4 = New System.Windows.Forms.Label()
Me.Label3 = New System.Windows.Forms.Label()
Me.chMonitor = New System.Windows.Forms.DataVisualization.Charting.Chart()
Me.btnDrucken = New System.Windows.Forms.Button()
Me.btnDruckvorschau = New System.Windows.Forms.Button()
Me.Druckeinstellung = New System.Windows.Forms.PrintDialog()
Me.Anzeigedrucken = New System.Drawing.Printing.PrintDocument()
Me.Druckvorschau = New System.Windows.Forms.PrintPreviewDialog()
Me.btnStoerungen = New System.Windows.Forms.Button()
Me.pbBrasanex = New System.Windows.Forms.PictureBox()
Me.Tuning_DatenbankDataSet = New EltaTor.Tuning_DatenbankDataSet()
Me.NG_HistorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
Me.NG_HistorieTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_HistorieTableAdapter()
Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
Me.NG_EinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
Me.NG_Historie_ALTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
Me.NG_Historie_ALTTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Historie_ALTTableAdapter()
Me.DatumZeitTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.DatumZeitTableAdapter()
Me.NG_GruppenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter()
Me.NG_StoergruendeFilter_BeideTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergruendeFilter_BeideTableAdapter()
Me.NG_Historie_ALT_TaktSchnittTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Historie_ALT_TaktSchnittTableAdapter()
Me.NG_Historie_TaktSchnittTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Historie_TaktSchnittTableAdapter()
Me.NG_SchichtmodelleTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_SchichtmodelleTableAdapter()
Me.NG_StoergrundlisteTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergrundlisteTableAdapter()
Me.NG_WerkstueckdatenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTableAdapter()
Me.SummenSchichtdiagrammTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.SummenSchichtdiagrammTableAdapter()
Me.MaxiDsTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.MAXIDsTableAdapter()
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.plganzesBild.SuspendLayout()
CType(Me.nudSchicht, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.pbproduktiv, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.chMonitor, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.NG_HistorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.NG_Historie_ALTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'btnzurueck
'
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
'btnaktualisieren
'
resources.ApplyResources(Me.btnaktualisieren, "btnaktualisieren")
Me.btnaktualisieren.Name = "btnaktualisieren"
Me.btnaktualisieren.UseVisualStyleBackColor = True
'
'plganzesBild
'
resources.ApplyResources(Me.plganzesBild, "plganzesBild")
Me.plganzesBild.Controls.Add(Me.lblwekstueck)
Me.plganzesBild.Controls.Add(Me.lblzeitstoer)
Me.plganzesBild.Controls.Add(Me.nudSchicht)
Me.plganzesBild.Controls.Add(Me.chbganzeSchicht)
Me.plganzesBild.Controls.Add(Me.chbStueckanzeige)
Me.plganzesBild.Controls.Add(Me.lblDauer3)
Me.plganzesBild.Controls.Add(Me.lblDauer2)
Me.plganzesBild.Controls.Add(Me.lblDauer1)
Me.plganzesBild.Controls.Add(Me.lblStoer3)
Me.plganzesBild.Controls.Add(Me.lblStoer2)
Me.plganzesBild.Controls.Add(Me.lblStoer1)
Me.plganzesBild.Controls.Add(Me.Label2)
Me.plganzesBild.Controls.Add(Me.lblaktStoerung)
Me.plganzesBild.Controls.Add(Me.lblStoergr)
Me.plganzesBild.Controls.Add(Me.pbLogo)
Me.plganzesBild.Controls.Add(Me.lblStueck)
Me.plganzesBild.Controls.Add(Me.lblTaktSchrift)
Me.plganzesBild.Controls.Add(Me.cbTeamName)
Me.plganzesBild.Controls.Add(Me.dtpDatum)
Me.plganzesBild.Controls.Add(Me.lblNGIST)
Me.plganzesBild.Controls.Add(Me.lblproduktiv)
Me.plganzesBild.Controls.Add(Me.pbproduktiv)
Me.plganzesBild.Controls.Add(Me.lblISTNG)
Me.plganzesBild.Controls.Add(Me.lblNG)
Me.plganzesBild.Controls.Add(Me.Label5)
Me.plganzesBild.Controls.Add(Me.Label4)
Me.plganzesBild.Controls.Add(Me.Label3)
Me.plganzesBild.Controls.Add(Me.chMonitor)
Me.plganzesBild.Name = "plganzesBild"
'
'lblwekstueck
'
resources.ApplyResources(Me.lblwekstueck, "lblwekstueck")
Me.lblwekstueck.Name = "lblwekstueck"
'
'lblzeitstoer
'
resources.ApplyResources(Me.lblzeitstoer, "lblzeitstoer")
Me.lblzeitstoer.Name = "lblzeitstoer"
'
'nudSchicht
'
resources.ApplyResources(Me.nudSchicht, "nudSchicht")
Me.nudSchicht.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
Me.nudSchicht.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
Me.nudSchicht.Name = "nudSchicht"
Me.nudSchicht.Value = New Decimal(New Integer() {1, 0, 0, 0})
'
'chbganzeSchicht
'
resources.ApplyResources(Me.chbganzeSchicht, "chbganzeSchicht")
Me.chbganzeSchicht.BackColor = System.Drawing.Color.White
Me.chbganzeSchicht.Name = "chbganzeSchicht"
Me.chbganzeSchicht.UseVisualStyleBackColor = False
'
'chbStueckanzeige
'
resources.ApplyResources(Me.chbStueckanzeige, "chbStueckanzeige")
Me.chbStueckanzeige.BackColor = System.Drawing.Color.White
Me.chbStueckanzeige.Name = "chbStueckanzeige"
Me.chbStueckanzeige.UseVisualStyleBackColor = False
'
'lblDauer3
'
Me.lblDauer3.AutoEllipsis = True
Me.lblDauer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
resources.ApplyResources(Me.lblDauer3, "lblDauer3")
Me.lblDauer3.Name = "lblDauer3"
'
'lblDauer2
'
Me.lblDauer2.AutoEllipsis = True
Me.lblDauer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
resources.ApplyResources(Me.lblDauer2, "lblDauer2")
Me.lblDauer2.Name = "lblDauer2"
'
'lblDauer1
'
Me.lblDauer1.AutoEllipsis = True
Me.lblDauer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
resources.ApplyResources(Me.lblDauer1, "lblDauer1")
Me.lblDauer1.Name = "lblDauer1"
'
'lblStoer3
'
Me.lblStoer3.AutoEllipsis = True
Me.lblStoer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
resources.ApplyResources(Me.lblStoer3, "lblStoer3")
Me.lblStoer3.Name = "lblStoer3"
'
'lblStoer2
'
Me.lblStoer2.AutoEllipsis = True
Me.lblStoer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
resources.ApplyResources(Me.lblStoer2, "lblStoer2")
Me.lblStoer2.Name = "lblStoer2"
'
'lblStoer1
'
Me.lblStoer1.AutoEllipsis = True
Me.lblStoer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
resources.ApplyResources(Me.lblStoer1, "lblStoer1")
Me.lblStoer1.Name = "lblStoer1"
'
'Label2
'
resources.ApplyResources(Me.Label2, "Label2")
Me.Label2.Name = "Label2"
'
'lblaktStoerung
'
Me.lblaktStoerung.AutoEllipsis = True
Me.lblaktStoerung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
resources.ApplyResources(Me.lblaktStoerung, "lblaktStoerung")
Me.lblaktStoerung.Name = "lblaktStoerung"
'
'lblStoergr
'
resources.ApplyResources(Me.lblStoergr, "lblStoergr")
Me.lblStoergr.Name = "lblStoergr"
'
'pbLogo
'
resources.ApplyResources(Me.pbLogo, "pbLogo")
Me.pbLogo.BackColor = System.Drawing.Color.White
Me.pbLogo.Name = "pbLogo"
Me.pbLogo.TabStop = False
'
'lblStueck
'
resources.ApplyResources(Me.lblStueck, "lblStueck")
Me.lblStueck.Name = "lblStueck"
'
'lblTaktSchrift
'
resources.ApplyResources(Me.lblTaktSchrift, "lblTaktSchrift")
Me.lblTaktSchrift.Name = "lblTaktSchrift"
'
'cbTeamName
'
Me.cbTeamName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
resources.ApplyResources(Me.cbTeamName, "cbTeamName")
Me.cbTeamName.FormattingEnabled = True
Me.cbTeamName.Name = "cbTeamName"
'
'dtpDatum
'
resources.ApplyResources(Me.dtpDatum, "dtpDatum")
Me.dtpDatum.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
Me.dtpDatum.Name = "dtpDatum"
'
'lblNGIST
'
resources.ApplyResources(Me.lblNGIST, "lblNGIST")
Me.lblNGIST.Name = "lblNGIST"
'
'lblproduktiv
'
resources.ApplyResources(Me.lblproduktiv, "lblproduktiv")
Me.lblproduktiv.Name = "lblproduktiv"
'
'pbproduktiv
'
Me.pbproduktiv.BackColor = System.Drawing.Color.Gray
resources.ApplyResources(Me.pbproduktiv, "pbproduktiv")
Me.pbproduktiv.Name = "pbproduktiv"
Me.pbproduktiv.TabStop = False
'
'lblISTNG
'
resources.ApplyResources(Me.lblISTNG, "lblISTNG")
Me.lblISTNG.Name = "lblISTNG"
'
'lblNG
'
resources.ApplyResources(Me.lblNG, "lblNG")
Me.lblNG.Name = "lblNG"
'
'Label5
'
resources.ApplyResources(Me.Label5, "Label5")
Me.Label5.Name = "Label5"
'
'Label4
'
resources.ApplyResources(Me.Label4, "Label4")
Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label4.Name = "Label4"
'
'Label3
'
resources.ApplyResources(Me.Label3, "Label3")
Me.Label3.Name = "Label3"
'
'chMonitor
'
resources.ApplyResources(Me.chMonitor, "chMonitor")
Me.chMonitor.BorderSkin.PageColor = System.Drawing.SystemColors.Control
Me.chMonitor.BorderSkin.SkinStyle = System.Windows.Forms.DataVisualization.Charting.BorderSkinStyle.Sunken
ChartArea1.AxisX.LabelStyle.Format = "H:mm:ss"
ChartArea1.AxisX.MinorGrid.Enabled = True
ChartArea1.AxisX.MinorGrid.Interval = 15.0R
ChartArea1.AxisX.MinorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Minutes
ChartArea1.AxisX.Title = "Einsatzzeit"
ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
ChartArea1.AxisY.Title = "produktive Zeit [min]"
ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
ChartArea1.Name = "ChartArea1"
Me.chMonitor.ChartAreas.Add(ChartArea1)
Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
Legend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
Legend1.IsTextAutoFit = False
Legend1.Name = "Legend1"
Me.chMonitor.Legends.Add(Legend1)
Me.chMonitor.Name = "chMonitor"
SOLLprodZeit.BorderWidth = 3
SOLLprodZeit.ChartArea = "ChartArea1"
SOLLprodZeit.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
SOLLprodZeit.Color = System.Drawing.Color.Teal
SOLLprodZeit.Legend = "Legend1"
SOLLprodZeit.LegendText = "SOLL produktive Zeit"
SOLLprodZeit.Name = "SOLLprodZeit"
SOLLprodZeit.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.DateTime
SOLLprodZeit.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
ISTprodZeit.BorderWidth = 3
ISTprodZeit.ChartArea = "ChartArea1"
ISTprodZeit.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
ISTprodZeit.Color = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
ISTprodZeit.Legend = "Legend1"
ISTprodZeit.LegendText = "IST produktive Zeit"
ISTprodZeit.Name = "ISTprodZeit"
ISTprodZeit.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.DateTime
ISTprodZeit.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
Me.chMonitor.Series.Add(SOLLprodZeit)
Me.chMonitor.Series.Add(ISTprodZeit)
'
'btnDrucken
'
resources.ApplyResources(Me.btnDrucken, "btnDrucken")
Me.btnDrucken.Name = "btnDrucken"
Me.btnDrucken.UseVisualStyleBackColor = True
'
'btnDruckvorschau
'
resources.ApplyResources(Me.btnDruckvorschau, "btnDruckvorschau")
Me.btnDruckvorschau.Name = "btnDruckvorschau"
Me.btnDruckvorschau.UseVisualStyleBackColor = True
'
'Druckeinstellung
'
Me.Druckeinstellung.Document = Me.Anzeigedrucken
Me.Druckeinstellung.UseEXDialog = True
'
'Anzeigedrucken
'
'
'Druckvorschau
'
resources.ApplyResources(Me.Druckvorschau, "Druckvorschau")
Me.Druckvorschau.Document = Me.Anzeigedrucken
Me.Druckvorschau.Name = "Druckvorschau"
'
'btnStoerungen
'
resources.ApplyResources(Me.btnStoerungen, "btnStoerungen")
Me.btnStoerungen.Name = "btnStoerungen"
Me.btnStoerungen.UseVisualStyleBackColor = True
'
'pbBrasanex
'
resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
Me.pbBrasanex.Name = "pbBrasanex"
Me.pbBrasanex.TabStop = False
'
'Tuning_DatenbankDataSet
'
Me.Tuning_DatenbankDataSet.DataSetName = "Tuning_DatenbankDataSet"
Me.Tuning_DatenbankDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
'
'NG_HistorieBindingSource
'
Me.NG_HistorieBindingSource.DataMember = "NG_Historie"
Me.NG_HistorieBindingSource.DataSource = Me.Tuning_DatenbankDataSet
'
'NG_HistorieTableAdapter
'
Me.NG_HistorieTableAdapter.ClearBeforeFill = True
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
'NG_EinstellungenBindingSource
'
Me.NG_EinstellungenBindingSource.DataMember = "NG_Einstellungen"
Me.NG_EinstellungenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
'
'NG_EinstellungenTableAdapter
'
Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
'
'NG_Historie_ALTBindingSource
'
Me.NG_Historie_ALTBindingSource.DataMember = "NG_Historie_ALT"
Me.NG_Historie_ALTBindingSource.DataSource = Me.Tuning_DatenbankDataSet
'
'NG_Historie_ALTTableAdapter
'
Me.NG_Historie_ALTTableAdapter.ClearBeforeFill = True
'
'DatumZeitTableAdapter
'
'
'NG_GruppenTableAdapter
'
Me.NG_GruppenTableAdapter.ClearBeforeFill = True
'
'NG_StoergruendeFilter_BeideTableAdapter
'
Me.NG_StoergruendeFilter_BeideTableAdapter.ClearBeforeFill = True
'
'NG_Historie_ALT_TaktSchnittTableAdapter
'
Me.NG_Historie_ALT_TaktSchnittTableAdapter.ClearBeforeFill = True
'
'NG_Historie_TaktSchnittTableAdapter
'
Me.NG_Historie_TaktSchnittTableAdapter.ClearBeforeFill = True
'
'NG_SchichtmodelleTableAdapter
'
Me.NG_SchichtmodelleTableAdapter.ClearBeforeFill = True
'
'NG_StoergrundlisteTableAdapter
'
Me.NG_StoergrundlisteTableAdapter.ClearBeforeFill = True
'
'NG_WerkstueckdatenTableAdapter
'
Me.NG_WerkstueckdatenTableAdapter.ClearBeforeFill = True
'
'SummenSchichtdiagrammTableAdapter
'
Me.SummenSchichtdiagrammTableAdapter.ClearBeforeFill = True
'
'MaxiDsTableAdapter
'
Me.MaxiDsTableAdapter.ClearBeforeFill = True
'
'Schichtdiagramm
'
resources.ApplyResources(Me, "$this")
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.Controls.Add(Me.pbBrasanex)
Me.Controls.Add(Me.btnStoerungen)
Me.Controls.Add(Me.btnDruckvorschau)
Me.Controls.Add(Me.btnDrucken)
Me.Controls.Add(Me.plganzesBild)
Me.Controls.Add(Me.btnaktualisieren)
Me.Controls.Add(Me.btnzurueck)
Me.Controls.Add(Me.PictureBox1)
Me.KeyPreview = True
Me.Name = "Schichtdiagramm"
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
Me.plganzesBild.ResumeLayout(False)
Me.plganzesBild.PerformLayout()
CType(Me.nudSchicht, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.pbproduktiv, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chMonitor, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.NG_HistorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.NG_Historie_ALTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)

End Sub

    Friend WithEvents btnzurueck As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Tuning_DatenbankDataSet As Tuning_DatenbankDataSet
    Friend WithEvents NG_HistorieBindingSource As BindingSource
    Friend WithEvents NG_HistorieTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_HistorieTableAdapter
    Friend WithEvents TableAdapterManager As Tuning_DatenbankDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NG_EinstellungenBindingSource As BindingSource
    Friend WithEvents NG_EinstellungenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents btnaktualisieren As Button
    Friend WithEvents plganzesBild As Panel
    Friend WithEvents lblStueck As Label
    Friend WithEvents lblTaktSchrift As Label
    Friend WithEvents cbTeamName As ComboBox
    Friend WithEvents dtpDatum As DateTimePicker
    Friend WithEvents lblNGIST As Label
    Friend WithEvents lblproduktiv As Label
    Friend WithEvents pbproduktiv As PictureBox
    Friend WithEvents lblISTNG As Label
    Friend WithEvents lblNG As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents chMonitor As DataVisualization.Charting.Chart
    Friend WithEvents btnDrucken As Button
    Friend WithEvents btnDruckvorschau As Button
    Friend WithEvents Druckeinstellung As PrintDialog
    Friend WithEvents Anzeigedrucken As Printing.PrintDocument
    Friend WithEvents Druckvorschau As PrintPreviewDialog
    Friend WithEvents NG_Historie_ALTBindingSource As BindingSource
    Friend WithEvents NG_Historie_ALTTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_Historie_ALTTableAdapter
    Friend WithEvents DatumZeitTableAdapter As Tuning_DatenbankDataSetTableAdapters.DatumZeitTableAdapter
    Friend WithEvents btnStoerungen As Button
    Friend WithEvents pbLogo As PictureBox
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents lblaktStoerung As Label
    Friend WithEvents lblStoergr As Label
    Friend WithEvents NG_GruppenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter
    Friend WithEvents lblStoer3 As Label
    Friend WithEvents lblStoer2 As Label
    Friend WithEvents lblStoer1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents NG_StoergruendeFilter_BeideTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_StoergruendeFilter_BeideTableAdapter
    Friend WithEvents lblDauer3 As Label
    Friend WithEvents lblDauer2 As Label
    Friend WithEvents lblDauer1 As Label
    Friend WithEvents chbStueckanzeige As CheckBox
    Friend WithEvents NG_Historie_ALT_TaktSchnittTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_Historie_ALT_TaktSchnittTableAdapter
    Friend WithEvents NG_Historie_TaktSchnittTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_Historie_TaktSchnittTableAdapter
    Friend WithEvents chbganzeSchicht As CheckBox
    Friend WithEvents NG_SchichtmodelleTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_SchichtmodelleTableAdapter
    Friend WithEvents NG_StoergrundlisteTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_StoergrundlisteTableAdapter
    Friend WithEvents nudSchicht As NumericUpDown
    Friend WithEvents lblzeitstoer As Label
    Friend WithEvents NG_WerkstueckdatenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTableAdapter
    Friend WithEvents lblwekstueck As Label
    Friend WithEvents SummenSchichtdiagrammTableAdapter As Tuning_DatenbankDataSetTableAdapters.SummenSchichtdiagrammTableAdapter
    Friend WithEvents MaxiDsTableAdapter As Tuning_DatenbankDataSetTableAdapters.MAXIDsTableAdapter
End Class
