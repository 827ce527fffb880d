<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MAStamm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MAStamm))
        Me.btnneuerMA = New System.Windows.Forms.Button()
        Me.tbMitarbeiterneu = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnschließen = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Tuning_DatenbankDataSet = New EltaTor.Tuning_DatenbankDataSet()
        Me.NG_MitarbeiterlisteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NG_MitarbeiterlisteTableAdapter = New EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_MitarbeiterlisteTableAdapter()
        Me.TableAdapterManager = New EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager()
        Me.pbBrasanex = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NG_MitarbeiterlisteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnneuerMA
        '
        resources.ApplyResources(Me.btnneuerMA, "btnneuerMA")
        Me.btnneuerMA.Name = "btnneuerMA"
        Me.btnneuerMA.UseVisualStyleBackColor = True
        '
        'tbMitarbeiterneu
        '
        resources.ApplyResources(Me.tbMitarbeiterneu, "tbMitarbeiterneu")
        Me.tbMitarbeiterneu.Name = "tbMitarbeiterneu"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'btnschließen
        '
        resources.ApplyResources(Me.btnschließen, "btnschließen")
        Me.btnschließen.Name = "btnschließen"
        Me.btnschließen.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'Tuning_DatenbankDataSet
        '
        Me.Tuning_DatenbankDataSet.DataSetName = "Tuning_DatenbankDataSet"
        Me.Tuning_DatenbankDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NG_MitarbeiterlisteBindingSource
        '
        Me.NG_MitarbeiterlisteBindingSource.DataMember = "NG_Mitarbeiterliste"
        Me.NG_MitarbeiterlisteBindingSource.DataSource = Me.Tuning_DatenbankDataSet
        '
        'NG_MitarbeiterlisteTableAdapter
        '
        Me.NG_MitarbeiterlisteTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.NG_AuswertungsEinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_BenutzerverwaltungTableAdapter = Nothing
        Me.TableAdapterManager.NG_EinstellungenTableAdapter = Nothing
        Me.TableAdapterManager.NG_GruppenTableAdapter = Nothing
        Me.TableAdapterManager.NG_MitarbeiterlisteTableAdapter = Me.NG_MitarbeiterlisteTableAdapter
        Me.TableAdapterManager.NG_SchichtmodelleabfrageTableAdapter = Nothing
        Me.TableAdapterManager.NG_SchichtmodelleTableAdapter = Nothing
        Me.TableAdapterManager.NG_StoergrundlisteTableAdapter = Nothing
        Me.TableAdapterManager.NG_WerkstueckdatenTableAdapter = Nothing
        Me.TableAdapterManager.NG_ZeitübergabeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'pbBrasanex
        '
        resources.ApplyResources(Me.pbBrasanex, "pbBrasanex")
        Me.pbBrasanex.BackColor = System.Drawing.Color.Transparent
        Me.pbBrasanex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBrasanex.Name = "pbBrasanex"
        Me.pbBrasanex.TabStop = False
        '
        'MAStamm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pbBrasanex)
        Me.Controls.Add(Me.btnneuerMA)
        Me.Controls.Add(Me.tbMitarbeiterneu)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnschließen)
        Me.Controls.Add(Me.PictureBox2)
        Me.Name = "MAStamm"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tuning_DatenbankDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NG_MitarbeiterlisteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBrasanex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnneuerMA As Button
    Friend WithEvents tbMitarbeiterneu As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnschließen As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Tuning_DatenbankDataSet As EltaTor.Tuning_DatenbankDataSet
    Friend WithEvents NG_MitarbeiterlisteBindingSource As BindingSource
    Friend WithEvents NG_MitarbeiterlisteTableAdapter As EltaTor.Tuning_DatenbankDataSetTableAdapters.NG_MitarbeiterlisteTableAdapter
    Friend WithEvents TableAdapterManager As EltaTor.Tuning_DatenbankDataSetTableAdapters.TableAdapterManager
    Friend WithEvents pbBrasanex As PictureBox
End Class
