<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stoergrund_bearbeiten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stoergrund_bearbeiten))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.btnabbrechen = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTeam = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblStoeralt = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbStoertyp = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbStoerneu = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbmaxgeplStill = New System.Windows.Forms.TextBox()
        Me.NG_StoergrundlisteTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergrundlisteTableAdapter()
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
        'lblTeam
        '
        resources.ApplyResources(Me.lblTeam, "lblTeam")
        Me.lblTeam.Name = "lblTeam"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'lblStoeralt
        '
        resources.ApplyResources(Me.lblStoeralt, "lblStoeralt")
        Me.lblStoeralt.Name = "lblStoeralt"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'cbStoertyp
        '
        resources.ApplyResources(Me.cbStoertyp, "cbStoertyp")
        Me.cbStoertyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbStoertyp.FormattingEnabled = True
        Me.cbStoertyp.Items.AddRange(New Object() {resources.GetString("cbStoertyp.Items"), resources.GetString("cbStoertyp.Items1"), resources.GetString("cbStoertyp.Items2")})
        Me.cbStoertyp.Name = "cbStoertyp"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'tbStoerneu
        '
        resources.ApplyResources(Me.tbStoerneu, "tbStoerneu")
        Me.tbStoerneu.Name = "tbStoerneu"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'tbmaxgeplStill
        '
        resources.ApplyResources(Me.tbmaxgeplStill, "tbmaxgeplStill")
        Me.tbmaxgeplStill.Name = "tbmaxgeplStill"
        '
        'NG_StoergrundlisteTableAdapter
        '
        Me.NG_StoergrundlisteTableAdapter.ClearBeforeFill = True
        '
        'Stoergrund_bearbeiten
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbmaxgeplStill)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tbStoerneu)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbStoertyp)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblStoeralt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTeam)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnabbrechen)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Stoergrund_bearbeiten"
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
    Friend WithEvents lblTeam As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblStoeralt As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbStoertyp As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbStoerneu As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbmaxgeplStill As System.Windows.Forms.TextBox
    Friend WithEvents NG_StoergrundlisteTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_StoergrundlisteTableAdapter
End Class
