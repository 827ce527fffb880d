<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Schichtmodelle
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Schichtmodelle))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpStart11 = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpEnde11 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart21 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde21 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart31 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde31 = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dtpEnde34 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart34 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde24 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart24 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde14 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart14 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde33 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart33 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde23 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart23 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde13 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart13 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde32 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart32 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde22 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart22 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde12 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart12 = New System.Windows.Forms.DateTimePicker()
        Me.cbBezeichnung = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpEnde35 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart35 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde25 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart25 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde15 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart15 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpEnde36 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart36 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde26 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart26 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde16 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart16 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde37 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart37 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde27 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart27 = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde17 = New System.Windows.Forms.DateTimePicker()
        Me.dtpStart17 = New System.Windows.Forms.DateTimePicker()
        Me.btnloeschen = New System.Windows.Forms.Button()
        Me.btnzurueck = New System.Windows.Forms.Button()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.dgvSchichtmod = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvcbSchichtmod = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.NG_SchichtmodZuweisungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tuning_DatenbankDataSet = New EltaTor.Tuning_DatenbankDataSet()
        Me.btnTeamspeichern = New System.Windows.Forms.Button()
        Me.btnplus1h = New System.Windows.Forms.Button()
        Me.btnplus10min = New System.Windows.Forms.Button()
        Me.NG_EinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_SchichtmodelleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_SchichtmodelleTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_SchichtmodelleTableAdapter()
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.NG_SchichtmodelleabfrageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_SchichtmodelleabfrageTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_SchichtmodelleabfrageTableAdapter()
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.NG_SchichtmodZuweisung = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_SchichtmodZuweisung()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnplus1min = New System.Windows.Forms.Button()
        Me.btnminus1min = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnminus10min = New System.Windows.Forms.Button()
        Me.btnminus1h = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSchichtmod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_SchichtmodZuweisungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_SchichtmodelleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_SchichtmodelleabfrageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnspeichern
        '
        resources.ApplyResources(Me.btnspeichern, "btnspeichern")
        Me.btnspeichern.Name = "btnspeichern"
        Me.btnspeichern.UseVisualStyleBackColor = True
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
        'dtpStart11
        '
        resources.ApplyResources(Me.dtpStart11, "dtpStart11")
        Me.dtpStart11.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart11.Name = "dtpStart11"
        Me.dtpStart11.ShowUpDown = True
        Me.dtpStart11.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'dtpEnde11
        '
        resources.ApplyResources(Me.dtpEnde11, "dtpEnde11")
        Me.dtpEnde11.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde11.Name = "dtpEnde11"
        Me.dtpEnde11.ShowUpDown = True
        Me.dtpEnde11.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart21
        '
        resources.ApplyResources(Me.dtpStart21, "dtpStart21")
        Me.dtpStart21.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart21.Name = "dtpStart21"
        Me.dtpStart21.ShowUpDown = True
        Me.dtpStart21.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde21
        '
        resources.ApplyResources(Me.dtpEnde21, "dtpEnde21")
        Me.dtpEnde21.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde21.Name = "dtpEnde21"
        Me.dtpEnde21.ShowUpDown = True
        Me.dtpEnde21.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart31
        '
        resources.ApplyResources(Me.dtpStart31, "dtpStart31")
        Me.dtpStart31.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart31.Name = "dtpStart31"
        Me.dtpStart31.ShowUpDown = True
        Me.dtpStart31.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde31
        '
        resources.ApplyResources(Me.dtpEnde31, "dtpEnde31")
        Me.dtpEnde31.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde31.Name = "dtpEnde31"
        Me.dtpEnde31.ShowUpDown = True
        Me.dtpEnde31.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'dtpEnde34
        '
        resources.ApplyResources(Me.dtpEnde34, "dtpEnde34")
        Me.dtpEnde34.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde34.Name = "dtpEnde34"
        Me.dtpEnde34.ShowUpDown = True
        Me.dtpEnde34.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart34
        '
        resources.ApplyResources(Me.dtpStart34, "dtpStart34")
        Me.dtpStart34.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart34.Name = "dtpStart34"
        Me.dtpStart34.ShowUpDown = True
        Me.dtpStart34.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde24
        '
        resources.ApplyResources(Me.dtpEnde24, "dtpEnde24")
        Me.dtpEnde24.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde24.Name = "dtpEnde24"
        Me.dtpEnde24.ShowUpDown = True
        Me.dtpEnde24.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart24
        '
        resources.ApplyResources(Me.dtpStart24, "dtpStart24")
        Me.dtpStart24.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart24.Name = "dtpStart24"
        Me.dtpStart24.ShowUpDown = True
        Me.dtpStart24.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde14
        '
        resources.ApplyResources(Me.dtpEnde14, "dtpEnde14")
        Me.dtpEnde14.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde14.Name = "dtpEnde14"
        Me.dtpEnde14.ShowUpDown = True
        Me.dtpEnde14.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart14
        '
        resources.ApplyResources(Me.dtpStart14, "dtpStart14")
        Me.dtpStart14.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart14.Name = "dtpStart14"
        Me.dtpStart14.ShowUpDown = True
        Me.dtpStart14.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde33
        '
        resources.ApplyResources(Me.dtpEnde33, "dtpEnde33")
        Me.dtpEnde33.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde33.Name = "dtpEnde33"
        Me.dtpEnde33.ShowUpDown = True
        Me.dtpEnde33.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart33
        '
        resources.ApplyResources(Me.dtpStart33, "dtpStart33")
        Me.dtpStart33.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart33.Name = "dtpStart33"
        Me.dtpStart33.ShowUpDown = True
        Me.dtpStart33.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde23
        '
        resources.ApplyResources(Me.dtpEnde23, "dtpEnde23")
        Me.dtpEnde23.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde23.Name = "dtpEnde23"
        Me.dtpEnde23.ShowUpDown = True
        Me.dtpEnde23.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart23
        '
        resources.ApplyResources(Me.dtpStart23, "dtpStart23")
        Me.dtpStart23.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart23.Name = "dtpStart23"
        Me.dtpStart23.ShowUpDown = True
        Me.dtpStart23.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde13
        '
        resources.ApplyResources(Me.dtpEnde13, "dtpEnde13")
        Me.dtpEnde13.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde13.Name = "dtpEnde13"
        Me.dtpEnde13.ShowUpDown = True
        Me.dtpEnde13.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart13
        '
        resources.ApplyResources(Me.dtpStart13, "dtpStart13")
        Me.dtpStart13.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart13.Name = "dtpStart13"
        Me.dtpStart13.ShowUpDown = True
        Me.dtpStart13.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde32
        '
        resources.ApplyResources(Me.dtpEnde32, "dtpEnde32")
        Me.dtpEnde32.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde32.Name = "dtpEnde32"
        Me.dtpEnde32.ShowUpDown = True
        Me.dtpEnde32.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart32
        '
        resources.ApplyResources(Me.dtpStart32, "dtpStart32")
        Me.dtpStart32.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart32.Name = "dtpStart32"
        Me.dtpStart32.ShowUpDown = True
        Me.dtpStart32.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde22
        '
        resources.ApplyResources(Me.dtpEnde22, "dtpEnde22")
        Me.dtpEnde22.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde22.Name = "dtpEnde22"
        Me.dtpEnde22.ShowUpDown = True
        Me.dtpEnde22.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart22
        '
        resources.ApplyResources(Me.dtpStart22, "dtpStart22")
        Me.dtpStart22.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart22.Name = "dtpStart22"
        Me.dtpStart22.ShowUpDown = True
        Me.dtpStart22.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde12
        '
        resources.ApplyResources(Me.dtpEnde12, "dtpEnde12")
        Me.dtpEnde12.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde12.Name = "dtpEnde12"
        Me.dtpEnde12.ShowUpDown = True
        Me.dtpEnde12.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart12
        '
        resources.ApplyResources(Me.dtpStart12, "dtpStart12")
        Me.dtpStart12.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart12.Name = "dtpStart12"
        Me.dtpStart12.ShowUpDown = True
        Me.dtpStart12.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'cbBezeichnung
        '
        resources.ApplyResources(Me.cbBezeichnung, "cbBezeichnung")
        Me.cbBezeichnung.FormattingEnabled = True
        Me.cbBezeichnung.Items.AddRange(New Object() {resources.GetString("cbBezeichnung.Items")})
        Me.cbBezeichnung.Name = "cbBezeichnung"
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
        'dtpEnde35
        '
        resources.ApplyResources(Me.dtpEnde35, "dtpEnde35")
        Me.dtpEnde35.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde35.Name = "dtpEnde35"
        Me.dtpEnde35.ShowUpDown = True
        Me.dtpEnde35.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart35
        '
        resources.ApplyResources(Me.dtpStart35, "dtpStart35")
        Me.dtpStart35.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart35.Name = "dtpStart35"
        Me.dtpStart35.ShowUpDown = True
        Me.dtpStart35.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde25
        '
        resources.ApplyResources(Me.dtpEnde25, "dtpEnde25")
        Me.dtpEnde25.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde25.Name = "dtpEnde25"
        Me.dtpEnde25.ShowUpDown = True
        Me.dtpEnde25.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart25
        '
        resources.ApplyResources(Me.dtpStart25, "dtpStart25")
        Me.dtpStart25.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart25.Name = "dtpStart25"
        Me.dtpStart25.ShowUpDown = True
        Me.dtpStart25.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde15
        '
        resources.ApplyResources(Me.dtpEnde15, "dtpEnde15")
        Me.dtpEnde15.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde15.Name = "dtpEnde15"
        Me.dtpEnde15.ShowUpDown = True
        Me.dtpEnde15.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart15
        '
        resources.ApplyResources(Me.dtpStart15, "dtpStart15")
        Me.dtpStart15.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart15.Name = "dtpStart15"
        Me.dtpStart15.ShowUpDown = True
        Me.dtpStart15.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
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
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'dtpEnde36
        '
        resources.ApplyResources(Me.dtpEnde36, "dtpEnde36")
        Me.dtpEnde36.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde36.Name = "dtpEnde36"
        Me.dtpEnde36.ShowUpDown = True
        Me.dtpEnde36.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart36
        '
        resources.ApplyResources(Me.dtpStart36, "dtpStart36")
        Me.dtpStart36.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart36.Name = "dtpStart36"
        Me.dtpStart36.ShowUpDown = True
        Me.dtpStart36.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde26
        '
        resources.ApplyResources(Me.dtpEnde26, "dtpEnde26")
        Me.dtpEnde26.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde26.Name = "dtpEnde26"
        Me.dtpEnde26.ShowUpDown = True
        Me.dtpEnde26.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart26
        '
        resources.ApplyResources(Me.dtpStart26, "dtpStart26")
        Me.dtpStart26.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart26.Name = "dtpStart26"
        Me.dtpStart26.ShowUpDown = True
        Me.dtpStart26.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde16
        '
        resources.ApplyResources(Me.dtpEnde16, "dtpEnde16")
        Me.dtpEnde16.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde16.Name = "dtpEnde16"
        Me.dtpEnde16.ShowUpDown = True
        Me.dtpEnde16.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart16
        '
        resources.ApplyResources(Me.dtpStart16, "dtpStart16")
        Me.dtpStart16.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart16.Name = "dtpStart16"
        Me.dtpStart16.ShowUpDown = True
        Me.dtpStart16.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde37
        '
        resources.ApplyResources(Me.dtpEnde37, "dtpEnde37")
        Me.dtpEnde37.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde37.Name = "dtpEnde37"
        Me.dtpEnde37.ShowUpDown = True
        Me.dtpEnde37.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart37
        '
        resources.ApplyResources(Me.dtpStart37, "dtpStart37")
        Me.dtpStart37.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart37.Name = "dtpStart37"
        Me.dtpStart37.ShowUpDown = True
        Me.dtpStart37.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde27
        '
        resources.ApplyResources(Me.dtpEnde27, "dtpEnde27")
        Me.dtpEnde27.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde27.Name = "dtpEnde27"
        Me.dtpEnde27.ShowUpDown = True
        Me.dtpEnde27.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart27
        '
        resources.ApplyResources(Me.dtpStart27, "dtpStart27")
        Me.dtpStart27.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart27.Name = "dtpStart27"
        Me.dtpStart27.ShowUpDown = True
        Me.dtpStart27.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpEnde17
        '
        resources.ApplyResources(Me.dtpEnde17, "dtpEnde17")
        Me.dtpEnde17.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnde17.Name = "dtpEnde17"
        Me.dtpEnde17.ShowUpDown = True
        Me.dtpEnde17.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'dtpStart17
        '
        resources.ApplyResources(Me.dtpStart17, "dtpStart17")
        Me.dtpStart17.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart17.Name = "dtpStart17"
        Me.dtpStart17.ShowUpDown = True
        Me.dtpStart17.Value = New Date(2016, 1, 1, 12, 0, 0, 0)
        '
        'btnloeschen
        '
        resources.ApplyResources(Me.btnloeschen, "btnloeschen")
        Me.btnloeschen.Name = "btnloeschen"
        Me.btnloeschen.UseVisualStyleBackColor = True
        '
        'btnzurueck
        '
        resources.ApplyResources(Me.btnzurueck, "btnzurueck")
        Me.btnzurueck.Name = "btnzurueck"
        Me.btnzurueck.UseVisualStyleBackColor = True
        '
        'pbBrasanex
        '
        resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.TabStop = False
        '
        'dgvSchichtmod
        '
        Me.dgvSchichtmod.AllowUserToAddRows = False
        Me.dgvSchichtmod.AllowUserToDeleteRows = False
        Me.dgvSchichtmod.AllowUserToResizeColumns = False
        Me.dgvSchichtmod.AllowUserToResizeRows = False
        Me.dgvSchichtmod.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSchichtmod.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.dgvSchichtmod, "dgvSchichtmod")
        Me.dgvSchichtmod.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSchichtmod.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.dgvcbSchichtmod})
        Me.dgvSchichtmod.DataSource = Me.NG_SchichtmodZuweisungBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSchichtmod.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvSchichtmod.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvSchichtmod.Name = "dgvSchichtmod"
        Me.dgvSchichtmod.RowHeadersVisible = False
        Me.dgvSchichtmod.RowTemplate.Height = 24
        Me.dgvSchichtmod.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDNummer"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TeamName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'dgvcbSchichtmod
        '
        Me.dgvcbSchichtmod.DataPropertyName = "Schichtmodell"
        resources.ApplyResources(Me.dgvcbSchichtmod, "dgvcbSchichtmod")
        Me.dgvcbSchichtmod.Items.AddRange(New Object() {"manuelles Schicht-Start/Ende"})
        Me.dgvcbSchichtmod.Name = "dgvcbSchichtmod"
        Me.dgvcbSchichtmod.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvcbSchichtmod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'NG_SchichtmodZuweisungBindingSource
        '
        Me.NG_SchichtmodZuweisungBindingSource.DataMember = "NG_SchichtmodZuweisung"
        Me.NG_SchichtmodZuweisungBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'Tuning_DatenbankDataSet
        '
        Me.Tuning_DatenbankDataSet.DataSetName = "Tuning_DatenbankDataSet"
        Me.Tuning_DatenbankDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnTeamspeichern
        '
        resources.ApplyResources(Me.btnTeamspeichern, "btnTeamspeichern")
        Me.btnTeamspeichern.Name = "btnTeamspeichern"
        Me.btnTeamspeichern.UseVisualStyleBackColor = True
        '
        'btnplus1h
        '
        Me.btnplus1h.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.btnplus1h, "btnplus1h")
        Me.btnplus1h.Name = "btnplus1h"
        Me.btnplus1h.UseVisualStyleBackColor = False
        '
        'btnplus10min
        '
        Me.btnplus10min.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.btnplus10min, "btnplus10min")
        Me.btnplus10min.Name = "btnplus10min"
        Me.btnplus10min.UseVisualStyleBackColor = False
        '
        'NG_EinstellungenBindingSource
        '
        Me.NG_EinstellungenBindingSource.DataMember = "NG_Einstellungen"
        Me.NG_EinstellungenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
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
        Me.TableAdapterManager.NG_SchichtmodelleTableAdapter = Me.NG_SchichtmodelleTableAdapter
        Me.TableAdapterManager.NG_SchichtmodZuweisung = Nothing
        Me.TableAdapterManager.NG_StoergrundlisteTableAdapter = Nothing
        Me.TableAdapterManager.NG_WerkstueckdatenTableAdapter = Nothing
        Me.TableAdapterManager.NG_WerkstueckdatenTaktSchnittTableAdapter = Nothing
        Me.TableAdapterManager.NG_ZeitübergabeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Waage_EinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.Werkstueck_GewichtTableAdapter = Nothing
        '
        'NG_SchichtmodelleabfrageBindingSource
        '
        Me.NG_SchichtmodelleabfrageBindingSource.DataMember = "NG_Schichtmodelleabfrage"
        Me.NG_SchichtmodelleabfrageBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_SchichtmodelleabfrageTableAdapter
        '
        Me.NG_SchichtmodelleabfrageTableAdapter.ClearBeforeFill = True
        '
        'NG_EinstellungenTableAdapter
        '
        Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'NG_SchichtmodZuweisung
        '
        Me.NG_SchichtmodZuweisung.ClearBeforeFill = True
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'btnplus1min
        '
        Me.btnplus1min.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.btnplus1min, "btnplus1min")
        Me.btnplus1min.Name = "btnplus1min"
        Me.btnplus1min.UseVisualStyleBackColor = False
        '
        'btnminus1min
        '
        Me.btnminus1min.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.btnminus1min, "btnminus1min")
        Me.btnminus1min.Name = "btnminus1min"
        Me.btnminus1min.UseVisualStyleBackColor = False
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'btnminus10min
        '
        Me.btnminus10min.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.btnminus10min, "btnminus10min")
        Me.btnminus10min.Name = "btnminus10min"
        Me.btnminus10min.UseVisualStyleBackColor = False
        '
        'btnminus1h
        '
        Me.btnminus1h.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.btnminus1h, "btnminus1h")
        Me.btnminus1h.Name = "btnminus1h"
        Me.btnminus1h.UseVisualStyleBackColor = False
        '
        'Schichtmodelle
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnminus1min)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.btnminus10min)
        Me.Controls.Add(Me.btnminus1h)
        Me.Controls.Add(Me.btnplus1min)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.btnplus10min)
        Me.Controls.Add(Me.btnplus1h)
        Me.Controls.Add(Me.btnTeamspeichern)
        Me.Controls.Add(Me.dgvSchichtmod)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.btnzurueck)
        Me.Controls.Add(Me.btnloeschen)
        Me.Controls.Add(Me.dtpEnde37)
        Me.Controls.Add(Me.dtpStart37)
        Me.Controls.Add(Me.dtpEnde27)
        Me.Controls.Add(Me.dtpStart27)
        Me.Controls.Add(Me.dtpEnde17)
        Me.Controls.Add(Me.dtpStart17)
        Me.Controls.Add(Me.dtpEnde36)
        Me.Controls.Add(Me.dtpStart36)
        Me.Controls.Add(Me.dtpEnde26)
        Me.Controls.Add(Me.dtpStart26)
        Me.Controls.Add(Me.dtpEnde16)
        Me.Controls.Add(Me.dtpStart16)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.dtpEnde35)
        Me.Controls.Add(Me.dtpStart35)
        Me.Controls.Add(Me.dtpEnde25)
        Me.Controls.Add(Me.dtpStart25)
        Me.Controls.Add(Me.dtpEnde15)
        Me.Controls.Add(Me.dtpStart15)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbBezeichnung)
        Me.Controls.Add(Me.dtpEnde32)
        Me.Controls.Add(Me.dtpStart32)
        Me.Controls.Add(Me.dtpEnde22)
        Me.Controls.Add(Me.dtpStart22)
        Me.Controls.Add(Me.dtpEnde12)
        Me.Controls.Add(Me.dtpStart12)
        Me.Controls.Add(Me.dtpEnde33)
        Me.Controls.Add(Me.dtpStart33)
        Me.Controls.Add(Me.dtpEnde23)
        Me.Controls.Add(Me.dtpStart23)
        Me.Controls.Add(Me.dtpEnde13)
        Me.Controls.Add(Me.dtpStart13)
        Me.Controls.Add(Me.dtpEnde34)
        Me.Controls.Add(Me.dtpStart34)
        Me.Controls.Add(Me.dtpEnde24)
        Me.Controls.Add(Me.dtpStart24)
        Me.Controls.Add(Me.dtpEnde14)
        Me.Controls.Add(Me.dtpStart14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.dtpEnde31)
        Me.Controls.Add(Me.dtpStart31)
        Me.Controls.Add(Me.dtpEnde21)
        Me.Controls.Add(Me.dtpStart21)
        Me.Controls.Add(Me.dtpEnde11)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dtpStart11)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Schichtmodelle"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSchichtmod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_SchichtmodZuweisungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_SchichtmodelleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_SchichtmodelleabfrageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnspeichern As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents dtpStart11 As DateTimePicker
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents dtpEnde11 As DateTimePicker
    Friend WithEvents dtpStart21 As DateTimePicker
    Friend WithEvents dtpEnde21 As DateTimePicker
    Friend WithEvents dtpStart31 As DateTimePicker
    Friend WithEvents dtpEnde31 As DateTimePicker
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents dtpEnde34 As DateTimePicker
    Friend WithEvents dtpStart34 As DateTimePicker
    Friend WithEvents dtpEnde24 As DateTimePicker
    Friend WithEvents dtpStart24 As DateTimePicker
    Friend WithEvents dtpEnde14 As DateTimePicker
    Friend WithEvents dtpStart14 As DateTimePicker
    Friend WithEvents dtpEnde33 As DateTimePicker
    Friend WithEvents dtpStart33 As DateTimePicker
    Friend WithEvents dtpEnde23 As DateTimePicker
    Friend WithEvents dtpStart23 As DateTimePicker
    Friend WithEvents dtpEnde13 As DateTimePicker
    Friend WithEvents dtpStart13 As DateTimePicker
    Friend WithEvents dtpEnde32 As DateTimePicker
    Friend WithEvents dtpStart32 As DateTimePicker
    Friend WithEvents dtpEnde22 As DateTimePicker
    Friend WithEvents dtpStart22 As DateTimePicker
    Friend WithEvents dtpEnde12 As DateTimePicker
    Friend WithEvents dtpStart12 As DateTimePicker
    Friend WithEvents Tuning_DatenbankDataSet As Tuning_DatenbankDataSet
    Friend WithEvents NG_SchichtmodelleBindingSource As BindingSource
    Friend WithEvents NG_SchichtmodelleTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_SchichtmodelleTableAdapter
    Friend WithEvents TableAdapterManager As Tuning_DatenbankDataSetTableAdapters.TableAdapterManager
    Friend WithEvents cbBezeichnung As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents dtpEnde35 As DateTimePicker
    Friend WithEvents dtpStart35 As DateTimePicker
    Friend WithEvents dtpEnde25 As DateTimePicker
    Friend WithEvents dtpStart25 As DateTimePicker
    Friend WithEvents dtpEnde15 As DateTimePicker
    Friend WithEvents dtpStart15 As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents dtpEnde36 As DateTimePicker
    Friend WithEvents dtpStart36 As DateTimePicker
    Friend WithEvents dtpEnde26 As DateTimePicker
    Friend WithEvents dtpStart26 As DateTimePicker
    Friend WithEvents dtpEnde16 As DateTimePicker
    Friend WithEvents dtpStart16 As DateTimePicker
    Friend WithEvents dtpEnde37 As DateTimePicker
    Friend WithEvents dtpStart37 As DateTimePicker
    Friend WithEvents dtpEnde27 As DateTimePicker
    Friend WithEvents dtpStart27 As DateTimePicker
    Friend WithEvents dtpEnde17 As DateTimePicker
    Friend WithEvents dtpStart17 As DateTimePicker
    Friend WithEvents btnloeschen As Button
    Friend WithEvents btnzurueck As Button
    Friend WithEvents NG_SchichtmodelleabfrageBindingSource As BindingSource
    Friend WithEvents NG_SchichtmodelleabfrageTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_SchichtmodelleabfrageTableAdapter
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents NG_EinstellungenBindingSource As BindingSource
    Friend WithEvents NG_EinstellungenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents NG_SchichtmodZuweisungBindingSource As BindingSource
    Friend WithEvents NG_SchichtmodZuweisung As Tuning_DatenbankDataSetTableAdapters.NG_SchichtmodZuweisung
    Friend WithEvents dgvSchichtmod As DataGridView
    Friend WithEvents btnTeamspeichern As Button
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents dgvcbSchichtmod As DataGridViewComboBoxColumn
    Friend WithEvents btnplus1h As Button
    Friend WithEvents btnplus10min As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents btnplus1min As Button
    Friend WithEvents btnminus1min As Button
    Friend WithEvents Label19 As Label
    Friend WithEvents btnminus10min As Button
    Friend WithEvents btnminus1h As Button
End Class
