Imports Multi_E_E4_E11_3_0

''' <summary>Issue 4: the quantity chosen for Multi41's outputs 1-4 reaches Aus1-Aus4.</summary>
Public Class AusgaengeTests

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

End Class
