' SQL Server stand-in for BimeVB: one client connection; reads TDS packets (PRELOGIN, LOGIN7,
' SQL batch, RPC sp_executesql) and sends the answers (test stand-in, not a real server).
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Serves one connection, one request at a time. It joins the packets of each request, answers
''' PRELOGIN without encryption, accepts any LOGIN7, and runs SQL batches and RPCs through Database.
''' </summary>
Public Class TdsSession
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly db As Database
    Private packetSize As Integer = 4096

    Public Sub New(client As TcpClient, db As Database)
        Me.client = client
        Me.stream = client.GetStream()
        Me.db = db
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim data = ReadMessage(type)
                If data Is Nothing Then Exit Do
                Dim answer As Byte()
                Try
                    answer = Handle(type, data)
                Catch ex As Exception
                    Console.Error.WriteLine("request failed: " & ex.ToString())
                    Dim w As New TokenWriter()
                    w.ErrorToken(50000, ex.Message)
                    w.Done(TokenWriter.DoneBatch, TokenWriter.DONE_ERROR, 0, 0)
                    answer = w.ToArray()
                End Try
                Send(answer)
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            client.Close()
        End Try
    End Sub

    ' Reads one message, joining its packets up to the one marked end-of-message; Nothing at end of stream.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header = ReadExact(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim body = ReadExact(header(2) * 256 + header(3) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExact(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim n = stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    ' Sends a tabular-result message split into packets of at most the negotiated packet size.
    Private Sub Send(payload As Byte())
        Dim pos = 0
        Dim packetId = 1
        Do
            Dim n = Math.Min(packetSize - 8, payload.Length - pos)
            Dim last = pos + n >= payload.Length
            ' The session id in every packet header is 51, the same for all connections.
            Dim header As Byte() = {&H4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF),
                                   0, 51, CByte(packetId And &HFF), 0}
            stream.Write(header, 0, 8)
            stream.Write(payload, pos, n)
            pos += n
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Function Handle(type As Byte, data As Byte()) As Byte()
        Dim w As New TokenWriter()
        Select Case type
            Case &H12 ' PRELOGIN
                Return PreloginAnswer()
            Case &H10 ' LOGIN7: any login is accepted
                Dim requested = BitConverter.ToInt32(data, 8)
                packetSize = If(requested >= 512 AndAlso requested <= 32767, requested, 4096)
                ' The current database is always reported as Database1, whatever database the
                ' login asked for.
                w.EnvChangeString(1, "Database1", "master")
                w.EnvChangeCollation()
                w.EnvChangeString(4, packetSize.ToString(), "4096")
                w.LoginAck()
                w.Done(TokenWriter.DoneBatch, 0, 0, 0)
            Case &H1 ' SQL batch: ALL_HEADERS, then UCS-2 text
                Dim skip = BitConverter.ToInt32(data, 0)
                db.Execute(Encoding.Unicode.GetString(data, skip, data.Length - skip), Nothing, w, False)
            Case &H3 ' RPC
                Dim text As String = Nothing
                Dim params = ReadRpc(data, text)
                db.Execute(text, params, w, True)
            Case Else
                ' Other requests, such as the attention (0x06) or transaction manager (0x0E)
                ' messages that SQL Server handles, get an error answer here.
                Throw New NotSupportedException("TDS packet type 0x" & type.ToString("X2") & " is not supported")
        End Select
        Return w.ToArray()
    End Function

    Private Shared Function PreloginAnswer() As Byte()
        ' option token, data: VERSION, ENCRYPTION (ENCRYPT_NOT_SUP), INSTOPT, THREADID, MARS
        Dim options As Byte()() = {
            New Byte() {0, 15, 0, &H7, &HD0, 0, 0},
            New Byte() {1, 2},
            New Byte() {2, 0},
            New Byte() {3, 0, 0, 0, 0},
            New Byte() {4, 0}}
        Dim ms As New MemoryStream()
        Dim offset = options.Length * 5 + 1
        For Each o In options
            Dim len = o.Length - 1
            ms.Write(New Byte() {o(0), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(len)}, 0, 5)
            offset += len
        Next
        ms.WriteByte(&HFF)
        For Each o In options
            ms.Write(o, 1, o.Length - 1)
        Next
        Return ms.ToArray()
    End Function

    ' Reads an sp_executesql RPC: returns the typed parameters after @stmt and @params; text gets @stmt.
    Private Shared Function ReadRpc(data As Byte(), ByRef text As String) As List(Of KeyValuePair(Of String, Object))
        Dim r As New BinaryReader(New MemoryStream(data))
        r.BaseStream.Position = r.ReadUInt32()          ' skip ALL_HEADERS
        Dim nameLength = r.ReadUInt16()
        If nameLength = &HFFFF Then r.ReadUInt16() Else r.ReadBytes(nameLength * 2)   ' ProcID 10 or the name
        r.ReadUInt16()                                   ' option flags
        Dim params As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < data.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()                                 ' status flags
            params.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        End While
        text = If(params.Count > 0, TryCast(params(0).Value, String), Nothing)
        If text Is Nothing Then Throw New NotSupportedException("RPC without a statement text")
        ' The procedure name is ignored, so every RPC runs as sp_executesql. The first parameter
        ' is the statement, and the second, the parameter declarations, is dropped unchecked.
        Return params.Skip(2).ToList()
    End Function

    ' Reads TYPE_INFO and the value of one RPC parameter.
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26 ' INTN
                r.ReadByte()
                Dim len = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(len)
                Select Case len
                    Case 1 : Return CInt(b(0))
                    Case 2 : Return CInt(BitConverter.ToInt16(b, 0))
                    Case 4 : Return BitConverter.ToInt32(b, 0)
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case &HE7 ' NVARCHAR (PLP when max length is 0xFFFF)
                Dim maxLength = r.ReadUInt16()
                r.ReadBytes(5)                           ' collation
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    bytes = ReadPlp(r)
                Else
                    Dim len = r.ReadUInt16()
                    bytes = If(len = &HFFFF, Nothing, r.ReadBytes(len))
                End If
                Return Decode(bytes)
            Case &H63 ' NTEXT
                r.ReadInt32()
                r.ReadBytes(5)                           ' collation
                Dim len = r.ReadInt32()
                Return Decode(If(len = -1, Nothing, r.ReadBytes(len)))
            Case Else
                ' Only int, nvarchar and ntext parameters are read; any other type, such as
                ' datetime or bit, fails the request.
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not supported")
        End Select
    End Function

    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim chunk = r.ReadInt32()
            If chunk = 0 Then Return ms.ToArray()
            ms.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    Private Shared Function Decode(bytes As Byte()) As Object
        If bytes Is Nothing Then Return DBNull.Value
        Return Encoding.Unicode.GetString(bytes)
    End Function
End Class
