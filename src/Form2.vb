''' <summary>
''' Print view: lists what each page of the open window shows, a line for each row of labels and
''' settings, in the window's language. It can print the list and send the configuration.
''' </summary>
Public Class Form2

    ''' <summary>The next line of ListBox1 to print.</summary>
    Private Zeile As Integer

    Private Sub Form2_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then Auflisten()
    End Sub

    ' Aktualisieren
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Auflisten()
    End Sub

    Private Sub Auflisten()
        If deu_eng Then
            Text = "Druckansicht"
            Button4.Text = "Aktualisieren"
            Button1.Text = "Drucken"
            Button2.Text = "Konfiguration senden"
            Button3.Text = "Schliessen"
        Else
            Text = "Print view"
            Button4.Text = "Refresh"
            Button1.Text = "Print"
            Button2.Text = "Send configuration"
            Button3.Text = "Close"
        End If
        Dim Reiter As TabControl
        If Gerätetyp = 1 Then
            Reiter = Form1.TabControl1
        Else
            Reiter = Multi41.TabControl1
        End If
        ListBox1.Items.Clear()
        Dim Auswahl As Integer = Reiter.SelectedIndex
        For Each Seite As TabPage In Reiter.TabPages
            ' Only the page shown tells which of its controls are visible.
            Reiter.SelectedTab = Seite
            Dim Felder As New List(Of KeyValuePair(Of Point, String))
            Sammeln(Seite, Point.Empty, Felder)
            Felder.Sort(Function(a, b) If(a.Key.Y = b.Key.Y, a.Key.X - b.Key.X, a.Key.Y - b.Key.Y))
            ListBox1.Items.Add(Seite.Text)
            ' A field less than a line below the first of a row belongs to that row.
            Dim Reihe As New List(Of KeyValuePair(Of Point, String))
            For Each Feld In Felder
                If Reihe.Count > 0 AndAlso Feld.Key.Y - Reihe(0).Key.Y >= Reiter.Font.Height Then
                    ListBox1.Items.Add("    " & Reihe_Text(Reihe))
                    Reihe.Clear()
                End If
                Reihe.Add(Feld)
            Next
            If Reihe.Count > 0 Then ListBox1.Items.Add("    " & Reihe_Text(Reihe))
            ListBox1.Items.Add("")
        Next
        Reiter.SelectedIndex = Auswahl
    End Sub

    Private Function Reihe_Text(Reihe As List(Of KeyValuePair(Of Point, String))) As String
        Reihe.Sort(Function(a, b) a.Key.X - b.Key.X)
        Return String.Join("   ", Reihe.Select(Function(f) f.Value))
    End Function

    ''' <summary>
    ''' Adds the visible labels and settings inside Behälter, with their place on the page: the text
    ''' of labels, lists, boxes and numbers, and of a radio button only when it is checked.
    ''' </summary>
    Private Sub Sammeln(Behälter As Control, Versatz As Point, Felder As List(Of KeyValuePair(Of Point, String)))
        For Each Feld As Control In Behälter.Controls
            If Not Feld.Visible Then Continue For
            Dim Ort As New Point(Versatz.X + Feld.Left, Versatz.Y + Feld.Top)
            Dim Inhalt As String = Feld.Text
            If TypeOf Feld Is Panel Then
                Sammeln(Feld, Ort, Felder)
                Inhalt = ""
            ElseIf TypeOf Feld Is Button OrElse (TypeOf Feld Is RadioButton AndAlso Not CType(Feld, RadioButton).Checked) Then
                Inhalt = ""
            End If
            If Inhalt <> "" Then
                Felder.Add(New KeyValuePair(Of Point, String)(Ort, String.Join(" ", Inhalt.Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries))))
            End If
        Next
    End Sub

    ' Drucken: prints the list on the default printer.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_BeginPrint(sender As Object, e As Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        Zeile = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Höhe As Single = ListBox1.Font.GetHeight(e.Graphics)
        Dim y As Single = e.MarginBounds.Top
        Do While Zeile < ListBox1.Items.Count AndAlso y + Höhe <= e.MarginBounds.Bottom
            e.Graphics.DrawString(ListBox1.Items(Zeile), ListBox1.Font, Brushes.Black, e.MarginBounds.Left, y)
            y += Höhe
            Zeile += 1
        Loop
        e.HasMorePages = Zeile < ListBox1.Items.Count
    End Sub

    ' Konfiguration senden: runs the open window's menu item.
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Gerätetyp = 1 Then
            Form1.KonfigSendenToolStripMenuItem.PerformClick()
        Else
            Multi41.KonfigSendenToolStripMenuItem.PerformClick()
        End If
    End Sub

    ' Schliessen
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Hide()
    End Sub

End Class
