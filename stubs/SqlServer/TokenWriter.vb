' SQL Server stand-in for BimeVB: builds the TDS tokens of a server answer (test stand-in, not a real server).
Imports System.IO
Imports System.Text

' How a result column is sent to the client.
Public Enum ColKind
    Int4      ' INTN(4), int
    Int8      ' INTN(8), bigint
    Float8    ' FLTN(8), float
    NVar      ' NVARCHAR(4000)
    NVarMax   ' NVARCHAR(max), PLP
End Enum

Public Class TokenWriter
    Public Const DoneBatch As Byte = &HFD
    Public Const DoneProc As Byte = &HFE
    Public Const DoneInProc As Byte = &HFF
    Public Const DONE_MORE As Integer = &H1
    Public Const DONE_ERROR As Integer = &H2
    Public Const DONE_COUNT As Integer = &H10

    ' Latin1_General_CI_AS style collation (LCID 0x0409, sort id 52 = code page 1252).
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public Const ServerName As String = "BimeVB-SqlServer-stand-in"

    Private ReadOnly ms As New MemoryStream()
    Private ReadOnly bw As New BinaryWriter(ms)

    Public Function ToArray() As Byte()
        bw.Flush()
        Return ms.ToArray()
    End Function

    Private Sub BVarChar(s As String)
        bw.Write(CByte(s.Length))
        bw.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    ' Writes the token byte and a USHORT length placeholder; EndLength fills it in.
    Private Function BeginLength(token As Byte) As Long
        bw.Write(token)
        bw.Write(CUShort(0))
        Return ms.Position
    End Function

    Private Sub EndLength(start As Long)
        Dim finish = ms.Position
        ms.Position = start - 2
        bw.Write(CUShort(finish - start))
        ms.Position = finish
    End Sub

    Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        bw.Write(token)
        bw.Write(CUShort(status))
        bw.Write(CUShort(curCmd))
        bw.Write(count)
    End Sub

    Public Sub ReturnStatus(value As Integer)
        bw.Write(CByte(&H79))
        bw.Write(value)
    End Sub

    Public Sub EnvChangeString(type As Byte, newValue As String, oldValue As String)
        Dim start = BeginLength(&HE3)
        bw.Write(type)
        BVarChar(newValue)
        BVarChar(oldValue)
        EndLength(start)
    End Sub

    Public Sub EnvChangeCollation()
        Dim start = BeginLength(&HE3)
        bw.Write(CByte(7))
        bw.Write(CByte(Collation.Length))
        bw.Write(Collation)
        bw.Write(CByte(0))
        EndLength(start)
    End Sub

    Public Sub LoginAck()
        Dim start = BeginLength(&HAD)
        bw.Write(CByte(1))                          ' interface: SQL_TSQL
        ' TDS 7.4 and version 15.0.2000 are reported whatever TDS version the client asked for,
        ' with no negotiation.
        bw.Write(New Byte() {&H74, 0, 0, &H4})      ' TDS 7.4, sent high byte first
        BVarChar("Microsoft SQL Server")
        bw.Write(New Byte() {15, 0, &H7, &HD0})     ' server version 15.0.2000
        EndLength(start)
    End Sub

    Public Sub ErrorToken(number As Integer, message As String)
        Dim start = BeginLength(&HAA)
        bw.Write(number)
        bw.Write(CByte(1))                          ' state
        bw.Write(CByte(16))                         ' class
        bw.Write(CUShort(message.Length))
        bw.Write(Encoding.Unicode.GetBytes(message))
        BVarChar(ServerName)
        BVarChar("")                                ' proc name
        bw.Write(1)                                 ' line number
        EndLength(start)
    End Sub

    Public Sub ColMetadata(names As String(), kinds As ColKind())
        bw.Write(CByte(&H81))
        bw.Write(CUShort(names.Length))
        For i = 0 To names.Length - 1
            bw.Write(0)                             ' user type
            ' Every column is flagged nullable, even one the schema declares NOT NULL.
            bw.Write(CUShort(1))                    ' flags: nullable
            Select Case kinds(i)
                Case ColKind.Int4, ColKind.Int8
                    bw.Write(CByte(&H26))
                    bw.Write(CByte(If(kinds(i) = ColKind.Int4, 4, 8)))
                Case ColKind.Float8
                    bw.Write(CByte(&H6D))
                    bw.Write(CByte(8))
                Case Else
                    bw.Write(CByte(&HE7))
                    bw.Write(CUShort(If(kinds(i) = ColKind.NVar, 8000, &HFFFF)))
                    bw.Write(Collation)
            End Select
            BVarChar(names(i))
        Next
    End Sub

    ' Values must already be of the column's kind: Long, Double, String or DBNull.
    Public Sub Row(values As Object(), kinds As ColKind())
        bw.Write(CByte(&HD1))
        For i = 0 To values.Length - 1
            Dim v = values(i)
            Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
            Select Case kinds(i)
                Case ColKind.Int4
                    bw.Write(CByte(If(isNull, 0, 4)))
                    If Not isNull Then bw.Write(CInt(CLng(v)))
                Case ColKind.Int8
                    bw.Write(CByte(If(isNull, 0, 8)))
                    If Not isNull Then bw.Write(CLng(v))
                Case ColKind.Float8
                    bw.Write(CByte(If(isNull, 0, 8)))
                    If Not isNull Then bw.Write(CDbl(v))
                Case Else
                    Dim bytes As Byte() = Nothing
                    If Not isNull Then bytes = Encoding.Unicode.GetBytes(CStr(v))
                    If kinds(i) = ColKind.NVar Then
                        If isNull Then bw.Write(UShort.MaxValue) Else bw.Write(CUShort(bytes.Length)) : bw.Write(bytes)
                    ElseIf isNull Then
                        bw.Write(ULong.MaxValue)              ' PLP NULL
                    Else
                        bw.Write(CULng(bytes.Length))
                        If bytes.Length > 0 Then bw.Write(bytes.Length) : bw.Write(bytes)
                        bw.Write(0)                           ' PLP terminator
                    End If
            End Select
        Next
    End Sub
End Class
