<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Einstellungen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Einstellungen))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.btnneuesTeam = New System.Windows.Forms.Button()
        Me.btnBenutzer = New System.Windows.Forms.Button()
        Me.btnGruppen = New System.Windows.Forms.Button()
        Me.btnSchichtmodelle = New System.Windows.Forms.Button()
        Me.btnStoergrundliste = New System.Windows.Forms.Button()
        Me.btnWerkstueckverwaltung = New System.Windows.Forms.Button()
        Me.btnMAStamm = New System.Windows.Forms.Button()
        Me.btnzurueck = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbTeam = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbTeamName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbPCName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbTaktzeit = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbStueck = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbNutzungsgrad = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbLFZeit = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbIPAdresse = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbKeyCode = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbReihenfolge = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tbMASoll = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tbTaktSchnitt = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cbGruppe1 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cbGruppe2 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbSchichtmodell = New System.Windows.Forms.ComboBox()
        Me.chbMaschine = New System.Windows.Forms.CheckBox()
        Me.chbSignaleingang = New System.Windows.Forms.CheckBox()
        Me.chbTaktSignal = New System.Windows.Forms.CheckBox()
        Me.chbeinfacheSGEingabe = New System.Windows.Forms.CheckBox()
        Me.lbKeyCode = New System.Windows.Forms.ListBox()
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.NG_GruppenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter()
        Me.NG_SchichtmodelleabfrageTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_SchichtmodelleabfrageTableAdapter()
        Me.NG_EinstellungenMATableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenMATableAdapter()
        Me.NG_Einstellungen_TaktSchnittTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Einstellungen_TaktSchnittTableAdapter()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'pbBrasanex
        '
        resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.TabStop = False
        '
        'btnspeichern
        '
        resources.ApplyResources(Me.btnspeichern, "btnspeichern")
        Me.btnspeichern.Name = "btnspeichern"
        Me.btnspeichern.UseVisualStyleBackColor = True
        '
        'btnneuesTeam
        '
        resources.ApplyResources(Me.btnneuesTeam, "btnneuesTeam")
        Me.btnneuesTeam.Name = "btnneuesTeam"
        Me.btnneuesTeam.UseVisualStyleBackColor = True
        '
        'btnBenutzer
        '
        resources.ApplyResources(Me.btnBenutzer, "btnBenutzer")
        Me.btnBenutzer.Name = "btnBenutzer"
        Me.btnBenutzer.UseVisualStyleBackColor = True
        '
        'btnGruppen
        '
        resources.ApplyResources(Me.btnGruppen, "btnGruppen")
        Me.btnGruppen.Name = "btnGruppen"
        Me.btnGruppen.UseVisualStyleBackColor = True
        '
        'btnSchichtmodelle
        '
        resources.ApplyResources(Me.btnSchichtmodelle, "btnSchichtmodelle")
        Me.btnSchichtmodelle.Name = "btnSchichtmodelle"
        Me.btnSchichtmodelle.UseVisualStyleBackColor = True
        '
        'btnStoergrundliste
        '
        resources.ApplyResources(Me.btnStoergrundliste, "btnStoergrundliste")
        Me.btnStoergrundliste.Name = "btnStoergrundliste"
        Me.btnStoergrundliste.UseVisualStyleBackColor = True
        '
        'btnWerkstueckverwaltung
        '
        resources.ApplyResources(Me.btnWerkstueckverwaltung, "btnWerkstueckverwaltung")
        Me.btnWerkstueckverwaltung.Name = "btnWerkstueckverwaltung"
        Me.btnWerkstueckverwaltung.UseVisualStyleBackColor = True
        '
        'btnMAStamm
        '
        resources.ApplyResources(Me.btnMAStamm, "btnMAStamm")
        Me.btnMAStamm.Name = "btnMAStamm"
        Me.btnMAStamm.UseVisualStyleBackColor = True
        '
        'btnzurueck
        '
        resources.ApplyResources(Me.btnzurueck, "btnzurueck")
        Me.btnzurueck.Name = "btnzurueck"
        Me.btnzurueck.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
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
        'tbTeamName
        '
        resources.ApplyResources(Me.tbTeamName, "tbTeamName")
        Me.tbTeamName.Name = "tbTeamName"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'tbPCName
        '
        resources.ApplyResources(Me.tbPCName, "tbPCName")
        Me.tbPCName.Name = "tbPCName"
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
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'tbNutzungsgrad
        '
        resources.ApplyResources(Me.tbNutzungsgrad, "tbNutzungsgrad")
        Me.tbNutzungsgrad.Name = "tbNutzungsgrad"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'tbLFZeit
        '
        resources.ApplyResources(Me.tbLFZeit, "tbLFZeit")
        Me.tbLFZeit.Name = "tbLFZeit"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'tbIPAdresse
        '
        resources.ApplyResources(Me.tbIPAdresse, "tbIPAdresse")
        Me.tbIPAdresse.Name = "tbIPAdresse"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'tbKeyCode
        '
        resources.ApplyResources(Me.tbKeyCode, "tbKeyCode")
        Me.tbKeyCode.Name = "tbKeyCode"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'tbReihenfolge
        '
        resources.ApplyResources(Me.tbReihenfolge, "tbReihenfolge")
        Me.tbReihenfolge.Name = "tbReihenfolge"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'tbMASoll
        '
        resources.ApplyResources(Me.tbMASoll, "tbMASoll")
        Me.tbMASoll.Name = "tbMASoll"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'tbTaktSchnitt
        '
        resources.ApplyResources(Me.tbTaktSchnitt, "tbTaktSchnitt")
        Me.tbTaktSchnitt.Name = "tbTaktSchnitt"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'cbGruppe1
        '
        resources.ApplyResources(Me.cbGruppe1, "cbGruppe1")
        Me.cbGruppe1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGruppe1.FormattingEnabled = True
        Me.cbGruppe1.Name = "cbGruppe1"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'cbGruppe2
        '
        resources.ApplyResources(Me.cbGruppe2, "cbGruppe2")
        Me.cbGruppe2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGruppe2.FormattingEnabled = True
        Me.cbGruppe2.Name = "cbGruppe2"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'cbSchichtmodell
        '
        resources.ApplyResources(Me.cbSchichtmodell, "cbSchichtmodell")
        Me.cbSchichtmodell.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSchichtmodell.FormattingEnabled = True
        Me.cbSchichtmodell.Name = "cbSchichtmodell"
        '
        'chbMaschine
        '
        resources.ApplyResources(Me.chbMaschine, "chbMaschine")
        Me.chbMaschine.Name = "chbMaschine"
        Me.chbMaschine.UseVisualStyleBackColor = True
        '
        'chbSignaleingang
        '
        resources.ApplyResources(Me.chbSignaleingang, "chbSignaleingang")
        Me.chbSignaleingang.Name = "chbSignaleingang"
        Me.chbSignaleingang.UseVisualStyleBackColor = True
        '
        'chbTaktSignal
        '
        resources.ApplyResources(Me.chbTaktSignal, "chbTaktSignal")
        Me.chbTaktSignal.Name = "chbTaktSignal"
        Me.chbTaktSignal.UseVisualStyleBackColor = True
        '
        'chbeinfacheSGEingabe
        '
        resources.ApplyResources(Me.chbeinfacheSGEingabe, "chbeinfacheSGEingabe")
        Me.chbeinfacheSGEingabe.Name = "chbeinfacheSGEingabe"
        Me.chbeinfacheSGEingabe.UseVisualStyleBackColor = True
        '
        'lbKeyCode
        '
        resources.ApplyResources(Me.lbKeyCode, "lbKeyCode")
        Me.lbKeyCode.FormattingEnabled = True
        Me.lbKeyCode.Name = "lbKeyCode"
        '
        'NG_EinstellungenTableAdapter
        '
        Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'NG_GruppenTableAdapter
        '
        Me.NG_GruppenTableAdapter.ClearBeforeFill = True
        '
        'NG_SchichtmodelleabfrageTableAdapter
        '
        Me.NG_SchichtmodelleabfrageTableAdapter.ClearBeforeFill = True
        '
        'NG_EinstellungenMATableAdapter
        '
        Me.NG_EinstellungenMATableAdapter.ClearBeforeFill = True
        '
        'NG_Einstellungen_TaktSchnittTableAdapter
        '
        Me.NG_Einstellungen_TaktSchnittTableAdapter.ClearBeforeFill = True
        '
        'Einstellungen
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbKeyCode)
        Me.Controls.Add(Me.chbeinfacheSGEingabe)
        Me.Controls.Add(Me.chbTaktSignal)
        Me.Controls.Add(Me.chbSignaleingang)
        Me.Controls.Add(Me.chbMaschine)
        Me.Controls.Add(Me.cbSchichtmodell)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cbGruppe2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cbGruppe1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tbTaktSchnitt)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.tbMASoll)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.tbReihenfolge)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tbKeyCode)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tbIPAdresse)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tbLFZeit)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tbNutzungsgrad)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tbStueck)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tbTaktzeit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbPCName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tbTeamName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbTeam)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnzurueck)
        Me.Controls.Add(Me.btnMAStamm)
        Me.Controls.Add(Me.btnWerkstueckverwaltung)
        Me.Controls.Add(Me.btnStoergrundliste)
        Me.Controls.Add(Me.btnSchichtmodelle)
        Me.Controls.Add(Me.btnGruppen)
        Me.Controls.Add(Me.btnBenutzer)
        Me.Controls.Add(Me.btnneuesTeam)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Einstellungen"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbBrasanex As System.Windows.Forms.PictureBox
    Friend WithEvents btnspeichern As System.Windows.Forms.Button
    Friend WithEvents btnneuesTeam As System.Windows.Forms.Button
    Friend WithEvents btnBenutzer As System.Windows.Forms.Button
    Friend WithEvents btnGruppen As System.Windows.Forms.Button
    Friend WithEvents btnSchichtmodelle As System.Windows.Forms.Button
    Friend WithEvents btnStoergrundliste As System.Windows.Forms.Button
    Friend WithEvents btnWerkstueckverwaltung As System.Windows.Forms.Button
    Friend WithEvents btnMAStamm As System.Windows.Forms.Button
    Friend WithEvents btnzurueck As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbTeam As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbTeamName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbPCName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbTaktzeit As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbStueck As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbNutzungsgrad As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbLFZeit As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbIPAdresse As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbKeyCode As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbReihenfolge As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbMASoll As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbTaktSchnitt As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cbGruppe1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbGruppe2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cbSchichtmodell As System.Windows.Forms.ComboBox
    Friend WithEvents chbMaschine As System.Windows.Forms.CheckBox
    Friend WithEvents chbSignaleingang As System.Windows.Forms.CheckBox
    Friend WithEvents chbTaktSignal As System.Windows.Forms.CheckBox
    Friend WithEvents chbeinfacheSGEingabe As System.Windows.Forms.CheckBox
    Friend WithEvents lbKeyCode As System.Windows.Forms.ListBox
    Friend WithEvents NG_EinstellungenTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents NG_GruppenTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter
    Friend WithEvents NG_SchichtmodelleabfrageTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_SchichtmodelleabfrageTableAdapter
    Friend WithEvents NG_EinstellungenMATableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenMATableAdapter
    Friend WithEvents NG_Einstellungen_TaktSchnittTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_Einstellungen_TaktSchnittTableAdapter
End Class
