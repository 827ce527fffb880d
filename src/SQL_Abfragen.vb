' Runs SQL text supplied by the caller against the database named in the application's
' connection-string setting, and returns the result set as a DataTable. Both query functions
' follow the same steps: bind a fixed set of named parameters, attach the command to a new
' connection, open it, execute a reader and load every row into a new table. The SQL text may
' refer to any of the bound names, and parameters it does not use are still sent.
Imports System.Data.SqlClient

Partial Public Class SQL_Abfragen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base disposal runs even if disposing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(800, 450)
        Me.Text = "SQL_Abfragen"
    End Sub

    Public Function SQL_Anweisung(Anweisungtxt As String, Datum As DateTime, Team As String, Schicht As Integer) As DataTable
        Dim Verbindungstring As String = My.Settings.Tuning_DatenbankConnectionString
        Using Verbindung As New SqlConnection(Verbindungstring)
        Dim Befehl As New SqlCommand
        Befehl.Parameters.AddWithValue("@Datum", Datum)
        Befehl.Parameters.AddWithValue("@Team", Team)
        Befehl.Parameters.AddWithValue("@Schicht", Schicht)
        Befehl.CommandText = Anweisungtxt
        Befehl.Connection = Verbindung
        Verbindung.Open()
        Dim DatReder As SqlDataReader
        ' CloseConnection closes the connection when the reader closes, and the Using block also
        ' disposes it if anything throws.
        DatReder = Befehl.ExecuteReader(CommandBehavior.CloseConnection)
        Dim DataTabe As New DataTable
        ' Load reads all rows and closes the reader, so the table is complete before End Using
        ' releases the connection.
        DataTabe.Load(DatReder)
        Return DataTabe
        End Using
    End Function

    ''' <summary>
    ''' Range variant that binds start and end dates, start and end shifts, workpiece, group and
    ''' operation for queries over a span.
    ''' </summary>
    Public Function SQL_AnweisungBereich(Anweisungtxt As String, StartDatum As DateTime, EndeDatum As DateTime, Team As String, StartSchicht As Integer, EndeSchicht As Integer, Werkstueck As String, Gruppe As String, Vorgang As Integer) As DataTable
        Dim Verbindungstring As String = My.Settings.Tuning_DatenbankConnectionString
        Using Verbindung As New SqlConnection(Verbindungstring)
        Dim Befehl As New SqlCommand
        Befehl.Parameters.AddWithValue("@StartDatum", StartDatum)
        Befehl.Parameters.AddWithValue("@EndeDatum", EndeDatum)
        Befehl.Parameters.AddWithValue("@Team", Team)
        Befehl.Parameters.AddWithValue("@StartSchicht", StartSchicht)
        Befehl.Parameters.AddWithValue("@EndeSchicht", EndeSchicht)
        Befehl.Parameters.AddWithValue("@Werkstueck", Werkstueck)
        Befehl.Parameters.AddWithValue("@Gruppe", Gruppe)
        Befehl.Parameters.AddWithValue("@Vorgang", Vorgang)
        Befehl.CommandText = Anweisungtxt
        Befehl.Connection = Verbindung
        ' Allows 300 seconds, ten times the SqlCommand default of 30, for queries that may run
        ' long.
        Befehl.CommandTimeout = 300
        Verbindung.Open()
        Dim DatReder As SqlDataReader
        DatReder = Befehl.ExecuteReader(CommandBehavior.CloseConnection)
        Dim DataTabe As New DataTable
        DataTabe.Load(DatReder)
        Return DataTabe
        End Using
    End Function

End Class
