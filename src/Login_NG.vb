Imports System.Data.SqlClient

''' <summary>
''' Login dialog: checks a user against the NG_Benutzerverwaltung table, stores name, rights and
''' group on NGMain, then shows Monitor and closes itself.
''' </summary>
Public Class Login_NG
    Private Sub Login_NG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Loads the user table. Any failure here is reported as a missing database, and the
            ' whole program stops.
            Me.NG_BenutzerverwaltungTableAdapter.Fill(Me.Tuning_DatenbankDataSet.NG_Benutzerverwaltung)

        Catch ex As Exception
            Monitor.log_schreiben(ex.Message, TraceEventType.Error)
            MsgBox("Die Datenbank wurde nicht gefunden. Das Programm kann nicht ausgeführt werden!", MsgBoxStyle.OkOnly, "Achtung")
            Me.Close()
            ' Exit Sub ends Load early, so the MDI setup and the command-line check below never
            ' run against an unloaded table.
            NGMain.Close()
            Exit Sub
        End Try
        Me.MdiParent = NGMain
        Me.WindowState = FormWindowState.Normal
        Me.ActiveControl = tbBenutzer
        tbBenutzer.SelectAll()


        ' Command() returns the raw command line. When it is empty, Split still yields one empty
        ' element, so Parameter(0) can be read safely. A first field of "Auswertungen" logs in
        ' automatically with NGMain.Benutzer, and no dialog input is needed.
        Dim Parameter() As String = Command().Split(";"c)
        If Parameter(0) = "Auswertungen" Then

            'Überprüfung ob der Benutzer aus der Auswertung existiert
            Dim CheckBenutzer As DataTable = Me.NG_BenutzerverwaltungTableAdapter.GetZeileBenutzer(NGMain.Benutzer)
            If CheckBenutzer.Rows.Count = 0 Then
                MsgBox("Benutzer im Parameter ist nicht bekannt!", vbOKOnly, "Achtung")
                ' BeginInvoke delays closing NGMain until the message loop runs again, after Load
                ' has returned.
                NGMain.BeginInvoke(New MethodInvoker(AddressOf NGMain.Close))
                Exit Sub
            End If

            NGMain.Rechte = CheckBenutzer.Rows(0).Item("Rechte").ToString()
            ' The stored value "AdminRecht" is replaced by the resource string alleStr, and the
            ' rest of the program reads that string instead.
            If NGMain.Rechte = "AdminRecht" Then
                NGMain.Rechte = My.Resources.ProjektStrings.alleStr
            End If
            NGMain.BereichGruppe = CheckBenutzer.Rows(0).Item("Gruppe")

            Monitor.Show()
            ' Mono can't close a form inside its own Load: closed once Load is through.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Abbrechen.Click
        NGMain.Close()
        Me.Close()
    End Sub


    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK.Click
        'Holt die eingegebenen Daten und stellt sie in Variablen ein
        '(User und PW)
        If tbBenutzer.Text = "Monitor" Then
            ' The name "Monitor" skips the password check. The evaluations button is hidden and
            ' the other three buttons move up in 60-pixel steps (252, 312, 372) to close the gap.
            Monitor.btnAuswertungen.Visible = False
            Monitor.btnEinstellungen.Location = New Point(12, 252)
            Monitor.btnzurueck.Location = New Point(12, 312)
            Monitor.btnTaktstart.Location = New Point(12, 372)
            NGMain.Benutzer = tbBenutzer.Text
            Monitor.Show()
            Me.Close()
            Exit Sub
        End If

        ' In VB string comparison an empty Text equals vbNullString, so a blank box is caught
        ' here.
        If tbBenutzer.Text = vbNullString Then
            MsgBox("Bitte Benutzername eingeben!", vbOKOnly, "Achtung")
            Me.ActiveControl = tbBenutzer
            Exit Sub
        End If

        If tbPasswort.Text = vbNullString Then
            MsgBox("Bitte Passwort eingeben!", vbOKOnly, "Achtung")
            Me.ActiveControl = tbPasswort
            Exit Sub
        End If


        Dim daten_row As DataRow
        'Versucht die Daten des Datensatzes
        'für den eingegebenen Benutzer in die Variable daten_row einzustellen

        If Me.NG_BenutzerverwaltungTableAdapter.GetZeileBenutzer(tbBenutzer.Text).Rows.Count < 1 Then
            MsgBox("Der Benutzer ist nicht vorhanden!", vbOKOnly, "Achtung")
            Exit Sub
        End If

        daten_row = Me.NG_BenutzerverwaltungTableAdapter.GetZeileBenutzer(tbBenutzer.Text).Rows(0)


        'Überprüfung ob das Passwort vorhanden ist
        If IsDBNull(daten_row.Item("PW_NG")) Then
            MsgBox("Der Benutzer ist nicht vorhanden!", vbOKOnly, "Achtung")
            Exit Sub
        End If

        'Überprüfung auf das richtige Passwort
        If daten_row.Item("PW_NG").ToString <> tbPasswort.Text Then
            MsgBox("Das Passwort ist falsch!", vbOKOnly, "Achtung")
            Exit Sub
        End If

        ' These three values are what Monitor and the rest of the program use for the logged-in
        ' session.
        NGMain.Benutzer = tbBenutzer.Text
        NGMain.Rechte = NG_BenutzerverwaltungTableAdapter.GetZeileBenutzer(tbBenutzer.Text).Rows(0).Item("Rechte").ToString
        NGMain.BereichGruppe = NG_BenutzerverwaltungTableAdapter.GetZeileBenutzer(tbBenutzer.Text).Rows(0).Item("Gruppe")

        Monitor.Show()
        Me.Close()
    End Sub

    '---------------------------------------------------------------------------------------------------------------------
    'Name:  Abfrage_Spalte()
    'Art der Funktion: Function
    'Aufgabe: Prüft, ob eine Spalte in einer Tabelle der Datenbank vorhanden ist
    '---------------------------------------------------------------------------------------------------------------------

    Public Function Abfrage_Spalte(ByVal Tabelle As String, ByVal Spalte As String) As String
        Using Verbindung As New SqlConnection(My.Settings.Tuning_DatenbankConnectionString)
        Using sql_cmd As New SqlCommand


        sql_cmd.CommandText = "IF EXISTS (SELECT * FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME = @Tabelle AND COLUMN_NAME = @Spalte)
                                SELECT 'JA' ELSE SELECT 'NEIN'"
        ' A Nothing argument is sent as an empty string, so each parameter always has a value.
        sql_cmd.Parameters.AddWithValue("@Tabelle", If(Tabelle, String.Empty))
        sql_cmd.Parameters.AddWithValue("@Spalte", If(Spalte, String.Empty))

        sql_cmd.Connection = Verbindung
        Verbindung.Open()
        ' The Using blocks close the connection and dispose of the command on return, and also
        ' when ExecuteScalar throws.
        Return sql_cmd.ExecuteScalar.ToString
        End Using
        End Using
    End Function


End Class
