' Declares the evaluation form's controls, typed table adapters and working tables, and builds and
' disposes the form. The constructor must call InitializeComponent before any designer field is
' used. The form also carries state of its own: print positions and a page count, three empty
' DataTables, a filter string and a chart and grid created in code. Dispose frees the designer's
' component container and then the base form.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Auswertugen
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses anywhere in this partial class bind to these objects'
    ''' events, and assigning a new instance moves those handlers to it.
    ''' </summary>
    Friend WithEvents rbSchicht As RadioButton
    Friend WithEvents NG_WerkstueckdatenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTableAdapter
    Friend WithEvents rbStunde As RadioButton
    Friend WithEvents rbTakte As RadioButton
    Friend WithEvents DGVTakte As DataGridView
    Friend WithEvents IDNummerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DatumDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZeitDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TeamNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ProduktivDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents VorgangDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DauerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TextDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SchichtDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MitarbeiterDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TagwechselDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ModusDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StueckDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents WerkstueckDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents cbGruppe As ComboBox
    Friend WithEvents lblGruppe As Label
    Friend WithEvents NG_GetGruppenBindingSource As BindingSource
    Friend WithEvents NG_GetGruppenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_GetGruppenTableAdapter
    Friend WithEvents NG_GetaktiveGruppeBindingSource As BindingSource
    Friend WithEvents NG_GetaktiveGruppeTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_GetaktiveGruppeTableAdapter
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents btnReport As Button
    Friend WithEvents NG_ReportingBindingSource As BindingSource
    Friend WithEvents NG_ReportingTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_ReportingTableAdapter
    Friend WithEvents rbJahr As RadioButton
    Friend WithEvents chbWaage As CheckBox
    Friend WithEvents Waage_HistorieTableAdapter As Tuning_DatenbankDataSetTableAdapters.Waage_HistorieTableAdapter
    Friend WithEvents Waage_HistorieBindingSource As BindingSource

    ''' <summary>
    ''' Class-level Dim makes these Private fields. They start at 0 and keep their values for the
    ''' life of the form instance.
    ''' </summary>
    Dim PosZeilenAnzegeV As Integer
    Dim PosZeilenAnzegeH As Integer
    Dim Seitenanzahl As Integer ' anzahl der Seiten fürs drucken

    ''' <summary>
    ''' Each DataTable is created empty when the form is constructed, so code that reads them finds
    ''' zero rows rather than Nothing.
    ''' </summary>
    Dim ListeStoerungenunb As DataTable = New DataTable
    Dim ListeStoerungenorg As DataTable = New DataTable
    Dim ListeStoerungentech As DataTable = New DataTable
    Dim ZeilePC As DataTable = New DataTable
    Dim FilterWerkstueck As String
    ''' <summary>
    ''' This chart and grid are created by field initializers, not by the designer, and are not
    ''' registered in components.
    ''' </summary>
    Dim ChartWaage As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart
    Dim DGVWaage As DataGridView = New DataGridView

    Dim FilterDaten As DataTable = New DataTable

    ''' <summary>
    ''' Field initializers run before this body, and InitializeComponent then assigns every designer
    ''' field. Those fields stay Nothing until that call returns.
    ''' </summary>
    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if components.Dispose throws. The
        ' Nothing check covers a form whose designer created no container.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
