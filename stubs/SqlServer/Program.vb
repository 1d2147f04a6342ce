' Stand-in for Microsoft SQL Server: listens on a loopback TCP port and speaks the part of TDS 7.4
' that Mono's SqlClient uses for Project127's inserts (PRELOGIN without encryption, LOGIN7,
' sp_executesql RPCs and SQL batches). Each statement runs in SQLite; errors go back as TDS errors.
' Usage: SqlServerStandIn.exe PORT DATABASE-FILE SCHEMA-FILE
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Module Program

    Private database As SqliteConnection
    Private ReadOnly gate As New Object

    Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: SqlServerStandIn.exe PORT DATABASE-FILE SCHEMA-FILE")
            Return 2
        End If
        Dim isNew As Boolean = Not File.Exists(args(1))
        database = New SqliteConnection("Data Source=" & args(1))
        database.Open()
        If isNew Then Execute(File.ReadAllText(args(2)), New Dictionary(Of String, Object))

        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & args(0))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function

    Private Sub Serve(client As TcpClient)
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Do
                    Dim type As Byte
                    Dim message As Byte() = TdsPackets.Receive(stream, type)
                    If message Is Nothing Then Exit Do
                    Dim reply As New TdsWriter
                    Select Case type
                        Case &H12 : reply.PreLoginResponse()
                        Case &H10 : reply.LoginResponse()
                        Case &H1 : Run(TdsRequest.Batch(message), New Dictionary(Of String, Object), reply, False)
                        Case &H3
                            Dim parameters As New Dictionary(Of String, Object)
                            Run(TdsRequest.Rpc(message, parameters), parameters, reply, True)
                        Case &H6 : reply.Done(&HFD, &H20, 0)
                        Case Else : Exit Do
                    End Select
                    TdsPackets.Send(stream, reply.ToArray())
                Loop
            End Using
        Catch ex As IOException
        End Try
    End Sub

    Private Sub Run(sql As String, parameters As Dictionary(Of String, Object), reply As TdsWriter, isRpc As Boolean)
        Dim shown As New List(Of String)
        For Each pair In parameters
            shown.Add(pair.Key & "=" & If(pair.Value Is DBNull.Value, "NULL", pair.Value.ToString()))
        Next
        Console.WriteLine(sql & If(shown.Count > 0, "  [" & String.Join(", ", shown) & "]", ""))
        Try
            Dim count As Integer = Execute(sql, parameters)
            If isRpc Then
                reply.Done(&HFF, &H10, count)
                reply.ReturnStatus(0)
                reply.Done(&HFE, 0, 0)
            Else
                reply.Done(&HFD, &H10, count)
            End If
        Catch ex As SqliteException
            Console.WriteLine("error: " & ex.Message)
            reply.ErrorToken(ex.Message)
            ' Whatever the SQLite error, only the message is kept; ErrorToken gives every failure
            ' the same number, class and line.
            reply.Done(If(isRpc, &HFE, &HFD), &H2, 0)
        End Try
    End Sub

    ''' <summary>Runs the statement in SQLite with those parameters that its text names.</summary>
    Private Function Execute(sql As String, parameters As Dictionary(Of String, Object)) As Integer
        SyncLock gate
            Using command As New SqliteCommand(sql, database)
                For Each pair In parameters
                    ' Values are bound only when their name, followed by a word boundary, occurs
                    ' in the text, so @a is not bound for a statement that names only @ab; SQL
                    ' Server's sp_executesql takes every declared parameter.
                    If Regex.IsMatch(sql, Regex.Escape(pair.Key) & "\b") Then command.Parameters.AddWithValue(pair.Key, pair.Value)
                Next
                Return command.ExecuteNonQuery()
            End Using
        End SyncLock
    End Function

End Module
