Public Class DruckTests

    Private Shared ReadOnly Ausgabe As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>
    ''' Prints through the print dialog and returns the text of each page of the PDF that the
    ''' print stand-in (CUPS with cups-pdf) writes.
    ''' </summary>
    Private Shared Function Ausdrucken(ByVal drucktaste As Button) As String()
        Dim vorher = If(IO.Directory.Exists(Ausgabe), IO.Directory.GetFiles(Ausgabe), {})
        Dim meldungen = Bedienen(Sub() drucktaste.PerformClick(), Ok())
        Assert.Empty(meldungen)
        Dim ende = DateTime.Now.AddSeconds(60)
        Dim pdf As String = Nothing
        Do While pdf Is Nothing AndAlso DateTime.Now < ende
            Threading.Thread.Sleep(500)
            If IO.Directory.Exists(Ausgabe) Then pdf = IO.Directory.GetFiles(Ausgabe, "*.pdf").Except(vorher).FirstOrDefault()
        Loop
        Assert.NotNull(pdf)
        Threading.Thread.Sleep(1000)
        Dim pdftotext = Process.Start(New ProcessStartInfo("pdftotext", $"""{pdf}"" -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = pdftotext.StandardOutput.ReadToEnd()
        pdftotext.WaitForExit()
        Return text.TrimEnd(ControlChars.FormFeed).Split(ControlChars.FormFeed)
    End Function

    ''' <summary>A file of 150 numbered lines, more than one page holds.</summary>
    Private Shared Function LangeDatei(ByVal name As String) As String
        Dim pfad = IO.Path.Combine(NeuerOrdner(), name)
        IO.File.WriteAllLines(pfad, Enumerable.Range(1, 150).Select(Function(i) "Zeile " & i))
        Return pfad
    End Function

    Private Shared Sub AlleZeilenGedruckt(ByVal seiten() As String)
        Assert.True(seiten.Length > 1)
        Dim zeilen = String.Join(vbLf, seiten).Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(Enumerable.Range(1, 150).Select(Function(i) "Zeile " & i), zeilen)
    End Sub

    <Fact>
    Public Sub Textanzeige_druckt_eine_lange_Datei_auf_mehreren_Seiten()
        Dim pfad = LangeDatei("lang.txt")
        Dim f As New Textkorr
        f.Show()
        Assert.False(f.btnDrucken.Enabled)
        Bedienen(Sub() f.btnÖffnen.PerformClick(), Datei(pfad))
        Assert.Equal(IO.File.ReadAllText(pfad), f.RichTextBox1.Text & vbLf)
        Assert.True(f.btnSetup.Enabled)
        Bedienen(Sub() f.btnSetup.PerformClick(), Ok())
        AlleZeilenGedruckt(Ausdrucken(f.btnDrucken))
        f.Close()
    End Sub

    <Fact>
    Public Sub Drucken_druckt_eine_lange_Datendatei_auf_mehreren_Seiten()
        Dim pfad = LangeDatei("lang.dat")
        Dim f As New Drucken
        f.Show()
        Bedienen(Sub() f.btnÖffnen.PerformClick(), Datei(pfad))
        Assert.Equal(IO.File.ReadAllText(pfad), f.RichTextBox1.Text & vbLf)
        Assert.True(f.btnSetup.Enabled)
        Bedienen(Sub() f.btnSetup.PerformClick(), Ok())
        AlleZeilenGedruckt(Ausdrucken(f.btnDrucken))
        f.Close()
    End Sub

    <Fact>
    Public Sub Abgebrochenes_Oeffnen_laesst_das_Drucken_gesperrt()
        Dim textanzeige As New Textkorr
        textanzeige.Show()
        Dim meldungen = Bedienen(Sub() textanzeige.btnÖffnen.PerformClick(), Abbrechen(), Ok())
        Assert.NotEmpty(meldungen.Single())
        Assert.False(textanzeige.btnDrucken.Enabled)
        Assert.False(textanzeige.btnSetup.Enabled)

        Dim drucken As New Drucken
        drucken.Show()
        Assert.Empty(Bedienen(Sub() drucken.btnÖffnen.PerformClick(), Abbrechen()))
        Assert.False(drucken.btnDrucken.Enabled)
        textanzeige.Close()
        drucken.Close()
    End Sub

End Class
