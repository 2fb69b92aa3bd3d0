' Reads a configuration block from the device, checks it against the checksum the device stores
' with it, and shows the serial number and calibration dates the block contains. The other
' handlers manage outputs A8 to A11. Each output's polarity radio button sets the range of its
' start field. A8's start and end values are copied to outputs that carry another phase's voltage
' (Aus1 to Aus4 compared with SpannungL1 to SpannungL3), unless RadioButton_L_N is checked. Each
' copy first runs Polarität_angleichen so the target's range admits the value, and Kopieren_aktiv
' stays set throughout, so the ValueChanged events the copy fires start no copies of their own.
Imports System.Text
Imports System.Threading
Partial Public Class Multi41
    Inherits System.Windows.Forms.Form

#Region "Menü_Konfiguration"

    Private Sub KonfigurationAuslesenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KonfigurationAuslesenToolStripMenuItem.Click

        ' The command is the single byte 33; the reply is read afterwards from
        ' D2XX_Unit_NET.Konfig_Daten, which must hold at least 214 bytes because indexes up to 213
        ' are read below.
        Dim Befehl As Byte() = New Byte(0) {33}    '"!"
        Dim Fehler As Integer
        Dim Byte_Index As Integer
        ' Sum of bytes 0 to 211. UShort is enough: the largest sum is 212 × 255 = 54060, so
        ' neither the loop nor the later +1 or +2 can overflow.
        Dim Prüfsumme As UShort = 0
        Dim Geräte_Prüfsumme As Integer
        Dim weitereKalibrierung As String = ""

        TextBox_Seriennr.Clear()
        TextBox_LetzteKal.Clear()
        TextBox_NächstKal.Clear()

        Fehler = 0
        Prüfsumme = 0

        D2XX_Unit_NET.TCP_Connect(Befehl, D2XX_Unit_NET.Konfig_Daten, Fehler)
        ' Any positive value in Fehler ends here, before the progress bar is shown.
        If Fehler > 0 Then Exit Sub
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = D2XX_Unit_NET.Konfig_Daten.Length
        ProgressBar1.Value = 0

        Byte_Index = 0
        ' Index runs 0 to 211 inclusive, 212 bytes; bytes 212 and 213 hold the stored checksum and
        ' are not summed. Each step sleeps 15 ms, so the loop takes about 3.2 s on the thread
        ' running this handler.
        Do
            'Prüfsumme berechnen
            Prüfsumme += D2XX_Unit_NET.Konfig_Daten(Byte_Index)
            If ProgressBar1.Value < ProgressBar1.Maximum Then
                ProgressBar1.Value += 1
                Thread.Sleep(15)
            End If
            Byte_Index += 1
        Loop Until Byte_Index > 211
        'Prüfsummenbytes auslesen
        D2XX_Unit_NET.Doppelbyte(D2XX_Unit_NET.Konfig_Daten(212), D2XX_Unit_NET.Konfig_Daten(213), Geräte_Prüfsumme)
        ' The expected stored checksum is the byte sum plus an offset for the selected type: 1 for
        ' type 2, 2 for type 3, 0 for any other type. A stored value that matches the sum with
        ' another type's offset gives the wrong-type message instead of a transmission error.
        ' Example for Gerätetyp 2 with a byte sum of 1000: a stored 1000 or 1002 reports the wrong
        ' device type, 1001 passes, and anything else fails the general comparison below.
        If D2XX_Unit_NET.Gerätetyp = 2 Then
            If Geräte_Prüfsumme = Prüfsumme Then
                If D2XX_Unit_NET.deu_eng = True Then
                    MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", vbInformation)
                Else
                    MsgBox("Wrong type of device selected! Please close the program.", vbInformation)
                End If
                ProgressBar1.Visible = False
                ProgressBar1.Value = 0
                Exit Sub
            ElseIf Geräte_Prüfsumme = (Prüfsumme + 2) Then
                If D2XX_Unit_NET.deu_eng = True Then
                    MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", vbInformation)
                Else
                    MsgBox("Wrong type of device selected! Please close the program.", vbInformation)
                End If
                ProgressBar1.Visible = False
                ProgressBar1.Value = 0
                Exit Sub
            End If
            ' Raises the sum to the value type 2 expects, so the general comparison below makes
            ' the final decision.
            Prüfsumme += 1
        ElseIf D2XX_Unit_NET.Gerätetyp = 3 Then
            If Geräte_Prüfsumme = Prüfsumme Then
                If D2XX_Unit_NET.deu_eng = True Then
                    MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", vbInformation)
                Else
                    MsgBox("Wrong type of device selected! Please close the program.", vbInformation)
                End If
                ProgressBar1.Visible = False
                ProgressBar1.Value = 0
                Exit Sub
            ElseIf Geräte_Prüfsumme = (Prüfsumme + 1) Then
                If D2XX_Unit_NET.deu_eng = True Then
                    MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", vbInformation)
                Else
                    MsgBox("Wrong type of device selected! Please close the program.", vbInformation)
                End If
                ProgressBar1.Visible = False
                ProgressBar1.Value = 0
                Exit Sub
            End If
            ' Same for type 3, which expects the sum plus 2.
            Prüfsumme += 2
        End If
        ' For types other than 2 and 3 the plain sum is compared, so with a sum of 1000 a stored
        ' 1001 counts as a transmission error there. On any mismatch nothing is displayed.
        If Geräte_Prüfsumme <> Prüfsumme Then
            If D2XX_Unit_NET.deu_eng = True Then
                MsgBox("Fehler bei der Datenübertragung! Bitte versuchen Sie es noch einmal.", vbInformation)
            Else
                MsgBox("Error in the data transmission! Please try  again.", vbInformation)
            End If
            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            Exit Sub
        End If

        D2XX_Unit_NET.Datei_Lesen_4()
        ' Bytes 204 to 211 lie inside the checksummed range, so only verified bytes are shown.
        Dim Gerätedaten As String = Encoding.ASCII.GetString(Konfig_Daten, 204, 8)
        ' The eight characters split into the serial number (0 to 3), a two-character field (4 and
        ' 5) and the two year characters (6 and 7). If characters 4 to 7 read "0724", the last
        ' calibration shows as "07.2024".
        TextBox_Seriennr.Text = Gerätedaten.Substring(0, 4)
        TextBox_LetzteKal.Text = Gerätedaten.Substring(4, 2) + ".20" + Gerätedaten.Substring(6, 2)

        ' weitereKalibrierung starts empty, so after this line it holds only the two year
        ' characters.
        weitereKalibrierung += Gerätedaten.Substring(6, 2)
        ' The year 20xx from the two year characters, plus 2. CInt throws InvalidCastException if
        ' they are not numeric.
        weitereKalibrierung = 2000 + CInt(weitereKalibrierung) + 2      'weiter 2 Jahre gültig
        ' The sum was assigned back into the String variable, so with the year characters "24" and
        ' the same first field this shows "07.2026".
        TextBox_NächstKal.Text = Gerätedaten.Substring(4, 2) + "." + weitereKalibrierung

        ' Each early return above also hides and resets the bar after it has been shown.
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
    End Sub
#End Region

    ''' <summary>
    ''' CheckedChanged fires both when the eins button gets checked and when it loses its check, so
    ''' this one handler sets the start range for both polarities: 0 to 4, shown halved as 0 to 2,
    ''' or −20 to 0, shown as −10 to 0. A new range clamps the current Value, so a start of 3
    ''' becomes 0 after switching, and the clamp fires the start field's ValueChanged handler.
    ''' </summary>
    Private Sub RadioButton_A8_eins_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_A8_eins.CheckedChanged
        If RadioButton_A8_eins.Checked = True Then
            NumericUpDown_AnMAA8.Minimum = 0
            NumericUpDown_AnMAA8.Maximum = 4
        Else
            NumericUpDown_AnMAA8.Minimum = -20
            NumericUpDown_AnMAA8.Maximum = 0
        End If
    End Sub

    ''' <summary>
    ''' Same ranges as for A8, applied to A9's start field; Polarität_angleichen relies on this
    ''' handler when it changes A9's polarity.
    ''' </summary>
    Private Sub RadioButton_A9_eins_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_A9_eins.CheckedChanged
        If RadioButton_A9_eins.Checked = True Then
            NumericUpDown_AnMAA9.Minimum = 0
            NumericUpDown_AnMAA9.Maximum = 4
        Else
            NumericUpDown_AnMAA9.Minimum = -20
            NumericUpDown_AnMAA9.Maximum = 0
        End If
    End Sub

    Private Sub RadioButton_A10_eins_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_A10_eins.CheckedChanged
        If RadioButton_A10_eins.Checked = True Then
            NumericUpDown_AnMAA10.Minimum = 0
            NumericUpDown_AnMAA10.Maximum = 4
        Else
            NumericUpDown_AnMAA10.Minimum = -20
            NumericUpDown_AnMAA10.Maximum = 0
        End If
    End Sub

    Private Sub RadioButton_A11_eins_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_A11_eins.CheckedChanged
        If RadioButton_A11_eins.Checked = True Then
            NumericUpDown_AnMAA11.Minimum = 0
            NumericUpDown_AnMAA11.Maximum = 4
        Else
            NumericUpDown_AnMAA11.Minimum = -20
            NumericUpDown_AnMAA11.Maximum = 0
        End If
    End Sub

    ''' <summary>
    ''' True while a handler copies start and end to the linked outputs. Their own handlers then
    ''' copy nothing back.
    ''' </summary>
    Private Kopieren_aktiv As Boolean

    ''' <summary>
    ''' Gives every output that carries the voltage of another phase the polarity of output Quelle
    ''' (0 to 3 for A8 to A11), if Quelle carries a voltage, so that it admits Quelle's start value.
    ''' </summary>
    Private Sub Polarität_angleichen(Quelle As Integer)
        ' Index 0 to 3 stands for A8 to A11 in all four arrays, so Quelle and Ziel index them
        ' alike.
        Dim Aus() As String = {Aus1, Aus2, Aus3, Aus4}
        Dim Spannungen() As String = {SpannungL1, SpannungL2, SpannungL3}
        Dim Eins() As RadioButton = {RadioButton_A8_eins, RadioButton_A9_eins, RadioButton_A10_eins, RadioButton_A11_eins}
        Dim Zwei() As RadioButton = {RadioButton_A8_zwei, RadioButton_A9_zwei, RadioButton_A10_zwei, RadioButton_A11_zwei}
        ' A source that carries none of the three phase voltages changes no polarity.
        If Array.IndexOf(Spannungen, Aus(Quelle)) < 0 Then Exit Sub
        For Ziel As Integer = 0 To 3
            ' Outputs that carry the source's own voltage (the source included) keep their
            ' polarity, and so do outputs without a phase voltage.
            If Array.IndexOf(Spannungen, Aus(Ziel)) >= 0 AndAlso Aus(Ziel) <> Aus(Quelle) Then
                ' Setting Checked fires the target's CheckedChanged handler, which resets its
                ' start range and may clamp its Value. Both callers set Kopieren_aktiv before this
                ' call, so the ValueChanged events this fires copy nothing.
                Eins(Ziel).Checked = Eins(Quelle).Checked
                Zwei(Ziel).Checked = Zwei(Quelle).Checked
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows the start value halved, so 3 shows as 1.5 and −20 as −10. It then limits the end field
    ''' and copies to the linked outputs.
    ''' </summary>
    Private Sub NumericUpDown_AnMAA8_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_AnMAA8.ValueChanged
        'Anfangs-Spannung in Textbox anzeigen
        TextBox_AnVoltA8.Text = NumericUpDown_AnMAA8.Value / 2

        ' unteres Limit für das Ende-Messfeld
        If RadioButton_A8_eins.Checked = True Then
            ' With eins checked the end must exceed the start by at least 1. A start of 3 sets the
            ' end minimum to 4 and lifts a lower end to 4. That fires
            ' NumericUpDown_EndMAA8_ValueChanged at once, before the copy below; Kopieren_aktiv is
            ' still False at that point, so that handler runs its own copy.
            NumericUpDown_EndMAA8.Minimum = NumericUpDown_AnMAA8.Value + 1
        Else
            ' With the other polarity the end minimum is 1, whatever the start.
            NumericUpDown_EndMAA8.Minimum = 1
        End If

        ' A run fired by an ongoing copy also stops here, after updating its text box and end
        ' minimum.
        If RadioButton_L_N.Checked = True OrElse Kopieren_aktiv Then Exit Sub       'L nach allen folgenden ausgeben
        ' Set before Polarität_angleichen, because the polarity changes made there already fire
        ' the targets' handlers.
        Kopieren_aktiv = True
        Polarität_angleichen(0)

        ' There are six If blocks, one for each ordered pair of different phases. If the three
        ' phase strings differ, Aus1 equals at most one of them, so at most two blocks match, and
        ' within a block only the first output carrying the other voltage receives the copy.
        ' Example: with Aus1 = SpannungL1, Aus3 = SpannungL2 and Aus4 = SpannungL3, the first
        ' block copies A8 to A10 and the second copies A8 to A11.
        If Aus1 = SpannungL1 AndAlso Aus2 = SpannungL2 Then
            ' The target's current range, set by its own radio button, must admit the copied
            ' value. NumericUpDown.Value throws ArgumentOutOfRangeException otherwise, so
            ' Polarität_angleichen has given the target A8's polarity. Setting it also fires the
            ' target's own ValueChanged handler, which copies nothing back while Kopieren_aktiv
            ' is set.
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL1 AndAlso Aus3 = SpannungL2 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL1 AndAlso Aus4 = SpannungL2 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If

        If Aus1 = SpannungL1 AndAlso Aus2 = SpannungL3 Then
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL1 AndAlso Aus3 = SpannungL3 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL1 AndAlso Aus4 = SpannungL3 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If

        If Aus1 = SpannungL2 AndAlso Aus2 = SpannungL1 Then
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL2 AndAlso Aus3 = SpannungL1 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL2 AndAlso Aus4 = SpannungL1 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If

        If Aus1 = SpannungL2 AndAlso Aus2 = SpannungL3 Then
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL2 AndAlso Aus3 = SpannungL3 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL2 AndAlso Aus4 = SpannungL3 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If

        If Aus1 = SpannungL3 AndAlso Aus2 = SpannungL1 Then
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL3 AndAlso Aus3 = SpannungL1 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL3 AndAlso Aus4 = SpannungL1 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If

        If Aus1 = SpannungL3 AndAlso Aus2 = SpannungL2 Then
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL3 AndAlso Aus3 = SpannungL2 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL3 AndAlso Aus4 = SpannungL2 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If
        ' Cleared only after all blocks, so the next change to A8 made outside a copy copies
        ' again.
        Kopieren_aktiv = False

    End Sub

    ''' <summary>
    ''' Shows the end value halved and copies A8's start and end to the linked outputs through the
    ''' same six blocks as the start handler. Unlike that handler, it leaves the end field's minimum
    ''' unchanged.
    ''' </summary>
    Private Sub NumericUpDown_EndMAA8_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_EndMAA8.ValueChanged
        'End-Spannung in Textbox anzeigen
        TextBox_EndVoltA8.Text = NumericUpDown_EndMAA8.Value / 2

        If RadioButton_L_N.Checked = True OrElse Kopieren_aktiv Then Exit Sub    'L nach allen folgenden ausgeben
        Kopieren_aktiv = True
        ' Aligned here too, because this handler can copy before the start handler does, for
        ' instance when a new end minimum lifts the end value.
        Polarität_angleichen(0)

        If Aus1 = SpannungL1 AndAlso Aus2 = SpannungL2 Then
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL1 AndAlso Aus3 = SpannungL2 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL1 AndAlso Aus4 = SpannungL2 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If

        If Aus1 = SpannungL1 AndAlso Aus2 = SpannungL3 Then
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL1 AndAlso Aus3 = SpannungL3 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL1 AndAlso Aus4 = SpannungL3 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If

        If Aus1 = SpannungL2 AndAlso Aus2 = SpannungL1 Then
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL2 AndAlso Aus3 = SpannungL1 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL2 AndAlso Aus4 = SpannungL1 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If

        If Aus1 = SpannungL2 AndAlso Aus2 = SpannungL3 Then
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL2 AndAlso Aus3 = SpannungL3 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL2 AndAlso Aus4 = SpannungL3 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If

        If Aus1 = SpannungL3 AndAlso Aus2 = SpannungL1 Then
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL3 AndAlso Aus3 = SpannungL1 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
        ElseIf Aus1 = SpannungL3 AndAlso Aus4 = SpannungL1 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If

        If Aus1 = SpannungL3 AndAlso Aus2 = SpannungL2 Then
            NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
            ' This block returns early but clears Kopieren_aktiv first, so every path through the
            ' blocks leaves the flag False, as the fall-through at the end does.
            Kopieren_aktiv = False
            Exit Sub
        ElseIf Aus1 = SpannungL3 AndAlso Aus3 = SpannungL2 Then
            NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
            Kopieren_aktiv = False
            Exit Sub
        ElseIf Aus1 = SpannungL3 AndAlso Aus4 = SpannungL2 Then
            NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
            NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
        End If
        Kopieren_aktiv = False

    End Sub

End Class
