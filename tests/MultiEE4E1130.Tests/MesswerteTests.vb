Imports System.Reflection
Imports System.Threading
Imports Multi_E_E4_E11_3_0

''' <summary>Issue 7: Form4 shows the measured values of the device.</summary>
Public Class MesswerteTests

    ''' <summary>The value boxes beside Form4's labels, in the order of the device's answer.</summary>
    Private Shared Function Anzeigen() As List(Of TextBox)
        ' Form4 keeps its value boxes in a private field, so it is read by reflection. The Object
        ' from GetValue is converted to List(Of TextBox) on return, which relies on Option Strict
        ' Off.
        Return GetType(Form4).GetField("Anzeigen", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Fenster.Form4)
    End Function

    ''' <summary>
    ''' Waits while still pumping the message loop, so Form4's timer and any dialogs keep working on
    ''' the window thread. A plain Sleep for the whole time would block them.
    ''' </summary>
    Private Shared Sub Warten(Sekunden As Double)
        Dim Ende = Now.AddSeconds(Sekunden)
        Do While Now < Ende
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Public Sub Messen_zeigt_wechselnde_Werte_und_Speichern_schreibt_jede_Messung()
        ' A GUID in the name keeps a run from meeting a file left by an earlier one.
        Dim Datei = Path.Combine(Path.GetTempPath(), "MultiEE4E1130-" & Guid.NewGuid().ToString("N") & ".txt")
        Ausfuehren(Sub()
                       Starten(1)
                       Mit_Geraet("E11", Sub(Stellvertreter)
                                             Feld("MesswerteToolStripMenuItem").PerformClick()
                                             ' Button2 starts measuring. The first value must lie
                                             ' between 3 and 7, and it is parsed with the
                                             ' invariant culture so a decimal point reads the same
                                             ' in any locale.
                                             Fenster.Form4.Button2.PerformClick()
                                             Dim Erste = Anzeigen()(0).Text
                                             Assert.InRange(Double.Parse(Erste, Globalization.CultureInfo.InvariantCulture), 3, 7)
                                             ' Box 35 shows the serial number from the device's
                                             ' Kennung, and box 36 counts measurements, showing 1
                                             ' after the first.
                                             Assert.Equal("1234", Anzeigen()(35).Text)
                                             Assert.Equal("1", Anzeigen()(36).Text)
                                             Warten(2.5)
                                             ' Button1 stops measuring: after another 1.5 seconds
                                             ' the count must not have risen.
                                             Fenster.Form4.Button1.PerformClick()
                                             Dim Anzahl = CInt(Anzeigen()(36).Text)
                                             ' After 2.5 seconds of measuring, a range of 2 to 4
                                             ' measurements allows for timer jitter, and the first
                                             ' value must have changed.
                                             Assert.InRange(Anzahl, 2, 4)
                                             Assert.NotEqual(Erste, Anzeigen()(0).Text)
                                             Warten(1.5)
                                             Assert.Equal(Anzahl.ToString(), Anzeigen()(36).Text)
                                             ' Dialoge types Datei into the save dialog and
                                             ' presses Save.
                                             Using New Dialoge(Datei:=Datei)
                                                 Fenster.Form4.Button4.PerformClick()
                                             End Using
                                             Dim Zeilen = File.ReadAllLines(Datei)
                                             ' One line per measurement, each with 37 fields
                                             ' separated by semicolons, and box 37 shows the same
                                             ' count.
                                             Assert.Equal(Anzahl, Zeilen.Length)
                                             Assert.Equal(37, Zeilen(0).Split(";"c).Length)
                                             Assert.Equal(Anzahl.ToString(), Anzeigen()(37).Text)
                                             Fenster.Form4.Button3.PerformClick()
                                             Assert.False(Fenster.Form4.Visible)
                                         End Sub)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Ohne_Geraet_eine_Meldung_und_keine_Messung()
        Ausfuehren(Sub()
                       Starten(2)
                       ' A loopback port with nothing listening, so starting a measurement fails.
                       Ohne_Geraet()
                       Feld("TextBox_Hostname").Text = "127.0.0.1"
                       Feld("MesswerteToolStripMenuItem").PerformClick()
                       Using Antworten As New Dialoge()
                           Fenster.Form4.Button2.PerformClick()
                           ' Waiting gives the failing attempt time to raise its message box
                           ' before Single checks for exactly one.
                           Warten(1.5)
                           Assert.StartsWith("Keine Verbindung zum Gerät", Antworten.Meldungen.Single())
                       End Using
                       Assert.False(Fenster.Form4.Timer1.Enabled)
                       ' The timer is off and the count box stays empty, so no measurement was
                       ' taken.
                       Assert.Equal("", Anzeigen()(36).Text)
                   End Sub)
    End Sub

    <Theory>
    <InlineData(1, "Measured values Multi-E11-MU", "Messwerte Multi-E11-MU Tool")>
    <InlineData(2, "Measured values Multi-E4-MU", "Messwerte Multi-E4-MU Tool")>
    <InlineData(3, "Measured values Multi-E-MU", "Messwerte Multi-E-MU Tool")>
    Public Sub Der_Sprachwechsel_gilt_auch_fuer_die_Messwerte(Typ As Integer, Englisch As String, Deutsch As String)
        Ausfuehren(Sub()
                       Starten(Typ)
                       Feld("MesswerteToolStripMenuItem").PerformClick()
                       ' Form4 opens in German. Each click on the language menu item toggles it,
                       ' and the title, labels and button must follow both ways.
                       Assert.Equal(Deutsch, Fenster.Form4.Text)
                       Feld("EnglischToolStripMenuItem").PerformClick()
                       Assert.Equal({Englisch, "Current L1", "Output 11", "Start measurement"},
                                    {Fenster.Form4.Text, Fenster.Form4.Label1.Text, Fenster.Form4.Label30.Text, Fenster.Form4.Button2.Text})
                       Feld("EnglischToolStripMenuItem").PerformClick()
                       Assert.Equal({Deutsch, "Strom L1", "Ausgang 11", "Messung   starten"},
                                    {Fenster.Form4.Text, Fenster.Form4.Label1.Text, Fenster.Form4.Label30.Text, Fenster.Form4.Button2.Text})
                   End Sub)
    End Sub

End Class
