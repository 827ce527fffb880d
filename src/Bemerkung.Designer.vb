<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Bemerkung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Bemerkung))
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.lblZeit = New System.Windows.Forms.Label()
        Me.lblSchicht = New System.Windows.Forms.Label()
        Me.lblTagwechsel = New System.Windows.Forms.Label()
        Me.chbSchichtwechsel = New System.Windows.Forms.CheckBox()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.btnabbrechen = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTeamID = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.cbTeamlesen = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpvon = New System.Windows.Forms.DateTimePicker()
        Me.dtpbis = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbTextsuche = New System.Windows.Forms.TextBox()
        Me.btnTextSuche = New System.Windows.Forms.Button()
        Me.NG_TagebuchTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_TagebuchTableAdapter()
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.chbPush = New System.Windows.Forms.CheckBox()
        Me.cbTeamschreiben = New System.Windows.Forms.ComboBox()
        Me.rbTextlesen = New System.Windows.Forms.RichTextBox()
        Me.rtbSchreiben = New System.Windows.Forms.RichTextBox()
        Me.cbgesendeteanzeigen = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatum.Location = New System.Drawing.Point(246, 72)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(64, 24)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "Datum"
        '
        'lblZeit
        '
        Me.lblZeit.AutoSize = True
        Me.lblZeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZeit.Location = New System.Drawing.Point(393, 72)
        Me.lblZeit.Name = "lblZeit"
        Me.lblZeit.Size = New System.Drawing.Size(41, 24)
        Me.lblZeit.TabIndex = 3
        Me.lblZeit.Text = "Zeit"
        '
        'lblSchicht
        '
        Me.lblSchicht.AutoSize = True
        Me.lblSchicht.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchicht.Location = New System.Drawing.Point(633, 72)
        Me.lblSchicht.Name = "lblSchicht"
        Me.lblSchicht.Size = New System.Drawing.Size(20, 24)
        Me.lblSchicht.TabIndex = 4
        Me.lblSchicht.Text = "0"
        '
        'lblTagwechsel
        '
        Me.lblTagwechsel.AutoSize = True
        Me.lblTagwechsel.Location = New System.Drawing.Point(756, 35)
        Me.lblTagwechsel.Name = "lblTagwechsel"
        Me.lblTagwechsel.Size = New System.Drawing.Size(65, 13)
        Me.lblTagwechsel.TabIndex = 5
        Me.lblTagwechsel.Text = "Tagwechsel"
        Me.lblTagwechsel.Visible = False
        '
        'chbSchichtwechsel
        '
        Me.chbSchichtwechsel.AutoSize = True
        Me.chbSchichtwechsel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbSchichtwechsel.Location = New System.Drawing.Point(250, 103)
        Me.chbSchichtwechsel.Name = "chbSchichtwechsel"
        Me.chbSchichtwechsel.Size = New System.Drawing.Size(236, 24)
        Me.chbSchichtwechsel.TabIndex = 6
        Me.chbSchichtwechsel.Text = "Nachricht für nächste Schicht"
        Me.chbSchichtwechsel.UseVisualStyleBackColor = True
        '
        'btnspeichern
        '
        Me.btnspeichern.BackColor = System.Drawing.SystemColors.Control
        Me.btnspeichern.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnspeichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.btnspeichern.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnspeichern.Location = New System.Drawing.Point(12, 12)
        Me.btnspeichern.Name = "btnspeichern"
        Me.btnspeichern.Size = New System.Drawing.Size(186, 54)
        Me.btnspeichern.TabIndex = 26
        Me.btnspeichern.Text = "Nachricht speichern"
        Me.btnspeichern.UseVisualStyleBackColor = False
        '
        'btnabbrechen
        '
        Me.btnabbrechen.BackColor = System.Drawing.SystemColors.Control
        Me.btnabbrechen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnabbrechen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.btnabbrechen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnabbrechen.Location = New System.Drawing.Point(12, 192)
        Me.btnabbrechen.Name = "btnabbrechen"
        Me.btnabbrechen.Size = New System.Drawing.Size(186, 54)
        Me.btnabbrechen.TabIndex = 27
        Me.btnabbrechen.Text = "schließen"
        Me.btnabbrechen.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(559, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 24)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Schicht:"
        '
        'lblTeamID
        '
        Me.lblTeamID.AutoSize = True
        Me.lblTeamID.Location = New System.Drawing.Point(756, 12)
        Me.lblTeamID.Name = "lblTeamID"
        Me.lblTeamID.Size = New System.Drawing.Size(45, 13)
        Me.lblTeamID.TabIndex = 29
        Me.lblTeamID.Text = "TeamID"
        Me.lblTeamID.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(212, 589)
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'pbBrasanex
        '
        Me.pbBrasanex.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Image = CType(resources.GetObject("pbBrasanex.Image"), System.Drawing.Image)
        Me.pbBrasanex.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbBrasanex.Location = New System.Drawing.Point(-1, 555)
        Me.pbBrasanex.Margin = New System.Windows.Forms.Padding(0)
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.Size = New System.Drawing.Size(211, 34)
        Me.pbBrasanex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbBrasanex.TabIndex = 79
        Me.pbBrasanex.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(246, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(171, 24)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "Nachricht erfassen:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(964, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(211, 24)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "Nachricht lesen/ändern:"
        '
        'btnupdate
        '
        Me.btnupdate.BackColor = System.Drawing.SystemColors.Control
        Me.btnupdate.Enabled = False
        Me.btnupdate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnupdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.btnupdate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnupdate.Location = New System.Drawing.Point(12, 72)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(186, 54)
        Me.btnupdate.TabIndex = 82
        Me.btnupdate.Text = "Text ändern"
        Me.btnupdate.UseVisualStyleBackColor = False
        '
        'cbTeamlesen
        '
        Me.cbTeamlesen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTeamlesen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.cbTeamlesen.FormattingEnabled = True
        Me.cbTeamlesen.Location = New System.Drawing.Point(1329, 30)
        Me.cbTeamlesen.Name = "cbTeamlesen"
        Me.cbTeamlesen.Size = New System.Drawing.Size(258, 28)
        Me.cbTeamlesen.TabIndex = 84
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(1235, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 20)
        Me.Label7.TabIndex = 83
        Me.Label7.Text = "Arbeitsplatz:"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.dtpvon)
        Me.Panel4.Controls.Add(Me.dtpbis)
        Me.Panel4.Location = New System.Drawing.Point(968, 30)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(263, 112)
        Me.Panel4.TabIndex = 85
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 20)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Zeitraum:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(3, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 20)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "von:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(3, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 20)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "bis:"
        '
        'dtpvon
        '
        Me.dtpvon.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.dtpvon.CustomFormat = "ddd. d.MMMM  yyyy"
        Me.dtpvon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.dtpvon.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpvon.Location = New System.Drawing.Point(45, 31)
        Me.dtpvon.Name = "dtpvon"
        Me.dtpvon.Size = New System.Drawing.Size(200, 24)
        Me.dtpvon.TabIndex = 31
        Me.dtpvon.Value = New Date(2022, 9, 8, 12, 4, 0, 0)
        '
        'dtpbis
        '
        Me.dtpbis.CustomFormat = "ddd. d.MMMM  yyyy"
        Me.dtpbis.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.dtpbis.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpbis.Location = New System.Drawing.Point(45, 61)
        Me.dtpbis.Name = "dtpbis"
        Me.dtpbis.Size = New System.Drawing.Size(200, 24)
        Me.dtpbis.TabIndex = 32
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(1235, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 20)
        Me.Label8.TabIndex = 86
        Me.Label8.Text = "Textsuche:"
        '
        'tbTextsuche
        '
        Me.tbTextsuche.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.tbTextsuche.Location = New System.Drawing.Point(1330, 74)
        Me.tbTextsuche.Name = "tbTextsuche"
        Me.tbTextsuche.Size = New System.Drawing.Size(257, 26)
        Me.tbTextsuche.TabIndex = 87
        '
        'btnTextSuche
        '
        Me.btnTextSuche.BackColor = System.Drawing.SystemColors.Control
        Me.btnTextSuche.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnTextSuche.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.btnTextSuche.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnTextSuche.Location = New System.Drawing.Point(12, 132)
        Me.btnTextSuche.Name = "btnTextSuche"
        Me.btnTextSuche.Size = New System.Drawing.Size(186, 54)
        Me.btnTextSuche.TabIndex = 88
        Me.btnTextSuche.Text = "Eintrag suchen"
        Me.btnTextSuche.UseVisualStyleBackColor = False
        '
        'NG_TagebuchTableAdapter
        '
        Me.NG_TagebuchTableAdapter.ClearBeforeFill = True
        '
        'NG_EinstellungenTableAdapter
        '
        Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'chbPush
        '
        Me.chbPush.AutoSize = True
        Me.chbPush.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbPush.Location = New System.Drawing.Point(250, 132)
        Me.chbPush.Name = "chbPush"
        Me.chbPush.Size = New System.Drawing.Size(192, 24)
        Me.chbPush.TabIndex = 89
        Me.chbPush.Text = "Push Nachricht senden"
        Me.chbPush.UseVisualStyleBackColor = True
        '
        'cbTeamschreiben
        '
        Me.cbTeamschreiben.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTeamschreiben.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.cbTeamschreiben.FormattingEnabled = True
        Me.cbTeamschreiben.Location = New System.Drawing.Point(250, 25)
        Me.cbTeamschreiben.Name = "cbTeamschreiben"
        Me.cbTeamschreiben.Size = New System.Drawing.Size(275, 28)
        Me.cbTeamschreiben.TabIndex = 90
        '
        'rbTextlesen
        '
        Me.rbTextlesen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rbTextlesen.BackColor = System.Drawing.SystemColors.Window
        Me.rbTextlesen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTextlesen.Location = New System.Drawing.Point(968, 187)
        Me.rbTextlesen.Name = "rbTextlesen"
        Me.rbTextlesen.ReadOnly = True
        Me.rbTextlesen.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rbTextlesen.Size = New System.Drawing.Size(700, 367)
        Me.rbTextlesen.TabIndex = 91
        Me.rbTextlesen.Text = ""
        '
        'rtbSchreiben
        '
        Me.rtbSchreiben.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rtbSchreiben.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbSchreiben.Location = New System.Drawing.Point(250, 187)
        Me.rtbSchreiben.Name = "rtbSchreiben"
        Me.rtbSchreiben.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbSchreiben.Size = New System.Drawing.Size(700, 367)
        Me.rtbSchreiben.TabIndex = 92
        Me.rtbSchreiben.Text = ""
        '
        'cbgesendeteanzeigen
        '
        Me.cbgesendeteanzeigen.AutoSize = True
        Me.cbgesendeteanzeigen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.cbgesendeteanzeigen.Location = New System.Drawing.Point(1239, 118)
        Me.cbgesendeteanzeigen.Name = "cbgesendeteanzeigen"
        Me.cbgesendeteanzeigen.Size = New System.Drawing.Size(249, 24)
        Me.cbgesendeteanzeigen.TabIndex = 93
        Me.cbgesendeteanzeigen.Text = "gesendete Nachrichten suchen"
        Me.cbgesendeteanzeigen.UseVisualStyleBackColor = True
        '
        'Bemerkung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1713, 589)
        Me.Controls.Add(Me.cbgesendeteanzeigen)
        Me.Controls.Add(Me.rtbSchreiben)
        Me.Controls.Add(Me.rbTextlesen)
        Me.Controls.Add(Me.cbTeamschreiben)
        Me.Controls.Add(Me.chbPush)
        Me.Controls.Add(Me.btnTextSuche)
        Me.Controls.Add(Me.tbTextsuche)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cbTeamlesen)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTeamID)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnabbrechen)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.chbSchichtwechsel)
        Me.Controls.Add(Me.lblTagwechsel)
        Me.Controls.Add(Me.lblSchicht)
        Me.Controls.Add(Me.lblZeit)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Bemerkung"
        Me.Text = "Bemerkung_erfassen_suchen"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblDatum As Label
    Friend WithEvents lblZeit As Label
    Friend WithEvents lblSchicht As Label
    Friend WithEvents lblTagwechsel As Label
    Friend WithEvents chbSchichtwechsel As CheckBox
    Friend WithEvents btnspeichern As Button
    Friend WithEvents btnabbrechen As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents NG_TagebuchTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_TagebuchTableAdapter
    Friend WithEvents lblTeamID As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnupdate As Button
    Friend WithEvents cbTeamlesen As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents dtpvon As DateTimePicker
    Friend WithEvents dtpbis As DateTimePicker
    Friend WithEvents Label8 As Label
    Friend WithEvents tbTextsuche As TextBox
    Friend WithEvents btnTextSuche As Button
    Friend WithEvents NG_EinstellungenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents chbPush As CheckBox
    Friend WithEvents cbTeamschreiben As ComboBox
    Friend WithEvents rbTextlesen As RichTextBox
    Friend WithEvents rtbSchreiben As RichTextBox
    Friend WithEvents cbgesendeteanzeigen As CheckBox
End Class
