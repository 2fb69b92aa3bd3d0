' Edits a configuration held in the byte array Konfig_Daten and stores it as a .mkg file, with a
' .txt file of the same name holding TextBox1's text and a serial number. Saving calls
' Datei_Schreiben and then stamps byte 0 with 238. Opening rejects any file whose byte 0 differs,
' then replaces Konfig_Daten and calls Datei_Lesen. OpenFileDialog1.FileName serves as the current
' file, so once one is set, Speichern writes there without a dialog. The other handlers keep the
' limits of the current, voltage and analog output fields consistent and show each output value
' halved in a text box.
Imports System.IO

Partial Public Class Form1
    Inherits Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Asks before closing, with No as the default button; deu_eng picks the German text. No
    ''' cancels the close. Yes runs End, which stops the whole process at once rather than only
    ''' closing this form.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim answer As MsgBoxResult
        If Not deu_eng Then
            answer = MsgBox("Note, any data not saved will be lost!" & vbLf &
                            "Do you want to close the program?", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or
                            MsgBoxStyle.DefaultButton2)
        Else
            answer = MsgBox("Achtung! Nicht gespeicherte Daten gehen verloren!" & vbLf &
                            "     Wollen Sie das Programm beenden?", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or
                            MsgBoxStyle.DefaultButton2)
        End If

        If answer = MsgBoxResult.No Then
            e.Cancel = True
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Puts every selector on its first entry, except the net type on its second, and fills the
    ''' half-value text boxes from the start and end values already in the controls. Setting
    ''' SelectedIndex raises SelectedIndexChanged when the index changes, so the Eingangsstrom and
    ''' Eingangsspg handlers run here and set the current and voltage fields.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

        ' Repeats what both handlers do for index 0, so the primary fields start disabled.
        NumericUpDown_Primärstrom.Enabled = False
        NumericUpDown_Primärspg.Enabled = False

        ' Only the start values of outputs 8 to 11 are given a minimum of zero here.
        NumericUpDown_AnMAA8.Minimum = 0
        NumericUpDown_AnMAA9.Minimum = 0
        NumericUpDown_AnMAA10.Minimum = 0
        NumericUpDown_AnMAA11.Minimum = 0

        ' Each text box shows its value halved and kept as Decimal, so 4 shows as 2 and 5 as 2.5.
        ' The ValueChanged handlers below repeat the same halving, so a change of factor has to be
        ' made in both places.
        TextBox_AnVoltA1.Text = NumericUpDown_AnMAA1.Value / 2
        TextBox_AnVoltA2.Text = NumericUpDown_AnMAA2.Value / 2
        TextBox_AnVoltA3.Text = NumericUpDown_AnMAA3.Value / 2
        TextBox_AnVoltA4.Text = NumericUpDown_AnMAA4.Value / 2
        TextBox_AnVoltA5.Text = NumericUpDown_AnMAA5.Value / 2
        TextBox_AnVoltA6.Text = NumericUpDown_AnMAA6.Value / 2
        TextBox_AnVoltA7.Text = NumericUpDown_AnMAA7.Value / 2
        TextBox_AnVoltA8.Text = NumericUpDown_AnMAA8.Value / 2
        TextBox_AnVoltA9.Text = NumericUpDown_AnMAA9.Value / 2
        TextBox_AnVoltA10.Text = NumericUpDown_AnMAA10.Value / 2

        TextBox_AnVoltA11.Text = NumericUpDown_AnMAA11.Value / 2

        TextBox_EndVoltA1.Text = NumericUpDown_EndMAA1.Value / 2
        TextBox_EndVoltA2.Text = NumericUpDown_EndMAA2.Value / 2
        TextBox_EndVoltA3.Text = NumericUpDown_EndMAA3.Value / 2
        TextBox_EndVoltA4.Text = NumericUpDown_EndMAA4.Value / 2
        TextBox_EndVoltA5.Text = NumericUpDown_EndMAA5.Value / 2
        TextBox_EndVoltA6.Text = NumericUpDown_EndMAA6.Value / 2
        TextBox_EndVoltA7.Text = NumericUpDown_EndMAA7.Value / 2
        TextBox_EndVoltA8.Text = NumericUpDown_EndMAA8.Value / 2
        TextBox_EndVoltA9.Text = NumericUpDown_EndMAA9.Value / 2
        TextBox_EndVoltA10.Text = NumericUpDown_EndMAA10.Value / 2

        TextBox_EndVoltA11.Text = NumericUpDown_EndMAA11.Value / 2

        Form3.Visible = False
    End Sub

    '*******************  Speichern Unter   *********************
    Private Sub SpeichernunterToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles _
        SpeichernunterToolStripMenuItem1.Click
        ' Cleared before Datei_Schreiben runs, the same as in Speichern.
        Datei_Kennung = 0
        Dim Verzeichnis As String
        Verzeichnis = Directory.GetCurrentDirectory()
        SaveFileDialog1.FileName = ""

        If deu_eng Then
            SaveFileDialog1.Filter = "Konfigurationsdatei (*.mkg)|*.mkg"
        Else
            SaveFileDialog1.Filter = "configuration file (*.mkg)|*.mkg"
        End If
        SaveFileDialog1.InitialDirectory = Verzeichnis

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Laenge As Long
            Datei_Schreiben()
            ' Stamped after Datei_Schreiben, so byte 0 is always the marker that Öffnen checks,
            ' whatever Datei_Schreiben left there.
            Konfig_Daten(0) = 238

            ' False overwrites an existing file instead of appending to it.
            My.Computer.FileSystem.WriteAllBytes(SaveFileDialog1.FileName, Konfig_Daten, False)

            Laenge = Len(SaveFileDialog1.FileName)

            dateiname = ""
            Dim i As Integer
            ' Drops the last three characters and adds "txt", so "C:\a\x.mkg" becomes
            ' "C:\a\x.txt". This needs a three-letter extension, which the .mkg filter gives.
            i = Laenge - 3
            dateiname = SaveFileDialog1.FileName.Substring(0, i)

            dateiname += "txt"
            ' The text file gets TextBox1's text, four spaces and a line break, and the serial is
            ' then appended because of True. Öffnen reads it back by position. For "Pump" and
            ' "1234" the file is "Pump", four spaces, CRLF, then "1234", 14 characters in all.
            My.Computer.FileSystem.WriteAllText(dateiname, TextBox1.Text & "    " & vbCrLf, False)

            My.Computer.FileSystem.WriteAllText(dateiname, TextBox_Seriennr.Text, True)

            ' Makes the saved file the current one, so a later Speichern writes to it without a
            ' dialog.
            OpenFileDialog1.FileName = SaveFileDialog1.FileName

            Laenge = Len(SaveFileDialog1.FileName)
            dateiname = ""
            i = Laenge - 1
            ' Walks back to the last path separator so the title shows only the file name, for example
            ' "C:\a\x.mkg" gives "x.mkg". This relies on the dialog returning a full path.
            Do While SaveFileDialog1.FileName.Chars(i) <> Path.DirectorySeparatorChar
                i -= 1
            Loop
            For j = i + 1 To Laenge - 1
                dateiname += SaveFileDialog1.FileName.Chars(j)
            Next
            Text = "Multi-E11-MU Tool - " + dateiname
        End If

    End Sub

    '****************** Öffnen   *******************************
    Private Sub ÖffnenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÖffnenToolStripMenuItem1.Click
        Dim Verzeichnis As String
        Dim Textinhalt As String

        ' The marker byte of the array in memory is cleared before the dialog opens, whatever the
        ' outcome, including a cancel or a rejected file.
        Konfig_Daten(0) = 0
        Verzeichnis = Directory.GetCurrentDirectory()
        ' A cancelled dialog gives the loaded file's name back, so Speichern still writes to it.
        Dim bisherige_Datei As String = OpenFileDialog1.FileName
        OpenFileDialog1.FileName = ""

        If deu_eng Then
            OpenFileDialog1.Filter = "Konfigurationsdatei (*.mkg)|*.mkg"
        Else
            OpenFileDialog1.Filter = "configuration file (*.mkg)|*.mkg"
        End If
        OpenFileDialog1.InitialDirectory = Verzeichnis

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim Laenge As Long
            Dim i As Integer
            ' The whole file is read at once, and Konfig_Daten stays untouched until the marker
            ' check below passes.
            Dim Dateiinhalt As Byte() = My.Computer.FileSystem.ReadAllBytes(OpenFileDialog1.FileName)

            Laenge = Len(OpenFileDialog1.FileName)

            dateiname = ""
            ' Uses the same name rule as saving: "x.mkg" gives "x.txt".
            i = Laenge - 3
            dateiname = OpenFileDialog1.FileName.Substring(0, i)

            dateiname += "txt"

            ' Checked before the text file, Konfig_Daten or Datei_Lesen is touched, so a wrong file
            ' leaves the configuration and the form fields as they were. Clearing the name makes a
            ' later Speichern ask for a new name instead of overwriting the rejected file.
            If Dateiinhalt(0) <> 238 Then
                OpenFileDialog1.FileName = ""
                If deu_eng Then
                    MsgBox("Falsches Dateiformat!", MsgBoxStyle.Information)
                Else
                    MsgBox("incorrect file format!", MsgBoxStyle.Information)
                End If
                Exit Sub
            End If
            ' The array read from disk replaces Konfig_Daten as a whole, so its length follows the
            ' file. Datei_Lesen below runs only after this swap.
            Konfig_Daten = Dateiinhalt

            If My.Computer.FileSystem.FileExists(dateiname) Then

                Textinhalt = My.Computer.FileSystem.ReadAllText(dateiname)

                dateiname = ""

                ' Shorter text is replaced by four spaces instead of failing in Substring, which
                ' leaves the description empty and the serial as four spaces.
                If Textinhalt.Length < 4 Then
                    Textinhalt = "    "
                End If
                Laenge = Len(Textinhalt)
                i = Laenge - 4
                ' Takes everything but the last four characters; for the 14-character example
                ' written by Speichern, that is the first 10.
                dateiname = Strings.Left(Textinhalt, i)
                ' Without the padding and line break that Speichern writes before the serial.
                TextBox1.Text = dateiname.TrimEnd()

                dateiname = ""
                ' The last four characters are taken as the serial, so a four-character serial
                ' written by Speichern comes back unchanged.
                dateiname = Textinhalt.Substring(Textinhalt.Length - 4, 4)
                TextBox_Seriennr.Text = dateiname
            Else
                ' Without the text file the load still goes on: TextBox1 and the serial keep their
                ' previous contents and only the configuration is read.
                If deu_eng Then
                    MsgBox("Textdatei fehlt!", MsgBoxStyle.Information)
                Else
                    MsgBox("Text file is missing!", MsgBoxStyle.Information)
                End If
            End If

            ' Runs whether or not the text file was found, once Konfig_Daten holds the new file's
            ' bytes.
            Datei_Lesen()
            ' The same walk back to the last separator as in Save As, so the title shows only the
            ' file name.
            Laenge = Len(OpenFileDialog1.FileName)
            dateiname = ""
            i = Laenge - 1
            Do While OpenFileDialog1.FileName.Chars(i) <> Path.DirectorySeparatorChar
                i -= 1
            Loop

            For j = i + 1 To Laenge - 1
                dateiname += OpenFileDialog1.FileName.Chars(j)
            Next
            Text = "Multi-E11-MU Tool - " + dateiname
        Else
            OpenFileDialog1.FileName = bisherige_Datei
        End If
    End Sub

    '********* Speichern ******************************
    Private Sub SpeichernToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SpeichernToolStripMenuItem1.Click
        Dim Verzeichnis As String
        Dim Laenge As Long
        Dim i As Integer
        Datei_Kennung = 0
        ' An empty name means no file is current: none has been opened yet or the last one was
        ' rejected. This branch then asks for a name, as Save As does.
        If OpenFileDialog1.FileName = "" Then
            Verzeichnis = Directory.GetCurrentDirectory()
            SaveFileDialog1.FileName = " "

            If deu_eng Then
                SaveFileDialog1.Filter = "Konfigurationsdatei (*.mkg)|*.mkg"
            Else
                SaveFileDialog1.Filter = "configuration file (*.mkg)|*.mkg"
            End If
            SaveFileDialog1.InitialDirectory = Verzeichnis


            ' On this path OpenFileDialog1.FileName stays empty, so each Speichern shows the
            ' dialog until a file is opened or saved through Save As.
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Datei_Schreiben()
                Konfig_Daten(0) = 238

                My.Computer.FileSystem.WriteAllBytes(SaveFileDialog1.FileName, Konfig_Daten, False)

                Laenge = Len(SaveFileDialog1.FileName)
                dateiname = ""
                i = Laenge - 3

                dateiname = SaveFileDialog1.FileName.Substring(0, i)

                dateiname += "txt"
                My.Computer.FileSystem.WriteAllText(dateiname, TextBox1.Text & "    " & vbCrLf, False)
                My.Computer.FileSystem.WriteAllText(dateiname, TextBox_Seriennr.Text, True)

                Laenge = Len(SaveFileDialog1.FileName)
                i = Laenge - 1
                dateiname = ""
                Do While SaveFileDialog1.FileName.Chars(i) <> Path.DirectorySeparatorChar
                    i -= 1
                Loop

                For j = i + 1 To Laenge - 1
                    dateiname += SaveFileDialog1.FileName.Chars(j)
                Next
                Text = "Multi-E11-MU Tool - " + dateiname
            End If
        Else
            ' A file is current, so it is overwritten in place, in the same order as Save As:
            ' Datei_Schreiben first, then marker 238.
            Datei_Schreiben()
            Konfig_Daten(0) = 238

            My.Computer.FileSystem.WriteAllBytes(OpenFileDialog1.FileName, Konfig_Daten, False)
            Laenge = Len(OpenFileDialog1.FileName)
            dateiname = ""
            i = Laenge - 3
            dateiname = OpenFileDialog1.FileName.Substring(0, i)

            dateiname += "txt"
            ' As on the Save As paths, four spaces are written before the line break.
            My.Computer.FileSystem.WriteAllText(dateiname, TextBox1.Text & "    " & vbCrLf, False)
            My.Computer.FileSystem.WriteAllText(dateiname, TextBox_Seriennr.Text, True)
            Laenge = Len(OpenFileDialog1.FileName)
            i = Laenge - 1
            dateiname = ""
            Do While OpenFileDialog1.FileName.Chars(i) <> Path.DirectorySeparatorChar
                i -= 1
            Loop

            For j = i + 1 To Laenge - 1
                dateiname += OpenFileDialog1.FileName.Chars(j)
            Next
            Text = "Multi-E11-MU Tool - " + dateiname
        End If
    End Sub

    '******* Ausgang ************
    Private Sub BeendenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem1.Click
        ' Close goes through Form1_FormClosing, so the confirmation appears here as well.
        Close()
    End Sub
    '******** Druckansicht *******
    Private Sub DruckenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DruckenToolStripMenuItem1.Click
        Form2.Show()
    End Sub
    '*************  Messwerte *************************

    Private Sub MesswerteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MesswerteToolStripMenuItem.Click
        Form4.Show()
    End Sub

    '*************** InfoToolStripMenuItem ************

    Private Sub InfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub ComboBox_Eingangsstrom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
        ComboBox_Eingangsstrom.SelectedIndexChanged

        ' Indices 0 and 2 allow currents down to 1, indices 1 and 3 down to 2. Minimums are set
        ' before any Value below, because a Value outside Minimum and Maximum throws
        ' ArgumentOutOfRangeException.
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

        ' Indices 2 and 3 enable the primary current field. The three phase fields are widened to
        ' 9999 and take its value, so all four read 5.
        If ComboBox_Eingangsstrom.SelectedIndex > 1 Then
            NumericUpDown_Primärstrom.Enabled = True
            NumericUpDown_StromL1.Maximum = 9999
            NumericUpDown_StromL2.Maximum = 9999
            NumericUpDown_StromL3.Maximum = 9999
            NumericUpDown_Primärstrom.Value = 5

            Label12.Visible = True

            ComboBox_StromL1.SelectedIndex = 0
            ComboBox_StromL2.SelectedIndex = 0
            ComboBox_StromL3.SelectedIndex = 0
            NumericUpDown_StromL1.Value = NumericUpDown_Primärstrom.Value
            NumericUpDown_StromL2.Value = NumericUpDown_Primärstrom.Value
            NumericUpDown_StromL3.Value = NumericUpDown_Primärstrom.Value
        Else

            ' For indices 0 and 1 the primary field is disabled but still reset to 5.
            NumericUpDown_Primärstrom.Enabled = False
            NumericUpDown_Primärstrom.Value = 5

            ' Each phase maximum follows its selector as it stands before the reset below: 20 on
            ' entry 0, otherwise 9999. The maximums are set before the values, and both 2 and 6
            ' fit under 20.
            If ComboBox_StromL1.SelectedIndex = 0 Then
                NumericUpDown_StromL1.Maximum = 20
            Else
                NumericUpDown_StromL1.Maximum = 9999
            End If
            If ComboBox_StromL2.SelectedIndex = 0 Then
                NumericUpDown_StromL2.Maximum = 20
            Else
                NumericUpDown_StromL2.Maximum = 9999
            End If
            If ComboBox_StromL3.SelectedIndex = 0 Then
                NumericUpDown_StromL3.Maximum = 20
            Else
                NumericUpDown_StromL3.Maximum = 9999
            End If

            Label12.Visible = False

            ' Index 0 starts the phases at 2 and index 1 at 6. Any other index, such as -1 when
            ' nothing is selected, leaves the phase values alone.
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

    Private Sub ComboBox_Eingangsspg_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
        ComboBox_Eingangsspg.SelectedIndexChanged
        ' Any index above 0 enables the primary voltage field and copies its 500 to the three
        ' phase voltages. Index 0 disables it and sets the phases to 230. Both paths write 500, so
        ' the field holds 500 after every change.
        If ComboBox_Eingangsspg.SelectedIndex > 0 Then
            NumericUpDown_Primärspg.Enabled = True
            NumericUpDown_Primärspg.Value = 500
            Label56.Visible = True

            NumericUpDown_SpgL1.Value = NumericUpDown_Primärspg.Value
            NumericUpDown_SpgL2.Value = NumericUpDown_Primärspg.Value
            NumericUpDown_SpgL3.Value = NumericUpDown_Primärspg.Value
        Else
            NumericUpDown_Primärspg.Enabled = False
            NumericUpDown_Primärspg.Value = 500
            Label56.Visible = False

            NumericUpDown_SpgL1.Value = 230
            NumericUpDown_SpgL2.Value = 230
            NumericUpDown_SpgL3.Value = 230
        End If
    End Sub

    Private Sub NumericUpDown_AnMAA1_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_AnMAA1.ValueChanged
        ' Keeps the end at least one above the start. NumericUpDown raises Value to a new Minimum,
        ' so moving the start from 4 to 10 with an end of 8 moves the end to 11. That fires the
        ' end handler, which updates its text box.
        NumericUpDown_EndMAA1.Minimum = NumericUpDown_AnMAA1.Value + 1
        TextBox_AnVoltA1.Text = NumericUpDown_AnMAA1.Value / 2
    End Sub

    Private Sub NumericUpDown_EndMAA1_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_EndMAA1.ValueChanged
        TextBox_EndVoltA1.Text = NumericUpDown_EndMAA1.Value / 2
    End Sub

    Private Sub NumericUpDown_AnMAA2_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_AnMAA2.ValueChanged
        NumericUpDown_EndMAA2.Minimum = NumericUpDown_AnMAA2.Value + 1
        TextBox_AnVoltA2.Text = NumericUpDown_AnMAA2.Value / 2
    End Sub

    Private Sub NumericUpDown_EndMAA2_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_EndMAA2.ValueChanged
        TextBox_EndVoltA2.Text = NumericUpDown_EndMAA2.Value / 2
    End Sub

    Private Sub NumericUpDown_AnMAA3_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_AnMAA3.ValueChanged
        NumericUpDown_EndMAA3.Minimum = NumericUpDown_AnMAA3.Value + 1
        TextBox_AnVoltA3.Text = NumericUpDown_AnMAA3.Value / 2
    End Sub

    Private Sub NumericUpDown_EndMAA3_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_EndMAA3.ValueChanged
        TextBox_EndVoltA3.Text = NumericUpDown_EndMAA3.Value / 2
    End Sub

    Private Sub NumericUpDown_AnMAA4_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_AnMAA4.ValueChanged
        NumericUpDown_EndMAA4.Minimum = NumericUpDown_AnMAA4.Value + 1
        TextBox_AnVoltA4.Text = NumericUpDown_AnMAA4.Value / 2
        ' While RadioButton_L_N is unchecked, outputs 4, 5 and 6 share their values, and each
        ' handler copies its value to the other two. The chain stops because ValueChanged fires
        ' only on a real change. Setting 4 to 8 fires 5, which writes 8 back to 4 without an event
        ' and fires 6 once.
        If RadioButton_L_N.Checked = False Then
            NumericUpDown_AnMAA5.Value = NumericUpDown_AnMAA4.Value
            NumericUpDown_AnMAA6.Value = NumericUpDown_AnMAA4.Value
        End If
    End Sub

    Private Sub NumericUpDown_EndMAA4_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_EndMAA4.ValueChanged
        TextBox_EndVoltA4.Text = NumericUpDown_EndMAA4.Value / 2
        ' End values of outputs 4 to 6 are mirrored the same way. Because the starts are kept
        ' equal too, the three end minimums match, so a copied end already meets the target's
        ' Minimum.
        If RadioButton_L_N.Checked = False Then
            NumericUpDown_EndMAA5.Value = NumericUpDown_EndMAA4.Value
            NumericUpDown_EndMAA6.Value = NumericUpDown_EndMAA4.Value
        End If
    End Sub

    Private Sub NumericUpDown_AnMAA5_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_AnMAA5.ValueChanged
        NumericUpDown_EndMAA5.Minimum = NumericUpDown_AnMAA5.Value + 1
        TextBox_AnVoltA5.Text = NumericUpDown_AnMAA5.Value / 2
        If RadioButton_L_N.Checked = False Then
            NumericUpDown_AnMAA4.Value = NumericUpDown_AnMAA5.Value
            NumericUpDown_AnMAA6.Value = NumericUpDown_AnMAA5.Value
        End If
    End Sub

    Private Sub NumericUpDown_EndMAA5_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_EndMAA5.ValueChanged
        TextBox_EndVoltA5.Text = NumericUpDown_EndMAA5.Value / 2
        If RadioButton_L_N.Checked = False Then
            NumericUpDown_EndMAA4.Value = NumericUpDown_EndMAA5.Value
            NumericUpDown_EndMAA6.Value = NumericUpDown_EndMAA5.Value
        End If
    End Sub

    Private Sub NumericUpDown_AnMAA6_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_AnMAA6.ValueChanged
        ' Raising this end minimum can push the end value up. With the outputs coupled, that
        ' change is copied on to the ends of outputs 4 and 5.
        NumericUpDown_EndMAA6.Minimum = NumericUpDown_AnMAA6.Value + 1
        TextBox_AnVoltA6.Text = NumericUpDown_AnMAA6.Value / 2
        If RadioButton_L_N.Checked = False Then
            NumericUpDown_AnMAA5.Value = NumericUpDown_AnMAA6.Value
            NumericUpDown_AnMAA4.Value = NumericUpDown_AnMAA6.Value
        End If
    End Sub

    Private Sub NumericUpDown_EndMAA6_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_EndMAA6.ValueChanged
        TextBox_EndVoltA6.Text = NumericUpDown_EndMAA6.Value / 2
        If RadioButton_L_N.Checked = False Then
            NumericUpDown_EndMAA5.Value = NumericUpDown_EndMAA6.Value
            NumericUpDown_EndMAA4.Value = NumericUpDown_EndMAA6.Value
        End If
    End Sub

    Private Sub NumericUpDown_AnMAA7_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_AnMAA7.ValueChanged
        NumericUpDown_EndMAA7.Minimum = NumericUpDown_AnMAA7.Value + 1
        TextBox_AnVoltA7.Text = NumericUpDown_AnMAA7.Value / 2
    End Sub

    Private Sub NumericUpDown_EndMAA7_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_EndMAA7.ValueChanged
        TextBox_EndVoltA7.Text = NumericUpDown_EndMAA7.Value / 2
    End Sub

    Private Sub NumericUpDown_AnMAA8_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_AnMAA8.ValueChanged
        TextBox_AnVoltA8.Text = NumericUpDown_AnMAA8.Value / 2
        ' For output 8 the end is tied to the start only while RadioButton_A8_eins is checked.
        ' Otherwise the end may go as low as 1, even below the start.
        If RadioButton_A8_eins.Checked Then
            NumericUpDown_EndMAA8.Minimum = NumericUpDown_AnMAA8.Value + 1
        Else
            NumericUpDown_EndMAA8.Minimum = 1
        End If
    End Sub

    Private Sub NumericUpDown_EndMAA8_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_EndMAA8.ValueChanged
        TextBox_EndVoltA8.Text = NumericUpDown_EndMAA8.Value / 2
    End Sub

    Private Sub NumericUpDown_AnMAA9_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_AnMAA9.ValueChanged
        TextBox_AnVoltA9.Text = NumericUpDown_AnMAA9.Value / 2
        ' Same rule for output 9, controlled by RadioButton_A9_eins.
        If RadioButton_A9_eins.Checked Then
            NumericUpDown_EndMAA9.Minimum = NumericUpDown_AnMAA9.Value + 1
        Else
            NumericUpDown_EndMAA9.Minimum = 1
        End If
    End Sub

    Private Sub NumericUpDown_EndMAA9_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_EndMAA9.ValueChanged
        TextBox_EndVoltA9.Text = NumericUpDown_EndMAA9.Value / 2
    End Sub

    Private Sub NumericUpDown_AnMAA10_ValueChanged(sender As Object, e As EventArgs) Handles _
        NumericUpDown_AnMAA10.ValueChanged
        TextBox_AnVoltA10.Text = NumericUpDown_AnMAA10.Value / 2
        ' Same rule for output 10 with RadioButton_A10_eins. When it is checked, a start of 6
        ' forces an end of at least 7; when it is unchecked, the end minimum falls back to 1.
        If RadioButton_A10_eins.Checked Then
            NumericUpDown_EndMAA10.Minimum = NumericUpDown_AnMAA10.Value + 1
        Else
            NumericUpDown_EndMAA10.Minimum = 1
        End If
    End Sub

End Class
