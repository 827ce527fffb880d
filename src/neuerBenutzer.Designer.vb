<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class neuerBenutzer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(neuerBenutzer))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.btnabbrechen = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbBenutzer = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbPasswort = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbPasswortcheck = New System.Windows.Forms.TextBox()
        Me.rbadmin = New System.Windows.Forms.RadioButton()
        Me.rbAuswertungen = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbBereich = New System.Windows.Forms.ComboBox()
        Me.chbSchichtbearb = New System.Windows.Forms.CheckBox()
        Me.NG_BenutzerverwaltungTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_BenutzerverwaltungTableAdapter()
        Me.NG_EinstellungenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter()
        Me.NG_GruppenTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter()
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
        'btnabbrechen
        '
        resources.ApplyResources(Me.btnabbrechen, "btnabbrechen")
        Me.btnabbrechen.Name = "btnabbrechen"
        Me.btnabbrechen.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'tbBenutzer
        '
        resources.ApplyResources(Me.tbBenutzer, "tbBenutzer")
        Me.tbBenutzer.Name = "tbBenutzer"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'tbPasswort
        '
        resources.ApplyResources(Me.tbPasswort, "tbPasswort")
        Me.tbPasswort.Name = "tbPasswort"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'tbPasswortcheck
        '
        resources.ApplyResources(Me.tbPasswortcheck, "tbPasswortcheck")
        Me.tbPasswortcheck.Name = "tbPasswortcheck"
        '
        'rbadmin
        '
        resources.ApplyResources(Me.rbadmin, "rbadmin")
        Me.rbadmin.Checked = True
        Me.rbadmin.TabStop = True
        Me.rbadmin.Name = "rbadmin"
        Me.rbadmin.UseVisualStyleBackColor = True
        '
        'rbAuswertungen
        '
        resources.ApplyResources(Me.rbAuswertungen, "rbAuswertungen")
        Me.rbAuswertungen.Name = "rbAuswertungen"
        Me.rbAuswertungen.UseVisualStyleBackColor = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'cbBereich
        '
        resources.ApplyResources(Me.cbBereich, "cbBereich")
        Me.cbBereich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBereich.FormattingEnabled = True
        Me.cbBereich.Name = "cbBereich"
        '
        'chbSchichtbearb
        '
        resources.ApplyResources(Me.chbSchichtbearb, "chbSchichtbearb")
        Me.chbSchichtbearb.Checked = True
        Me.chbSchichtbearb.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbSchichtbearb.Name = "chbSchichtbearb"
        Me.chbSchichtbearb.UseVisualStyleBackColor = True
        '
        'NG_BenutzerverwaltungTableAdapter
        '
        Me.NG_BenutzerverwaltungTableAdapter.ClearBeforeFill = True
        '
        'NG_EinstellungenTableAdapter
        '
        Me.NG_EinstellungenTableAdapter.ClearBeforeFill = True
        '
        'NG_GruppenTableAdapter
        '
        Me.NG_GruppenTableAdapter.ClearBeforeFill = True
        '
        'neuerBenutzer
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chbSchichtbearb)
        Me.Controls.Add(Me.cbBereich)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.rbAuswertungen)
        Me.Controls.Add(Me.rbadmin)
        Me.Controls.Add(Me.tbPasswortcheck)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tbPasswort)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tbBenutzer)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnabbrechen)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "neuerBenutzer"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbBrasanex As System.Windows.Forms.PictureBox
    Friend WithEvents btnspeichern As System.Windows.Forms.Button
    Friend WithEvents btnabbrechen As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbBenutzer As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbPasswort As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbPasswortcheck As System.Windows.Forms.TextBox
    Friend WithEvents rbadmin As System.Windows.Forms.RadioButton
    Friend WithEvents rbAuswertungen As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbBereich As System.Windows.Forms.ComboBox
    Friend WithEvents chbSchichtbearb As System.Windows.Forms.CheckBox
    Friend WithEvents NG_BenutzerverwaltungTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_BenutzerverwaltungTableAdapter
    Friend WithEvents NG_EinstellungenTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenTableAdapter
    Friend WithEvents NG_GruppenTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter
End Class
