''' <summary>
''' Drives the Textkorr form, titled Textanzeige, through its list, save and load controls as a user
''' would. Rows go in through Eingeben and are read back through Zeilen, and Bedienen picks files in
''' the file dialogs. Loading works only after Button3 has enabled Button5. A load stops at the
''' first empty line, or at a line with too few fields.
''' </summary>
Public Class TextanzeigeTests

    <Fact>
    Public Sub Hinzufuegen_und_Entf_loeschen_Zeilen()
        Dim f As New Textkorr
        f.Show()
        Eingeben(f, "Datei", "a", "b", "c", "d", "e", "f")
        Eingeben(f, "Datei", "g", "h", "i", "j", "k", "l")
        Eingeben(f, "Datei", "m", "n", "o", "p", "q", "r")
        Assert.Equal({"Datei|a|b|c|d|e|f", "Datei|g|h|i|j|k|l", "Datei|m|n|o|p|q|r"}, Zeilen(f.ListView1))

        f.ListView1.Items(0).Selected = True
        f.ListView1.Items(2).Selected = True
        ' With two rows selected, a single Delete key press removes both.
        Taste(f, Keys.Delete)
        Assert.Equal({"Datei|g|h|i|j|k|l"}, Zeilen(f.ListView1))

        Dim label3 = Element(Of Control)(f, "Label3")
        ' Clicking Label3 shows a help message box; Bedienen records its text before Ok confirms
        ' it.
        Dim meldungen = Bedienen(Sub() Klicken(label3), Ok())
        Assert.Equal({"Textzeile mit Maus auswählen: farblich hervorgehoben; dann Taste: Entf"}, meldungen)
        f.Close()
    End Sub

    <Fact>
    Public Sub Speichern_und_Laden_geben_die_Zeilen_zurueck()
        Dim pfad = IO.Path.Combine(NeuerOrdner(), "Readme.txt")
        Dim f As New Textkorr
        f.Show()
        ' A backslash inside a field, a CR LF, and a field with several backslashes test the
        ' escaping. Each is written as %5C or %0D%0A, so every line keeps seven fields.
        Eingeben(f, "Liesmich", "a", "b\c", "c", "d", "e" & vbCrLf & "f", "Rest \ mit \ Strichen")
        Eingeben(f, "Liesmich", "g", "h", "i", "j", "k", "l")
        Bedienen(Sub() f.Button4.PerformClick(), Datei(pfad))
        Assert.Equal({"Liesmich\a\b%5Cc\c\d\e%0D%0Af\Rest %5C mit %5C Strichen", "Liesmich\g\h\i\j\k\l"}, IO.File.ReadAllLines(pfad))

        Dim neu As New Textkorr
        neu.Show()
        Dim laden = Element(Of Button)(neu, "Button5")
        Assert.False(laden.Enabled)
        neu.Button3.PerformClick()
        ' Button3 is what enables the load button.
        Assert.True(laden.Enabled)
        Bedienen(Sub() laden.PerformClick(), Datei(pfad))
        Assert.Equal(Zeilen(f.ListView1), Zeilen(neu.ListView1))
        f.Close()
        neu.Close()
    End Sub

    <Fact>
    Public Sub Zeile_mit_zu_wenig_Strichen_meldet_den_Fehler_und_behaelt_die_Zeilen_davor()
        Dim f As New Textkorr
        ' The middle line has too few fields: one message appears, x stays in the list, and z
        ' after it is never read.
        Dim meldungen = DateiLaden(f, "Button3", {"x\1\2\3\4\5\6", "y\1\2", "z\1\2\3\4\5\6"}, Ok())
        Assert.NotEmpty(meldungen.Single())
        Assert.Equal({"x|1|2|3|4|5|6"}, Zeilen(f.ListView1))
        f.Close()
    End Sub

    <Fact>
    Public Sub Laden_endet_an_einer_leeren_Zeile()
        Dim f As New Textkorr
        ' No message box appears, so Bedienen gets only the file answer. The empty line ends
        ' loading, and z is never read.
        Assert.Empty(DateiLaden(f, "Button3", {"x\1\2\3\4\5\6", "", "z\1\2\3\4\5\6"}))
        Assert.Equal({"x|1|2|3|4|5|6"}, Zeilen(f.ListView1))
        f.Close()
    End Sub

End Class
