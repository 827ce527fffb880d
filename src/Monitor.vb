' Windows Forms window that attaches itself to NGMain as an MDI child and holds the form's working
' state: times, counters, flags, DataTables, a separate scale section and TCP networking objects.
' The constructor builds the designer controls first and then joins NGMain, so the form is
' complete before it enters the container. Pressing F11 toggles the title-bar control boxes of
' NGMain and this form together.
Imports System.Net.Sockets
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

    Private letzterTakt As DateTime
    Private produktiv, Pauseaktiv As Boolean
    Private ProdModi As Integer
    Public StartTag As DateTime
    Public MA_Anzahl As Integer
    Private Taktmax As Decimal
    Public IP As String
    Private Stueck, Stueckneu As Decimal
    Public SummeStueck As Decimal
    Private einfacheSGEIngabe As Boolean
    Private ZeileEinst As DataRow 'für aktuelle Daten via TaCtschnitztabelle
    Private Werkstueckaktuell As Integer
    Public Schichtaktuell As Integer
    Private SchichtZeiten As New DataTable
    Private EndeStartautom As Boolean = False
    Private Zeitdifferenz As TimeSpan
    Private IDStarttakt As Integer
    Private DiagrammTabelle As New DataTable
    Private Eingangsmodul As UInteger
    Private Ausgangsmodul As UInteger
    Private ModulOK As Boolean = True
    Private AnzeigeBox As Boolean = False
    Private letzteStoerung As DateTime
    Public TeamID As Integer
    ''' <summary>
    ''' Field initializers run during construction, before InitializeComponent, so the setting is
    ''' read once per form instance. A later change to the setting does not reach a form that is
    ''' already open.
    ''' </summary>
    Private Takteauslassen As Integer = My.Settings.Takte_auslassen
    Public Schlechtstueck As Integer
    Public ModiLaufm As Boolean = False
    Private ModulID As UInteger
    Private TaktSchnitt As Decimal = 1
    Private SignalChannel As UInteger = 0
    Private Signalschlecht As UInteger = 1
    Private SignalStueck As UInteger = 98
    Private TabellegeplStill As New DataTable
    Private PuffernachPause As Decimal = 0
    Private Stuecknachpause As Boolean = False
    Private ButtonPausegedr As Boolean = False
    Dim ProzessAnzeige As Process()
    Private Signalmanuell As Boolean = False
    Private Zusatzzeitaktiv As Boolean = False
    Dim stream As NetworkStream
    Dim streamw As System.IO.StreamWriter
    Dim streamr As System.IO.StreamReader
    Dim client As New TcpClient
    'Waage--------------------------------------
    Dim SignalWaage As Boolean = False
    Dim WerkstaufWaage As Integer = 0
    Dim StueckvonWaage As Integer
    Dim GewichtSoll, Toleranz As Decimal
    ''' <summary>
    ''' Created together with the form as a public field, apart from the designer-declared controls
    ''' below.
    ''' </summary>
    Public btnwaage As New Button
    Dim Zaehler_Waage As Integer = 0
    Dim WaageVerbTest As Integer = 0
    Dim Waagebelegt As Boolean = False
    Dim Teilgewechselt As Boolean = True
    Dim Wiegenaktiv As Boolean = False
    '-------------------------------------------

    Private components As System.ComponentModel.IContainer

    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents btnStorno As System.Windows.Forms.Button
    Friend WithEvents pbHintergrund As PictureBox
    Friend WithEvents pbLogoHG As PictureBox
    Friend WithEvents pbBrasanex As PictureBox
    Friend WithEvents pbarTaktzeit As ProgressBar
    Friend WithEvents Timerpbar As Timer
    Friend WithEvents btnminus As Button
    Friend WithEvents btnplus As Button
    Friend WithEvents lblMA As Label
    Friend WithEvents lblZeitSumme As Label
    Friend WithEvents btnMAuebersicht As Button
    Friend WithEvents Waage_EinstellungenTableAdapter As Tuning_DatenbankDataSetTableAdapters.Waage_EinstellungenTableAdapter
    Friend WithEvents Waage_HistorieTableAdapter As Tuning_DatenbankDataSetTableAdapters.Waage_HistorieTableAdapter
    Friend WithEvents Werkstueck_GewichtTableAdapter As Tuning_DatenbankDataSetTableAdapters.Werkstueck_GewichtTableAdapter
    Friend WithEvents btnStoerneu As Button
    Friend WithEvents TimerWaage As Timer
    Friend WithEvents Timer_Waageneu As Timer
    Friend WithEvents chbStueckanzeige As CheckBox
    Friend WithEvents NG_WerkstueckdatenTaktSchnittTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_WerkstueckdatenTaktSchnittTableAdapter
    Friend WithEvents NG_Einstellungen_TaktSchnittTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_Einstellungen_TaktSchnittTableAdapter
    Friend WithEvents NG_Historie_TaktSchnittTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_Historie_TaktSchnittTableAdapter
    Friend WithEvents Timer_Timeout As Timer
    Friend WithEvents NG_EinstellungenMATableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_EinstellungenMATableAdapter
    Friend WithEvents lblMAAnz As Label
    Friend WithEvents pbpresse As PictureBox
    Friend WithEvents TimerProcess As Timer
    Friend WithEvents btnTaktstart As Button
    Friend WithEvents Timer_Zusatzzeit As Timer
    Friend WithEvents btnBemerkung As Button
    Friend WithEvents NG_TagebuchTableAdapter As Tuning_DatenbankDataSetTableAdapters.NG_TagebuchTableAdapter

    ''' <summary>
    ''' InitializeComponent must run first because it creates every WithEvents control. Assigning
    ''' the NGMain default instance as MdiParent requires NGMain to be an MDI container, otherwise
    ''' Windows Forms throws an ArgumentException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        MdiParent = NGMain
    End Sub

    ''' <summary>
    ''' Only F11 is handled; every other key passes through untouched.
    ''' </summary>
    Private Sub ansicht(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If (e.KeyCode = Keys.F11) Then
            ' The new state is taken from NGMain alone and copied to this form, so both end up
            ' equal even if they differed before. If NGMain.ControlBox is True, F11 sets both to
            ' False, and the next F11 sets both back to True.
            If (NGMain.ControlBox) Then
                NGMain.ControlBox = False
                Me.ControlBox = False

            Else
                NGMain.ControlBox = True
                Me.ControlBox = True

            End If
        End If
    End Sub

End Class
