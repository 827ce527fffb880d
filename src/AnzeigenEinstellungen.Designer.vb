<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AnzeigenEinstellungen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnzeigenEinstellungen))
        Me.btnschließen = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cbEZ = New System.Windows.Forms.CheckBox()
        Me.cbOEE = New System.Windows.Forms.CheckBox()
        Me.cbStueck = New System.Windows.Forms.CheckBox()
        Me.cbTV = New System.Windows.Forms.CheckBox()
        Me.cbOV = New System.Windows.Forms.CheckBox()
        Me.cbNG = New System.Windows.Forms.CheckBox()
        Me.cbTSZ = New System.Windows.Forms.CheckBox()
        Me.cbOSZ = New System.Windows.Forms.CheckBox()
        Me.cbUSZ = New System.Windows.Forms.CheckBox()
        Me.cbVZ = New System.Windows.Forms.CheckBox()
        Me.cbPZ = New System.Windows.Forms.CheckBox()
        Me.cbVF = New System.Windows.Forms.CheckBox()
        Me.cbLF = New System.Windows.Forms.CheckBox()
        Me.cbQF = New System.Windows.Forms.CheckBox()
        Me.cbTakte = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.dgvReporting = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvcbTeam = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.dgvZiel1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvZiel2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvZiel3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvZiel4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvZiel5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STKproMAH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.abDatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NG_ReportingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tuning_DatenbankDataSet = New EltaTor.Tuning_DatenbankDataSet()
        Me.lblReport = New System.Windows.Forms.Label()
        Me.cbGSZ = New System.Windows.Forms.CheckBox()
        Me.cbGV = New System.Windows.Forms.CheckBox()
        Me.NG_AuswertungsEinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_AuswertungsEinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_AuswertungsEinstellungenTableAdapter()
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.NG_ReportingTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_ReportingTableAdapter()
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.cbMA = New System.Windows.Forms.CheckBox()
        Me.NG_AuswertungsEinstellungenMATableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_AuswertungsEinstellungenMATableAdapter()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvReporting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_ReportingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_AuswertungsEinstellungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnschließen
        '
        resources.ApplyResources(Me.btnschließen, "btnschließen")
        Me.btnschließen.BackColor = System.Drawing.SystemColors.Control
        Me.btnschließen.Name = "btnschließen"
        Me.btnschließen.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'cbEZ
        '
        resources.ApplyResources(Me.cbEZ, "cbEZ")
        Me.cbEZ.Name = "cbEZ"
        Me.cbEZ.UseVisualStyleBackColor = True
        '
        'cbOEE
        '
        resources.ApplyResources(Me.cbOEE, "cbOEE")
        Me.cbOEE.Name = "cbOEE"
        Me.cbOEE.UseVisualStyleBackColor = True
        '
        'cbStueck
        '
        resources.ApplyResources(Me.cbStueck, "cbStueck")
        Me.cbStueck.Name = "cbStueck"
        Me.cbStueck.UseVisualStyleBackColor = True
        '
        'cbTV
        '
        resources.ApplyResources(Me.cbTV, "cbTV")
        Me.cbTV.Name = "cbTV"
        Me.cbTV.UseVisualStyleBackColor = True
        '
        'cbOV
        '
        resources.ApplyResources(Me.cbOV, "cbOV")
        Me.cbOV.Name = "cbOV"
        Me.cbOV.UseVisualStyleBackColor = True
        '
        'cbNG
        '
        resources.ApplyResources(Me.cbNG, "cbNG")
        Me.cbNG.Name = "cbNG"
        Me.cbNG.UseVisualStyleBackColor = True
        '
        'cbTSZ
        '
        resources.ApplyResources(Me.cbTSZ, "cbTSZ")
        Me.cbTSZ.Name = "cbTSZ"
        Me.cbTSZ.UseVisualStyleBackColor = True
        '
        'cbOSZ
        '
        resources.ApplyResources(Me.cbOSZ, "cbOSZ")
        Me.cbOSZ.Name = "cbOSZ"
        Me.cbOSZ.UseVisualStyleBackColor = True
        '
        'cbUSZ
        '
        resources.ApplyResources(Me.cbUSZ, "cbUSZ")
        Me.cbUSZ.Name = "cbUSZ"
        Me.cbUSZ.UseVisualStyleBackColor = True
        '
        'cbVZ
        '
        resources.ApplyResources(Me.cbVZ, "cbVZ")
        Me.cbVZ.Name = "cbVZ"
        Me.cbVZ.UseVisualStyleBackColor = True
        '
        'cbPZ
        '
        resources.ApplyResources(Me.cbPZ, "cbPZ")
        Me.cbPZ.Name = "cbPZ"
        Me.cbPZ.UseVisualStyleBackColor = True
        '
        'cbVF
        '
        resources.ApplyResources(Me.cbVF, "cbVF")
        Me.cbVF.Name = "cbVF"
        Me.cbVF.UseVisualStyleBackColor = True
        '
        'cbLF
        '
        resources.ApplyResources(Me.cbLF, "cbLF")
        Me.cbLF.Name = "cbLF"
        Me.cbLF.UseVisualStyleBackColor = True
        '
        'cbQF
        '
        resources.ApplyResources(Me.cbQF, "cbQF")
        Me.cbQF.Name = "cbQF"
        Me.cbQF.UseVisualStyleBackColor = True
        '
        'cbTakte
        '
        resources.ApplyResources(Me.cbTakte, "cbTakte")
        Me.cbTakte.Name = "cbTakte"
        Me.cbTakte.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'pbBrasanex
        '
        resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.TabStop = False
        '
        'dgvReporting
        '
        resources.ApplyResources(Me.dgvReporting, "dgvReporting")
        Me.dgvReporting.AutoGenerateColumns = False
        Me.dgvReporting.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvReporting.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.dgvcbTeam, Me.dgvZiel1, Me.dgvZiel2, Me.dgvZiel3, Me.dgvZiel4, Me.dgvZiel5, Me.STKproMAH, Me.abDatum})
        Me.dgvReporting.DataSource = Me.NG_ReportingBindingSource
        Me.dgvReporting.Name = "dgvReporting"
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Beschreibung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'dgvcbTeam
        '
        Me.dgvcbTeam.DataPropertyName = "TeamName"
        resources.ApplyResources(Me.dgvcbTeam, "dgvcbTeam")
        Me.dgvcbTeam.Name = "dgvcbTeam"
        Me.dgvcbTeam.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvcbTeam.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'dgvZiel1
        '
        Me.dgvZiel1.DataPropertyName = "Ziel1"
        resources.ApplyResources(Me.dgvZiel1, "dgvZiel1")
        Me.dgvZiel1.Name = "dgvZiel1"
        '
        'dgvZiel2
        '
        Me.dgvZiel2.DataPropertyName = "Ziel2"
        resources.ApplyResources(Me.dgvZiel2, "dgvZiel2")
        Me.dgvZiel2.Name = "dgvZiel2"
        '
        'dgvZiel3
        '
        Me.dgvZiel3.DataPropertyName = "Ziel3"
        resources.ApplyResources(Me.dgvZiel3, "dgvZiel3")
        Me.dgvZiel3.Name = "dgvZiel3"
        '
        'dgvZiel4
        '
        Me.dgvZiel4.DataPropertyName = "Ziel4"
        resources.ApplyResources(Me.dgvZiel4, "dgvZiel4")
        Me.dgvZiel4.Name = "dgvZiel4"
        '
        'dgvZiel5
        '
        Me.dgvZiel5.DataPropertyName = "Ziel5"
        resources.ApplyResources(Me.dgvZiel5, "dgvZiel5")
        Me.dgvZiel5.Name = "dgvZiel5"
        '
        'STKproMAH
        '
        Me.STKproMAH.DataPropertyName = "STKproMAH"
        resources.ApplyResources(Me.STKproMAH, "STKproMAH")
        Me.STKproMAH.Name = "STKproMAH"
        '
        'abDatum
        '
        Me.abDatum.DataPropertyName = "abDatum"
        resources.ApplyResources(Me.abDatum, "abDatum")
        Me.abDatum.Name = "abDatum"
        '
        'NG_ReportingBindingSource
        '
        Me.NG_ReportingBindingSource.DataMember = "NG_Reporting"
        Me.NG_ReportingBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'Tuning_DatenbankDataSet
        '
        Me.Tuning_DatenbankDataSet.DataSetName = "Tuning_DatenbankDataSet"
        Me.Tuning_DatenbankDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblReport
        '
        resources.ApplyResources(Me.lblReport, "lblReport")
        Me.lblReport.Name = "lblReport"
        '
        'cbGSZ
        '
        resources.ApplyResources(Me.cbGSZ, "cbGSZ")
        Me.cbGSZ.Name = "cbGSZ"
        Me.cbGSZ.UseVisualStyleBackColor = True
        '
        'cbGV
        '
        resources.ApplyResources(Me.cbGV, "cbGV")
        Me.cbGV.Name = "cbGV"
        Me.cbGV.UseVisualStyleBackColor = True
        '
        'NG_AuswertungsEinstellungenBindingSource
        '
        Me.NG_AuswertungsEinstellungenBindingSource.DataMember = "NG_AuswertungsEinstellungen"
        Me.NG_AuswertungsEinstellungenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_AuswertungsEinstellungenTableAdapter
        '
        Me.NG_AuswertungsEinstellungenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.NG_AuswertungsEinstellungenMATableAdapter = Nothing
        Me.TableAdapterManager.NG_AuswertungsEinstellungenTableAdapter = Me.NG_AuswertungsEinstellungenTableAdapter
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
        Me.TableAdapterManager.NG_WerkstueckdatenTableAdapter = Nothing
        Me.TableAdapterManager.NG_WerkstueckdatenTaktSchnittTableAdapter = Nothing
        Me.TableAdapterManager.NG_ZeitübergabeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Waage_EinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.Werkstueck_GewichtTableAdapter = Nothing
        '
        'NG_ReportingTableAdapter
        '
        Me.NG_ReportingTableAdapter.ClearBeforeFill = True
        '
        'NG_EinstellungenTableAdapter
        '
        Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'cbMA
        '
        resources.ApplyResources(Me.cbMA, "cbMA")
        Me.cbMA.Name = "cbMA"
        Me.cbMA.UseVisualStyleBackColor = True
        '
        'NG_AuswertungsEinstellungenMATableAdapter
        '
        Me.NG_AuswertungsEinstellungenMATableAdapter.ClearBeforeFill = True
        '
        'AnzeigenEinstellungen
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cbMA)
        Me.Controls.Add(Me.cbGV)
        Me.Controls.Add(Me.cbGSZ)
        Me.Controls.Add(Me.lblReport)
        Me.Controls.Add(Me.dgvReporting)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbTakte)
        Me.Controls.Add(Me.cbQF)
        Me.Controls.Add(Me.cbLF)
        Me.Controls.Add(Me.cbVF)
        Me.Controls.Add(Me.cbPZ)
        Me.Controls.Add(Me.cbVZ)
        Me.Controls.Add(Me.cbUSZ)
        Me.Controls.Add(Me.cbOSZ)
        Me.Controls.Add(Me.cbTSZ)
        Me.Controls.Add(Me.cbNG)
        Me.Controls.Add(Me.cbOV)
        Me.Controls.Add(Me.cbTV)
        Me.Controls.Add(Me.cbStueck)
        Me.Controls.Add(Me.cbOEE)
        Me.Controls.Add(Me.cbEZ)
        Me.Controls.Add(Me.btnschließen)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "AnzeigenEinstellungen"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvReporting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_ReportingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_AuswertungsEinstellungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnschließen As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents cbEZ As CheckBox
    Friend WithEvents cbOEE As CheckBox
    Friend WithEvents cbStueck As CheckBox
    Friend WithEvents cbTV As CheckBox
    Friend WithEvents cbOV As CheckBox
    Friend WithEvents cbNG As CheckBox
    Friend WithEvents cbTSZ As CheckBox
    Friend WithEvents cbOSZ As CheckBox
    Friend WithEvents cbUSZ As CheckBox
    Friend WithEvents cbVZ As CheckBox
    Friend WithEvents cbPZ As CheckBox
    Friend WithEvents cbVF As CheckBox
    Friend WithEvents cbLF As CheckBox
    Friend WithEvents cbQF As CheckBox
    Friend WithEvents cbTakte As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Tuning_DatenbankDataSet As Tuning_DatenbankDataSet
    Friend WithEvents NG_AuswertungsEinstellungenBindingSource As BindingSource
    Friend WithEvents NG_AuswertungsEinstellungenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_AuswertungsEinstellungenTableAdapter
    Friend WithEvents TableAdapterManager As Tuning_DatenbankDataSetTableAdapters.TableAdapterManager
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents NG_ReportingBindingSource As BindingSource
    Friend WithEvents NG_ReportingTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_ReportingTableAdapter
    Friend WithEvents dgvReporting As DataGridView
    Friend WithEvents NG_EinstellungenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents lblReport As Label
    Friend WithEvents cbGSZ As CheckBox
    Friend WithEvents cbGV As CheckBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents dgvcbTeam As DataGridViewComboBoxColumn
    Friend WithEvents dgvZiel1 As DataGridViewTextBoxColumn
    Friend WithEvents dgvZiel2 As DataGridViewTextBoxColumn
    Friend WithEvents dgvZiel3 As DataGridViewTextBoxColumn
    Friend WithEvents dgvZiel4 As DataGridViewTextBoxColumn
    Friend WithEvents dgvZiel5 As DataGridViewTextBoxColumn
    Friend WithEvents STKproMAH As DataGridViewTextBoxColumn
    Friend WithEvents abDatum As DataGridViewTextBoxColumn
    Friend WithEvents cbMA As CheckBox
    Friend WithEvents NG_AuswertungsEinstellungenMATableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_AuswertungsEinstellungenMATableAdapter
End Class
