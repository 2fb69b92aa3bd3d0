' Edits a configuration and saves or loads it as a pair of files: a binary .mkg image and a
' companion .txt holding a description and a four-character serial number. Save and Save As fill
' the shared Konfig_Daten buffer through Datei_Schreiben_4 and stamp byte 0 with 238. Open accepts
' a file only when that marker is present, then hands the buffer to Datei_Lesen_4.
' OpenFileDialog1.FileName serves as the current-file path, and when it is empty Save must ask for
' a name. The other handlers keep the current and voltage inputs consistent: an input range sets
' the limits and defaults of the per-phase boxes, and a primary value is copied into all three
' phases.
Imports System.IO


Partial Public Class Multi41
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox_StromL2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_StromL1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_EinhVA As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_EinhVAR As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_EinhW As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_G2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_G1 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown_G2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox_G2Min As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_G1Min As System.Windows.Forms.ComboBox
    Friend WithEvents Ausgänge As System.Windows.Forms.TabPage
    Friend WithEvents RadioButton_A11_eins As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A10_eins As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A9_eins As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A8_eins As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_EndVoltA11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnVoltA11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EndVoltA10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnVoltA10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EndVoltA9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnVoltA9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnVoltA8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EndVoltA8 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_EndMAA11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox_Aus4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Aus3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Aus2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Aus1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_StromL3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_KVARH As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_KWH As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_G1 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Asks before every close, including the one started from the Exit menu item. No is the
    ''' default button and cancels the close. Yes runs End, which stops the whole application at
    ''' once, so other open forms go with it.
    ''' </summary>
    Private Sub Multi41_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' deu_eng False selects English text and True selects German, the same switch used by the
        ' file dialogs below.
        If deu_eng = False Then
            If MsgBox("Note, any data not saved will be lost!" & vbLf & "Do you want to close the program?", (MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical)) = MsgBoxResult.No Then
                e.Cancel = True
            Else
                End
            End If
        Else
            If MsgBox("Achtung! Nicht gespeicherte Daten gehen verloren!" & vbLf & "     Wollen Sie das Programm beenden?", (MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical)) = MsgBoxResult.No Then
                e.Cancel = True
            Else
                End
            End If
        End If

    End Sub

    Private Sub Multi41_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Gerätetyp 3 drops the analogue-output tab and uses the plain Multi-E-MU title and a
        ' German prompt text.
        If Gerätetyp = 3 Then
            TabControl1.TabPages.Remove(Ausgänge)
            Me.Text = "Multi-E-MU Tool"
            Label157.Text = "IP-Adresse (z.B. 192.168.2.2) oder " & vbCr & "Hostname des Multi-E-MU eingeben!"
        End If
        ' Setting SelectedIndex here raises the SelectedIndexChanged handlers, so the
        ' input-current and input-voltage handlers run once and set up the phase limits and
        ' default values.
        ComboBox_G1.SelectedIndex = 0
        ComboBox_G2.SelectedIndex = 0
        ComboBox_G1Min.SelectedIndex = 0
        ComboBox_G2Min.SelectedIndex = 0
        NumericUpDown_G1.Visible = False
        NumericUpDown_G2.Visible = False
        ComboBox_Netzart_Auswahl.SelectedIndex = 1
        ComboBox_Eingangsstrom.SelectedIndex = 0
        ComboBox_Eingangsspg.SelectedIndex = 0
        ComboBox_StromL1.SelectedIndex = 0
        ComboBox_StromL2.SelectedIndex = 0
        ComboBox_StromL3.SelectedIndex = 0
        ComboBox_EinhW.SelectedIndex = 0
        ComboBox_EinhVAR.SelectedIndex = 0
        ComboBox_EinhVA.SelectedIndex = 0
        ' Disabled again after the handlers, so both primary boxes start read-only whatever those
        ' handlers did.
        NumericUpDown_Primärstrom.Enabled = False
        NumericUpDown_Primärspg.Enabled = False
        ' The start values may now go down to 0 mA; the minimum is set before the voltages below
        ' are derived from it.
        NumericUpDown_AnMAA8.Minimum = 0
        NumericUpDown_AnMAA9.Minimum = 0
        NumericUpDown_AnMAA10.Minimum = 0
        NumericUpDown_AnMAA11.Minimum = 0
        ' Each voltage box shows half the mA value, for example 20 mA shows 10 and 4 mA shows 2.
        TextBox_AnVoltA8.Text = NumericUpDown_AnMAA8.Value / 2
        TextBox_AnVoltA9.Text = NumericUpDown_AnMAA9.Value / 2
        TextBox_AnVoltA10.Text = NumericUpDown_AnMAA10.Value / 2
        TextBox_AnVoltA11.Text = NumericUpDown_AnMAA11.Value / 2
        TextBox_EndVoltA8.Text = NumericUpDown_EndMAA8.Value / 2
        TextBox_EndVoltA9.Text = NumericUpDown_EndMAA9.Value / 2
        TextBox_EndVoltA10.Text = NumericUpDown_EndMAA10.Value / 2
        TextBox_EndVoltA11.Text = NumericUpDown_EndMAA11.Value / 2
        ' Aus1-Aus4 get their defaults before the lists are set, so the guarded list handler keeps
        ' these values if an item cannot be selected.
        Aus1 = StromL1
        Aus2 = SpannungL1
        Aus3 = Wirkleistung1
        Aus4 = Leistungsfaktor
        ComboBox_Aus1.SelectedItem = StromL1
        ' Each output starts with its first radio button checked.
        RadioButton_A8_eins.Checked = True
        ComboBox_Aus2.SelectedItem = SpannungL1
        RadioButton_A9_eins.Checked = True
        ComboBox_Aus3.SelectedItem = Wirkleistung1
        RadioButton_A10_eins.Checked = True
        ComboBox_Aus4.SelectedItem = Leistungsfaktor
        RadioButton_A11_eins.Checked = True
        ' Form3 is hidden once this form has loaded.
        Form3.Visible = False
    End Sub

    Private Sub SpeichernunterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernunterToolStripMenuItem1.Click 'speichern unter
        ' Datei_Kennung is reset before Datei_Schreiben_4 runs, on every save path.
        Datei_Kennung = 0
        Dim path As String
        path = System.IO.Directory.GetCurrentDirectory()
        SaveFileDialog1.FileName = ""
        If deu_eng = True Then
            SaveFileDialog1.Filter = "Konfigurationsdatei (*.mkg)|*.mkg"
        Else
            SaveFileDialog1.Filter = "configuration file (*.mkg)|*.mkg"
        End If
        SaveFileDialog1.InitialDirectory = path
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Datei_Schreiben_4()
            ' Byte 0 is written after Datei_Schreiben_4, so the marker 238 that Open checks is
            ' always present in the saved image.
            Konfig_Daten(0) = 238
            My.Computer.FileSystem.WriteAllBytes(SaveFileDialog1.FileName, Konfig_Daten, False)
            Dim S As String = SaveFileDialog1.FileName
            Dim I As Integer = Len(S)

            dateiname = ""
            ' Replaces the last three characters of the path, for example "C:\cfg\a.mkg" becomes
            ' "C:\cfg\a.txt", which depends on the three-letter .mkg extension.
            dateiname = S.Substring(0, I - 3)

            dateiname = dateiname + "txt"
            ' The text file is overwritten with the description, four spaces and a line break, and
            ' the serial number is then appended. Open reads the serial number back as the last
            ' four characters.
            My.Computer.FileSystem.WriteAllText(dateiname, TextBox1.Text + "    " & vbCrLf, False)
            If TextBox_Seriennr.Text = "" Then
                ' An empty serial number is stored as "0000", so the text file always ends in at
                ' least four characters.
                My.Computer.FileSystem.WriteAllText(dateiname, "0000", True)
            Else
                My.Computer.FileSystem.WriteAllText(dateiname, TextBox_Seriennr.Text, True)
            End If

            ' After this, plain Save writes to the same file without asking.
            OpenFileDialog1.FileName = SaveFileDialog1.FileName

            S = SaveFileDialog1.FileName
            I = Len(S)
            dateiname = ""

            ' Scans back to the last path separator to keep only the file name for the title, e.g.
            ' "C:\cfg\a.mkg" gives "a.mkg".
            Dim X1 As Integer = I - 1
            Do While S(X1) <> IO.Path.DirectorySeparatorChar
                X1 = X1 - 1
            Loop
            For X As Integer = X1 + 1 To I - 1
                dateiname = dateiname + S(X)
            Next


            ' Only Gerätetyp 2 gets the E4 title; every other type gets the plain Multi-E-MU
            ' title.
            If Gerätetyp = 2 Then
                Me.Text = "Multi-E4-MU Tool - " + dateiname
            Else
                Me.Text = "Multi-E-MU Tool - " + dateiname
            End If
        End If
    End Sub

    Private Sub ÖffnenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖffnenToolStripMenuItem1.Click 'Öffnen
        ' The marker byte in the buffer is cleared before the dialog, whether or not a file is
        ' then loaded.
        Konfig_Daten(0) = 0
        Dim path As String
        path = System.IO.Directory.GetCurrentDirectory()
        ' A cancelled dialog gives the loaded file's name back, so Save still writes to it.
        Dim bisherige_Datei As String = OpenFileDialog1.FileName
        OpenFileDialog1.FileName = ""
        If deu_eng = True Then
            OpenFileDialog1.Filter = "Konfigurationsdatei (*.mkg)|*.mkg"
        Else
            OpenFileDialog1.Filter = "configuration file (*.mkg)|*.mkg"
        End If
        OpenFileDialog1.InitialDirectory = path
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Read into a local array first; Konfig_Daten takes it only after the marker check.
            Dim Dateiinhalt As Byte() = My.Computer.FileSystem.ReadAllBytes(OpenFileDialog1.FileName)
            Dim S As String = OpenFileDialog1.FileName
            Dim I As Integer = Len(S)
            dateiname = ""
            ' Builds the companion .txt path the same way Save does, by swapping the last three
            ' characters.
            dateiname = S.Substring(0, I - 3)

            dateiname = dateiname + "txt"

            If Dateiinhalt(0) <> 238 Then
                ' The current-file path is cleared instead of restored, so the next Save asks for
                ' a name instead of overwriting a file with the wrong format. Konfig_Daten is left
                ' as it was.
                OpenFileDialog1.FileName = ""
                If deu_eng = True Then
                    MsgBox("Falsches Dateiformat!", vbInformation)
                Else
                    MsgBox("incorrect file format!", vbInformation)
                End If
                Exit Sub
            End If
            Konfig_Daten = Dateiinhalt

            Dim Textinhalt As String
            If My.Computer.FileSystem.FileExists(dateiname) Then
                Textinhalt = My.Computer.FileSystem.ReadAllText(dateiname)

                dateiname = ""
                ' Text shorter than four characters is replaced by four spaces, which gives an
                ' empty description and a blank serial number instead of failing on the substring
                ' below.
                If Textinhalt.Length < 4 Then Textinhalt = "    "


                ' Everything before the last four characters is the description, less the
                ' padding and line break written by Save.
                dateiname = Microsoft.VisualBasic.Left(Textinhalt, Len(Textinhalt) - 4)

                ' TrimEnd removes the four spaces and the line break that Save wrote after the
                ' description. For "Anlage    " & vbCrLf & "1234" this gives "Anlage".
                TextBox1.Text = dateiname.TrimEnd()
                dateiname = ""
                ' The serial number is taken as exactly the last four characters, so a longer
                ' number entered before saving comes back shortened to its last four.
                dateiname = Textinhalt.Substring(Textinhalt.Length - 4, 4)

                TextBox_Seriennr.Text = dateiname

            Else
                ' With the text file missing, only a message appears. The binary configuration
                ' still loads below, and the description and serial boxes keep their previous
                ' contents.
                If deu_eng = True Then
                    MsgBox("Textdatei fehlt!", vbInformation + vbOKOnly)
                Else
                    MsgBox("Text file is missing!", vbInformation + vbOKOnly)
                End If
            End If

            ' Datei_Lesen_4 runs only after Konfig_Daten holds the new file.
            Datei_Lesen_4()

            S = OpenFileDialog1.FileName
            I = Len(S)
            dateiname = ""

            Dim X1 As Integer = I - 1
            Do While S(X1) <> IO.Path.DirectorySeparatorChar
                X1 = X1 - 1
            Loop
            For X As Integer = X1 + 1 To I - 1
                dateiname = dateiname + S(X)
            Next


            If Gerätetyp = 2 Then
                Me.Text = "Multi-E4-MU Tool - " + dateiname
            Else
                Me.Text = "Multi-E-MU Tool - " + dateiname
            End If
        Else
            ' A cancelled dialog leaves the current file in place for the next Save.
            OpenFileDialog1.FileName = bisherige_Datei
        End If
    End Sub

    Private Sub SpeichernToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem1.Click 'speichern
        Datei_Kennung = 0
        Dim S As String
        Dim I As Integer
        ' An empty current-file path, either from a fresh start or after an Open that was refused,
        ' makes Save behave like Save As.
        If OpenFileDialog1.FileName = "" Then
            Dim path As String
            path = System.IO.Directory.GetCurrentDirectory()
            ' A single space is put in the name box here, while Save As starts with it empty.
            SaveFileDialog1.FileName = " "
            If deu_eng = True Then
                SaveFileDialog1.Filter = "Konfigurationsdatei (*.mkg)|*.mkg"
            Else
                SaveFileDialog1.Filter = "configuration file (*.mkg)|*.mkg"
            End If
            SaveFileDialog1.InitialDirectory = path
            ' This branch writes the chosen file but leaves OpenFileDialog1.FileName empty, so the
            ' next Save shows the dialog again.
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Datei_Schreiben_4()
                Konfig_Daten(0) = 238
                My.Computer.FileSystem.WriteAllBytes(SaveFileDialog1.FileName, Konfig_Daten, False)

                S = SaveFileDialog1.FileName
                I = Len(S)

                dateiname = ""
                dateiname = S.Substring(0, I - 3)

                dateiname = dateiname + "txt"

                My.Computer.FileSystem.WriteAllText(dateiname, TextBox1.Text + "    " & vbCrLf, False)
                If TextBox_Seriennr.Text = "" Then
                    My.Computer.FileSystem.WriteAllText(dateiname, "0000", True)
                Else
                    My.Computer.FileSystem.WriteAllText(dateiname, TextBox_Seriennr.Text, True)
                End If
                S = SaveFileDialog1.FileName
            Else
                ' Cancelling leaves without writing and without changing the title.
                Exit Sub
            End If
        Else
            ' With a current file, Save writes the .mkg and the .txt to it straight away, with no
            ' prompt.
            Datei_Schreiben_4()
            Konfig_Daten(0) = 238
            My.Computer.FileSystem.WriteAllBytes(OpenFileDialog1.FileName, Konfig_Daten, False)

            S = OpenFileDialog1.FileName
            I = Len(S)

            dateiname = ""
            dateiname = S.Substring(0, I - 3)

            dateiname = dateiname + "txt"

            My.Computer.FileSystem.WriteAllText(dateiname, TextBox1.Text + "    " & vbCrLf, False)
            If TextBox_Seriennr.Text = "" Then
                My.Computer.FileSystem.WriteAllText(dateiname, "0000", True)
            Else
                My.Computer.FileSystem.WriteAllText(dateiname, TextBox_Seriennr.Text, True)
            End If

            S = OpenFileDialog1.FileName

        End If
        ' Both branches leave the written .mkg path in S, and the title is built from its file
        ' name part.
        I = Len(S)

        dateiname = ""
        Dim X1 As Integer = I - 1
        Do While S(X1) <> Path.DirectorySeparatorChar
            X1 = X1 - 1
        Loop
        For X As Integer = X1 + 1 To I - 1
            dateiname = dateiname + S(X)
        Next


        If Gerätetyp = 2 Then
            Me.Text = "Multi-E4-MU Tool - " + dateiname
        Else
            Me.Text = "Multi-E-MU Tool - " + dateiname
        End If
    End Sub

    Private Sub BeendenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem1.Click
        ' Goes through Multi41_FormClosing, so the user still has to confirm.
        Me.Close()
    End Sub

    Private Sub DruckenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem1.Click
        ' The print, measured-values and info items each open their form without blocking this
        ' one.
        Form2.Show()
    End Sub

    Private Sub MesswerteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesswerteToolStripMenuItem.Click
        Form4.Show()
    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub ComboBox_Eingangsstrom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Eingangsstrom.SelectedIndexChanged
        ' Indices 0 and 2 set a minimum of 1 on the phase and primary boxes, and indices 1 and 3
        ' set a minimum of 2.
        Select Case ComboBox_Eingangsstrom.SelectedIndex
            Case 0, 2
                NumericUpDown_StromL1.Minimum = 1
                NumericUpDown_StromL2.Minimum = 1
                NumericUpDown_StromL3.Minimum = 1
                NumericUpDown_Primärstrom.Minimum = 1

            Case 1, 3
                NumericUpDown_StromL1.Minimum = 2
                NumericUpDown_StromL2.Minimum = 2
                NumericUpDown_StromL3.Minimum = 2
                NumericUpDown_Primärstrom.Minimum = 2
        End Select
        ' Indices 2 and 3 use a primary value. Its box is enabled, the phase limit becomes 50000
        ' and every phase takes the primary value.
        If ComboBox_Eingangsstrom.SelectedIndex > 1 Then
            NumericUpDown_Primärstrom.Enabled = True
            ' The limit is raised before the copy, because a NumericUpDown rejects a Value above
            ' its Maximum.
            NumericUpDown_StromL1.Maximum = 50000
            NumericUpDown_StromL2.Maximum = 50000
            NumericUpDown_StromL3.Maximum = 50000
            ' Setting the value to 5 raises Primärstrom_ValueChanged only when it changes, so the
            ' copies below also cover a primary value that was already 5.
            NumericUpDown_Primärstrom.Value = 5
            Label12.Visible = True
            ComboBox_StromL1.SelectedIndex = 0
            ComboBox_StromL2.SelectedIndex = 0
            ComboBox_StromL3.SelectedIndex = 0
            NumericUpDown_StromL1.Value = NumericUpDown_Primärstrom.Value
            NumericUpDown_StromL2.Value = NumericUpDown_Primärstrom.Value
            NumericUpDown_StromL3.Value = NumericUpDown_Primärstrom.Value
        Else
            ' Indices 0 and 1 make the primary box read-only and reset it to 5, which may copy 5
            ' into the phases through its ValueChanged handler before the values below replace it.
            NumericUpDown_Primärstrom.Enabled = False
            NumericUpDown_Primärstrom.Value = 5
            ' The phase limit comes from that phase's unit list as it stands now, before the list
            ' is reset to index 0 below: index 0 gives 20 and any other index gives 50000.
            If ComboBox_StromL1.SelectedIndex = 0 Then
                NumericUpDown_StromL1.Maximum = 20
            Else : NumericUpDown_StromL1.Maximum = 50000
            End If
            If ComboBox_StromL2.SelectedIndex = 0 Then
                NumericUpDown_StromL2.Maximum = 20
            Else : NumericUpDown_StromL2.Maximum = 50000
            End If
            If ComboBox_StromL3.SelectedIndex = 0 Then
                NumericUpDown_StromL3.Maximum = 20
            Else : NumericUpDown_StromL3.Maximum = 50000
            End If
            Label12.Visible = False
            ' Index 0 sets the phase values to 2 and index 1 sets them to 6. Both are inside the
            ' 1-20 or 2-20 range set above.
            If ComboBox_Eingangsstrom.SelectedIndex = 0 Then
                ComboBox_StromL1.SelectedIndex = 0
                ComboBox_StromL2.SelectedIndex = 0
                ComboBox_StromL3.SelectedIndex = 0
                NumericUpDown_StromL1.Value = 2
                NumericUpDown_StromL2.Value = 2
                NumericUpDown_StromL3.Value = 2
            ElseIf ComboBox_Eingangsstrom.SelectedIndex = 1 Then
                ComboBox_StromL1.SelectedIndex = 0
                ComboBox_StromL2.SelectedIndex = 0
                ComboBox_StromL3.SelectedIndex = 0
                NumericUpDown_StromL1.Value = 6
                NumericUpDown_StromL2.Value = 6
                NumericUpDown_StromL3.Value = 6
            End If
        End If
    End Sub

    Private Sub ComboBox_Eingangsspg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Eingangsspg.SelectedIndexChanged
        ' Any index above 0 uses a primary voltage: its box is enabled, set to 500 and copied into
        ' all three phases. The explicit copy covers the case where the value was already 500 and
        ' ValueChanged does not fire.
        If ComboBox_Eingangsspg.SelectedIndex > 0 Then
            NumericUpDown_Primärspg.Enabled = True
            NumericUpDown_Primärspg.Value = 500
            Label56.Visible = True
            NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
            NumericUpDown_SpgL2.Value = NumericUpDown_Primärspg.Value
            NumericUpDown_SpgL3.Value = NumericUpDown_Primärspg.Value
        Else
            ' Index 0 makes the primary box read-only and puts 230 into each phase. The 500
            ' written first may reach the phases through ValueChanged before they are overwritten.
            NumericUpDown_Primärspg.Enabled = False
            NumericUpDown_Primärspg.Value = 500
            Label56.Visible = False
            NumericUpDown_SpgL1.Value = 230
            NumericUpDown_SpgL2.Value = 230
            NumericUpDown_SpgL3.Value = 230
        End If
    End Sub

    Private Sub NumericUpDown_Primärstrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Primärstrom.ValueChanged
        ' Any change of the primary current resets all three unit lists to index 0 and copies the
        ' value into every phase, including changes made by the input-current handler.
        ComboBox_StromL1.SelectedIndex = 0
        ComboBox_StromL2.SelectedIndex = 0
        ComboBox_StromL3.SelectedIndex = 0
        NumericUpDown_StromL1.Value = NumericUpDown_Primärstrom.Value
        NumericUpDown_StromL2.Value = NumericUpDown_Primärstrom.Value
        NumericUpDown_StromL3.Value = NumericUpDown_Primärstrom.Value
    End Sub

    Private Sub NumericUpDown_Primärspg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Primärspg.ValueChanged
        ' Copies the primary voltage into every phase; the phase boxes must accept the value or
        ' the assignment throws.
        NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
        NumericUpDown_SpgL2.Value = NumericUpDown_Primärspg.Value
        NumericUpDown_SpgL3.Value = NumericUpDown_Primärspg.Value
    End Sub

    ' The quantity chosen for outputs 1-4 goes to Aus1-Aus4. A list that the language switch has
    ' emptied (no selection) leaves its variable to the switch.
    Private Sub ComboBox_Aus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Aus1.SelectedIndexChanged, ComboBox_Aus2.SelectedIndexChanged, ComboBox_Aus3.SelectedIndexChanged, ComboBox_Aus4.SelectedIndexChanged
        ' Whichever list raised the event, all four are read again, so Aus1-Aus4 always match the
        ' lists that have a selection.
        If ComboBox_Aus1.SelectedIndex >= 0 Then Aus1 = ComboBox_Aus1.SelectedItem
        If ComboBox_Aus2.SelectedIndex >= 0 Then Aus2 = ComboBox_Aus2.SelectedItem
        If ComboBox_Aus3.SelectedIndex >= 0 Then Aus3 = ComboBox_Aus3.SelectedItem
        If ComboBox_Aus4.SelectedIndex >= 0 Then Aus4 = ComboBox_Aus4.SelectedItem
    End Sub

End Class
