<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mitarbeiter_Uebersicht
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mitarbeiter_Uebersicht))
        Me.btnzurueck = New System.Windows.Forms.Button()
        Me.plMitarbeiterAnsicht = New System.Windows.Forms.Panel()
        Me.rballe = New System.Windows.Forms.RadioButton()
        Me.rbfreie = New System.Windows.Forms.RadioButton()
        Me.rbaktuelle = New System.Windows.Forms.RadioButton()
        Me.plMAUebersicht = New System.Windows.Forms.Panel()
        Me.NG_MitarbeiterlisteTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_MitarbeiterlisteTableAdapter()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.plMitarbeiterAnsicht.SuspendLayout()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnzurueck
        '
        Me.btnzurueck.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnzurueck.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.btnzurueck.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnzurueck.Location = New System.Drawing.Point(12, 12)
        Me.btnzurueck.Name = "btnzurueck"
        Me.btnzurueck.Size = New System.Drawing.Size(186, 54)
        Me.btnzurueck.TabIndex = 79
        Me.btnzurueck.Text = "schließen"
        Me.btnzurueck.UseVisualStyleBackColor = True
        '
        'plMitarbeiterAnsicht
        '
        Me.plMitarbeiterAnsicht.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plMitarbeiterAnsicht.Controls.Add(Me.rballe)
        Me.plMitarbeiterAnsicht.Controls.Add(Me.rbfreie)
        Me.plMitarbeiterAnsicht.Controls.Add(Me.rbaktuelle)
        Me.plMitarbeiterAnsicht.Location = New System.Drawing.Point(261, 40)
        Me.plMitarbeiterAnsicht.Name = "plMitarbeiterAnsicht"
        Me.plMitarbeiterAnsicht.Size = New System.Drawing.Size(562, 125)
        Me.plMitarbeiterAnsicht.TabIndex = 83
        '
        'rballe
        '
        Me.rballe.AutoSize = True
        Me.rballe.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.rballe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rballe.Location = New System.Drawing.Point(3, 85)
        Me.rballe.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.rballe.Name = "rballe"
        Me.rballe.Size = New System.Drawing.Size(149, 28)
        Me.rballe.TabIndex = 2
        Me.rballe.Text = "alle Mitarbeiter"
        Me.rballe.UseVisualStyleBackColor = True
        '
        'rbfreie
        '
        Me.rbfreie.AutoSize = True
        Me.rbfreie.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.rbfreie.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbfreie.Location = New System.Drawing.Point(3, 44)
        Me.rbfreie.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.rbfreie.Name = "rbfreie"
        Me.rbfreie.Size = New System.Drawing.Size(156, 28)
        Me.rbfreie.TabIndex = 22
        Me.rbfreie.Text = "freie Mitarbeiter"
        Me.rbfreie.UseVisualStyleBackColor = True
        '
        'rbaktuelle
        '
        Me.rbaktuelle.AutoSize = True
        Me.rbaktuelle.Checked = True
        Me.rbaktuelle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.rbaktuelle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbaktuelle.Location = New System.Drawing.Point(3, 3)
        Me.rbaktuelle.Name = "rbaktuelle"
        Me.rbaktuelle.Size = New System.Drawing.Size(294, 28)
        Me.rbaktuelle.TabIndex = 21
        Me.rbaktuelle.TabStop = True
        Me.rbaktuelle.Text = "Mitarbeiter des aktuellen Teams"
        Me.rbaktuelle.UseVisualStyleBackColor = True
        '
        'plMAUebersicht
        '
        Me.plMAUebersicht.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.plMAUebersicht.AutoScroll = True
        Me.plMAUebersicht.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plMAUebersicht.Location = New System.Drawing.Point(261, 171)
        Me.plMAUebersicht.Name = "plMAUebersicht"
        Me.plMAUebersicht.Size = New System.Drawing.Size(562, 484)
        Me.plMAUebersicht.TabIndex = 84
        '
        'NG_MitarbeiterlisteTableAdapter
        '
        Me.NG_MitarbeiterlisteTableAdapter.ClearBeforeFill = True
        '
        'pbBrasanex
        '
        Me.pbBrasanex.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Image = CType(resources.GetObject("pbBrasanex.Image"), System.Drawing.Image)
        Me.pbBrasanex.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbBrasanex.Location = New System.Drawing.Point(-1, 643)
        Me.pbBrasanex.Margin = New System.Windows.Forms.Padding(0)
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.Size = New System.Drawing.Size(211, 34)
        Me.pbBrasanex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbBrasanex.TabIndex = 82
        Me.pbBrasanex.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(212, 677)
        Me.PictureBox1.TabIndex = 80
        Me.PictureBox1.TabStop = False
        '
        'Mitarbeiter_Uebersicht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1057, 677)
        Me.Controls.Add(Me.plMitarbeiterAnsicht)
        Me.Controls.Add(Me.plMAUebersicht)
        Me.Controls.Add(Me.btnzurueck)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Mitarbeiter_Uebersicht"
        Me.Text = "Mitarbeiter Übersicht"
        Me.TopMost = True
        Me.plMitarbeiterAnsicht.ResumeLayout(False)
        Me.plMitarbeiterAnsicht.PerformLayout()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnzurueck As Button
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents plMitarbeiterAnsicht As Panel
    Friend WithEvents rballe As RadioButton
    Friend WithEvents rbfreie As RadioButton
    Friend WithEvents rbaktuelle As RadioButton
    Friend WithEvents plMAUebersicht As Panel
    Friend WithEvents NG_MitarbeiterlisteTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_MitarbeiterlisteTableAdapter
End Class
