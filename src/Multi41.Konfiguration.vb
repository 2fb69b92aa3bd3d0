' Handles the configuration page of the Multi41 form. The selection handlers for network type,
' current ranges, frequency and pulse outputs keep dependent inputs enabled, visible and within
' range, and the menu items open PDF help files chosen by language and Gerätetyp. Reading and
' sending both pass the shared Konfig_Daten buffer through TCP_Connect and compare a 16-bit byte
' sum with the checksum the device returns, shifted by 1 for Gerätetyp 2 and by 2 for Gerätetyp 3.
' ProgressBar1 is shown while that sum is built. A successful read fills the serial number and
' calibration boxes from bytes 204 to 211.
Imports System.Threading

Partial Public Class Multi41
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The start and end frequency inputs are tied together by NumericUpDown_AnFreq_ValueChanged.
    ''' </summary>
    Friend WithEvents NumericUpDown_EndFreq As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnFreq As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label7 holds the connection warning, which only network type index 2 makes visible.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shown while the read and send handlers build their checksums, and reset to 0 and hidden when
    ''' those checks finish.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

    ''' <summary>
    ''' Re-enables the phase controls first so that each selection starts from the same state, and
    ''' each case then disables or relabels only what it needs. An index outside 0 to 3, such as -1
    ''' when nothing is selected, leaves everything enabled and changes nothing else. Primärspg is
    ''' copied into the phase voltages only while ComboBox_Eingangsspg is not at index 0.
    ''' </summary>
    Private Sub ComboBox_Netzart_Auswahl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Netzart_Auswahl.SelectedIndexChanged
        RadioButton_L_L.Enabled = True
        RadioButton_L_N.Enabled = True
        NumericUpDown_SpgL2.Enabled = True
        NumericUpDown_SpgL3.Enabled = True
        NumericUpDown_StromL2.Enabled = True
        NumericUpDown_StromL3.Enabled = True

        If ComboBox_Netzart_Auswahl.SelectedIndex = 1 Then                                          ' L-N
            Label7.Visible = False
            RadioButton_L_N.Checked = True
            RadioButton_L_L.Checked = False
            Label159.Text = "L1-N"                                                                                  ' Kanalzuordnung
            Label160.Text = "L2-N"
            Label161.Text = "L3-N"
            If ComboBox_Eingangsspg.SelectedIndex <> 0 Then
                NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL2.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL3.Value = NumericUpDown_Primärspg.Value
            End If
        ElseIf ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then                                       ' 1ph nur L1-N
            ' Single-phase: only L1 stays editable, and the L-L/L-N choice is locked to L-N.
            Label7.Visible = False
            Label159.Text = "L1-N"                                                                                 ' Kanalzuordnung
            Label160.Text = "L2-N"
            Label161.Text = "L3-N"
            RadioButton_L_N.Checked = True
            RadioButton_L_L.Checked = False
            RadioButton_L_L.Enabled = False
            RadioButton_L_N.Enabled = False
            NumericUpDown_SpgL2.Enabled = False
            NumericUpDown_SpgL3.Enabled = False
            NumericUpDown_StromL2.Enabled = False
            NumericUpDown_StromL3.Enabled = False
            If ComboBox_Eingangsspg.SelectedIndex <> 0 Then
                NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
            End If
        ElseIf ComboBox_Netzart_Auswahl.SelectedIndex = 2 Then                                   ' L-L
            ' Only the L-L case shows the warning; deu_eng True selects the German text.
            Label7.Visible = True
            If deu_eng Then
                Label7.Text = "Achtung! Bitte Anschluss beachten (2 Stromwandler)!"
            Else
                Label7.Text = "Caution! Please note connection (2 current transformers)!"
            End If
            RadioButton_L_N.Checked = False
            RadioButton_L_L.Checked = True
            ' The channel labels switch to line-to-line pairs in cyclic order.
            Label159.Text = "L1-L2"                                                                                  ' Kanalzuordnung
            Label160.Text = "L2-L3"
            Label161.Text = "L3-L1"
            If ComboBox_Eingangsspg.SelectedIndex <> 0 Then
                NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL2.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL3.Value = NumericUpDown_Primärspg.Value
            End If
        ElseIf ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then                                   ' L-Nulljleiter
            ' Index 3 leaves the radio buttons and channel labels as the previous selection set
            ' them, still enabled by the reset above, and locks only the L2 and L3 currents.
            Label7.Visible = False
            NumericUpDown_StromL2.Enabled = False
            NumericUpDown_StromL3.Enabled = False
            If ComboBox_Eingangsspg.SelectedIndex <> 0 Then
                NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL2.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL3.Value = NumericUpDown_Primärspg.Value
            End If
        End If


    End Sub


    ''' <summary>
    ''' Requests the configuration with the single command byte 33 and checks the reply before
    ''' showing the serial number and calibration dates. TCP_Connect fills Konfig_Daten and reports
    ''' failure through iFehler. The sum covers indexes 0 to 211, and Doppelbyte combines bytes 212
    ''' and 213 into iGerätePrüfsumme, so Konfig_Daten needs at least 214 elements for these indexes
    ''' to exist.
    ''' </summary>
    Private Sub Konfig_Lesen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonKonfig_Lesen.Click

        Dim aBefehl() As Byte = {33}

        Dim iFehler As Integer
        Dim iIndex As Integer
        Dim iGerätePrüfsumme As Integer
        Dim iPrüfsumme As UShort = 0
        Dim strJahr As String = ""

        TextBox_Seriennr.Clear()
        TextBox_LetzteKal.Clear()
        TextBox_NächstKal.Clear()

        ' Konfigurationsdaten senden und empfangen

        iFehler = 0
        iPrüfsumme = 0

        TCP_Connect(aBefehl, Konfig_Daten, iFehler)            ' Gerät anlernen und Konfig_Daten() lesen

        ' iFehler > 0 signals a communication failure. The text boxes were cleared before the
        ' request, so they stay empty.
        If iFehler > 0 Then Exit Sub

        ' Prüfsumme aus den Empfangsdatem errechnen
        ProgressBar1.Visible = True
        ' Maximum is the buffer length, but only 212 steps are added, so the bar can stop short of
        ' full. At 15 ms per step, the loop pauses the calling thread for about 3.2 seconds.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = Konfig_Daten.Length
        ProgressBar1.Value = 0

        For iIndex = 0 To 211
            ' At most 212 bytes of 255 each sum to 54060, which stays within the UShort range.
            iPrüfsumme += Konfig_Daten(iIndex)

            If ProgressBar1.Value < ProgressBar1.Maximum Then
                ProgressBar1.Value += 1
                Thread.Sleep(15)
            End If

        Next

        Doppelbyte(Konfig_Daten(212), Konfig_Daten(213), iGerätePrüfsumme)

        ' Prüfsumme überprüfen
        If Gerätetyp = 2 Then                    ' MU

            ' A type 2 device must report the plain sum plus 1. A match with the plain sum or with
            ' sum plus 2 ends the read with the wrong-type message. Example: with a sum of 1000, a
            ' device value of 1001 passes after the +1 adjustment, 1000 or 1002 gives the
            ' wrong-type message, and 1005 reaches the transmission error below.
            If iGerätePrüfsumme = iPrüfsumme Then
                If deu_eng Then
                    MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
                Else
                    MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
                End If
                ProgressBar1.Visible = False
                ProgressBar1.Value = 0
                Exit Sub
            End If

            If iGerätePrüfsumme = iPrüfsumme + 2 Then
                If deu_eng Then
                    MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
                Else
                    MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
                End If
                ProgressBar1.Visible = False
                ProgressBar1.Value = 0
                Exit Sub
            Else
                iPrüfsumme = CType(iPrüfsumme + 1, UShort)             ' Bereinigung der Prüfsumme
            End If

        ElseIf Gerätetyp = 3 Then               ' MUT

            ' Mirror of the type 2 case with the offsets swapped: the device must report sum plus
            ' 2, and a plain sum or sum plus 1 means the wrong type.
            If iGerätePrüfsumme = iPrüfsumme Then
                If deu_eng Then
                    MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
                Else
                    MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
                End If
                ProgressBar1.Visible = False
                ProgressBar1.Value = 0
                Exit Sub
            End If

            If iGerätePrüfsumme = iPrüfsumme + 1 Then
                If deu_eng Then
                    MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
                Else
                    MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
                End If
                ProgressBar1.Visible = False
                ProgressBar1.Value = 0
                Exit Sub
            Else
                iPrüfsumme = CType(iPrüfsumme + 2, UShort)            ' Bereinigung der Prüfsumme
            End If

        End If

        ' For a Gerätetyp other than 2 or 3 no offset is applied, so the device value must equal
        ' the plain sum.
        If iGerätePrüfsumme <> iPrüfsumme Then
            If deu_eng Then
                MsgBox("Fehler bei der Datenübertragung! Bitte versuchen Sie es noch einmal.", MsgBoxStyle.Information)
            Else
                MsgBox("Error in the data transmission! Please try  again.", MsgBoxStyle.Information)
            End If

            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            Exit Sub
        End If

        ' Runs only after the checksum has matched, before the text boxes are filled.
        Datei_Lesen_4()

        ' Bytes 204 to 211 hold eight ASCII characters: four for the serial number, two for the
        ' month and two for the year of the last calibration.
        Dim strGerätedaten As String = System.Text.Encoding.ASCII.GetString(Konfig_Daten, 204, 8)

        TextBox_Seriennr.Text = strGerätedaten.Substring(0, 4)                           'Serien_Nr

        ' Example: the characters "12340523" give serial 1234 and a last calibration of 05.2023.
        TextBox_LetzteKal.Text = strGerätedaten.Substring(4, 2) + "." + "20" + strGerätedaten.Substring(6, 2)

        strJahr += strGerätedaten.Substring(6, 2)

        ' The next calibration is two years on, so year "23" becomes 2025 and shows as 05.2025. CInt
        ' throws if the two year characters are not digits.
        strJahr = CStr(2000 + CInt(strJahr) + 2)                                                                              'Bei Neustart generell nächstes  Kalibrierdatum aktuelles Jahr+2

        TextBox_NächstKal.Text = strGerätedaten.Substring(4, 2) + "." + strJahr

        ProgressBar1.Visible = False
        ProgressBar1.Value = 0

    End Sub

    ''' <summary>
    ''' Show opens Form2 without waiting for it to close, so this form stays usable meanwhile.
    ''' </summary>
    Private Sub Konfig_Senden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonKonfig_Senden.Click

        Form2.Show()

    End Sub

    ''' <summary>
    ''' Sets the range of NumericUpDown_StromL1 from the L1 range choice and ComboBox_Eingangsstrom.
    ''' With index 0, the minimum is 1, or 2 for Eingangsstrom 1 or 3, and the maximum is 20 for
    ''' Eingangsstrom 1 or below, else 10000. Any other index gives a maximum of 10000 and a minimum
    ''' of 300 for Eingangsstrom 0 or 2, or 2000 for 1 or 3. Example: index 1 with Eingangsstrom 3
    ''' allows 2000 to 10000.
    ''' </summary>
    Private Sub ComboBox_StromL1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_StromL1.SelectedIndexChanged

        If ComboBox_StromL1.SelectedIndex = 0 Then

            ' NumericUpDown clamps its Value into each new range, so a current value of 500
            ' becomes 20 once this branch lowers the maximum.
            NumericUpDown_StromL1.Minimum = 1

            Select Case ComboBox_Eingangsstrom.SelectedIndex
                Case = 1, 3
                    NumericUpDown_StromL1.Minimum = 2
            End Select

            If ComboBox_Eingangsstrom.SelectedIndex <= 1 Then
                NumericUpDown_StromL1.Maximum = 20
            Else
                NumericUpDown_StromL1.Maximum = 10000
            End If

        Else

            ' An Eingangsstrom index outside 0 to 3 matches no case below and keeps the previous
            ' minimum.
            NumericUpDown_StromL1.Maximum = 10000

            Select Case ComboBox_Eingangsstrom.SelectedIndex

                Case = 0, 2
                    NumericUpDown_StromL1.Minimum = 300
                Case = 1, 3
                    NumericUpDown_StromL1.Minimum = 2000

            End Select

        End If

    End Sub


    ''' <summary>
    ''' Same rules as the L1 handler, applied to NumericUpDown_StromL2 from ComboBox_StromL2.
    ''' </summary>
    Private Sub ComboBox_StromL2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_StromL2.SelectedIndexChanged

        If ComboBox_StromL2.SelectedIndex = 0 Then

            NumericUpDown_StromL2.Minimum = 1

            Select Case ComboBox_Eingangsstrom.SelectedIndex
                Case = 1, 3
                    NumericUpDown_StromL2.Minimum = 2
            End Select

            If ComboBox_Eingangsstrom.SelectedIndex <= 1 Then
                NumericUpDown_StromL2.Maximum = 20
            Else
                NumericUpDown_StromL2.Maximum = 10000
            End If

        Else

            NumericUpDown_StromL2.Maximum = 10000

            Select Case ComboBox_Eingangsstrom.SelectedIndex

                Case = 0, 2
                    NumericUpDown_StromL2.Minimum = 300
                Case = 1, 3
                    NumericUpDown_StromL2.Minimum = 2000

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Same rules as the L1 handler, applied to NumericUpDown_StromL3 from ComboBox_StromL3.
    ''' </summary>
    Private Sub ComboBox_StromL3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_StromL3.SelectedIndexChanged

        If ComboBox_StromL3.SelectedIndex = 0 Then

            NumericUpDown_StromL3.Minimum = 1

            Select Case ComboBox_Eingangsstrom.SelectedIndex
                Case = 1, 3
                    NumericUpDown_StromL3.Minimum = 2
            End Select

            If ComboBox_Eingangsstrom.SelectedIndex <= 1 Then
                NumericUpDown_StromL3.Maximum = 20
            Else
                NumericUpDown_StromL3.Maximum = 10000
            End If

        Else

            NumericUpDown_StromL3.Maximum = 10000

            Select Case ComboBox_Eingangsstrom.SelectedIndex

                Case = 0, 2
                    NumericUpDown_StromL3.Minimum = 300
                Case = 1, 3
                    NumericUpDown_StromL3.Minimum = 2000

            End Select

        End If

    End Sub


    ''' <summary>
    ''' Example: a start of 45 makes 55 the lowest end frequency, and an end value below that is
    ''' raised to 55 by the NumericUpDown.
    ''' </summary>
    Private Sub NumericUpDown_AnFreq_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_AnFreq.ValueChanged

        NumericUpDown_EndFreq.Minimum = NumericUpDown_AnFreq.Value + 10
    End Sub

    ''' <summary>
    ''' Opens the general PDF manual for the selected language. On Error sends any failure from
    ''' ShowHelp to Fehler, and Exit Sub keeps the success path from reaching the message.
    ''' </summary>
    Private Sub InhaltToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InhaltToolStripMenuItem.Click
        On Error GoTo Fehler
        If deu_eng Then
            Help.ShowHelp(Me, "Exx-Software-deutsch.pdf")
        Else
            Help.ShowHelp(Me, "Exx-Software-english.pdf")
        End If
        Exit Sub

        '++++++++++++++++++ Fehler abfangen ++++++++++++++++++++++++++++++++++++++++++++++++++
Fehler:
        If deu_eng Then
            MsgBox("*.pdf Datei kann nicht geöffnet werden!", MsgBoxStyle.Information, "")
        Else
            MsgBox("*.pdf File cannot be opened!", MsgBoxStyle.Information, "")
        End If


    End Sub

    ''' <summary>
    ''' Picks the connection PDF: Gerätetyp 2 gets the E4 files and any other type the other files,
    ''' each in German when deu_eng is True.
    ''' </summary>
    Private Sub IndexToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndexToolStripMenuItem.Click
        On Error GoTo Fehler
        If Gerätetyp = 2 Then
            If deu_eng Then
                Help.ShowHelp(Me, "Multi-E4-MU_Anschluss_deutsch.pdf")
            Else
                Help.ShowHelp(Me, "Multi-E4-MU_Connection_englisch.pdf")
            End If
        Else
            If deu_eng Then
                Help.ShowHelp(Me, "Multi-E-MU_Anschluss_deutsch.pdf")
            Else
                Help.ShowHelp(Me, "Multi-E-MU_Connection_englisch.pdf")
            End If
        End If
        Exit Sub
        '++++++++++++++++++ Fehler abfangen ++++++++++++++++++++++++++++++++++++++++++++++++++
Fehler:
        If deu_eng Then
            MsgBox("*.pdf Datei kann nicht geöffnet werden!", MsgBoxStyle.Information, "")
        Else
            MsgBox("*.pdf File cannot be opened!", MsgBoxStyle.Information, "")
        End If
    End Sub

    ''' <summary>
    ''' Same selection as the connection help, applied to the device manual files.
    ''' </summary>
    Private Sub SuchenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SuchenToolStripMenuItem.Click
        On Error GoTo Fehler
        If Gerätetyp = 2 Then
            If deu_eng Then
                Help.ShowHelp(Me, "Multi-E4-MUdeutsch.pdf")
            Else
                Help.ShowHelp(Me, "Multi-E4-MUenglisch.pdf")
            End If
        Else
            If deu_eng Then
                Help.ShowHelp(Me, "Multi-E-MUdeutsch.pdf")
            Else
                Help.ShowHelp(Me, "Multi-E-MUenglisch.pdf")
            End If
        End If
        Exit Sub
        '++++++++++++++++++ Fehler abfangen ++++++++++++++++++++++++++++++++++++++++++++++++++
Fehler:
        If deu_eng Then
            MsgBox("*.pdf Datei kann nicht geöffnet werden!", MsgBoxStyle.Information, "")
        Else
            MsgBox("*.pdf File cannot be opened!", MsgBoxStyle.Information, "")
        End If

    End Sub

    ''' <summary>
    ''' Sends the configuration and compares the checksum in the reply with a local sum, retrying
    ''' from Neu after a wrong-type result or a mismatch. Unlike the read, the sum covers the whole
    ''' Konfig_Daten buffer, including the zeroed bytes 204 to 215, and the device checksum comes
    ''' from the reply rather than from the data.
    ''' </summary>
    Private Sub KonfigSendenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KonfigSendenToolStripMenuItem.Click

        Dim iFehler As Integer
        Dim iIndex As Integer
        Dim iGerätePrüfsumme As Integer
        Dim iPrüfsumme As UShort = 0
        ' abAntwort has 257 elements, indexes 0 to 256.
        Dim abAntwort(256) As Byte
        Dim iVersuche As Integer

        iVersuche = 0

' Retry point: each attempt rewrites the file, resends and rechecks. iVersuche is shared by the type
' checks and the plain checksum check, so at most three attempts run in total.
Neu:
        iPrüfsumme = 0
        ' Datei_Kennung is set before each write so that only a 10 left by this attempt's
        ' Datei_Schreiben or Datei_Schreiben_4 stops it; that stop ends at Abbruch without a
        ' message.
        Datei_Kennung = 12

        ' Gerätetyp 1 uses Datei_Schreiben; every other type uses Datei_Schreiben_4.
        If Gerätetyp = 1 Then
            Datei_Schreiben()                          ' Datei "kanal_offset_daten" löschen
        Else
            Datei_Schreiben_4()                          ' Datei "kanal_offset_daten" löschen
        End If


        If Datei_Kennung = 10 Then  'konnte die alte Datei nicht gelöscht werden
            GoTo Abbruch
        Else

            Konfig_Daten(0) = 66    'Konfiguration in die Datei "kanal_offset_daten" schreiben

        End If

        iFehler = 0
        ' Bytes 204 to 215 are cleared before sending, so the serial and calibration area and
        ' bytes 212 and 213 go out as zero and add nothing to the sum below.
        Konfig_Daten(204) = 0
        Konfig_Daten(205) = 0
        Konfig_Daten(206) = 0
        Konfig_Daten(207) = 0
        Konfig_Daten(208) = 0
        Konfig_Daten(209) = 0
        Konfig_Daten(210) = 0
        Konfig_Daten(211) = 0
        Konfig_Daten(212) = 0
        Konfig_Daten(213) = 0
        Konfig_Daten(214) = 0
        Konfig_Daten(215) = 0

        TCP_Connect(Konfig_Daten, abAntwort, iFehler)          ' Konfigurationsdaten senden

        ' A communication error ends the method silently at Abbruch.
        If iFehler > 0 Then GoTo Abbruch   'Kommunikationsfehler


        ' Prüfsumme aus den Empfangsdatem errechnen
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = Konfig_Daten.Length
        ProgressBar1.Value = 0

        ' The device replies with its checksum in the first two bytes of abAntwort.
        Doppelbyte(abAntwort(0), abAntwort(1), iGerätePrüfsumme)


        For iIndex = 0 To Konfig_Daten.Length - 1
            ' Sum and progress advance together, one step per byte, so the bar reaches Maximum
            ' when the loop ends.
            iPrüfsumme += Konfig_Daten(iIndex)
            If ProgressBar1.Value < ProgressBar1.Maximum Then
                ProgressBar1.Value += 1
                Thread.Sleep(15)
            End If
        Next

        ' Prüfsumme überprüfen
        If Gerätetyp = 2 Then
            ' Same offsets as in the read: type 2 expects sum plus 1, so a plain sum or sum plus 2
            ' counts as the wrong type. Each such result uses up an attempt and, until iVersuche
            ' passes 2, restarts at Neu with the file rewritten and the data resent.
            If iGerätePrüfsumme = iPrüfsumme Then

                iVersuche = iVersuche + 1
                If iVersuche > 2 Then
                    If deu_eng Then
                        MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
                    Else
                        MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
                    End If
                    ProgressBar1.Visible = False
                    ProgressBar1.Value = 0
                    Exit Sub
                Else
                    GoTo Neu
                End If
            ElseIf iGerätePrüfsumme = iPrüfsumme + 2 Then
                iVersuche = iVersuche + 1
                If iVersuche > 2 Then
                    If deu_eng Then
                        MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
                    Else
                        MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
                    End If
                    ProgressBar1.Visible = False
                    ProgressBar1.Value = 0
                    Exit Sub
                Else
                    GoTo Neu
                End If
            Else
                iPrüfsumme = CType(iPrüfsumme + 1, UShort)
            End If

        ElseIf Gerätetyp = 3 Then

            ' Type 3 expects sum plus 2; a plain sum or sum plus 1 uses up an attempt in the same
            ' way.
            If iGerätePrüfsumme = iPrüfsumme Then
                iVersuche = iVersuche + 1
                If iVersuche > 2 Then
                    If deu_eng Then
                        MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
                    Else
                        MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
                    End If
                    ProgressBar1.Visible = False
                    ProgressBar1.Value = 0
                    Exit Sub
                Else
                    GoTo Neu
                End If
            ElseIf iGerätePrüfsumme = iPrüfsumme + 1 Then
                iVersuche = iVersuche + 1
                If iVersuche > 2 Then
                    If deu_eng Then
                        MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
                    Else
                        MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
                    End If
                    ProgressBar1.Visible = False
                    ProgressBar1.Value = 0
                    Exit Sub
                Else
                    GoTo Neu
                End If
            Else
                iPrüfsumme = CType(iPrüfsumme + 2, UShort)
            End If
        End If

        ' Example: mismatches on the first and second attempts raise iVersuche to 1 and 2 and
        ' retry; a third mismatch makes it 3 and ends at Ende with the transmission message.
        If iGerätePrüfsumme <> iPrüfsumme Then
            iVersuche = iVersuche + 1
            If iVersuche > 2 Then
                GoTo Ende
            Else
                GoTo Neu
            End If
        End If

        GoTo Fertig

' Ende falls through to Fertig, so the progress bar is reset after the error message.
Ende:
        If deu_eng Then
            MsgBox("Fehler bei der Datenübertragung! Bitte versuchen Sie es noch einmal.", MsgBoxStyle.Information)
        Else
            MsgBox("Error in the data transmission! Please try  again.", MsgBoxStyle.Information)
        End If
Fertig:
        ProgressBar1.Value = 0
        ProgressBar1.Visible = False
' Abbruch is reached directly only on a file or communication failure, and it skips the progress
' bar reset.
Abbruch:

    End Sub

    ''' <summary>
    ''' Switches the first pulse output between percent entry (index above 0, with NumericUpDown_G1
    ''' and ComboBox_G1Min) and pulses per kWh (index 0 or no selection, with NumericUpDown_KWH).
    ''' deu_eng False picks the English unit text.
    ''' </summary>
    Private Sub ComboBox_G1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_G1.SelectedIndexChanged

        If ComboBox_G1.SelectedIndex > 0 Then         ' Prozent
            Label155.Text = "%"
            NumericUpDown_KWH.Visible = False
            NumericUpDown_G1.Visible = True
            Label167.Visible = True
            ComboBox_G1Min.Visible = True
        Else
            If deu_eng = False Then
                Label155.Text = "Impulses / kWh"
            Else
                Label155.Text = "Impulse / kWh"
            End If

            NumericUpDown_KWH.Visible = True
            NumericUpDown_G1.Visible = False
            Label167.Visible = False
            ComboBox_G1Min.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same switch for the second output, with kvarh in place of kWh and NumericUpDown_KVARH,
    ''' NumericUpDown_G2 and ComboBox_G2Min as the toggled controls.
    ''' </summary>
    Private Sub ComboBox_G2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_G2.SelectedIndexChanged

        If ComboBox_G2.SelectedIndex > 0 Then         ' Prozent
            Label158.Text = "%"
            NumericUpDown_KVARH.Visible = False
            NumericUpDown_G2.Visible = True
            Label168.Visible = True
            ComboBox_G2Min.Visible = True
        Else
            If deu_eng = False Then
                Label158.Text = "Impulses / kvarh"
            Else
                Label158.Text = "Impulse / kvarh"
            End If
            NumericUpDown_KVARH.Visible = True
            NumericUpDown_G2.Visible = False
            Label168.Visible = False
            ComboBox_G2Min.Visible = False
        End If

    End Sub


End Class
