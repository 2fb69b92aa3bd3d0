' STAND-IN, not the real transducer: a plain program that plays one Multi-E11-MU, Multi-E4-MU or
' Multi-E-MU on this machine (127.0.0.1), so that the configuration tool has a device to talk to.
' It speaks the tool's protocol over TCP: it reads one command, answers, and closes the connection.
'   33 "!"        answer: the stored configuration (216 bytes) with serial number and last
'                 calibration in 204..211 and the checksum of its type in 212..213
'   66 "B" + 215  the configuration to store (all but 204..215); answer: its checksum (2 bytes)
'   77 "M"        answer: the measured values of a simulated load as ASCII text, see Messwerte
' The checksum is the byte sum (0..211 of a configuration sent, all 216 bytes of one received)
' plus 0 for a Multi-E11-MU, 1 for a Multi-E4-MU, 2 for a Multi-E-MU, high byte first.
'
' Start: Geraet.exe E11|E4|E [port [factory.mkg [serial and calibration, e.g. 12340625]]]
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class Geraet

    ''' <summary>Checksum offset of the type: 0 E11, 1 E4, 2 E.</summary>
    Private ReadOnly Typ As Integer
    ''' <summary>Serial number (4 characters) and last calibration (month, year: 4 digits).</summary>
    Private ReadOnly Kennung As String
    ''' <summary>The stored configuration, as a device keeps it.</summary>
    Public ReadOnly Konfiguration(215) As Byte
    Private Listener As TcpListener
    Private ReadOnly Beginn As Date = Now
    Private Zuletzt As Date = Now
    Private kWh As Double

    Public Sub New(Typname As String, Datei As String, Optional Kennung As String = "12340625")
        Typ = Array.IndexOf({"E11", "E4", "E"}, Typname.ToUpperInvariant())
        If Typ < 0 Then Throw New ArgumentException("Typ E11, E4 oder E")
        Me.Kennung = Kennung
        If Datei <> "" Then Array.Copy(File.ReadAllBytes(Datei), Konfiguration, 216)
    End Sub

    ''' <summary>Listens on 127.0.0.1; port 0 takes a free one. Returns the port.</summary>
    Public Function Starten(Port As Integer) As Integer
        Listener = New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
        Dim Schleife As New Thread(AddressOf Annehmen) With {.IsBackground = True}
        Schleife.Start()
        Return CType(Listener.LocalEndpoint, IPEndPoint).Port
    End Function

    Public Sub Beenden()
        Listener.Stop()
    End Sub

    Private Sub Annehmen()
        Try
            Do
                Using Client As TcpClient = Listener.AcceptTcpClient()
                    Client.ReceiveTimeout = 5000
                    Try
                        Bedienen(Client.GetStream())
                    Catch ex As IOException
                        ' the client went away or sent nothing; serve the next one
                    End Try
                End Using
            Loop
        Catch ex As SocketException
            ' stopped
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Bedienen(Verbindung As NetworkStream)
        Dim Befehl As Integer = Verbindung.ReadByte()
        Dim Antwort() As Byte = {}
        SyncLock Konfiguration
            Select Case Befehl
                Case 33
                    Antwort = CType(Konfiguration.Clone(), Byte())
                    Text.Encoding.ASCII.GetBytes(Kennung, 0, 8, Antwort, 204)
                    Pruefsumme(Antwort, 212, Antwort, 212)
                    Antwort(214) = 0
                    Antwort(215) = 0
                Case 66
                    Dim Block(215) As Byte
                    Block(0) = 66
                    Dim Gelesen As Integer = 1
                    Do While Gelesen < 216
                        Dim n As Integer = Verbindung.Read(Block, Gelesen, 216 - Gelesen)
                        If n = 0 Then Exit Sub
                        Gelesen += n
                    Loop
                    Array.Copy(Block, Konfiguration, 204)
                    ReDim Antwort(1)
                    Pruefsumme(Block, 216, Antwort, 0)
                Case 77
                    Antwort = Text.Encoding.ASCII.GetBytes(Messwerte())
            End Select
        End SyncLock
        Verbindung.Write(Antwort, 0, Antwort.Length)
    End Sub

    ''' <summary>Writes the sum of Daten(0 .. Anzahl - 1) plus the type offset to Ziel(Index), high byte first.</summary>
    Private Sub Pruefsumme(Daten() As Byte, Anzahl As Integer, Ziel() As Byte, Index As Integer)
        Dim Summe As Integer = Typ
        For i = 0 To Anzahl - 1
            Summe += Daten(i)
        Next
        Ziel(Index) = Summe \ 256
        Ziel(Index + 1) = Summe Mod 256
    End Sub

    ''' <summary>
    ''' A load that changes slowly over time: per phase voltage, current and phase angle, and from
    ''' them the powers; outputs 1-11 in mA from the values, operating hours and kWh counted since
    ''' the start. Order: I L1-L3; U L1-L3; f; P sum, L1-L3; Q sum, L1-L3; S sum, L1-L3; outputs
    ''' 1-11; hours; kWh import; kWh export; G1; G2; serial number.
    ''' </summary>
    Private Function Messwerte() As String
        Dim t As Double = (Now - Beginn).TotalSeconds
        Dim U(2), I(2), P(2), Q(2), S(2) As Double
        For k = 0 To 2
            U(k) = 230 + 5 * Math.Sin(t / 10 + k)
            I(k) = 5 + 2 * Math.Sin(t / 7 + k)
            Dim Phi As Double = 0.3 + 0.2 * Math.Sin(t / 13 + k)
            S(k) = U(k) * I(k)
            P(k) = S(k) * Math.Cos(Phi)
            Q(k) = S(k) * Math.Sin(Phi)
        Next
        Dim f As Double = 50 + 0.1 * Math.Sin(t / 5)
        Dim Psum As Double = P(0) + P(1) + P(2)
        Dim Qsum As Double = Q(0) + Q(1) + Q(2)
        Dim Ssum As Double = S(0) + S(1) + S(2)
        kWh += Psum * (Now - Zuletzt).TotalHours / 1000
        Zuletzt = Now
        Dim Werte As New List(Of Double)
        Werte.AddRange(I)
        Werte.AddRange(U)
        Werte.Add(f)
        Werte.Add(Psum) : Werte.AddRange(P)
        Werte.Add(Qsum) : Werte.AddRange(Q)
        Werte.Add(Ssum) : Werte.AddRange(S)
        ' outputs 0..20 mA: voltages of 300 V, currents of 10 A, 45..55 Hz, powers of 9000, cos phi
        For k = 0 To 2
            Werte.Add(U(k) / 300 * 20)
        Next
        For k = 0 To 2
            Werte.Add(I(k) / 10 * 20)
        Next
        Werte.Add((f - 45) / 10 * 20)
        Werte.Add(Psum / 9000 * 20)
        Werte.Add(Qsum / 9000 * 20)
        Werte.Add(Ssum / 9000 * 20)
        Werte.Add(Psum / Ssum * 20)
        Werte.Add(1000 + t / 3600)
        Werte.Add(kWh)
        Werte.Add(0)
        Werte.Add(If(I(0) > 6, 1, 0))
        Werte.Add(If(U(0) > 232, 1, 0))
        Dim Teile As New List(Of String)
        For Each Wert In Werte
            Teile.Add(Wert.ToString("0.00", CultureInfo.InvariantCulture))
        Next
        Teile.Add(Kennung.Substring(0, 4))
        Return String.Join(";", Teile)
    End Function

End Class

Module Programm

    Sub Main(args As String())
        Dim Port As Integer = If(args.Length > 1, CInt(args(1)), 10001)
        Dim Datei As String = If(args.Length > 2, args(2), "")
        Dim Kennung As String = If(args.Length > 3, args(3), "12340625")
        Dim Typname As String = If(args.Length > 0, args(0), "E11")
        Dim Stellvertreter As New Geraet(Typname, Datei, Kennung)
        Console.WriteLine("Geraet " & Typname & " hoert auf 127.0.0.1:" & Stellvertreter.Starten(Port))
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
