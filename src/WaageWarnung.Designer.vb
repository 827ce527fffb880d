<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WaageWarnung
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
        Me.components = New System.ComponentModel.Container()
        Me.lblWarnung = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.TimerSchließen = New System.Windows.Forms.Timer(Me.components)
        Me.lblMessungen = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblWarnung
        '
        Me.lblWarnung.AutoSize = True
        Me.lblWarnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarnung.Location = New System.Drawing.Point(81, 119)
        Me.lblWarnung.Name = "lblWarnung"
        Me.lblWarnung.Size = New System.Drawing.Size(42, 46)
        Me.lblWarnung.TabIndex = 0
        Me.lblWarnung.Text = "_"
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(150, 381)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(456, 135)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'TimerSchließen
        '
        Me.TimerSchließen.Interval = 3000
        '
        'lblMessungen
        '
        Me.lblMessungen.AutoSize = True
        Me.lblMessungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessungen.Location = New System.Drawing.Point(84, 321)
        Me.lblMessungen.Name = "lblMessungen"
        Me.lblMessungen.Size = New System.Drawing.Size(26, 29)
        Me.lblMessungen.TabIndex = 2
        Me.lblMessungen.Text = "_"
        '
        'WaageWarnung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Crimson
        Me.ClientSize = New System.Drawing.Size(809, 563)
        Me.Controls.Add(Me.lblMessungen)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblWarnung)
        Me.Name = "WaageWarnung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WaageWarnung"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblWarnung As Label
    Friend WithEvents btnOK As Button
    Friend WithEvents TimerSchließen As Timer
    Friend WithEvents lblMessungen As Label
End Class
