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
    ''' Validate and the grid's EndEdit commit the cell being edited (under Mono only the grid's
    ''' EndEdit does) and the binding source's EndEdit commits the current row; skip them and the
    ''' last change stays out of the data set, so UpdateAll never writes it.
    ''' </summary>
    Private Sub GelogiesystemBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GelogiesystemBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.GelogiesystemDataGridView.EndEdit()
        Me.GelogiesystemBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MilchstrasseDBDataSet)

    End Sub

    Private Sub Dialog7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so each load replaces the table's rows instead of appending
        ' duplicates. The grid is bound after the rows are in: under Mono a grid bound to the
        ' empty table moves to its new row as the rows arrive, adds a blank row and shows none.
        Me.GelogiesystemDataGridView.DataSource = Nothing
        Me.GelogiesystemTableAdapter.Fill(Me.MilchstrasseDBDataSet.Gelogiesystem)
        Me.GelogiesystemDataGridView.DataSource = Me.GelogiesystemBindingSource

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
