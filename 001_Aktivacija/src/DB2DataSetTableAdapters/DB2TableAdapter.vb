Imports System.Data.OleDb

Namespace DB2DataSetTableAdapters

    ' What the table adapters of both programs share: the DB2 connection, the filling of a table, the
    ' saving of its changed rows by ID, and the running of an adapter's own queries.
    Public MustInherit Class DB2TableAdapter
        Inherits System.ComponentModel.Component

        Private ReadOnly tableName As String
        Private _connection As OleDbConnection

        Protected Sub New(ByVal tableName As String)
            Me.tableName = tableName
        End Sub

        Public Property ClearBeforeFill As Boolean = True

        Private ReadOnly Property Connection As OleDbConnection
            Get
                If _connection Is Nothing Then
                    _connection = New OleDbConnection()
                    _connection.ConnectionString = My.MySettings.Default.DB2ConnectionString
                End If
                Return _connection
            End Get
        End Property

        ' Reads the table's rows, the columns that the data table has.
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Dim columns As IEnumerable(Of String) = dataTable.Columns.Cast(Of DataColumn)().Select(Function(column) column.ColumnName)
            Dim adapter As New OleDbDataAdapter() With {.SelectCommand = NewCommand("SELECT " & String.Join(", ", columns) & " FROM " & tableName)}
            Return adapter.Fill(dataTable)
        End Function

        ' Saves the table's added, changed and deleted rows, each found by its ID.
        Public Function Update(ByVal dataSet As DataSet) As Integer
            Dim table As DataTable = dataSet.Tables(tableName)
            Dim columns() As String = table.Columns.Cast(Of DataColumn)().Select(Function(column) column.ColumnName).Where(Function(name) name <> "ID").ToArray()
            Dim adapter As New OleDbDataAdapter() With {
                .InsertCommand = NewCommand("INSERT INTO " & tableName & " (" & String.Join(", ", columns) & ") VALUES (" & String.Join(", ", columns.Select(Function(name) "?")) & ")", columns),
                .UpdateCommand = NewCommand("UPDATE " & tableName & " SET " & String.Join(" = ?, ", columns) & " = ? WHERE ID = ?", columns),
                .DeleteCommand = NewCommand("DELETE FROM " & tableName & " WHERE ID = ?")}
            adapter.UpdateCommand.Parameters.Add(New OleDbParameter() With {.SourceColumn = "ID", .SourceVersion = DataRowVersion.Original})
            adapter.DeleteCommand.Parameters.Add(New OleDbParameter() With {.SourceColumn = "ID", .SourceVersion = DataRowVersion.Original})
            Return adapter.Update(table)
        End Function

        ' The query's single value; Nothing where there is none.
        Protected Function Scalar(ByVal commandText As String, ByVal ParamArray values() As Object) As Object
            Dim value As Object = Run(commandText, values, Function(command) command.ExecuteScalar())
            Return If(TypeOf value Is DBNull, Nothing, value)
        End Function

        Protected Function NonQuery(ByVal commandText As String, ByVal ParamArray values() As Object) As Integer
            Return CInt(Run(commandText, values, Function(command) command.ExecuteNonQuery()))
        End Function

        ' Runs the command, its ? parameters taking the values in order, on the connection opened for the while.
        Private Function Run(ByVal commandText As String, ByVal values() As Object, ByVal execute As Func(Of OleDbCommand, Object)) As Object
            Dim command As OleDbCommand = NewCommand(commandText)
            For Each value As Object In values
                command.Parameters.Add(New OleDbParameter() With {.Value = If(value, DBNull.Value)})
            Next
            Connection.Open()
            Try
                Return execute(command)
            Finally
                Connection.Close()
            End Try
        End Function

        ' A command on the connection whose parameters take the row's values of the source columns.
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray sourceColumns() As String) As OleDbCommand
            Dim command As New OleDbCommand() With {.Connection = Connection, .CommandText = commandText}
            For Each column As String In sourceColumns
                command.Parameters.Add(New OleDbParameter() With {.SourceColumn = column})
            Next
            Return command
        End Function
    End Class

End Namespace
