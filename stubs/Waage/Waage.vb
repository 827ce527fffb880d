' Stand-in for the network scale (Waage) that the monitor asks for the weight of a part over TCP.
' It listens on 127.0.0.1 and answers every request line (<RN> or <RM>, ended by LF or CRLF) with
' one line in the scale's fixed columns: the status digit at index 3 and the weight, with a decimal
' point, right-aligned in characters 23 to 30. Weight and status come from a text file that a person
' or a test writes, "<weight>;<status>", e.g. "50.125;0" (status 1 = scale empty or not ready);
' without the file the scale reports 0 and status 1.
' Start: mono WaageStub.exe <port> <file>
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Waage

    Private Datei As String

    Sub Main(args As String())
        Dim port As Integer = CInt(args(0))
        Datei = args(1)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Bedienen(client))
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    Private Sub Bedienen(client As TcpClient)
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Dim leser As New StreamReader(stream)
                Dim schreiber As New StreamWriter(stream)
                schreiber.NewLine = vbCrLf
                Do
                    Dim zeile As String = leser.ReadLine()
                    If zeile Is Nothing Then Exit Do
                    zeile = zeile.Trim()
                    If zeile = "<RN>" OrElse zeile = "<RM>" Then
                        schreiber.WriteLine(Antwort())
                        schreiber.Flush()
                    End If
                Loop
            End Using
        Catch ex As IOException
        End Try
    End Sub

    Private Letzte As String = "0;1"

    Private Function Antwort() As String
        Dim gewicht As String = "0"
        Dim status As String = "1"
        If File.Exists(Datei) Then
            ' A file caught while it is being rewritten is empty: the last reading stands.
            Dim inhalt As String = File.ReadAllText(Datei).Trim()
            If inhalt = "" Then inhalt = Letzte
            Letzte = inhalt
            Dim teile() As String = inhalt.Split(";"c)
            gewicht = teile(0).Trim()
            If teile.Length > 1 Then status = teile(1).Trim()
        End If
        Return "<00" & status & New String(" "c, 19) & gewicht.PadLeft(8) & " kg>"
    End Function

End Module
