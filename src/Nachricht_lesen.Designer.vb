<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Nachricht_lesen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Nachricht_lesen))
        Me.btnschliessen = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        Me.lblUeberschrift = New System.Windows.Forms.Label()
        Me.rtbNachricht = New System.Windows.Forms.RichTextBox()
        Me.NG_TagebuchTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_TagebuchTableAdapter()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnschliessen
        '
        Me.btnschliessen.BackColor = System.Drawing.SystemColors.Control
        Me.btnschliessen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnschliessen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.btnschliessen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnschliessen.Location = New System.Drawing.Point(12, 12)
        Me.btnschliessen.Name = "btnschliessen"
        Me.btnschliessen.Size = New System.Drawing.Size(186, 54)
        Me.btnschliessen.TabIndex = 0
        Me.btnschliessen.Text = "gelesen, schließen"
        Me.btnschliessen.UseVisualStyleBackColor = False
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
        'lblUeberschrift
        '
        Me.lblUeberschrift.AutoSize = True
        Me.lblUeberschrift.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUeberschrift.Location = New System.Drawing.Point(246, 25)
        Me.lblUeberschrift.Name = "lblUeberschrift"
        Me.lblUeberschrift.Size = New System.Drawing.Size(311, 24)
        Me.lblUeberschrift.TabIndex = 1
        Me.lblUeberschrift.Text = "Nachricht aus der letzten Schicht:"
        '
        'rtbNachricht
        '
        Me.rtbNachricht.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbNachricht.BackColor = System.Drawing.SystemColors.Window
        Me.rtbNachricht.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbNachricht.Location = New System.Drawing.Point(250, 65)
        Me.rtbNachricht.Name = "rtbNachricht"
        Me.rtbNachricht.ReadOnly = True
        Me.rtbNachricht.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbNachricht.Size = New System.Drawing.Size(720, 489)
        Me.rtbNachricht.TabIndex = 2
        Me.rtbNachricht.Text = ""
        '
        'NG_TagebuchTableAdapter
        '
        Me.NG_TagebuchTableAdapter.ClearBeforeFill = True
        '
        'Nachricht_lesen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 589)
        Me.Controls.Add(Me.rtbNachricht)
        Me.Controls.Add(Me.lblUeberschrift)
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.btnschliessen)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Nachricht_lesen"
        Me.Text = "Nachricht lesen"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnschliessen As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents lblUeberschrift As Label
    Friend WithEvents rtbNachricht As RichTextBox
    Friend WithEvents NG_TagebuchTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_TagebuchTableAdapter
End Class
