' Part of the stand-in for SQL Server (see Program.vb): the TDS listener. Each database is the
' SQLite file NAME.db in the data folder; each statement runs on it as SQLite.

Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text.RegularExpressions
Imports System.Threading

''' <summary>
''' Speaks as much of TDS 7.4 as the managed SqlClient uses: PRELOGIN (no encryption), LOGIN7,
''' SQL batches and RPC calls of sp_executesql.
''' </summary>
Public Class TdsServer
    Private ReadOnly Port As Integer
    Private ReadOnly DataFolder As String
    Private ReadOnly User As String
    Private ReadOnly Password As String

    Public Sub New(ByVal Port As Integer, ByVal DataFolder As String, ByVal User As String, ByVal Password As String)
        Me.Port = Port
        Me.DataFolder = DataFolder
        Me.User = User
        Me.Password = Password
    End Sub

    Public Sub Run()
        Dim listener As New TcpListener(IPAddress.Loopback, Port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & Port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal Client As TcpClient)
        Dim database As SqliteConnection = Nothing
        Try
            Dim stream As NetworkStream = Client.GetStream()
            Do
                Dim type As Integer
                Dim message As Byte() = ReadMessage(stream, type)
                If message Is Nothing Then Exit Do
                Dim reply As New TdsWriter
                Select Case type
                    Case &H12
                        PreLoginReply(reply)
                    Case &H10
                        database = Login(message, reply)
                    Case &H1
                        Dim start As Integer = BitConverter.ToInt32(message, 0)
                        Execute(database, Encoding.Unicode.GetString(message, start, message.Length - start), Nothing, reply, False)
                    Case &H3
                        Rpc(database, message, reply)
                    Case &H6
                        reply.Done(&HFD, &H20, 0, 0)
                    ' SqlClient sends its transaction requests as a message type of their own, so
                    ' BeginTransaction gets this error here, where SQL Server would start a
                    ' transaction.
                    Case Else
                        reply.ErrorToken(50000, 1, 16, "The stand-in does not take TDS messages of type " & type & ".")
                        reply.Done(&HFD, 2, 0, 0)
                End Select
                SendMessage(stream, reply.ToArray())
                If type = &H10 AndAlso database Is Nothing Then Exit Do
            Loop
        Catch ex As IOException
        Finally
            If database IsNot Nothing Then database.Dispose()
            Client.Close()
        End Try
    End Sub

    ''' <summary>Reads packets up to the one marked end of message; Nothing when the peer closed.</summary>
    Private Shared Function ReadMessage(ByVal Stream As Stream, ByRef Type As Integer) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadFully(Stream, header, 8) Then Return Nothing
            Type = header(0)
            Dim body((header(2) * 256 + header(3)) - 8 - 1) As Byte
            If Not ReadFully(Stream, body, body.Length) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Shared Function ReadFully(ByVal Stream As Stream, ByVal Buffer As Byte(), ByVal Count As Integer) As Boolean
        Dim done As Integer = 0
        Do While done < Count
            Dim n As Integer = Stream.Read(Buffer, done, Count - done)
            If n <= 0 Then Return False
            done += n
        Loop
        Return True
    End Function

    ''' <summary>Sends a reply as tabular-result packets of at most 4096 bytes.</summary>
    Private Shared Sub SendMessage(ByVal Stream As Stream, ByVal Data As Byte())
        Dim offset As Integer = 0
        Dim packet As Integer = 1
        Do
            Dim size As Integer = Math.Min(4088, Data.Length - offset)
            Dim last As Boolean = offset + size >= Data.Length
            Dim header As Byte() = {4, If(last, 1, 0), CByte((size + 8) \ 256), CByte((size + 8) Mod 256), 0, 0, CByte(packet Mod 256), 0}
            Stream.Write(header, 0, 8)
            Stream.Write(Data, offset, size)
            offset += size
            packet += 1
            If last Then Exit Do
        Loop
    End Sub

    ''' <summary>Version 15.0, encryption not supported, no instance check, no MARS.</summary>
    Private Shared Sub PreLoginReply(ByVal Reply As TdsWriter)
        Dim options As Byte()() = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim tokens As Byte() = {0, 1, 2, 4}
        Dim offset As Integer = 5 * options.Length + 1
        For i As Integer = 0 To options.Length - 1
            Reply.Bytes({tokens(i), CByte(offset \ 256), CByte(offset Mod 256), 0, CByte(options(i).Length)})
            offset += options(i).Length
        Next
        Reply.U8(&HFF)
        For Each data As Byte() In options
            Reply.Bytes(data)
        Next
    End Sub

    ''' <summary>
    ''' Checks the login's user and password and opens its database; on failure the reply carries
    ''' SQL Server's error and Nothing is returned.
    ''' </summary>
    Private Function Login(ByVal Message As Byte(), ByVal Reply As TdsWriter) As SqliteConnection
        Dim loginUser As String = LoginField(Message, 40)
        ' The protocol sends each password byte with its halves swapped and XORed with &HA5.
        Dim secret As Byte() = Encoding.Unicode.GetBytes(LoginField(Message, 44))
        For i As Integer = 0 To secret.Length - 1
            Dim b As Integer = secret(i) Xor &HA5
            secret(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Dim databaseName As String = LoginField(Message, 68)
        Dim file As String = Path.Combine(DataFolder, databaseName & ".db")
        If loginUser <> User OrElse Encoding.Unicode.GetString(secret) <> Password Then
            Reply.ErrorToken(18456, 1, 14, "Login failed for user '" & loginUser & "'.")
        ElseIf databaseName = "" OrElse Not IO.File.Exists(file) Then
            Reply.ErrorToken(4060, 1, 11, "Cannot open database """ & databaseName & """ requested by the login. The login failed.")
        Else
            Dim database As New SqliteConnection("Data Source=" & file & ";Mode=ReadWrite")
            database.Open()
            Reply.EnvChange(1, databaseName, "master")
            Reply.CollationChange()
            Reply.LoginAck("Microsoft SQL Server")
            ' The packet size is always reported as 4096, whatever size the login asked for; SQL
            ' Server answers with the size it agreed to.
            Reply.EnvChange(4, "4096", "4096")
            Reply.Done(&HFD, 0, 0, 0)
            Return database
        End If
        Reply.Done(&HFD, 2, 0, 0)
        Return Nothing
    End Function

    Private Shared Function LoginField(ByVal Message As Byte(), ByVal Position As Integer) As String
        Return Encoding.Unicode.GetString(Message, BitConverter.ToUInt16(Message, Position), 2 * BitConverter.ToUInt16(Message, Position + 2))
    End Function

    ''' <summary>
    ''' Runs an RPC call of sp_executesql: its statement, then its parameters by name. Other
    ''' procedures get SQL Server's error 2812.
    ''' </summary>
    Private Shared Sub Rpc(ByVal Database As SqliteConnection, ByVal Message As Byte(), ByVal Reply As TdsWriter)
        Dim position As Integer = BitConverter.ToInt32(Message, 0)
        Dim nameLength As Integer = BitConverter.ToUInt16(Message, position)
        Dim procedure As String
        position += 2
        If nameLength = &HFFFF Then
            procedure = If(BitConverter.ToUInt16(Message, position) = 10, "sp_executesql", "#" & BitConverter.ToUInt16(Message, position))
            position += 2
        Else
            procedure = Encoding.Unicode.GetString(Message, position, 2 * nameLength)
            position += 2 * nameLength
        End If
        position += 2
        Dim parameters As New List(Of KeyValuePair(Of String, Object))
        Try
            ' Everything after the option flags is read as this one call's parameters, so a
            ' message that batches several RPC calls, which SQL Server accepts, is not split into
            ' them.
            Do While position < Message.Length
                Dim name As String = Encoding.Unicode.GetString(Message, position + 1, 2 * Message(position))
                ' The step over the name also skips the parameter's status byte, so output
                ' parameters never get a value back, unlike SQL Server.
                position += 2 + 2 * Message(position)
                parameters.Add(New KeyValuePair(Of String, Object)(name, ReadValue(Message, position)))
            Loop
        Catch ex As NotSupportedException
            Reply.ErrorToken(50000, 1, 16, ex.Message)
            Reply.Done(&HFE, 2, 0, 0)
            Return
        End Try
        If Not String.Equals(procedure, "sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse parameters.Count = 0 Then
            Reply.ErrorToken(2812, 62, 16, "Could not find stored procedure '" & procedure & "'.")
            Reply.Done(&HFE, 2, 0, 0)
            Return
        End If
        ' The first two parameters are the statement and its declaration list. The declared types
        ' are not applied, so values reach SQLite with the types read from the wire.
        Execute(Database, CStr(parameters(0).Value), parameters.Skip(2), Reply, True)
    End Sub

    ''' <summary>Reads one RPC parameter's TYPE_INFO and value; NULL gives Nothing.</summary>
    Private Shared Function ReadValue(ByVal M As Byte(), ByRef Position As Integer) As Object
        Dim type As Integer = M(Position)
        Position += 1
        Select Case type
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim maxLength As Integer = BitConverter.ToUInt16(M, Position)
                Position += 2
                If type <> &HA5 AndAlso type <> &HAD Then Position += 5
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = ReadPlp(M, Position)
                Else
                    Dim length As Integer = BitConverter.ToUInt16(M, Position)
                    Position += 2
                    data = If(length = &HFFFF, Nothing, M.Skip(Position).Take(length).ToArray())
                    If data IsNot Nothing Then Position += length
                End If
                If data Is Nothing Then Return Nothing
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(data)
                ' Varchar bytes are decoded as Latin-1 whatever code page their collation names,
                ' where SQL Server would use that code page.
                If type = &HA7 OrElse type = &HAF Then Return Encoding.Latin1.GetString(data)
                Return data
            Case &H26, &H68, &H6D, &H6F, &H6A, &H6C
                Dim scale As Integer = 0
                If type = &H6A OrElse type = &H6C Then scale = M(Position + 2) : Position += 2
                Dim length As Integer = M(Position + 1)
                Position += 2
                Dim data As Byte() = M.Skip(Position).Take(length).ToArray()
                Position += length
                If length = 0 Then Return Nothing
                Select Case type
                    Case &H6D
                        Return If(length = 4, CDbl(BitConverter.ToSingle(data, 0)), BitConverter.ToDouble(data, 0))
                    Case &H6F
                        If length = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(data, 0)).AddMinutes(BitConverter.ToUInt16(data, 2)).ToString("yyyy-MM-dd HH:mm:ss")
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(data, 0)).AddMilliseconds(BitConverter.ToInt32(data, 4) * 10.0 / 3).ToString("yyyy-MM-dd HH:mm:ss.fff")
                    Case &H6A, &H6C
                        Dim magnitude As Decimal = CDec(New BigInteger(data.Skip(1).Concat({CByte(0)}).ToArray()))
                        Return If(data(0) = 1, 1, -1) * magnitude / CDec(Math.Pow(10, scale))
                    Case Else
                        Dim number As Long = 0
                        For i As Integer = length - 1 To 0 Step -1
                            number = (number << 8) Or data(i)
                        Next
                        If length < 8 AndAlso (data(length - 1) And &H80) <> 0 AndAlso type = &H26 Then number -= 1L << (8 * length)
                        Return number
                End Select
            Case Else
                Throw New NotSupportedException("The stand-in does not take parameters of TDS type 0x" & type.ToString("X2") & ".")
        End Select
    End Function

    Private Shared Function ReadPlp(ByVal M As Byte(), ByRef Position As Integer) As Byte()
        Dim total As Long = BitConverter.ToInt64(M, Position)
        Position += 8
        If total = -1 Then Return Nothing
        Dim data As New MemoryStream
        Do
            Dim chunk As Integer = BitConverter.ToInt32(M, Position)
            Position += 4
            If chunk = 0 Then Exit Do
            data.Write(M, Position, chunk)
            Position += chunk
        Loop
        Return data.ToArray()
    End Function

    ''' <summary>
    ''' Runs the SQL on SQLite and writes its result sets and its count of changed rows; a failing
    ''' statement answers with an error carrying SQLite's message.
    ''' </summary>
    Private Shared Sub Execute(ByVal Database As SqliteConnection, ByVal Sql As String, ByVal Parameters As IEnumerable(Of KeyValuePair(Of String, Object)), ByVal Reply As TdsWriter, ByVal InProcedure As Boolean)
        Dim results As New TdsWriter
        Dim doneToken As Integer = If(InProcedure, &HFF, &HFD)
        Try
            Using command As SqliteCommand = Database.CreateCommand()
                command.CommandText = Bridge(Sql)
                If Parameters IsNot Nothing Then
                    For Each parameter In Parameters
                        command.Parameters.AddWithValue(parameter.Key, If(parameter.Value, DBNull.Value))
                    Next
                End If
                Using reader As SqliteDataReader = command.ExecuteReader()
                    Do
                        If reader.FieldCount > 0 Then
                            Dim count As Integer = results.ResultSet(reader)
                            results.Done(doneToken, &H11, &HC1, count)
                        End If
                    Loop While reader.NextResult()
                    If reader.RecordsAffected >= 0 Then results.Done(doneToken, &H11, 0, reader.RecordsAffected)
                End Using
            End Using
            ' Result sets are buffered first. When a later statement of the batch fails, the rows
            ' of the earlier ones are dropped, whereas SQL Server would have sent them before the
            ' error.
            Reply.Append(results)
            If InProcedure Then
                Reply.U8(&H79)
                Reply.I32(0)
                Reply.Done(&HFE, 0, 0, 0)
            Else
                Reply.Done(&HFD, 0, 0, 0)
            End If
        Catch ex As SqliteException
            ' Every SQLite failure is reported as error 50000. A client that tests for SQL
            ' Server's own numbers, such as 2627 for a duplicate key, will not see them.
            Reply.ErrorToken(50000, 1, 16, ex.Message)
            Reply.Done(If(InProcedure, &HFE, &HFD), 2, 0, 0)
        End Try
    End Sub

    ''' <summary>
    ''' Bridges the T-SQL forms that the programs send and SQLite does not take: INSERT without
    ''' INTO, and isnull(a, b).
    ''' </summary>
    Private Shared Function Bridge(ByVal Sql As String) As String
        ' Only an INSERT at the very start of the batch is rewritten, while SQL Server takes
        ' INSERT without INTO in any statement.
        Sql = Regex.Replace(Sql, "^\s*insert\s+(?!into\b)", "insert into ", RegexOptions.IgnoreCase)
        Return Regex.Replace(Sql, "\bisnull\s*\(", "ifnull(", RegexOptions.IgnoreCase)
    End Function
End Class
