Imports Multi_E_E4_E11_3_0

''' <summary>Issue 11: the Hilfe menu hands the viewer manuals that exist; Info shows the About box.</summary>
Public Class HilfeTests

    <Theory>
    <InlineData(1, "Multi-E11-MU")>
    <InlineData(2, "Multi-E4-MU")>
    <InlineData(3, "Multi-E-MU")>
    Public Sub Hilfe_oeffnet_das_Handbuch_des_Geraets_in_seiner_Sprache(Typ As Integer, Modell As String)
        ' The viewer Mono starts: a script that writes down the name it is given.
        Dim Ordner = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim Protokoll = Path.Combine(Ordner, "Namen")
        Dim Betrachter = Path.Combine(Ordner, "Betrachter")
        File.WriteAllText(Betrachter, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & Protokoll & """" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & Betrachter).WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Betrachter)
        Dim Namen As String() = {}
        Ausfuehren(Sub()
                       Starten(Typ)
                       ' First in German, then after the switch to English.
                       For Durchgang = 1 To 2
                           For Each Punkt In {"InhaltToolStripMenuItem", "IndexToolStripMenuItem", "SuchenToolStripMenuItem"}
                               Feld(Punkt).PerformClick()
                           Next
                           Feld("EnglischToolStripMenuItem").PerformClick()
                       Next
                   End Sub)
        For i = 1 To 100
            If File.Exists(Protokoll) Then Namen = File.ReadAllLines(Protokoll)
            If Namen.Length = 6 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' The viewers run side by side, so their names come in any order.
        Assert.Equal({"Exx-Software-deutsch.pdf", "Exx-Software-english.pdf", Modell & "_Anschluss_deutsch.pdf", Modell & "_Connection_englisch.pdf", Modell & "deutsch.pdf", Modell & "englisch.pdf"}, Namen.OrderBy(Function(n) n, StringComparer.Ordinal))
        Assert.All(Namen, Sub(n) Assert.True(File.Exists(n), n))
        Directory.Delete(Ordner, True)
    End Sub

    <Fact>
    Public Sub Info_zeigt_Titel_und_Version_und_OK_schliesst()
        Ausfuehren(Sub()
                       Starten(1)
                       Feld("InfoToolStripMenuItem").PerformClick()
                       Dim Info = Fenster.AboutBox1
                       Assert.True(Info.Visible)
                       Assert.Equal("Multi-E/E4/E11 Tool", Info.LabelTitel.Text)
                       Assert.Equal("Version 3.0.0.0", Info.LabelVersion.Text)
                       Info.OKButton.PerformClick()
                       Assert.False(Info.Visible)
                   End Sub)
    End Sub

End Class
