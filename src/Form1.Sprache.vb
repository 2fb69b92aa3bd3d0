' Switches every visible caption of the main configuration window and of the measured-values
' window (Form4) between German and English, toggling on the shared deu_eng flag, where True means
' German is currently shown. Several combo boxes have their item lists cleared and refilled in the
' new language, and clearing drops their selection. So the single handler first records every
' selection index, numeric value and radio state, relabels everything, and then writes the
' recorded state back. Each index keeps its meaning because every rebuilt list has the same length
' and order in both languages. Last, it triggers a click on Form2's Button4, after all state has
' been restored.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Click handler for the language menu entry. It runs in three phases that must stay in this
    ''' order: capture the current control state, relabel in the target language, restore the state.
    ''' Moving the capture below the relabeling would read selections that Items.Clear has already
    ''' reset to -1.
    ''' </summary>
    Private Sub EnglischToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglischToolStripMenuItem.Click
        ' These hold positions in ComboBox_G1 and ComboBox_G2, whose lists are cleared and rebuilt
        ' below, so only the index survives the rebuild, not the item text.
        Dim Temp_Wahl_g1, Temp_Wahl_g2 As Integer
        Dim Temp_Wahl_g1min, Temp_Wahl_g2min As Integer
        ' The network-type, input-current and input-voltage lists are also rebuilt below, so their
        ' positions must be kept here. A value of -1 means nothing was selected, and that is
        ' written back as -1 too.
        Dim Temp_Wahl_Netz_Auswahl As Integer
        Dim Temp_Wahl_Eingangsstrom As Integer
        Dim Temp_Wahl_Eingangsspg As Integer
        Dim Temp_Wahl_StromL1 As Integer
        Dim Temp_Wahl_StromL2 As Integer
        Dim Temp_Wahl_StromL3 As Integer
        Dim Temp_Wahl_Einh_WLeistung As Integer
        Dim Temp_Wahl_Einh_BLeistung As Integer
        Dim Temp_Wahl_Einh_SchLeistung As Integer
        ' The radio states are kept as separate Booleans so that each button gets back exactly its
        ' own captured state, including the case where neither was checked.
        Dim Temp_Wahl_L_N As Boolean
        Dim Temp_Wahl_L_L As Boolean
        ' NumericUpDown.Value is Decimal, so storing it in these Integer variables converts each
        ' value to a whole number on the way in.
        Dim Temp_Wert_Primärspg, Temp_Wert_SpgL1, Temp_Wert_SpgL2, Temp_Wert_SpgL3, Temp_Wert_Primärstrom, Temp_Wert_StromL1, Temp_Wert_StromL2, Temp_Wert_StromL3 As Integer

        ' Spg.-wandler Primär und Sekundär
        Temp_Wert_Primärspg = NumericUpDown_Primärspg.Value
        ' The per-phase voltage values go through the same capture and restore round trip as the
        ' primary voltage. Writing them back at the end returns each control to the value it had
        ' before the switch.
        Temp_Wert_SpgL1 = NumericUpDown_SpgL1.Value
        Temp_Wert_SpgL2 = NumericUpDown_SpgL2.Value
        Temp_Wert_SpgL3 = NumericUpDown_SpgL3.Value
        ' Stromwandler Primär und Sekundär
        Temp_Wert_Primärstrom = NumericUpDown_Primärstrom.Value
        ' The current values mirror the voltage ones: they are captured here and written back near
        ' the end of the handler.
        Temp_Wert_StromL1 = NumericUpDown_StromL1.Value
        Temp_Wert_StromL2 = NumericUpDown_StromL2.Value
        Temp_Wert_StromL3 = NumericUpDown_StromL3.Value
        ' Grenzwert-Ausgänge
        Temp_Wahl_g1 = ComboBox_G1.SelectedIndex
        ' Items.Clear on a ComboBox resets SelectedIndex to -1, so both G1 and G2 positions have
        ' to be read before the branches below clear those lists.
        Temp_Wahl_g2 = ComboBox_G2.SelectedIndex
        ' The minimum-switch-point combos are not rebuilt in this handler, but they are still
        ' captured and restored with everything else. Reassigning an unchanged index leaves the
        ' selection as it was.
        Temp_Wahl_g1min = ComboBox_G1Min.SelectedIndex
        Temp_Wahl_g2min = ComboBox_G2Min.SelectedIndex
        ' Netzart-Auswahl
        Temp_Wahl_Netz_Auswahl = ComboBox_Netzart_Auswahl.SelectedIndex
        ' Both input combos are refilled below with four entries in each language, so a captured
        ' index of 0 to 3 stays valid after the switch.
        Temp_Wahl_Eingangsstrom = ComboBox_Eingangsstrom.SelectedIndex
        Temp_Wahl_Eingangsspg = ComboBox_Eingangsspg.SelectedIndex
        ' The per-phase current combos are not refilled here. They are still part of the same
        ' capture and restore round trip.
        Temp_Wahl_StromL1 = ComboBox_StromL1.SelectedIndex
        Temp_Wahl_StromL2 = ComboBox_StromL2.SelectedIndex
        Temp_Wahl_StromL3 = ComboBox_StromL3.SelectedIndex
        ' Einheiten Auswahl
        Temp_Wahl_Einh_WLeistung = ComboBox_EinhW.SelectedIndex
        ' The unit combos for active, reactive and apparent power are not refilled here either.
        ' Their indexes are captured only so that they can be written back after the switch.
        Temp_Wahl_Einh_BLeistung = ComboBox_EinhVAR.SelectedIndex
        Temp_Wahl_Einh_SchLeistung = ComboBox_EinhVA.SelectedIndex

        '' Triphasen-Netz, Sternpunkt verfügbar
        Temp_Wahl_L_N = RadioButton_L_N.Checked
        ' Triphasen-Netz, kein Sternpunkt verfügbar
        Temp_Wahl_L_L = RadioButton_L_L.Checked

        ' deu_eng True means the German texts are showing, so this branch switches to English. The
        ' Else branch switches from English back to German.
        If deu_eng Then
            ' The flag is flipped before any relabeling, so the next click takes the other branch
            ' and toggling repeats indefinitely.
            deu_eng = False
            ' The titles of the shared file dialogs are set here, so the next open or save dialog
            ' shows its title in the new language.
            SaveFileDialog1.Title = "Save as"
            OpenFileDialog1.Title = "Open"
            ' Chr(10) is a line feed, which splits each button caption over two lines.
            ButtonKonfig_Lesen.Text = "Read" + Chr(10) + "configuration"
            ButtonKonfig_Senden.Text = "Send" + Chr(10) + "configuration"
            '' Hauptmenüs definieren/ Menüleiste
            DateiToolStripMenuItem.Text = "File"
            '' Untermenü Datei
            ÖffnenToolStripMenuItem1.Text = "Open"
            SpeichernToolStripMenuItem1.Text = "Save"
            SpeichernunterToolStripMenuItem1.Text = "Save as"
            DruckenToolStripMenuItem1.Text = "Print"
            BeendenToolStripMenuItem1.Text = "Exit"
            '' Untermenü Einstellungen
            KonfigSendenToolStripMenuItem.Text = "Send configuration"
            KonfigurationAuslesenToolStripMenuItem.Text = "Read configuration"
            '' Untermenü Messwerte anzeigen
            MesswerteToolStripMenuItem.Text = "Measured values"
            '' Untermenü Hilfe
            HilfeToolStripMenuItem.Text = "Help"
            InfoToolStripMenuItem.Text = "About"
            InhaltToolStripMenuItem.Text = "Help"
            IndexToolStripMenuItem.Text = "Connection pictures"
            SuchenToolStripMenuItem.Text = "Technical Data"
            SpracheToolStripMenuItem.Text = "Language"
            ' The language entry always names the language a click would switch to. With English
            ' active it offers "german", and the German branch sets it back to "englisch".
            EnglischToolStripMenuItem.Text = "german"
            Label5.Text = "Connection"
            Label165.Text = "Limit value and impulses output G1"
            Label166.Text = "Limit value and impulses output G2"
            Label167.Text = "Switch point at"
            Label168.Text = "Switch point at"
            Label156.Text = "Network setup"
            ' ControlChars.Cr puts the host-name part of the hint on a second line of the label.
            Label157.Text = "Enter IP adress (e.g. 192.168.2.2) or" & ControlChars.Cr & "host name of the Multi-E11-MU!"
            ' Ausgang 1 und 2 und 7
            ComboBox_G1.BeginUpdate()
            ' Clearing the list drops its selection, which is restored near the end of the
            ' handler. The 16 entries added below must stay in the same order as the 16 German
            ' entries, because the restore works by position only.
            ComboBox_G1.Items.Clear()
            ' Index 0 is the only entry that differs between G1 and G2: active energy here,
            ' reactive energy for G2. Indexes 1 to 15 are shared, so for example index 7 is
            ' "Frequency" in both lists and "Frequenz" in the German lists.
            ComboBox_G1.Items.Add("Active energy, import")
            ComboBox_G1.Items.Add("Current L1")
            ComboBox_G1.Items.Add("Current L2")
            ComboBox_G1.Items.Add("Current L3")
            ComboBox_G1.Items.Add("Voltage L1-N/L1-L2")
            ComboBox_G1.Items.Add("Voltage L2-N/L2-L3")
            ComboBox_G1.Items.Add("Voltage L3-N/L3-L1")
            ComboBox_G1.Items.Add("Frequency")
            ComboBox_G1.Items.Add("Active power sum, import")
            ComboBox_G1.Items.Add("Active power sum, export")
            ComboBox_G1.Items.Add("Reactive power sum, inductive")
            ComboBox_G1.Items.Add("Reactive power sum, capacitive")
            ComboBox_G1.Items.Add("Apparent power sum, import")
            ComboBox_G1.Items.Add("Apparent power sum, export")
            ComboBox_G1.Items.Add("cos phi sum, inductive")
            ComboBox_G1.Items.Add("cos phi sum, capacitive")
            ' EndUpdate pairs with the BeginUpdate above. Painting of the list is suspended
            ' between the two calls, so the 16 additions are drawn once instead of one by one.
            ComboBox_G1.EndUpdate()
            ComboBox_G2.BeginUpdate()
            ComboBox_G2.Items.Clear()
            ' G2 starts with reactive energy where G1 starts with active energy. The rest of the
            ' list matches G1 entry for entry.
            ComboBox_G2.Items.Add("Reactive energy, inductive")
            ComboBox_G2.Items.Add("Current L1")
            ComboBox_G2.Items.Add("Current L2")
            ComboBox_G2.Items.Add("Current L3")
            ComboBox_G2.Items.Add("Voltage L1-N/L1-L2")
            ComboBox_G2.Items.Add("Voltage L2-N/L2-L3")
            ComboBox_G2.Items.Add("Voltage L3-N/L3-L1")
            ComboBox_G2.Items.Add("Frequency")
            ComboBox_G2.Items.Add("Active power sum, import")
            ComboBox_G2.Items.Add("Active power sum, export")
            ComboBox_G2.Items.Add("Reactive power sum, inductive")
            ComboBox_G2.Items.Add("Reactive power sum, capacitive")
            ComboBox_G2.Items.Add("Apparent power sum, import")
            ComboBox_G2.Items.Add("Apparent power sum, export")
            ComboBox_G2.Items.Add("cos phi sum, inductive")
            ComboBox_G2.Items.Add("cos phi sum, capacitive")
            ComboBox_G2.EndUpdate()
            Label155.Text = "Impulses / kWh"
            Label158.Text = "Impulses / kvarh"
            Label154.Text = "System / project"
            Label170.Text = "Will not be stored in the transmitter!"
            ' Reiter Info
            Label1.Text = "Device production data"
            Label2.Text = "Last calibration"
            Label3.Text = "Next calibrarion"
            Label4.Text = "Serial number"
            ' The info text is built from several literals joined with Environment.NewLine. The
            ' doubled NewLine leaves an empty line between the hysteresis note and the
            ' pulse-weight note.
            Label_Info.Text = "Note, the hysteresis of the limit value outputs is about 4% from then limit value!" & Environment.NewLine & Environment.NewLine &
                  "Note, the weight of the impulses/kWh/kvarh should be divided by the transmission ratio (Kn)" & Environment.NewLine &
                  "of the current and voltage transformer used (e. g. current transformer 100/5 A => Kn = 20," & Environment.NewLine &
                  "set weighting 1000 impulses / 20 = 50 impulses/kWh/kvarh)."

            '' Reiter 0 Auswahl der Parameter
            ComboBox_Netzart_Auswahl.BeginUpdate()
            ' The four network types fill indexes 0 to 3, in the same order as the four German
            ' entries. A captured Temp_Wahl_Netz_Auswahl of 2 therefore selects the three-wire
            ' any-load entry in either language.
            ComboBox_Netzart_Auswahl.Items.Clear()
            ComboBox_Netzart_Auswahl.Items.Add("alternating current")
            ComboBox_Netzart_Auswahl.Items.Add("3-/4-wire three-phase alternating current of any load")
            ComboBox_Netzart_Auswahl.Items.Add("3-wire three-phase current of any load")
            ComboBox_Netzart_Auswahl.Items.Add("3-/4-wire three-phase alternating current of same load")
            ComboBox_Netzart_Auswahl.EndUpdate()
            ' The trailing comments name the designer group or label that each caption belongs to.
            Label6.Text = "Input current"                        'Grp.box
            Label11.Text = "CT-primary current in Ampere"           'Label Eingang1
            Label12.Text = "Note, when using current transformers," & Environment.NewLine &
                          "please always give the primary current."   'Label Eingang2
            Label13.Text = "Current L1"                             'Grp.box Primärstrom
            Label14.Text = "Current L2"                             'Grp.box Primärstrom
            Label15.Text = "Current L3"                             'Grp.box Primärstrom
            Label7.Text = "Outputs 4-6"                             'Grp.Ausgang4-6
            Label28.Text = "from"                                   'Grp.Ausgang4-6 Label3
            Label29.Text = "up to"                                   'Grp.Ausgang4-6 Label4
            Label8.Text = "Output 4 / current L1"                   'Grp.Ausgang4-6 Label5
            Label9.Text = "Output 5 / current L2"                   'Grp.Ausgang4-6 Label6
            Label10.Text = "Output 6 / current L3"                  'Grp.Ausgang4-6 Label7

            ComboBox_Eingangsstrom.BeginUpdate()
            ' Four entries: indexes 0 and 1 are direct connection and indexes 2 and 3 are through
            ' a current transformer. The German list keeps the same order, so the captured
            ' Temp_Wahl_Eingangsstrom maps onto the matching entry.
            ComboBox_Eingangsstrom.Items.Clear()
            ComboBox_Eingangsstrom.Items.Add("direct, max. 2A")
            ComboBox_Eingangsstrom.Items.Add("direct, max. 6A")
            ComboBox_Eingangsstrom.Items.Add("trough current transformer, secondary current 1A")
            ComboBox_Eingangsstrom.Items.Add("trough current transformer, secondary current 5A")
            ComboBox_Eingangsstrom.EndUpdate()

            Label54.Text = "Input voltage"               'Grp.box
            Label55.Text = "VT-primary voltage in Volt"    'Label Eingang11
            Label56.Text = "Note, when using voltage transformers, " & Environment.NewLine &
                           "please always give the primary voltage."       'Label Eingang12
            'Grp.box Primärsp
            Label19.Text = "Voltage" '    "L1-N / L1-L2"  'Grp.box Primärspg Label 21
            Label63.Text = "Voltage" '    "L2-N / L2-L3"  'Grp.box Primärspg Label 22
            Label64.Text = "Voltage" '    "L3-N / L3-L1"  'Grp.box Primärspg Label 23
            Label65.Text = "Output 1 / voltage"           'Grp.Ausgang1-3 Label1
            Label66.Text = "Output 2 / voltage"           'Grp.Ausgang1-3 Label2
            Label72.Text = "Output 3 / voltage"           'Grp.Ausgang1-3 Label3
            Label21.Text = "Voltage measurement between"                               'Grp.box Primärspg Label20
            Label169.Text = "Note, when measuring voltage between the phases, the associated outputs must equal to be configured!"              'Label Verbindungshinweis
            Label57.Text = "Outputs 1-3"                 'Grp.Ausgang1-3
            Label58.Text = "from"                        'Grp.Ausgang1-3 Label3
            Label59.Text = "up to"                       'Grp.Ausgang1-3 Label4


            ComboBox_Eingangsspg.BeginUpdate()
            ' Four entries: index 0 is direct connection and indexes 1 to 3 are through a voltage
            ' transformer with 100, 110 or 120 V secondary. The German list has the same order.
            ComboBox_Eingangsspg.Items.Clear()
            ComboBox_Eingangsspg.Items.Add("direct")
            ComboBox_Eingangsspg.Items.Add("trough voltage transformer, secondary voltage 100V")
            ComboBox_Eingangsspg.Items.Add("trough voltage transformer, secondary voltage 110V")
            ComboBox_Eingangsspg.Items.Add("trough voltage transformer, secondary voltage 120V")
            ComboBox_Eingangsspg.EndUpdate()

            Label111.Text = "Frequency"                              'Grp.Frequenz
            Label102.Text = "from"                                   'Grp.Frequenz Label3
            Label103.Text = "up to"                                 'Grp.Frequenz Label4
            Label104.Text = "For a higher resolution of the frequency measurement" & ControlChars.Lf &    'Grp.Frequenz Label7
              "partial ranges (e.g. 45-55Hz)can be chosen."                               'Grp.Frequenz Label8
            Label108.Text = "Output 7 / frequency"         'Grp.Frequenz Output7
            Label25.Text = "Output 7"                        'Grp.Frequenz Output7
            Label61.Text = "from"                            'Grp.Frequenz Output7
            Label97.Text = "up to"                            'Grp.Frequenz Output7

            Label116.Text = "from"
            Label117.Text = "up to"
            Label118.Text = "from"
            Label119.Text = "up to"
            Label120.Text = "from"
            Label121.Text = "up to"
            Label122.Text = "from"
            Label123.Text = "up to"
            Label124.Text = "Outputs 8-11"                  'Grp.Ausgänge8-11
            Label125.Text = "from"                           'Grp.Ausgänge8-11 Label3
            Label126.Text = "up to"                           'Grp.Ausgänge8-11 Label4
            Label131.Text = "Output 8 / active power sum"    'Grp.Ausgänge8-11 Label5
            Label132.Text = "Output 9 / reactive power sum"  'Grp.Ausgänge8-11 Label6
            Label133.Text = "Output 10 / apparent power sum" 'Grp.Ausgänge8-11 Label7
            Label134.Text = "Output 11 / cos phi sum"        'Grp.Ausgänge8-11 Label8

            Label147.Text = "capacitive"
            Label148.Text = "inductive"
            Label149.Text = "Output 8"
            Label150.Text = "Output 9"
            Label151.Text = "Output 10"
            Label152.Text = "Output 11"
            Label112.Text = "Active power sum"             ' Grp.Ausgänge8-11 Checkbox
            Label113.Text = "Reactive power sum"           ' Grp.Ausgänge8-11 Checkbox
            Label114.Text = "Apparent power sum"            'Grp.Ausgänge8-11 Checkbox
            Label115.Text = "cos phi sum"                   'Grp.Ausgänge8-11 Checkbox

            ' Reiter1 Spg L1, L2, L3
            TabControl1.TabPages.Item(0).Text = "Options"
            ' Tab pages are addressed by position, not by name. Position 2 is the current tab and
            ' position 1 is the voltage tab, so reordering the pages in the designer would put
            ' these captions on the wrong tabs.
            TabControl1.TabPages.Item(2).Text = "Current L1, L2, L3"
            TabControl1.TabPages.Item(1).Text = "Voltage L1, L2, L3"
            'Reiter2 Frequenz
            TabControl1.TabPages.Item(3).Text = "Frequency"
            'Reiter3 Leistung
            TabControl1.TabPages.Item(4).Text = "Power / cos phi"            'Tab4: "Leistung / cos phi"
            '' Form4 Messwerte-Anzeige


            Form4.Label1.Text = "Current L1"
            ' Form4 is used through its Visual Basic default instance. Its captions are therefore
            ' set whether or not that window is open, and it shows up in the chosen language when
            ' it is opened later.
            Form4.Label2.Text = "Current L2"
            Form4.Label3.Text = "Current L3"

            Form4.Label4.Text = "Voltage"
            Form4.Label5.Text = "Voltage"
            Form4.Label6.Text = "Voltage"
            Form4.Label7.Text = "Frequency"
            Form4.GroupBox2.Text = "Active power"
            Form4.Label8.Text = "Sum Active power"
            Form4.Label79.Text = "Active p. L1"
            Form4.Label80.Text = "Active p. L2"
            Form4.Label81.Text = "Active p. L3"
            Form4.GroupBox3.Text = "Reactive power"
            Form4.Label9.Text = "Sum Reactive power"

            Form4.Label85.Text = "Reactive p. L1"
            Form4.Label86.Text = "Reactive p. L2"
            Form4.Label87.Text = "Reactive p. L3"
            Form4.GroupBox4.Text = "Apparent power"
            Form4.Label10.Text = "Sum Apparent power"

            Form4.Label91.Text = "Apparent p. L1"                    'Gruppbox4: "Scheinleistung"
            Form4.Label92.Text = "Apparent p. L2"                    'Gruppbox4: "Scheinleistung"
            Form4.Label93.Text = "Apparent p. L3"                    'Gruppbox4: "Scheinleistung"

            Form4.Label20.Text = "Output 1"
            Form4.Label21.Text = "Output 2"
            Form4.Label22.Text = "Output 3"
            Form4.Label23.Text = "Output 4"
            Form4.Label24.Text = "Output 5"
            Form4.Label25.Text = "Output 6"
            Form4.Label26.Text = "Output 7"
            Form4.Label27.Text = "Output 8"
            Form4.Label28.Text = "Output 9"
            Form4.Label29.Text = "Output 10"
            Form4.Label30.Text = "Output 11"

            Form4.Label19.Text = "Updating rate"
            Form4.Label68.Text = "Operating hours"
            Form4.Label71.Text = "Output G1"
            Form4.Label72.Text = "Output G2"
            ' Button2 carries the start caption and Button1 the end caption, so the caption
            ' follows the button's role and not its number.
            Form4.Button2.Text = "Start measurement"          'vormals" Messung starten"
            Form4.Button1.Text = "End measurement"
            Form4.Button3.Text = "Close"
            Form4.Button4.Text = "Measured values store"
            Form4.Text = "Measured values Multi-E11-MU"
            Form4.Label17.Text = "Serial number"

            Form4.Label64.Text = "Number of measurements"
            Form4.Label63.Text = "Stored measurements"

            ' Form4 has its own save dialog, separate from the main window's, so its title is
            ' translated separately.
            Form4.SaveFileDialog1.Title = "Save as"            'ist im Dialog "Datei speichern" oben
            Form4.Label69.Text = "KWh / Import"
            Form4.Label97.Text = "KWh / Export"

        Else
            '----------------------------------------------------------------------------------------------------------------------------
            deu_eng = True
            ' German branch: it sets the same controls as the English branch with German texts and
            ' sets deu_eng to True, so the next click switches to English again.
            SaveFileDialog1.Title = "Speichern unter"
            OpenFileDialog1.Title = "Öffnen"

            ' The Chr(10) line break splits the caption over two lines, as in the English branch.
            ButtonKonfig_Lesen.Text = "Konfiguration" + Chr(10) + "auslesen"
            ButtonKonfig_Senden.Text = "Konfiguration" + Chr(10) + "senden"
            '' Hauptmenüs definieren/ Menüleiste
            DateiToolStripMenuItem.Text = "Datei"
            '' Untermenü Datei
            ÖffnenToolStripMenuItem1.Text = "Öffnen"
            SpeichernToolStripMenuItem1.Text = "Speichern"
            SpeichernunterToolStripMenuItem1.Text = "Speichern unter"
            DruckenToolStripMenuItem1.Text = "Drucken"
            BeendenToolStripMenuItem1.Text = "Beenden"
            '' Untermenü Einstellungen
            KonfigSendenToolStripMenuItem.Text = "Konfiguration senden"
            KonfigurationAuslesenToolStripMenuItem.Text = "Konfiguration auslesen"
            '' Untermenü Messwerte anzeigen
            MesswerteToolStripMenuItem.Text = "Messwerte"
            '' Untermenü Hilfe
            HilfeToolStripMenuItem.Text = "Hilfe"
            InfoToolStripMenuItem.Text = "Info"
            InhaltToolStripMenuItem.Text = "Hilfe"
            IndexToolStripMenuItem.Text = "Anschlussbilder"
            SuchenToolStripMenuItem.Text = "Technische Daten"
            SpracheToolStripMenuItem.Text = "Sprache"
            ' With German active, the language entry offers the switch back to English.
            EnglischToolStripMenuItem.Text = "englisch"
            Label5.Text = "Anschluss"
            Label165.Text = "Grenzwert- und Impulsausgang G1"
            Label166.Text = "Grenzwert- und Impulsausgang G2"
            Label167.Text = "Schaltpunkt bei"
            Label168.Text = "Schaltpunkt bei"
            Label156.Text = "Netzwerk-Setup"
            Label157.Text = "IP-Adresse (z.B. 192.168.2.2) oder" & ControlChars.Cr & "Hostname des Multi-E11-MU eingeben!"

            ' Ausgang 1 und 2 und 7
            ComboBox_G1.BeginUpdate()
            ' These 16 entries must match the English G1 list index for index. The selection
            ' restored below relies on that order, not on the text.
            ComboBox_G1.Items.Clear()
            ComboBox_G1.Items.Add("Wirkarbeit, Bezug")
            ComboBox_G1.Items.Add("Strom L1")
            ComboBox_G1.Items.Add("Strom L2")
            ComboBox_G1.Items.Add("Strom L3")
            ComboBox_G1.Items.Add("Spannung L1 - N / L1 - L2")
            ComboBox_G1.Items.Add("Spannung L2 - N / L2 - L3")
            ComboBox_G1.Items.Add("Spannung L3 - N / L3 - L1")
            ComboBox_G1.Items.Add("Frequenz")
            ComboBox_G1.Items.Add("Wirkleistung Summe, Bezug")
            ComboBox_G1.Items.Add("Wirkleistung Summe, Abgabe")
            ComboBox_G1.Items.Add("Blindleistung Summe, induktiv")
            ComboBox_G1.Items.Add("Blindleistung Summe, kapazitiv")
            ComboBox_G1.Items.Add("Scheinleistung Summe, Bezug")
            ComboBox_G1.Items.Add("Scheinleistung Summe, Abgabe")
            ComboBox_G1.Items.Add("cos phi Summe, induktiv")
            ComboBox_G1.Items.Add("cos phi Summe, kapazitiv")
            ComboBox_G1.EndUpdate()
            ComboBox_G2.BeginUpdate()
            ComboBox_G2.Items.Clear()
            ComboBox_G2.Items.Add("Blindarbeit, induktiv")
            ComboBox_G2.Items.Add("Strom L1")
            ComboBox_G2.Items.Add("Strom L2")
            ComboBox_G2.Items.Add("Strom L3")
            ComboBox_G2.Items.Add("Spannung L1 - N / L1 - L2")
            ComboBox_G2.Items.Add("Spannung L2 - N / L2 - L3")
            ComboBox_G2.Items.Add("Spannung L3 - N / L3 - L1")
            ComboBox_G2.Items.Add("Frequenz")
            ComboBox_G2.Items.Add("Wirkleistung Summe, Bezug")
            ComboBox_G2.Items.Add("Wirkleistung Summe, Abgabe")
            ComboBox_G2.Items.Add("Blindleistung Summe, induktiv")
            ComboBox_G2.Items.Add("Blindleistung Summe, kapazitiv")
            ComboBox_G2.Items.Add("Scheinleistung Summe, Bezug")
            ComboBox_G2.Items.Add("Scheinleistung Summe, Abgabe")
            ComboBox_G2.Items.Add("cos phi Summe, induktiv")
            ComboBox_G2.Items.Add("cos phi Summe, kapazitiv")
            ComboBox_G2.EndUpdate()
            Label155.Text = "Impulse / kWh"
            Label158.Text = "Impulse / kvarh"
            Label154.Text = "Anlage / Projekt"
            Label170.Text = "Wird nicht im Messumformer gespeichert!"
            ' Reiter Info
            Label1.Text = "Geräte - Fertigungsdaten"
            Label2.Text = "letzte Kalibrierung"
            Label3.Text = "nächste Kalibrierung"
            Label4.Text = "Seriennummer"
            Label_Info.Text = "Achtung! Die Hysterese der Grenzwertausgänge beträgt ca. 4% vom Grenzwert." & Environment.NewLine & Environment.NewLine &
                  "Achtung! Die Wertigkeit der Impulse/kWh/kvarh ist durch das Übersetzungsverhältnis (Kn) der" & Environment.NewLine &
                  "verwendeten Strom- und Spannungswandler zu teilen (z. B. Stromwandler 100/5 A => Kn = 20," & Environment.NewLine &
                  "eingestellte Wertigkeit 1000 Impulse / 20 = 50 Impulse/kWh/kvarh)."

            '' Reiter 0 Auswahl der Parameter
            ComboBox_Netzart_Auswahl.BeginUpdate()
            ComboBox_Netzart_Auswahl.Items.Clear()
            ' The four network types in the same order as the English list, at indexes 0 to 3.
            ComboBox_Netzart_Auswahl.Items.Add("Wechselstrom")
            ComboBox_Netzart_Auswahl.Items.Add("3-/4 - Leiter Drehstrom, unsymmetrische Belastung")
            ComboBox_Netzart_Auswahl.Items.Add("3- Leiter Drehstrom, unsymmetrische Belastung ")
            ComboBox_Netzart_Auswahl.Items.Add("3-/4 - Leiter Drehstrom, symmetrische Belastung ")
            ComboBox_Netzart_Auswahl.EndUpdate()
            Label6.Text = "Eingangsstrom"
            Label11.Text = "Wandler-Primärstrom in Ampere"
            Label12.Text = "Achtung! Bei der Verwendung von Stromwandlern, " & ControlChars.Lf &
                           "bitte immer den Primärstrom eingeben!"
            Label13.Text = "Strom L1"
            Label14.Text = "Strom L2"
            Label15.Text = "Strom L3"
            Label7.Text = "Ausgänge 4-6"
            Label28.Text = "von"
            Label29.Text = "bis"
            Label8.Text = "Ausgang 4 / Strom L1"
            Label9.Text = "Ausgang 5 / Strom L2"
            Label10.Text = "Ausgang 6 / Strom L3"

            ComboBox_Eingangsstrom.BeginUpdate()
            ' Same order as the English list: two direct entries, then the 1 A and 5 A transformer
            ' entries.
            ComboBox_Eingangsstrom.Items.Clear()
            ComboBox_Eingangsstrom.Items.Add("direkt, max. 2A")
            ComboBox_Eingangsstrom.Items.Add("direkt, max. 6A")
            ComboBox_Eingangsstrom.Items.Add("über Stromwandler, Sekundärstrom 1A")
            ComboBox_Eingangsstrom.Items.Add("über Stromwandler, Sekundärstrom 5A")
            ComboBox_Eingangsstrom.EndUpdate()

            Label54.Text = "Eingangsspannung"
            Label55.Text = "Wandler-Primärspannung in Volt"
            Label56.Text = "Achtung! Bei Verwendung von Spannungswandlern, " & Environment.NewLine &
                           "bitte immer die Primärspannung eingeben!"
            Label19.Text = "Spannung"              '"L1-N/L1-L2"
            Label63.Text = "Spannung"           '   "L2-N/L2-L3"
            Label64.Text = "Spannung"           '   "L3-N/L3-L1"
            Label65.Text = "Ausgang 1 / Spannung"
            Label66.Text = "Ausgang 2 / Spannung"
            Label72.Text = "Ausgang 3 / Spannung"
            Label21.Text = "Spannungsmessung zwischen"
            Label169.Text = "Achtung! Bei Spannungsmessung zwischen den Phasen müssen die zugehörigen Ausgänge gleich konfiguriert sein!"
            Label57.Text = "Ausgänge 1-3"
            Label58.Text = "von"
            Label59.Text = "bis"


            ComboBox_Eingangsspg.BeginUpdate()
            ' Same order as the English list: direct connection, then transformer secondaries of
            ' 100, 110 and 120 V.
            ComboBox_Eingangsspg.Items.Clear()
            ComboBox_Eingangsspg.Items.Add("direkt")
            ComboBox_Eingangsspg.Items.Add("über Spannungswandler, Sekundärspg. 100V")
            ComboBox_Eingangsspg.Items.Add("über Spannungswandler, Sekundärspg. 110V")
            ComboBox_Eingangsspg.Items.Add("über Spannungswandler, Sekundärspg. 120V")
            ComboBox_Eingangsspg.EndUpdate()

            Label111.Text = "Frequenz"
            Label102.Text = "von"
            Label103.Text = "bis"
            ' The German note has a third line, about the smallest frequency span. Its lines are
            ' separated with ControlChars.Lf.
            Label104.Text = "Für eine höhere Auflösung der Frequenzmessung" & ControlChars.Lf &
                            "können Teilbereiche (z.B. 45-55 Hz) gewählt werden." & ControlChars.Lf &
                            "Die kleinste Messspanne beträgt 10 Hz."
            Label108.Text = "Ausgang 7 / Frequenz"
            Label25.Text = "Ausgang 7"
            Label61.Text = "von"
            Label97.Text = "bis"
            Label116.Text = "von"
            Label117.Text = "bis"
            Label118.Text = "von"
            Label119.Text = "bis"
            Label120.Text = "von"
            Label121.Text = "bis"
            Label122.Text = "von"
            Label123.Text = "bis"

            Label147.Text = "kapazitiv"
            Label148.Text = "induktiv"
            Label112.Text = "Wirkleistung Summe"
            Label113.Text = "Blindleistung Summe"
            Label114.Text = "Scheinleistung Summe"
            Label115.Text = "cos phi Summe"
            Label124.Text = "Ausgänge 8-11"
            Label125.Text = "von"
            Label126.Text = "bis"
            Label131.Text = "Ausgang 8 / Wirkleistung  Summe"
            Label132.Text = "Ausgang 9 / Blindleistung  Summe"
            Label133.Text = "Ausgang 10 / Scheinleistung  Summe"
            Label134.Text = "Ausgang 11 / cos phi Summe"
            Label149.Text = "Ausgang 8"
            Label150.Text = "Ausgang 9"
            Label151.Text = "Ausgang 10"
            Label152.Text = "Ausgang 11"

            ' Reiter1 Spg L1, L2, L3
            TabControl1.TabPages.Item(0).Text = "Optionen"
            ' Positions match the English branch: 0 options, 1 voltage, 2 current, 3 frequency, 4
            ' power.
            TabControl1.TabPages.Item(2).Text = "Strom L1, L2, L3"
            TabControl1.TabPages.Item(1).Text = "Spannung L1, L2, L3"
            'Reiter2 Frequenz
            TabControl1.TabPages.Item(3).Text = "Frequenz"
            TabControl1.TabPages.Item(4).Text = "Leistung / cos phi"
            '' Form4 aktuelle Messwerte anzeigen

            Form4.Label1.Text = "Strom L1"
            ' German captions for the measured-values window, set on its default instance just
            ' like the English ones.
            Form4.Label2.Text = "Strom L2"
            Form4.Label3.Text = "Strom L3"

            Form4.Label4.Text = "Spannung"
            Form4.Label5.Text = "Spannung"
            Form4.Label6.Text = "Spannung"
            Form4.Label7.Text = "Frequenz"
            Form4.GroupBox2.Text = "Wirkleistung"
            Form4.Label8.Text = "Sum Wirkleistung"
            Form4.Label79.Text = "Wirkl. L1"
            Form4.Label80.Text = "Wirkl. L2"
            Form4.Label81.Text = "Wirkl. L3"
            Form4.GroupBox3.Text = "Blindleistung"
            Form4.Label9.Text = "Sum Blindleistung"
            Form4.Label85.Text = "Blindl. L1"
            Form4.Label86.Text = "Blindl. L2"
            Form4.Label87.Text = "Blindl. L3"
            Form4.GroupBox4.Text = "Scheinleistung"
            Form4.Label10.Text = "Sum Scheinleistung"
            Form4.Label91.Text = "Scheinl. L1"       ' Gruppenbox4
            Form4.Label92.Text = "Scheinl. L2"
            Form4.Label93.Text = "Scheinl. L3"

            Form4.Label20.Text = "Ausgang 1"
            Form4.Label21.Text = "Ausgang 2"
            Form4.Label22.Text = "Ausgang 3"
            Form4.Label23.Text = "Ausgang 4"
            Form4.Label24.Text = "Ausgang 5"
            Form4.Label25.Text = "Ausgang 6"
            Form4.Label26.Text = "Ausgang 7"
            Form4.Label27.Text = "Ausgang 8"
            Form4.Label28.Text = "Ausgang 9"
            Form4.Label29.Text = "Ausgang 10"
            Form4.Label30.Text = "Ausgang 11"

            Form4.Label19.Text = "Aktualisierungsrate"
            Form4.Label68.Text = "Betriebsstunden"
            Form4.Label71.Text = "Grenzwert G1"
            Form4.Label72.Text = "Grenzwert G2"
            ' The spaces inside this caption are part of the button text exactly as written.
            Form4.Button2.Text = "Messung   starten"
            Form4.Button1.Text = "Messung beenden"
            Form4.Button3.Text = "Schliessen"
            Form4.Button4.Text = "Messwerte speichern"
            Form4.Text = "Messwerte Multi-E11-MU Tool"
            Form4.Label17.Text = "Seriennummer"
            Form4.Label64.Text = "Anzahl der Messungen"
            Form4.Label63.Text = "gespeicherte Messungen"

            Form4.SaveFileDialog1.Title = "Speichern unter"        'ist im Dialog "Datei speichern" oben
            Form4.Label69.Text = "KWh / Bezug"
            Form4.Label97.Text = "KWh / Abgabe"

        End If

        '' Grenzwert-Ausgänge herstellen nach dem Umschalten der Sprache
        ComboBox_G1.SelectedIndex = Temp_Wahl_g1
        ' The captured indexes now select the same positions in the freshly filled lists. For
        ' example, a G2 index of 10 was "Reactive power sum, inductive" and becomes "Blindleistung
        ' Summe, induktiv". An index at or above the item count would raise
        ' ArgumentOutOfRangeException, but both languages fill the same number of entries.
        ComboBox_G2.SelectedIndex = Temp_Wahl_g2
        ' The minimum combos were not cleared, so this reassigns the index they already hold.
        ComboBox_G1Min.SelectedIndex = Temp_Wahl_g1min
        ComboBox_G2Min.SelectedIndex = Temp_Wahl_g2min

        '' Netzart-Auswahl herstellen nach dem Umschalten der Sprache
        ComboBox_Netzart_Auswahl.SelectedIndex = Temp_Wahl_Netz_Auswahl
        ' This restores the selections of the lists rebuilt in the branches, each by its captured
        ' position, with -1 meaning no selection.
        ComboBox_Eingangsstrom.SelectedIndex = Temp_Wahl_Eingangsstrom
        ComboBox_Eingangsspg.SelectedIndex = Temp_Wahl_Eingangsspg
        ' The per-phase current combos are written back even though their lists were left
        ' untouched.
        ComboBox_StromL1.SelectedIndex = Temp_Wahl_StromL1
        ComboBox_StromL2.SelectedIndex = Temp_Wahl_StromL2
        ComboBox_StromL3.SelectedIndex = Temp_Wahl_StromL3

        ' Einheiten Auswahl herstellen nach dem Umschalten der Sprache
        ComboBox_EinhW.SelectedIndex = Temp_Wahl_Einh_WLeistung
        ' The unit selections are written back by position, the same way as the other combos.
        ComboBox_EinhVAR.SelectedIndex = Temp_Wahl_Einh_BLeistung
        ComboBox_EinhVA.SelectedIndex = Temp_Wahl_Einh_SchLeistung

        '' Spg.-wandler Primär und Sekundär herstellen nach dem Umschalten der Sprache
        NumericUpDown_Primärspg.Value = Temp_Wert_Primärspg
        ' NumericUpDown.Value throws ArgumentOutOfRangeException outside Minimum to Maximum. The
        ' values written here were read from these same controls at the start, which keeps them
        ' within range as long as those limits have not changed in between.
        NumericUpDown_SpgL1.Value = Temp_Wert_SpgL1
        NumericUpDown_SpgL2.Value = Temp_Wert_SpgL2
        NumericUpDown_SpgL3.Value = Temp_Wert_SpgL3
        '' Stromwandler Primär und Sekundär herstellen nach dem Umschalten der Sprache
        NumericUpDown_Primärstrom.Value = Temp_Wert_Primärstrom
        ' The current transformer values are written back after the voltage values, in the same
        ' order in which they were captured.
        NumericUpDown_StromL1.Value = Temp_Wert_StromL1
        NumericUpDown_StromL2.Value = Temp_Wert_StromL2
        NumericUpDown_StromL3.Value = Temp_Wert_StromL3

        '' Triphasen-Netz, Sternpunkt verfügbar
        RadioButton_L_N.Checked = Temp_Wahl_L_N
        ' Triphasen-Netz, kein Sternpunkt verfügbar
        RadioButton_L_L.Checked = Temp_Wahl_L_L

        ' PerformClick raises Button4's Click event on Form2's default instance as if the user had
        ' clicked it. It comes last, so that handler runs after the new captions and the restored
        ' selections are all in place.
        Form2.Button4.PerformClick()

    End Sub

End Class
