Partial Class Auswertungen
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Auswertungen))
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series73 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series74 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series75 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series76 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series77 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series78 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series79 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title9 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series80 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series81 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series82 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series83 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series84 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series85 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series86 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series87 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title10 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnschließen = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpvon = New System.Windows.Forms.DateTimePicker()
        Me.dtpbis = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbTeam = New System.Windows.Forms.ComboBox()
        Me.btnaktualisieren = New System.Windows.Forms.Button()
        Me.plAuswertung = New System.Windows.Forms.Panel()
        Me.chAnzeige2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chAnzeige1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rbDiagramm = New System.Windows.Forms.RadioButton()
        Me.rbListe = New System.Windows.Forms.RadioButton()
        Me.btnexcel = New System.Windows.Forms.Button()
        Me.AnzeigeDrucken = New System.Drawing.Printing.PrintDocument()
        Me.DruckVorschau = New System.Windows.Forms.PrintPreviewDialog()
        Me.btnDruckenVorsch = New System.Windows.Forms.Button()
        Me.Druckereinstellungen = New System.Windows.Forms.PrintDialog()
        Me.btnDrucken = New System.Windows.Forms.Button()
        Me.cbAbsolut = New System.Windows.Forms.CheckBox()
        Me.btnEinstellungen = New System.Windows.Forms.Button()
        Me.cbWerkstueck = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rbJahr = New System.Windows.Forms.RadioButton()
        Me.rbStunde = New System.Windows.Forms.RadioButton()
        Me.rbSchicht = New System.Windows.Forms.RadioButton()
        Me.rbMonat = New System.Windows.Forms.RadioButton()
        Me.rbWoche = New System.Windows.Forms.RadioButton()
        Me.rbTag = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.plStoerungen = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.nudbisSchicht = New System.Windows.Forms.NumericUpDown()
        Me.nudvonSchicht = New System.Windows.Forms.NumericUpDown()
        Me.plTrend = New System.Windows.Forms.Panel()
        Me.cbQuali = New System.Windows.Forms.CheckBox()
        Me.cbLeistung = New System.Windows.Forms.CheckBox()
        Me.cbVerfueg = New System.Windows.Forms.CheckBox()
        Me.cbGepl = New System.Windows.Forms.CheckBox()
        Me.cbUnb = New System.Windows.Forms.CheckBox()
        Me.cbOrg = New System.Windows.Forms.CheckBox()
        Me.cbTech = New System.Windows.Forms.CheckBox()
        Me.cbNGOEE = New System.Windows.Forms.CheckBox()
        Me.cbLinie = New System.Windows.Forms.CheckBox()
        Me.cbStueck = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.rbTakte = New System.Windows.Forms.RadioButton()
        Me.rbTrend = New System.Windows.Forms.RadioButton()
        Me.rbStoerungen = New System.Windows.Forms.RadioButton()
        Me.DGVTakte = New System.Windows.Forms.DataGridView()
        Me.IDNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZeitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TeamNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProduktivDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VorgangDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DauerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchichtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MitarbeiterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TagwechselDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StueckDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WerkstueckDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NG_Historie_BeideBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tuning_DatenbankDataSet = New EltaTor.Tuning_DatenbankDataSet()
        Me.cbGruppe = New System.Windows.Forms.ComboBox()
        Me.lblGruppe = New System.Windows.Forms.Label()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.chbWaage = New System.Windows.Forms.CheckBox()
        Me.cbStoerungen = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chbtopdrei = New System.Windows.Forms.CheckBox()
        Me.NG_HistorieTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_HistorieTableAdapter()
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.NG_Historie_ALTTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Historie_ALTTableAdapter()
        Me.DatumZeitTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.DatumZeitTableAdapter()
        Me.NG_AuswertungsEinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_AuswertungsEinstellungenTableAdapter()
        Me.NG_WerkstueckdatenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTableAdapter()
        Me.NG_ReportingTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_ReportingTableAdapter()
        Me.Waage_HistorieTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.Waage_HistorieTableAdapter()
        Me.NG_HistorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_EinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_Historie_ALTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_StoergruendeFilter_BeideBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_AuswertungsEinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_ReportingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Waage_HistorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_GruppenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter()
        Me.NG_AuswertungsEinstellungenMATableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_AuswertungsEinstellungenMATableAdapter()
        Me.NG_EinstellungenMATableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenMATableAdapter()
        Me.WerteAuswertungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.WerteAuswertungenTableAdapter()
        Me.SummenAuswertungTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.SummenAuswertungTableAdapter()
        Me.NG_StoergruendeFilter_BeideTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergruendeFilter_BeideTableAdapter()
        Me.NG_Historie_BeideTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Historie_BeideTableAdapter()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plAuswertung.SuspendLayout()
        CType(Me.chAnzeige2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chAnzeige1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.plStoerungen.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.nudbisSchicht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudvonSchicht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plTrend.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.DGVTakte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_Historie_BeideBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_HistorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_Historie_ALTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_StoergruendeFilter_BeideBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_AuswertungsEinstellungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_ReportingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Waage_HistorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnschließen
        '
        Me.btnschließen.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnschließen, "btnschließen")
        Me.btnschließen.Name = "btnschließen"
        Me.btnschließen.UseVisualStyleBackColor = False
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
        Me.Label1.Name = "Label1"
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
        'dtpvon
        '
        resources.ApplyResources(Me.dtpvon, "dtpvon")
        Me.dtpvon.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpvon.Name = "dtpvon"
        '
        'dtpbis
        '
        resources.ApplyResources(Me.dtpbis, "dtpbis")
        Me.dtpbis.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpbis.Name = "dtpbis"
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
        'cbTeam
        '
        Me.cbTeam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cbTeam, "cbTeam")
        Me.cbTeam.FormattingEnabled = True
        Me.cbTeam.Name = "cbTeam"
        '
        'btnaktualisieren
        '
        Me.btnaktualisieren.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnaktualisieren, "btnaktualisieren")
        Me.btnaktualisieren.Name = "btnaktualisieren"
        Me.btnaktualisieren.UseVisualStyleBackColor = False
        '
        'plAuswertung
        '
        resources.ApplyResources(Me.plAuswertung, "plAuswertung")
        Me.plAuswertung.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.plAuswertung.Controls.Add(Me.chAnzeige2)
        Me.plAuswertung.Controls.Add(Me.chAnzeige1)
        Me.plAuswertung.Name = "plAuswertung"
        '
        'chAnzeige2
        '
        Me.chAnzeige2.BorderlineColor = System.Drawing.Color.Black
        Me.chAnzeige2.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.chAnzeige2.BorderSkin.BackColor = System.Drawing.Color.Black
        Me.chAnzeige2.BorderSkin.PageColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.chAnzeige2.BorderSkin.SkinStyle = System.Windows.Forms.DataVisualization.Charting.BorderSkinStyle.Sunken
        ChartArea9.AxisX.Interval = 1.0R
        ChartArea9.AxisX.IsLabelAutoFit = False
        ChartArea9.AxisX.LabelStyle.Angle = -45
        ChartArea9.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        ChartArea9.AxisX.MajorGrid.Enabled = False
        ChartArea9.AxisX.Title = "Störungen"
        ChartArea9.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        ChartArea9.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea9.AxisY.Minimum = 0.0R
        ChartArea9.AxisY.Title = "Anzahl"
        ChartArea9.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        ChartArea9.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea9.AxisY2.MajorGrid.Enabled = False
        ChartArea9.AxisY2.MajorTickMark.Enabled = False
        ChartArea9.Name = "ChartArea1"
        Me.chAnzeige2.ChartAreas.Add(ChartArea9)
        resources.ApplyResources(Me.chAnzeige2, "chAnzeige2")
        Me.chAnzeige2.Name = "chAnzeige2"
        Series73.ChartArea = "ChartArea1"
        Series73.Color = System.Drawing.Color.Green
        Series73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Series73.IsValueShownAsLabel = True
        Series73.LabelFormat = "0"
        Series73.Name = "Balken20"
        Series73.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Series74.ChartArea = "ChartArea1"
        Series74.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series74.Color = System.Drawing.Color.Gray
        Series74.Enabled = False
        Series74.Name = "Balken21"
        Series75.ChartArea = "ChartArea1"
        Series75.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series75.Color = System.Drawing.Color.Orange
        Series75.Enabled = False
        Series75.Name = "Balken22"
        Series76.ChartArea = "ChartArea1"
        Series76.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series76.Color = System.Drawing.Color.IndianRed
        Series76.Enabled = False
        Series76.Name = "Balken23"
        Series77.ChartArea = "ChartArea1"
        Series77.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series77.Color = System.Drawing.Color.SteelBlue
        Series77.Enabled = False
        Series77.Name = "Balken24"
        Series78.BorderWidth = 0
        Series78.ChartArea = "ChartArea1"
        Series78.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series78.Color = System.Drawing.Color.White
        Series78.Enabled = False
        Series78.IsVisibleInLegend = False
        Series78.LabelAngle = -70
        Series78.Name = "Balken25"
        Series78.ShadowColor = System.Drawing.Color.Empty
        Series78.SmartLabelStyle.Enabled = False
        Series79.ChartArea = "ChartArea1"
        Series79.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series79.MarkerSize = 0
        Series79.Name = "TeamBeschriftung2"
        Series79.SmartLabelStyle.Enabled = False
        Me.chAnzeige2.Series.Add(Series73)
        Me.chAnzeige2.Series.Add(Series74)
        Me.chAnzeige2.Series.Add(Series75)
        Me.chAnzeige2.Series.Add(Series76)
        Me.chAnzeige2.Series.Add(Series77)
        Me.chAnzeige2.Series.Add(Series78)
        Me.chAnzeige2.Series.Add(Series79)
        Title9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Title9.Name = "Ueberschrift2"
        Title9.Text = "Anzahl der Störungen"
        Me.chAnzeige2.Titles.Add(Title9)
        '
        'chAnzeige1
        '
        Me.chAnzeige1.BackSecondaryColor = System.Drawing.Color.White
        Me.chAnzeige1.BorderlineColor = System.Drawing.Color.Black
        Me.chAnzeige1.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.chAnzeige1.BorderSkin.BackImageTransparentColor = System.Drawing.Color.White
        Me.chAnzeige1.BorderSkin.BackSecondaryColor = System.Drawing.Color.White
        Me.chAnzeige1.BorderSkin.BorderColor = System.Drawing.Color.Transparent
        Me.chAnzeige1.BorderSkin.PageColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.chAnzeige1.BorderSkin.SkinStyle = System.Windows.Forms.DataVisualization.Charting.BorderSkinStyle.Sunken
        ChartArea10.AxisX.Interval = 1.0R
        ChartArea10.AxisX.IsLabelAutoFit = False
        ChartArea10.AxisX.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea10.AxisX.LabelStyle.Angle = -45
        ChartArea10.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        ChartArea10.AxisX.MajorGrid.Enabled = False
        ChartArea10.AxisX.Title = "Störungen"
        ChartArea10.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        ChartArea10.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea10.AxisY.Minimum = 0.0R
        ChartArea10.AxisY.Title = "Minuten"
        ChartArea10.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        ChartArea10.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea10.AxisY2.MajorGrid.Enabled = False
        ChartArea10.AxisY2.MajorTickMark.Enabled = False
        ChartArea10.Name = "ChartArea1"
        Me.chAnzeige1.ChartAreas.Add(ChartArea10)
        resources.ApplyResources(Me.chAnzeige1, "chAnzeige1")
        Me.chAnzeige1.Name = "chAnzeige1"
        Series80.ChartArea = "ChartArea1"
        Series80.Color = System.Drawing.Color.Green
        Series80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Series80.IsValueShownAsLabel = True
        Series80.LabelFormat = "0"
        Series80.Legend = "Legend1"
        Series80.Name = "Balken10"
        Series80.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Series80.SmartLabelStyle.AllowOutsidePlotArea = System.Windows.Forms.DataVisualization.Charting.LabelOutsidePlotAreaStyle.No
        Series81.ChartArea = "ChartArea1"
        Series81.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series81.Color = System.Drawing.Color.IndianRed
        Series81.Enabled = False
        Series81.Legend = "Legend1"
        Series81.Name = "Balken11"
        Series82.ChartArea = "ChartArea1"
        Series82.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series82.Color = System.Drawing.Color.Orange
        Series82.Enabled = False
        Series82.Legend = "Legend1"
        Series82.Name = "Balken12"
        Series83.ChartArea = "ChartArea1"
        Series83.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series83.Color = System.Drawing.Color.SteelBlue
        Series83.Enabled = False
        Series83.Legend = "Legend1"
        Series83.Name = "Balken13"
        Series83.SmartLabelStyle.Enabled = False
        Series83.SmartLabelStyle.MovingDirection = System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.Top
        Series84.ChartArea = "ChartArea1"
        Series84.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series84.Color = System.Drawing.Color.Gray
        Series84.Enabled = False
        Series84.Legend = "Legend1"
        Series84.Name = "Balken14"
        Series84.ShadowColor = System.Drawing.Color.Empty
        Series84.SmartLabelStyle.Enabled = False
        Series85.BorderWidth = 0
        Series85.ChartArea = "ChartArea1"
        Series85.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series85.Color = System.Drawing.Color.White
        Series85.Enabled = False
        Series85.IsVisibleInLegend = False
        Series85.LabelAngle = -70
        Series85.Name = "Balken15"
        Series85.SmartLabelStyle.Enabled = False
        Series86.ChartArea = "ChartArea1"
        Series86.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series86.Legend = "Legend1"
        Series86.MarkerSize = 0
        Series86.Name = "TeamBeschriftung"
        Series86.SmartLabelStyle.Enabled = False
        Series87.BorderWidth = 2
        Series87.ChartArea = "ChartArea1"
        Series87.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series87.Color = System.Drawing.Color.Crimson
        Series87.Enabled = False
        Series87.IsVisibleInLegend = False
        Series87.Name = "Soll"
        Me.chAnzeige1.Series.Add(Series80)
        Me.chAnzeige1.Series.Add(Series81)
        Me.chAnzeige1.Series.Add(Series82)
        Me.chAnzeige1.Series.Add(Series83)
        Me.chAnzeige1.Series.Add(Series84)
        Me.chAnzeige1.Series.Add(Series85)
        Me.chAnzeige1.Series.Add(Series86)
        Me.chAnzeige1.Series.Add(Series87)
        Title10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Title10.Name = "Ueberschrift1"
        Title10.Text = "Dauer der Störungen"
        Me.chAnzeige1.Titles.Add(Title10)
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rbDiagramm)
        Me.Panel2.Controls.Add(Me.rbListe)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'rbDiagramm
        '
        resources.ApplyResources(Me.rbDiagramm, "rbDiagramm")
        Me.rbDiagramm.Name = "rbDiagramm"
        Me.rbDiagramm.UseVisualStyleBackColor = True
        '
        'rbListe
        '
        resources.ApplyResources(Me.rbListe, "rbListe")
        Me.rbListe.Checked = True
        Me.rbListe.Name = "rbListe"
        Me.rbListe.TabStop = True
        Me.rbListe.UseVisualStyleBackColor = True
        '
        'btnexcel
        '
        Me.btnexcel.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnexcel, "btnexcel")
        Me.btnexcel.Name = "btnexcel"
        Me.btnexcel.UseVisualStyleBackColor = False
        '
        'DruckVorschau
        '
        resources.ApplyResources(Me.DruckVorschau, "DruckVorschau")
        Me.DruckVorschau.Document = Me.AnzeigeDrucken
        Me.DruckVorschau.Name = "PrintPreviewDialog1"
        '
        'btnDruckenVorsch
        '
        Me.btnDruckenVorsch.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnDruckenVorsch, "btnDruckenVorsch")
        Me.btnDruckenVorsch.Name = "btnDruckenVorsch"
        Me.btnDruckenVorsch.UseVisualStyleBackColor = False
        '
        'Druckereinstellungen
        '
        Me.Druckereinstellungen.Document = Me.AnzeigeDrucken
        Me.Druckereinstellungen.UseEXDialog = True
        '
        'btnDrucken
        '
        Me.btnDrucken.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnDrucken, "btnDrucken")
        Me.btnDrucken.Name = "btnDrucken"
        Me.btnDrucken.UseVisualStyleBackColor = False
        '
        'cbAbsolut
        '
        resources.ApplyResources(Me.cbAbsolut, "cbAbsolut")
        Me.cbAbsolut.Name = "cbAbsolut"
        Me.cbAbsolut.UseVisualStyleBackColor = True
        '
        'btnEinstellungen
        '
        Me.btnEinstellungen.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnEinstellungen, "btnEinstellungen")
        Me.btnEinstellungen.Name = "btnEinstellungen"
        Me.btnEinstellungen.UseVisualStyleBackColor = False
        '
        'cbWerkstueck
        '
        resources.ApplyResources(Me.cbWerkstueck, "cbWerkstueck")
        Me.cbWerkstueck.FormattingEnabled = True
        Me.cbWerkstueck.Items.AddRange(New Object() {resources.GetString("cbWerkstueck.Items")})
        Me.cbWerkstueck.Name = "cbWerkstueck"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbJahr)
        Me.Panel3.Controls.Add(Me.rbStunde)
        Me.Panel3.Controls.Add(Me.rbSchicht)
        Me.Panel3.Controls.Add(Me.rbMonat)
        Me.Panel3.Controls.Add(Me.rbWoche)
        Me.Panel3.Controls.Add(Me.rbTag)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'rbJahr
        '
        resources.ApplyResources(Me.rbJahr, "rbJahr")
        Me.rbJahr.Name = "rbJahr"
        Me.rbJahr.UseVisualStyleBackColor = True
        '
        'rbStunde
        '
        resources.ApplyResources(Me.rbStunde, "rbStunde")
        Me.rbStunde.Name = "rbStunde"
        Me.rbStunde.UseVisualStyleBackColor = True
        '
        'rbSchicht
        '
        resources.ApplyResources(Me.rbSchicht, "rbSchicht")
        Me.rbSchicht.Name = "rbSchicht"
        Me.rbSchicht.UseVisualStyleBackColor = True
        '
        'rbMonat
        '
        resources.ApplyResources(Me.rbMonat, "rbMonat")
        Me.rbMonat.Name = "rbMonat"
        Me.rbMonat.UseVisualStyleBackColor = True
        '
        'rbWoche
        '
        resources.ApplyResources(Me.rbWoche, "rbWoche")
        Me.rbWoche.Name = "rbWoche"
        Me.rbWoche.UseVisualStyleBackColor = True
        '
        'rbTag
        '
        resources.ApplyResources(Me.rbTag, "rbTag")
        Me.rbTag.Checked = True
        Me.rbTag.Name = "rbTag"
        Me.rbTag.TabStop = True
        Me.rbTag.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.dtpvon)
        Me.Panel4.Controls.Add(Me.dtpbis)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'plStoerungen
        '
        Me.plStoerungen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plStoerungen.Controls.Add(Me.Label14)
        Me.plStoerungen.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.plStoerungen, "plStoerungen")
        Me.plStoerungen.Name = "plStoerungen"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.nudbisSchicht)
        Me.Panel6.Controls.Add(Me.nudvonSchicht)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'nudbisSchicht
        '
        resources.ApplyResources(Me.nudbisSchicht, "nudbisSchicht")
        Me.nudbisSchicht.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudbisSchicht.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudbisSchicht.Name = "nudbisSchicht"
        Me.nudbisSchicht.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudvonSchicht
        '
        resources.ApplyResources(Me.nudvonSchicht, "nudvonSchicht")
        Me.nudvonSchicht.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudvonSchicht.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudvonSchicht.Name = "nudvonSchicht"
        Me.nudvonSchicht.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'plTrend
        '
        Me.plTrend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plTrend.Controls.Add(Me.cbQuali)
        Me.plTrend.Controls.Add(Me.cbLeistung)
        Me.plTrend.Controls.Add(Me.cbVerfueg)
        Me.plTrend.Controls.Add(Me.cbGepl)
        Me.plTrend.Controls.Add(Me.cbUnb)
        Me.plTrend.Controls.Add(Me.cbOrg)
        Me.plTrend.Controls.Add(Me.cbTech)
        Me.plTrend.Controls.Add(Me.cbNGOEE)
        Me.plTrend.Controls.Add(Me.cbLinie)
        Me.plTrend.Controls.Add(Me.cbStueck)
        Me.plTrend.Controls.Add(Me.Label9)
        Me.plTrend.Controls.Add(Me.Panel3)
        resources.ApplyResources(Me.plTrend, "plTrend")
        Me.plTrend.Name = "plTrend"
        '
        'cbQuali
        '
        resources.ApplyResources(Me.cbQuali, "cbQuali")
        Me.cbQuali.Checked = True
        Me.cbQuali.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbQuali.Name = "cbQuali"
        Me.cbQuali.UseVisualStyleBackColor = True
        '
        'cbLeistung
        '
        resources.ApplyResources(Me.cbLeistung, "cbLeistung")
        Me.cbLeistung.Checked = True
        Me.cbLeistung.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbLeistung.Name = "cbLeistung"
        Me.cbLeistung.UseVisualStyleBackColor = True
        '
        'cbVerfueg
        '
        resources.ApplyResources(Me.cbVerfueg, "cbVerfueg")
        Me.cbVerfueg.Checked = True
        Me.cbVerfueg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbVerfueg.Name = "cbVerfueg"
        Me.cbVerfueg.UseVisualStyleBackColor = True
        '
        'cbGepl
        '
        resources.ApplyResources(Me.cbGepl, "cbGepl")
        Me.cbGepl.Checked = True
        Me.cbGepl.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbGepl.Name = "cbGepl"
        Me.cbGepl.UseVisualStyleBackColor = True
        '
        'cbUnb
        '
        resources.ApplyResources(Me.cbUnb, "cbUnb")
        Me.cbUnb.Checked = True
        Me.cbUnb.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbUnb.Name = "cbUnb"
        Me.cbUnb.UseVisualStyleBackColor = True
        '
        'cbOrg
        '
        resources.ApplyResources(Me.cbOrg, "cbOrg")
        Me.cbOrg.Checked = True
        Me.cbOrg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbOrg.Name = "cbOrg"
        Me.cbOrg.UseVisualStyleBackColor = True
        '
        'cbTech
        '
        resources.ApplyResources(Me.cbTech, "cbTech")
        Me.cbTech.Checked = True
        Me.cbTech.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbTech.Name = "cbTech"
        Me.cbTech.UseVisualStyleBackColor = True
        '
        'cbNGOEE
        '
        resources.ApplyResources(Me.cbNGOEE, "cbNGOEE")
        Me.cbNGOEE.Checked = True
        Me.cbNGOEE.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbNGOEE.Name = "cbNGOEE"
        Me.cbNGOEE.UseVisualStyleBackColor = True
        '
        'cbLinie
        '
        resources.ApplyResources(Me.cbLinie, "cbLinie")
        Me.cbLinie.Name = "cbLinie"
        Me.cbLinie.UseVisualStyleBackColor = True
        '
        'cbStueck
        '
        resources.ApplyResources(Me.cbStueck, "cbStueck")
        Me.cbStueck.Checked = True
        Me.cbStueck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbStueck.Name = "cbStueck"
        Me.cbStueck.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.Label10)
        Me.Panel8.Controls.Add(Me.Panel9)
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Name = "Panel8"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.rbTakte)
        Me.Panel9.Controls.Add(Me.rbTrend)
        Me.Panel9.Controls.Add(Me.rbStoerungen)
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Name = "Panel9"
        '
        'rbTakte
        '
        resources.ApplyResources(Me.rbTakte, "rbTakte")
        Me.rbTakte.Name = "rbTakte"
        Me.rbTakte.UseVisualStyleBackColor = True
        '
        'rbTrend
        '
        resources.ApplyResources(Me.rbTrend, "rbTrend")
        Me.rbTrend.Name = "rbTrend"
        Me.rbTrend.UseVisualStyleBackColor = True
        '
        'rbStoerungen
        '
        resources.ApplyResources(Me.rbStoerungen, "rbStoerungen")
        Me.rbStoerungen.Checked = True
        Me.rbStoerungen.Name = "rbStoerungen"
        Me.rbStoerungen.TabStop = True
        Me.rbStoerungen.UseVisualStyleBackColor = True
        '
        'DGVTakte
        '
        Me.DGVTakte.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVTakte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVTakte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTakte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDNummerDataGridViewTextBoxColumn, Me.DatumDataGridViewTextBoxColumn, Me.ZeitDataGridViewTextBoxColumn, Me.TeamNameDataGridViewTextBoxColumn, Me.ProduktivDataGridViewCheckBoxColumn, Me.VorgangDataGridViewTextBoxColumn, Me.DauerDataGridViewTextBoxColumn, Me.TextDataGridViewTextBoxColumn, Me.SchichtDataGridViewTextBoxColumn, Me.MitarbeiterDataGridViewTextBoxColumn, Me.TagwechselDataGridViewTextBoxColumn, Me.ModusDataGridViewTextBoxColumn, Me.StueckDataGridViewTextBoxColumn, Me.WerkstueckDataGridViewTextBoxColumn})
        Me.DGVTakte.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGVTakte.DataSource = Me.NG_Historie_BeideBindingSource
        resources.ApplyResources(Me.DGVTakte, "DGVTakte")
        Me.DGVTakte.Name = "DGVTakte"
        '
        'IDNummerDataGridViewTextBoxColumn
        '
        Me.IDNummerDataGridViewTextBoxColumn.DataPropertyName = "IDNummer"
        resources.ApplyResources(Me.IDNummerDataGridViewTextBoxColumn, "IDNummerDataGridViewTextBoxColumn")
        Me.IDNummerDataGridViewTextBoxColumn.Name = "IDNummerDataGridViewTextBoxColumn"
        Me.IDNummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DatumDataGridViewTextBoxColumn
        '
        Me.DatumDataGridViewTextBoxColumn.DataPropertyName = "Datum"
        resources.ApplyResources(Me.DatumDataGridViewTextBoxColumn, "DatumDataGridViewTextBoxColumn")
        Me.DatumDataGridViewTextBoxColumn.Name = "DatumDataGridViewTextBoxColumn"
        Me.DatumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZeitDataGridViewTextBoxColumn
        '
        Me.ZeitDataGridViewTextBoxColumn.DataPropertyName = "Zeit"
        DataGridViewCellStyle4.Format = "T"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.ZeitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.ZeitDataGridViewTextBoxColumn, "ZeitDataGridViewTextBoxColumn")
        Me.ZeitDataGridViewTextBoxColumn.MaxInputLength = 256
        Me.ZeitDataGridViewTextBoxColumn.Name = "ZeitDataGridViewTextBoxColumn"
        Me.ZeitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TeamNameDataGridViewTextBoxColumn
        '
        Me.TeamNameDataGridViewTextBoxColumn.DataPropertyName = "TeamName"
        resources.ApplyResources(Me.TeamNameDataGridViewTextBoxColumn, "TeamNameDataGridViewTextBoxColumn")
        Me.TeamNameDataGridViewTextBoxColumn.Name = "TeamNameDataGridViewTextBoxColumn"
        Me.TeamNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProduktivDataGridViewCheckBoxColumn
        '
        Me.ProduktivDataGridViewCheckBoxColumn.DataPropertyName = "produktiv"
        resources.ApplyResources(Me.ProduktivDataGridViewCheckBoxColumn, "ProduktivDataGridViewCheckBoxColumn")
        Me.ProduktivDataGridViewCheckBoxColumn.Name = "ProduktivDataGridViewCheckBoxColumn"
        Me.ProduktivDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'VorgangDataGridViewTextBoxColumn
        '
        Me.VorgangDataGridViewTextBoxColumn.DataPropertyName = "Vorgang"
        resources.ApplyResources(Me.VorgangDataGridViewTextBoxColumn, "VorgangDataGridViewTextBoxColumn")
        Me.VorgangDataGridViewTextBoxColumn.Name = "VorgangDataGridViewTextBoxColumn"
        Me.VorgangDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DauerDataGridViewTextBoxColumn
        '
        Me.DauerDataGridViewTextBoxColumn.DataPropertyName = "Dauer"
        resources.ApplyResources(Me.DauerDataGridViewTextBoxColumn, "DauerDataGridViewTextBoxColumn")
        Me.DauerDataGridViewTextBoxColumn.Name = "DauerDataGridViewTextBoxColumn"
        Me.DauerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TextDataGridViewTextBoxColumn
        '
        Me.TextDataGridViewTextBoxColumn.DataPropertyName = "Text"
        resources.ApplyResources(Me.TextDataGridViewTextBoxColumn, "TextDataGridViewTextBoxColumn")
        Me.TextDataGridViewTextBoxColumn.Name = "TextDataGridViewTextBoxColumn"
        Me.TextDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SchichtDataGridViewTextBoxColumn
        '
        Me.SchichtDataGridViewTextBoxColumn.DataPropertyName = "Schicht"
        resources.ApplyResources(Me.SchichtDataGridViewTextBoxColumn, "SchichtDataGridViewTextBoxColumn")
        Me.SchichtDataGridViewTextBoxColumn.Name = "SchichtDataGridViewTextBoxColumn"
        Me.SchichtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MitarbeiterDataGridViewTextBoxColumn
        '
        Me.MitarbeiterDataGridViewTextBoxColumn.DataPropertyName = "Mitarbeiter"
        resources.ApplyResources(Me.MitarbeiterDataGridViewTextBoxColumn, "MitarbeiterDataGridViewTextBoxColumn")
        Me.MitarbeiterDataGridViewTextBoxColumn.Name = "MitarbeiterDataGridViewTextBoxColumn"
        Me.MitarbeiterDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TagwechselDataGridViewTextBoxColumn
        '
        Me.TagwechselDataGridViewTextBoxColumn.DataPropertyName = "Tagwechsel"
        resources.ApplyResources(Me.TagwechselDataGridViewTextBoxColumn, "TagwechselDataGridViewTextBoxColumn")
        Me.TagwechselDataGridViewTextBoxColumn.Name = "TagwechselDataGridViewTextBoxColumn"
        Me.TagwechselDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ModusDataGridViewTextBoxColumn
        '
        Me.ModusDataGridViewTextBoxColumn.DataPropertyName = "Modus"
        resources.ApplyResources(Me.ModusDataGridViewTextBoxColumn, "ModusDataGridViewTextBoxColumn")
        Me.ModusDataGridViewTextBoxColumn.Name = "ModusDataGridViewTextBoxColumn"
        Me.ModusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StueckDataGridViewTextBoxColumn
        '
        Me.StueckDataGridViewTextBoxColumn.DataPropertyName = "Stueck"
        resources.ApplyResources(Me.StueckDataGridViewTextBoxColumn, "StueckDataGridViewTextBoxColumn")
        Me.StueckDataGridViewTextBoxColumn.Name = "StueckDataGridViewTextBoxColumn"
        Me.StueckDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WerkstueckDataGridViewTextBoxColumn
        '
        Me.WerkstueckDataGridViewTextBoxColumn.DataPropertyName = "Werkstueck"
        resources.ApplyResources(Me.WerkstueckDataGridViewTextBoxColumn, "WerkstueckDataGridViewTextBoxColumn")
        Me.WerkstueckDataGridViewTextBoxColumn.Name = "WerkstueckDataGridViewTextBoxColumn"
        Me.WerkstueckDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NG_Historie_BeideBindingSource
        '
        Me.NG_Historie_BeideBindingSource.DataMember = "NG_Historie_Beide"
        Me.NG_Historie_BeideBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'Tuning_DatenbankDataSet
        '
        Me.Tuning_DatenbankDataSet.DataSetName = "Tuning_DatenbankDataSet"
        Me.Tuning_DatenbankDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'pbBrasanex
        '
        resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.TabStop = False
        '
        'btnReport
        '
        Me.btnReport.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnReport, "btnReport")
        Me.btnReport.Name = "btnReport"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'chbWaage
        '
        resources.ApplyResources(Me.chbWaage, "chbWaage")
        Me.chbWaage.Name = "chbWaage"
        Me.chbWaage.UseVisualStyleBackColor = True
        '
        'cbStoerungen
        '
        Me.cbStoerungen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cbStoerungen, "cbStoerungen")
        Me.cbStoerungen.FormattingEnabled = True
        Me.cbStoerungen.Items.AddRange(New Object() {resources.GetString("cbStoerungen.Items"), resources.GetString("cbStoerungen.Items1"), resources.GetString("cbStoerungen.Items2"), resources.GetString("cbStoerungen.Items3"), resources.GetString("cbStoerungen.Items4")})
        Me.cbStoerungen.Name = "cbStoerungen"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'chbtopdrei
        '
        resources.ApplyResources(Me.chbtopdrei, "chbtopdrei")
        Me.chbtopdrei.Name = "chbtopdrei"
        Me.chbtopdrei.UseVisualStyleBackColor = True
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
        'NG_EinstellungenTableAdapter
        '
        Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'NG_Historie_ALTTableAdapter
        '
        Me.NG_Historie_ALTTableAdapter.ClearBeforeFill = True
        '
        'NG_AuswertungsEinstellungenTableAdapter
        '
        Me.NG_AuswertungsEinstellungenTableAdapter.ClearBeforeFill = True
        '
        'NG_WerkstueckdatenTableAdapter
        '
        Me.NG_WerkstueckdatenTableAdapter.ClearBeforeFill = True
        '
        'NG_ReportingTableAdapter
        '
        Me.NG_ReportingTableAdapter.ClearBeforeFill = True
        '
        'Waage_HistorieTableAdapter
        '
        Me.Waage_HistorieTableAdapter.ClearBeforeFill = True
        '
        'NG_HistorieBindingSource
        '
        Me.NG_HistorieBindingSource.DataMember = "NG_Historie"
        Me.NG_HistorieBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_EinstellungenBindingSource
        '
        Me.NG_EinstellungenBindingSource.DataMember = "NG_Einstellungen"
        Me.NG_EinstellungenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_Historie_ALTBindingSource
        '
        Me.NG_Historie_ALTBindingSource.DataMember = "NG_Historie_ALT"
        Me.NG_Historie_ALTBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_StoergruendeFilter_BeideBindingSource
        '
        Me.NG_StoergruendeFilter_BeideBindingSource.DataMember = "NG_StoergruendeFilter_Beide"
        Me.NG_StoergruendeFilter_BeideBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_AuswertungsEinstellungenBindingSource
        '
        Me.NG_AuswertungsEinstellungenBindingSource.DataMember = "NG_AuswertungsEinstellungen"
        Me.NG_AuswertungsEinstellungenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_ReportingBindingSource
        '
        Me.NG_ReportingBindingSource.DataMember = "NG_Reporting"
        Me.NG_ReportingBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'Waage_HistorieBindingSource
        '
        Me.Waage_HistorieBindingSource.DataMember = "Waage_Historie"
        Me.Waage_HistorieBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_GruppenTableAdapter
        '
        Me.NG_GruppenTableAdapter.ClearBeforeFill = True
        '
        'NG_AuswertungsEinstellungenMATableAdapter
        '
        Me.NG_AuswertungsEinstellungenMATableAdapter.ClearBeforeFill = True
        '
        'NG_EinstellungenMATableAdapter
        '
        Me.NG_EinstellungenMATableAdapter.ClearBeforeFill = True
        '
        'WerteAuswertungenTableAdapter
        '
        Me.WerteAuswertungenTableAdapter.ClearBeforeFill = True
        '
        'SummenAuswertungTableAdapter
        '
        Me.SummenAuswertungTableAdapter.ClearBeforeFill = True
        '
        'NG_StoergruendeFilter_BeideTableAdapter
        '
        Me.NG_StoergruendeFilter_BeideTableAdapter.ClearBeforeFill = True
        '
        'NG_Historie_BeideTableAdapter
        '
        Me.NG_Historie_BeideTableAdapter.ClearBeforeFill = True
        '
        'Auswertungen
        '
        Me.AcceptButton = Me.btnaktualisieren
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chbtopdrei)
        Me.Controls.Add(Me.cbAbsolut)
        Me.Controls.Add(Me.cbStoerungen)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.chbWaage)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.lblGruppe)
        Me.Controls.Add(Me.cbGruppe)
        Me.Controls.Add(Me.DGVTakte)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.cbWerkstueck)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnEinstellungen)
        Me.Controls.Add(Me.btnDrucken)
        Me.Controls.Add(Me.btnDruckenVorsch)
        Me.Controls.Add(Me.btnexcel)
        Me.Controls.Add(Me.plAuswertung)
        Me.Controls.Add(Me.btnaktualisieren)
        Me.Controls.Add(Me.cbTeam)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnschließen)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.plStoerungen)
        Me.Controls.Add(Me.plTrend)
        Me.KeyPreview = True
        Me.Name = "Auswertungen"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plAuswertung.ResumeLayout(False)
        CType(Me.chAnzeige2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chAnzeige1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.plStoerungen.ResumeLayout(False)
        Me.plStoerungen.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.nudbisSchicht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudvonSchicht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plTrend.ResumeLayout(False)
        Me.plTrend.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.DGVTakte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_Historie_BeideBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_HistorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_Historie_ALTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_StoergruendeFilter_BeideBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_AuswertungsEinstellungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_ReportingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Waage_HistorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
