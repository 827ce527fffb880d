<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Werkstueckverwaltung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Werkstueckverwaltung))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbTeam = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgvWerkstuecke = New System.Windows.Forms.DataGridView()
        Me.Team = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Taktzeit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stueck = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbTaktzeit = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbStueck = New System.Windows.Forms.TextBox()
        Me.btnloeschen = New System.Windows.Forms.Button()
        Me.btnhinzufuegen = New System.Windows.Forms.Button()
        Me.btnzurueck = New System.Windows.Forms.Button()
        Me.cbWerkstueck = New System.Windows.Forms.ComboBox()
        Me.btnausexcel = New System.Windows.Forms.Button()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.lblGewicht = New System.Windows.Forms.Label()
        Me.tbGewicht = New System.Windows.Forms.TextBox()
        Me.tbToleranz = New System.Windows.Forms.TextBox()
        Me.lblToleranz = New System.Windows.Forms.Label()
        Me.lblTaktSchnitt = New System.Windows.Forms.Label()
        Me.tbTaktSchnitt = New System.Windows.Forms.TextBox()
        Me.Tuning_DatenbankDataSet = New EltaTor.Tuning_DatenbankDataSet()
        Me.NG_WerkstueckdatenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_WerkstueckdatenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTableAdapter()
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.NG_EinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.Werkstueck_GewichtTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.Werkstueck_GewichtTableAdapter()
        Me.NG_WerkstueckdatenTaktSchnittTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTaktSchnittTableAdapter()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWerkstuecke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_WerkstueckdatenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'cbTeam
        '
        Me.cbTeam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cbTeam, "cbTeam")
        Me.cbTeam.FormattingEnabled = True
        Me.cbTeam.Name = "cbTeam"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'dgvWerkstuecke
        '
        Me.dgvWerkstuecke.AllowUserToAddRows = False
        Me.dgvWerkstuecke.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.dgvWerkstuecke, "dgvWerkstuecke")
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvWerkstuecke.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvWerkstuecke.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWerkstuecke.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Team, Me.Bezeichnung, Me.Taktzeit, Me.Stueck})
        Me.dgvWerkstuecke.Name = "dgvWerkstuecke"
        Me.dgvWerkstuecke.ReadOnly = True
        '
        'Team
        '
        resources.ApplyResources(Me.Team, "Team")
        Me.Team.Name = "Team"
        Me.Team.ReadOnly = True
        '
        'Bezeichnung
        '
        Me.Bezeichnung.DataPropertyName = "Bezeichnung"
        resources.ApplyResources(Me.Bezeichnung, "Bezeichnung")
        Me.Bezeichnung.Name = "Bezeichnung"
        Me.Bezeichnung.ReadOnly = True
        '
        'Taktzeit
        '
        Me.Taktzeit.DataPropertyName = "Taktzeit"
        resources.ApplyResources(Me.Taktzeit, "Taktzeit")
        Me.Taktzeit.Name = "Taktzeit"
        Me.Taktzeit.ReadOnly = True
        '
        'Stueck
        '
        Me.Stueck.DataPropertyName = "Stueck"
        resources.ApplyResources(Me.Stueck, "Stueck")
        Me.Stueck.Name = "Stueck"
        Me.Stueck.ReadOnly = True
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
        'tbTaktzeit
        '
        resources.ApplyResources(Me.tbTaktzeit, "tbTaktzeit")
        Me.tbTaktzeit.Name = "tbTaktzeit"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'tbStueck
        '
        resources.ApplyResources(Me.tbStueck, "tbStueck")
        Me.tbStueck.Name = "tbStueck"
        '
        'btnloeschen
        '
        resources.ApplyResources(Me.btnloeschen, "btnloeschen")
        Me.btnloeschen.Name = "btnloeschen"
        Me.btnloeschen.UseVisualStyleBackColor = True
        '
        'btnhinzufuegen
        '
        resources.ApplyResources(Me.btnhinzufuegen, "btnhinzufuegen")
        Me.btnhinzufuegen.Name = "btnhinzufuegen"
        Me.btnhinzufuegen.UseVisualStyleBackColor = True
        '
        'btnzurueck
        '
        resources.ApplyResources(Me.btnzurueck, "btnzurueck")
        Me.btnzurueck.Name = "btnzurueck"
        Me.btnzurueck.UseVisualStyleBackColor = True
        '
        'cbWerkstueck
        '
        resources.ApplyResources(Me.cbWerkstueck, "cbWerkstueck")
        Me.cbWerkstueck.FormattingEnabled = True
        Me.cbWerkstueck.Name = "cbWerkstueck"
        '
        'btnausexcel
        '
        resources.ApplyResources(Me.btnausexcel, "btnausexcel")
        Me.btnausexcel.Name = "btnausexcel"
        Me.btnausexcel.UseVisualStyleBackColor = True
        '
        'pbBrasanex
        '
        resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.TabStop = False
        '
        'lblGewicht
        '
        resources.ApplyResources(Me.lblGewicht, "lblGewicht")
        Me.lblGewicht.Name = "lblGewicht"
        '
        'tbGewicht
        '
        resources.ApplyResources(Me.tbGewicht, "tbGewicht")
        Me.tbGewicht.Name = "tbGewicht"
        '
        'tbToleranz
        '
        resources.ApplyResources(Me.tbToleranz, "tbToleranz")
        Me.tbToleranz.Name = "tbToleranz"
        '
        'lblToleranz
        '
        resources.ApplyResources(Me.lblToleranz, "lblToleranz")
        Me.lblToleranz.Name = "lblToleranz"
        '
        'lblTaktSchnitt
        '
        resources.ApplyResources(Me.lblTaktSchnitt, "lblTaktSchnitt")
        Me.lblTaktSchnitt.Name = "lblTaktSchnitt"
        '
        'tbTaktSchnitt
        '
        resources.ApplyResources(Me.tbTaktSchnitt, "tbTaktSchnitt")
        Me.tbTaktSchnitt.Name = "tbTaktSchnitt"
        '
        'Tuning_DatenbankDataSet
        '
        Me.Tuning_DatenbankDataSet.DataSetName = "Tuning_DatenbankDataSet"
        Me.Tuning_DatenbankDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.NG_AuswertungsEinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_BenutzerverwaltungTableAdapter = Nothing
        Me.TableAdapterManager.NG_Einstellungen_TaktSchnittTableAdapter = Nothing
        Me.TableAdapterManager.NG_EinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_GruppenTableAdapter = Nothing
        Me.TableAdapterManager.NG_GruppeZuweisen = Nothing
        Me.TableAdapterManager.NG_MitarbeiterlisteTableAdapter = Nothing
        Me.TableAdapterManager.NG_ReportingTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodelleabfrageTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodelleTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodZuweisung = Nothing
        Me.TableAdapterManager.NG_StoergrundlisteTableAdapter = Nothing
        Me.TableAdapterManager.NG_WerkstueckdatenTableAdapter = Me.NG_WerkstueckdatenTableAdapter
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
        'Werkstueck_GewichtTableAdapter
        '
        Me.Werkstueck_GewichtTableAdapter.ClearBeforeFill = True
        '
        'NG_WerkstueckdatenTaktSchnittTableAdapter
        '
        Me.NG_WerkstueckdatenTaktSchnittTableAdapter.ClearBeforeFill = True
        '
        'Werkstueckverwaltung
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTaktSchnitt)
        Me.Controls.Add(Me.tbTaktSchnitt)
        Me.Controls.Add(Me.tbToleranz)
        Me.Controls.Add(Me.lblToleranz)
        Me.Controls.Add(Me.lblGewicht)
        Me.Controls.Add(Me.tbGewicht)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.btnausexcel)
        Me.Controls.Add(Me.cbWerkstueck)
        Me.Controls.Add(Me.btnloeschen)
        Me.Controls.Add(Me.btnhinzufuegen)
        Me.Controls.Add(Me.btnzurueck)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tbStueck)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbTaktzeit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbTeam)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dgvWerkstuecke)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Werkstueckverwaltung"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWerkstuecke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_WerkstueckdatenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents cbTeam As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents dgvWerkstuecke As DataGridView
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents tbTaktzeit As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents tbStueck As TextBox
    Friend WithEvents btnloeschen As Button
    Friend WithEvents btnhinzufuegen As Button
    Friend WithEvents btnzurueck As Button
    Friend WithEvents Tuning_DatenbankDataSet As Tuning_DatenbankDataSet
    Friend WithEvents NG_WerkstueckdatenBindingSource As BindingSource
    Friend WithEvents NG_WerkstueckdatenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTableAdapter
    Friend WithEvents TableAdapterManager As Tuning_DatenbankDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NG_EinstellungenBindingSource As BindingSource
    Friend WithEvents NG_EinstellungenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents cbWerkstueck As ComboBox
    Friend WithEvents Team As DataGridViewTextBoxColumn
    Friend WithEvents Bezeichnung As DataGridViewTextBoxColumn
    Friend WithEvents Taktzeit As DataGridViewTextBoxColumn
    Friend WithEvents Stueck As DataGridViewTextBoxColumn
    Friend WithEvents btnausexcel As Button
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents lblGewicht As Label
    Friend WithEvents tbGewicht As TextBox
    Friend WithEvents Werkstueck_GewichtTableAdapter As Tuning_DatenbankDataSetTableAdapters.Werkstueck_GewichtTableAdapter
    Friend WithEvents tbToleranz As TextBox
    Friend WithEvents lblToleranz As Label
    Friend WithEvents lblTaktSchnitt As Label
    Friend WithEvents tbTaktSchnitt As TextBox
    Friend WithEvents NG_WerkstueckdatenTaktSchnittTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTaktSchnittTableAdapter
End Class
