''' <summary>
''' Drives the Drucken form through its controls as a user would, then checks the list rows, saved
''' file lines and status label that result. Eingeben adds rows, Button4 saves and Button5 loads,
''' and Bedienen answers the file dialogs. Button5 starts disabled; clicking Button7 first lets a
''' load go ahead. A line with too few fields stops the load after one message box and keeps the
''' rows read before it.
''' </summary>
Public Class DruckenTests

    <Fact>
    Public Sub Daten_hinzufuegen_leert_die_Felder_und_Entf_loescht_Zeilen()
        Dim f As New Drucken
        f.Show()
        Eingeben(f, "Mars.dat", "a", "b", "c", "d", "e", "f")
        Eingeben(f, "Mars.dat", "g", "h", "i", "j", "k", "l")
        Assert.Equal({"Mars.dat|a|b|c|d|e|f", "Mars.dat|g|h|i|j|k|l"}, Zeilen(f.ListView1))
        ' TextBox7 shows the file name of the last added row, while the six data fields are
        ' emptied for the next row.
        Assert.Equal("Mars.dat", f.TextBox7.Text)
        Assert.All({f.TextBox29, f.TextBox30, f.TextBox31, f.TextBox32, f.TextBox33, f.TextBox34}, Sub(t) Assert.Equal("", t.Text))

        f.ListView1.Items(1).Selected = True
        ' Taste calls OnKeyDown on the form itself, so only the selected second row is removed.
        Taste(f, Keys.Delete)
        Assert.Equal({"Mars.dat|a|b|c|d|e|f"}, Zeilen(f.ListView1))
        f.Close()
    End Sub

    <Fact>
    Public Sub Speichern_und_Laden_geben_die_Zeilen_zurueck_und_Label24_zeigt_die_letzte()
        Dim pfad = IO.Path.Combine(NeuerOrdner(), "Milchstrasse.dat")
        Dim f As New Drucken
        f.Show()
        ' The backslash in "2\3" and the CR LF in the fifth field are what Datenfeld.Maskieren
        ' escapes. They become 2%5C3 and 5%0D%0A5, so the row stays one line of seven
        ' backslash-separated fields.
        Eingeben(f, "Erde.dat", "1", "2\3", "3", "4", "5" & vbCrLf & "5", "6")
        Eingeben(f, "Mond.dat", "7", "8", "9", "10", "11", "12")
        Bedienen(Sub() f.Button4.PerformClick(), Datei(pfad))
        Assert.Equal({"Erde.dat\1\2%5C3\3\4\5%0D%0A5\6", "Mond.dat\7\8\9\10\11\12"}, IO.File.ReadAllLines(pfad))

        Dim neu As New Drucken
        neu.Show()
        Dim laden = Element(Of Button)(neu, "Button5")
        ' The load button starts disabled; clicking Button7 is what lets the load below run.
        Assert.False(laden.Enabled)
        neu.Button7.PerformClick()
        Bedienen(Sub() laden.PerformClick(), Datei(pfad))
        ' Matching the first form's rows shows the escaping round-trips: the backslash and the
        ' line break come back unchanged.
        Assert.Equal(Zeilen(f.ListView1), Zeilen(neu.ListView1))
        ' Label24 shows the last loaded row with " - " between its fields, except an underscore
        ' before the last field.
        Assert.Equal("Mond.dat - 7 - 8 - 9 - 10 - 11 _ 12", neu.Label24.Text)
        Assert.Equal("Mond.dat", neu.TextBox7.Text)
        f.Close()
        neu.Close()
    End Sub

    <Fact>
    Public Sub Auflistung_der_Dateinamen_waehlt_den_ersten()
        Dim f As New Drucken
        f.Show()
        f.Button3.PerformClick()
        ' Button3 fills the list with 23 file names, selects the first and ends with Sputnik.dat.
        Assert.Equal(23, f.ListBox1.Items.Count)
        Assert.Equal("Milchstrasse.dat", f.ListBox1.SelectedItem)
        Assert.Equal("Sputnik.dat", f.ListBox1.Items(22))
        f.Close()
    End Sub

    <Fact>
    Public Sub Zeile_mit_zu_wenig_Strichen_meldet_den_Fehler_und_behaelt_die_Zeilen_davor()
        Dim f As New Drucken
        ' The second line has only four data fields. Exactly one message box appears, and Ok
        ' confirms it.
        Dim meldungen = DateiLaden(f, "Button7", {"Erde.dat\1\2\3\4\5\6", "Mond.dat\1\2\3\4"}, Ok())
        Assert.NotEmpty(meldungen.Single())
        ' The row read before the bad line stays, and Label24 shows that last good row.
        Assert.Equal({"Erde.dat|1|2|3|4|5|6"}, Zeilen(f.ListView1))
        Assert.Equal("Erde.dat - 1 - 2 - 3 - 4 - 5 _ 6", f.Label24.Text)
        f.Close()
    End Sub

End Class
