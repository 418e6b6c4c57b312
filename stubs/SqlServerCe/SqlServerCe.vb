' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which runs only on Windows: the
' connection, command, parameter, transaction and data adapter that this program calls, handing
' the real work on to SQLite through Mono.Data.Sqlite. The database file is an SQLite file.

Public Class SqlCeConnection
    Friend ReadOnly Inner As New SqliteConnection()

    Public Property ConnectionString As String

    Public ReadOnly Property State As ConnectionState
        Get
            Return Inner.State
        End Get
    End Property

    ''' <summary>
    ''' Opens the file named by Data Source, with |DataDirectory| resolved as .NET Framework does
    ''' and Windows path separators accepted. A missing file is an error, and foreign keys are
    ''' enforced.
    ''' </summary>
    Public Sub Open()
        Dim given As New DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}
        Dim file As String = CStr(given("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
        If file.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
            Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
            file = IO.Path.Combine(folder, file.Substring("|DataDirectory|".Length).TrimStart(IO.Path.DirectorySeparatorChar))
        End If
        Inner.ConnectionString = New SqliteConnectionStringBuilder() With {.DataSource = file, .FailIfMissing = True}.ConnectionString
        Inner.Open()
        Using pragma As New SqliteCommand("PRAGMA foreign_keys = ON", Inner)
            pragma.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Close()
        Inner.Close()
    End Sub

    Public Function BeginTransaction() As SqlCeTransaction
        Return New SqlCeTransaction(Inner.BeginTransaction())
    End Function
End Class

Public Class SqlCeTransaction
    Friend ReadOnly Inner As SqliteTransaction

    Friend Sub New(inner As SqliteTransaction)
        Me.Inner = inner
    End Sub

    Public Sub Commit()
        Inner.Commit()
    End Sub

    Public Sub Rollback()
        Inner.Rollback()
    End Sub
End Class

Public Class SqlCeParameter
    Public Property ParameterName As String
    Public Property SourceColumn As String
    Public Property SourceVersion As DataRowVersion
    Public Property Value As Object

    ''' <summary>
    ''' The type, size, direction, nullability, precision and scale are left to SQLite, which
    ''' stores each value by its own type.
    ''' </summary>
    Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
        Me.ParameterName = parameterName
        Me.SourceColumn = sourceColumn
        Me.SourceVersion = sourceVersion
        Me.Value = value
    End Sub
End Class

Public Class SqlCeCommand
    Public Property Connection As SqlCeConnection
    Public Property Transaction As SqlCeTransaction
    Public Property CommandText As String
    Public Property CommandType As CommandType
    Public ReadOnly Property Parameters As New List(Of SqlCeParameter)

    Public Function ExecuteNonQuery() As Integer
        Using command As SqliteCommand = ToSqlite()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>This command in SQLite's terms, on the same connection and transaction.</summary>
    Friend Function ToSqlite() As SqliteCommand
        Dim command As New SqliteCommand(CommandText, Connection.Inner)
        If Transaction IsNot Nothing Then command.Transaction = Transaction.Inner
        command.CommandType = CommandType
        For Each parameter As SqlCeParameter In Parameters
            command.Parameters.Add(New SqliteParameter(parameter.ParameterName, If(parameter.Value, DBNull.Value)) With {
                .SourceColumn = parameter.SourceColumn, .SourceVersion = parameter.SourceVersion})
        Next
        Return command
    End Function
End Class

Public Class SqlCeDataAdapter
    Public Property SelectCommand As SqlCeCommand
    Public Property InsertCommand As SqlCeCommand
    Public Property UpdateCommand As SqlCeCommand
    Public Property DeleteCommand As SqlCeCommand
    Public ReadOnly Property TableMappings As New DataTableMappingCollection()

    Public Function Fill(dataTable As DataTable) As Integer
        Return Run(Function(adapter) adapter.Fill(dataTable))
    End Function

    Public Function Update(dataTable As DataTable) As Integer
        Return Run(Function(adapter) adapter.Update(dataTable))
    End Function

    Public Function Update(dataSet As DataSet, srcTable As String) As Integer
        Return Run(Function(adapter) adapter.Update(dataSet, srcTable))
    End Function

    Public Function Update(dataRows As DataRow()) As Integer
        Return Run(Function(adapter) adapter.Update(dataRows))
    End Function

    ''' <summary>
    ''' Runs the work on an SQLite data adapter that carries these commands and table mappings,
    ''' opening the connections that are closed and closing them again afterwards.
    ''' </summary>
    Private Function Run(work As Func(Of SqliteDataAdapter, Integer)) As Integer
        Dim given As SqlCeCommand() = {SelectCommand, InsertCommand, UpdateCommand, DeleteCommand}
        Dim opened As List(Of SqlCeConnection) = given.Where(Function(c) c IsNot Nothing).Select(Function(c) c.Connection).Distinct().Where(Function(c) c.State = ConnectionState.Closed).ToList()
        opened.ForEach(Sub(c) c.Open())
        Dim commands As SqliteCommand() = given.Select(Function(c) c?.ToSqlite()).ToArray()
        Try
            Using adapter As New SqliteDataAdapter() With {.SelectCommand = commands(0), .InsertCommand = commands(1), .UpdateCommand = commands(2), .DeleteCommand = commands(3)}
                For Each mapping As ICloneable In TableMappings
                    adapter.TableMappings.Add(mapping.Clone())
                Next
                Return work(adapter)
            End Using
        Finally
            For Each command As SqliteCommand In commands
                command?.Dispose()
            Next
            opened.ForEach(Sub(c) c.Close())
        End Try
    End Function
End Class
