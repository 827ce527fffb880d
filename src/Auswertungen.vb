' Declares part of a Windows Forms form with designer-style disposal of its component container,
' WithEvents fields for a grid, filter checkboxes, shift range spinners, combo boxes, binding
' sources and typed table adapters, and private working state. The working state is a set of
' DataTables, a filter string, a team-row index and a separately created Chart and DataGridView,
' all shared across the form's members. The constructor does nothing but call InitializeComponent,
' so any other setup must happen after that call.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Windows
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Data.Odbc
Imports System.Windows.Forms.DataVisualization.Charting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Auswertungen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs if disposing the component container
        ' throws.
        Try
            ' components stays Nothing when no designer component needs a container, and when
            ' disposing is False the call comes from finalization, where other managed objects
            ' must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these fields through Handles clauses; as fields
    ''' without initializers they hold Nothing until assigned.
    ''' </summary>
    Friend WithEvents DGVTakte As DataGridView
    Friend WithEvents cbGruppe As ComboBox
    Friend WithEvents lblGruppe As Label
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents btnReport As Button
    Friend WithEvents NG_ReportingBindingSource As BindingSource
    ''' <summary>
    ''' Each table adapter is a typed class from the Tuning_DatenbankDataSetTableAdapters namespace,
    ''' bound to one table or query of that dataset.
    ''' </summary>
    Friend WithEvents NG_ReportingTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_ReportingTableAdapter
    Friend WithEvents rbJahr As RadioButton
    Friend WithEvents chbWaage As CheckBox
    Friend WithEvents Waage_HistorieTableAdapter As Tuning_DatenbankDataSetTableAdapters.Waage_HistorieTableAdapter
    Friend WithEvents Waage_HistorieBindingSource As BindingSource
    Friend WithEvents cbStoerungen As ComboBox
    Friend WithEvents Label11 As Label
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
    Friend WithEvents NG_GruppenTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_GruppenTableAdapter
    Friend WithEvents NG_AuswertungsEinstellungenMATableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_AuswertungsEinstellungenMATableAdapter
    Friend WithEvents NG_EinstellungenMATableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenMATableAdapter
    Friend WithEvents chbtopdrei As CheckBox
    Friend WithEvents nudbisSchicht As NumericUpDown
    Friend WithEvents nudvonSchicht As NumericUpDown
    Friend WithEvents cbLinie As CheckBox
    Friend WithEvents cbUnb As CheckBox
    Friend WithEvents cbVerfueg As CheckBox
    Friend WithEvents cbGepl As CheckBox
    Friend WithEvents cbOrg As CheckBox
    Friend WithEvents cbTech As CheckBox
    Friend WithEvents cbNGOEE As CheckBox
    Friend WithEvents cbQuali As CheckBox
    Friend WithEvents cbLeistung As CheckBox
    Friend WithEvents WerteAuswertungenTableAdapter As Tuning_DatenbankDataSetTableAdapters.WerteAuswertungenTableAdapter
    Friend WithEvents SummenAuswertungTableAdapter As Tuning_DatenbankDataSetTableAdapters.SummenAuswertungTableAdapter
    Friend WithEvents NG_StoergruendeFilter_BeideTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_StoergruendeFilter_BeideTableAdapter
    Friend WithEvents NG_Historie_BeideTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_Historie_BeideTableAdapter

    ''' <summary>
    ''' These Integer fields start at 0 until code assigns them.
    ''' </summary>
    Private PosZeilenAnzegeV As Integer
    Private PosZeilenAnzegeH As Integer
    Private Seitenanzahl As Integer
    ''' <summary>
    ''' Each DataTable is created empty with every form instance, so members can fill or read them
    ''' without a Nothing check, and separate form instances never share them.
    ''' </summary>
    Dim ListeStoerungenunb As New DataTable
    Dim ListeStoerungenorg As New DataTable
    Dim ListeStoerungengepl As New DataTable
    Dim ListeStoerungentech As New DataTable
    Dim ListeStoerungenalle As New DataTable
    Dim ZeilePC As New DataTable
    ''' <summary>
    ''' No initializer, so this is Nothing rather than a string until something assigns it.
    ''' </summary>
    Dim FilterWerkstueck As String
    Dim TabelleGruppe As New DataTable
    ''' <summary>
    ''' Set explicitly to 0 as the starting team row.
    ''' </summary>
    Dim aktTeamzeile As Integer = 0
    ''' <summary>
    ''' Dim rather than WithEvents means Handles clauses cannot bind to this chart or grid; their
    ''' events need AddHandler.
    ''' </summary>
    Dim ChartWaage As New Chart
    Dim DGVWaage As New DataGridView
    Dim FilterDaten As New DataTable
    Dim SummeAbfrage As New DataTable

    ''' <summary>
    ''' InitializeComponent must run first so the designer fields exist before anything else uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
