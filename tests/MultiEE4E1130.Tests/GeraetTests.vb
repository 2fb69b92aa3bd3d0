Imports Multi_E_E4_E11_3_0

''' <summary>Issue 3: reading and sending the configuration over TCP, against the device stand-in.</summary>
Public Class GeraetTests

    ''' <summary>
    ''' Indexed by the device type number, so Typnamen(Typ) names the device for Mit_Geraet: 1 gives
    ''' E11, 2 gives E4 and 3 gives E. Slot 0 is unused.
    ''' </summary>
    Private Shared ReadOnly Typnamen() As String = {"", "E11", "E4", "E"}

    ''' <summary>Sends a changed setting from a window, then a fresh window reads it back.</summary>
    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub Senden_und_Auslesen_bringen_die_Einstellung_zurueck(Typ As Integer)
        Ausfuehren(Sub()
                       Starten(Typ)
                       Mit_Geraet(Typnamen(Typ), Sub(Stellvertreter)
                                                     Using Antworten As New Dialoge()
                                                         ' Changes one setting before the send, so the
                                                         ' read-back can be told apart from the default.
                                                         Feld("NumericUpDown_SpgL1").Value = 400
                                                         Feld("KonfigSendenToolStripMenuItem").PerformClick()
                                                         ' Starten discards every window and zeroes
                                                         ' Konfig_Daten, so after it the value 400 can only
                                                         ' come from the device.
                                                         Starten(Typ)
                                                         ' The fresh window has lost the host name Mit_Geraet
                                                         ' set in the old one, so it is set again before
                                                         ' reading.
                                                         Feld("TextBox_Hostname").Text = "127.0.0.1"
                                                         Feld("ButtonKonfig_Lesen").PerformClick()
                                                         Assert.Empty(Antworten.Meldungen)
                                                     End Using
                                                     Assert.Equal(400D, Feld("NumericUpDown_SpgL1").Value)
                                                     ' The serial number and calibration fields are
                                                     ' filled from the Kennung the device was started
                                                     ' with, here the default that Mit_Geraet passes.
                                                     Assert.Equal("1234", Feld("TextBox_Seriennr").Text)
                                                     Assert.Equal("06.2025", Feld("TextBox_LetzteKal").Text)
                                                     Assert.Equal("06.2027", Feld("TextBox_NächstKal").Text)
                                                 End Sub)
                   End Sub)
    End Sub

    ''' <summary>Every setting of Form1 and of Multi41 changed from its default survives send and read.</summary>
    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub Jede_Einstellung_kommt_unveraendert_zurueck(Typ As Integer)
        Ausfuehren(Sub()
                       Starten(Typ)
                       ' Taken right after Starten and before any change, so these are the
                       ' window's defaults, as strings keyed by control name.
                       Dim Vorgabe = Einstellungen()
                       Mit_Geraet(Typnamen(Typ), Sub(Stellvertreter)
                                                     ' Name and value pairs, each value chosen to differ
                                                     ' from its default. NumericUpDown_Primärstrom takes
                                                     ' 9999 for type 1 and 50000 for type 2.
                                                     Dim Werte As New List(Of Object) From {
                                                         "ComboBox_Netzart_Auswahl", 3, "ComboBox_Eingangsstrom", 3, "ComboBox_Eingangsspg", 2,
                                                         "NumericUpDown_Primärstrom", If(Typ = 1, 9999, 50000), "NumericUpDown_Primärspg", 60000,
                                                         "ComboBox_StromL1", 1, "ComboBox_StromL2", 1, "ComboBox_StromL3", 1, "NumericUpDown_StromL1", 3000, "NumericUpDown_StromL2", 7000,
                                                         "NumericUpDown_SpgL1", 100, "NumericUpDown_SpgL2", 59999, "RadioButton_L_L", True,
                                                         "NumericUpDown_AnFreq", 40, "NumericUpDown_EndFreq", 100,
                                                         "NumericUpDown_AnWatt", -50000, "NumericUpDown_EndWatt", 50000, "NumericUpDown_AnVAR", -1,
                                                         "NumericUpDown_EndVAR", 1, "NumericUpDown_AnVA", -25000, "NumericUpDown_EndVA", 49999,
                                                         "NumericUpDown_AnCos", 0.85D, "NumericUpDown_EndCos", 0.99D,
                                                         "ComboBox_EinhW", 2, "ComboBox_EinhVAR", 1, "ComboBox_EinhVA", 2,
                                                         "NumericUpDown_KWH", 1999, "ComboBox_G1", 5, "ComboBox_G1Min", 1, "NumericUpDown_G1", 77,
                                                         "NumericUpDown_KVARH", 1, "ComboBox_G2", 15, "ComboBox_G2Min", 1, "NumericUpDown_G2", 3,
                                                         "RadioButton_A8_zwei", True, "RadioButton_A9_zwei", True, "RadioButton_A10_zwei", True, "RadioButton_A11_zwei", True,
                                                         "NumericUpDown_AnMAA8", -20, "NumericUpDown_EndMAA8", 1, "NumericUpDown_AnMAA9", -5, "NumericUpDown_EndMAA9", 7,
                                                         "NumericUpDown_AnMAA10", -1, "NumericUpDown_EndMAA10", 19, "NumericUpDown_AnMAA11", -13, "NumericUpDown_EndMAA11", 12}
                                                     ' Type 1 adds its NumericUpDown_AnMAA and EndMAA
                                                     ' pairs 1 to 4 and 7, and type 2 adds the four
                                                     ' ComboBox_Aus lists instead.
                                                     If Typ = 1 Then
                                                         Werte.AddRange({"NumericUpDown_AnMAA1", 4, "NumericUpDown_EndMAA1", 5, "NumericUpDown_AnMAA2", 1, "NumericUpDown_EndMAA2", 19,
                                                                         "NumericUpDown_AnMAA3", 2, "NumericUpDown_EndMAA3", 3, "NumericUpDown_AnMAA4", 3, "NumericUpDown_EndMAA4", 17,
                                                                         "NumericUpDown_AnMAA7", 4, "NumericUpDown_EndMAA7", 6})
                                                     Else
                                                         Werte.AddRange({"ComboBox_Aus1", 4, "ComboBox_Aus2", 9, "ComboBox_Aus3", 0, "ComboBox_Aus4", 6})
                                                     End If
                                                     ' Walks the list two at a time: i holds the name and
                                                     ' i + 1 its value. Steuerelement is typed Object, so
                                                     ' the property is set by late binding, which
                                                     ' converts the boxed Integer, Decimal or Boolean to
                                                     ' the control's property type.
                                                     For i = 0 To Werte.Count - 1 Step 2
                                                         Dim Steuerelement As Object = Feld(Werte(i))
                                                         If TypeOf Steuerelement Is ComboBox Then Steuerelement.SelectedIndex = Werte(i + 1)
                                                         If TypeOf Steuerelement Is NumericUpDown Then Steuerelement.Value = Werte(i + 1)
                                                         ' Radio buttons are only ever set to True, and
                                                         ' WinForms then clears the other buttons of the same
                                                         ' group.
                                                         If TypeOf Steuerelement Is RadioButton Then Steuerelement.Checked = Werte(i + 1)
                                                     Next
                                                     Dim Gesendet = Einstellungen()
                                                     For Each Name In Vorgabe.Keys
                                                         ' Every control Einstellungen finds must differ from
                                                         ' its default, including the radio buttons cleared
                                                         ' above. A control left out of Werte fails here with
                                                         ' its name, so the round trip below covers each
                                                         ' setting.
                                                         Assert.True(Vorgabe(Name) <> Gesendet(Name), Name & " is still at its default")
                                                     Next
                                                     Using Antworten As New Dialoge()
                                                         ' Sends through the menu item, then reads into fresh
                                                         ' windows through the reading menu item, where the
                                                         ' test above used ButtonKonfig_Lesen.
                                                         Feld("KonfigSendenToolStripMenuItem").PerformClick()
                                                         Starten(Typ)
                                                         Feld("TextBox_Hostname").Text = "127.0.0.1"
                                                         Feld("KonfigurationAuslesenToolStripMenuItem").PerformClick()
                                                         Assert.Empty(Antworten.Meldungen)
                                                     End Using
                                                     ' Dictionary equality compares every control name
                                                     ' and value, so one setting that comes back changed
                                                     ' fails the test.
                                                     Assert.Equal(Gesendet, Einstellungen())
                                                 End Sub)
                   End Sub)
    End Sub

    ''' <summary>
    ''' A Multi-E11-MU with serial number 0001 and no output assignment gets Form1's defaults, and
    ''' the next send stores them in the device.
    ''' </summary>
    <Fact>
    Public Sub Seriennummer_0001_bekommt_die_Vorgaben_der_Ausgaenge()
        Ausfuehren(Sub()
                       Starten(1)
                       Mit_Geraet("E11", Sub(Stellvertreter)
                                             Using Antworten As New Dialoge()
                                                 ' Reading first lets the window fill in its output
                                                 ' defaults, and the send that follows writes them to
                                                 ' the device.
                                                 Feld("ButtonKonfig_Lesen").PerformClick()
                                                 Feld("KonfigSendenToolStripMenuItem").PerformClick()
                                                 Assert.Empty(Antworten.Meldungen)
                                             End Using
                                             ' Bytes 199 to 203 of what the device stored must be
                                             ' exactly these five values.
                                             Assert.Equal(New Byte() {10, 18, 2, 6, 9}, Stellvertreter.Konfiguration.Skip(199).Take(5).ToArray())
                                         End Sub, "00010625")
                   End Sub)
    End Sub

    ''' <summary>A device of another type is told apart from a transmission error, and nothing is applied.</summary>
    <Theory>
    <InlineData(1, "E4", False)>
    <InlineData(1, "E", True)>
    <InlineData(2, "E11", False)>
    <InlineData(2, "E", True)>
    <InlineData(3, "E4", False)>
    <InlineData(3, "E11", True)>
    Public Sub Falscher_Geraetetyp_wird_gemeldet(Typ As Integer, Geraetetyp As String, Senden As Boolean)
        ' Each row pairs a window type with a device of another type. Senden picks whether the
        ' mismatch is met on sending or on reading.
        Ausfuehren(Sub()
                       Starten(Typ)
                       Mit_Geraet(Geraetetyp, Sub(Stellvertreter)
                                                  Using Antworten As New Dialoge()
                                                      If Senden Then
                                                          Feld("KonfigSendenToolStripMenuItem").PerformClick()
                                                      Else
                                                          ' Set before reading, so it can be checked that the
                                                          ' rejected answer left the window untouched: the
                                                          ' value stays 5 and the serial number box stays
                                                          ' empty.
                                                          Feld("NumericUpDown_KWH").Value = 5
                                                          Feld("KonfigurationAuslesenToolStripMenuItem").PerformClick()
                                                          Assert.Equal(5D, Feld("NumericUpDown_KWH").Value)
                                                          Assert.Equal("", Feld("TextBox_Seriennr").Text)
                                                      End If
                                                      ' Single fails unless exactly one message box came
                                                      ' up, and its text must name the wrong device type
                                                      ' rather than a transmission error.
                                                      Assert.StartsWith("Falschen Gerätetyp ausgewählt!", Antworten.Meldungen.Single())
                                                  End Using
                                              End Sub)
                   End Sub)
    End Sub

    ''' <summary>An empty host name or no device: one message, and the window stays as it was.</summary>
    <Theory>
    <InlineData(1, "", False)>
    <InlineData(2, "127.0.0.1", True)>
    <InlineData(3, "127.0.0.1", False)>
    Public Sub Ohne_Verbindung_eine_Meldung_und_keine_Aenderung(Typ As Integer, Host As String, Senden As Boolean)
        Ausfuehren(Sub()
                       Starten(Typ)
                       ' Ohne_Geraet points the program at a loopback port that was free a moment
                       ' ago, so the connection is refused.
                       Ohne_Geraet()
                       ' Row 1 leaves the host name empty, and the other rows point at this
                       ' machine, where nothing listens.
                       Feld("TextBox_Hostname").Text = Host
                       Dim Vorher = Einstellungen()
                       ' A copy, so the check below compares against the contents before the
                       ' attempt even if Konfig_Daten is changed in place.
                       Dim Daten = CType(D2XX_Unit_NET.Konfig_Daten.Clone(), Byte())
                       Using Antworten As New Dialoge()
                           If Senden Then
                               Feld("KonfigSendenToolStripMenuItem").PerformClick()
                           Else
                               Feld("ButtonKonfig_Lesen").PerformClick()
                           End If
                           Assert.StartsWith("Keine Verbindung zum Gerät", Antworten.Meldungen.Single())
                       End Using
                       Assert.Equal(Vorher, Einstellungen())
                       ' The configuration buffer is compared only for the reading rows.
                       If Not Senden Then Assert.Equal(Daten, D2XX_Unit_NET.Konfig_Daten)
                       ' The progress bar must be hidden again once the attempt has failed.
                       Assert.False(Feld("ProgressBar1").Visible)
                   End Sub)
    End Sub

End Class
