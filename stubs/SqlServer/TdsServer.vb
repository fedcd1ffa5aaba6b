' A plain stand-in for SQL Server, which can't be had here: the TDS 7.4 side of a server, as
' System.Data.SqlClient speaks it (PRELOGIN without encryption, LOGIN7, SQL batches and
' sp_executesql calls), on 127.0.0.1.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Namespace SqlServer

    Public Class TdsServer

        Private Const PacketSize As Integer = 4096
        ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case-insensitive, sort id 52 (code page 1252).
        Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
        Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)

        Private ReadOnly m_Database As Database
        Private ReadOnly m_Listener As TcpListener

        Public Sub New(ByVal Database As Database, ByVal Port As Integer)
            m_Database = Database
            m_Listener = New TcpListener(IPAddress.Loopback, Port)
        End Sub

        Public Sub Start()
            m_Listener.Start()
            Dim accept As New Thread(AddressOf AcceptClients)
            accept.IsBackground = True
            accept.Start()
        End Sub

        Public Sub [Stop]()
            m_Listener.Stop()
        End Sub

        Private Sub AcceptClients()
            Do
                Dim client As TcpClient
                Try
                    client = m_Listener.AcceptTcpClient()
                Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
                    Return
                End Try
                ' Each client gets its own thread, but Database.Execute locks all tables, so
                ' batches from different clients run one at a time, where SQL Server runs them
                ' side by side.
                Dim worker As New Thread(Sub() Serve(client))
                worker.IsBackground = True
                worker.Start()
            Loop
        End Sub

        Private Sub Serve(ByVal Client As TcpClient)
            Dim session As New Session
            Try
                Using Client
                    Dim stream As NetworkStream = Client.GetStream()
                    Do
                        Dim type As Byte
                        Dim message As Byte() = ReadMessage(stream, type)
                        If message Is Nothing Then Return
                        Select Case type
                            Case &H12 : Send(stream, PreLogin())
                            Case &H10 : Send(stream, Login(message))
                            Case &H1
                                Dim headers As Integer = BitConverter.ToInt32(message, 0)
                                Dim sql As String = Encoding.Unicode.GetString(message, headers, message.Length - headers)
                                Send(stream, Results(m_Database.Execute(sql, Nothing, session), False))
                            Case &H3 : Send(stream, Rpc(message, session))
                            Case &H6 : Send(stream, Done(&HFD, &H20, 0, 0))
                            ' Any other message type, such as the transaction manager requests
                            ' SqlClient sends for BeginTransaction, closes the connection without
                            ' a reply.
                            Case Else : Return
                        End Select
                    Loop
                End Using
            Catch ex As IOException
                ' The client went away.
            End Try
        End Sub

        ' One message: its packets, up to the one marked end of message.
        Private Shared Function ReadMessage(ByVal Stream As Stream, ByRef Type As Byte) As Byte()
            Dim body As New MemoryStream
            Dim header(7) As Byte
            Do
                If Not ReadFully(Stream, header) Then Return Nothing
                Type = header(0)
                Dim data((CInt(header(2)) << 8 Or header(3)) - 9) As Byte
                If Not ReadFully(Stream, data) Then Return Nothing
                body.Write(data, 0, data.Length)
                If (header(1) And 1) = 1 Then Return body.ToArray()
            Loop
        End Function

        Private Shared Function ReadFully(ByVal Stream As Stream, ByVal Buffer As Byte()) As Boolean
            Dim done As Integer = 0
            Do While done < Buffer.Length
                Dim n As Integer = Stream.Read(Buffer, done, Buffer.Length - done)
                If n <= 0 Then Return False
                done += n
            Loop
            Return True
        End Function

        ' A reply: tabular result packets, the last one marked end of message.
        Private Shared Sub Send(ByVal Stream As Stream, ByVal Payload As Byte())
            Dim offset As Integer = 0
            Dim id As Integer = 1
            Do
                Dim size As Integer = Math.Min(PacketSize - 8, Payload.Length - offset)
                Dim last As Boolean = offset + size >= Payload.Length
                Dim header As Byte() = {&H4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 1, CByte(id Mod 256), 0}
                Stream.Write(header, 0, 8)
                Stream.Write(Payload, offset, size)
                offset += size
                id += 1
                If last Then Exit Do
            Loop
        End Sub

        ' VERSION 13.0.4000, ENCRYPTION not supported, INSTOPT, THREADID and MARS off.
        Private Shared Function PreLogin() As Byte()
            Dim options As Byte()() = {New Byte() {13, 0, &HF, &HA0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
            Dim w As New MemoryStream
            Dim offset As Integer = options.Length * 5 + 1
            For i As Integer = 0 To options.Length - 1
                w.Write(New Byte() {CByte(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)}, 0, 5)
                offset += options(i).Length
            Next
            w.WriteByte(&HFF)
            For Each o As Byte() In options
                w.Write(o, 0, o.Length)
            Next
            Return w.ToArray()
        End Function

        ' Any SQL login is taken: the database it names becomes current.
        Private Shared Function Login(ByVal Message As Byte()) As Byte()
            ' The name only comes back in the environment change. Every name reaches the same
            ' tables, and an unknown database is not refused as SQL Server refuses it.
            Dim database As String = Encoding.Unicode.GetString(Message, BitConverter.ToUInt16(Message, 68), BitConverter.ToUInt16(Message, 70) * 2)
            If database = "" Then database = "master"
            Dim w As New TokenWriter
            Dim env As New TokenWriter
            env.Write(CByte(1))
            env.BVarChar(database)
            env.BVarChar("master")
            w.Token(&HE3, env)
            env = New TokenWriter
            env.Write(CByte(7))
            env.Write(CByte(Collation.Length))
            env.Write(Collation)
            env.Write(CByte(0))
            w.Token(&HE3, env)
            Dim ack As New TokenWriter
            ack.Write(New Byte() {1, &H74, 0, 0, 4})
            ack.BVarChar("Microsoft SQL Server")
            ack.Write(New Byte() {13, 0, &HF, &HA0})
            w.Token(&HAD, ack)
            w.Write(Done(&HFD, 0, 0, 0))
            Return w.ToArray()
        End Function

        ' sp_executesql: the statement, its parameter list, then the named parameters.
        Private Function Rpc(ByVal Message As Byte(), ByVal Session As Session) As Byte()
            Dim r As New BinaryReader(New MemoryStream(Message), Encoding.Unicode)
            r.ReadBytes(r.ReadInt32() - 4)
            Dim nameLength As UShort = r.ReadUInt16()
            Dim procedure As String = If(nameLength = &HFFFF, "#" & r.ReadUInt16(), New String(r.ReadChars(nameLength)))
            r.ReadUInt16()
            ' Other procedure names get error 2812, even ones SQL Server has.
            If procedure <> "#10" AndAlso Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Return Results(New List(Of Result) From {New Result With {.Error = New SqlServerError(2812, 16, 62, "Could not find stored procedure '" & procedure & "'.")}}, True)
            End If
            Dim sql As String = Nothing
            Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            Dim index As Integer = 0
            Do While r.BaseStream.Position < r.BaseStream.Length
                Dim name As New String(r.ReadChars(r.ReadByte()))
                r.ReadByte()
                Dim value As Object = ReadValue(r)
                ' The declaration list is skipped, so values keep the types the client sent
                ' instead of being converted to the declared types as SQL Server does; output
                ' values are never returned.
                If index = 0 Then
                    sql = CStr(value)
                ElseIf index > 1 Then
                    parameters(name) = value
                End If
                index += 1
            Loop
            Return Results(m_Database.Execute(sql, parameters, Session), True)
        End Function

        ' A parameter's TYPE_INFO and value; Nothing for NULL.
        Private Shared Function ReadValue(ByVal r As BinaryReader) As Object
            Dim type As Byte = r.ReadByte()
            Select Case type
                Case &H26, &H68, &H6F
                    r.ReadByte()
                    Dim length As Byte = r.ReadByte()
                    If length = 0 Then Return Nothing
                    Dim data As Byte() = r.ReadBytes(length)
                    If type = &H68 Then Return data(0) <> 0
                    If type = &H6F Then Return ReadDateTime(data)
                    If length = 4 Then Return BitConverter.ToInt32(data, 0)
                    Return BitConverter.ToInt64(data, 0)
                Case &HE7, &HA7
                    r.ReadBytes(7) ' maximum length and collation
                    Dim length As UShort = r.ReadUInt16()
                    If length = &HFFFF Then Return Nothing
                    Return If(type = &HE7, Encoding.Unicode, Ansi).GetString(r.ReadBytes(length))
            End Select
            Throw New NotSupportedException("TDS type 0x" & type.ToString("X2"))
        End Function

        ' datetime: days since 1900-01-01 and three-hundredths of a second since midnight.
        Private Shared Function ReadDateTime(ByVal data As Byte()) As DateTime
            Dim ticks As Long = (CLng(BitConverter.ToUInt32(data, 4)) * 100000 + 1) \ 3
            Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(data, 0)).AddTicks(ticks)
        End Function

        Private Shared Function WriteDateTime(ByVal Value As DateTime) As Byte()
            Dim days As Integer = (Value.Date - New DateTime(1900, 1, 1)).Days
            Dim ticks As Integer = CInt((Value.TimeOfDay.Ticks * 3 + 50000) \ 100000)
            Dim data(7) As Byte
            BitConverter.GetBytes(days).CopyTo(data, 0)
            BitConverter.GetBytes(ticks).CopyTo(data, 4)
            Return data
        End Function

        ' The statements' replies: rows, counts and errors, each closed by a DONE token
        ' (DONEINPROC inside an RPC, which ends with DONEPROC).
        Private Shared Function Results(ByVal List As List(Of Result), ByVal InProcedure As Boolean) As Byte()
            Dim w As New TokenWriter
            Dim failed As Boolean = False
            For i As Integer = 0 To List.Count - 1
                Dim result As Result = List(i)
                Dim more As Integer = If(InProcedure OrElse i < List.Count - 1, 1, 0)
                If result.Error IsNot Nothing Then
                    w.Token(&HAA, ErrorToken(result.Error))
                    w.Write(Done(If(InProcedure, &HFF, &HFD), &H2 Or more, 0, 0))
                    failed = True
                    Continue For
                End If
                If result.Columns IsNot Nothing Then WriteRows(w, result)
                Dim command As Integer = 0
                Select Case result.Command
                    Case "SELECT" : command = &HC1
                    Case "INSERT" : command = &HC3
                    Case "DELETE" : command = &HC4
                    Case "UPDATE" : command = &HC5
                    Case "CREATE" : command = &HC6
                End Select
                w.Write(Done(If(InProcedure, &HFF, &HFD), &H10 Or more, command, result.Count))
            Next
            If InProcedure Then
                ' No return-status token precedes this DONEPROC, though SQL Server sends one for
                ' each RPC.
                w.Write(Done(&HFE, If(failed, &H2, 0), 0, 0))
            ElseIf List.Count = 0 Then
                w.Write(Done(&HFD, 0, 0, 0))
            End If
            Return w.ToArray()
        End Function

        Private Shared Function ErrorToken(ByVal e As SqlServerError) As TokenWriter
            Dim t As New TokenWriter
            ' The server name is fixed and the line number is always 1, where SQL Server names
            ' itself and gives the failing statement's line.
            t.Write(e.Number)
            t.Write(e.State)
            t.Write(e.Class)
            t.Write(CUShort(e.Message.Length))
            t.Write(Encoding.Unicode.GetBytes(e.Message))
            t.BVarChar("SqlServer")
            t.BVarChar("")
            t.Write(1)
            Return t
        End Function

        ' COLMETADATA, then a ROW token for each row. Every column is sent as a nullable type and
        ' so carries the Nullable flag.
        Private Shared Sub WriteRows(ByVal w As TokenWriter, ByVal Result As Result)
            w.Write(CByte(&H81))
            w.Write(CUShort(Result.Columns.Count))
            For Each c As Column In Result.Columns
                w.Write(0)
                w.Write(CUShort(If(c.Identity, &H11, &H1)))
                Select Case c.TypeName
                    Case "bigint" : w.Write(New Byte() {&H26, 8})
                    Case "int" : w.Write(New Byte() {&H26, 4})
                    Case "bit" : w.Write(New Byte() {&H68, 1})
                    Case "datetime" : w.Write(New Byte() {&H6F, 8})
                    Case "nvarchar"
                        w.Write(CByte(&HE7))
                        w.Write(CUShort(c.Length * 2))
                        w.Write(Collation)
                    ' Any other declared type, such as a decimal that CREATE TABLE accepted, is
                    ' sent as varchar text, where SQL Server sends the column's own type.
                    Case Else
                        w.Write(CByte(&HA7))
                        w.Write(CUShort(c.Length))
                        w.Write(Collation)
                End Select
                w.BVarChar(c.Name)
            Next
            For Each row As Object() In Result.Rows
                w.Write(CByte(&HD1))
                For k As Integer = 0 To row.Length - 1
                    Dim value As Object = row(k)
                    Dim data As Byte()
                    Select Case Result.Columns(k).TypeName
                        Case "bigint", "int", "bit", "datetime"
                            If value Is Nothing Then
                                w.Write(CByte(0))
                                Continue For
                            End If
                            Select Case Result.Columns(k).TypeName
                                Case "bigint" : data = BitConverter.GetBytes(CLng(value))
                                Case "int" : data = BitConverter.GetBytes(CInt(value))
                                Case "bit" : data = New Byte() {CByte(If(CBool(value), 1, 0))}
                                Case Else : data = WriteDateTime(CDate(value))
                            End Select
                            w.Write(CByte(data.Length))
                        Case Else
                            If value Is Nothing Then
                                w.Write(&HFFFFUS)
                                Continue For
                            End If
                            data = If(Result.Columns(k).TypeName = "nvarchar", Encoding.Unicode, Ansi).GetBytes(CStr(value))
                            w.Write(CUShort(data.Length))
                    End Select
                    w.Write(data)
                Next
            Next
        End Sub

        Private Shared Function Done(ByVal Token As Integer, ByVal Status As Integer, ByVal Command As Integer, ByVal Count As Long) As Byte()
            Dim t As New TokenWriter
            t.Write(CByte(Token))
            t.Write(CUShort(Status))
            t.Write(CUShort(Command))
            t.Write(Count)
            Return t.ToArray()
        End Function

        ''' <summary>Little-endian token bytes.</summary>
        Private Class TokenWriter
            Inherits BinaryWriter

            Public Sub New()
                MyBase.New(New MemoryStream)
            End Sub

            Public Sub BVarChar(ByVal s As String)
                Write(CByte(s.Length))
                Write(Encoding.Unicode.GetBytes(s))
            End Sub

            ' A token whose body is preceded by its length.
            Public Sub Token(ByVal Type As Byte, ByVal Body As TokenWriter)
                Dim data As Byte() = Body.ToArray()
                Write(Type)
                Write(CUShort(data.Length))
                Write(data)
            End Sub

            Public Function ToArray() As Byte()
                Flush()
                Return CType(BaseStream, MemoryStream).ToArray()
            End Function
        End Class

    End Class

End Namespace
