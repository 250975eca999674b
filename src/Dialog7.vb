Public Class Dialog7

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each click opens a new start page instance rather than reusing one.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Dim neuesFormular As Form1 = New Form1
        neuesFormular.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validate commits the cell being edited and EndEdit commits the current row; skip either and
    ''' the last change stays out of the data set, so UpdateAll never writes it.
    ''' </summary>
    Private Sub GelogiesystemBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GelogiesystemBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.GelogiesystemBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MilchstrasseDBDataSet)

    End Sub

    Private Sub Dialog7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so each load replaces the table's rows instead of appending
        ' duplicates.
        Me.GelogiesystemTableAdapter.Fill(Me.MilchstrasseDBDataSet.Gelogiesystem)

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Dim neuesFormular As Form11 = New Form11
        neuesFormular.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
        Dim neuesFormular As Form16 = New Form16
        neuesFormular.Show()
    End Sub

End Class
