<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Passwortaendern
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Passwortaendern))
        Me.tbPasswortalt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.btnabbrechen = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tbPasswortcheck = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbPasswortneu = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NG_BenutzerverwaltungTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_BenutzerverwaltungTableAdapter()
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.lblBenutzer = New System.Windows.Forms.Label()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbPasswortalt
        '
        resources.ApplyResources(Me.tbPasswortalt, "tbPasswortalt")
        Me.tbPasswortalt.Name = "tbPasswortalt"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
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
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'tbPasswortcheck
        '
        resources.ApplyResources(Me.tbPasswortcheck, "tbPasswortcheck")
        Me.tbPasswortcheck.Name = "tbPasswortcheck"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'tbPasswortneu
        '
        resources.ApplyResources(Me.tbPasswortneu, "tbPasswortneu")
        Me.tbPasswortneu.Name = "tbPasswortneu"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'NG_BenutzerverwaltungTableAdapter
        '
        Me.NG_BenutzerverwaltungTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.NG_AuswertungsEinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_BenutzerverwaltungTableAdapter = Me.NG_BenutzerverwaltungTableAdapter
        Me.TableAdapterManager.NG_EinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_GruppenTableAdapter = Nothing
        Me.TableAdapterManager.NG_MitarbeiterlisteTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodelleabfrageTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodelleTableAdapter = Nothing
        Me.TableAdapterManager.NG_StoergrundlisteTableAdapter = Nothing
        Me.TableAdapterManager.NG_WerkstueckdatenTableAdapter = Nothing
        Me.TableAdapterManager.NG_ZeitübergabeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'lblBenutzer
        '
        resources.ApplyResources(Me.lblBenutzer, "lblBenutzer")
        Me.lblBenutzer.Name = "lblBenutzer"
        '
        'pbBrasanex
        '
        resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.TabStop = False
        '
        'Passwortaendern
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.tbPasswortalt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblBenutzer)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.btnabbrechen)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tbPasswortcheck)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tbPasswortneu)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Passwortaendern"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbPasswortalt As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents btnspeichern As Button
    Friend WithEvents btnabbrechen As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents tbPasswortcheck As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents tbPasswortneu As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents NG_BenutzerverwaltungTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_BenutzerverwaltungTableAdapter
    Friend WithEvents TableAdapterManager As EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager
    Friend WithEvents lblBenutzer As System.Windows.Forms.Label
    Friend WithEvents pbBrasanex As PictureBox
End Class
