' Part of the stand-in for SQL Server (see Program.vb): builds the token stream of a TDS reply.

''' <summary>
''' Writes TDS tokens in the byte order the protocol gives: little-endian, except where a
''' method says otherwise.
''' </summary>
Public Class TdsWriter
    Private ReadOnly Buffer As New MemoryStream
    Private ReadOnly Out As New BinaryWriter(Buffer)

    ' Latin1_General, case-insensitive, accent-sensitive (LCID 1033, sort order 52, code page 1252).
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Function ToArray() As Byte()
        Out.Flush()
        Return Buffer.ToArray()
    End Function

    Public Sub Append(ByVal Other As TdsWriter)
        Out.Write(Other.ToArray())
    End Sub

    Public Sub Bytes(ByVal Data As Byte())
        Out.Write(Data)
    End Sub

    Public Sub U8(ByVal Value As Integer)
        Out.Write(CByte(Value))
    End Sub

    Public Sub U16(ByVal Value As Integer)
        Out.Write(CUShort(Value))
    End Sub

    Public Sub I32(ByVal Value As Integer)
        Out.Write(Value)
    End Sub

    Public Sub I64(ByVal Value As Long)
        Out.Write(Value)
    End Sub

    Public Sub BVarChar(ByVal Text As String)
        U8(Text.Length)
        Out.Write(Encoding.Unicode.GetBytes(Text))
    End Sub

    Public Sub UsVarChar(ByVal Text As String)
        U16(Text.Length)
        Out.Write(Encoding.Unicode.GetBytes(Text))
    End Sub

    Public Sub EnvChange(ByVal Type As Integer, ByVal NewValue As String, ByVal OldValue As String)
        U8(&HE3)
        U16(3 + 2 * (NewValue.Length + OldValue.Length))
        U8(Type)
        BVarChar(NewValue)
        BVarChar(OldValue)
    End Sub

    Public Sub CollationChange()
        U8(&HE3)
        U16(3 + Collation.Length)
        U8(7)
        U8(Collation.Length)
        Bytes(Collation)
        U8(0)
    End Sub

    ''' <summary>LOGINACK for TDS 7.4; the version goes high byte first.</summary>
    Public Sub LoginAck(ByVal ProgramName As String)
        U8(&HAD)
        U16(10 + 2 * ProgramName.Length)
        U8(1)
        Bytes({&H74, &H0, &H0, &H4})
        BVarChar(ProgramName)
        Bytes({15, 0, 7, 208})
    End Sub

    Public Sub ErrorToken(ByVal Number As Integer, ByVal State As Integer, ByVal Severity As Integer, ByVal Message As String)
        Const ServerName As String = "CRStandIns"
        U8(&HAA)
        U16(4 + 1 + 1 + 2 + 2 * Message.Length + 1 + 2 * ServerName.Length + 1 + 4)
        I32(Number)
        U8(State)
        U8(Severity)
        UsVarChar(Message)
        BVarChar(ServerName)
        BVarChar("")
        I32(1)
    End Sub

    ''' <summary>DONE (&amp;HFD), DONEPROC (&amp;HFE) or DONEINPROC (&amp;HFF).</summary>
    Public Sub Done(ByVal Token As Integer, ByVal Status As Integer, ByVal Command As Integer, ByVal RowCount As Long)
        U8(Token)
        U16(Status)
        U16(Command)
        I64(RowCount)
    End Sub

    ''' <summary>
    ''' Writes a reader's current result set as COLMETADATA and ROW tokens and returns its row
    ''' count. A column whose values are all integers goes as bigint, all numbers as float, and
    ''' any other as nvarchar(max).
    ''' </summary>
    Public Function ResultSet(ByVal Reader As SqliteDataReader) As Integer
        Dim rows As New List(Of Object())
        Do While Reader.Read()
            Dim values(Reader.FieldCount - 1) As Object
            Reader.GetValues(values)
            rows.Add(values)
        Loop
        Dim kinds(Reader.FieldCount - 1) As Integer
        U8(&H81)
        U16(Reader.FieldCount)
        For i As Integer = 0 To Reader.FieldCount - 1
            Dim column As Integer = i
            Dim present = rows.Select(Function(r) r(column)).Where(Function(v) Not IsDBNull(v)).ToList()
            If present.Count > 0 AndAlso present.All(Function(v) TypeOf v Is Long) Then
                kinds(i) = 0
            ElseIf present.Count > 0 AndAlso present.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then
                kinds(i) = 1
            Else
                kinds(i) = 2
            End If
            I32(0)
            U16(1)
            Select Case kinds(i)
                Case 0 : U8(&H26) : U8(8)
                Case 1 : U8(&H6D) : U8(8)
                Case Else : U8(&HE7) : U16(&HFFFF) : Bytes(Collation)
            End Select
            BVarChar(Reader.GetName(i))
        Next
        For Each values As Object() In rows
            U8(&HD1)
            For i As Integer = 0 To values.Length - 1
                Dim value As Object = values(i)
                If IsDBNull(value) Then
                    If kinds(i) = 2 Then I64(-1) Else U8(0)
                ElseIf kinds(i) = 0 Then
                    U8(8) : I64(CLng(value))
                ElseIf kinds(i) = 1 Then
                    U8(8) : Out.Write(CDbl(value))
                Else
                    Dim text As Byte() = Encoding.Unicode.GetBytes(If(TypeOf value Is Byte(), Convert.ToBase64String(DirectCast(value, Byte())), CStr(value)))
                    I64(text.Length)
                    If text.Length > 0 Then
                        I32(text.Length)
                        Bytes(text)
                    End If
                    I32(0)
                End If
            Next
        Next
        Return rows.Count
    End Function
End Class
