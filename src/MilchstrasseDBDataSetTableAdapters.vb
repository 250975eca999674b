'Table adapters of MilchstrasseDBDataSet. The database engine the data set was made against
'can't be had here: MilchstrasseDB.db, an SQLite file beside the exe read through
'Mono.Data.Sqlite, stands in for it.
Namespace MilchstrasseDBDataSetTableAdapters

    '''<summary>
    '''Reads and writes table Gelogiesystem of MilchstrasseDB.
    '''</summary>
    Public Class GelogiesystemTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private Const ConnectionString As String = "Data Source=|DataDirectory|MilchstrasseDB.db"

        Private _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter

        Public Property ClearBeforeFill As Boolean

        'The command builder makes the INSERT, UPDATE and DELETE, with parameters, from the SELECT.
        Private ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM Gelogiesystem", ConnectionString)
                    Dim builder As New Global.Mono.Data.Sqlite.SqliteCommandBuilder(Me._adapter)
                    AddHandler Me._adapter.RowUpdated, AddressOf Me.Adapter_RowUpdated
                End If
                Return Me._adapter
            End Get
        End Property

        'After each INSERT the row takes the ID that SQLite gave it in place of its temporary negative one.
        Private Sub Adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.System.Data.Common.RowUpdatedEventArgs)
            If (e.StatementType = Global.System.Data.StatementType.Insert AndAlso e.Errors Is Nothing) Then
                Using command As New Global.Mono.Data.Sqlite.SqliteCommand("SELECT last_insert_rowid()", e.Command.Connection)
                    e.Row("ID") = command.ExecuteScalar()
                End Using
            End If
        End Sub

        Public Overridable Function Fill(ByVal dataTable As MilchstrasseDBDataSet.GelogiesystemDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

    '''<summary>
    '''Table Sternbilder; nothing reads or writes it yet.
    '''</summary>
    Public Class SternbilderTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    '''<summary>
    '''Writes the changes of MilchstrasseDBDataSet through the table adapters that are set.
    '''</summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property BackupDataSetBeforeUpdate As Boolean

        Public Property GelogiesystemTableAdapter As GelogiesystemTableAdapter

        Public Property SternbilderTableAdapter As SternbilderTableAdapter

        Public Property UpdateOrder As UpdateOrderOption

        '''<summary>
        '''Writes the added, changed and deleted rows in the order that UpdateOrder names and
        '''returns how many rows were written.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As MilchstrasseDBDataSet) As Integer
            Dim result As Integer = 0
            If (Me.GelogiesystemTableAdapter Is Nothing) Then
                Return result
            End If
            Dim order() As Global.System.Data.DataViewRowState = {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                order = {Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.Deleted}
            End If
            For Each state As Global.System.Data.DataViewRowState In order
                Dim rows() As Global.System.Data.DataRow = dataSet.Gelogiesystem.Select(Nothing, Nothing, state)
                If (rows.Length > 0) Then
                    result = (result + Me.GelogiesystemTableAdapter.Update(rows))
                End If
            Next
            Return result
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
