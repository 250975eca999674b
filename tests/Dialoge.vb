''' <summary>
''' Answers the modal dialogs that a click opens, as a person would: a timer waits for each
''' dialog in turn and hands it to the next answer.
''' </summary>
Friend Module Dialoge

    ''' <summary>
    ''' Runs klick and answers the dialogs it opens with antworten, in order. Returns the texts of
    ''' the message boxes answered; fails when a dialog comes that no answer is left for, or an
    ''' answer is left over.
    ''' </summary>
    Function Bedienen(ByVal klick As Action, ByVal ParamArray antworten() As Action(Of Form)) As List(Of String)
        Dim offen As New Queue(Of Action(Of Form))(antworten)
        Dim gesehen As New HashSet(Of Form)
        Dim meldungen As New List(Of String)
        Dim unerwartet As Integer = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso Not gesehen.Contains(f))
                If dialog Is Nothing Then Return
                gesehen.Add(dialog)
                Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If text IsNot Nothing Then meldungen.Add(CStr(text.GetValue(dialog)))
                If offen.Count = 0 Then
                    unerwartet += 1
                    dialog.Close()
                Else
                    offen.Dequeue()(dialog)
                End If
            End Sub
        timer.Start()
        Try
            klick()
        Finally
            timer.Dispose()
        End Try
        Assert.Equal(0, unerwartet)
        Assert.Empty(offen)
        Return meldungen
    End Function

    ''' <summary>Confirms the dialog with its OK button.</summary>
    Function Ok() As Action(Of Form)
        Return Sub(dialog) CType(dialog.AcceptButton, Button).PerformClick()
    End Function

    ''' <summary>Closes a file dialog with its Cancel button.</summary>
    Function Abbrechen() As Action(Of Form)
        Return Sub(dialog) Alles(dialog).OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick()
    End Function

    ''' <summary>Types pfad as the file name of a file dialog and confirms it.</summary>
    Function Datei(ByVal pfad As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim alle = Alles(dialog)
                   alle.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = pfad
                   alle.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>The control of form f with that name, private ones too.</summary>
    Function Element(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Fills the seven fields of Textanzeige or Drucken and adds them as a row.</summary>
    Sub Eingeben(ByVal f As Form, ByVal ParamArray felder() As String)
        Dim namen = {"TextBox1", "TextBox29", "TextBox30", "TextBox31", "TextBox32", "TextBox33", "TextBox34"}
        For i = 0 To 6
            Element(Of TextBox)(f, namen(i)).Text = felder(i)
        Next
        Element(Of Button)(f, "Button6").PerformClick()
    End Sub

    ''' <summary>
    ''' Writes zeilen to a file, shows f, clicks its warning button warnknopf and loads the file
    ''' with "Von Datei laden" (Button5), answering the further dialogs with weitere. Returns the
    ''' texts of the message boxes answered.
    ''' </summary>
    Function DateiLaden(ByVal f As Form, ByVal warnknopf As String, ByVal zeilen() As String, ByVal ParamArray weitere() As Action(Of Form)) As List(Of String)
        Dim pfad = IO.Path.Combine(NeuerOrdner(), "Daten.txt")
        IO.File.WriteAllLines(pfad, zeilen)
        f.Show()
        Element(Of Button)(f, warnknopf).PerformClick()
        Return Bedienen(Sub() Element(Of Button)(f, "Button5").PerformClick(), weitere.Prepend(Datei(pfad)).ToArray())
    End Function

    ''' <summary>The rows of a list, fields joined by "|".</summary>
    Function Zeilen(ByVal liste As ListView) As List(Of String)
        Return liste.Items.Cast(Of ListViewItem)().Select(Function(z) String.Join("|", z.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToList()
    End Function

    ''' <summary>The control and all controls inside it.</summary>
    Function Alles(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(k) Alles(k)).Prepend(c)
    End Function

    ''' <summary>A click with the mouse on a control that has no PerformClick, such as a label.</summary>
    Sub Klicken(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Presses a key on a form, which sees it first (KeyPreview).</summary>
    Sub Taste(ByVal f As Form, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>A new empty folder for a test's files.</summary>
    Function NeuerOrdner() As String
        Dim pfad = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(pfad)
        Return pfad
    End Function

End Module
