<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gruppen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gruppen))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cbGruppe = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnzurueck = New System.Windows.Forms.Button()
        Me.btnloeschen = New System.Windows.Forms.Button()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.Tuning_DatenbankDataSet = New EltaTor.Tuning_DatenbankDataSet()
        Me.NG_GruppenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter()
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.NG_GruppenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.NG_GruppeZuweisen = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GruppeZuweisen()
        Me.btnTeamspeichern = New System.Windows.Forms.Button()
        Me.NG_GruppeZuweisenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgvGruppen = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvcbGruppe1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.dgvcbGruppe2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.NG_BenutzerverwaltungTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_BenutzerverwaltungTableAdapter()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_GruppenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_GruppeZuweisenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvGruppen, System.ComponentModel.ISupportInitialize).BeginInit()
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
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'cbGruppe
        '
        resources.ApplyResources(Me.cbGruppe, "cbGruppe")
        Me.cbGruppe.FormattingEnabled = True
        Me.cbGruppe.Name = "cbGruppe"
        Me.cbGruppe.Sorted = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'btnzurueck
        '
        resources.ApplyResources(Me.btnzurueck, "btnzurueck")
        Me.btnzurueck.Name = "btnzurueck"
        Me.btnzurueck.UseVisualStyleBackColor = True
        '
        'btnloeschen
        '
        resources.ApplyResources(Me.btnloeschen, "btnloeschen")
        Me.btnloeschen.Name = "btnloeschen"
        Me.btnloeschen.UseVisualStyleBackColor = True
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
        'NG_GruppenTableAdapter
        '
        Me.NG_GruppenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.NG_AuswertungsEinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_BenutzerverwaltungTableAdapter = Nothing
        Me.TableAdapterManager.NG_EinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_GruppenTableAdapter = Me.NG_GruppenTableAdapter
        Me.TableAdapterManager.NG_GruppeZuweisen = Nothing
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
        'NG_GruppenBindingSource
        '
        Me.NG_GruppenBindingSource.DataMember = "NG_Gruppen"
        Me.NG_GruppenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_EinstellungenTableAdapter
        '
        Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'NG_GruppeZuweisen
        '
        Me.NG_GruppeZuweisen.ClearBeforeFill = True
        '
        'btnTeamspeichern
        '
        resources.ApplyResources(Me.btnTeamspeichern, "btnTeamspeichern")
        Me.btnTeamspeichern.Name = "btnTeamspeichern"
        Me.btnTeamspeichern.UseVisualStyleBackColor = True
        '
        'NG_GruppeZuweisenBindingSource
        '
        Me.NG_GruppeZuweisenBindingSource.DataMember = "NG_GruppeZuweisen"
        Me.NG_GruppeZuweisenBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'dgvGruppen
        '
        resources.ApplyResources(Me.dgvGruppen, "dgvGruppen")
        Me.dgvGruppen.AllowUserToAddRows = False
        Me.dgvGruppen.AllowUserToDeleteRows = False
        Me.dgvGruppen.AllowUserToResizeColumns = False
        Me.dgvGruppen.AllowUserToResizeRows = False
        Me.dgvGruppen.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvGruppen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvGruppen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvGruppen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.dgvcbGruppe1, Me.dgvcbGruppe2})
        Me.dgvGruppen.DataSource = Me.NG_GruppeZuweisenBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvGruppen.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvGruppen.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvGruppen.Name = "dgvGruppen"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvGruppen.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvGruppen.RowHeadersVisible = False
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
        '
        'dgvcbGruppe1
        '
        Me.dgvcbGruppe1.DataPropertyName = "Gruppe1"
        resources.ApplyResources(Me.dgvcbGruppe1, "dgvcbGruppe1")
        Me.dgvcbGruppe1.Name = "dgvcbGruppe1"
        '
        'dgvcbGruppe2
        '
        Me.dgvcbGruppe2.DataPropertyName = "Gruppe2"
        resources.ApplyResources(Me.dgvcbGruppe2, "dgvcbGruppe2")
        Me.dgvcbGruppe2.Name = "dgvcbGruppe2"
        '
        'NG_BenutzerverwaltungTableAdapter
        '
        Me.NG_BenutzerverwaltungTableAdapter.ClearBeforeFill = True
        '
        'Gruppen
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgvGruppen)
        Me.Controls.Add(Me.btnTeamspeichern)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.btnloeschen)
        Me.Controls.Add(Me.btnzurueck)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbGruppe)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Gruppen"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_GruppenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_GruppeZuweisenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvGruppen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnspeichern As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents cbGruppe As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnzurueck As Button
    Friend WithEvents Tuning_DatenbankDataSet As Tuning_DatenbankDataSet
    Friend WithEvents NG_GruppenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter
    Friend WithEvents TableAdapterManager As Tuning_DatenbankDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TeamNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents btnloeschen As Button
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents NG_GruppenBindingSource As BindingSource
    Friend WithEvents NG_EinstellungenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents NG_GruppeZuweisen As Tuning_DatenbankDataSetTableAdapters.NG_GruppeZuweisen
    Friend WithEvents btnTeamspeichern As Button
    Friend WithEvents NG_GruppeZuweisenBindingSource As BindingSource
    Friend WithEvents dgvGruppen As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents dgvcbGruppe1 As DataGridViewComboBoxColumn
    Friend WithEvents dgvcbGruppe2 As DataGridViewComboBoxColumn
    Friend WithEvents NG_BenutzerverwaltungTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_BenutzerverwaltungTableAdapter
End Class
