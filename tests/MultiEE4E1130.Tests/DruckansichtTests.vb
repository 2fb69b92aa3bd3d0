Imports Multi_E_E4_E11_3_0

''' <summary>Issue 6: Form2 lists the settings of the open window, prints them and sends them.</summary>
Public Class DruckansichtTests

    ''' <summary>
    ''' Joins the list lines with line feeds, so a test can match one whole line by wrapping it in
    ''' vbLf on both sides.
    ''' </summary>
    Private Shared Function Liste() As String
        Return String.Join(vbLf, Fenster.Form2.ListBox1.Items.Cast(Of String)())
    End Function

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub Die_Liste_folgt_der_Einstellung_und_der_Sprache(Typ As Integer)
        Ausfuehren(Sub()
                       Starten(Typ)
                       Feld("DruckenToolStripMenuItem1").PerformClick()
                       Assert.Contains("3-/4 - Leiter Drehstromnetz, unsymmetrische Belastung", Liste())
                       ' After the network type changes, Button4 rebuilds the list. Its English
                       ' text is asserted below as Refresh. The single-phase entry must then
                       ' appear and no three-phase text may remain.
                       Feld("ComboBox_Netzart_Auswahl").SelectedIndex = 0
                       Fenster.Form2.Button4.PerformClick()
                       Assert.Contains(vbLf & "Spannung L1, L2, L3" & vbLf, Liste())
                       Assert.Contains("    Wechselstrom", Liste())
                       Assert.DoesNotContain("Drehstromnetz", Liste())
                       ' The language switch must relabel the list without pressing Button4, and
                       ' the second click toggles back to German.
                       Feld("EnglischToolStripMenuItem").PerformClick()
                       Assert.Contains(vbLf & "Voltage L1, L2, L3" & vbLf, Liste())
                       Assert.Contains("    alternating current", Liste())
                       Assert.Equal("Refresh", Fenster.Form2.Button4.Text)
                       Feld("EnglischToolStripMenuItem").PerformClick()
                       Assert.Contains("    Wechselstrom", Liste())
                   End Sub)
    End Sub

    <Fact>
    Public Sub Drucken_druckt_jede_Zeile_auf_so_vielen_Seiten_wie_noetig()
        Ausfuehren(Sub()
                       Starten(1)
                       Feld("DruckenToolStripMenuItem1").PerformClick()
                       Dim Liste = Fenster.Form2.ListBox1.Items
                       ' Appends a copy of every line, doubling the list so it needs more than one
                       ' page. ToArray takes a snapshot first, so the loop does not enumerate the
                       ' collection it grows.
                       For Each Zeile As String In Liste.Cast(Of String)().ToArray()
                           Liste.Add(Zeile)
                       Next
                       ' Counts the pages and the lines that fit on each, as Form2 lays them out.
                       Dim Seiten, Platz As Integer
                       Dim Weitere As Boolean
                       AddHandler Fenster.Form2.PrintDocument1.PrintPage,
                           Sub(s, e)
                               Seiten += 1
                               ' Lines per page are the margin height divided by the list font's
                               ' line height, rounded down: a margin 900 units high with a 15-unit
                               ' line gives 60.
                               Platz += CInt(Math.Floor(e.MarginBounds.Height / Fenster.Form2.ListBox1.Font.GetHeight(e.Graphics)))
                               Weitere = e.HasMorePages
                           End Sub
                       Using Antworten As New Dialoge()
                           ' Button1 prints, and an empty Meldungen shows that no message box came
                           ' up while printing.
                           Fenster.Form2.Button1.PerformClick()
                           Assert.Empty(Antworten.Meldungen)
                       End Using
                       Assert.True(Seiten > 1)
                       Assert.False(Weitere)
                       ' With equal pages, the lines must overflow all pages but one and still fit
                       ' them all: three pages of 60 give Platz 180 and a range of 121 to 180.
                       Assert.InRange(Liste.Count, Platz - Platz \ Seiten + 1, Platz)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Senden_aus_der_Druckansicht_erreicht_das_Geraet()
        Ausfuehren(Sub()
                       Starten(2)
                       Mit_Geraet("E4", Sub(Stellvertreter)
                                            Feld("NumericUpDown_KVARH").Value = 17
                                            ' Sending from the main window opens Form2 instead of
                                            ' sending at once, and Button2 there does the
                                            ' transfer.
                                            Feld("ButtonKonfig_Senden").PerformClick()
                                            Assert.True(Fenster.Form2.Visible)
                                            Using Antworten As New Dialoge()
                                                Fenster.Form2.Button2.PerformClick()
                                                Assert.Empty(Antworten.Meldungen)
                                            End Using
                                            ' The first 204 bytes the device received must equal
                                            ' the program's configuration buffer, and byte 0 must
                                            ' hold 66.
                                            Assert.Equal(D2XX_Unit_NET.Konfig_Daten.Take(204), Stellvertreter.Konfiguration.Take(204))
                                            Assert.Equal(66, Stellvertreter.Konfiguration(0))
                                        End Sub)
                   End Sub)
    End Sub

End Class
