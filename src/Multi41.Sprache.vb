Partial Public Class Multi41
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Switches every text of the main window and of Form4 between German and English. The one menu
    ''' item serves both directions, and deu_eng decides which way it goes. Refilling a list with
    ''' Items.Clear drops its selection, so all user choices are read first. They are written back
    ''' at the end, after either branch has run.
    ''' </summary>
    Private Sub EnglischToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglischToolStripMenuItem.Click
        'Gewählte Einstellungen übernehmen, um die Sprache umzustellung
        Dim ig1 As Integer
        ' Each Integer local below keeps one SelectedIndex from before the switch. A list with
        ' nothing selected reports -1, and that -1 is stored like any other position and written
        ' back the same way at the end.
        Dim ig2 As Integer
        Dim nmin1 As Integer
        Dim nmin2 As Integer
        ' inetzart and the four locals after it cover the network type, the two input lists, the
        ' three current lists and the three unit lists. Only some of these lists are refilled
        ' below, but all of them are read and restored alike.
        Dim inetzart As Integer
        Dim ieinhstrom As Integer
        Dim ieinhspg As Integer
        Dim istrom1 As Integer
        Dim istrom2 As Integer
        Dim istrom3 As Integer
        Dim ieinhw As Integer
        Dim ieinhvar As Integer
        Dim ieinhva As Integer
        ' The eight NumericUpDown locals are declared Integer, so each value goes through
        ' Convert.ToInt32 on the way in. On the way back it is widened to Decimal when assigned to
        ' Value.
        Dim nvprim As Integer
        Dim nvnom1 As Integer
        Dim nvnom2 As Integer
        Dim nvnom3 As Integer
        Dim niprim As Integer
        Dim ninom1 As Integer
        Dim ninom2 As Integer
        Dim ninom3 As Integer
        ' The two radio states are kept as two Booleans rather than one flag. This way the state
        ' where neither button is checked also survives the switch unchanged.
        Dim ncheckLN As Boolean
        Dim ncheckLL As Boolean
        ' Both radio states are read before any list is cleared. Any handler raised while the
        ' lists are refilled or restored cannot change what is saved here.
        ncheckLN = RadioButton_L_N.Checked
        ncheckLL = RadioButton_L_L.Checked
        ' Convert.ToInt32 rounds a Decimal to the nearest whole number, with .5 going to the even
        ' neighbour (2.5 gives 2, 3.5 gives 4). Only whole numbers therefore come back from a
        ' switch.
        nvprim = Convert.ToInt32(NumericUpDown_Primärspg.Value)
        ' Worked example of the rounding: a voltage field showing 230.4 is stored as 230 and comes
        ' back as 230. A field showing 230.5 also comes back as 230, because 230 is the even
        ' neighbour.
        nvnom1 = Convert.ToInt32(NumericUpDown_SpgL1.Value)
        nvnom2 = Convert.ToInt32(NumericUpDown_SpgL2.Value)
        nvnom3 = Convert.ToInt32(NumericUpDown_SpgL3.Value)
        ' Convert.ToInt32 throws OverflowException for a Decimal outside the Integer range. Each
        ' of these controls must therefore keep its Minimum and Maximum inside that range for the
        ' switch to run.
        niprim = Convert.ToInt32(NumericUpDown_Primärstrom.Value)
        ninom1 = Convert.ToInt32(NumericUpDown_StromL1.Value)
        ninom2 = Convert.ToInt32(NumericUpDown_StromL2.Value)
        ninom3 = Convert.ToInt32(NumericUpDown_StromL3.Value)
        ' Selections are kept as positions, not as texts, because the texts change with the
        ' language. A position only means the same choice if both language lists keep the same
        ' order.
        ig1 = ComboBox_G1.SelectedIndex
        ' ig2 is read from the G2 list, which is cleared and refilled in both branches just like
        ' G1. Without this saved position its selection would be lost.
        ig2 = ComboBox_G2.SelectedIndex
        ' nmin1 and nmin2 belong to lists that neither branch refills. Storing and rewriting them
        ' keeps these lists in step with the rest of the restore.
        nmin1 = ComboBox_G1Min.SelectedIndex
        nmin2 = ComboBox_G2Min.SelectedIndex
        ' Example: with the second network type chosen, inetzart is 1. After the refill, position
        ' 1 holds the same network type in the other language, so writing 1 back selects it again.
        inetzart = ComboBox_Netzart_Auswahl.SelectedIndex
        ' ieinhstrom and ieinhspg come from the two input lists. Both are refilled with four
        ' entries per language.
        ieinhstrom = ComboBox_Eingangsstrom.SelectedIndex
        ieinhspg = ComboBox_Eingangsspg.SelectedIndex
        ' The three current lists are not touched by either branch. Their positions are saved and
        ' set again only as part of the common restore at the end.
        istrom1 = ComboBox_StromL1.SelectedIndex
        istrom2 = ComboBox_StromL2.SelectedIndex
        istrom3 = ComboBox_StromL3.SelectedIndex
        ' The three unit lists for power values are also never refilled here. Writing the same
        ' index back leaves them on the entry they already showed.
        ieinhw = ComboBox_EinhW.SelectedIndex
        ieinhvar = ComboBox_EinhVAR.SelectedIndex
        ieinhva = ComboBox_EinhVA.SelectedIndex
        ' deu_eng True means the German texts are showing now. This branch switches to English and
        ' clears the flag. The Else branch does the reverse and sets it.
        If deu_eng = True Then
            ' The flag changes before the restore at the end of the method. Any
            ' SelectedIndexChanged handler raised during the restore, and the Form2 handler called
            ' last, therefore find deu_eng already holding the new state.
            deu_eng = False
            ' The dialog titles are set here, so the next open or save dialog shows the new
            ' language.
            SaveFileDialog1.Title = "Save as"
            ' Only the Title of each dialog is changed. Filters, file names and other dialog
            ' settings are left as they were.
            OpenFileDialog1.Title = "Open"

            ' Chr(10) breaks the button caption into two lines.
            ButtonKonfig_Lesen.Text = ("Read" + Chr(10) + "configuration")
            ' The Send button caption is split with Chr(10) in the same way as the Read caption
            ' above it.
            ButtonKonfig_Senden.Text = ("Send" + Chr(10) + "configuration")
            ' The File menu and its five items follow. Each item keeps its own handler, and only
            ' the visible text changes.
            DateiToolStripMenuItem.Text = "File"
            ÖffnenToolStripMenuItem1.Text = "Open"
            SpeichernToolStripMenuItem1.Text = "Save"
            SpeichernunterToolStripMenuItem1.Text = "Save as"
            DruckenToolStripMenuItem1.Text = "Print"
            BeendenToolStripMenuItem1.Text = "Exit"
            ' These two menu items carry the same wording as the two configuration buttons, but on
            ' one line with no break.
            KonfigSendenToolStripMenuItem.Text = "Send configuration"
            KonfigurationAuslesenToolStripMenuItem.Text = "Read configuration"
            ' The measured-values item opens nothing here; only its caption is replaced.
            MesswerteToolStripMenuItem.Text = "Measured values"
            HilfeToolStripMenuItem.Text = "Help"
            InfoToolStripMenuItem.Text = "About"
            ' InhaltToolStripMenuItem receives the same text as its parent Help menu, so the
            ' English menu shows Help twice.
            InhaltToolStripMenuItem.Text = "Help"
            IndexToolStripMenuItem.Text = "Connection pictures"
            SuchenToolStripMenuItem.Text = "Technical data"
            ' The language menu itself is renamed too. Its child item is set on the next line to
            ' name the opposite language.
            SpracheToolStripMenuItem.Text = "Language"
            ' The item names the language it switches to, so in English mode it offers "german".
            EnglischToolStripMenuItem.Text = "german"

            ' Label5 heads the connection settings and is set the same way in both branches.
            Label5.Text = "Connection"
            ' Label165 and Label166 head the two blocks for the G1 and G2 limit and impulse
            ' outputs. Their lists are refilled a few steps below.
            Label165.Text = "Limit value and impulse output G1"
            Label166.Text = "Limit value and impulse output G2"
            ' Label167 and Label168 receive identical text, one for each of the two output blocks.
            Label167.Text = "Switch point at"
            Label168.Text = "Switch point at"
            ' Label156 heads the network setup block. The label set just after it depends on
            ' Gerätetyp.
            Label156.Text = "Network setup"
            ' Gerätetyp = 2 gets the Multi-E4-MU wording, and every other value gets the
            ' Multi-E-MU wording. The same split decides the Form4 title and the output tab.
            If Gerätetyp = 2 Then
                ' The whole Label157 text is rebuilt from literals, so no part of the previous
                ' language remains. The break between its two parts uses Chr(13).
                Label157.Text = "Enter IP adress (e.g. 192.168.2.2) or" + Chr(13) + "host name of the Multi-E4-MU!"
            Else
                Label157.Text = "Enter IP adress (e.g. 192.168.2.2) or" + Chr(13) + "host name of the Multi-E-MU!"
            End If
            'G1
            ComboBox_G1.BeginUpdate()
            'Options
            ComboBox_G1.Items.Clear()
            ' The G1 list holds 16 entries. Entry 0 is the energy entry of this output, and
            ' entries 1 to 15 match the G2 list. Example: ig1 = 4 restores the fifth entry, the L1
            ' voltage entry, in either language.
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
            ComboBox_G1.Items.Add("Reactive power sum, inductice")
            ComboBox_G1.Items.Add("Reactive power sum, capacitive")
            ComboBox_G1.Items.Add("Apparent power sum, import")
            ComboBox_G1.Items.Add("Apparent power sum, export")
            ComboBox_G1.Items.Add("cos phi sum, inductice")
            ComboBox_G1.Items.Add("cos phi sum, capacitive")
            ' EndUpdate closes the BeginUpdate above, so the list redraws once instead of after
            ' each of the 16 Adds. Each BeginUpdate here needs its EndUpdate, or the control stays
            ' frozen.
            ComboBox_G1.EndUpdate()
            'G2
            ComboBox_G2.BeginUpdate()
            'Options
            ComboBox_G2.Items.Clear()
            ' The G2 list differs from G1 only in entry 0, which names reactive instead of active
            ' energy. Entries 1 to 15 match G1 one for one, which keeps ig2 meaningful in both
            ' languages.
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
            ComboBox_G2.Items.Add("Reactive power sum, inductice")
            ComboBox_G2.Items.Add("Reactive power sum, capacitive")
            ComboBox_G2.Items.Add("Apparent power sum, import")
            ComboBox_G2.Items.Add("Apparent power sum, export")
            ComboBox_G2.Items.Add("cos phi sum, inductice")
            ComboBox_G2.Items.Add("cos phi sum, capacitive")
            ' With both lists refilled, G1 and G2 now show no selection until the restore after
            ' the If block.
            ComboBox_G2.EndUpdate()
            ' Label155 and Label158 name the impulse weighting for active and reactive energy. The
            ' note in Label_Info explains how to scale that weighting.
            Label155.Text = "Impulses / kWh"
            Label158.Text = "Impulses / kvarh"
            Label154.Text = "System / project"
            ' Label9 is the note beside the system or project field. It is set before Label1 here,
            ' while the German branch sets them in the other order; order is irrelevant for plain
            ' text assignments.
            Label9.Text = "Will not be stored in the transmitter!"
            ' Label1 to Label4 head the production data block: production data, last and next
            ' calibration, and serial number.
            Label1.Text = "Device production data"
            Label2.Text = "Last calibration"
            Label3.Text = "Next calibrarion"
            Label4.Text = "Serial number"
            ' The worked example in the text comes to Kn = 100 / 5 = 20 and 1000 impulses / 20 =
            ' 50 impulses per kWh or kvarh.
            Label_Info.Text = "Note, the hysteresis of the limit value outputs is about 4% from then limit value!" + System.Environment.NewLine + System.Environment.NewLine + "Note, the weight of the impulses/kWh/kvarh should be divided by the transmission ratio (Kn)" + System.Environment.NewLine +
                "of the current and voltage transformer used (e. g. current transformer 100/5 A => Kn = 20," + System.Environment.NewLine +
                "set weighting 1000 impulses / 20 = 50 impulses/kWh/kvarh)."
            ' The four network types are restored through inetzart by position. The German list
            ' below must keep this order.
            ComboBox_Netzart_Auswahl.Items.Clear()
            ' The network list is cleared and refilled without BeginUpdate and EndUpdate, so it
            ' may redraw after each of its four Adds.
            ComboBox_Netzart_Auswahl.Items.Add("alternating current")
            ComboBox_Netzart_Auswahl.Items.Add("3-/4-wire three-phase alternating current of any load")
            ComboBox_Netzart_Auswahl.Items.Add("3-wire three-phase current of any load")
            ComboBox_Netzart_Auswahl.Items.Add("3-/4-wire three-phase alternating current of same load")
            ' Label6 and the labels after it belong to the current input block: input current,
            ' primary current, a note, and the three phase labels.
            Label6.Text = "Input current"
            Label11.Text = "CT-primary current in Ampere"
            ' System.Environment.NewLine breaks this note into two lines. The German branch uses
            ' Chr(10) for the same Label12, and a Label breaks on either.
            Label12.Text = "Note, when using current transformers," + System.Environment.NewLine + "please always give the primary current."
            Label13.Text = "Current L1"
            Label14.Text = "Current L2"
            Label15.Text = "Current L3"
            'Options Eingangsstrom
            ComboBox_Eingangsstrom.BeginUpdate()
            ' Four entries in both languages, in the same order, because ieinhstrom is written back
            ' by position.
            ComboBox_Eingangsstrom.Items.Clear()
            ' Example: ieinhstrom = 3 restores the entry for a transformer with 5 A secondary
            ' current, because that entry is fourth in both languages.
            ComboBox_Eingangsstrom.Items.Add("direct, max. 2A")
            ComboBox_Eingangsstrom.Items.Add("direct, max. 6A")
            ComboBox_Eingangsstrom.Items.Add("trough current transformer, secondary current 1A")
            ComboBox_Eingangsstrom.Items.Add("trough current transformer, secondary current 5A")
            ComboBox_Eingangsstrom.EndUpdate()
            ' Label54 to Label56 mirror the current labels above for the voltage input.
            Label54.Text = "Input voltage"
            Label55.Text = "VT-primary voltage in Volt"
            Label56.Text = "Note, when using voltage transformers," + System.Environment.NewLine + "please always give the primary voltage."
            ' Label19, Label63 and Label64 all receive the same single word, one for each of the
            ' three voltage fields.
            Label19.Text = "Voltage"
            Label63.Text = "Voltage"
            Label64.Text = "Voltage"
            ' Label21 heads the choice between the RadioButton_L_N and RadioButton_L_L modes,
            ' whose states are restored after the lists.
            Label21.Text = "Voltage measurement between"
            Label8.Text = "Note, when measuring voltage between the phases, the associated outputs must equal to be configured!"
            'Options Eingangsspg
            ComboBox_Eingangsspg.BeginUpdate()
            ' Four entries in both languages, in the same order, because ieinhspg is written back
            ' by position.
            ComboBox_Eingangsspg.Items.Clear()
            ' Example: ieinhspg = 0 selects the direct connection, and positions 1 to 3 are the
            ' transformer entries for 100 V, 110 V and 120 V, in both languages.
            ComboBox_Eingangsspg.Items.Add("direct")
            ComboBox_Eingangsspg.Items.Add("trough voltage transformer, secondary voltage 100V")
            ComboBox_Eingangsspg.Items.Add("trough voltage transformer, secondary voltage 110V")
            ComboBox_Eingangsspg.Items.Add("trough voltage transformer, secondary voltage 120V")
            ComboBox_Eingangsspg.EndUpdate()
            ' Label111 and the range labels after it belong to the frequency page. Chr(10) splits
            ' the Label104 text into lines.
            Label111.Text = "Frequency"
            Label102.Text = "from"
            Label103.Text = "up to"
            Label104.Text = "For a higher resolution of the frequency measurement" + Chr(10) + "partial ranges (e.g. 45-55Hz)can be chosen."
            ' Label116 to Label123 form four from and up-to pairs, each pair setting the bounds of
            ' one power quantity on the power page.
            Label116.Text = "from"
            Label117.Text = "up to"
            Label118.Text = "from"
            Label119.Text = "up to"
            Label120.Text = "from"
            Label121.Text = "up to"
            Label122.Text = "from"
            Label123.Text = "up to"
            ' Label147 and Label148 name the two sides of the cos phi range.
            Label147.Text = "capacitive"
            Label148.Text = "inductive"
            ' Label112 to Label115 name the four summed quantities on the power page, in the same
            ' order as the last four output entries.
            Label112.Text = "Active power sum"
            Label113.Text = "Reactive power sum"
            Label114.Text = "Apparent power sum"
            Label115.Text = "cos phi sum"
            ' Label124 carries the same text as tab page 5 gets below when Gerätetyp is 2. It is
            ' set in every case, even when that page is not renamed.
            Label124.Text = "Outputs 1-4"
            Label125.Text = "from"
            Label126.Text = "up to"
            ' Label131 to Label134 name the four outputs whose lists follow.
            Label131.Text = "Output 1"
            Label132.Text = "Output 2"
            Label133.Text = "Output 3"
            Label134.Text = "Output 4"
            ' Tab pages are addressed by position: 0 options, 1 voltage, 2 current, 3 frequency, 4
            ' power. Reordering the tabs in the designer changes which caption each page gets.
            TabControl1.TabPages(0).Text = "Options"
            ' The pages are assigned in the order 0, 2, 1, 3, 4. Each assignment sets only its own
            ' page, so the order does not matter.
            TabControl1.TabPages(2).Text = "Current L1, L2, L3"
            TabControl1.TabPages(1).Text = "Voltage L1, L2, L3"
            TabControl1.TabPages(3).Text = "Frequency"
            TabControl1.TabPages(4).Text = "Power / cos phi"
            ' The four output lists hold 11 entries each. Each text must match, character for
            ' character, the text the translation chains below give Aus1 to Aus4.
            ComboBox_Aus1.BeginUpdate()
            ComboBox_Aus1.Items.Clear()
            ' Each output list holds 11 entries, positions 0 to 10. It has no energy entries, and
            ' its voltage texts have no spaces around the dashes, unlike G1 and G2.
            ComboBox_Aus1.Items.Add("Current L1")
            ComboBox_Aus1.Items.Add("Current L2")
            ComboBox_Aus1.Items.Add("Current L3")
            ComboBox_Aus1.Items.Add("Voltage L1-N/L1-L2")
            ComboBox_Aus1.Items.Add("Voltage L2-N/L2-L3")
            ComboBox_Aus1.Items.Add("Voltage L3-N/L3-L1")
            ComboBox_Aus1.Items.Add("Frequency")
            ComboBox_Aus1.Items.Add("Active power sum")
            ComboBox_Aus1.Items.Add("Reactive power sum")
            ComboBox_Aus1.Items.Add("Apparent power sum")
            ComboBox_Aus1.Items.Add("cos phi sum")
            ComboBox_Aus1.EndUpdate()
            ' ComboBox_Aus2 is filled with the same 11 texts as ComboBox_Aus1. The restore by text
            ' works only because these texts equal the English targets of the Aus chains.
            ComboBox_Aus2.BeginUpdate()
            ComboBox_Aus2.Items.Clear()
            ComboBox_Aus2.Items.Add("Current L1")
            ComboBox_Aus2.Items.Add("Current L2")
            ComboBox_Aus2.Items.Add("Current L3")
            ComboBox_Aus2.Items.Add("Voltage L1-N/L1-L2")
            ComboBox_Aus2.Items.Add("Voltage L2-N/L2-L3")
            ComboBox_Aus2.Items.Add("Voltage L3-N/L3-L1")
            ComboBox_Aus2.Items.Add("Frequency")
            ComboBox_Aus2.Items.Add("Active power sum")
            ComboBox_Aus2.Items.Add("Reactive power sum")
            ComboBox_Aus2.Items.Add("Apparent power sum")
            ComboBox_Aus2.Items.Add("cos phi sum")
            ComboBox_Aus2.EndUpdate()
            ' ComboBox_Aus3 repeats the same list. Changing one output list alone would leave its
            ' entries out of step with the other three and with the variables set below.
            ComboBox_Aus3.BeginUpdate()
            ComboBox_Aus3.Items.Clear()
            ComboBox_Aus3.Items.Add("Current L1")
            ComboBox_Aus3.Items.Add("Current L2")
            ComboBox_Aus3.Items.Add("Current L3")
            ComboBox_Aus3.Items.Add("Voltage L1-N/L1-L2")
            ComboBox_Aus3.Items.Add("Voltage L2-N/L2-L3")
            ComboBox_Aus3.Items.Add("Voltage L3-N/L3-L1")
            ComboBox_Aus3.Items.Add("Frequency")
            ComboBox_Aus3.Items.Add("Active power sum")
            ComboBox_Aus3.Items.Add("Reactive power sum")
            ComboBox_Aus3.Items.Add("Apparent power sum")
            ComboBox_Aus3.Items.Add("cos phi sum")
            ComboBox_Aus3.EndUpdate()
            ' ComboBox_Aus4 is the last of the four identical output lists.
            ComboBox_Aus4.BeginUpdate()
            ComboBox_Aus4.Items.Clear()
            ComboBox_Aus4.Items.Add("Current L1")
            ComboBox_Aus4.Items.Add("Current L2")
            ComboBox_Aus4.Items.Add("Current L3")
            ComboBox_Aus4.Items.Add("Voltage L1-N/L1-L2")
            ComboBox_Aus4.Items.Add("Voltage L2-N/L2-L3")
            ComboBox_Aus4.Items.Add("Voltage L3-N/L3-L1")
            ComboBox_Aus4.Items.Add("Frequency")
            ComboBox_Aus4.Items.Add("Active power sum")
            ComboBox_Aus4.Items.Add("Reactive power sum")
            ComboBox_Aus4.Items.Add("Apparent power sum")
            ComboBox_Aus4.Items.Add("cos phi sum")
            ComboBox_Aus4.EndUpdate()
            'Variablen im unit-Modul ändern
            StromL1 = "Current L1"
            StromL2 = "Current L2"
            StromL3 = "Current L3"
            SpannungL1 = "Voltage L1-N/L1-L2"
            SpannungL2 = "Voltage L2-N/L2-L3"
            SpannungL3 = "Voltage L3-N/L3-L1"
            Frequenz1 = "Frequency"
            ' Wirkleistung1 and Frequenz1 carry a 1 in their names, while Blindleistung and the
            ' others do not. Each still holds the entry text of its own quantity.
            Wirkleistung1 = "Active power sum"
            Blindleistung = "Reactive power sum"
            Scheinleistung = "Apparent power sum"
            Leistungsfaktor = "cos phi sum"
            If Gerätetyp = 2 Then
                ' Tab page 5 is touched only when Gerätetyp = 2. TabPages(5) throws
                ' ArgumentOutOfRangeException if the control has fewer than six pages.
                TabControl1.TabPages(5).Text = "Outputs 1-4"
                ' Aus1 to Aus4 hold the output assignment as display text. Each is mapped from its
                ' German text to the English one so the refilled list can find it again. A value
                ' that matches none of the texts is left as it was.
                If Aus1 = "Strom L1" Then
                    ' Example: Aus1 = "Frequenz" fails the six tests before it and becomes
                    ' "Frequency". At the end that text matches position 6 of the refilled
                    ' ComboBox_Aus1.
                    Aus1 = "Current L1"
                ElseIf Aus1 = "Strom L2" Then
                    Aus1 = "Current L2"
                ElseIf Aus1 = "Strom L3" Then
                    Aus1 = "Current L3"
                ElseIf Aus1 = "Spannung L1-N/L1-L2" Then
                    Aus1 = "Voltage L1-N/L1-L2"
                ElseIf Aus1 = "Spannung L2-N/L2-L3" Then
                    Aus1 = "Voltage L2-N/L2-L3"
                ElseIf Aus1 = "Spannung L3-N/L3-L1" Then
                    Aus1 = "Voltage L3-N/L3-L1"
                ElseIf Aus1 = "Frequenz" Then
                    Aus1 = "Frequency"
                ElseIf Aus1 = "Wirkleistung Summe" Then
                    Aus1 = "Active power sum"
                ElseIf Aus1 = "Blindleistung Summe" Then
                    Aus1 = "Reactive power sum"
                ElseIf Aus1 = "Scheinleistung Summe" Then
                    Aus1 = "Apparent power sum"
                ElseIf Aus1 = "cos phi Summe" Then
                    Aus1 = "cos phi sum"
                End If
                ' Aus2 is translated by its own chain, separately from Aus1. Two outputs set to
                ' the same quantity are therefore both translated.
                If Aus2 = "Strom L1" Then
                    Aus2 = "Current L1"
                ElseIf Aus2 = "Strom L2" Then
                    Aus2 = "Current L2"
                ElseIf Aus2 = "Strom L3" Then
                    Aus2 = "Current L3"
                ElseIf Aus2 = "Spannung L1-N/L1-L2" Then
                    Aus2 = "Voltage L1-N/L1-L2"
                ElseIf Aus2 = "Spannung L2-N/L2-L3" Then
                    Aus2 = "Voltage L2-N/L2-L3"
                ElseIf Aus2 = "Spannung L3-N/L3-L1" Then
                    Aus2 = "Voltage L3-N/L3-L1"
                ElseIf Aus2 = "Frequenz" Then
                    Aus2 = "Frequency"
                ElseIf Aus2 = "Wirkleistung Summe" Then
                    Aus2 = "Active power sum"
                ElseIf Aus2 = "Blindleistung Summe" Then
                    Aus2 = "Reactive power sum"
                ElseIf Aus2 = "Scheinleistung Summe" Then
                    Aus2 = "Apparent power sum"
                ElseIf Aus2 = "cos phi Summe" Then
                    Aus2 = "cos phi sum"
                End If
                ' A value that is already in English matches none of the German tests and stays
                ' unchanged. This still fits the English list that the restore searches.
                If Aus3 = "Strom L1" Then
                    Aus3 = "Current L1"
                ElseIf Aus3 = "Strom L2" Then
                    Aus3 = "Current L2"
                ElseIf Aus3 = "Strom L3" Then
                    Aus3 = "Current L3"
                ElseIf Aus3 = "Spannung L1-N/L1-L2" Then
                    Aus3 = "Voltage L1-N/L1-L2"
                ElseIf Aus3 = "Spannung L2-N/L2-L3" Then
                    Aus3 = "Voltage L2-N/L2-L3"
                ElseIf Aus3 = "Spannung L3-N/L3-L1" Then
                    Aus3 = "Voltage L3-N/L3-L1"
                ElseIf Aus3 = "Frequenz" Then
                    Aus3 = "Frequency"
                ElseIf Aus3 = "Wirkleistung Summe" Then
                    Aus3 = "Active power sum"
                ElseIf Aus3 = "Blindleistung Summe" Then
                    Aus3 = "Reactive power sum"
                ElseIf Aus3 = "Scheinleistung Summe" Then
                    Aus3 = "Apparent power sum"
                ElseIf Aus3 = "cos phi Summe" Then
                    Aus3 = "cos phi sum"
                End If
                ' Aus4 gets the last of the four identical chains. Adding a quantity to the output
                ' lists means extending all four chains here and all four in the German branch.
                If Aus4 = "Strom L1" Then
                    Aus4 = "Current L1"
                ElseIf Aus4 = "Strom L2" Then
                    Aus4 = "Current L2"
                ElseIf Aus4 = "Strom L3" Then
                    Aus4 = "Current L3"
                ElseIf Aus4 = "Spannung L1-N/L1-L2" Then
                    Aus4 = "Voltage L1-N/L1-L2"
                ElseIf Aus4 = "Spannung L2-N/L2-L3" Then
                    Aus4 = "Voltage L2-N/L2-L3"
                ElseIf Aus4 = "Spannung L3-N/L3-L1" Then
                    Aus4 = "Voltage L3-N/L3-L1"
                ElseIf Aus4 = "Frequenz" Then
                    Aus4 = "Frequency"
                ElseIf Aus4 = "Wirkleistung Summe" Then
                    Aus4 = "Active power sum"
                ElseIf Aus4 = "Blindleistung Summe" Then
                    Aus4 = "Reactive power sum"
                ElseIf Aus4 = "Scheinleistung Summe" Then
                    Aus4 = "Apparent power sum"
                ElseIf Aus4 = "cos phi Summe" Then
                    Aus4 = "cos phi sum"
                End If
            End If
            'Bildbeschriftung Form4
            Form4.Label1.Text = "Current L1"
            Form4.Label2.Text = "Current L2"
            Form4.Label3.Text = "Current L3"
            ' Form4.Label4 to Label6 all receive the same word, one label for each phase voltage.
            Form4.Label4.Text = "Voltage"
            Form4.Label5.Text = "Voltage"
            Form4.Label6.Text = "Voltage"
            Form4.Label7.Text = "Frequency"
            ' Each of the three group boxes is followed by its sum label and three phase labels:
            ' active power first, then reactive, then apparent.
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
            Form4.Label91.Text = "Apparent p. L1"
            Form4.Label92.Text = "Apparent p. L2"
            Form4.Label93.Text = "Apparent p. L3"
            ' Form4 names eleven outputs, Label20 to Label30, while the main window sets captions
            ' for four.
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
            ' Label19 names the update rate. Label68, Label69 and Label97 name the operating hours
            ' and the two energy counters.
            Form4.Label19.Text = "Updating rate"
            Form4.Label68.Text = "Operating hours"
            Form4.Label69.Text = "KWh / Import"
            Form4.Label97.Text = "KWh / Export"
            ' Label71 and Label72 name the two outputs G1 and G2 in Form4.
            Form4.Label71.Text = "Output G1"
            Form4.Label72.Text = "Output G2"
            ' Button2 starts the measurement and Button1 ends it. Only the captions are swapped
            ' here; the handlers are not touched.
            Form4.Button2.Text = "Start measurement"
            Form4.Button1.Text = "End measurement"
            Form4.Button3.Text = "Close"
            ' Button4 of Form4 is the save button. Its dialog title is set separately at the end
            ' of this branch.
            Form4.Button4.Text = "Measured values store"
            ' Form4's title follows Gerätetyp like the network label above.
            If Gerätetyp = 2 Then
                ' The Form4 title uses the same Gerätetyp split as Label157 of the main window.
                Form4.Text = "Measured values Multi-E4-MU"
            Else
                Form4.Text = "Measured values Multi-E-MU"
            End If
            ' Label17, Label64 and Label63 name the serial number and the two measurement counters
            ' in Form4.
            Form4.Label17.Text = "Serial number"
            Form4.Label64.Text = "Number of measurements"
            Form4.Label63.Text = "Stored measurements"

            ' Form4 has its own save dialog, and that dialog's title is set separately from the
            ' main window's.
            Form4.SaveFileDialog1.Title = "Save as"
        Else
            ' Reverse direction: switches to German and sets deu_eng, so the next click goes back
            ' to English.
            deu_eng = True

            ' From here on the German branch sets every control the English branch set, with the
            ' matching German text.
            SaveFileDialog1.Title = "Speichern unter"
            OpenFileDialog1.Title = "Öffnen"

            ' The German button captions are broken onto two lines with Chr(10), like the English
            ' ones.
            ButtonKonfig_Lesen.Text = ("Konfiguration" + Chr(10) + "auslesen")
            ButtonKonfig_Senden.Text = ("Konfiguration" + Chr(10) + "senden")
            ' The German File menu and its items follow in the same order as in the English
            ' branch.
            DateiToolStripMenuItem.Text = "Datei"
            ÖffnenToolStripMenuItem1.Text = "Öffnen"
            SpeichernToolStripMenuItem1.Text = "Speichern"
            SpeichernunterToolStripMenuItem1.Text = "Speichern unter"
            DruckenToolStripMenuItem1.Text = "Drucken"
            BeendenToolStripMenuItem1.Text = "Beenden"
            KonfigSendenToolStripMenuItem.Text = "Konfiguration senden"
            KonfigurationAuslesenToolStripMenuItem.Text = "Konfiguration auslesen"
            MesswerteToolStripMenuItem.Text = "Messwerte"
            HilfeToolStripMenuItem.Text = "Hilfe"
            InfoToolStripMenuItem.Text = "Info"
            InhaltToolStripMenuItem.Text = "Hilfe"
            ' IndexToolStripMenuItem and SuchenToolStripMenuItem get German captions that match
            ' their English ones, not their own names.
            IndexToolStripMenuItem.Text = "Anschlussbilder"
            SuchenToolStripMenuItem.Text = "Technische Daten"
            SpracheToolStripMenuItem.Text = "Sprache"
            ' In German mode the same item offers "englisch", the language the next click switches
            ' to.
            EnglischToolStripMenuItem.Text = "englisch"

            ' Label5 to Label156 receive the German headings for the same blocks the English
            ' branch labelled.
            Label5.Text = "Anschluss"
            Label165.Text = "Grenzwert- und Impulsausgang G1"
            Label166.Text = "Grenzwert- und Impulsausgang G2"
            Label167.Text = "Schaltpunkt bei"
            Label168.Text = "Schaltpunkt bei"
            Label156.Text = "Netzwerk-Setup"
            If Gerätetyp = 2 Then
                ' The German Label157 keeps the Chr(13) break and the Gerätetyp split of the
                ' English branch.
                Label157.Text = "IP-Adresse (z.B. 192.168.2.2) oder" + Chr(13) + "Hostname des Multi-E4-MU eingeben!"
            Else
                Label157.Text = "IP-Adresse (z.B. 192.168.2.2) oder" + Chr(13) + "Hostname des Multi-E-MU eingeben!"
            End If
            'G1
            ComboBox_G1.BeginUpdate()
            'Options
            ComboBox_G1.Items.Clear()
            ' Entry for entry, this must follow the English G1 list above. The voltage texts here
            ' are spelled with spaces around the dashes, unlike the output lists. They are only
            ' matched by position, so the spelling does not affect the restore.
            ComboBox_G1.Items.Add("Wirkarbeit, Bezug")
            ' The G1 list holds 16 German entries, with entry 0 the energy entry. Example: after a
            ' switch, ig1 = 8 restores the active power sum for import in either language.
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
            'G2
            ComboBox_G2.BeginUpdate()
            'Options
            ComboBox_G2.Items.Clear()
            ' Entry 0 of G2 names reactive energy. The other 15 entries equal G1's, as in English.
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
            ' Label155 and Label158 keep the per-kWh and per-kvarh units unchanged in German.
            Label155.Text = "Impulse / kWh"
            Label158.Text = "Impulse / kvarh"
            Label154.Text = "Anlage / Projekt"
            ' In this branch Label1 is set before Label9, the reverse of the English branch.
            ' Nothing depends on this order.
            Label1.Text = "Geräte - Fertigungsdaten"
            Label9.Text = "Wird nicht im Messumformer gespeichert!"
            Label2.Text = "letzte Kalibrierung"
            Label3.Text = "nächste Kalibrierung"
            Label4.Text = "Seriennummer"
            ' The German note carries the same worked figures as the English one: 100/5 A gives Kn
            ' = 20, and 1000 / 20 = 50 impulses.
            Label_Info.Text = "Achtung! Die Hysterese der Grenzwertausgänge beträgt ca. 4% vom Grenzwert." + System.Environment.NewLine + System.Environment.NewLine +
                "Achtung! Die Wertigkeit der Impulse/kWh/kvarh ist durch das Übersetzungsverhältnis (Kn) der" + System.Environment.NewLine +
                "verwendeten Strom- und Spannungswandler zu teilen (z. B. Stromwandler 100/5 A => Kn = 20," + System.Environment.NewLine +
                "eingestellte Wertigkeit 1000 Impulse / 20 = 50 Impulse/kWh/kvarh)."
            ' Three of the four German network entries end with a space. Since the restore uses
            ' inetzart by position, those spaces have no effect on it.
            ComboBox_Netzart_Auswahl.Items.Clear()
            ComboBox_Netzart_Auswahl.Items.Add("Wechselstrom")
            ComboBox_Netzart_Auswahl.Items.Add("3-/4 - Leiter Drehstrom, unsymmetrische Belastung")
            ComboBox_Netzart_Auswahl.Items.Add("3- Leiter Drehstrom, unsymmetrische Belastung ")
            ComboBox_Netzart_Auswahl.Items.Add("3-/4 - Leiter Drehstrom, symmetrische Belastung ")
            ' Label6 to Label15 get the German texts of the current input block.
            Label6.Text = "Eingangsstrom"
            Label11.Text = "Wandler-Primärstrom in Ampere"
            ' This German note is broken with Chr(10), while the English one uses NewLine.
            Label12.Text = "Achtung! Bei der Verwendung von Stromwandlern, " + Chr(10) + "bitte immer den Primärstrom eingeben!"
            Label13.Text = "Strom L1"
            Label14.Text = "Strom L2"
            Label15.Text = "Strom L3"
            'Options Eingangsstrom
            ComboBox_Eingangsstrom.BeginUpdate()
            ComboBox_Eingangsstrom.Items.Clear()
            ' The four German current input entries are in the same order as the English ones.
            ' Example: position 1 is the direct connection up to 6 A in both.
            ComboBox_Eingangsstrom.Items.Add("direkt, max. 2A")
            ComboBox_Eingangsstrom.Items.Add("direkt, max. 6A")
            ComboBox_Eingangsstrom.Items.Add("über Stromwandler, Sekundärstrom 1A")
            ComboBox_Eingangsstrom.Items.Add("über Stromwandler, Sekundärstrom 5A")
            ComboBox_Eingangsstrom.EndUpdate()
            ' Label54 to Label56 receive the German texts of the voltage input block.
            Label54.Text = "Eingangsspannung"
            Label55.Text = "Wandler-Primärspannung in Volt"
            Label56.Text = "Achtung! Bei Verwendung von Spannungswandlern, " + System.Environment.NewLine + "bitte immer die Primärspannung eingeben!"
            Label19.Text = "Spannung"
            Label63.Text = "Spannung"
            Label64.Text = "Spannung"
            Label21.Text = "Spannungsmessung zwischen"
            Label8.Text = "Achtung! Bei Spannungsmessung zwischen den Phasen müssen die zugehörigen Ausgänge gleich konfiguriert sein!"
            'Options Eingangsspg
            ComboBox_Eingangsspg.BeginUpdate()
            ComboBox_Eingangsspg.Items.Clear()
            ' The four German voltage input entries keep the English order: direct first, then 100
            ' V, 110 V and 120 V.
            ComboBox_Eingangsspg.Items.Add("direkt")
            ComboBox_Eingangsspg.Items.Add("über Spannungswandler, Sekundärspg. 100V")
            ComboBox_Eingangsspg.Items.Add("über Spannungswandler, Sekundärspg. 110V")
            ComboBox_Eingangsspg.Items.Add("über Spannungswandler, Sekundärspg. 120V")
            ComboBox_Eingangsspg.EndUpdate()
            ' The frequency labels follow. Label104 is split into three lines by Chr(10).
            Label111.Text = "Frequenz"
            Label102.Text = "von"
            Label103.Text = "bis"
            Label104.Text = "Für eine höhere Auflösung der Frequenzmessung" + Chr(10) + "können Teilbereiche (z.B. 45-55 Hz) gewählt werden." + Chr(10) + "Die kleinste Messspanne beträgt 10 Hz."
            ' The same four from and up-to pairs as in English, set to the German words.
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
            ' Label112 to Label115 name the four summed quantities in German.
            Label112.Text = "Wirkleistung Summe"
            Label113.Text = "Blindleistung Summe"
            Label114.Text = "Scheinleistung Summe"
            Label115.Text = "cos phi Summe"
            Label124.Text = "Ausgänge 1-4"
            Label125.Text = "von"
            Label126.Text = "bis"
            Label131.Text = "Ausgang 1"
            Label132.Text = "Ausgang 2"
            Label133.Text = "Ausgang 3"
            Label134.Text = "Ausgang 4"
            ' The German tab captions use the same index mapping as the English ones: 0 options, 1
            ' voltage, 2 current, 3 frequency, 4 power.
            TabControl1.TabPages(0).Text = "Optionen"
            TabControl1.TabPages(2).Text = "Strom L1, L2, L3"
            TabControl1.TabPages(1).Text = "Spannung L1, L2, L3"
            TabControl1.TabPages(3).Text = "Frequenz"
            TabControl1.TabPages(4).Text = "Leistung / cos phi"
            ' The German output lists must equal, entry for entry, the German targets of the Aus
            ' chains below. Otherwise the restore by SelectedItem finds nothing.
            ComboBox_Aus1.BeginUpdate()
            ComboBox_Aus1.Items.Clear()
            ComboBox_Aus1.Items.Add("Strom L1")
            ComboBox_Aus1.Items.Add("Strom L2")
            ComboBox_Aus1.Items.Add("Strom L3")
            ComboBox_Aus1.Items.Add("Spannung L1-N/L1-L2")
            ComboBox_Aus1.Items.Add("Spannung L2-N/L2-L3")
            ComboBox_Aus1.Items.Add("Spannung L3-N/L3-L1")
            ComboBox_Aus1.Items.Add("Frequenz")
            ComboBox_Aus1.Items.Add("Wirkleistung Summe")
            ComboBox_Aus1.Items.Add("Blindleistung Summe")
            ComboBox_Aus1.Items.Add("Scheinleistung Summe")
            ComboBox_Aus1.Items.Add("cos phi Summe")
            ComboBox_Aus1.EndUpdate()
            ' ComboBox_Aus2 gets the same 11 German entries as ComboBox_Aus1.
            ComboBox_Aus2.BeginUpdate()
            ComboBox_Aus2.Items.Clear()
            ComboBox_Aus2.Items.Add("Strom L1")
            ComboBox_Aus2.Items.Add("Strom L2")
            ComboBox_Aus2.Items.Add("Strom L3")
            ComboBox_Aus2.Items.Add("Spannung L1-N/L1-L2")
            ComboBox_Aus2.Items.Add("Spannung L2-N/L2-L3")
            ComboBox_Aus2.Items.Add("Spannung L3-N/L3-L1")
            ComboBox_Aus2.Items.Add("Frequenz")
            ComboBox_Aus2.Items.Add("Wirkleistung Summe")
            ComboBox_Aus2.Items.Add("Blindleistung Summe")
            ComboBox_Aus2.Items.Add("Scheinleistung Summe")
            ComboBox_Aus2.Items.Add("cos phi Summe")
            ComboBox_Aus2.EndUpdate()
            ' ComboBox_Aus3 repeats the German output list.
            ComboBox_Aus3.BeginUpdate()
            ComboBox_Aus3.Items.Clear()
            ComboBox_Aus3.Items.Add("Strom L1")
            ComboBox_Aus3.Items.Add("Strom L2")
            ComboBox_Aus3.Items.Add("Strom L3")
            ComboBox_Aus3.Items.Add("Spannung L1-N/L1-L2")
            ComboBox_Aus3.Items.Add("Spannung L2-N/L2-L3")
            ComboBox_Aus3.Items.Add("Spannung L3-N/L3-L1")
            ComboBox_Aus3.Items.Add("Frequenz")
            ComboBox_Aus3.Items.Add("Wirkleistung Summe")
            ComboBox_Aus3.Items.Add("Blindleistung Summe")
            ComboBox_Aus3.Items.Add("Scheinleistung Summe")
            ComboBox_Aus3.Items.Add("cos phi Summe")
            ComboBox_Aus3.EndUpdate()
            ' ComboBox_Aus4 is the last of the four German output lists.
            ComboBox_Aus4.BeginUpdate()
            ComboBox_Aus4.Items.Clear()
            ComboBox_Aus4.Items.Add("Strom L1")
            ComboBox_Aus4.Items.Add("Strom L2")
            ComboBox_Aus4.Items.Add("Strom L3")
            ComboBox_Aus4.Items.Add("Spannung L1-N/L1-L2")
            ComboBox_Aus4.Items.Add("Spannung L2-N/L2-L3")
            ComboBox_Aus4.Items.Add("Spannung L3-N/L3-L1")
            ComboBox_Aus4.Items.Add("Frequenz")
            ComboBox_Aus4.Items.Add("Wirkleistung Summe")
            ComboBox_Aus4.Items.Add("Blindleistung Summe")
            ComboBox_Aus4.Items.Add("Scheinleistung Summe")
            ComboBox_Aus4.Items.Add("cos phi Summe")
            ComboBox_Aus4.EndUpdate()
            'Variablen im unit-Modul ändern
            StromL1 = "Strom L1"
            StromL2 = "Strom L2"
            StromL3 = "Strom L3"
            SpannungL1 = "Spannung L1-N/L1-L2"
            SpannungL2 = "Spannung L2-N/L2-L3"
            SpannungL3 = "Spannung L3-N/L3-L1"
            Frequenz1 = "Frequenz"
            Wirkleistung1 = "Wirkleistung Summe"
            Blindleistung = "Blindleistung Summe"
            Scheinleistung = "Scheinleistung Summe"
            Leistungsfaktor = "cos phi Summe"
            If Gerätetyp = 2 Then
                ' Tab page 5 is renamed in German under the same Gerätetyp = 2 condition as in
                ' English.
                TabControl1.TabPages(5).Text = "Ausgänge 1-4"
                ' Maps the English output texts back to German. Each target must equal the German
                ' ComboBox_Aus entry exactly, or the restore below finds no match.
                If Aus1 = "Current L1" Then
                    Aus1 = "Strom L1"
                ElseIf Aus1 = "Current L2" Then
                    Aus1 = "Strom L2"
                ElseIf Aus1 = "Current L3" Then
                    Aus1 = "Strom L3"
                ElseIf Aus1 = "Voltage L1-N/L1-L2" Then
                    Aus1 = "Spannung L1-N/L1-L2"
                ElseIf Aus1 = "Voltage L2-N/L2-L3" Then
                    Aus1 = "Spannung L2-N/L2-L3"
                ElseIf Aus1 = "Voltage L3-N/L3-L1" Then
                    Aus1 = "Spannung L3-N/L3-L1"
                ElseIf Aus1 = "Frequency" Then
                    Aus1 = "Frequenz"
                ElseIf Aus1 = "Active power sum" Then
                    Aus1 = "Wirkleistung Summe"
                ElseIf Aus1 = "Reactive power sum" Then
                    Aus1 = "Blindleistung Summe"
                ElseIf Aus1 = "Apparent power sum" Then
                    Aus1 = "Scheinleistung Summe"
                ElseIf Aus1 = "cos phi sum" Then
                    Aus1 = "cos phi Summe"
                End If
                ' Aus2 is translated back by its own chain, independent of Aus1.
                If Aus2 = "Current L1" Then
                    Aus2 = "Strom L1"
                ElseIf Aus2 = "Current L2" Then
                    Aus2 = "Strom L2"
                ElseIf Aus2 = "Current L3" Then
                    Aus2 = "Strom L3"
                ElseIf Aus2 = "Voltage L1-N/L1-L2" Then
                    Aus2 = "Spannung L1-N/L1-L2"
                ElseIf Aus2 = "Voltage L2-N/L2-L3" Then
                    Aus2 = "Spannung L2-N/L2-L3"
                ElseIf Aus2 = "Voltage L3-N/L3-L1" Then
                    Aus2 = "Spannung L3-N/L3-L1"
                ElseIf Aus2 = "Frequency" Then
                    Aus2 = "Frequenz"
                ElseIf Aus2 = "Active power sum" Then
                    Aus2 = "Wirkleistung Summe"
                ElseIf Aus2 = "Reactive power sum" Then
                    Aus2 = "Blindleistung Summe"
                ElseIf Aus2 = "Apparent power sum" Then
                    Aus2 = "Scheinleistung Summe"
                ElseIf Aus2 = "cos phi sum" Then
                    Aus2 = "cos phi Summe"
                End If
                ' A German value that matches none of the English tests stays unchanged, which
                ' still suits the German list.
                If Aus3 = "Current L1" Then
                    Aus3 = "Strom L1"
                ElseIf Aus3 = "Current L2" Then
                    Aus3 = "Strom L2"
                ElseIf Aus3 = "Current L3" Then
                    Aus3 = "Strom L3"
                ElseIf Aus3 = "Voltage L1-N/L1-L2" Then
                    Aus3 = "Spannung L1-N/L1-L2"
                ElseIf Aus3 = "Voltage L2-N/L2-L3" Then
                    Aus3 = "Spannung L2-N/L2-L3"
                ElseIf Aus3 = "Voltage L3-N/L3-L1" Then
                    Aus3 = "Spannung L3-N/L3-L1"
                ElseIf Aus3 = "Frequency" Then
                    Aus3 = "Frequenz"
                ElseIf Aus3 = "Active power sum" Then
                    Aus3 = "Wirkleistung Summe"
                ElseIf Aus3 = "Reactive power sum" Then
                    Aus3 = "Blindleistung Summe"
                ElseIf Aus3 = "Apparent power sum" Then
                    Aus3 = "Scheinleistung Summe"
                ElseIf Aus3 = "cos phi sum" Then
                    Aus3 = "cos phi Summe"
                End If
                ' Aus4 is the last chain. Its eleven targets must stay in step with the four
                ' German output lists above.
                If Aus4 = "Current L1" Then
                    Aus4 = "Strom L1"
                ElseIf Aus4 = "Current L2" Then
                    Aus4 = "Strom L2"
                ElseIf Aus4 = "Current L3" Then
                    Aus4 = "Strom L3"
                ElseIf Aus4 = "Voltage L1-N/L1-L2" Then
                    Aus4 = "Spannung L1-N/L1-L2"
                ElseIf Aus4 = "Voltage L2-N/L2-L3" Then
                    Aus4 = "Spannung L2-N/L2-L3"
                ElseIf Aus4 = "Voltage L3-N/L3-L1" Then
                    Aus4 = "Spannung L3-N/L3-L1"
                ElseIf Aus4 = "Frequency" Then
                    Aus4 = "Frequenz"
                ElseIf Aus4 = "Active power sum" Then
                    Aus4 = "Wirkleistung Summe"
                ElseIf Aus4 = "Reactive power sum" Then
                    Aus4 = "Blindleistung Summe"
                ElseIf Aus4 = "Apparent power sum" Then
                    Aus4 = "Scheinleistung Summe"
                ElseIf Aus4 = "cos phi sum" Then
                    Aus4 = "cos phi Summe"
                End If
            End If
            'Bildbeschriftung Form4
            Form4.Label1.Text = "Strom L1"
            Form4.Label2.Text = "Strom L2"
            Form4.Label3.Text = "Strom L3"
            Form4.Label4.Text = "Spannung"
            Form4.Label5.Text = "Spannung"
            Form4.Label6.Text = "Spannung"
            Form4.Label7.Text = "Frequenz"
            Form4.GroupBox2.Text = "Wirkleistung"
            ' The sum labels start with "Sum" in German as well, followed by the German quantity.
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
            Form4.Label91.Text = "Scheinl. L1"
            Form4.Label92.Text = "Scheinl. L2"
            Form4.Label93.Text = "Scheinl. L3"
            ' Form4.Label20 to Label30 name the eleven outputs in German.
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
            ' Label19, Label68, Label69 and Label97 get the German names for the update rate,
            ' operating hours and the two energy counters.
            Form4.Label19.Text = "Aktualisierungsrate"
            Form4.Label68.Text = "Betriebsstunden"
            Form4.Label69.Text = "KWh / Bezug"
            Form4.Label97.Text = "KWh / Abgabe"
            Form4.Label71.Text = "Grenzwert G1"
            Form4.Label72.Text = "Grenzwert G2"
            ' The Button2 caption contains several spaces between its two words, kept exactly as
            ' written.
            Form4.Button2.Text = "Messung   starten"
            Form4.Button1.Text = "Messung beenden"
            Form4.Button3.Text = "Schliessen"
            Form4.Button4.Text = "Messwerte speichern"
            ' The German Form4 title follows the same Gerätetyp split as the English one.
            If Gerätetyp = 2 Then
                Form4.Text = "Messwerte Multi-E4-MU Tool"
            Else
                Form4.Text = "Messwerte Multi-E-MU Tool"
            End If
            ' Label17, Label64 and Label63 get the German texts for the serial number and the two
            ' measurement counters.
            Form4.Label17.Text = "Seriennummer"
            Form4.Label64.Text = "Anzahl der Messungen"
            Form4.Label63.Text = "gespeicherte Messungen"

            ' Form4's own save dialog gets the German title that the main window's dialog received
            ' at the start of this branch.
            Form4.SaveFileDialog1.Title = "Speichern unter"
        End If
        ' The restore runs after both branches, so it sees the refilled lists. A saved -1 clears
        ' the selection again. An index at or past the new item count throws
        ' ArgumentOutOfRangeException, so every refilled list must keep the same number of entries
        ' in both languages. Each assignment that changes the index raises SelectedIndexChanged,
        ' so any handler for these lists runs during the restore.
        ComboBox_G1.SelectedIndex = ig1
        ' Example: if G2 had nothing selected, ig2 is -1, and writing -1 leaves the refilled G2
        ' list with no selection.
        ComboBox_G2.SelectedIndex = ig2
        ' G1Min, the StromL lists and the unit lists are not refilled in either branch. Writing
        ' their saved index back leaves them as they were.
        ComboBox_G1Min.SelectedIndex = nmin1
        ' nmin2 goes back into G2Min, which kept its items, so the index is always within its
        ' range.
        ComboBox_G2Min.SelectedIndex = nmin2
        ' The network list was refilled with four entries in both languages. Any saved position
        ' from -1 to 3 is therefore valid.
        ComboBox_Netzart_Auswahl.SelectedIndex = inetzart
        ' ieinhstrom and ieinhspg are valid for the same reason: four entries in both languages.
        ComboBox_Eingangsstrom.SelectedIndex = ieinhstrom
        ComboBox_Eingangsspg.SelectedIndex = ieinhspg
        ' The current lists were never cleared, so writing their own index back does not change
        ' them.
        ComboBox_StromL1.SelectedIndex = istrom1
        ComboBox_StromL2.SelectedIndex = istrom2
        ComboBox_StromL3.SelectedIndex = istrom3
        ' The unit lists are restored last among the lists. Like the current lists, they were not
        ' refilled.
        ComboBox_EinhW.SelectedIndex = ieinhw
        ComboBox_EinhVAR.SelectedIndex = ieinhvar
        ComboBox_EinhVA.SelectedIndex = ieinhva
        ' Setting Value outside the control's Minimum to Maximum throws
        ' ArgumentOutOfRangeException. A value rounded from inside whole-number bounds stays
        ' inside them.
        NumericUpDown_Primärspg.Value = nvprim
        NumericUpDown_SpgL1.Value = nvnom1
        NumericUpDown_SpgL2.Value = nvnom2
        NumericUpDown_SpgL3.Value = nvnom3
        ' The current fields are restored after the voltage fields. Each assignment raises
        ' ValueChanged only if the value actually differs.
        NumericUpDown_Primärstrom.Value = niprim
        NumericUpDown_StromL1.Value = ninom1
        NumericUpDown_StromL2.Value = ninom2
        NumericUpDown_StromL3.Value = ninom3

        ' The radio buttons are written back after the lists and numbers. Any change made to them
        ' while the lists were refilled or restored is overwritten with the saved states.
        RadioButton_L_N.Checked = ncheckLN
        RadioButton_L_L.Checked = ncheckLL
        ' The same Gerätetyp condition guards both the translation of Aus1 to Aus4 and this
        ' restore, so the lookup always uses text in the list's current language.
        If Gerätetyp = 2 Then
            ' The output lists are restored by text, not by position. Aus1 to Aus4 were already
            ' translated into the new language above. This happens only for Gerätetyp = 2, the
            ' same condition under which they were translated.
            ComboBox_Aus1.SelectedItem = Aus1
            ' SelectedItem is matched by string equality, so case, spaces and dashes must agree
            ' exactly with an entry of the refilled list.
            ComboBox_Aus2.SelectedItem = Aus2
            ComboBox_Aus3.SelectedItem = Aus3
            ComboBox_Aus4.SelectedItem = Aus4
        End If
        ' Raises the Click event of Form2's Button4 as if it had been pressed. It runs last, so
        ' the handler sees the final texts and restored selections. Form2 is also reached through
        ' its default instance.
        Form2.Button4.PerformClick()

    End Sub

End Class
