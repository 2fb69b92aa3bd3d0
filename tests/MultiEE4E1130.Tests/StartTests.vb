''' <summary>Issue 2: the start window opens each device's window; closing asks first.</summary>
Public Class StartTests

    ''' <summary>
    ''' Each row gives a device type, the expected window title and tab-page count, and, if the
    ''' device has one, the name of an end-voltage text box that should read "10".
    ''' </summary>
    <Theory>
    <InlineData(1, "Multi-E11-MU Tool", 5, "TextBox_EndVoltA1")>
    <InlineData(2, "Multi-E4-MU Tool", 6, "TextBox_EndVoltA8")>
    <InlineData(3, "Multi-E-MU Tool", 5, Nothing)>
    Public Sub Form3_oeffnet_das_Fenster_des_gewaehlten_Geraets(Typ As Integer, Titel As String, Seiten As Integer, Volt As String)
        Ausfuehren(Sub()
                       Starten(Typ)
                       Assert.True(Hauptfenster().Visible)
                       Assert.False(Fenster.Form3.Visible)
                       Assert.Equal(Titel, Hauptfenster().Text)
                       Assert.Equal(Seiten, Feld("TabControl1").TabPages.Count)
                       Assert.Equal(1, Feld("ComboBox_Netzart_Auswahl").SelectedIndex)
                       Assert.Equal("direkt, max. 2A", Feld("ComboBox_Eingangsstrom").Text)
                       Assert.Equal(2D, Feld("NumericUpDown_StromL1").Value)
                       Assert.Equal(230D, Feld("NumericUpDown_SpgL3").Value)
                       ' The third row passes Nothing, so no voltage box is checked for that
                       ' device type.
                       If Volt IsNot Nothing Then Assert.Equal("10", Feld(Volt).Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Schliessen_fragt_und_Nein_behaelt_das_Fenster()
        Ausfuehren(Sub()
                       Starten(2)
                       Using Antworten As New Dialoge("No")
                           Fenster.Multi41.BeendenToolStripMenuItem1.PerformClick()
                           ' Single() fails unless exactly one message was recorded during the
                           ' click, so closing must ask exactly once.
                           Assert.Contains("Wollen Sie das Programm beenden?", Antworten.Meldungen.Single())
                       End Using
                       ' This is checked after the Using block ends, so the window must still be
                       ' open once the "No" answer has been given.
                       Assert.True(Fenster.Multi41.Visible)
                   End Sub)
    End Sub

End Class
