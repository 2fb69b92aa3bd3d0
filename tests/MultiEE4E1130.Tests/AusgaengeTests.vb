Imports Multi_E_E4_E11_3_0

''' <summary>Issue 4: the quantity chosen for Multi41's outputs 1-4 reaches Aus1-Aus4.</summary>
Public Class AusgaengeTests

    ''' <summary>
    ''' Outputs are linked in pairs: ComboBox_Aus1 to Aus4 drive the NumericUpDown fields numbered 8
    ''' to 11. With Aus1 set to index 3 and Aus2 set to index 4, switching to L-L couples outputs 8
    ''' and 9. The range then typed for output 8 (3..15) must reach output 9, while output 10 keeps
    ''' 0. The check on D2XX_Unit_NET.Aus2 shows the chosen item's text is passed on at once.
    ''' </summary>
    <Fact>
    Public Sub Zwei_Ausgaenge_auf_Spannungen_folgen_einander_bei_L_L()
        Ausfuehren(Sub()
                       Starten(2)
                       Feld("ComboBox_Aus1").SelectedIndex = 3
                       Feld("ComboBox_Aus2").SelectedIndex = 4
                       Assert.Equal("Spannung L2-N/L2-L3", D2XX_Unit_NET.Aus2)
                       Feld("RadioButton_L_L").Checked = True
                       Feld("NumericUpDown_AnMAA8").Value = 3
                       Feld("NumericUpDown_EndMAA8").Value = 15
                       Assert.Equal(3D, Feld("NumericUpDown_AnMAA9").Value)
                       Assert.Equal(15D, Feld("NumericUpDown_EndMAA9").Value)
                       Assert.Equal(0D, Feld("NumericUpDown_AnMAA10").Value)
                   End Sub)
    End Sub

    ''' <summary>
    ''' The menu item toggles the language, so two clicks return to German. Only Aus2 was changed.
    ''' Aus1, Aus3 and Aus4 must come back on their starting items. D2XX_Unit_NET.Aus2 must follow
    ''' the language each time, not keep the text from first selection.
    ''' </summary>
    <Fact>
    Public Sub Die_Wahl_bleibt_beim_Sprachwechsel_hin_und_zurueck()
        Ausfuehren(Sub()
                       Starten(2)
                       Feld("ComboBox_Aus2").SelectedIndex = 4
                       Feld("EnglischToolStripMenuItem").PerformClick()
                       Assert.Equal("Voltage L2-N/L2-L3", Feld("ComboBox_Aus2").Text)
                       Assert.Equal("Voltage L2-N/L2-L3", D2XX_Unit_NET.Aus2)
                       Feld("EnglischToolStripMenuItem").PerformClick()
                       Assert.Equal({"Strom L1", "Spannung L2-N/L2-L3", "Wirkleistung Summe", "cos phi Summe"},
                                    {Feld("ComboBox_Aus1").Text, Feld("ComboBox_Aus2").Text, Feld("ComboBox_Aus3").Text, Feld("ComboBox_Aus4").Text})
                       Assert.Equal("Spannung L2-N/L2-L3", D2XX_Unit_NET.Aus2)
                   End Sub)
    End Sub

    ''' <summary>
    ''' AnMAA8 is set before L-L is chosen, so the copy must happen when the pair becomes coupled,
    ''' not only when a value changes. Output 9 then takes output 8's start value and its radio
    ''' choice ("eins"). In the second half the pair is already coupled, so editing output 8 alone
    ''' must again overwrite output 9's radio choice and start value.
    ''' </summary>
    <Fact>
    Public Sub Der_gekoppelte_Ausgang_uebernimmt_die_Polaritaet()
        Ausfuehren(Sub()
                       Starten(2)
                       Feld("ComboBox_Aus1").SelectedIndex = 3
                       Feld("ComboBox_Aus2").SelectedIndex = 4
                       Feld("RadioButton_A9_zwei").Checked = True
                       Feld("NumericUpDown_AnMAA8").Value = 2
                       Feld("RadioButton_L_L").Checked = True
                       Assert.True(Feld("RadioButton_A9_eins").Checked)
                       Assert.Equal(2D, Feld("NumericUpDown_AnMAA9").Value)

                       Feld("NumericUpDown_AnMAA9").Value = 0
                       Feld("RadioButton_A9_zwei").Checked = True
                       Feld("NumericUpDown_AnMAA8").Value = 1
                       Assert.True(Feld("RadioButton_A9_eins").Checked)
                       Assert.Equal(1D, Feld("NumericUpDown_AnMAA9").Value)
                   End Sub)
    End Sub

    ''' <summary>The partner's own handler must not write its old values back into the output changed.</summary>
    <Fact>
    Public Sub Die_Kopie_bringt_keinen_alten_Wert_des_Partners_zurueck()
        ' Each block first gives the two outputs different ranges (1..10 and 2..15), then couples
        ' them and edits one field. The expected arrays show the whole range is copied from the
        ' edited output. None of the partner's old start or end may reappear. The last block
        ' couples outputs 8 and 9 by switching from L-N to L-L, so output 9 must take output 8's
        ' range 1..10.
        Ausfuehren(Sub()
                       Starten(2)
                       Feld("ComboBox_Aus2").SelectedIndex = 1
                       Feld("RadioButton_L_L").Checked = True
                       Werte_setzen(9, 1, 10) : Werte_setzen(10, 2, 15)
                       Feld("ComboBox_Aus2").SelectedIndex = 3
                       Feld("ComboBox_Aus3").SelectedIndex = 4
                       Feld("NumericUpDown_AnMAA9").Value = 3
                       Assert.Equal({3D, 10D, 3D, 10D}, Werte(9, 10))

                       Feld("ComboBox_Aus2").SelectedIndex = 1
                       Werte_setzen(10, 1, 10) : Werte_setzen(11, 2, 15)
                       Feld("ComboBox_Aus3").SelectedIndex = 3
                       Feld("ComboBox_Aus4").SelectedIndex = 4
                       Feld("NumericUpDown_EndMAA10").Value = 12
                       Assert.Equal({1D, 12D, 1D, 12D}, Werte(10, 11))

                       Feld("RadioButton_L_N").Checked = True
                       Feld("ComboBox_Aus1").SelectedIndex = 3
                       Feld("ComboBox_Aus2").SelectedIndex = 4
                       Feld("ComboBox_Aus3").SelectedIndex = 0
                       Feld("ComboBox_Aus4").SelectedIndex = 0
                       Werte_setzen(8, 1, 10) : Werte_setzen(9, 2, 15)
                       Feld("RadioButton_L_L").Checked = True
                       Assert.Equal({1D, 10D, 1D, 10D}, Werte(8, 9))
                   End Sub)
    End Sub

    ''' <summary>
    ''' Builds the control names from the output number and sets the end before the start; either
    ''' assignment can trigger the copy to a coupled partner.
    ''' </summary>
    Private Sub Werte_setzen(Ausgang As Integer, Anfang As Decimal, Ende As Decimal)
        Feld("NumericUpDown_EndMAA" & Ausgang).Value = Ende
        Feld("NumericUpDown_AnMAA" & Ausgang).Value = Anfang
    End Sub

    ''' <summary>
    ''' Returns start and end of the first output, then start and end of the second, which is the
    ''' order the arrays in the asserts expect.
    ''' </summary>
    Private Function Werte(Ausgang1 As Integer, Ausgang2 As Integer) As Decimal()
        Return {Feld("NumericUpDown_AnMAA" & Ausgang1).Value, Feld("NumericUpDown_EndMAA" & Ausgang1).Value,
                Feld("NumericUpDown_AnMAA" & Ausgang2).Value, Feld("NumericUpDown_EndMAA" & Ausgang2).Value}
    End Function

End Class
