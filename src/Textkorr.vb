Imports System
Imports System.IO                          ' Datei-Zugriff
Imports System.Drawing.Printing

Public Class Textkorr

#Region "Globale Variablen"
    Dim EinstellungDruckseite As New Printing.PageSettings
    Dim DruckZeichenfolge As String
    Dim DruckFont As New Font("Arial", 12)

#End Region

#Region "Laden des gesamten Formulars"
    Private Sub Textkorr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initUI()

    End Sub
#End Region

#Region "Button Startseite (1) aus dieser Form (3) aufrufen"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1: Startseite (Form1) aufrufen

        Dim frm As New Form1
        frm.Show()

    End Sub
#End Region

#Region "Formular Textkorrekur schliessen (3): Endedefinition"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Button2: schliessen

        Me.Close()

    End Sub
#End Region

#Region "Grundbefehle  "

    Public Sub initUI()
        '  Listview:Definition der Kopfzeilen:hier wird noch keine Zeile erzeugt sondern dient lediglich der Kante

        Dim Schriftgroesse As Integer = ListView1.Font.SizeInPoints	'Schriftgroesse des Listview


        ' The first header takes the TextBox7 text present at load time and does not follow later
        ' changes.
        ListView1.Columns.Add(TextBox7.Text, 10 * Schriftgroesse, HorizontalAlignment.Center)

        ListView1.Columns.Add("Spalte 2", 15 * Schriftgroesse, HorizontalAlignment.Center)
        ListView1.Columns.Add("Spalte 3", 10 * Schriftgroesse, HorizontalAlignment.Center)
        ListView1.Columns.Add("Spalte 4", 10 * Schriftgroesse, HorizontalAlignment.Center)
        ListView1.Columns.Add("Spalte 5", 10 * Schriftgroesse, HorizontalAlignment.Center)
        ListView1.Columns.Add("Spalte 6", 15 * Schriftgroesse, HorizontalAlignment.Left)
        ListView1.Columns.Add("Spalte 7", 35 * Schriftgroesse, HorizontalAlignment.Center)

        ' TextBox36 keeps a copy of the file name shown next to the print area.
        TextBox36.Text = TextBox7.Text	'Verdoppelung wegen Druck

    End Sub

#End Region

#Region "Befehlsteile in MusikWAV-Programm - Eintragen von Textzeilen in ListView-Datei/Bearbeitung"
    '  Listviewbefehle

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Einfügen der Textzeile in ListView1 
        ' Button6: Daten noch hinzufügen
        ' Listview mit zusätzlichen Daten füllen

        'Neue Eintrage nach dem letzte einfügen
        ' neue_Zeile erzeugen und füllen:
        'Die Eintraege testanzeigen oder von Formblatt uebernehmen

        Dim was(6) As String    'Maximal soviel Spaltenelemente ( Textzeilen_Felder sind möglich

        was(0) = TextBox7.Text
        was(1) = TextBox29.Text
        was(2) = TextBox30.Text
        was(3) = TextBox31.Text
        was(4) = TextBox32.Text
        was(5) = TextBox33.Text
        was(6) = TextBox34.Text

        Dim lvwSummary As New ListViewItem(was)
        ListView1.Items.Add(lvwSummary)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Button4: haben wir uns nach dem Laden der Textdaten entschlossen, eine neue Datei "Readme.txt" erzeugen:
        Try
            With SaveFileDialog1
                .Title = "Textdaten speichern"
                .InitialDirectory = Application.StartupPath
                .FileName = "Readme.txt"
                .Filter = "Dateien (*.txt)|*.txt|Alle Dateien (*.*)|*.*"

                If .ShowDialog() = DialogResult.OK Then

                    ' FileMode.Create overwrites an existing file of the same name.
                    Dim fs As New FileStream(.FileName, FileMode.Create, FileAccess.Write)
                    Dim sw As New StreamWriter(fs)
                    Dim Cnt_Row As Integer
                    Dim Cnt_Col As Integer
                    Dim sText As String        'lesefeld

                    For Cnt_Row = 0 To ListView1.Items.Count - 1
                        ' Writes column 1 plain and each further column with a leading "\", the
                        ' format Button5 reads back; seven subitems give six separators.
                        For Cnt_Col = 0 To ListView1.Items(Cnt_Row).SubItems.Count - 1
                            sText = String.Empty

                            If Cnt_Col > 0 Then
                                sText = "\"

                            End If
                            sw.Write(sText & Maskieren(ListView1.Items(Cnt_Row).SubItems(Cnt_Col).Text))
                        Next Cnt_Col
                        ' One row per line; Maskieren writes line breaks inside the multiline
                        ' fields as %0D%0A, so they don't split the row.
                        sw.WriteLine()

                    Next Cnt_Row
                    ' Dateipuffer leeren
                    sw.Flush()
                    ' Dateipuffer schliessen
                    sw.Close()

                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Ablauf: Laden Textdaten in Listview1: Datei lesen
        Try
            With OpenFileDialog1
                .Title = "Datei öffnen"
                .InitialDirectory = Application.StartupPath

                .FileName = "Readme.txt"
                .Filter = "Dateien (*.txt)|*.txt|Alle Dateien (*.*)|*.*"

                .RestoreDirectory = True

                If .ShowDialog() = DialogResult.OK Then

                    Dim fs As New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read)
                    Using sr As New StreamReader(fs)
                        Dim sText As String ' Textzeile aus Datei	

                        Dim Startzeiger As Integer      ' Sprungmarke 1. Zeichen von rechts nach links
                        Dim Pruefadresse As Integer     ' merken der 1.Adresse
                        Dim ende As Integer             ' .IndexOf (Zeichenkette, [Startzeiger])

                        Dim Text_Spalte1 As String      ' Text1 Datensatz„Item“	  
                        Dim Text_Spalte2 As String      ' Text2 Datensatz„Item“	  
                        Dim Text_Spalte3 As String      ' Text3 Datensatz„Item“	  
                        Dim Text_Spalte4 As String      ' Text4 Datensatz„Item“	  
                        Dim Text_Spalte5 As String      ' Text5 Datensatz„Item“	  
                        Dim Text_Spalte6 As String      ' Text6 Datensatz„Item“	  
                        Dim Text_Spalte7 As String      ' Text7 Datensatz„Item“	  

                        sText = sr.ReadLine()   ' erste Textzeile lesen
                        Startzeiger = 0         ' Sprungmarke Anfangssetzen
                        Pruefadresse = 0
                        ende = 0                'Sprungmarke Anfang setzen


                        ' VB compares Nothing like an empty string, so an empty line also ends the
                        ' load, not only the end of the file.
                        While sText <> Nothing  ' Ablauf wird fortgesetzt solange Zeilen in der Datei vorhanden sind
                            Startzeiger = 0         ' Sprungmarke: Anfangssetzung des 1 Zeichens

                            ' Each line must hold at least six backslashes; with fewer, IndexOf
                            ' returns -1, Substring throws, and the Catch shows the message while rows
                            ' added before stay in the list.
                            ende = sText.IndexOf("\", Startzeiger)        'sucht in der Zeile das erste "\"
                            ' Passing ende as the length only works because Startzeiger is 0 here,
                            ' e.g. "Liesmich\..." gives ende 8 and the field "Liesmich".
                            Text_Spalte1 = Entmaskieren(sText.Substring(Startzeiger, ende))    ' 1 Spaltenfeld z.B. von 0 bis 5
                            Startzeiger = ende + 1          'auf das nächste Zeichen schieben ,also das erste "\" überspringen; es steht links .

                            ende = sText.IndexOf("\", Startzeiger)        'sucht in der Zeile das nächste "\"
                            Text_Spalte2 = Entmaskieren(sText.Substring(Startzeiger, ende - Startzeiger))    ' 2. Spaltenfeld
                            Startzeiger = ende + 1          'auf das nächste Zeichen schieben ,also das "\" überspringen; es steht links .

                            ende = sText.IndexOf("\", Startzeiger)        'sucht in der Zeile das nächste "\"
                            Text_Spalte3 = Entmaskieren(sText.Substring(Startzeiger, ende - Startzeiger))    ' 3. Spaltenfeld
                            Startzeiger = ende + 1          'auf das nächste Zeichen schieben ,also das "\" überspringen; es steht links .

                            ende = sText.IndexOf("\", Startzeiger)        'sucht in der Zeile das nächste "\"
                            Text_Spalte4 = Entmaskieren(sText.Substring(Startzeiger, ende - Startzeiger))    ' 4. Spaltenfeld
                            Startzeiger = ende + 1          'auf das nächste Zeichen schieben ,also das "\" überspringen; es steht links .

                            ende = sText.IndexOf("\", Startzeiger)        'sucht in der Zeile das nächste "\"
                            Text_Spalte5 = Entmaskieren(sText.Substring(Startzeiger, ende - Startzeiger))    ' 5. Spaltenfeld
                            Startzeiger = ende + 1          'auf das nächste Zeichen schieben ,also das "\" überspringen; es steht links .

                            ende = sText.IndexOf("\", Startzeiger)        'sucht in der Zeile das nächste "\"
                            Text_Spalte6 = Entmaskieren(sText.Substring(Startzeiger, ende - Startzeiger))    ' 6. Spaltenfeld
                            Startzeiger = ende + 1          'auf das nächste Zeichen schieben ,also das "\" überspringen; es steht links .

                            ' The seventh field takes the rest of the line.
                            Text_Spalte7 = Entmaskieren(sText.Substring(Startzeiger))    'Rest von der bisherigen Sprungadresse

                            Dim was(6) As String    'Maximal soviel Spaltenelemente ( Textzeilen_Felder) sind möglich

                            ' Datei "Readme.txt" mit Spaltenelementen zurückladen

                            was(0) = Text_Spalte1
                            was(1) = Text_Spalte2
                            was(2) = Text_Spalte3
                            was(3) = Text_Spalte4
                            was(4) = Text_Spalte5
                            was(5) = Text_Spalte6
                            was(6) = Text_Spalte7

                            Dim lvwSummary As New ListViewItem(was)   ' ListViewzeile bilden aus einem temporären Array

                            ' After loading, TextBox1 holds column 1 of the last row; through the
                            ' TextChanged handlers this also becomes the column 1 value for rows added
                            ' with Button6.
                            TextBox1.Text = Text_Spalte1    'Anzeige des Textdateiname

                            ListView1.Items.Add(lvwSummary) 'Eintragung in die Zeile, die aus Datei geladen wurde
                            Startzeiger = 0
                            sText = sr.ReadLine()   'zeilenweise aus Datei lesen
                        End While
                    End Using

                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Textkorr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Entf - Taste KeyCode 46
            For icx As Integer = ListView1.SelectedItems.Count - 1 To 0 Step -1
                Dim lvi As ListViewItem = ListView1.SelectedItems(icx)
                ListView1.Items.Remove(lvi)
            Next
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Hinweis bei Label3 

        MsgBox("Textzeile mit Maus auswählen: farblich hervorgehoben; dann Taste: Entf")

    End Sub

#End Region

#Region "Textanzeige als RichBox: Öffnen und Drucken"

    Private Sub btnÖffnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnÖffnen.Click

        OpenFileDialog1.Filter = "Textdateien (*.txt)|*.txt|Alle Dateien (*.*)|*.*"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK AndAlso OpenFileDialog1.FileName <> "" Then
            Dim datName As String = OpenFileDialog1.FileName
            Try
                Dim aktuelleDatei As New System.IO.FileStream(datName, IO.FileMode.Open, IO.FileAccess.Read)
                RichTextBox1.LoadFile(aktuelleDatei, RichTextBoxStreamType.PlainText)
                aktuelleDatei.Close()
                ' Print text and the print and page setup buttons are only set once a file has
                ' loaded without an exception.
                DruckZeichenfolge = RichTextBox1.Text
                btnDrucken.Enabled = True
                btnSetup.Enabled = True

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub

    'Drucken mit RichBox_Text
    Private Sub btnDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrucken.Click
        Try
            ' Uses the same PageSettings object that btnSetup hands to the page setup dialog, so
            ' those settings apply here.
            PrintDocument1.DefaultPageSettings = EinstellungDruckseite
            ' Reloads the full text in case an earlier print run ended before its last page.
            DruckZeichenfolge = RichTextBox1.Text
            PrintDialog1.Document = PrintDocument1

            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    'Drucken mit RichBox_Text
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim einstellung As New StringFormat
        ' Drawn in points (MarginBounds is in hundredths of an inch): Mono measures text in the
        ' printer's points whatever the page unit, so in any other unit text was lost between pages.
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim Druckflaeche As New RectangleF(e.MarginBounds.Left * 0.72F, e.MarginBounds.Top * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
        Dim AusschnittDruckFlaeche As New SizeF(Druckflaeche.Width, Druckflaeche.Height - DruckFont.GetHeight(e.Graphics))
        Dim eingepasst, Zeilen As Integer

        einstellung.Trimming = StringTrimming.Word        ' Smartdruck

        ' The drawable area is cut by one line height of DruckFont so a partly fitting last line
        ' is not measured as fitting; eingepasst returns how many characters fit on this page.
        e.Graphics.MeasureString(DruckZeichenfolge, DruckFont, AusschnittDruckFlaeche, einstellung, eingepasst, Zeilen)
        ' Example: with 5000 characters and 1800 fitting, this page prints 1800 and the next
        ' PrintPage call gets the remaining 3200.
        Dim BenötigterText As String = DruckZeichenfolge.Substring(0, eingepasst)
        e.Graphics.DrawString(BenötigterText, DruckFont, Brushes.Black, Druckflaeche, einstellung)
        If eingepasst < DruckZeichenfolge.Length Then
            DruckZeichenfolge = DruckZeichenfolge.Substring(eingepasst)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' After the last page the full text is restored, so a later print run starts again
            ' from the top.
            DruckZeichenfolge = RichTextBox1.Text
        End If

    End Sub

    Private Sub btnSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetup.Click
        ' 2 Seite einrichten
        ' zusaetzliche Button um Druckseite einzurichten
        ' die Einstellungen werden beim Drucken in PrintDocument1.DefaultPageSettings übernommen
        '
        'Dies wird nur bei Printdocument-Befehlen benötigt

        Try
            ' The dialog edits EinstellungDruckseite directly; the changes take effect on the next
            ' print.
            PageSetupDialog1.PageSettings = EinstellungDruckseite
            PageSetupDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Loading stays disabled until the user clicks the warning button about multiline text.
        Button5.Enabled = True          ' Textladen von Datei freigeben

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

        ' Setting TextBox7 from TextBox1 raises this handler again; TextBox36 always ends up with
        ' the text of TextBox1.
        TextBox7.Text = TextBox1.Text
        TextBox36.Text = TextBox7.Text
        TextBox36.Text = TextBox1.Text

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        TextBox7.Text = TextBox1.Text
    End Sub
#End Region

#Region "Neu kompliziert gebaut"

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        '   vom Textkorr nach Textanzeige: Button8 

        Me.Close()

        ' Me.Close() does not leave this method, so the new form is still created and shown.
        Dim frm As New Textkorr
        frm.Show()

    End Sub
#End Region

End Class
