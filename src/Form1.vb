''' <summary>
''' Start page whose three buttons each open a new, non-modal Dialog7, Textkorr or Drucken. Every
''' click opens another window, and the start page stays open beside it.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim neuesFormular As Dialog7 = New Dialog7
        neuesFormular.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim neuesFormular As Textkorr = New Textkorr
        neuesFormular.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim neuesFormular As Drucken = New Drucken
        neuesFormular.Show()
    End Sub

End Class
