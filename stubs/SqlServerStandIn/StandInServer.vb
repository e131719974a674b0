' Stand-in for SQL Server, for tests: a TDS listener on 127.0.0.1 that runs each statement in an in-memory SQLite database.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Microsoft.Data.Sqlite

''' <summary>
''' Listens on 127.0.0.1 and speaks as much TDS as SqlClient needs (pre-login without encryption, login,
''' SQL batches, sp_executesql calls). Each statement goes as it is to one in-memory SQLite database,
''' made at start from a schema file; result sets and row counts go back to the client.
''' </summary>
Public Class StandInServer
    Implements IDisposable

    Private ReadOnly _database As SqliteConnection
    Private ReadOnly _databaseLock As New Object()
    Private ReadOnly _listener As TcpListener
    Private ReadOnly _clients As New List(Of TcpClient)
    Private _running As Boolean

    ''' <param name="schemaFile">T-SQL file of CREATE TABLE statements, run at start.</param>
    ''' <param name="port">Port on 127.0.0.1; 0 takes a free one (see <see cref="Port"/>).</param>
    Public Sub New(schemaFile As String, Optional port As Integer = 0)
        _database = New SqliteConnection("Data Source=:memory:")
        _database.Open()
        ' T-SQL names tables under the schema dbo ([dbo].[Table], dbo.Table); a database attached as dbo holds them,
        ' and SQLite finds unqualified names there too.
        RunStatement("ATTACH DATABASE ':memory:' AS dbo")
        ' SQLite reads a type's size only as a number: varbinary(max) and nvarchar(max) are declared without it.
        Dim schema = Regex.Replace(File.ReadAllText(schemaFile), "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
        For Each statement In SplitStatements(schema)
            RunStatement(statement)
        Next
        _listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(_listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        _listener.Start()
        _running = True
        Dim acceptThread As New Thread(AddressOf AcceptClients) With {.IsBackground = True}
        acceptThread.Start()
    End Sub

    Public Sub [Stop]()
        _running = False
        _listener.Stop()
        SyncLock _clients
            For Each client In _clients
                client.Close()
            Next
            _clients.Clear()
        End SyncLock
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
        SyncLock _databaseLock
            _database.Dispose()
        End SyncLock
    End Sub

    Private Sub AcceptClients()
        Do While _running
            Dim client As TcpClient
            Try
                client = _listener.AcceptTcpClient()
            Catch ex As SocketException
                Return
            Catch ex As ObjectDisposedException
                Return
            End Try
            SyncLock _clients
                _clients.Add(client)
            End SyncLock
            Dim sessionThread As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            sessionThread.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Try
            client.NoDelay = True
            Call New TdsSession(client.GetStream(), Me).Run()
        Catch ex As IOException
            ' the client went away
        Catch ex As ObjectDisposedException
            ' the server stopped
        Catch ex As Exception
            Console.Error.WriteLine($"SQL Server stand-in: closed a connection after {ex}")
        Finally
            client.Close()
            SyncLock _clients
                _clients.Remove(client)
            End SyncLock
        End Try
    End Sub

    Private Sub RunStatement(statement As String)
        Using command = _database.CreateCommand()
            command.CommandText = statement
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Runs the statements of one batch in turn, with the given parameters; stops at the first that fails.</summary>
    Friend Function Execute(sqlText As String, parameters As IList(Of KeyValuePair(Of String, Object))) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        SyncLock _databaseLock
            For Each statement In SplitStatements(sqlText)
                Dim result As New StatementResult With {.Command = CommandOf(statement)}
                results.Add(result)
                Try
                    Using command = _database.CreateCommand()
                        command.CommandText = statement
                        For Each parameter In parameters
                            command.Parameters.AddWithValue(parameter.Key, If(parameter.Value, DBNull.Value))
                        Next
                        Using reader = command.ExecuteReader()
                            If reader.FieldCount > 0 Then
                                result.Columns = New List(Of ResultColumn)
                                For i = 0 To reader.FieldCount - 1
                                    result.Columns.Add(ResultColumn.Declared(reader.GetName(i), reader.GetDataTypeName(i)))
                                Next
                                Do While reader.Read()
                                    Dim values(reader.FieldCount - 1) As Object
                                    For i = 0 To reader.FieldCount - 1
                                        values(i) = result.Columns(i).ValueOf(reader, i)
                                    Next
                                    result.Rows.Add(values)
                                Loop
                                result.Count = result.Rows.Count
                            Else
                                result.Count = Math.Max(reader.RecordsAffected, 0)
                            End If
                        End Using
                    End Using
                Catch ex As SqliteException
                    result.ErrorMessage = ex.Message
                    Exit For
                End Try
            Next
        End SyncLock
        Return results
    End Function

    ''' <summary>The DONE token's command code of a statement (SELECT, INSERT, DELETE, UPDATE; 0 for others).</summary>
    Private Shared Function CommandOf(statement As String) As UShort
        Select Case Regex.Match(statement, "^\s*(?:--[^\n]*\n\s*)*(\w+)").Groups(1).Value.ToUpperInvariant()
            Case "SELECT" : Return &HC1US
            Case "INSERT" : Return &HC3US
            Case "DELETE" : Return &HC4US
            Case "UPDATE" : Return &HC5US
            Case Else : Return 0US
        End Select
    End Function

    ''' <summary>Splits a batch at the semicolons that stand outside strings, [names], "names" and -- comments.</summary>
    Friend Shared Function SplitStatements(sqlText As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim start = 0
        Dim closing As Char = ChrW(0)
        Dim hasCode = False
        For i = 0 To sqlText.Length - 1
            Dim c = sqlText(i)
            If closing <> ChrW(0) Then
                If c = closing Then closing = ChrW(0)
                Continue For
            End If
            Select Case c
                Case "'"c, """"c
                    closing = c
                    hasCode = True
                Case "["c
                    closing = "]"c
                    hasCode = True
                Case "-"c
                    If i + 1 < sqlText.Length AndAlso sqlText(i + 1) = "-"c Then
                        closing = ChrW(10)
                    Else
                        hasCode = True
                    End If
                Case ";"c
                    If hasCode Then statements.Add(sqlText.Substring(start, i - start).Trim())
                    start = i + 1
                    hasCode = False
                Case Else
                    If Not Char.IsWhiteSpace(c) Then hasCode = True
            End Select
        Next
        If hasCode Then statements.Add(sqlText.Substring(start).Trim())
        Return statements
    End Function
End Class

''' <summary>What one statement gave: a result set (Columns and Rows) or a row count, or an error.</summary>
Friend Class StatementResult
    Public Command As UShort
    Public Columns As List(Of ResultColumn)
    Public ReadOnly Rows As New List(Of Object())
    Public Count As Long
    Public ErrorMessage As String
End Class

Friend Enum ColumnKind
    Int
    DateTime
    Binary
    Text
End Enum

''' <summary>A result column, with the TDS type chosen from the type its table declares.</summary>
Friend Class ResultColumn
    Public Name As String
    Public Kind As ColumnKind
    ''' <summary>Largest value in bytes; 0 for (max) types, which go as PLP values.</summary>
    Public MaxBytes As Integer

    Public Shared Function Declared(name As String, declaredType As String) As ResultColumn
        Dim typeName = If(declaredType, "").ToLowerInvariant()
        Dim column As New ResultColumn With {.Name = name, .Kind = ColumnKind.Text}
        If typeName.Contains("datetime") Then
            column.Kind = ColumnKind.DateTime
        ElseIf typeName.Contains("binary") OrElse typeName.Contains("image") OrElse typeName = "blob" Then
            column.Kind = ColumnKind.Binary
        ElseIf typeName.Contains("int") Then
            column.Kind = ColumnKind.Int
        Else
            Dim size = Regex.Match(typeName, "\((\d+)\)")
            If size.Success AndAlso Integer.Parse(size.Groups(1).Value) <= 4000 Then
                column.MaxBytes = Integer.Parse(size.Groups(1).Value) * 2
            End If
        End If
        Return column
    End Function

    Public Function ValueOf(reader As SqliteDataReader, ordinal As Integer) As Object
        If reader.IsDBNull(ordinal) Then Return Nothing
        Select Case Kind
            Case ColumnKind.Int : Return reader.GetInt32(ordinal)
            Case ColumnKind.DateTime : Return reader.GetDateTime(ordinal)
            Case ColumnKind.Binary : Return CType(reader.GetValue(ordinal), Byte())
            Case Else : Return Convert.ToString(reader.GetValue(ordinal), CultureInfo.InvariantCulture)
        End Select
    End Function
End Class
