<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Benutzerverwaltung
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Benutzerverwaltung))
        Me.btnPasswort = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbBenutzer = New System.Windows.Forms.ComboBox()
        Me.bntNeuerBenutzer = New System.Windows.Forms.Button()
        Me.btnzurueck = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnBenutzerloesch = New System.Windows.Forms.Button()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbBereich = New System.Windows.Forms.ComboBox()
        Me.rbadmin = New System.Windows.Forms.RadioButton()
        Me.rbAuswertungen = New System.Windows.Forms.RadioButton()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.NG_BenutzerverwaltungTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_BenutzerverwaltungTableAdapter()
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.chbSchichtbearb = New System.Windows.Forms.CheckBox()
        Me.NG_GruppenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPasswort
        '
        resources.ApplyResources(Me.btnPasswort, "btnPasswort")
        Me.btnPasswort.Name = "btnPasswort"
        Me.btnPasswort.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'cbBenutzer
        '
        resources.ApplyResources(Me.cbBenutzer, "cbBenutzer")
        Me.cbBenutzer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBenutzer.FormattingEnabled = True
        Me.cbBenutzer.Name = "cbBenutzer"
        '
        'bntNeuerBenutzer
        '
        resources.ApplyResources(Me.bntNeuerBenutzer, "bntNeuerBenutzer")
        Me.bntNeuerBenutzer.Name = "bntNeuerBenutzer"
        Me.bntNeuerBenutzer.UseVisualStyleBackColor = True
        '
        'btnzurueck
        '
        resources.ApplyResources(Me.btnzurueck, "btnzurueck")
        Me.btnzurueck.Name = "btnzurueck"
        Me.btnzurueck.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'btnBenutzerloesch
        '
        resources.ApplyResources(Me.btnBenutzerloesch, "btnBenutzerloesch")
        Me.btnBenutzerloesch.Name = "btnBenutzerloesch"
        Me.btnBenutzerloesch.UseVisualStyleBackColor = True
        '
        'pbBrasanex
        '
        resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.TabStop = False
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
        'cbBereich
        '
        resources.ApplyResources(Me.cbBereich, "cbBereich")
        Me.cbBereich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBereich.FormattingEnabled = True
        Me.cbBereich.Name = "cbBereich"
        '
        'rbadmin
        '
        resources.ApplyResources(Me.rbadmin, "rbadmin")
        Me.rbadmin.Checked = True
        Me.rbadmin.Name = "rbadmin"
        Me.rbadmin.TabStop = True
        Me.rbadmin.UseVisualStyleBackColor = True
        '
        'rbAuswertungen
        '
        resources.ApplyResources(Me.rbAuswertungen, "rbAuswertungen")
        Me.rbAuswertungen.Name = "rbAuswertungen"
        Me.rbAuswertungen.UseVisualStyleBackColor = True
        '
        'btnspeichern
        '
        resources.ApplyResources(Me.btnspeichern, "btnspeichern")
        Me.btnspeichern.Name = "btnspeichern"
        Me.btnspeichern.UseVisualStyleBackColor = True
        '
        'NG_BenutzerverwaltungTableAdapter
        '
        Me.NG_BenutzerverwaltungTableAdapter.ClearBeforeFill = True
        '
        'NG_EinstellungenTableAdapter
        '
        Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'chbSchichtbearb
        '
        resources.ApplyResources(Me.chbSchichtbearb, "chbSchichtbearb")
        Me.chbSchichtbearb.Checked = True
        Me.chbSchichtbearb.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbSchichtbearb.Name = "chbSchichtbearb"
        Me.chbSchichtbearb.UseVisualStyleBackColor = True
        '
        'NG_GruppenTableAdapter
        '
        Me.NG_GruppenTableAdapter.ClearBeforeFill = True
        '
        'Benutzerverwaltung
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chbSchichtbearb)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.rbAuswertungen)
        Me.Controls.Add(Me.rbadmin)
        Me.Controls.Add(Me.cbBereich)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.btnBenutzerloesch)
        Me.Controls.Add(Me.btnPasswort)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbBenutzer)
        Me.Controls.Add(Me.bntNeuerBenutzer)
        Me.Controls.Add(Me.btnzurueck)
        Me.Controls.Add(Me.PictureBox2)
        Me.Name = "Benutzerverwaltung"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPasswort As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents cbBenutzer As ComboBox
    Friend WithEvents bntNeuerBenutzer As Button
    Friend WithEvents btnzurueck As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents btnBenutzerloesch As Button
    Friend WithEvents NG_BenutzerverwaltungTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_BenutzerverwaltungTableAdapter
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents cbBereich As ComboBox
    Friend WithEvents NG_EinstellungenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents rbadmin As RadioButton
    Friend WithEvents rbAuswertungen As RadioButton
    Friend WithEvents btnspeichern As Button
    Friend WithEvents chbSchichtbearb As CheckBox
    Friend WithEvents NG_GruppenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter
End Class
