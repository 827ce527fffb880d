<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Schichtbearbeiten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Schichtbearbeiten))
        Me.btnzurueck = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.cbTeam = New System.Windows.Forms.ComboBox()
        Me.dtpDatum = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpTaktendeEnde = New System.Windows.Forms.DateTimePicker()
        Me.tbTaktStartEnde = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tbTaktEndeStart = New System.Windows.Forms.TextBox()
        Me.dtpTaktstartStart = New System.Windows.Forms.DateTimePicker()
        Me.Tuning_DatenbankDataSet = New EltaTor.Tuning_DatenbankDataSet()
        Me.NG_EinstellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.NG_HistorieTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_HistorieTableAdapter()
        Me.NG_HistorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_StoergrundlisteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_StoergrundlisteTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergrundlisteTableAdapter()
        Me.tbVorgangStart = New System.Windows.Forms.TextBox()
        Me.tbTextStart = New System.Windows.Forms.TextBox()
        Me.tbTextEnde = New System.Windows.Forms.TextBox()
        Me.tbVorgangEnde = New System.Windows.Forms.TextBox()
        Me.btnStoerungen = New System.Windows.Forms.Button()
        Me.NG_Historie_ALTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_Historie_ALTTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Historie_ALTTableAdapter()
        Me.DatumZeitTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.DatumZeitTableAdapter()
        Me.btnloeschen = New System.Windows.Forms.Button()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.lblStueckTExt = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tbSchlechtSt = New System.Windows.Forms.TextBox()
        Me.lblStueck = New System.Windows.Forms.Label()
        Me.NG_GruppenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter()
        Me.nudSchicht = New System.Windows.Forms.NumericUpDown()
        Me.MaxiDsTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.MAXIDsTableAdapter()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_HistorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_StoergrundlisteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_Historie_ALTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSchicht, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'btnspeichern
        '
        Me.btnspeichern.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnspeichern, "btnspeichern")
        Me.btnspeichern.Name = "btnspeichern"
        Me.btnspeichern.UseVisualStyleBackColor = True
        '
        'cbTeam
        '
        Me.cbTeam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cbTeam, "cbTeam")
        Me.cbTeam.FormattingEnabled = True
        Me.cbTeam.Name = "cbTeam"
        '
        'dtpDatum
        '
        resources.ApplyResources(Me.dtpDatum, "dtpDatum")
        Me.dtpDatum.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDatum.Name = "dtpDatum"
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
        'dtpTaktendeEnde
        '
        resources.ApplyResources(Me.dtpTaktendeEnde, "dtpTaktendeEnde")
        Me.dtpTaktendeEnde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTaktendeEnde.Name = "dtpTaktendeEnde"
        Me.dtpTaktendeEnde.ShowUpDown = True
        '
        'tbTaktStartEnde
        '
        resources.ApplyResources(Me.tbTaktStartEnde, "tbTaktStartEnde")
        Me.tbTaktStartEnde.Name = "tbTaktStartEnde"
        Me.tbTaktStartEnde.ReadOnly = True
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
        'tbTaktEndeStart
        '
        resources.ApplyResources(Me.tbTaktEndeStart, "tbTaktEndeStart")
        Me.tbTaktEndeStart.Name = "tbTaktEndeStart"
        Me.tbTaktEndeStart.ReadOnly = True
        '
        'dtpTaktstartStart
        '
        resources.ApplyResources(Me.dtpTaktstartStart, "dtpTaktstartStart")
        Me.dtpTaktstartStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTaktstartStart.Name = "dtpTaktstartStart"
        Me.dtpTaktstartStart.ShowUpDown = True
        '
        'Tuning_DatenbankDataSet
        '
        Me.Tuning_DatenbankDataSet.DataSetName = "Tuning_DatenbankDataSet"
        Me.Tuning_DatenbankDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.NG_TagebuchTableAdapter = Nothing
        Me.TableAdapterManager.NG_WerkstueckdatenTableAdapter = Nothing
        Me.TableAdapterManager.NG_WerkstueckdatenTaktSchnittTableAdapter = Nothing
        Me.TableAdapterManager.NG_ZeitübergabeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Waage_EinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.Werkstueck_GewichtTableAdapter = Nothing
        '
        'NG_HistorieTableAdapter
        '
        Me.NG_HistorieTableAdapter.ClearBeforeFill = True
        '
        'NG_HistorieBindingSource
        '
        Me.NG_HistorieBindingSource.DataMember = "NG_Historie"
        Me.NG_HistorieBindingSource.DataSource = Me.Tuning_DatenbankDataSet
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
        'tbVorgangStart
        '
        resources.ApplyResources(Me.tbVorgangStart, "tbVorgangStart")
        Me.tbVorgangStart.Name = "tbVorgangStart"
        Me.tbVorgangStart.ReadOnly = True
        '
        'tbTextStart
        '
        resources.ApplyResources(Me.tbTextStart, "tbTextStart")
        Me.tbTextStart.Name = "tbTextStart"
        Me.tbTextStart.ReadOnly = True
        '
        'tbTextEnde
        '
        resources.ApplyResources(Me.tbTextEnde, "tbTextEnde")
        Me.tbTextEnde.Name = "tbTextEnde"
        Me.tbTextEnde.ReadOnly = True
        '
        'tbVorgangEnde
        '
        resources.ApplyResources(Me.tbVorgangEnde, "tbVorgangEnde")
        Me.tbVorgangEnde.Name = "tbVorgangEnde"
        Me.tbVorgangEnde.ReadOnly = True
        '
        'btnStoerungen
        '
        Me.btnStoerungen.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnStoerungen, "btnStoerungen")
        Me.btnStoerungen.Name = "btnStoerungen"
        Me.btnStoerungen.UseVisualStyleBackColor = True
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
        'btnloeschen
        '
        Me.btnloeschen.BackColor = System.Drawing.SystemColors.Control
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
        'lblStueckTExt
        '
        resources.ApplyResources(Me.lblStueckTExt, "lblStueckTExt")
        Me.lblStueckTExt.Name = "lblStueckTExt"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'tbSchlechtSt
        '
        resources.ApplyResources(Me.tbSchlechtSt, "tbSchlechtSt")
        Me.tbSchlechtSt.Name = "tbSchlechtSt"
        '
        'lblStueck
        '
        resources.ApplyResources(Me.lblStueck, "lblStueck")
        Me.lblStueck.Name = "lblStueck"
        '
        'NG_GruppenTableAdapter
        '
        Me.NG_GruppenTableAdapter.ClearBeforeFill = True
        '
        'nudSchicht
        '
        resources.ApplyResources(Me.nudSchicht, "nudSchicht")
        Me.nudSchicht.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudSchicht.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudSchicht.Name = "nudSchicht"
        Me.nudSchicht.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'MaxiDsTableAdapter
        '
        Me.MaxiDsTableAdapter.ClearBeforeFill = True
        '
        'Schichtbearbeiten
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.nudSchicht)
        Me.Controls.Add(Me.lblStueck)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.tbSchlechtSt)
        Me.Controls.Add(Me.lblStueckTExt)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.btnloeschen)
        Me.Controls.Add(Me.btnStoerungen)
        Me.Controls.Add(Me.tbTextEnde)
        Me.Controls.Add(Me.tbVorgangEnde)
        Me.Controls.Add(Me.tbTextStart)
        Me.Controls.Add(Me.tbVorgangStart)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tbTaktEndeStart)
        Me.Controls.Add(Me.dtpTaktstartStart)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbTaktStartEnde)
        Me.Controls.Add(Me.dtpTaktendeEnde)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpDatum)
        Me.Controls.Add(Me.cbTeam)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.btnzurueck)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Schichtbearbeiten"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_EinstellungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_HistorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_StoergrundlisteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_Historie_ALTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSchicht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents btnzurueck As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnspeichern As System.Windows.Forms.Button
    Friend WithEvents cbTeam As System.Windows.Forms.ComboBox
    Friend WithEvents dtpDatum As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tuning_DatenbankDataSet As EltaTor.Tuning_DatenbankDataSet
    Friend WithEvents NG_EinstellungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NG_EinstellungenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents TableAdapterManager As Tuning_DatenbankDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NG_HistorieTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_HistorieTableAdapter
    Friend WithEvents NG_HistorieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtpTaktendeEnde As System.Windows.Forms.DateTimePicker
    Friend WithEvents tbTaktStartEnde As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbTaktEndeStart As System.Windows.Forms.TextBox
    Friend WithEvents dtpTaktstartStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents NG_StoergrundlisteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NG_StoergrundlisteTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_StoergrundlisteTableAdapter
    Friend WithEvents tbVorgangStart As System.Windows.Forms.TextBox
    Friend WithEvents tbTextStart As System.Windows.Forms.TextBox
    Friend WithEvents tbTextEnde As System.Windows.Forms.TextBox
    Friend WithEvents tbVorgangEnde As System.Windows.Forms.TextBox
    Friend WithEvents btnStoerungen As System.Windows.Forms.Button
    Friend WithEvents NG_Historie_ALTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NG_Historie_ALTTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_Historie_ALTTableAdapter
    Friend WithEvents DatumZeitTableAdapter As Tuning_DatenbankDataSetTableAdapters.DatumZeitTableAdapter
    Friend WithEvents btnloeschen As System.Windows.Forms.Button
    Friend WithEvents pbBrasanex As System.Windows.Forms.PictureBox
    Friend WithEvents lblStueckTExt As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents tbSchlechtSt As TextBox
    Friend WithEvents lblStueck As Label
    Friend WithEvents NG_GruppenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter
    Friend WithEvents nudSchicht As NumericUpDown
    Friend WithEvents MaxiDsTableAdapter As Tuning_DatenbankDataSetTableAdapters.MAXIDsTableAdapter
End Class
