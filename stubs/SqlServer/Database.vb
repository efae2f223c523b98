' SQL Server stand-in for BimeVB: runs the T-SQL the client sends on SQLite (after a few rewrites)
' and writes the answers as TDS tokens (test stand-in, not a real server).
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>
''' Runs each client batch on a SQLite file rather than on SQL Server. The text gets only the
''' rewrites in Rewrite and is split on semicolons. Result column types are chosen from the returned
''' values, not from the schema. The schema file is run only when the database file does not exist
''' yet.
''' </summary>
Public Class Database
    Private ReadOnly conn As SqliteConnection

    Public Sub New(file As String, schemaFile As String)
        Dim isNew = Not IO.File.Exists(file)
        conn = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .Pooling = False}.ToString())
        conn.Open()
        If Not isNew Then Return
        Try
            Using tx = conn.BeginTransaction()
                For Each stmt In SplitStatements(Rewrite(IO.File.ReadAllText(schemaFile)))
                    Using cmd = conn.CreateCommand()
                        cmd.CommandText = Strict(stmt)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                tx.Commit()
            End Using
        Catch
            conn.Close()
            IO.File.Delete(file)
            Throw
        End Try
    End Sub

    ' The only T-SQL to SQLite rewrites: no dbo. prefix, SCOPE_IDENTITY(), IDENTITY primary keys.
    Public Shared Function Rewrite(sql As String) As String
        sql = Regex.Replace(sql, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\bINT\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)\s+NOT\s+NULL\s+PRIMARY\s+KEY",
                             "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
    End Function

    ' Makes a table of the schema STRICT, so that as in SQL Server a value that is not of a column's
    ' type (a branch code that is no number, say) is refused.
    Private Shared Function Strict(createTable As String) As String
        ' Unlike SQL Server, declared string lengths are dropped, so a value longer than its
        ' column is stored instead of refused.
        Dim sql = Regex.Replace(createTable, "\bN?VARCHAR\s*\(\s*\d+\s*\)|\bNTEXT\b", "TEXT", RegexOptions.IgnoreCase).Trim()
        Return If(sql.StartsWith("CREATE TABLE", StringComparison.OrdinalIgnoreCase), sql & " STRICT", sql)
    End Function

    ' Splits on ";" outside quotes and brackets; drops "--" comments and empty statements.
    Public Shared Function SplitStatements(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Dim sb As New StringBuilder()
        Dim closing As Char = ChrW(0)
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            If closing <> ChrW(0) Then
                If c = closing Then closing = ChrW(0)
                sb.Append(c)
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
                sb.Append(c)
            ElseIf c = "["c Then
                closing = "]"c
                sb.Append(c)
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf
                    i += 1
                End While
                Continue While
            ElseIf c = ";"c Then
                result.Add(sb.ToString())
                sb.Clear()
            Else
                sb.Append(c)
            End If
            i += 1
        End While
        result.Add(sb.ToString())
        result.RemoveAll(Function(s) s.Trim() = "")
        Return result
    End Function

    ' Runs a batch, or the @stmt of an sp_executesql RPC, and writes the answer to w.
    Public Sub Execute(text As String, params As List(Of KeyValuePair(Of String, Object)), w As TokenWriter, isRpc As Boolean)
        Dim stmts = SplitStatements(Rewrite(text))
        Dim failed = False
        SyncLock conn
            For i = 0 To stmts.Count - 1
                Try
                    RunStatement(stmts(i), params, w, If(isRpc, TokenWriter.DoneInProc, TokenWriter.DoneBatch),
                                 isRpc OrElse i < stmts.Count - 1)
                Catch ex As Exception
                    ' Every error goes out as number 50000 with SQLite's message, and the first
                    ' failing statement ends the batch. SQL Server instead sends its own error
                    ' numbers and often runs the rest of a batch after a statement error.
                    w.ErrorToken(50000, ex.Message)
                    failed = True
                    Exit For
                End Try
            Next
        End SyncLock
        Dim status = If(failed, TokenWriter.DONE_ERROR, 0)
        If isRpc Then
            ' The return status is always 0, whatever the statement did.
            w.ReturnStatus(0)
            w.Done(TokenWriter.DoneProc, status, 0, 0)
        ElseIf failed OrElse stmts.Count = 0 Then
            w.Done(TokenWriter.DoneBatch, status, 0, 0)
        End If
    End Sub

    Private Sub RunStatement(sql As String, params As List(Of KeyValuePair(Of String, Object)), w As TokenWriter,
                             doneToken As Byte, more As Boolean)
        Dim status = If(more, TokenWriter.DONE_MORE, 0)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = sql
            If params IsNot Nothing Then
                For Each p In params
                    cmd.Parameters.AddWithValue(p.Key, p.Value)
                Next
            End If
            Using r = cmd.ExecuteReader()
                If r.FieldCount = 0 Then
                    Dim curCmd = 0
                    Select Case Regex.Match(sql, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
                        Case "INSERT" : curCmd = &HC3
                        Case "DELETE" : curCmd = &HC4
                        Case "UPDATE" : curCmd = &HC5
                    End Select
                    If curCmd = 0 Then
                        w.Done(doneToken, status, 0, 0)
                    Else
                        w.Done(doneToken, status Or TokenWriter.DONE_COUNT, curCmd, r.RecordsAffected)
                    End If
                    Return
                End If
                Dim n = r.FieldCount
                Dim names(n - 1) As String
                Dim declared(n - 1) As String
                For c = 0 To n - 1
                    names(c) = r.GetName(c)
                    Try
                        declared(c) = r.GetDataTypeName(c)
                    Catch
                        declared(c) = ""
                    End Try
                Next
                Dim rows As New List(Of Object())
                While r.Read()
                    Dim values(n - 1) As Object
                    r.GetValues(values)
                    rows.Add(values)
                End While
                Dim kinds(n - 1) As ColKind
                For c = 0 To n - 1
                    kinds(c) = DecideKind(rows, c, declared(c))
                Next
                w.ColMetadata(names, kinds)
                For Each values In rows
                    w.Row(values, kinds)
                Next
                w.Done(doneToken, status Or TokenWriter.DONE_COUNT, &HC1, rows.Count)
            End Using
        End Using
    End Sub

    ' Picks a column's TDS type from its values (converting them in place where needed).
    Private Shared Function DecideKind(rows As List(Of Object()), c As Integer, declared As String) As ColKind
        Dim hasInt = False, bigInt = False, hasReal = False, hasText = False
        For Each row In rows
            Dim v = row(c)
            If TypeOf v Is Long Then
                hasInt = True
                bigInt = bigInt OrElse CLng(v) < Integer.MinValue OrElse CLng(v) > Integer.MaxValue
            ElseIf TypeOf v Is Double Then
                hasReal = True
            ElseIf TypeOf v Is String Then
                hasText = True
            End If
        Next
        If hasText Then
            Dim isMax = False
            For Each row In rows
                If Not TypeOf row(c) Is DBNull Then row(c) = Convert.ToString(row(c), CultureInfo.InvariantCulture)
                isMax = isMax OrElse (TypeOf row(c) Is String AndAlso CStr(row(c)).Length > 4000)
            Next
            Return If(isMax, ColKind.NVarMax, ColKind.NVar)
        End If
        If hasReal Then Return ColKind.Float8
        If hasInt Then Return If(bigInt, ColKind.Int8, ColKind.Int4)
        Return If(declared.ToUpperInvariant().Contains("INT"), ColKind.Int4, ColKind.NVar)
    End Function
End Class
