' Keeps the input controls of the configuration form consistent with one another and exchanges a
' configuration block with the device. Value and selection handlers derive dependent values, such
' as a displayed value that is half the mA setting, copying primary values into the per-phase
' fields, and tightening Minimum/Maximum ranges. The grid-type selection decides which phase and
' output controls stay enabled. Reading and sending both go through TCP_Connect and compare a
' 16-bit byte sum against a total carried in the data. The shared Konfig_Daten buffer is filled by
' a read and by Datei_Schreiben/Datei_Schreiben_4 before a send, and deu_eng selects the message
' language throughout.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Shows the end value divided by two as text, formatted with the current culture; for example
    ''' 20 gives "10" and 5 gives "2.5" or "2,5".
    ''' </summary>
    Private Sub NumericUpDown_EndMAA10_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_EndMAA10.ValueChanged
        TextBox_EndVoltA10.Text = CStr(NumericUpDown_EndMAA10.Value / 2)
    End Sub

    ''' <summary>
    ''' Besides the halved display, this keeps the A11 end value above the start value while
    ''' RadioButton_A11_eins is checked.
    ''' </summary>
    Private Sub NumericUpDown_AnMAA11_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_AnMAA11.ValueChanged
        TextBox_AnVoltA11.Text = CStr(NumericUpDown_AnMAA11.Value / 2)
        If RadioButton_A11_eins.Checked Then
            ' For example, start 4 makes the end minimum 5. A NumericUpDown whose Minimum rises
            ' above its Value takes the new Minimum as its Value, which in turn refreshes
            ' TextBox_EndVoltA11.
            NumericUpDown_EndMAA11.Minimum = NumericUpDown_AnMAA11.Value + 1
        Else
            ' This is only re-evaluated when the start value changes, so toggling the radio button
            ' alone does not lower the end minimum until the start value moves.
            NumericUpDown_EndMAA11.Minimum = 1
        End If
    End Sub

    Private Sub NumericUpDown_EndMAA11_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_EndMAA11.ValueChanged
        TextBox_EndVoltA11.Text = CStr(NumericUpDown_EndMAA11.Value / 2)
    End Sub

    ''' <summary>
    ''' Resetting each current combo box to index 0 first means that, when the index actually
    ''' changes, its handler installs the index-0 range before the value is copied.
    ''' </summary>
    Private Sub NumericUpDown_Primärstrom_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Primärstrom.ValueChanged
        ComboBox_StromL1.SelectedIndex = 0
        ComboBox_StromL2.SelectedIndex = 0
        ComboBox_StromL3.SelectedIndex = 0
        ' Each assignment requires the primary value to lie inside that phase control's
        ' Minimum..Maximum; NumericUpDown rejects values outside it with an exception.
        NumericUpDown_StromL1.Value = NumericUpDown_Primärstrom.Value
        NumericUpDown_StromL2.Value = NumericUpDown_Primärstrom.Value
        NumericUpDown_StromL3.Value = NumericUpDown_Primärstrom.Value
    End Sub

    Private Sub NumericUpDown_Primärspg_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Primärspg.ValueChanged
        ' Copies the primary voltage into all three phase fields, with the same range requirement
        ' as the current fields above.
        NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
        NumericUpDown_SpgL2.Value = NumericUpDown_Primärspg.Value
        NumericUpDown_SpgL3.Value = NumericUpDown_Primärspg.Value
    End Sub

    ''' <summary>
    ''' Renames the six phase captions between phase-to-neutral and phase-to-phase form, and shows
    ''' Label169 only in the L-L case.
    ''' </summary>
    Private Sub RadioButton_L_N_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_L_N.CheckedChanged
        If RadioButton_L_N.Checked Then
            Label159.Text = "L1-N"
            Label160.Text = "L2-N"
            Label161.Text = "L3-N"
            Label162.Text = "L1-N"
            Label163.Text = "L2-N"
            Label164.Text = "L3-N"
            Label169.Visible = False
        Else
            Label159.Text = "L1-L2"
            Label160.Text = "L2-L3"
            Label161.Text = "L3-L1"
            Label162.Text = "L1-L2"
            Label163.Text = "L2-L3"
            Label164.Text = "L3-L1"
            Label169.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Everything is first re-enabled so that leaving the single-phase or index-3 selection
    ''' restores controls disabled earlier; each branch then disables what does not apply. With no
    ''' selection (index -1), only this enabling happens.
    ''' </summary>
    Private Sub ComboBox_Netzart_Auswahl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Netzart_Auswahl.SelectedIndexChanged
        RadioButton_L_L.Enabled = True
        RadioButton_L_N.Enabled = True
        NumericUpDown_SpgL2.Enabled = True
        NumericUpDown_SpgL3.Enabled = True
        NumericUpDown_AnMAA5.Enabled = True
        NumericUpDown_EndMAA5.Enabled = True
        TextBox_AnVoltA5.Enabled = True
        TextBox_EndVoltA5.Enabled = True
        NumericUpDown_AnMAA6.Enabled = True
        NumericUpDown_EndMAA6.Enabled = True
        TextBox_AnVoltA6.Enabled = True
        TextBox_EndVoltA6.Enabled = True
        NumericUpDown_StromL2.Enabled = True
        NumericUpDown_StromL3.Enabled = True
        NumericUpDown_AnMAA2.Enabled = True
        NumericUpDown_EndMAA2.Enabled = True
        TextBox_AnVoltA2.Enabled = True
        TextBox_EndVoltA2.Enabled = True
        NumericUpDown_AnMAA3.Enabled = True
        NumericUpDown_EndMAA3.Enabled = True
        TextBox_AnVoltA3.Enabled = True
        TextBox_EndVoltA3.Enabled = True
        ' Setting RadioButton_L_N.Checked below also runs its CheckedChanged handler, which sets
        ' the same captions and Label169's visibility.
        If ComboBox_Netzart_Auswahl.SelectedIndex = 1 Then
            Label153.Visible = False
            RadioButton_L_N.Checked = True
            RadioButton_L_L.Checked = False
            Label159.Text = "L1-N"
            Label160.Text = "L2-N"
            Label161.Text = "L3-N"
            Label162.Text = "L1-N"
            Label163.Text = "L2-N"
            Label164.Text = "L3-N"
            ' The phase voltages are copied from the primary voltage only when
            ' ComboBox_Eingangsspg is not at index 0.
            If ComboBox_Eingangsspg.SelectedIndex <> 0 Then 'primär
                NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL2.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL3.Value = NumericUpDown_Primärspg.Value
            End If
        ElseIf ComboBox_Netzart_Auswahl.SelectedIndex = 2 Then
            Label153.Visible = True
            If D2XX_Unit_NET.deu_eng Then
                Label153.Text = "Achtung! Bitte Anschluss beachten (2 Stromwandler)!"
            Else
                Label153.Text = "Caution! Please note connection (2 current transformers)!"
            End If
            RadioButton_L_N.Checked = False
            RadioButton_L_L.Checked = True
            Label159.Text = "L1-L2"
            Label160.Text = "L2-L3"
            Label161.Text = "L3-L1"
            Label162.Text = "L1-L2"
            Label163.Text = "L2-L3"
            Label164.Text = "L3-L1"
            If ComboBox_Eingangsspg.SelectedIndex <> 0 Then 'primär
                NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL2.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL3.Value = NumericUpDown_Primärspg.Value
            End If
        ElseIf ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
            Label153.Visible = False
            RadioButton_L_N.Checked = True
            RadioButton_L_L.Checked = False
            Label159.Text = "L1-N"
            Label160.Text = "L2-N"
            Label161.Text = "L3-N"
            Label162.Text = "L1-N"
            Label163.Text = "L2-N"
            Label164.Text = "L3-N"
            RadioButton_L_L.Enabled = False '1 Phasig
            RadioButton_L_N.Enabled = False '1 Phasig
            NumericUpDown_SpgL2.Enabled = False
            NumericUpDown_SpgL3.Enabled = False
            NumericUpDown_AnMAA5.Enabled = False
            NumericUpDown_EndMAA5.Enabled = False
            TextBox_AnVoltA5.Enabled = False
            TextBox_EndVoltA5.Enabled = False
            NumericUpDown_AnMAA6.Enabled = False
            NumericUpDown_EndMAA6.Enabled = False
            TextBox_AnVoltA6.Enabled = False
            TextBox_EndVoltA6.Enabled = False
            NumericUpDown_StromL2.Enabled = False
            NumericUpDown_StromL3.Enabled = False
            NumericUpDown_AnMAA2.Enabled = False
            NumericUpDown_EndMAA2.Enabled = False
            TextBox_AnVoltA2.Enabled = False
            TextBox_EndVoltA2.Enabled = False
            NumericUpDown_AnMAA3.Enabled = False
            NumericUpDown_EndMAA3.Enabled = False
            TextBox_AnVoltA3.Enabled = False
            TextBox_EndVoltA3.Enabled = False
            If ComboBox_Eingangsspg.SelectedIndex <> 0 Then 'primär
                NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
            End If
        ElseIf ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
            Label153.Visible = False
            NumericUpDown_StromL2.Enabled = False 'für netzfrequenz nur L1 wählen
            NumericUpDown_StromL3.Enabled = False
            NumericUpDown_AnMAA2.Enabled = False
            NumericUpDown_EndMAA2.Enabled = False
            TextBox_AnVoltA2.Enabled = False
            TextBox_EndVoltA2.Enabled = False
            NumericUpDown_AnMAA3.Enabled = False
            NumericUpDown_EndMAA3.Enabled = False
            TextBox_AnVoltA3.Enabled = False
            TextBox_EndVoltA3.Enabled = False
            If ComboBox_Eingangsspg.SelectedIndex <> 0 Then 'primär
                NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL2.Value = NumericUpDown_Primärspg.Value
                NumericUpDown_SpgL3.Value = NumericUpDown_Primärspg.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switches the A8 start range between 0..4 and -20..0. Changing Minimum and Maximum clamps the
    ''' current value, so 3 becomes 0 when switching to -20..0.
    ''' </summary>
    Private Sub RadioButton_A8_eins_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_A8_eins.CheckedChanged
        If RadioButton_A8_eins.Checked Then
            NumericUpDown_AnMAA8.Minimum = 0
            NumericUpDown_AnMAA8.Maximum = 4
        Else
            NumericUpDown_AnMAA8.Minimum = -20
            NumericUpDown_AnMAA8.Maximum = 0
        End If
    End Sub

    ''' <summary>
    ''' Same range switch for the A9 start value.
    ''' </summary>
    Private Sub RadioButton_A9_eins_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_A9_eins.CheckedChanged
        If RadioButton_A9_eins.Checked Then
            NumericUpDown_AnMAA9.Minimum = 0
            NumericUpDown_AnMAA9.Maximum = 4
        Else
            NumericUpDown_AnMAA9.Minimum = -20
            NumericUpDown_AnMAA9.Maximum = 0
        End If
    End Sub

    ''' <summary>
    ''' Same range switch for the A10 start value.
    ''' </summary>
    Private Sub RadioButton_A10_eins_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_A10_eins.CheckedChanged
        If RadioButton_A10_eins.Checked Then
            NumericUpDown_AnMAA10.Minimum = 0
            NumericUpDown_AnMAA10.Maximum = 4
        Else
            NumericUpDown_AnMAA10.Minimum = -20
            NumericUpDown_AnMAA10.Maximum = 0
        End If
    End Sub

    ''' <summary>
    ''' Same range switch for A11. A value clamped here raises AnMAA11's ValueChanged, which
    ''' re-derives the A11 end minimum.
    ''' </summary>
    Private Sub RadioButton_A11_eins_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_A11_eins.CheckedChanged
        If RadioButton_A11_eins.Checked Then
            NumericUpDown_AnMAA11.Minimum = 0
            NumericUpDown_AnMAA11.Maximum = 4
        Else
            NumericUpDown_AnMAA11.Minimum = -20
            NumericUpDown_AnMAA11.Maximum = 0
        End If
    End Sub

#Region "Daten vom Gerät lesen"

    ''' <summary>
    ''' Sends the single read command byte and expects the configuration back in Konfig_Daten. The
    ''' reply must hold at least 214 bytes, because bytes 0..211 are summed and 212..213 carry the
    ''' expected total.
    ''' </summary>
    Private Sub Konfig_Lesen_Click(sender As Object, e As EventArgs) Handles ButtonKonfig_Lesen.Click
        Dim data() As Byte = {33}
        Dim TestTotal, Fehler As Integer
        Dim index As Integer
        Dim check As UShort = 0
        Dim year As String = ""
        TextBox_Seriennr.Clear()
        TextBox_LetzteKal.Clear()
        TextBox_NächstKal.Clear()
        Fehler = 0
        check = 0
        TCP_Connect(data, Konfig_Daten, Fehler)
        ' A connection error reported through Fehler ends the read before the progress bar is
        ' shown or any field is filled.
        If Fehler > 0 Then Exit Sub
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = Konfig_Daten.Length
        ProgressBar1.Value = 0

        ' The sum runs on the UI thread with a 15 ms pause per byte, so 212 bytes take roughly 3.2
        ' s. The UShort cannot overflow, because 212 × 255 = 54060.
        For index = 0 To 211
            check += Konfig_Daten(index)

            If ProgressBar1.Value < ProgressBar1.Maximum Then
                ProgressBar1.Value += 1
                Threading.Thread.Sleep(15)
            End If
        Next

        ' Doppelbyte joins the two total bytes into TestTotal. A total exactly 1 or 2 above the
        ' local sum is treated as the wrong device type; for example, a sum of 1000 against a
        ' total of 1001.
        Doppelbyte(Konfig_Daten(212), Konfig_Daten(213), TestTotal)
        If TestTotal = check + 1 Then
            If deu_eng Then
                MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", vbOKOnly Or vbInformation)
            Else
                MsgBox("Wrong type of device selected! Please close the program.", vbOKOnly Or vbInformation)
            End If
            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            Exit Sub
        End If
        If TestTotal = check + 2 Then
            If deu_eng Then
                MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", vbOKOnly Or vbInformation)
            Else
                MsgBox("Wrong type of device selected! Please close the program.", vbOKOnly Or vbInformation)
            End If
            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            Exit Sub
        End If

        ' Any other difference counts as a transmission error. Only an exact match continues to
        ' parse the data.
        If TestTotal <> check Then
            If deu_eng Then
                MsgBox("Fehler bei der Datenübertragung! Bitte versuchen Sie es noch einmal.", vbOKOnly Or vbInformation)
            Else
                MsgBox("Error in the data transmission! Please try  again.", vbOKOnly Or vbInformation)
            End If
            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            Exit Sub
        End If

        ' Datei_Lesen runs only after the total has matched, and before the serial and calibration
        ' fields are filled.
        Datei_Lesen()
        '....Seriennummer verarbeiten
        ' Bytes 204 to 211 hold eight ASCII characters: four for the serial number, two for the
        ' month, two for the year.
        Dim str = System.Text.Encoding.ASCII.GetString(Konfig_Daten, 204, 8) 'Konversion
        ' The first four characters form the serial number shown in the text box. The next line
        ' compares against that text box content.
        TextBox_Seriennr.Text = str.Substring(0, 4)
        ' For serial numbers 0001 to 0003, default output assignments are filled in, but only
        ' while both Ausgang1_1 and Ausgang2_2 are still 0, so existing values are kept.
        If TextBox_Seriennr.Text = "0001" Or TextBox_Seriennr.Text = "0002" Or TextBox_Seriennr.Text = "0003" Then
            If Ausgang1_1 = 0 And Ausgang2_2 = 0 Then 'MAA 5 und 6 sind nur für E4
                Ausgang1_1 = 10 '=MAA5 10  
                Ausgang2_2 = 18 '=MAA6 18
                Ausgang3_3 = 2  '=MAA2
                Ausgang4_4 = 6  '=MAA3
                Ausgang8_11_Eins_Zwei_4 = 9 '=8=eins  10=zwei 
            End If
        End If
        ' Builds month.year dates from characters 4..7; for example "0523" gives last calibration
        ' "05.2023" and next calibration "05.2025".
        TextBox_LetzteKal.Text = str.Substring(4, 2) + ".20" + str.Substring(6, 2)
        year += str.Substring(6, 2)
        ' CInt requires the two year characters to be numeric; otherwise the conversion throws and
        ' the remaining fields and progress-bar reset are skipped.
        year = CStr(2000 + CInt(year) + 2) 'nächstes Kalibrierjahr letztes + 2 Jahre
        TextBox_NächstKal.Text = str.Substring(4, 2) + "." + year
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
    End Sub
#End Region
#Region "Fixe Wandlerverhältnisse bei einphasig"

    ''' <summary>
    ''' Index 0 allows 1..20, with minimum 2 for input-current indices 1 and 3 and maximum 9999 for
    ''' indices above 1. Any other index allows 300..9999 (input-current indices 0 and 2) or
    ''' 2000..9999 (indices 1 and 3).
    ''' </summary>
    Private Sub ComboBox_StromL1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_StromL1.SelectedIndexChanged
        If ComboBox_StromL1.SelectedIndex = 0 Then
            NumericUpDown_StromL1.Minimum = 1
            Select Case ComboBox_Eingangsstrom.SelectedIndex
                Case 1, 3 '2A, 2.5A
                    NumericUpDown_StromL1.Minimum = 2
                Case Else
            End Select
            If ComboBox_Eingangsstrom.SelectedIndex > 1 Then
                NumericUpDown_StromL1.Maximum = 9999
            Else
                NumericUpDown_StromL1.Maximum = 20
            End If
        Else
            ' Maximum is raised before Minimum, so a minimum of 2000 never exceeds an old maximum
            ' of 20. For input-current indices other than 0..3, the previous minimum stays.
            NumericUpDown_StromL1.Maximum = 9999
            Select Case ComboBox_Eingangsstrom.SelectedIndex
                Case 0, 2
                    NumericUpDown_StromL1.Minimum = 300
                Case 1, 3
                    NumericUpDown_StromL1.Minimum = 2000
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same range rules as for L1, applied to the L2 current.
    ''' </summary>
    Private Sub ComboBox_StromL2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_StromL2.SelectedIndexChanged
        If ComboBox_StromL2.SelectedIndex = 0 Then
            NumericUpDown_StromL2.Minimum = 1
            Select Case ComboBox_Eingangsstrom.SelectedIndex
                Case 1, 3 '2A, 2.5A
                    NumericUpDown_StromL2.Minimum = 2
                Case Else
            End Select
            If ComboBox_Eingangsstrom.SelectedIndex > 1 Then
                NumericUpDown_StromL2.Maximum = 9999
            Else
                NumericUpDown_StromL2.Maximum = 20
            End If
        Else
            NumericUpDown_StromL2.Maximum = 9999
            Select Case ComboBox_Eingangsstrom.SelectedIndex
                Case 0, 2
                    NumericUpDown_StromL2.Minimum = 300
                Case 1, 3
                    NumericUpDown_StromL2.Minimum = 2000
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same range rules as for L1, applied to the L3 current.
    ''' </summary>
    Private Sub ComboBox_StromL3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_StromL3.SelectedIndexChanged
        If ComboBox_StromL3.SelectedIndex = 0 Then
            NumericUpDown_StromL3.Minimum = 1
            Select Case ComboBox_Eingangsstrom.SelectedIndex
                Case 1, 3 '2A, 2.5A
                    NumericUpDown_StromL3.Minimum = 2
                Case Else
            End Select
            If ComboBox_Eingangsstrom.SelectedIndex > 1 Then
                NumericUpDown_StromL3.Maximum = 9999
            Else
                NumericUpDown_StromL3.Maximum = 20
            End If
        Else
            NumericUpDown_StromL3.Maximum = 9999
            Select Case ComboBox_Eingangsstrom.SelectedIndex
                Case 0, 2
                    NumericUpDown_StromL3.Minimum = 300
                Case 1, 3
                    NumericUpDown_StromL3.Minimum = 2000
                Case Else
            End Select
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Keeps the end frequency at least 10 above the start; for example, start 45 makes the end
    ''' minimum 55 and lifts a lower end value to 55.
    ''' </summary>
    Private Sub NumericUpDown_AnFreq_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_AnFreq.ValueChanged
        NumericUpDown_EndFreq.Minimum = NumericUpDown_AnFreq.Value + 10
    End Sub

#Region "Hilfemenü"
    ''' <summary>
    ''' Hilfe - Inhalt - Anzeige
    ''' öffnet die pdf.Bedienungsanleitung
    ''' </summary>
    Private Sub InhaltToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles InhaltToolStripMenuItem.Click
        ' Any error while opening the manual jumps to Fehler and shows a message instead of
        ' propagating; Exit Sub keeps the success path out of that handler.
        On Error GoTo Fehler
        If deu_eng Then
            Help.ShowHelp(Me, "Exx-Software-deutsch.pdf")
        Else
            Help.ShowHelp(Me, "Exx-Software-english.pdf")
        End If
        Exit Sub
Fehler:
        If deu_eng Then
            MsgBox("*.pdf Datei kann nicht geöffnet werden!", vbOKOnly + vbInformation)
        Else
            MsgBox("*.pdf File cannot be opened!", vbOKOnly + vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' Opens the connection manual in the chosen language, with the same error handling.
    ''' </summary>
    Private Sub IndexToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IndexToolStripMenuItem.Click
        On Error GoTo Fehler
        If deu_eng Then
            Help.ShowHelp(Me, "Multi-E11-MU_Anschluss_deutsch.pdf")
        Else
            Help.ShowHelp(Me, "Multi-E11-MU_Connection_englisch.pdf")
        End If
        Exit Sub
Fehler:
        If deu_eng Then
            MsgBox("*.pdf Datei kann nicht geöffnet werden!", vbOKOnly + vbInformation)
        Else
            MsgBox("*.pdf File cannot be opened!", vbOKOnly + vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' Opens the device manual in the chosen language, with the same error handling.
    ''' </summary>
    Private Sub SuchenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SuchenToolStripMenuItem.Click
        On Error GoTo Fehler
        If deu_eng Then
            Help.ShowHelp(Me, "Multi-E11-MUdeutsch.pdf")
        Else
            Help.ShowHelp(Me, "Multi-E11-MUenglisch.pdf")
        End If
        Exit Sub
Fehler:
        If deu_eng Then
            MsgBox("*.pdf Datei kann nicht geöffnet werden!", vbOKOnly + vbInformation)
        Else
            MsgBox("*.pdf File cannot be opened!", vbOKOnly + vbInformation)
        End If
    End Sub
#End Region

#Region "Konfigdaten eingeben und senden"

    ''' <summary>
    ''' Writes the configuration file, fills Konfig_Daten, sends it and compares the device's
    ''' returned total. A failed comparison restarts from Neustart, at most three attempts in all.
    ''' </summary>
    Private Sub KonfigSendenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KonfigSendenToolStripMenuItem.Click

        Dim TestTotal As Integer
        Dim Fehler As Integer
        Dim retry As Integer
        Dim check As UShort = 0
        Dim Read_Data(256) As Byte
        retry = 0
' check is cleared again here because each GoTo Neustart returns to this point; otherwise sums
' from earlier attempts would accumulate.
Neustart:
        check = 0
        ' Datei_Kennung is preset to 12, so the exit below happens only if the chosen writer
        ' routine sets it to 10.
        Datei_Kennung = 12
        If Gerätetyp = 1 Then
            Datei_Schreiben()
        Else
            Datei_Schreiben_4()
        End If
        If Datei_Kennung = 10 Then Exit Sub

#Region "Gerät konfigurieren"

        ' Byte 0 carries the command; bytes 204..215, which hold the serial/date text and the
        ' total on a read, are zeroed before sending.
        Konfig_Daten(0) = 66 'Buchstabe Konfiguration aufzeichnen
        Fehler = 0
        Konfig_Daten(204) = 0 '0byte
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

        ' The whole Konfig_Daten buffer is sent, and the reply lands in Read_Data (257 bytes,
        ' indices 0..256). Its first two bytes are the device's total.
        TCP_Connect(Konfig_Daten, Read_Data, Fehler)
        If Fehler > 0 Then Exit Sub
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = Konfig_Daten.Length
        ProgressBar1.Value = 0

        Doppelbyte(Read_Data(0), Read_Data(1), TestTotal)
        ' Unlike the read, the sum covers the entire buffer, including the command byte and the
        ' zeroed bytes, and again pauses 15 ms per byte.
        For Index = 0 To Konfig_Daten.Length - 1
            check += Konfig_Daten(Index)
            If ProgressBar1.Value < ProgressBar1.Maximum Then
                ProgressBar1.Value += 1
                Threading.Thread.Sleep(15)
            End If
        Next

        ' Only for Gerätetyp 1 do totals 1 or 2 above the sum mean a wrong device type. Other
        ' types treat every difference as a transmission error.
        If Gerätetyp = 1 Then
            If TestTotal = check + 1 Then
                ' retry is shared by all three checks. Mismatches on the first and second attempts
                ' set it to 1 and 2 and restart; the third sets it to 3 and reports.
                retry += 1
                If retry > 2 Then
                    If deu_eng Then
                        MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", vbOKOnly Or vbInformation)
                    Else
                        MsgBox("Wrong type of device selected! Please close the program.", vbOKOnly Or vbInformation)
                    End If
                    ProgressBar1.Visible = False
                    ProgressBar1.Value = 0
                    Exit Sub
                Else
                    GoTo Neustart
                End If
            End If
            If TestTotal = check + 2 Then
                retry += 1
                If retry > 2 Then
                    If deu_eng Then
                        MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", vbOKOnly Or vbInformation)
                    Else
                        MsgBox("Wrong type of device selected! Please close the program.", vbOKOnly Or vbInformation)
                    End If
                    ProgressBar1.Visible = False
                    ProgressBar1.Value = 0
                    Exit Sub
                Else
                    GoTo Neustart
                End If
            End If
        End If

        ' After the last failed attempt, the message is shown and execution falls through to reset
        ' the progress bar, with no Exit Sub.
        If TestTotal <> check Then
            retry += 1
            If retry > 2 Then
                If deu_eng Then
                    MsgBox("Fehler bei der Datenübertragung! Bitte versuchen Sie es noch einmal.", vbOKOnly Or vbInformation)
                Else
                    MsgBox("Error in the data transmission! Please try  again.", vbOKOnly Or vbInformation)
                End If
            Else
                GoTo Neustart
            End If
        End If
        ProgressBar1.Value = 0
        ProgressBar1.Visible = False

#End Region

    End Sub


#End Region

#Region "zweite Kommastelle (000)"

    ''' <summary>
    ''' Index 0 shows pulses per kWh through NumericUpDown_KWH; any other index swaps in the
    ''' percentage input NumericUpDown_G1 with its label and ComboBox_G1Min. An empty selection (-1)
    ''' also lands in the pulse branch.
    ''' </summary>
    Private Sub ComboBox_G1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_G1.SelectedIndexChanged
        If ComboBox_G1.SelectedIndex > 0 Then 'andere Netzform
            Label155.Text = "%"
            NumericUpDown_KWH.Visible = False
            NumericUpDown_G1.Visible = True
            Label167.Visible = True
            ComboBox_G1Min.Visible = True
        Else
            ' deu_eng False selects the English unit text.
            If Not deu_eng Then
                Label155.Text = "Impulses / kWh"
            Else
                Label155.Text = "Impulse / kWh"
            End If
            NumericUpDown_KWH.Visible = True
            NumericUpDown_G1.Visible = False 'hat nur Spannungsfehler
            Label167.Visible = False
            ComboBox_G1Min.Visible = False 'hat nur Spannungsfehler
        End If
    End Sub

    ''' <summary>
    ''' Same switch for the second group: pulses per kvarh at index 0, percentage input with
    ''' ComboBox_G2Min otherwise.
    ''' </summary>
    Private Sub ComboBox_G2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_G2.SelectedIndexChanged


        If ComboBox_G2.SelectedIndex > 0 Then 'andere Netzform
            Label158.Text = "%"

            NumericUpDown_KVARH.Visible = False
            NumericUpDown_G2.Visible = True 'hat nur Strom- und Spannungsfehler
            Label168.Visible = True
            ComboBox_G2Min.Visible = True
        Else
            If Not deu_eng Then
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
#End Region

End Class
