Imports System.Net.Sockets

''' <summary>
''' State shared by all windows and the link to the device over the network.
''' </summary>
Module D2XX_Unit_NET

    ''' <summary>
    ''' The device configuration, 216 bytes (0..215), as read from and sent to the device and as
    ''' stored in a .mkg file.
    '''   0        command: 33 "!" read, 66 "B" store, 238 in a file
    '''   1..198   66 settings of 3 bytes each, in the order of Einstellungen: sign (1 = negative),
    '''            then the amount high byte first. A list stores its SelectedIndex, a radio button
    '''            1 when checked, a NumericUpDown its Value times 10 ^ DecimalPlaces (cos phi 0.85
    '''            gives 85). Bytes of a setting the window does not have are left as they are.
    '''   199..203 Ausgang1_1, Ausgang2_2, Ausgang3_3, Ausgang4_4, Ausgang8_11_Eins_Zwei_4
    '''   204..211 serial number (4 ASCII characters), last calibration month and year (2 + 2
    '''            ASCII digits), written by the device
    '''   212..213 checksum, high byte first; 214..215 zero
    ''' </summary>
    Public Konfig_Daten(215) As Byte

    ''' <summary>
    ''' Settings stored in Konfig_Daten from byte 1 on, in the order Datei_Lesen sets them: the
    ''' lists first, since their handlers reset the values that follow. A radio button named here
    ''' stands for its pair; the partner is checked when it is 0.
    ''' </summary>
    Private ReadOnly Einstellungen() As String = {
        "ComboBox_Netzart_Auswahl", "ComboBox_Eingangsstrom", "ComboBox_Eingangsspg",
        "NumericUpDown_Primärstrom", "NumericUpDown_Primärspg",
        "ComboBox_StromL1", "ComboBox_StromL2", "ComboBox_StromL3",
        "NumericUpDown_StromL1", "NumericUpDown_StromL2", "NumericUpDown_StromL3",
        "NumericUpDown_SpgL1", "NumericUpDown_SpgL2", "NumericUpDown_SpgL3", "RadioButton_L_N",
        "NumericUpDown_AnFreq", "NumericUpDown_EndFreq",
        "NumericUpDown_AnWatt", "NumericUpDown_EndWatt", "NumericUpDown_AnVAR", "NumericUpDown_EndVAR",
        "NumericUpDown_AnVA", "NumericUpDown_EndVA", "NumericUpDown_AnCos", "NumericUpDown_EndCos",
        "ComboBox_EinhW", "ComboBox_EinhVAR", "ComboBox_EinhVA",
        "ComboBox_G1", "ComboBox_G1Min", "NumericUpDown_G1", "NumericUpDown_KWH",
        "ComboBox_G2", "ComboBox_G2Min", "NumericUpDown_G2", "NumericUpDown_KVARH",
        "ComboBox_Aus1", "ComboBox_Aus2", "ComboBox_Aus3", "ComboBox_Aus4",
        "RadioButton_A8_eins", "RadioButton_A9_eins", "RadioButton_A10_eins", "RadioButton_A11_eins",
        "NumericUpDown_AnMAA1", "NumericUpDown_EndMAA1", "NumericUpDown_AnMAA2", "NumericUpDown_EndMAA2",
        "NumericUpDown_AnMAA3", "NumericUpDown_EndMAA3", "NumericUpDown_AnMAA4", "NumericUpDown_EndMAA4",
        "NumericUpDown_AnMAA5", "NumericUpDown_EndMAA5", "NumericUpDown_AnMAA6", "NumericUpDown_EndMAA6",
        "NumericUpDown_AnMAA7", "NumericUpDown_EndMAA7", "NumericUpDown_AnMAA8", "NumericUpDown_EndMAA8",
        "NumericUpDown_AnMAA9", "NumericUpDown_EndMAA9", "NumericUpDown_AnMAA10", "NumericUpDown_EndMAA10",
        "NumericUpDown_AnMAA11", "NumericUpDown_EndMAA11"}

    Public dateiname As String = ""
    ''' <summary>True: German texts (those of the designer), False: English.</summary>
    Public deu_eng As Boolean = True
    ''' <summary>1 Multi-E11-MU (Form1), 2 Multi-E4-MU, 3 Multi-E-MU (both Multi41).</summary>
    Public Gerätetyp As Integer
    Public Datei_Kennung As Integer

    ''' <summary>Quantities of Multi41's outputs 1-4, as the text of their list entry.</summary>
    Public Aus1, Aus2, Aus3, Aus4 As String
    ''' <summary>The list entries for the quantities, in the language shown.</summary>
    Public StromL1 As String = "Strom L1"
    Public StromL2 As String = "Strom L2"
    Public StromL3 As String = "Strom L3"
    Public SpannungL1 As String = "Spannung L1-N/L1-L2"
    Public SpannungL2 As String = "Spannung L2-N/L2-L3"
    Public SpannungL3 As String = "Spannung L3-N/L3-L1"
    Public Frequenz1 As String = "Frequenz"
    Public Wirkleistung1 As String = "Wirkleistung Summe"
    Public Blindleistung As String = "Blindleistung Summe"
    Public Scheinleistung As String = "Scheinleistung Summe"
    Public Leistungsfaktor As String = "cos phi Summe"

    ''' <summary>Device bytes 199..203 of a Multi-E11-MU.</summary>
    Public Ausgang1_1, Ausgang2_2, Ausgang3_3, Ausgang4_4, Ausgang8_11_Eins_Zwei_4 As Byte

    ''' <summary>TCP port of the device. The stand-in in stubs/ listens on it by default.</summary>
    Public Port As Integer = 10001
    ''' <summary>How long a connection, a send or a read may take, in milliseconds.</summary>
    Public Zeitlimit As Integer = 3000

    ''' <summary>
    ''' Sends Befehl to the host typed in the open window and hands back in Antwort what the device
    ''' answers until it closes the connection. On any failure it shows one message, sets Fehler to
    ''' 1 and leaves Antwort as it was.
    ''' </summary>
    Public Sub TCP_Connect(ByVal Befehl() As Byte, ByRef Antwort() As Byte, ByRef Fehler As Integer)
        Dim Host As String
        If Gerätetyp = 1 Then
            Host = Form1.TextBox_Hostname.Text.Trim()
        Else
            Host = Multi41.TextBox_Hostname.Text.Trim()
        End If
        Fehler = 0
        Try
            Using Client As New TcpClient()
                If Not Client.ConnectAsync(Host, Port).Wait(Zeitlimit) Then Throw New TimeoutException()
                Client.SendTimeout = Zeitlimit
                Client.ReceiveTimeout = Zeitlimit
                Dim Verbindung As NetworkStream = Client.GetStream()
                Verbindung.Write(Befehl, 0, Befehl.Length)
                Using Puffer As New IO.MemoryStream()
                    Verbindung.CopyTo(Puffer)
                    If Puffer.Length = 0 Then Throw New IO.EndOfStreamException()
                    Antwort = Puffer.ToArray()
                End Using
            End Using
        Catch ex As Exception
            Fehler = 1
            If deu_eng Then
                MsgBox("Keine Verbindung zum Gerät """ & Host & """! Bitte IP-Adresse oder Hostname und Netzwerk prüfen.", MsgBoxStyle.Information)
            Else
                MsgBox("No connection to the device """ & Host & """! Please check IP address or host name and network.", MsgBoxStyle.Information)
            End If
        End Try
    End Sub

    ''' <summary>Wert = High * 256 + Low.</summary>
    Public Sub Doppelbyte(ByVal High As Byte, ByVal Low As Byte, ByRef Wert As Integer)
        Wert = CInt(High) * 256 + Low
    End Sub

    ''' <summary>Writes the settings of Form1 into Konfig_Daten.</summary>
    Public Sub Datei_Schreiben()
        Schreiben(Form1)
        Konfig_Daten(199) = Ausgang1_1
        Konfig_Daten(200) = Ausgang2_2
        Konfig_Daten(201) = Ausgang3_3
        Konfig_Daten(202) = Ausgang4_4
        Konfig_Daten(203) = Ausgang8_11_Eins_Zwei_4
    End Sub

    ''' <summary>Puts the settings in Konfig_Daten into Form1.</summary>
    Public Sub Datei_Lesen()
        Lesen(Form1)
        Ausgang1_1 = Konfig_Daten(199)
        Ausgang2_2 = Konfig_Daten(200)
        Ausgang3_3 = Konfig_Daten(201)
        Ausgang4_4 = Konfig_Daten(202)
        Ausgang8_11_Eins_Zwei_4 = Konfig_Daten(203)
    End Sub

    ''' <summary>Writes the settings of Multi41 into Konfig_Daten.</summary>
    Public Sub Datei_Schreiben_4()
        Schreiben(Multi41)
    End Sub

    ''' <summary>Puts the settings in Konfig_Daten into Multi41. Its output lists set Aus1-Aus4.</summary>
    Public Sub Datei_Lesen_4()
        Lesen(Multi41)
    End Sub

    Private Sub Schreiben(Fenster As Form)
        For i = 0 To Einstellungen.Length - 1
            Dim Gefunden() As Control = Fenster.Controls.Find(Einstellungen(i), True)
            If Gefunden.Length = 0 Then Continue For
            Dim Wert As Integer
            If TypeOf Gefunden(0) Is ComboBox Then
                Wert = CType(Gefunden(0), ComboBox).SelectedIndex
            ElseIf TypeOf Gefunden(0) Is RadioButton Then
                Wert = If(CType(Gefunden(0), RadioButton).Checked, 1, 0)
            Else
                Dim Feld = CType(Gefunden(0), NumericUpDown)
                Wert = Feld.Value * 10 ^ Feld.DecimalPlaces
            End If
            Konfig_Daten(1 + 3 * i) = If(Wert < 0, 1, 0)
            Konfig_Daten(2 + 3 * i) = Math.Abs(Wert) \ 256
            Konfig_Daten(3 + 3 * i) = Math.Abs(Wert) Mod 256
        Next
    End Sub

    Private Sub Lesen(Fenster As Form)
        For i = 0 To Einstellungen.Length - 1
            Dim Gefunden() As Control = Fenster.Controls.Find(Einstellungen(i), True)
            If Gefunden.Length = 0 Then Continue For
            Dim Wert As Integer
            Doppelbyte(Konfig_Daten(2 + 3 * i), Konfig_Daten(3 + 3 * i), Wert)
            If Konfig_Daten(1 + 3 * i) = 1 Then Wert = -Wert
            If TypeOf Gefunden(0) Is ComboBox Then
                CType(Gefunden(0), ComboBox).SelectedIndex = Wert
            ElseIf TypeOf Gefunden(0) Is RadioButton Then
                Dim Partner As String = Einstellungen(i).Replace("_eins", "_zwei").Replace("L_N", "L_L")
                CType(Fenster.Controls.Find(If(Wert = 1, Einstellungen(i), Partner), True)(0), RadioButton).Checked = True
            Else
                Dim Feld = CType(Gefunden(0), NumericUpDown)
                Feld.Value = Wert / 10 ^ Feld.DecimalPlaces
            End If
        Next
    End Sub

End Module
