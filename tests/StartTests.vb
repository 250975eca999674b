''' <summary>
''' Checks that the program starts on its start page and that each form's navigation buttons open or
''' close the expected forms. Offen filters Application.OpenForms down to this program's assembly.
''' The constructor closes those forms so that each test starts with none open. After each click,
''' the assertions compare the form type names and titles that Offen returns.
''' </summary>
Public Class StartTests

    ''' <summary>The program's open forms; Mono's printing status dialogs are left out.</summary>
    Private Shared Function Offen() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Assembly Is GetType(Form1).Assembly).ToList()
    End Function

    Private Shared Sub AlleSchliessen()
        ' Offen returns a new list, so closing forms inside the loop does not change the sequence
        ' being looped over.
        For Each f In Offen()
            f.Close()
        Next
    End Sub

    ''' <summary>Each test starts with none of the program's forms open.</summary>
    Public Sub New()
        AlleSchliessen()
    End Sub

    <Fact>
    Public Sub Programm_startet_mit_der_Startseite_und_ihre_Knoepfe_oeffnen_die_Formulare()
        Dim titel As New List(Of String)
        Dim timer As New Timer With {.Interval = 200}
        ' Application.Run blocks until the forms close, so the checks run from a timer tick inside
        ' its message loop.
        AddHandler timer.Tick,
            Sub()
                ' Stopping the timer first keeps the checks from running on a second tick.
                timer.Stop()
                ' Single also asserts that the start page is the only form open at that moment.
                Dim start = CType(Offen().Single(), Form1)
                titel.Add(start.Text)
                start.Button1.PerformClick()
                start.Button2.PerformClick()
                start.Button3.PerformClick()
                ' Skip(1) drops the start page, leaving the three forms in the order their buttons
                ' opened them.
                titel.AddRange(Offen().Skip(1).Select(Function(f) f.GetType().Name & ":" & f.Text))
                AlleSchliessen()
            End Sub
        timer.Start()
        Musikwav.My.Application.Run({})
        Assert.Equal({"Startseite", "Dialog7:Dialog7", "Textkorr:Textanzeige", "Drucken:Drucken"}, titel)
    End Sub

    <Fact>
    Public Sub Knoepfe_der_Zeitskala()
        ' Each entry reads button=expected open forms after the click; Button3 expects none.
        For Each knopf In {"Button1=Form1:Startseite", "Button2=Form11:Zeitachse", "Button4=Form16:genaue Darstellung", "Button3="}
            Dim f As New Dialog7
            f.Show()
            Element(Of Button)(f, knopf.Split("="c)(0)).PerformClick()
            ' Every one of these buttons closes and disposes the dialog.
            Assert.True(f.IsDisposed)
            Assert.Equal(knopf.Split("="c)(1), String.Join(",", Offen().Select(Function(o) o.GetType().Name & ":" & o.Text)))
            AlleSchliessen()
        Next

        Dim dialog As New Dialog7
        ' ShowDialog blocks, so Bedienen's timer clicks OK or Cancel inside the modal dialog, and
        ' the returned result is checked afterwards.
        Bedienen(Sub() Assert.Equal(DialogResult.OK, dialog.ShowDialog()), Sub(d) dialog.OK_Button.PerformClick())
        dialog = New Dialog7
        Bedienen(Sub() Assert.Equal(DialogResult.Cancel, dialog.ShowDialog()), Sub(d) dialog.Cancel_Button.PerformClick())
    End Sub

    <Fact>
    Public Sub Knoepfe_von_Textanzeige_und_Drucken()
        Dim textanzeige As New Textkorr
        textanzeige.Show()
        textanzeige.Button1.PerformClick()
        ' Textkorr's Button1 opens the start page and keeps Textkorr open, whereas Drucken's
        ' Button1 below also closes Drucken.
        Assert.Equal({"Textkorr", "Form1"}, Offen().Select(Function(o) o.GetType().Name))
        AlleSchliessen()

        Dim drucken As New Drucken
        drucken.Show()
        drucken.Button1.PerformClick()
        Assert.Equal({"Form1"}, Offen().Select(Function(o) o.GetType().Name))
        AlleSchliessen()

        For Each f As Form In {New Textkorr(), New Drucken()}
            f.Show()
            Element(Of Button)(f, "Button2").PerformClick()
            ' Button2 closes either form, leaving none of the program's forms open.
            Assert.Empty(Offen())
        Next

        textanzeige = New Textkorr
        textanzeige.Show()
        textanzeige.Button8.PerformClick()
        drucken = New Drucken
        drucken.Show()
        drucken.Button9.PerformClick()
        ' Textkorr's Button8 and Drucken's Button9 each open a new Textanzeige, and Drucken closes
        ' itself.
        Assert.Equal({"Textkorr:Textanzeige", "Textkorr:Textanzeige"}, Offen().Select(Function(o) o.GetType().Name & ":" & o.Text))
        AlleSchliessen()
    End Sub

End Class
