' Reads the device's configuration block over TCP into the shared Konfig_Daten buffer and checks a
' 16-bit additive checksum of bytes 0 to 211 against bytes 212 and 213. Only after that check
' passes does it call Datei_Lesen. It then decodes bytes 204 to 211 as ASCII into the serial
' number and the calibration dates.
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox_Seriennr As TextBox
    Friend WithEvents TextBox_NächstKal As TextBox
    Friend WithEvents TextBox_LetzteKal As TextBox

    Private Sub KonfigurationAuslesenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KonfigurationAuslesenToolStripMenuItem.Click

        Dim Befehl_Kopf() As Byte = {&H21}
        Dim Error_Kennung As Integer
        Dim Geraete_Pruefsumme As Integer
        ' The sum cannot overflow, since 212 bytes of at most 255 each give at most 54060.
        Dim Pruefsumme As UShort = 0
        Dim Kalibrier_Data As String = ""


        TextBox_Seriennr.Clear()
        TextBox_LetzteKal.Clear()
        TextBox_NächstKal.Clear()

        Error_Kennung = 0
        Pruefsumme = 0
        ' Any Error_Kennung above zero ends the handler before the progress bar is shown.
        TCP_Connect(Befehl_Kopf, Konfig_Daten, Error_Kennung)                            ' Übertragung des Befehls zum Sender
        If Error_Kennung > 0 Then Exit Sub

        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = Konfig_Daten.Length
        ProgressBar1.Value = 0


        ' Only bytes 0 to 211 are summed. Each step sleeps 15 ms on the UI thread, so the loop
        ' takes at least about three seconds.
        For x As Integer = 0 To 211
            Pruefsumme += Konfig_Daten(x)
            If ProgressBar1.Value < ProgressBar1.Maximum Then
                ProgressBar1.Value += 1
                Thread.Sleep(15)
            End If
        Next

        Doppelbyte(Konfig_Daten(212), Konfig_Daten(213), Geraete_Pruefsumme)

        ' A device checksum exactly one or two above the computed sum means a different device
        ' type. Any other mismatch is treated as a transmission error.
        If Geraete_Pruefsumme = Pruefsumme + 1 Then
            If deu_eng = True Then
                MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
            Else
                MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
            End If
            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            Exit Sub
        End If
        If Geraete_Pruefsumme = Pruefsumme + 2 Then
            If deu_eng = True Then
                MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
            Else
                MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
            End If
            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            Exit Sub
        End If
        If Geraete_Pruefsumme <> Pruefsumme Then
            If deu_eng = True Then
                MsgBox("Fehler bei der Datenübertragung! Bitte versuchen Sie es noch einmal.", MsgBoxStyle.Information)
            Else
                MsgBox("Error in the data transmission! Please try  again.", MsgBoxStyle.Information)
            End If
            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            Exit Sub
        End If

        Datei_Lesen()

        Dim Geraetedaten As String = System.Text.Encoding.ASCII.GetString(Konfig_Daten, 204, 8)

        TextBox_Seriennr.Text = Geraetedaten.Substring(0, 4)

        ' For serials 0001 to 0003, these defaults are written only while Ausgang1_1 and
        ' Ausgang2_2 are both still zero, so nonzero values set earlier, for instance by
        ' Datei_Lesen, are kept.
        If TextBox_Seriennr.Text = "0001" Or TextBox_Seriennr.Text = "0002" Or TextBox_Seriennr.Text = "0003" Then
            If Ausgang1_1 = 0 And Ausgang2_2 = 0 Then
                Ausgang1_1 = 10
                Ausgang2_2 = 18
                Ausgang3_3 = 2
                Ausgang4_4 = 6
                Ausgang8_11_Eins_Zwei_4 = 9
            End If
        End If

        TextBox_LetzteKal.Text = Geraetedaten.Substring(4, 2) & ".20" & Geraetedaten.Substring(6, 2)
        Kalibrier_Data &= Geraetedaten.Substring(6, 2)
        ' Example: the characters "12345623" give serial "1234", last "56.2023" and next
        ' "56.2025". CInt throws if characters 6 and 7 are not numeric.
        Kalibrier_Data = CStr(2000 + CInt(Kalibrier_Data) + 2)
        TextBox_NächstKal.Text = Geraetedaten.Substring(4, 2) & "." & Kalibrier_Data

        ProgressBar1.Visible = False
        ProgressBar1.Value = 0

    End Sub

    ''' <summary>
    ''' This handler only shows Form2's default instance and sends nothing itself.
    ''' </summary>
    Private Sub ButtonKonfig_Senden_Click(sender As Object, e As EventArgs) Handles ButtonKonfig_Senden.Click
        Form2.Show()
    End Sub

End Class
