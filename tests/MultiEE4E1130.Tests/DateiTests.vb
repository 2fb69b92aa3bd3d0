Imports Multi_E_E4_E11_3_0

''' <summary>Issue 5: Öffnen, Speichern and Speichern unter in both windows.</summary>
Public Class DateiTests

    ''' <summary>
    ''' Indexed by the type number passed to Starten, so index 0 is never used. The window title is
    ''' this text alone, or this text followed by " - " and the file name.
    ''' </summary>
    Private Shared ReadOnly Titel() As String = {"", "Multi-E11-MU Tool", "Multi-E4-MU Tool", "Multi-E-MU Tool"}

    ''' <summary>
    ''' Each call makes a new folder under the temp path, named with a GUID in "N" form (32 hex
    ''' digits). Tests running for different types therefore never read each other's files.
    ''' </summary>
    Private Shared Function Ordner() As String
        Dim Pfad = Path.Combine(Path.GetTempPath(), "MultiEE4E1130-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Pfad)
        Return Pfad
    End Function

    ''' <summary>
    ''' Runs once per type 1..3. Dialoge answers file dialogs with Datei, and its Meldungen records
    ''' the title of each dialog or message box shown.
    ''' </summary>
    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub Speichern_und_Oeffnen_bringen_alles_zurueck(Typ As Integer)
        Dim Pfad = Ordner()
        Ausfuehren(Sub()
                       Starten(Typ)
                       Using Antworten As New Dialoge(Datei:=Path.Combine(Pfad, "a.mkg"))
                           ' No file has been chosen yet, so Speichern must fall back to the Save
                           ' As dialog.
                           Feld("SpeichernToolStripMenuItem1").PerformClick()
                           Assert.Equal({"Save As"}, Antworten.Meldungen)
                       End Using
                       Assert.True(File.Exists(Path.Combine(Pfad, "a.mkg")))
                       Feld("NumericUpDown_SpgL1").Value = 380
                       Feld("TextBox1").Text = "Anlage 7"
                       Feld("TextBox_Seriennr").Text = "4711"
                       Using New Dialoge(Datei:=Path.Combine(Pfad, "x.mkg"))
                           Feld("SpeichernunterToolStripMenuItem1").PerformClick()
                       End Using
                       ' Save As makes x.mkg the current file, and the title shows its name; the
                       ' first byte of every saved configuration must be 238.
                       Assert.Equal(Titel(Typ) & " - x.mkg", Hauptfenster().Text)
                       Assert.Equal(238, File.ReadAllBytes(Path.Combine(Pfad, "x.mkg"))(0))
                       Feld("ComboBox_EinhVA").SelectedIndex = 2
                       ' With a current file, Speichern writes without any dialog, so Meldungen
                       ' stays empty.
                       Using Antworten As New Dialoge()
                           Feld("SpeichernToolStripMenuItem1").PerformClick()
                           Assert.Empty(Antworten.Meldungen)
                       End Using
                       Dim Gespeichert = Einstellungen()
                       ' Every value saved is changed here, so the Open below can only pass if it
                       ' restores each one from x.mkg.
                       Feld("NumericUpDown_SpgL1").Value = 230
                       Feld("ComboBox_EinhVA").SelectedIndex = 0
                       Feld("TextBox1").Text = ""
                       Feld("TextBox_Seriennr").Text = ""
                       Using Antworten As New Dialoge(Datei:=Path.Combine(Pfad, "x.mkg"))
                           Feld("ÖffnenToolStripMenuItem1").PerformClick()
                           Assert.Equal({"Open"}, Antworten.Meldungen)
                       End Using
                       Assert.Equal(Gespeichert, Einstellungen())
                       Assert.Equal(2, Feld("ComboBox_EinhVA").SelectedIndex)
                       Assert.Equal("Anlage 7", Feld("TextBox1").Text)
                       Assert.Equal("4711", Feld("TextBox_Seriennr").Text)
                       ' This Dialoge is given no file, yet after Open the next Speichern still
                       ' shows no dialog. Its blank serial number therefore goes into x.mkg.
                       Using Antworten As New Dialoge()
                           Feld("ÖffnenToolStripMenuItem1").PerformClick()
                           Feld("TextBox_Seriennr").Text = ""
                           Feld("SpeichernToolStripMenuItem1").PerformClick()
                           Assert.Equal({"Open"}, Antworten.Meldungen)
                       End Using
                       Using New Dialoge(Datei:=Path.Combine(Pfad, "x.mkg"))
                           Feld("ÖffnenToolStripMenuItem1").PerformClick()
                       End Using
                       Assert.Equal("Anlage 7", Feld("TextBox1").Text)
                       ' For types 2 and 3 the blank serial number comes back as "0000"; type 1 is
                       ' not checked.
                       If Typ > 1 Then Assert.Equal("0000", Feld("TextBox_Seriennr").Text)
                   End Sub)
    End Sub

    ''' <summary>
    ''' Runs for types 1 and 2. A file of plain text must be rejected with "Falsches Dateiformat!".
    ''' It must leave settings and title untouched, and a later Save As must still write all 216
    ''' bytes.
    ''' </summary>
    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub Falsches_Dateiformat_aendert_nichts(Typ As Integer)
        Dim Pfad = Ordner()
        Dim Falsch = Path.Combine(Pfad, "falsch.mkg")
        File.WriteAllText(Falsch, "Dies ist keine Konfiguration")
        Ausfuehren(Sub()
                       Starten(Typ)
                       Dim Vorher = Einstellungen()
                       Using Antworten As New Dialoge(Datei:=Falsch)
                           Feld("ÖffnenToolStripMenuItem1").PerformClick()
                           Assert.Equal({"Open", "Falsches Dateiformat!"}, Antworten.Meldungen)
                       End Using
                       Assert.Equal(Vorher, Einstellungen())
                       Assert.Equal(Titel(Typ), Hauptfenster().Text)
                       Using New Dialoge(Datei:=Path.Combine(Pfad, "neu.mkg"))
                           Feld("SpeichernunterToolStripMenuItem1").PerformClick()
                       End Using
                       Assert.Equal(216, File.ReadAllBytes(Path.Combine(Pfad, "neu.mkg")).Length)
                   End Sub)
    End Sub

    ''' <summary>
    ''' Removes x.txt beside x.mkg. Open must then report "Textdatei fehlt!" and still load the
    ''' settings, so the kWh value returns from 1000 to the saved 12.
    ''' </summary>
    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub Fehlende_Textdatei_wird_gemeldet_und_die_Einstellungen_laden(Typ As Integer)
        Dim Pfad = Ordner()
        Ausfuehren(Sub()
                       Starten(Typ)
                       Feld("NumericUpDown_KWH").Value = 12
                       Using New Dialoge(Datei:=Path.Combine(Pfad, "x.mkg"))
                           Feld("SpeichernunterToolStripMenuItem1").PerformClick()
                       End Using
                       File.Delete(Path.Combine(Pfad, "x.txt"))
                       Feld("NumericUpDown_KWH").Value = 1000
                       Using Antworten As New Dialoge(Datei:=Path.Combine(Pfad, "x.mkg"))
                           Feld("ÖffnenToolStripMenuItem1").PerformClick()
                           Assert.Equal({"Open", "Textdatei fehlt!"}, Antworten.Meldungen)
                       End Using
                       Assert.Equal(12D, Feld("NumericUpDown_KWH").Value)
                   End Sub)
    End Sub

End Class
