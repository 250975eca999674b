Public Class ZeitskalaTests

    ''' <summary>Runs SQL on the MilchstrasseDB.db that the program reads, beside the tests.</summary>
    Private Shared Function Abfrage(ByVal sql As String, ByVal ParamArray werte() As Object) As List(Of String)
        Using verbindung As New SqliteConnection("Data Source=" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MilchstrasseDB.db"))
            verbindung.Open()
            Using befehl As New SqliteCommand(sql, verbindung)
                For i = 0 To werte.Length - 1
                    befehl.Parameters.AddWithValue("@p" & i, werte(i))
                Next
                Dim ergebnis As New List(Of String)
                Using leser = befehl.ExecuteReader()
                    While leser.Read()
                        ' Only the first column of each result row is kept as text;
                        ' Convert.ToString turns a database null into an empty string.
                        ergebnis.Add(Convert.ToString(leser(0)))
                    End While
                End Using
                Return ergebnis
            End Using
        End Using
    End Function

    Private Shared Function Geoeffnet() As Dialog7
        Dim f As New Dialog7
        f.Show()
        Return f
    End Function

    Private Shared Function Spalte(ByVal f As Dialog7, ByVal name As String) As List(Of String)
        ' The grid's trailing new-row placeholder is skipped, so only data rows are counted.
        Return f.GelogiesystemDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(name).Value)).ToList()
    End Function

    ''' <summary>Types text into a cell of the grid, as a person does, without leaving the cell.</summary>
    Private Shared Sub Tippen(ByVal f As Dialog7, ByVal zeile As Integer, ByVal text As String)
        Dim grid = f.GelogiesystemDataGridView
        grid.CurrentCell = grid.Rows(zeile).Cells("DataGridViewTextBoxColumn2")
        grid.BeginEdit(True)
        ' The cell stays in edit mode, so the save click itself has to end the edit and carry the
        ' value into the row.
        grid.EditingControl.Text = text
    End Sub

    Public Sub New()
        ' Runs before every test, so rows from earlier tests never reach the assertions.
        Abfrage("DELETE FROM Gelogiesystem")
    End Sub

    <Fact>
    Public Sub Oeffnen_zeigt_die_Zeilen_der_Datenbank()
        ' Column names containing a hyphen or a space need square brackets in SQLite.
        Abfrage("INSERT INTO Gelogiesystem (Erdalter, [Perioden-Beginn], [Bodenschätze Deutschland]) VALUES (@p0, @p1, @p2)", "Kambrium", "541", "Kupfer")
        Dim f = Geoeffnet()
        Assert.Equal({"Kambrium"}, Spalte(f, "DataGridViewTextBoxColumn2"))
        Assert.Equal({"541"}, Spalte(f, "DataGridViewTextBoxColumn5"))
        Assert.Equal({"Kupfer"}, Spalte(f, "DataGridViewTextBoxColumn14"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Daten_speichern_schreibt_neue_geaenderte_und_geloeschte_Zeilen()
        Abfrage("INSERT INTO Gelogiesystem (Erdalter) VALUES (@p0)", "Perm")
        Abfrage("INSERT INTO Gelogiesystem (Erdalter) VALUES (@p0)", "Trias")
        Dim f = Geoeffnet()
        ' The added row gets index 2, after Perm and Trias, and the save inserts it.
        f.BindingNavigatorAddNewItem.PerformClick()
        Tippen(f, 2, "Jura")
        f.GelogiesystemBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"Perm", "Trias", "Jura"}, Abfrage("SELECT Erdalter FROM Gelogiesystem ORDER BY ID"))

        Tippen(f, 2, "Kreide")
        f.GelogiesystemBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"Perm", "Trias", "Kreide"}, Abfrage("SELECT Erdalter FROM Gelogiesystem ORDER BY ID"))
        ' After the insert, the grid row holds the ID that SQLite assigned. The edit to Kreide
        ' therefore updated that same row instead of inserting another one.
        Assert.Equal(Abfrage("SELECT ID FROM Gelogiesystem WHERE Erdalter = @p0", "Kreide")(0), Spalte(f, "DataGridViewTextBoxColumn1")(2))

        ' One save now carries an update (row 0 becomes Karbon) and a delete (Trias, at position
        ' 1) together.
        Tippen(f, 0, "Karbon")
        f.GelogiesystemBindingSource.Position = 1
        f.BindingNavigatorDeleteItem.PerformClick()
        f.GelogiesystemBindingNavigatorSaveItem.PerformClick()
        f.Close()
        ' Checked after closing, which shows the save had already reached the database file.
        Assert.Equal({"Karbon", "Kreide"}, Abfrage("SELECT Erdalter FROM Gelogiesystem ORDER BY ID"))
        ' A fresh Dialog7 reloads from the database and shows the same two rows.
        Dim neu = Geoeffnet()
        Assert.Equal({"Karbon", "Kreide"}, Spalte(neu, "DataGridViewTextBoxColumn2"))
        neu.Close()
    End Sub

End Class
