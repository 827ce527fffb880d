<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Schlechtstueck_eingeben
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Schlechtstueck_eingeben))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbStueck = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblTeam = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.lblSchicht = New System.Windows.Forms.Label()
        Me.NG_HistorieTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_HistorieTableAdapter()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblAusschuss = New System.Windows.Forms.Label()
        Me.btnplus = New System.Windows.Forms.Button()
        Me.btnminus = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'tbStueck
        '
        resources.ApplyResources(Me.tbStueck, "tbStueck")
        Me.tbStueck.Name = "tbStueck"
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
        'lblTeam
        '
        resources.ApplyResources(Me.lblTeam, "lblTeam")
        Me.lblTeam.Name = "lblTeam"
        '
        'lblDatum
        '
        resources.ApplyResources(Me.lblDatum, "lblDatum")
        Me.lblDatum.Name = "lblDatum"
        '
        'lblSchicht
        '
        resources.ApplyResources(Me.lblSchicht, "lblSchicht")
        Me.lblSchicht.Name = "lblSchicht"
        '
        'NG_HistorieTableAdapter
        '
        Me.NG_HistorieTableAdapter.ClearBeforeFill = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'lblAusschuss
        '
        resources.ApplyResources(Me.lblAusschuss, "lblAusschuss")
        Me.lblAusschuss.Name = "lblAusschuss"
        '
        'btnplus
        '
        Me.btnplus.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnplus, "btnplus")
        Me.btnplus.Name = "btnplus"
        Me.btnplus.UseVisualStyleBackColor = False
        '
        'btnminus
        '
        Me.btnminus.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnminus, "btnminus")
        Me.btnminus.Name = "btnminus"
        Me.btnminus.UseVisualStyleBackColor = False
        '
        'Schlechtstueck_eingeben
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.btnplus)
        Me.Controls.Add(Me.btnminus)
        Me.Controls.Add(Me.lblAusschuss)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.lblSchicht)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.lblTeam)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tbStueck)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Schlechtstueck_eingeben"
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbStueck As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblTeam As System.Windows.Forms.Label
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents lblSchicht As System.Windows.Forms.Label
    Friend WithEvents NG_HistorieTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_HistorieTableAdapter
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblAusschuss As System.Windows.Forms.Label
    Friend WithEvents btnplus As System.Windows.Forms.Button
    Friend WithEvents btnminus As System.Windows.Forms.Button
End Class
