' Manages a list of seven-column records and a plain-text printout on one form. Rows reach the
' ListView from text boxes or from a .dat file in which each line holds seven fields separated by
' "\". Saving writes the same format back, and the Delete key removes selected rows. Text for
' printing comes from a file loaded into RichTextBox1, and DruckZeichenfolge carries the unprinted
' rest from one PrintPage call to the next, while EinstellungDruckseite is shared with the page
' setup dialog. Other buttons close this form and open another, or fill a list box with fixed file
' names.
Imports System.IO

Public Class Drucken
    ''' <summary>
    ''' Page settings kept for the life of the form; btnSetup hands this object to the setup dialog
    ''' and btnDrucken to the document, so choices made in setup apply to the next print.
    ''' </summary>
    Dim EinstellungDruckseite As New System.Drawing.Printing.PageSettings
    ''' <summary>
    ''' Text still waiting to be printed: set from RichTextBox1 before printing, shortened by each
    ''' PrintPage call, and restored to the full text after the last page.
    ''' </summary>
    Dim DruckZeichenfolge As String
    ''' <summary>
    ''' Used both to measure how much text fits on a page and to draw it, so both steps agree on
    ''' where lines break.
    ''' </summary>
    Dim DruckFont As Font = New Font("Arial", 12)

    Private Sub Drucken_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.initUI()

    End Sub

    Public Sub initUI()

        ' Column widths scale with the list's font size; at 8.25 points the value rounds to 8,
        ' giving 40, 120 and 280 pixels for the narrow, normal and Leistungen columns. Each call
        ' appends seven more columns, and Load calls it once.
        Dim sizeInPoints As Integer = Convert.ToInt32(ListView1.Font.SizeInPoints)


        ListView1.Columns.Add("Datei", 5 * sizeInPoints, HorizontalAlignment.Left)
        ListView1.Columns.Add("Spalte 2", 15 * sizeInPoints, HorizontalAlignment.Left)
        ListView1.Columns.Add("Spalte 3", 15 * sizeInPoints, HorizontalAlignment.Left)
        ListView1.Columns.Add("Spalte 4", 15 * sizeInPoints, HorizontalAlignment.Left)
        ListView1.Columns.Add("Spalte 5", 15 * sizeInPoints, HorizontalAlignment.Left)
        ListView1.Columns.Add("Besonderes", 15 * sizeInPoints, HorizontalAlignment.Left)
        ListView1.Columns.Add("Leistungen", 35 * sizeInPoints, HorizontalAlignment.Left)
        ' The six entry boxes start empty; TextBox7 is not cleared here because it mirrors
        ' TextBox1.
        TextBox29.Clear()
        TextBox30.Clear()
        TextBox31.Clear()
        TextBox32.Clear()
        TextBox33.Clear()
        TextBox34.Clear()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Dim neuesFormular As New Form1
        neuesFormular.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Bounds 0 to 6 give seven strings, one per column; the first is the file name shown in
        ' TextBox7, the rest come from the six entry boxes in column order.
        Dim elements(6) As String
        elements(0) = TextBox7.Text
        elements(1) = TextBox29.Text
        elements(2) = TextBox30.Text
        elements(3) = TextBox31.Text
        elements(4) = TextBox32.Text
        elements(5) = TextBox33.Text
        elements(6) = TextBox34.Text
        Dim item As New ListViewItem(elements)
        ListView1.Items.Add(item)
        ' Only the six detail boxes are cleared, so the file name in TextBox7 stays for the next
        ' row.
        TextBox29.Clear()
        TextBox30.Clear()
        TextBox31.Clear()
        TextBox32.Clear()
        TextBox33.Clear()
        TextBox34.Clear()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            With SaveFileDialog1
                .Title = "DateInterval speichern"
                .InitialDirectory = Application.StartupPath
                .FileName = "Milchstrasse.dat"
                .Filter = "Dateien (*.dat)|*.dat|Alle Dateien (*.*)|*.*"
                If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                    ' FileMode.Create replaces an existing file, so the saved file holds exactly
                    ' the rows now in the list, one line per row.
                    Dim fs As New FileStream(.FileName, FileMode.Create, FileAccess.Write)
                    Dim sw As New StreamWriter(fs)
                    For ind As Integer = 0 To ListView1.Items.Count - 1
                        For sub_ind As Integer = 0 To ListView1.Items(ind).SubItems.Count - 1
                            Dim trenner As String = String.Empty
                            If (sub_ind > 0) Then
                                trenner = "\"
                            End If
                            ' Fields are joined with "\" and nothing comes before the first one;
                            ' Maskieren keeps a "\" or a line break inside a field from splitting it.
                            sw.Write(trenner + Maskieren(ListView1.Items(ind).SubItems(sub_ind).Text))
                        Next
                        ' A row with seven subitems yields six separators per line, which is what
                        ' Button5 expects when reading the file back.
                        sw.WriteLine()
                    Next
                    sw.Flush()
                    sw.Close()
                End If
            End With
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            With OpenFileDialog1
                .Title = "Datei öffnen"
                .InitialDirectory = Application.StartupPath
                .FileName = "Milchstrasse.dat"
                .Filter = "Dateien (*.dat)|*.dat|Alle Dateien (*.*)|*.*"
                .RestoreDirectory = True
                If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                    Dim fs As New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read)
                    Using sr As New StreamReader(fs)
                        Dim line As String = sr.ReadLine()
                        Dim pos As Integer = 0
                        ' In Visual Basic a string equals Nothing when it is empty as well as when
                        ' it is Nothing, so an empty line stops reading just as the end of the
                        ' file does.
                        Do Until line = Nothing
                            ' Each line is cut at its first six "\" characters into seven fields,
                            ' and the seventh takes the rest of the line. With fewer than six,
                            ' IndexOf returns -1, Substring throws, the catch shows the message,
                            ' and rows added from earlier lines stay in the list.
                            Dim nextpos As Integer = line.IndexOf("\", pos)
                            ' pos is 0 here, so nextpos is also the length of the first field.
                            Dim Spalte1 As String = Entmaskieren(line.Substring(pos, nextpos))
                            pos = nextpos + 1
                            nextpos = line.IndexOf("\", pos)
                            Dim Spalte2 As String = Entmaskieren(line.Substring(pos, nextpos - pos))
                            pos = nextpos + 1
                            nextpos = line.IndexOf("\", pos)
                            Dim Spalte3 As String = Entmaskieren(line.Substring(pos, nextpos - pos))
                            pos = nextpos + 1
                            nextpos = line.IndexOf("\", pos)
                            Dim Spalte4 As String = Entmaskieren(line.Substring(pos, nextpos - pos))
                            pos = nextpos + 1
                            nextpos = line.IndexOf("\", pos)
                            Dim Spalte5 As String = Entmaskieren(line.Substring(pos, nextpos - pos))
                            pos = nextpos + 1
                            nextpos = line.IndexOf("\", pos)
                            Dim Spalte6 As String = Entmaskieren(line.Substring(pos, nextpos - pos))
                            pos = nextpos + 1
                            Dim Spalte7 As String = Entmaskieren(line.Substring(pos))
                            Dim item As New ListViewItem(New String() {Spalte1, Spalte2, Spalte3, Spalte4, Spalte5, Spalte6, Spalte7})
                            ' After the loop, Label24 shows the last row read.
                            Label24.Text = Spalte1 + " - " + Spalte2 + " - " + Spalte3 + " - " + Spalte4 + " - " + Spalte5 + " - " + Spalte6 + " _ " + Spalte7
                            ' Through TextBox1_TextChanged this also fills TextBox7, so rows added
                            ' by hand afterwards carry the file column of the last loaded row.
                            TextBox1.Text = Spalte1
                            ListView1.Items.Add(item)
                            ' Reset for the next line, since every line is scanned from its start.
                            pos = 0
                            line = sr.ReadLine()
                        Loop
                    End Using
                End If
            End With
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Drucken_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Walking backwards keeps the remaining indices valid, because removing an item also
            ' drops it from SelectedItems and shifts later entries down.
            For ind As Integer = ListView1.SelectedItems.Count - 1 To 0 Step -1
                Dim ItemToRemove As ListViewItem = ListView1.SelectedItems(ind)
                ListView1.Items.Remove(ItemToRemove)
            Next
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' BeginUpdate and EndUpdate hold off redrawing while the 23 names are added. Each click
        ' appends the whole list again, so repeated clicks produce duplicates.
        ListBox1.BeginUpdate()
        ListBox1.Items.Add("Milchstrasse.dat")
        ListBox1.Items.Add("Sonne.dat")
        ListBox1.Items.Add("Merkur.dat")
        ListBox1.Items.Add("Venus.dat")
        ListBox1.Items.Add("Erde.dat")
        ListBox1.Items.Add("Mond.dat")
        ListBox1.Items.Add("Mars.dat")
        ListBox1.Items.Add("Jupiter.dat")
        ListBox1.Items.Add("Saturn.dat")
        ListBox1.Items.Add("Uranus.dat")
        ListBox1.Items.Add("Neptun.dat")
        ListBox1.Items.Add("Pluto.dat")
        ListBox1.Items.Add("Asteroidengürtel.dat")
        ListBox1.Items.Add("Astronomen.dat")
        ListBox1.Items.Add("Gürtel.dat")
        ListBox1.Items.Add("Neues.dat")
        ListBox1.Items.Add("Maßstab14.dat")
        ListBox1.Items.Add("Maßstabx.dat")
        ListBox1.Items.Add("Zahlenwerte.dat")
        ListBox1.Items.Add("ISS.dat")
        ListBox1.Items.Add("USA.dat")
        ListBox1.Items.Add("Russland.dat")
        ListBox1.Items.Add("Sputnik.dat")
        ListBox1.EndUpdate()
        ' Selects index 0, the first name added by the first click.
        ListBox1.SetSelected(0, True)
    End Sub

    Private Sub btnDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrucken.Click
        ' DruckZeichenfolge is reloaded below, so a printout always starts from the full text even
        ' if an earlier one stopped after some pages.
        Try
            ' Verwendet temporaere Einstelllungen
            PrintDocument1.DefaultPageSettings = EinstellungDruckseite

            ' Übernimmt den Inhalt des TextFelds als Druckzeichenfolge
            DruckZeichenfolge = RichTextBox1.Text

            ' Dem Druckdialogfeld wird der Name des zu verwendenden
            ' PrintDocument-Objekts zugewiesen
            PrintDialog1.Document = PrintDocument1

            ' Druck-Dialogfeld zum Auswaehlen des Druckers anzeigen
            Dim druckErgebnis As DialogResult = PrintDialog1.ShowDialog()


            ' Wenn OK angeklickt wurde, Dokument ausdrucken,
            ' dabei wird jede Seite in PrintPage gezeichnet
            If (druckErgebnis = DialogResult.OK) Then
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetup.Click
        ' The setup dialog edits the same EinstellungDruckseite object that btnDrucken gives to
        ' the document, so nothing has to be copied back after it closes.
        Try
            ' Verwendet temporaere Einstelllungen
            PageSetupDialog1.PageSettings = EinstellungDruckseite

            ' Druckseite Dialogfeld anzeigen
            PageSetupDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Format verwenden, um den abzudruckenden Text anzupassen
        Dim einstellung As New StringFormat()

        ' Druckfläche innerhalb der Seitenränder festlegen, in Punkten (MarginBounds is in
        ' hundredths of an inch): Mono measures text in the printer's points whatever the page
        ' unit, so in any other unit text was lost between pages.
        e.Graphics.PageUnit = GraphicsUnit.Point
        ' Example: a MarginBounds.Left of 100 (one inch) becomes 72 points, and a width of 650
        ' becomes 468 points; the factor is 72 points per inch divided by 100.
        Dim Druckfläche As RectangleF = New RectangleF(e.MarginBounds.Left * 0.72F, _
        e.MarginBounds.Top * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)

        ' Verfügbare Fläche abzüglich einer Zeilenhöhe der Schrift berechnen
        Dim AusschnittDruckFlaeche As SizeF = New SizeF( _
        Druckfläche.Width, Druckfläche.Height - DruckFont.GetHeight(e.Graphics))

        ' Wort um Wort umbrechen
        einstellung.Trimming = StringTrimming.Word

        ' Bestimmen, wie viele Zeichen und Zeilen auf die Seite passen
        Dim eingepasst, Zeilen As Integer
        ' The height is reduced by one font line so that a partly visible last line is not
        ' counted. eingepasst receives the number of characters that fit. Example: with 1000
        ' characters and 700 fitting, the next page gets the remaining 300.
        e.Graphics.MeasureString(DruckZeichenfolge, DruckFont, _
            AusschnittDruckFlaeche, einstellung, eingepasst, Zeilen)

        ' Seitentext entnehmen
        Dim Seitentext As String = DruckZeichenfolge.Substring(0, eingepasst)

        ' Text zeichnen
        e.Graphics.DrawString(Seitentext, DruckFont, _
            System.Drawing.Brushes.Black, Druckfläche, einstellung)

        ' An empty text fits entirely with eingepasst at 0, so it prints one blank page and stops.
        If (eingepasst < DruckZeichenfolge.Length) Then
            DruckZeichenfolge = DruckZeichenfolge.Substring(eingepasst)
            ' Weitere Seite drucken
            e.HasMorePages = True
        Else
            ' Kein Text mehr übrig, also keine weitere Seite
            e.HasMorePages = False
            ' Restoring the full text lets a later print of the same document start again from the
            ' beginning.
            DruckZeichenfolge = RichTextBox1.Text
        End If
    End Sub

    Private Sub btnÖffnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnÖffnen.Click
        ' OpenFileDialog1 is shared with Button5, so the Title, InitialDirectory, FileName and
        ' RestoreDirectory set there stay in effect here, and Button5 sets its own filter back
        ' when it runs.
        OpenFileDialog1.Filter = "Datendateien (*.dat)|*.dat|Alle Dateien (*.*)|*.*"
        If (OpenFileDialog1.ShowDialog() = DialogResult.OK AndAlso OpenFileDialog1.FileName <> "") Then
            Dim datName As String = OpenFileDialog1.FileName
            Try
                'Schluckt reinen Text, ansonsten Vorsicht!
                Dim aktuelleDatei As New System.IO.FileStream(datName, _
                    FileMode.Open, FileAccess.Read)
                ' PlainText takes the stream's characters as they are, without reading RTF
                ' formatting.
                RichTextBox1.LoadFile(aktuelleDatei, _
                    RichTextBoxStreamType.PlainText)
                aktuelleDatei.Close()

                ' Füllt Zeichenfolge für Drucken
                DruckZeichenfolge = RichTextBox1.Text

                ' The print buttons are turned on only after a file has loaded without an
                ' exception.
                btnDrucken.Enabled = True
                btnSetup.Enabled = True
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Explains the row deletion handled in Drucken_KeyDown: select a row, then press Delete.
        MsgBox("Textzeile mit Maus auswählen: farblich hervorgehoben; dann Taste: Entf")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' This is the handler that makes the file load button, Button5, usable.
        Button5.Enabled = True
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' TextBox7 mirrors TextBox1, which Button5 fills with the first field of each row it
        ' loads.
        TextBox7.Text = TextBox1.Text
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        ' Any edit made directly in TextBox7 is replaced by TextBox1's text, so TextBox7 can only
        ' change through TextBox1.
        TextBox7.Text = TextBox1.Text
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Same pattern as Button1, but it opens Textkorr instead of Form1.
        Me.Close()
        Dim neuesFormular As New Textkorr
        neuesFormular.Show()
    End Sub
End Class
