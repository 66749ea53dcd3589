' Stand-in for System.Data.OleDb and the Jet engine behind it, neither of which exists off Windows.
' It holds only what the table adapters call and hands their SQL on to SQLite (Mono.Data.Sqlite):
' the connection string's Data Source names the database file, |DataDirectory| is the AppDomain's
' DataDirectory (else the program's folder), ? parameters bind in order, and the password is ignored.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer]
        Currency
    End Enum

    Public Class OleDbConnection
        Private _sqlite As SqliteConnection

        Public Property ConnectionString As String

        Public ReadOnly Property State As ConnectionState
            Get
                If _sqlite Is Nothing Then Return ConnectionState.Closed
                Return _sqlite.State
            End Get
        End Property

        Public Sub Open()
            Dim settings As New Common.DbConnectionStringBuilder()
            settings.ConnectionString = ConnectionString
            Dim folder As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
            If folder Is Nothing Then folder = AppDomain.CurrentDomain.BaseDirectory
            Dim file As String = CStr(settings("Data Source")).Replace("|DataDirectory|", folder).Replace("\"c, IO.Path.DirectorySeparatorChar)
            _sqlite = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
            _sqlite.Open()
        End Sub

        Public Sub Close()
            _sqlite.Close()
        End Sub

        ' The command's SQL on the open SQLite connection, its values bound to the ?s in order.
        Friend Function Prepare(ByVal command As OleDbCommand) As SqliteCommand
            Dim sqlite As SqliteCommand = _sqlite.CreateCommand()
            sqlite.CommandText = command.CommandText
            For Each parameter As OleDbParameter In command.Parameters
                sqlite.Parameters.Add(New SqliteParameter() With {.Value = parameter.Value})
            Next
            Return sqlite
        End Function
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType
        Public ReadOnly Property Parameters As New Generic.List(Of OleDbParameter)

        Public Function ExecuteNonQuery() As Integer
            Using sqlite As SqliteCommand = Connection.Prepare(Me)
                Return sqlite.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using sqlite As SqliteCommand = Connection.Prepare(Me)
                Return sqlite.ExecuteScalar()
            End Using
        End Function
    End Class

    Public Class OleDbParameter
        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Property Value As Object
        Public Property SourceColumn As String
        Public Property SourceVersion As DataRowVersion = DataRowVersion.Current
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        ' Loads what SelectCommand reads into the table as unchanged rows.
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Run(SelectCommand, Function()
                                          Dim before As Integer = dataTable.Rows.Count
                                          Using sqlite As SqliteCommand = SelectCommand.Connection.Prepare(SelectCommand), reader As IDataReader = sqlite.ExecuteReader()
                                              dataTable.Load(reader)
                                          End Using
                                          Return dataTable.Rows.Count - before
                                      End Function)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Update(dataTable.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Update(dataSet.Tables(srcTable))
        End Function

        ' Saves each added, changed or deleted row through its command, whose parameters take the
        ' row's values from their source columns, then marks the row as saved.
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            Dim saved As Integer = 0
            For Each row As DataRow In dataRows
                Dim command As OleDbCommand
                Select Case row.RowState
                    Case DataRowState.Added
                        command = InsertCommand
                    Case DataRowState.Modified
                        command = UpdateCommand
                    Case DataRowState.Deleted
                        command = DeleteCommand
                    Case Else
                        Continue For
                End Select
                For Each parameter As OleDbParameter In command.Parameters
                    parameter.Value = row(parameter.SourceColumn, parameter.SourceVersion)
                Next
                saved += Run(command, AddressOf command.ExecuteNonQuery)
                row.AcceptChanges()
            Next
            Return saved
        End Function

        ' Runs the work on the command's connection, opening it for the while if it was closed.
        Private Shared Function Run(ByVal command As OleDbCommand, ByVal work As Func(Of Integer)) As Integer
            Dim wasClosed As Boolean = command.Connection.State = ConnectionState.Closed
            If wasClosed Then command.Connection.Open()
            Try
                Return work()
            Finally
                If wasClosed Then command.Connection.Close()
            End Try
        End Function
    End Class

End Namespace
