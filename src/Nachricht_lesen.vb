Public Class Nachricht_lesen
    Dim Tabelle As New DataTable
    Dim StatusLesen As Byte

    ''' <summary>
    ''' Diary rows handed over by Monitor.Nachricht_anzeigen. An open form shows newly handed rows
    ''' at once, because push messages are handed over again every minute.
    ''' </summary>
    Public Property TabelleTagebuchlesen As DataTable
        Get
            Return Tabelle
        End Get
        Set(value As DataTable)
            Tabelle = value
            If Me.Visible Then Nachrichten_anzeigen()
        End Set
    End Property

    ''' <summary>
    ''' 1 = notes handed over at shift start, 2 = push message; only the heading depends on it.
    ''' </summary>
    Public Property Status As Byte
        Get
            Return StatusLesen
        End Get
        Set(value As Byte)
            StatusLesen = value
            If value = 2 Then
                lblUeberschrift.Text = "Push-Nachricht:"
            Else
                lblUeberschrift.Text = "Nachricht aus der letzten Schicht:"
            End If
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        ' The MDI parent is set before the window exists, not in Load as in the older forms: under
        ' Mono, setting it in Load recreates the window, which hangs while the maximized Monitor is
        ' open, and closing such a form then closes NGMain as well.
        Me.MdiParent = NGMain
    End Sub

    Private Sub Nachricht_lesen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Nachrichten_anzeigen()
    End Sub

    ''' <summary>
    ''' Appends each handed row as a bold date/time heading followed by its text, then marks the
    ''' rows read. Bemerkung lists status 4 and above as read, and the Monitor's queries no longer
    ''' return them.
    ''' </summary>
    Private Sub Nachrichten_anzeigen()
        Dim Ueberschrift As String
        Dim aktpos As Integer

        For Each zeile As DataRow In Tabelle.Rows
            ' Substring(0, 5) keeps hours and minutes, e.g. "14:30:00" becomes "14:30".
            Ueberschrift = CDate(zeile.Item("Datum")).ToString("dd.MM.yyyy") & " " & zeile.Item("Zeit").ToString.Substring(0, 5)
            aktpos = rtbNachricht.Text.Length()
            rtbNachricht.AppendText(Ueberschrift)
            rtbNachricht.SelectionStart = aktpos
            rtbNachricht.SelectionLength = Ueberschrift.Length()
            rtbNachricht.SelectionFont = New Font("Arial", 12, FontStyle.Bold)
            rtbNachricht.SelectionStart = rtbNachricht.Text.Length()
            rtbNachricht.SelectionLength = 0
            ' The text after the heading is written in the box's regular font.
            rtbNachricht.SelectionFont = rtbNachricht.Font
            rtbNachricht.AppendText(Environment.NewLine)
            rtbNachricht.AppendText(zeile.Item("Text").ToString)
            rtbNachricht.AppendText(Environment.NewLine)
            rtbNachricht.AppendText(Environment.NewLine)
        Next

        Als_gelesen_markieren()
    End Sub

    ''' <summary>
    ''' Sets Status 4 on the handed rows, the adapter's own NG_TagebuchDataTable, and saves them
    ''' with the adapter's Update. A failure is logged and the rows stay unread, so they are shown
    ''' again later.
    ''' </summary>
    Private Sub Als_gelesen_markieren()
        If Tabelle.Rows.Count = 0 Then Exit Sub
        Try
            For Each zeile As DataRow In Tabelle.Rows
                zeile.Item("Status") = 4
            Next
            NG_TagebuchTableAdapter.Update(CType(Tabelle, Tuning_DatenbankDataSet.NG_TagebuchDataTable))
        Catch ex As Exception
            Monitor.log_schreiben(ex.Message, TraceEventType.Error)
        End Try
    End Sub

    Private Sub btnschliessen_Click(sender As Object, e As EventArgs) Handles btnschliessen.Click
        Me.Close()
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.hersteller.example")
    End Sub
End Class
