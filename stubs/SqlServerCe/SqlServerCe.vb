' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which runs on Windows only.
' The database is an SQLite file; the work is done through Mono's SQLite provider
' Mono.Data.Sqlite. Only the members that DAS5 calls are here.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Private _connectionString As String = ""
        Private _path As String = ""
        Private _inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
                _path = FilePath(_connectionString)
            End Set
        End Property

        ''' <summary>
        ''' The full path of the file named by Data Source: |DataDirectory| is the program's folder,
        ''' and backslashes stand for this system's separator.
        ''' </summary>
        Friend Shared Function FilePath(connectionString As String) As String
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim source As Object = Nothing
            If Not builder.TryGetValue("Data Source", source) OrElse CStr(source) = "" Then Return ""
            Dim folder As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)
            Dim name As String = CStr(source).Replace("|DataDirectory|", folder)
            Return Path.GetFullPath(name.Replace("\"c, Path.DirectorySeparatorChar))
        End Function

        ''' <summary>
        ''' A missing file is an error; no new database is made.
        ''' </summary>
        Public Sub Open()
            If Not File.Exists(_path) Then
                Throw New FileNotFoundException("The database file was not found: " & _path, _path)
            End If
            _inner = New SqliteConnection(New SqliteConnectionStringBuilder() With {.DataSource = _path}.ToString())
            _inner.Open()
        End Sub

        Public Sub Close()
            If _inner IsNot Nothing Then _inner.Dispose()
            _inner = Nothing
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If _inner Is Nothing Then Return ConnectionState.Closed
                Return _inner.State
            End Get
        End Property

        Public ReadOnly Property ServerVersion As String
            Get
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public ReadOnly Property Database As String
            Get
                Return _path
            End Get
        End Property

        Public ReadOnly Property DataSource As String
            Get
                Return _path
            End Get
        End Property

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                Return _inner
            End Get
        End Property
    End Class

    Public Class SqlCeCommand
        Private ReadOnly _commandText As String
        Private ReadOnly _connection As SqlCeConnection

        Public Sub New(commandText As String, connection As SqlCeConnection)
            _commandText = commandText
            _connection = connection
        End Sub

        Friend ReadOnly Property Connection As SqlCeConnection
            Get
                Return _connection
            End Get
        End Property

        ''' <summary>
        ''' The rows that an INSERT, UPDATE or DELETE touched; -1 for other statements (SQLite
        ''' would repeat the count of the last change there).
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = CreateCommand()
                Dim rows As Integer = command.ExecuteNonQuery()
                If Regex.IsMatch(_commandText, "^\s*(INSERT|UPDATE|DELETE)\b", RegexOptions.IgnoreCase) Then Return rows
                Return -1
            End Using
        End Function

        Friend Function CreateCommand() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command needs an open connection.")
            End If
            Return New SqliteCommand(_commandText, _connection.Inner)
        End Function
    End Class

    Public Class SqlCeDataAdapter
        Public Property SelectCommand As SqlCeCommand

        ''' <summary>
        ''' A closed connection is opened for the read and closed again.
        ''' </summary>
        Public Function Fill(dataTable As DataTable) As Integer
            Dim connection As SqlCeConnection = SelectCommand.Connection
            Dim wasClosed As Boolean = connection.State <> ConnectionState.Open
            If wasClosed Then connection.Open()
            Try
                Using command As SqliteCommand = SelectCommand.CreateCommand(), adapter As New SqliteDataAdapter(command)
                    Return adapter.Fill(dataTable)
                End Using
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function
    End Class

    Public Enum RepairOption
        RecoverCorruptedRows
    End Enum

    ''' <summary>
    ''' Maintenance of the database file with SQLite's own means: VACUUM, REINDEX and the
    ''' integrity check.
    ''' </summary>
    Public Class SqlCeEngine
        Private ReadOnly _connectionString As String

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Sub Shrink()
            Vacuum(Nothing)
        End Sub

        ''' <summary>
        ''' Rewrites the database in place, or into the new file that the given connection string names.
        ''' </summary>
        Public Sub Compact(destConnectionString As String)
            Vacuum(destConnectionString)
        End Sub

        ''' <summary>
        ''' True when SQLite's integrity check finds no fault.
        ''' </summary>
        Public Function Verify() As Boolean
            Try
                Return CStr(Execute("PRAGMA integrity_check")) = "ok"
            Catch ex As SqliteException
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Rebuilds the indexes, then rewrites the tables as Compact does.
        ''' </summary>
        Public Sub Repair(destConnectionString As String, options As RepairOption)
            Execute("REINDEX")
            Vacuum(destConnectionString)
        End Sub

        Private Sub Vacuum(destConnectionString As String)
            If String.IsNullOrEmpty(destConnectionString) Then
                Execute("VACUUM")
            Else
                Execute("VACUUM INTO @target", SqlCeConnection.FilePath(destConnectionString))
            End If
        End Sub

        Private Function Execute(sql As String, Optional target As String = Nothing) As Object
            Dim connection As New SqlCeConnection()
            connection.ConnectionString = _connectionString
            connection.Open()
            Try
                Using command As New SqliteCommand(sql, connection.Inner)
                    If target IsNot Nothing Then command.Parameters.AddWithValue("@target", target)
                    Return command.ExecuteScalar()
                End Using
            Finally
                connection.Close()
            End Try
        End Function
    End Class

End Namespace
