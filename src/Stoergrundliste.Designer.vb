<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stoergrundliste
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stoergrundliste))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.btnzurueck = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cbStoertyp = New System.Windows.Forms.ComboBox()
        Me.tbStoergrund = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnloeschen = New System.Windows.Forms.Button()
        Me.cbTeam = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbmaxgeplant = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnbearbeiten = New System.Windows.Forms.Button()
        Me.btndown = New System.Windows.Forms.Button()
        Me.btnup = New System.Windows.Forms.Button()
        Me.dgvStoergrundliste = New System.Windows.Forms.DataGridView()
        Me.NGStoergrundlisteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tuning_DatenbankDataSet = New EltaTor.Tuning_DatenbankDataSet()
        Me.NG_StoergrundlisteTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergrundlisteTableAdapter()
        Me.NG_EinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.Stoertyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stoergrund = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.maxgeplant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Team = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Reihenfolge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NummerArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStoergrundliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NGStoergrundlisteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnspeichern
        '
        resources.ApplyResources(Me.btnspeichern, "btnspeichern")
        Me.btnspeichern.Name = "btnspeichern"
        Me.btnspeichern.UseVisualStyleBackColor = True
        '
        'btnzurueck
        '
        resources.ApplyResources(Me.btnzurueck, "btnzurueck")
        Me.btnzurueck.Name = "btnzurueck"
        Me.btnzurueck.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'cbStoertyp
        '
        resources.ApplyResources(Me.cbStoertyp, "cbStoertyp")
        Me.cbStoertyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbStoertyp.FormattingEnabled = True
        Me.cbStoertyp.Items.AddRange(New Object() {resources.GetString("cbStoertyp.Items"), resources.GetString("cbStoertyp.Items1"), resources.GetString("cbStoertyp.Items2")})
        Me.cbStoertyp.Name = "cbStoertyp"
        '
        'tbStoergrund
        '
        resources.ApplyResources(Me.tbStoergrund, "tbStoergrund")
        Me.tbStoergrund.Name = "tbStoergrund"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'btnloeschen
        '
        resources.ApplyResources(Me.btnloeschen, "btnloeschen")
        Me.btnloeschen.Name = "btnloeschen"
        Me.btnloeschen.UseVisualStyleBackColor = True
        '
        'cbTeam
        '
        resources.ApplyResources(Me.cbTeam, "cbTeam")
        Me.cbTeam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTeam.FormattingEnabled = True
        Me.cbTeam.Name = "cbTeam"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'pbBrasanex
        '
        resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.TabStop = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'tbmaxgeplant
        '
        resources.ApplyResources(Me.tbmaxgeplant, "tbmaxgeplant")
        Me.tbmaxgeplant.Name = "tbmaxgeplant"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'btnbearbeiten
        '
        resources.ApplyResources(Me.btnbearbeiten, "btnbearbeiten")
        Me.btnbearbeiten.Name = "btnbearbeiten"
        Me.btnbearbeiten.UseVisualStyleBackColor = True
        '
        'btndown
        '
        resources.ApplyResources(Me.btndown, "btndown")
        Me.btndown.BackgroundImage = My.Resources.Resources.Pfeildown
        Me.btndown.Name = "btndown"
        Me.btndown.UseVisualStyleBackColor = True
        '
        'btnup
        '
        resources.ApplyResources(Me.btnup, "btnup")
        Me.btnup.Name = "btnup"
        Me.btnup.UseVisualStyleBackColor = True
        '
        'dgvStoergrundliste
        '
        resources.ApplyResources(Me.dgvStoergrundliste, "dgvStoergrundliste")
        Me.dgvStoergrundliste.AllowUserToAddRows = False
        Me.dgvStoergrundliste.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvStoergrundliste.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvStoergrundliste.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStoergrundliste.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Stoertyp, Me.Stoergrund, Me.maxgeplant, Me.Team, Me.Reihenfolge, Me.NummerArt})
        Me.dgvStoergrundliste.Name = "dgvStoergrundliste"
        Me.dgvStoergrundliste.ReadOnly = True
        '
        'NGStoergrundlisteBindingSource
        '
        Me.NGStoergrundlisteBindingSource.DataMember = "NG_Stoergrundliste"
        Me.NGStoergrundlisteBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'Tuning_DatenbankDataSet
        '
        Me.Tuning_DatenbankDataSet.DataSetName = "Tuning_DatenbankDataSet"
        Me.Tuning_DatenbankDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'NG_EinstellungenTableAdapter
        '
        Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.NG_AuswertungsEinstellungenMATableAdapter = Nothing
        Me.TableAdapterManager.NG_AuswertungsEinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_BenutzerverwaltungTableAdapter = Nothing
        Me.TableAdapterManager.NG_Einstellungen_TaktSchnittTableAdapter = Nothing
        Me.TableAdapterManager.NG_EinstellungenMATableAdapter = Nothing
        Me.TableAdapterManager.NG_EinstellungenTableAdapter = Me.NG_EinstellungenTableAdapter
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
        'Stoertyp
        '
        Me.Stoertyp.DataPropertyName = "Stoertyp"
        resources.ApplyResources(Me.Stoertyp, "Stoertyp")
        Me.Stoertyp.Name = "Stoertyp"
        Me.Stoertyp.ReadOnly = True
        '
        'Stoergrund
        '
        Me.Stoergrund.DataPropertyName = "Stoergrund"
        resources.ApplyResources(Me.Stoergrund, "Stoergrund")
        Me.Stoergrund.Name = "Stoergrund"
        Me.Stoergrund.ReadOnly = True
        '
        'maxgeplant
        '
        resources.ApplyResources(Me.maxgeplant, "maxgeplant")
        Me.maxgeplant.Name = "maxgeplant"
        Me.maxgeplant.ReadOnly = True
        '
        'Team
        '
        Me.Team.DataPropertyName = "Team"
        resources.ApplyResources(Me.Team, "Team")
        Me.Team.Name = "Team"
        Me.Team.ReadOnly = True
        '
        'Reihenfolge
        '
        resources.ApplyResources(Me.Reihenfolge, "Reihenfolge")
        Me.Reihenfolge.Name = "Reihenfolge"
        Me.Reihenfolge.ReadOnly = True
        '
        'NummerArt
        '
        resources.ApplyResources(Me.NummerArt, "NummerArt")
        Me.NummerArt.Name = "NummerArt"
        Me.NummerArt.ReadOnly = True
        '
        'Stoergrundliste
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgvStoergrundliste)
        Me.Controls.Add(Me.btndown)
        Me.Controls.Add(Me.btnup)
        Me.Controls.Add(Me.btnbearbeiten)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbmaxgeplant)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbTeam)
        Me.Controls.Add(Me.btnloeschen)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tbStoergrund)
        Me.Controls.Add(Me.cbStoertyp)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.btnzurueck)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Stoergrundliste"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStoergrundliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NGStoergrundlisteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnspeichern As System.Windows.Forms.Button
    Friend WithEvents btnzurueck As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Tuning_DatenbankDataSet As EltaTor.Tuning_DatenbankDataSet
    Friend WithEvents NGStoergrundlisteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NG_StoergrundlisteTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergrundlisteTableAdapter
    Friend WithEvents cbStoertyp As System.Windows.Forms.ComboBox
    Friend WithEvents tbStoergrund As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnloeschen As System.Windows.Forms.Button
    Friend WithEvents StoergundDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cbTeam As System.Windows.Forms.ComboBox
    Friend WithEvents NG_EinstellungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NG_EinstellungenTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents TableAdapterManager As EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pbBrasanex As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbmaxgeplant As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnbearbeiten As System.Windows.Forms.Button
    Friend WithEvents btndown As System.Windows.Forms.Button
    Friend WithEvents btnup As System.Windows.Forms.Button
    Friend WithEvents dgvStoergrundliste As System.Windows.Forms.DataGridView
    Friend WithEvents Stoertyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stoergrund As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maxgeplant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Team As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Reihenfolge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NummerArt As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
