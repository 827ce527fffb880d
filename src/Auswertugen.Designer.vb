Partial Class Auswertugen
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Auswertugen))
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.tbvonSchicht = New System.Windows.Forms.TextBox()
        Me.tbbisSchicht = New System.Windows.Forms.TextBox()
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
        Me.plTrend = New System.Windows.Forms.Panel()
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
        Me.NG_HistorieTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_HistorieTableAdapter()
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.NG_Historie_ALTTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Historie_ALTTableAdapter()
        Me.DatumZeitTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.DatumZeitTableAdapter()
        Me.NG_AuswertungsEinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_AuswertungsEinstellungenTableAdapter()
        Me.NG_WerkstueckdatenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTableAdapter()
        Me.NG_GetGruppenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GetGruppenTableAdapter()
        Me.NG_ReportingTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_ReportingTableAdapter()
        Me.chbWaage = New System.Windows.Forms.CheckBox()
        Me.Waage_HistorieTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.Waage_HistorieTableAdapter()
        Me.NG_HistorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_EinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_Historie_ALTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_Historie_BeideTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Historie_BeideTableAdapter()
        Me.NG_StoergruendeFilter_BeideBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_StoergruendeFilter_BeideTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergruendeFilter_BeideTableAdapter()
        Me.NG_AuswertungsEinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_GetGruppenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_GetaktiveGruppeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_GetaktiveGruppeTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GetaktiveGruppeTableAdapter()
        Me.NG_ReportingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Waage_HistorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plAuswertung.SuspendLayout()
        CType(Me.chAnzeige2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chAnzeige1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.plStoerungen.SuspendLayout()
        Me.Panel6.SuspendLayout()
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
        CType(Me.NG_GetGruppenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_GetaktiveGruppeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'tbvonSchicht
        '
        resources.ApplyResources(Me.tbvonSchicht, "tbvonSchicht")
        Me.tbvonSchicht.Name = "tbvonSchicht"
        '
        'tbbisSchicht
        '
        resources.ApplyResources(Me.tbbisSchicht, "tbbisSchicht")
        Me.tbbisSchicht.Name = "tbbisSchicht"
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
        ChartArea2.AxisX.Interval = 1.0R
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelStyle.Angle = -45
        ChartArea2.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        ChartArea2.AxisX.MajorGrid.Enabled = False
        ChartArea2.AxisX.Title = "Störungen"
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        ChartArea2.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisY.Minimum = 0.0R
        ChartArea2.AxisY.Title = "Anzahl"
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        ChartArea2.Name = "ChartArea1"
        Me.chAnzeige2.ChartAreas.Add(ChartArea2)
        resources.ApplyResources(Me.chAnzeige2, "chAnzeige2")
        Me.chAnzeige2.Name = "chAnzeige2"
        Series8.ChartArea = "ChartArea1"
        Series8.Color = System.Drawing.Color.Green
        Series8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Series8.IsValueShownAsLabel = True
        Series8.LabelFormat = "0"
        Series8.Name = "Balken20"
        Series8.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series9.Color = System.Drawing.Color.Gray
        Series9.Enabled = False
        Series9.Name = "Balken21"
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series10.Color = System.Drawing.Color.Orange
        Series10.Enabled = False
        Series10.Name = "Balken22"
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series11.Color = System.Drawing.Color.IndianRed
        Series11.Enabled = False
        Series11.Name = "Balken23"
        Series15.BorderWidth = 0
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series15.Color = System.Drawing.Color.White
        Series15.Enabled = False
        Series15.LabelAngle = -70
        Series15.Name = "Balken24"
        Series15.ShadowColor = System.Drawing.Color.Empty
        Series15.SmartLabelStyle.Enabled = False
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series16.MarkerSize = 0
        Series16.Name = "TeamBeschriftung2"
        Series16.SmartLabelStyle.Enabled = False
        Me.chAnzeige2.Series.Add(Series8)
        Me.chAnzeige2.Series.Add(Series9)
        Me.chAnzeige2.Series.Add(Series10)
        Me.chAnzeige2.Series.Add(Series11)
        Me.chAnzeige2.Series.Add(Series15)
        Me.chAnzeige2.Series.Add(Series16)
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Title2.Name = "Ueberschrift2"
        Title2.Text = "Anzahl der Störungen"
        Me.chAnzeige2.Titles.Add(Title2)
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
        ChartArea3.AxisX.Interval = 1.0R
        ChartArea3.AxisX.IsLabelAutoFit = False
        ChartArea3.AxisX.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea3.AxisX.LabelStyle.Angle = -45
        ChartArea3.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        ChartArea3.AxisX.MajorGrid.Enabled = False
        ChartArea3.AxisX.Title = "Störungen"
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        ChartArea3.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisY.Minimum = 0.0R
        ChartArea3.AxisY.Title = "Minuten"
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        ChartArea3.Name = "ChartArea1"
        Me.chAnzeige1.ChartAreas.Add(ChartArea3)
        resources.ApplyResources(Me.chAnzeige1, "chAnzeige1")
        Me.chAnzeige1.Name = "chAnzeige1"
        Series1.ChartArea = "ChartArea1"
        Series1.Color = System.Drawing.Color.Green
        Series1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Series1.IsValueShownAsLabel = True
        Series1.LabelFormat = "0"
        Series1.Legend = "Legend1"
        Series1.Name = "Balken10"
        Series1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Series1.SmartLabelStyle.AllowOutsidePlotArea = System.Windows.Forms.DataVisualization.Charting.LabelOutsidePlotAreaStyle.No
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series2.Color = System.Drawing.Color.IndianRed
        Series2.Enabled = False
        Series2.Legend = "Legend1"
        Series2.Name = "Balken11"
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series5.Color = System.Drawing.Color.Orange
        Series5.Enabled = False
        Series5.Legend = "Legend1"
        Series5.Name = "Balken12"
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series6.Color = System.Drawing.Color.Gray
        Series6.Enabled = False
        Series6.Legend = "Legend1"
        Series6.Name = "Balken13"
        Series6.SmartLabelStyle.Enabled = False
        Series6.SmartLabelStyle.MovingDirection = System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.Top
        Series14.BorderWidth = 0
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series14.Color = System.Drawing.Color.White
        Series14.Enabled = False
        Series14.IsVisibleInLegend = False
        Series14.LabelAngle = -70
        Series14.Legend = "Legend1"
        Series14.Name = "Balken14"
        Series14.ShadowColor = System.Drawing.Color.Empty
        Series14.SmartLabelStyle.Enabled = False
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series17.Legend = "Legend1"
        Series17.MarkerSize = 0
        Series17.Name = "TeamBeschriftung"
        Series17.SmartLabelStyle.Enabled = False
        Me.chAnzeige1.Series.Add(Series1)
        Me.chAnzeige1.Series.Add(Series2)
        Me.chAnzeige1.Series.Add(Series5)
        Me.chAnzeige1.Series.Add(Series6)
        Me.chAnzeige1.Series.Add(Series14)
        Me.chAnzeige1.Series.Add(Series17)
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Title1.Name = "Ueberschrift1"
        Title1.Text = "Dauer der Störungen"
        Me.chAnzeige1.Titles.Add(Title1)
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
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.tbvonSchicht)
        Me.Panel6.Controls.Add(Me.tbbisSchicht)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'plTrend
        '
        Me.plTrend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plTrend.Controls.Add(Me.cbStueck)
        Me.plTrend.Controls.Add(Me.Label9)
        Me.plTrend.Controls.Add(Me.Panel3)
        resources.ApplyResources(Me.plTrend, "plTrend")
        Me.plTrend.Name = "plTrend"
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
        Me.DGVTakte.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVTakte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVTakte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTakte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDNummerDataGridViewTextBoxColumn, Me.DatumDataGridViewTextBoxColumn, Me.ZeitDataGridViewTextBoxColumn, Me.TeamNameDataGridViewTextBoxColumn, Me.ProduktivDataGridViewCheckBoxColumn, Me.VorgangDataGridViewTextBoxColumn, Me.DauerDataGridViewTextBoxColumn, Me.TextDataGridViewTextBoxColumn, Me.SchichtDataGridViewTextBoxColumn, Me.MitarbeiterDataGridViewTextBoxColumn, Me.TagwechselDataGridViewTextBoxColumn, Me.ModusDataGridViewTextBoxColumn, Me.StueckDataGridViewTextBoxColumn, Me.WerkstueckDataGridViewTextBoxColumn})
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
        DataGridViewCellStyle2.Format = "T"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.ZeitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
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
        'NG_HistorieTableAdapter
        '
        Me.NG_HistorieTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.NG_AuswertungsEinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_BenutzerverwaltungTableAdapter = Nothing
        Me.TableAdapterManager.NG_EinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_GetGruppenTableAdapter = Nothing
        Me.TableAdapterManager.NG_GruppenTableAdapter = Nothing
        Me.TableAdapterManager.NG_MitarbeiterlisteTableAdapter = Nothing
        Me.TableAdapterManager.NG_ReportingTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodelleabfrageTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodelleTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodZuweisung = Nothing
        Me.TableAdapterManager.NG_StoergrundlisteTableAdapter = Nothing
        Me.TableAdapterManager.NG_WerkstueckdatenTableAdapter = Nothing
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
        'NG_GetGruppenTableAdapter
        '
        Me.NG_GetGruppenTableAdapter.ClearBeforeFill = True
        '
        'NG_ReportingTableAdapter
        '
        Me.NG_ReportingTableAdapter.ClearBeforeFill = True
        '
        'chbWaage
        '
        resources.ApplyResources(Me.chbWaage, "chbWaage")
        Me.chbWaage.Name = "chbWaage"
        Me.chbWaage.UseVisualStyleBackColor = True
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
        'NG_Historie_BeideTableAdapter
        '
        Me.NG_Historie_BeideTableAdapter.ClearBeforeFill = True
        '
        'NG_StoergruendeFilter_BeideBindingSource
        '
        Me.NG_StoergruendeFilter_BeideBindingSource.DataMember = "NG_StoergruendeFilter_Beide"
        Me.NG_StoergruendeFilter_BeideBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_StoergruendeFilter_BeideTableAdapter
        '
        Me.NG_StoergruendeFilter_BeideTableAdapter.ClearBeforeFill = True
        '
        'NG_AuswertungsEinstellungenBindingSource
        '
        Me.NG_AuswertungsEinstellungenBindingSource.DataMember = "NG_AuswertungsEinstellungen"
        Me.NG_AuswertungsEinstellungenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_GetGruppenBindingSource
        '
        Me.NG_GetGruppenBindingSource.DataMember = "NG_GetGruppen"
        Me.NG_GetGruppenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_GetaktiveGruppeBindingSource
        '
        Me.NG_GetaktiveGruppeBindingSource.DataMember = "NG_GetaktiveGruppe"
        Me.NG_GetaktiveGruppeBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_GetaktiveGruppeTableAdapter
        '
        Me.NG_GetaktiveGruppeTableAdapter.ClearBeforeFill = True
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
        'Auswertugen
        '
        Me.AcceptButton = Me.btnaktualisieren
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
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
        Me.Controls.Add(Me.cbAbsolut)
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
        Me.Name = "Auswertugen"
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
        CType(Me.NG_GetGruppenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_GetaktiveGruppeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_ReportingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Waage_HistorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
