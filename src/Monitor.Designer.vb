Partial Class Monitor
    Inherits System.Windows.Forms.Form

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Monitor))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.TimerStatusAbfrage = New System.Windows.Forms.Timer(Me.components)
        Me.btnzurueck = New System.Windows.Forms.Button()
        Me.btnSchichtStart = New System.Windows.Forms.Button()
        Me.btnPause = New System.Windows.Forms.Button()
        Me.btnEinstellungen = New System.Windows.Forms.Button()
        Me.TimerTakt = New System.Windows.Forms.Timer(Me.components)
        Me.lblTeamName = New System.Windows.Forms.Label()
        Me.chMonitor = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TimerDiagrammzeichnen = New System.Windows.Forms.Timer(Me.components)
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.lblSchicht = New System.Windows.Forms.Label()
        Me.lblproduktiv = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnSchichtEnde = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblNG = New System.Windows.Forms.Label()
        Me.lblISTNG = New System.Windows.Forms.Label()
        Me.lblNGIST = New System.Windows.Forms.Label()
        Me.TimerDatum_PushBem = New System.Windows.Forms.Timer(Me.components)
        Me.lvTakt = New System.Windows.Forms.ListView()
        Me.chTakt = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chStatus = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnStoeruebersicht = New System.Windows.Forms.Button()
        Me.lblStoergr = New System.Windows.Forms.Label()
        Me.cbStoergrund = New System.Windows.Forms.ComboBox()
        Me.cbStoertyp = New System.Windows.Forms.ComboBox()
        Me.btnAuswertungen = New System.Windows.Forms.Button()
        Me.lblEinheit = New System.Windows.Forms.Label()
        Me.lblStueck = New System.Windows.Forms.Label()
        Me.btnStorno = New System.Windows.Forms.Button()
        Me.TimerPlanzeiten = New System.Windows.Forms.Timer(Me.components)
        Me.cbWerkstueck = New System.Windows.Forms.ComboBox()
        Me.TimerSchichtmodell = New System.Windows.Forms.Timer(Me.components)
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.chbStoerungfix = New System.Windows.Forms.CheckBox()
        Me.chbganzeSchicht = New System.Windows.Forms.CheckBox()
        Me.pbarTaktzeit = New System.Windows.Forms.ProgressBar()
        Me.Timerpbar = New System.Windows.Forms.Timer(Me.components)
        Me.lblMA = New System.Windows.Forms.Label()
        Me.lblZeitSumme = New System.Windows.Forms.Label()
        Me.btnMAuebersicht = New System.Windows.Forms.Button()
        Me.btnStoerneu = New System.Windows.Forms.Button()
        Me.TimerWaage = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Waageneu = New System.Windows.Forms.Timer(Me.components)
        Me.chbStueckanzeige = New System.Windows.Forms.CheckBox()
        Me.Timer_Timeout = New System.Windows.Forms.Timer(Me.components)
        Me.lblMAAnz = New System.Windows.Forms.Label()
        Me.pbpresse = New System.Windows.Forms.PictureBox()
        Me.btnplus = New System.Windows.Forms.Button()
        Me.btnminus = New System.Windows.Forms.Button()
        Me.pbLogo = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbproduktiv = New System.Windows.Forms.PictureBox()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.pbHintergrund = New System.Windows.Forms.PictureBox()
        Me.pbLogoHG = New System.Windows.Forms.PictureBox()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.TimerProcess = New System.Windows.Forms.Timer(Me.components)
        Me.btnTaktstart = New System.Windows.Forms.Button()
        Me.Timer_Zusatzzeit = New System.Windows.Forms.Timer(Me.components)
        Me.btnBemerkung = New System.Windows.Forms.Button()
        Me.Tuning_DatenbankDataSet = New EltaTor.Tuning_DatenbankDataSet()
        Me.NG_HistorieTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_HistorieTableAdapter()
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.NG_HistorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.NG_EinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_StoergrundlisteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_StoergrundlisteTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergrundlisteTableAdapter()
        Me.NG_MitarbeiterlisteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_MitarbeiterlisteTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_MitarbeiterlisteTableAdapter()
        Me.NG_ZeitübergabeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_ZeitübergabeTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_ZeitübergabeTableAdapter()
        Me.NG_Historie_ALTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_Historie_ALTTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Historie_ALTTableAdapter()
        Me.DatumZeitTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.DatumZeitTableAdapter()
        Me.NG_WerkstueckdatenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_WerkstueckdatenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTableAdapter()
        Me.NG_SchichtmodelleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_SchichtmodelleTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_SchichtmodelleTableAdapter()
        Me.Waage_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.Waage_EinstellungenTableAdapter()
        Me.Waage_HistorieTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.Waage_HistorieTableAdapter()
        Me.Werkstueck_GewichtTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.Werkstueck_GewichtTableAdapter()
        Me.NG_WerkstueckdatenTaktSchnittTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTaktSchnittTableAdapter()
        Me.NG_Einstellungen_TaktSchnittTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Einstellungen_TaktSchnittTableAdapter()
        Me.NG_Historie_TaktSchnittTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Historie_TaktSchnittTableAdapter()
        Me.NG_EinstellungenMATableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenMATableAdapter()
        Me.NG_TagebuchTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_TagebuchTableAdapter()
        CType(Me.chMonitor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbpresse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbproduktiv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHintergrund, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLogoHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_HistorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_StoergrundlisteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_MitarbeiterlisteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_ZeitübergabeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_Historie_ALTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_WerkstueckdatenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_SchichtmodelleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnzurueck
        '
        resources.ApplyResources(Me.btnzurueck, "btnzurueck")
        Me.btnzurueck.Name = "btnzurueck"
        Me.btnzurueck.UseVisualStyleBackColor = True
        '
        'btnSchichtStart
        '
        Me.btnSchichtStart.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnSchichtStart, "btnSchichtStart")
        Me.btnSchichtStart.Name = "btnSchichtStart"
        Me.btnSchichtStart.UseVisualStyleBackColor = False
        '
        'btnPause
        '
        resources.ApplyResources(Me.btnPause, "btnPause")
        Me.btnPause.Name = "btnPause"
        Me.btnPause.UseVisualStyleBackColor = True
        '
        'btnEinstellungen
        '
        resources.ApplyResources(Me.btnEinstellungen, "btnEinstellungen")
        Me.btnEinstellungen.Name = "btnEinstellungen"
        Me.btnEinstellungen.UseVisualStyleBackColor = True
        '
        'lblTeamName
        '
        resources.ApplyResources(Me.lblTeamName, "lblTeamName")
        Me.lblTeamName.Name = "lblTeamName"
        '
        'chMonitor
        '
        resources.ApplyResources(Me.chMonitor, "chMonitor")
        Me.chMonitor.BorderSkin.PageColor = System.Drawing.SystemColors.Control
        Me.chMonitor.BorderSkin.SkinStyle = System.Windows.Forms.DataVisualization.Charting.BorderSkinStyle.Sunken
        ChartArea1.Area3DStyle.PointDepth = 20
        ChartArea1.Area3DStyle.PointGapDepth = 20
        ChartArea1.AxisX.LabelStyle.Format = "H:mm:ss"
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.Interval = 15.0R
        ChartArea1.AxisX.MinorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Minutes
        ChartArea1.AxisX.Title = "Einsatzzeit"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Series1.BorderWidth = 3
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.Teal
        Series1.Legend = "Legend1"
        Series1.LegendText = "SOLL produktive Zeit"
        Series1.Name = "SOLLprodZeit"
        Series1.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.DateTime
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series2.BorderWidth = 3
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Series2.Legend = "Legend1"
        Series2.LegendText = "IST produktive Zeit"
        Series2.Name = "ISTprodZeit"
        Series2.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.DateTime
        Series2.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Me.chMonitor.Series.Add(Series1)
        Me.chMonitor.Series.Add(Series2)
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Title1.Name = "Title1"
        Title1.Text = "Verlauf"
        Title1.Visible = False
        Me.chMonitor.Titles.Add(Title1)
        '
        'TimerDiagrammzeichnen
        '
        Me.TimerDiagrammzeichnen.Interval = 3000
        '
        'lblDatum
        '
        resources.ApplyResources(Me.lblDatum, "lblDatum")
        Me.lblDatum.Name = "lblDatum"
        '
        'lblSchicht
        '
        resources.ApplyResources(Me.lblSchicht, "lblSchicht")
        Me.lblSchicht.Name = "lblSchicht"
        '
        'lblproduktiv
        '
        resources.ApplyResources(Me.lblproduktiv, "lblproduktiv")
        Me.lblproduktiv.Name = "lblproduktiv"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Name = "Label4"
        '
        'btnSchichtEnde
        '
        Me.btnSchichtEnde.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnSchichtEnde, "btnSchichtEnde")
        Me.btnSchichtEnde.Name = "btnSchichtEnde"
        Me.btnSchichtEnde.UseVisualStyleBackColor = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'lblNG
        '
        resources.ApplyResources(Me.lblNG, "lblNG")
        Me.lblNG.Name = "lblNG"
        '
        'lblISTNG
        '
        resources.ApplyResources(Me.lblISTNG, "lblISTNG")
        Me.lblISTNG.Name = "lblISTNG"
        '
        'lblNGIST
        '
        resources.ApplyResources(Me.lblNGIST, "lblNGIST")
        Me.lblNGIST.Name = "lblNGIST"
        '
        'TimerDatum_PushBem
        '
        Me.TimerDatum_PushBem.Enabled = True
        Me.TimerDatum_PushBem.Interval = 60000
        '
        'lvTakt
        '
        Me.lvTakt.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chTakt, Me.chStatus})
        resources.ApplyResources(Me.lvTakt, "lvTakt")
        Me.lvTakt.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvTakt.HideSelection = False
        Me.lvTakt.Name = "lvTakt"
        Me.lvTakt.UseCompatibleStateImageBehavior = False
        Me.lvTakt.View = System.Windows.Forms.View.Details
        '
        'chTakt
        '
        resources.ApplyResources(Me.chTakt, "chTakt")
        '
        'chStatus
        '
        resources.ApplyResources(Me.chStatus, "chStatus")
        '
        'btnStoeruebersicht
        '
        resources.ApplyResources(Me.btnStoeruebersicht, "btnStoeruebersicht")
        Me.btnStoeruebersicht.Name = "btnStoeruebersicht"
        Me.btnStoeruebersicht.UseVisualStyleBackColor = True
        '
        'lblStoergr
        '
        resources.ApplyResources(Me.lblStoergr, "lblStoergr")
        Me.lblStoergr.Name = "lblStoergr"
        '
        'cbStoergrund
        '
        Me.cbStoergrund.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.cbStoergrund, "cbStoergrund")
        Me.cbStoergrund.FormattingEnabled = True
        Me.cbStoergrund.Items.AddRange(New Object() {resources.GetString("cbStoergrund.Items")})
        Me.cbStoergrund.Name = "cbStoergrund"
        '
        'cbStoertyp
        '
        Me.cbStoertyp.BackColor = System.Drawing.SystemColors.Window
        Me.cbStoertyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cbStoertyp, "cbStoertyp")
        Me.cbStoertyp.FormattingEnabled = True
        Me.cbStoertyp.Items.AddRange(New Object() {resources.GetString("cbStoertyp.Items"), resources.GetString("cbStoertyp.Items1"), resources.GetString("cbStoertyp.Items2"), resources.GetString("cbStoertyp.Items3")})
        Me.cbStoertyp.Name = "cbStoertyp"
        '
        'btnAuswertungen
        '
        resources.ApplyResources(Me.btnAuswertungen, "btnAuswertungen")
        Me.btnAuswertungen.Name = "btnAuswertungen"
        Me.btnAuswertungen.UseVisualStyleBackColor = True
        '
        'lblEinheit
        '
        resources.ApplyResources(Me.lblEinheit, "lblEinheit")
        Me.lblEinheit.Name = "lblEinheit"
        '
        'lblStueck
        '
        resources.ApplyResources(Me.lblStueck, "lblStueck")
        Me.lblStueck.Name = "lblStueck"
        '
        'btnStorno
        '
        resources.ApplyResources(Me.btnStorno, "btnStorno")
        Me.btnStorno.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnStorno.FlatAppearance.BorderSize = 3
        Me.btnStorno.Name = "btnStorno"
        Me.btnStorno.UseVisualStyleBackColor = False
        '
        'TimerPlanzeiten
        '
        Me.TimerPlanzeiten.Interval = 500
        '
        'cbWerkstueck
        '
        resources.ApplyResources(Me.cbWerkstueck, "cbWerkstueck")
        Me.cbWerkstueck.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbWerkstueck.FormattingEnabled = True
        Me.cbWerkstueck.Items.AddRange(New Object() {resources.GetString("cbWerkstueck.Items")})
        Me.cbWerkstueck.Name = "cbWerkstueck"
        '
        'TimerSchichtmodell
        '
        Me.TimerSchichtmodell.Interval = 1000
        '
        'lblVersion
        '
        resources.ApplyResources(Me.lblVersion, "lblVersion")
        Me.lblVersion.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblVersion.Name = "lblVersion"
        '
        'chbStoerungfix
        '
        resources.ApplyResources(Me.chbStoerungfix, "chbStoerungfix")
        Me.chbStoerungfix.Name = "chbStoerungfix"
        Me.chbStoerungfix.UseVisualStyleBackColor = True
        '
        'chbganzeSchicht
        '
        resources.ApplyResources(Me.chbganzeSchicht, "chbganzeSchicht")
        Me.chbganzeSchicht.BackColor = System.Drawing.Color.White
        Me.chbganzeSchicht.Name = "chbganzeSchicht"
        Me.chbganzeSchicht.UseVisualStyleBackColor = False
        '
        'pbarTaktzeit
        '
        resources.ApplyResources(Me.pbarTaktzeit, "pbarTaktzeit")
        Me.pbarTaktzeit.BackColor = System.Drawing.SystemColors.Control
        Me.pbarTaktzeit.Name = "pbarTaktzeit"
        Me.pbarTaktzeit.Step = -250
        Me.pbarTaktzeit.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'Timerpbar
        '
        Me.Timerpbar.Interval = 250
        '
        'lblMA
        '
        resources.ApplyResources(Me.lblMA, "lblMA")
        Me.lblMA.Name = "lblMA"
        '
        'lblZeitSumme
        '
        resources.ApplyResources(Me.lblZeitSumme, "lblZeitSumme")
        Me.lblZeitSumme.BackColor = System.Drawing.Color.DarkGray
        Me.lblZeitSumme.ForeColor = System.Drawing.Color.LightGray
        Me.lblZeitSumme.Name = "lblZeitSumme"
        '
        'btnMAuebersicht
        '
        resources.ApplyResources(Me.btnMAuebersicht, "btnMAuebersicht")
        Me.btnMAuebersicht.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnMAuebersicht.FlatAppearance.BorderSize = 3
        Me.btnMAuebersicht.Name = "btnMAuebersicht"
        Me.btnMAuebersicht.UseVisualStyleBackColor = False
        '
        'btnStoerneu
        '
        resources.ApplyResources(Me.btnStoerneu, "btnStoerneu")
        Me.btnStoerneu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnStoerneu.FlatAppearance.BorderSize = 3
        Me.btnStoerneu.Name = "btnStoerneu"
        Me.btnStoerneu.UseVisualStyleBackColor = False
        '
        'TimerWaage
        '
        Me.TimerWaage.Interval = 3000
        '
        'Timer_Waageneu
        '
        Me.Timer_Waageneu.Interval = 500
        '
        'chbStueckanzeige
        '
        resources.ApplyResources(Me.chbStueckanzeige, "chbStueckanzeige")
        Me.chbStueckanzeige.BackColor = System.Drawing.Color.White
        Me.chbStueckanzeige.Name = "chbStueckanzeige"
        Me.chbStueckanzeige.UseVisualStyleBackColor = False
        '
        'Timer_Timeout
        '
        Me.Timer_Timeout.Interval = 4000
        '
        'lblMAAnz
        '
        Me.lblMAAnz.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.lblMAAnz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lblMAAnz, "lblMAAnz")
        Me.lblMAAnz.Name = "lblMAAnz"
        '
        'pbpresse
        '
        resources.ApplyResources(Me.pbpresse, "pbpresse")
        Me.pbpresse.Image = My.Resources.Resources.presserot
        Me.pbpresse.Name = "pbpresse"
        Me.pbpresse.TabStop = False
        '
        'btnplus
        '
        Me.btnplus.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnplus, "btnplus")
        Me.btnplus.Name = "btnplus"
        Me.btnplus.UseVisualStyleBackColor = False
        '
        'btnminus
        '
        Me.btnminus.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnminus, "btnminus")
        Me.btnminus.Name = "btnminus"
        Me.btnminus.UseVisualStyleBackColor = False
        '
        'pbLogo
        '
        resources.ApplyResources(Me.pbLogo, "pbLogo")
        Me.pbLogo.BackColor = System.Drawing.Color.White
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'pbproduktiv
        '
        Me.pbproduktiv.BackColor = System.Drawing.Color.DarkGray
        Me.pbproduktiv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.pbproduktiv, "pbproduktiv")
        Me.pbproduktiv.Name = "pbproduktiv"
        Me.pbproduktiv.TabStop = False
        '
        'LogoPictureBox
        '
        resources.ApplyResources(Me.LogoPictureBox, "LogoPictureBox")
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.TabStop = False
        '
        'pbHintergrund
        '
        resources.ApplyResources(Me.pbHintergrund, "pbHintergrund")
        Me.pbHintergrund.Name = "pbHintergrund"
        Me.pbHintergrund.TabStop = False
        '
        'pbLogoHG
        '
        Me.pbLogoHG.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pbLogoHG, "pbLogoHG")
        Me.pbLogoHG.Name = "pbLogoHG"
        Me.pbLogoHG.TabStop = False
        '
        'pbBrasanex
        '
        resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.TabStop = False
        '
        'btnTaktstart
        '
        resources.ApplyResources(Me.btnTaktstart, "btnTaktstart")
        Me.btnTaktstart.Name = "btnTaktstart"
        Me.btnTaktstart.UseVisualStyleBackColor = True
        '
        'btnBemerkung
        '
        resources.ApplyResources(Me.btnBemerkung, "btnBemerkung")
        Me.btnBemerkung.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnBemerkung.FlatAppearance.BorderSize = 3
        Me.btnBemerkung.Name = "btnBemerkung"
        Me.btnBemerkung.UseVisualStyleBackColor = False
        '
        'Tuning_DatenbankDataSet
        '
        Me.Tuning_DatenbankDataSet.DataSetName = "Tuning_DatenbankDataSet"
        Me.Tuning_DatenbankDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NG_HistorieTableAdapter
        '
        Me.NG_HistorieTableAdapter.ClearBeforeFill = True
        '
        'NG_EinstellungenTableAdapter
        '
        Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'NG_HistorieBindingSource
        '
        Me.NG_HistorieBindingSource.DataMember = "NG_Historie"
        Me.NG_HistorieBindingSource.DataSource = Me.Tuning_DatenbankDataSet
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
        'NG_StoergrundlisteBindingSource
        '
        Me.NG_StoergrundlisteBindingSource.DataMember = "NG_Stoergrundliste"
        Me.NG_StoergrundlisteBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_StoergrundlisteTableAdapter
        '
        Me.NG_StoergrundlisteTableAdapter.ClearBeforeFill = True
        '
        'NG_MitarbeiterlisteBindingSource
        '
        Me.NG_MitarbeiterlisteBindingSource.DataMember = "NG_Mitarbeiterliste"
        Me.NG_MitarbeiterlisteBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_MitarbeiterlisteTableAdapter
        '
        Me.NG_MitarbeiterlisteTableAdapter.ClearBeforeFill = True
        '
        'NG_ZeitübergabeBindingSource
        '
        Me.NG_ZeitübergabeBindingSource.DataMember = "NG_Zeitübergabe"
        Me.NG_ZeitübergabeBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_ZeitübergabeTableAdapter
        '
        Me.NG_ZeitübergabeTableAdapter.ClearBeforeFill = True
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
        'NG_WerkstueckdatenBindingSource
        '
        Me.NG_WerkstueckdatenBindingSource.DataMember = "NG_Werkstueckdaten"
        Me.NG_WerkstueckdatenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_WerkstueckdatenTableAdapter
        '
        Me.NG_WerkstueckdatenTableAdapter.ClearBeforeFill = True
        '
        'NG_SchichtmodelleBindingSource
        '
        Me.NG_SchichtmodelleBindingSource.DataMember = "NG_Schichtmodelle"
        Me.NG_SchichtmodelleBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_SchichtmodelleTableAdapter
        '
        Me.NG_SchichtmodelleTableAdapter.ClearBeforeFill = True
        '
        'Waage_EinstellungenTableAdapter
        '
        Me.Waage_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'Waage_HistorieTableAdapter
        '
        Me.Waage_HistorieTableAdapter.ClearBeforeFill = True
        '
        'Werkstueck_GewichtTableAdapter
        '
        Me.Werkstueck_GewichtTableAdapter.ClearBeforeFill = True
        '
        'NG_WerkstueckdatenTaktSchnittTableAdapter
        '
        Me.NG_WerkstueckdatenTaktSchnittTableAdapter.ClearBeforeFill = True
        '
        'NG_Einstellungen_TaktSchnittTableAdapter
        '
        Me.NG_Einstellungen_TaktSchnittTableAdapter.ClearBeforeFill = True
        '
        'NG_Historie_TaktSchnittTableAdapter
        '
        Me.NG_Historie_TaktSchnittTableAdapter.ClearBeforeFill = True
        '
        'NG_EinstellungenMATableAdapter
        '
        Me.NG_EinstellungenMATableAdapter.ClearBeforeFill = True
        '
        'NG_TagebuchTableAdapter
        '
        Me.NG_TagebuchTableAdapter.ClearBeforeFill = True
        '
        'Monitor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnBemerkung)
        Me.Controls.Add(Me.btnTaktstart)
        Me.Controls.Add(Me.pbpresse)
        Me.Controls.Add(Me.lblMAAnz)
        Me.Controls.Add(Me.chbStueckanzeige)
        Me.Controls.Add(Me.btnStoerneu)
        Me.Controls.Add(Me.btnMAuebersicht)
        Me.Controls.Add(Me.lblZeitSumme)
        Me.Controls.Add(Me.lblMA)
        Me.Controls.Add(Me.btnplus)
        Me.Controls.Add(Me.btnminus)
        Me.Controls.Add(Me.lblSchicht)
        Me.Controls.Add(Me.pbarTaktzeit)
        Me.Controls.Add(Me.chbganzeSchicht)
        Me.Controls.Add(Me.btnEinstellungen)
        Me.Controls.Add(Me.btnzurueck)
        Me.Controls.Add(Me.btnAuswertungen)
        Me.Controls.Add(Me.btnStoeruebersicht)
        Me.Controls.Add(Me.btnSchichtEnde)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.btnSchichtStart)
        Me.Controls.Add(Me.btnStorno)
        Me.Controls.Add(Me.pbLogo)
        Me.Controls.Add(Me.chbStoerungfix)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.cbWerkstueck)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.lblStueck)
        Me.Controls.Add(Me.lblEinheit)
        Me.Controls.Add(Me.cbStoertyp)
        Me.Controls.Add(Me.cbStoergrund)
        Me.Controls.Add(Me.lblStoergr)
        Me.Controls.Add(Me.lvTakt)
        Me.Controls.Add(Me.lblNGIST)
        Me.Controls.Add(Me.lblISTNG)
        Me.Controls.Add(Me.lblNG)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblproduktiv)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.lblTeamName)
        Me.Controls.Add(Me.pbproduktiv)
        Me.Controls.Add(Me.chMonitor)
        Me.Controls.Add(Me.pbLogoHG)
        Me.Controls.Add(Me.pbHintergrund)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.PictureBox1)
        Me.KeyPreview = True
        Me.Name = "Monitor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.chMonitor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbpresse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbproduktiv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHintergrund, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLogoHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_HistorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_StoergrundlisteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_MitarbeiterlisteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_ZeitübergabeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_Historie_ALTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_WerkstueckdatenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_SchichtmodelleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
