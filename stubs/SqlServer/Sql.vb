' Stand-in for SQL Server, used because SQL Server cannot be installed here.
' This part runs the T-SQL it receives on a SQLite file through Mono.Data.Sqlite. It rewrites only the forms SQLite
' lacks and gives every result column the SQL Server type it is declared with.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public Enum ColKind
    Int
    BigInt
    Bit
    Float
    Money
    Dec
    DateTime
    NVarChar
    VarChar
End Enum

Public Class ResultColumn
    Public Name As String
    Public Kind As ColKind
    Public Size As Integer = 4000   ' characters of (n)varchar; -1 = (max)
    Public Precision As Integer = 18
    Public Scale As Integer
    Public Inferred As Boolean      ' no declared type: taken from the values
End Class

Public Class StatementResult
    Public Columns As List(Of ResultColumn)   ' Nothing when the statement returns no rows
    Public Rows As New List(Of Object())
    Public HasCount As Boolean
    Public Count As Long
    Public CurCmd As Integer                  ' &HC1 select, &HC3 insert, &HC4 delete, &HC5 update, 0 other
End Class

Public Class SqlEngine
    Implements IDisposable

    Private ReadOnly db As SqliteConnection
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private Shared ReadOnly Gbk As Text.Encoding = Text.Encoding.GetEncoding(936)
    Private Const Opt As RegexOptions = RegexOptions.IgnoreCase

    Public Sub New(file As String)
        ' Write-ahead log: readers on other connections are not blocked by a writer.
        db = New SqliteConnection("Data Source=" & file & ";Journal Mode=Wal")
        db.Open()
        Run("PRAGMA busy_timeout = 10000")
    End Sub

    ' Creates the database file and runs the program's schema script (batches separated by GO lines).
    Public Shared Sub CreateDatabase(file As String, script As String)
        Using e As New SqlEngine(file)
            e.Run("BEGIN")
            For Each batch In Regex.Split(script, "^\s*GO\s*(?:--.*)?$", Opt Or RegexOptions.Multiline)
                e.Execute(batch, New List(Of KeyValuePair(Of String, Object)), New List(Of StatementResult), True)
            Next
            e.Run("COMMIT")
        End Using
    End Sub

    Public Sub Run(sql As String)
        Using cmd = db.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Runs each statement of the text; the results of the statements done so far stay in results when one fails.
    Public Sub Execute(sql As String, params As List(Of KeyValuePair(Of String, Object)), results As List(Of StatementResult), Optional script As Boolean = False)
        Dim literals As New List(Of String)
        Dim masked = Mask(sql, literals)
        ' A script may leave out the ";" between statements; a line starting with one of these words starts a new one.
        If script Then masked = Regex.Replace(masked, "^(?=\s*(?:CREATE|INSERT|ALTER|DROP)\b)", ";", Opt Or RegexOptions.Multiline)
        For Each part In masked.Split(";"c)
            Dim stmt = part.Trim()
            If stmt = "" Then Continue For
            Dim word = Regex.Match(stmt, "^\w+").Value.ToUpperInvariant()
            ' SET options, USE and PRINT only add an empty result here, while SQL Server would
            ' change the session setting, switch the database or send the message to the client.
            If word = "SET" OrElse word = "USE" OrElse word = "PRINT" OrElse Regex.IsMatch(stmt, "^CREATE\s+DATABASE\b", Opt) Then
                results.Add(New StatementResult)
                Continue For
            End If
            stmt = Rewrite(stmt)
            stmt = Regex.Replace(stmt, ChrW(1) & "(\d+)" & ChrW(2), Function(m) literals(CInt(m.Groups(1).Value)))
            results.Add(RunStatement(stmt, word, params))
        Next
    End Sub

    ' Takes string literals and comments out of the text (so that ";" and the rewrites never touch them).
    ' A literal becomes ChrW(1) & index & ChrW(2); the N of N'...' is dropped.
    Private Shared Function Mask(sql As String, literals As List(Of String)) As String
        Dim sb As New Text.StringBuilder
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            If c = "'"c Then
                Dim j = i + 1
                While j < sql.Length
                    If sql(j) = "'"c Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then j += 1 Else Exit While
                    End If
                    j += 1
                End While
                If sb.Length > 0 AndAlso Char.ToUpperInvariant(sb(sb.Length - 1)) = "N"c AndAlso
                   (sb.Length = 1 OrElse Not (Char.IsLetterOrDigit(sb(sb.Length - 2)) OrElse sb(sb.Length - 2) = "_"c)) Then
                    sb.Length -= 1
                End If
                literals.Add(sql.Substring(i, Math.Min(j + 1, sql.Length) - i))
                sb.Append(ChrW(1)).Append(literals.Count - 1).Append(ChrW(2))
                i = j + 1
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(j < 0, sql.Length, j + 2)
                sb.Append(" "c)
            Else
                sb.Append(c)
                i += 1
            End If
        End While
        Return sb.ToString()
    End Function

    ' The T-SQL forms SQLite lacks.
    Private Shared Function Rewrite(s As String) As String
        ' Both forms become SQLite's last rowid, so the trigger case where SQL Server's @@IDENTITY
        ' and SCOPE_IDENTITY() differ is not kept, and an insert into a table without an identity
        ' column still leaves a rowid where SQL Server's @@IDENTITY gives NULL.
        s = Regex.Replace(s, "@@IDENTITY\b|\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", Opt)
        ' The seed and increment of IDENTITY(seed, increment) are dropped, so keys start at 1 and
        ' step by 1 whatever SQL Server would have started from.
        s = Regex.Replace(s, "\[?\b(?:big)?int\b\]?\s+(?:NOT\s+NULL\s+)?IDENTITY\s*(?:\(\s*\d+\s*,\s*\d+\s*\))?(?:\s+NOT\s+NULL)?\s+PRIMARY\s+KEY(?:\s+(?:NON)?CLUSTERED)?",
                          "INTEGER PRIMARY KEY AUTOINCREMENT", Opt)
        ' An IDENTITY column that is not the primary key becomes a plain INTEGER, which SQLite
        ' does not fill, so it stays NULL unless a value is given, where SQL Server would number
        ' it.
        s = Regex.Replace(s, "\[?\b(?:big)?int\b\]?\s+IDENTITY\s*(?:\(\s*\d+\s*,\s*\d+\s*\))?", "INTEGER", Opt)
        s = Regex.Replace(s, "\(\s*max\s*\)", "(2147483647)", Opt)
        s = Regex.Replace(s, "\bGETDATE\s*\(\s*\)", "(strftime('%Y-%m-%d %H:%M:%f','now','localtime'))", Opt)
        ' SQLite's length counts trailing spaces, which SQL Server's LEN leaves out, so LEN('ab
        ' ') is 4 here and 2 there.
        s = Regex.Replace(s, "\bLEN\s*\(", "length(", Opt)
        s = Regex.Replace(s, "\bISNULL\s*\(", "ifnull(", Opt)
        s = Regex.Replace(s, "(?:\[dbo\]|\bdbo)\s*\.\s*", "", Opt)
        ' Every named collation, case-sensitive ones too, becomes NOCASE, which folds only ASCII
        ' letters, while SQL Server follows the collation named.
        s = Regex.Replace(s, "\bCOLLATE\s+\w+", "COLLATE NOCASE", Opt)
        If Regex.IsMatch(s, "^CREATE\s+TABLE\b", Opt) Then
            ' Text columns compare without case, as with Chinese_PRC_CI_AS.
            s = Regex.Replace(s, "((?:\[[^\]]+\]|""[^""]+""|\w+)\s+)(n?(?:var)?char|n?text)\b(\s*\(\s*\d+\s*\))?", "$1$2$3 COLLATE NOCASE", Opt)
            s = Regex.Replace(s, "\b(?:NON)?CLUSTERED\b", "", Opt)
        End If
        Return s
    End Function

    Private Function RunStatement(sql As String, word As String, params As List(Of KeyValuePair(Of String, Object))) As StatementResult
        Dim res As New StatementResult
        Using cmd = db.CreateCommand()
            cmd.CommandText = sql
            For Each p In params
                cmd.Parameters.Add(New SqliteParameter(p.Key, ToSqlite(p.Value)))
            Next
            Select Case word
                Case "INSERT", "UPDATE", "DELETE"
                    res.Count = cmd.ExecuteNonQuery()
                    res.HasCount = True
                    res.CurCmd = If(word = "INSERT", &HC3, If(word = "DELETE", &HC4, &HC5))
                    Return res
            End Select
            Using rd = cmd.ExecuteReader()
                If rd.FieldCount = 0 Then Return res
                res.Columns = New List(Of ResultColumn)
                For i = 0 To rd.FieldCount - 1
                    Dim name = rd.GetName(i)
                    If name.Length > 255 Then name = name.Substring(0, 255)
                    Dim col = Declared(rd.GetDataTypeName(i))
                    col.Name = name
                    res.Columns.Add(col)
                Next
                While rd.Read()
                    Dim row(rd.FieldCount - 1) As Object
                    For i = 0 To rd.FieldCount - 1
                        Try
                            row(i) = rd.GetValue(i)
                        Catch ex As Exception
                            row(i) = rd.GetString(i)     ' e.g. a date Mono.Data.Sqlite cannot read; ToDate reads more forms
                        End Try
                    Next
                    res.Rows.Add(row)
                End While
            End Using
        End Using
        For i = 0 To res.Columns.Count - 1
            Dim col = res.Columns(i)
            If col.Inferred Then Infer(col, res.Rows, i)
            For Each row In res.Rows
                row(i) = Convert(row(i), col)
            Next
            Widen(col, res.Rows, i)
        Next
        res.HasCount = True
        res.Count = res.Rows.Count
        res.CurCmd = &HC1
        Return res
    End Function

    ' Values as SQLite stores them: decimal/money as numbers, datetime as sortable text, bit as 0/1.
    Private Shared Function ToSqlite(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is Decimal Then
            Dim d = CDec(v)
            If d = Decimal.Truncate(d) AndAlso Math.Abs(d) < 1000000000000000000D Then Return CLng(d)
            Return CDbl(d)
        End If
        If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
        Return v
    End Function

    ' The column type from SQLite's declared type of the result column ("" for expressions).
    Private Shared Function Declared(decl As String) As ResultColumn
        Dim col As New ResultColumn
        Dim m = Regex.Match(If(decl, ""), "^\s*(\w+)\s*(?:\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\))?")
        Dim t = m.Groups(1).Value.ToUpperInvariant()
        Dim n = If(m.Groups(2).Success, CLng(m.Groups(2).Value), 0L)
        Select Case t
            Case "BIGINT" : col.Kind = ColKind.BigInt
            Case "INT", "INTEGER", "SMALLINT", "TINYINT" : col.Kind = ColKind.Int
            Case "BIT" : col.Kind = ColKind.Bit
            Case "MONEY", "SMALLMONEY" : col.Kind = ColKind.Money
            Case "DECIMAL", "NUMERIC"
                col.Kind = ColKind.Dec
                col.Precision = If(m.Groups(2).Success, CInt(Math.Min(n, 38)), 18)
                col.Scale = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
            ' DATE and DATETIME2 columns come back as datetime, so a date carries a midnight time
            ' and a datetime2 value keeps only the 1/300 s steps datetime holds.
            Case "DATETIME", "SMALLDATETIME", "DATETIME2", "DATE" : col.Kind = ColKind.DateTime
            Case "FLOAT", "REAL", "DOUBLE" : col.Kind = ColKind.Float
            Case "NVARCHAR", "NCHAR"
                col.Kind = ColKind.NVarChar
                col.Size = If(n = 0 OrElse n > 4000, -1, CInt(n))
            Case "VARCHAR", "CHAR"
                col.Kind = ColKind.VarChar
                col.Size = If(n = 0 OrElse n > 8000, -1, CInt(n))
            Case "NTEXT", "TEXT"
                col.Kind = ColKind.NVarChar
                col.Size = -1
            Case Else
                col.Inferred = True
        End Select
        Return col
    End Function

    ' Expression columns (COUNT(*), SUM(..), literals): ints that fit 32 bits -> int, else bigint; real -> float; text -> nvarchar.
    Private Shared Sub Infer(col As ResultColumn, rows As List(Of Object()), i As Integer)
        Dim anyText = False, anyReal = False, anyInt = False, big = False, longText = False
        For Each row In rows
            Dim v = row(i)
            If TypeOf v Is Long OrElse TypeOf v Is Integer Then
                anyInt = True
                If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then big = True
            ElseIf TypeOf v Is Double Then
                anyReal = True
            ElseIf Not IsDBNull(v) AndAlso v IsNot Nothing Then
                anyText = True
                If System.Convert.ToString(v, Inv).Length > 4000 Then longText = True
            End If
        Next
        If anyText OrElse Not (anyInt OrElse anyReal) Then
            col.Kind = ColKind.NVarChar
            col.Size = If(longText, -1, 4000)
        ElseIf anyReal Then
            col.Kind = ColKind.Float
        Else
            col.Kind = If(big, ColKind.BigInt, ColKind.Int)
        End If
    End Sub

    ' Makes room for values larger than the declared type holds (SQLite does not enforce it).
    Private Shared Sub Widen(col As ResultColumn, rows As List(Of Object()), i As Integer)
        For Each row In rows
            Dim v = row(i)
            If v Is Nothing Then Continue For
            If col.Kind = ColKind.Int AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then
                col.Kind = ColKind.BigInt
            ElseIf col.Kind = ColKind.Dec Then
                Dim digits = Decimal.Truncate(Math.Abs(CDec(v))).ToString(Inv).Length + col.Scale
                If digits > col.Precision Then col.Precision = Math.Min(38, digits)
            ElseIf col.Kind = ColKind.NVarChar AndAlso col.Size > 0 AndAlso CStr(v).Length > col.Size Then
                col.Size = If(CStr(v).Length > 4000, -1, 4000)
            ElseIf col.Kind = ColKind.VarChar AndAlso col.Size > 0 AndAlso Gbk.GetByteCount(CStr(v)) > col.Size Then
                col.Size = If(Gbk.GetByteCount(CStr(v)) > 8000, -1, 8000)
            End If
        Next
        If col.Kind = ColKind.Int Then
            For Each row In rows
                If row(i) IsNot Nothing Then row(i) = CInt(row(i))
            Next
        End If
    End Sub

    ' A stored value as the .NET value of the column's type; Nothing for NULL.
    Private Shared Function Convert(v As Object, col As ResultColumn) As Object
        If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
        Select Case col.Kind
            Case ColKind.Int, ColKind.BigInt : Return CLng(Math.Round(ToDec(v)))   ' Widen makes int values Integer
            Case ColKind.Bit
                If TypeOf v Is String Then Return CStr(v) = "1" OrElse String.Equals(CStr(v), "true", StringComparison.OrdinalIgnoreCase)
                Return ToDec(v) <> 0
            Case ColKind.Float : Return CDbl(ToDec(v))
            Case ColKind.Money : Return Math.Round(ToDec(v), 4, MidpointRounding.AwayFromZero)
            Case ColKind.Dec : Return Math.Round(ToDec(v), col.Scale, MidpointRounding.AwayFromZero)
            Case ColKind.DateTime : Return ToDate(v)
            Case Else
                If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
                If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
                If TypeOf v Is Byte() Then Return Text.Encoding.UTF8.GetString(CType(v, Byte()))
                Return System.Convert.ToString(v, Inv)
        End Select
    End Function

    Private Shared Function ToDec(v As Object) As Decimal
        If TypeOf v Is Boolean Then Return If(CBool(v), 1D, 0D)
        If TypeOf v Is String Then
            Dim d As Decimal
            If Decimal.TryParse(CStr(v), NumberStyles.Float, Inv, d) Then Return d
            Throw New InvalidCastException("Error converting data type nvarchar to numeric: '" & CStr(v) & "'")
        End If
        Return System.Convert.ToDecimal(v, Inv)
    End Function

    Private Shared ReadOnly DateForms As String() = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd",
        "yyyy-M-d H:mm:ss.FFFFFFF", "yyyy-M-d H:mm:ss", "yyyy-M-d", "yyyy/M/d H:mm:ss.FFFFFFF", "yyyy/M/d H:mm:ss", "yyyy/M/d H:mm", "yyyy/M/d",
        "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyyMMdd"}

    Private Shared Function ToDate(v As Object) As Date
        If TypeOf v Is Date Then Return CDate(v)
        Dim d As Date
        Dim s = System.Convert.ToString(v, Inv).Trim()
        If Date.TryParseExact(s, DateForms, Inv, DateTimeStyles.None, d) OrElse Date.TryParse(s, Inv, DateTimeStyles.None, d) Then Return d
        Throw New InvalidCastException("Conversion failed when converting date and/or time from character string: '" & s & "'")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub
End Class
