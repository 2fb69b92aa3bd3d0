''' <summary>
''' Measured values of the device. The device answers the command "M" (77) with one line of ASCII
''' values separated by ";", with "." as decimal point, in the order of the labels in
''' Beschriftungen up to Label17: currents L1-L3, voltages L1-L3, frequency, active power sum and
''' L1-L3, reactive power sum and L1-L3, apparent power sum and L1-L3, outputs 1-11, operating
''' hours, kWh import, kWh export, limit outputs G1 and G2 (0 or 1), serial number.
''' </summary>
Public Class Form4

    Private Beschriftungen() As Label
    ''' <summary>The value box beside each label of Beschriftungen.</summary>
    Private ReadOnly Anzeigen As New List(Of TextBox)
    ''' <summary>One line per measurement: time and the values as the device sent them.</summary>
    Private ReadOnly Messungen As New List(Of String)

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Beschriftungen = {Label1, Label2, Label3, Label4, Label5, Label6, Label7,
            Label8, Label79, Label80, Label81, Label9, Label85, Label86, Label87, Label10, Label91, Label92, Label93,
            Label20, Label21, Label22, Label23, Label24, Label25, Label26, Label27, Label28, Label29, Label30,
            Label68, Label69, Label97, Label71, Label72, Label17, Label64, Label63}
        For Each Beschriftung In Beschriftungen
            Dim Anzeige As New TextBox With {.ReadOnly = True, .Width = 75,
                .Location = New Point(Beschriftung.Left + 150, Beschriftung.Top - 3)}
            Beschriftung.Parent.Controls.Add(Anzeige)
            Anzeigen.Add(Anzeige)
        Next
        Dim Gerät As String = Choose(Gerätetyp, "Multi-E11-MU", "Multi-E4-MU", "Multi-E-MU")
        Text = If(deu_eng, "Messwerte " & Gerät & " Tool", "Measured values " & Gerät)
    End Sub

    ''' <summary>
    ''' Asks the device once and shows the values. Returns False when the request failed, after
    ''' TCP_Connect's message.
    ''' </summary>
    Private Function Messen() As Boolean
        Dim Antwort() As Byte = Nothing
        Dim Fehler As Integer
        TCP_Connect(New Byte() {77}, Antwort, Fehler)
        If Fehler > 0 Then Return False
        Dim Werte() As String = System.Text.Encoding.ASCII.GetString(Antwort).Trim().Split(";"c)
        For i = 0 To Math.Min(Werte.Length, Anzeigen.Count - 2) - 1
            Anzeigen(i).Text = Werte(i)
        Next
        Messungen.Add(Now.ToString("yyyy-MM-dd HH:mm:ss") & ";" & String.Join(";", Werte))
        Anzeigen(Anzeigen.Count - 2).Text = Messungen.Count
        Return True
    End Function

    ' Messung starten
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Timer1.Stop()
        If Messen() Then
            Timer1.Interval = NumericUpDown1.Value * 1000
            Timer1.Start()
        End If
    End Sub

    ' The timer is stopped during a request, so a failure's message does not repeat.
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        If Messen() Then Timer1.Start()
    End Sub

    ' Messung beenden
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Stop()
    End Sub

    ' Schliessen
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Timer1.Stop()
        Hide()
    End Sub

    ' Messwerte speichern
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        SaveFileDialog1.FileName = ""
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            IO.File.WriteAllLines(SaveFileDialog1.FileName, Messungen)
            Anzeigen(Anzeigen.Count - 1).Text = Messungen.Count
        End If
    End Sub

End Class
