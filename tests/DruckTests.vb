Public Class DruckTests

    Private Shared ReadOnly Ausgabe As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>Runs a command and returns what it prints.</summary>
    Private Shared Function Befehl(ByVal name As String, ByVal argumente As String) As String
        Dim prozess = Process.Start(New ProcessStartInfo(name, argumente) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = prozess.StandardOutput.ReadToEnd()
        prozess.WaitForExit()
        Return text
    End Function

    ''' <summary>
    ''' Prints through the print dialog and returns the text of each page of the PDF that the
    ''' print stand-in (CUPS with cups-pdf) writes, once the queue is empty.
    ''' </summary>
    Private Shared Function Ausdrucken(ByVal drucktaste As Button) As String()
        Dim vorher = If(IO.Directory.Exists(Ausgabe), IO.Directory.GetFiles(Ausgabe), {})
        Assert.Empty(Bedienen(Sub() drucktaste.PerformClick(), Ok()))
        Dim ende = DateTime.Now.AddSeconds(60)
        Dim pdf As String
        Do
            Threading.Thread.Sleep(500)
            pdf = If(IO.Directory.Exists(Ausgabe), IO.Directory.GetFiles(Ausgabe, "*.pdf").Except(vorher).FirstOrDefault(), Nothing)
        Loop Until (pdf IsNot Nothing AndAlso Befehl("lpstat", "-o") = "") OrElse DateTime.Now > ende
        Assert.NotNull(pdf)
        Return Befehl("pdftotext", $"""{pdf}"" -").TrimEnd(ControlChars.FormFeed).Split(ControlChars.FormFeed)
    End Function

    ''' <summary>
    ''' Opens a file of 150 numbered lines, more than one page holds, in f ("Druckdatei öffnen"),
    ''' sets up the page and prints it; each line is printed once, in order, over several pages.
    ''' </summary>
    Private Shared Sub LangeDateiDrucken(ByVal f As Form, ByVal name As String)
        Dim pfad = IO.Path.Combine(NeuerOrdner(), name)
        Dim nummern = Enumerable.Range(1, 150).Select(Function(i) "Zeile " & i)
        IO.File.WriteAllLines(pfad, nummern)
        f.Show()
        Dim drucken = Element(Of Button)(f, "btnDrucken")
        Assert.False(drucken.Enabled)
        Bedienen(Sub() Element(Of Button)(f, "btnÖffnen").PerformClick(), Datei(pfad))
        Assert.Equal(IO.File.ReadAllText(pfad), Element(Of RichTextBox)(f, "RichTextBox1").Text & vbLf)
        Bedienen(Sub() Element(Of Button)(f, "btnSetup").PerformClick(), Ok())
        Dim seiten = Ausdrucken(drucken)
        Assert.True(seiten.Length > 1)
        Assert.Equal(nummern, String.Join(vbLf, seiten).Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries))
        f.Close()
    End Sub

    <Fact>
    Public Sub Textanzeige_druckt_eine_lange_Datei_auf_mehreren_Seiten()
        LangeDateiDrucken(New Textkorr, "lang.txt")
    End Sub

    <Fact>
    Public Sub Drucken_druckt_eine_lange_Datendatei_auf_mehreren_Seiten()
        LangeDateiDrucken(New Drucken, "lang.dat")
    End Sub

    <Fact>
    Public Sub Abgebrochenes_Oeffnen_laesst_das_Drucken_gesperrt()
        Dim textanzeige As New Textkorr
        textanzeige.Show()
        Assert.Empty(Bedienen(Sub() textanzeige.btnÖffnen.PerformClick(), Abbrechen()))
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
