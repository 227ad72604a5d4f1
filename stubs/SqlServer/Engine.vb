' Stands in for Microsoft SQL Server for the zalreVan program and hands storage and SQL to SQLite.
' This file: turns the SQL Server forms that the program's SQL uses into SQLite's, runs each
' statement in SQLite and writes the results as TDS tokens typed from the declared column types.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Friend Module Engine
    Public Db As SqliteConnection
    ''' <summary>"table.column" -> declared type, e.g. "decimal(18,2)".</summary>
    Public ReadOnly DeclTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Const IC As RegexOptions = RegexOptions.IgnoreCase
    Const Now_ As String = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"

    Function DateText(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    ''' <summary>Splits a batch on ';' (outside literals and comments) and translates each statement.
    ''' With ddl, also CREATE TABLE forms: IDENTITY, (max), case-insensitive text columns.</summary>
    Function Translate(sql As String, Optional ddl As Boolean = False) As List(Of String)
        Dim lits As New List(Of String), sb As New StringBuilder, parts As New List(Of String)
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i), nx = If(i + 1 < sql.Length, sql(i + 1), ChrW(0))
            If c = "'"c Then
                Dim j = i + 1
                Do
                    j = sql.IndexOf("'"c, j)
                    If j < 0 Then j = sql.Length - 1 : Exit Do
                    If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then j += 2 Else Exit Do
                Loop
                ' N'...' -> '...'
                If sb.Length > 0 AndAlso Char.ToUpperInvariant(sb(sb.Length - 1)) = "N"c AndAlso
                   (sb.Length = 1 OrElse Not (Char.IsLetterOrDigit(sb(sb.Length - 2)) OrElse "_@#$".Contains(sb(sb.Length - 2)))) Then sb.Length -= 1
                lits.Add(sql.Substring(i, j - i + 1))
                sb.Append(ChrW(&HE000)).Append(lits.Count - 1).Append(ChrW(&HE001))
                i = j + 1
            ElseIf c = "["c Then
                Dim j = sql.IndexOf("]"c, i)
                If j < 0 Then j = sql.Length - 1
                sb.Append(sql, i, j - i + 1) : i = j + 1
            ElseIf c = "-"c AndAlso nx = "-"c Then
                Dim j = sql.IndexOf(ChrW(10), i)
                i = If(j < 0, sql.Length, j) : sb.Append(" "c)
            ElseIf c = "/"c AndAlso nx = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(j < 0, sql.Length, j + 2) : sb.Append(" "c)
            ElseIf c = ";"c Then
                parts.Add(sb.ToString()) : sb.Clear() : i += 1
            Else
                sb.Append(c) : i += 1
            End If
        End While
        parts.Add(sb.ToString())

        Dim result As New List(Of String)
        For Each s In parts
            If s.Trim().Length = 0 Then Continue For
            ' SET statements such as SET NOCOUNT ON are dropped, not applied, so row counts still
            ' go back in DONE tokens, unlike SQL Server with NOCOUNT on.
            If Regex.IsMatch(s, "^\s*SET\s+\w+(\s*,\s*\w+)*\s+(ON|OFF)\s*$", IC) Then Continue For ' SET NOCOUNT ON and the like
            s = Regex.Replace(s, "(\[dbo\]|\bdbo)\.", "", IC)
            s = Regex.Replace(s, "\bGETDATE\s*\(\s*\)", Now_, IC)
            s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", IC)
            s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", IC)
            ' SELECT TOP (n) ... -> SELECT ... LIMIT n
            Dim m = Regex.Match(s, "^(\s*SELECT\s+(?:DISTINCT\s+)?)TOP\s*(?:\(\s*(\d+)\s*\)|(\d+))", IC)
            ' Only a TOP at the very start of a statement becomes LIMIT; a TOP inside a subquery
            ' reaches SQLite unchanged, where SQL Server accepts it.
            If m.Success Then s = m.Groups(1).Value & s.Substring(m.Length) & " LIMIT " & m.Groups(2).Value & m.Groups(3).Value
            ' UPDATE t SET ... FROM t [WHERE ...] -> UPDATE t SET ... [WHERE ...]
            m = Regex.Match(s, "^\s*UPDATE\s+(\[[^\]]+\]|\w+)", IC)
            If m.Success Then
                Dim t = m.Groups(1).Value.Trim("["c, "]"c)
                ' Only a FROM naming the updated table itself is removed; an UPDATE whose FROM
                ' names another table reaches SQLite as written, where SQL Server reads it as its
                ' own UPDATE FROM form.
                s = Regex.Replace(s, "\s+FROM\s+(\[[^\]]+\]|\w+)(?=\s+WHERE\b|\s*$)",
                    Function(f As Match) If(f.Groups(1).Value.Trim("["c, "]"c).Equals(t, StringComparison.OrdinalIgnoreCase), "", f.Value), IC)
            End If
            If ddl Then
                s = Regex.Replace(s, "\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?", "integer PRIMARY KEY AUTOINCREMENT", IC)
                s = Regex.Replace(s, "\(\s*max\s*\)", "", IC)
                s = Regex.Replace(s, "(?<=[\]\w]\s+)(n?varchar|n?char|n?text)\b(\s*\(\s*\d+\s*\))?", "$0 COLLATE NOCASE", IC)
            End If
            result.Add(Regex.Replace(s, ChrW(&HE000) & "(\d+)" & ChrW(&HE001), Function(x As Match) lits(CInt(x.Groups(1).Value))))
        Next
        Return result
    End Function

    ''' <summary>Creates the tables from the schema when the database has none; reads the declared types.</summary>
    Sub Open(dbFile As String, schemaFile As String)
        Db = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = dbFile}.ToString())
        Db.Open()
        If Scalar("SELECT count(*) FROM sqlite_master WHERE type='table'") = 0 Then
            If schemaFile Is Nothing OrElse Not IO.File.Exists(schemaFile) Then Throw New IO.FileNotFoundException("schema not found: src/jalvitia.sql")
            Using tx = Db.BeginTransaction()
                For Each st In Translate(IO.File.ReadAllText(schemaFile), True)
                    Using c = Db.CreateCommand()
                        c.CommandText = st : c.ExecuteNonQuery()
                    End Using
                Next
                tx.Commit()
            End Using
        End If
        Dim tables As New List(Of String)
        Using c = Db.CreateCommand()
            c.CommandText = "SELECT name FROM sqlite_master WHERE type='table'"
            Using r = c.ExecuteReader()
                While r.Read() : tables.Add(r.GetString(0)) : End While
            End Using
        End Using
        For Each t In tables
            Using c = Db.CreateCommand()
                c.CommandText = "PRAGMA table_info([" & t & "])"
                Using r = c.ExecuteReader()
                    While r.Read() : DeclTypes(t & "." & r.GetString(1)) = r.GetString(2) : End While
                End Using
            End Using
        Next
    End Sub

    Function Scalar(sql As String) As Long
        Using c = Db.CreateCommand()
            c.CommandText = sql : Return CLng(c.ExecuteScalar())
        End Using
    End Function

    ''' <summary>Runs a batch (or the statement of sp_executesql when inProc) and writes its tokens.</summary>
    Sub Run(sql As String, pars As List(Of KeyValuePair(Of String, Object)), w As TdsWriter, inProc As Boolean)
        Dim tok As Byte = If(inProc, &HFF, &HFD)
        Dim pending As Long() = Nothing                            ' status, command, count of the last statement
        Dim failed = False
        ' All client connections share this one SQLite connection and run their batches one at a
        ' time under this lock, where SQL Server gives each connection its own session.
        SyncLock Db
            Try
                For Each st In Translate(sql)
                    If pending IsNot Nothing Then w.Done(tok, CInt(pending(0)) Or 1, CInt(pending(1)), pending(2)) : pending = Nothing
                    Using c = Db.CreateCommand()
                        c.CommandText = st
                        For Each p In pars
                            c.Parameters.AddWithValue(p.Key, p.Value)
                        Next
                        Using r = c.ExecuteReader()
                            If r.FieldCount > 0 Then
                                pending = {&H10, &HC1, WriteResult(r, w)}
                            Else
                                Dim cmd = Array.IndexOf({"", "", "", "INSERT", "DELETE", "UPDATE"}, Regex.Match(st, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant())
                                pending = If(cmd > 0, {&H10, &HC0 + cmd, CLng(r.RecordsAffected)}, {0L, 0L, 0L})
                            End If
                        End Using
                    End Using
                Next
            Catch ex As Exception
                If pending IsNot Nothing Then w.Done(tok, CInt(pending(0)) Or 1, CInt(pending(1)), pending(2))
                ' The client gets SQLite's message text rather than SQL Server's wording for the
                ' same failure.
                w.Err(Regex.Replace(ex.Message, "^SQLite Error \d+: '(.*)'\.$", "$1", RegexOptions.Singleline))
                failed = True
            End Try
        End SyncLock
        If failed Then
            w.Done(If(inProc, CByte(&HFE), CByte(&HFD)), 2, 0, 0)
            Return
        End If
        If inProc Then
            If pending IsNot Nothing Then w.Done(tok, CInt(pending(0)) Or 1, CInt(pending(1)), pending(2))
            w.B(&H79) : w.W.Write(0)                               ' RETURNSTATUS 0
            w.Done(&HFE, 0, 0, 0)
        ElseIf pending IsNot Nothing Then
            w.Done(tok, CInt(pending(0)), CInt(pending(1)), pending(2))
        Else
            w.Done(tok, 0, 0, 0)
        End If
    End Sub

    ''' <summary>TDS type of a declared column type, or Nothing when there is none.</summary>
    Function KindOf(decl As String) As String
        Select Case Regex.Match(If(decl, ""), "^\s*(\w*)").Groups(1).Value.ToLowerInvariant()
            Case "tinyint" : Return "i1"
            Case "smallint" : Return "i2"
            Case "int", "integer" : Return "i4"
            Case "bigint" : Return "i8"
            Case "bit" : Return "bit"
            Case "real" : Return "f4"
            Case "float", "double" : Return "f8"
            Case "money", "smallmoney" : Return "money"
            Case "decimal", "numeric" : Return "dec"
            ' date and datetime2 columns go out as the 8-byte datetime type, so they arrive with
            ' datetime's range and precision rather than as SQL Server's date or datetime2 types.
            Case "datetime", "smalldatetime", "date", "datetime2" : Return "dt"
            Case "image", "varbinary", "binary", "blob" : Return "bin"
            Case "nvarchar", "varchar", "nchar", "char", "ntext", "text" : Return "str"
            Case Else : Return Nothing
        End Select
    End Function

    ''' <summary>Writes COLMETADATA and the rows of one result; returns the row count.</summary>
    Function WriteResult(r As SqliteDataReader, out As TdsWriter) As Long
        Dim n = r.FieldCount, w As New TdsWriter                   ' written whole or not at all
        Dim schema = r.GetSchemaTable()
        Dim rows As New List(Of Object())
        While r.Read()
            Dim v(n - 1) As Object
            r.GetValues(v) : rows.Add(v)
        End While
        Dim kinds(n - 1) As String, prec(n - 1) As Byte, scale(n - 1) As Byte
        For i = 0 To n - 1
            Dim decl As String = Nothing, bc = TryCast(schema.Rows(i)("BaseColumnName"), String)
            If bc IsNot Nothing AndAlso Not DeclTypes.TryGetValue(TryCast(schema.Rows(i)("BaseTableName"), String) & "." & bc, decl) Then decl = r.GetDataTypeName(i)
            kinds(i) = KindOf(decl)
            If kinds(i) = "dec" Then
                Dim m = Regex.Match(decl, "\(\s*(\d+)\s*(?:,\s*(\d+))?")
                prec(i) = If(m.Success, CByte(m.Groups(1).Value), 18)
                scale(i) = If(m.Groups(2).Success, CByte(m.Groups(2).Value), 0)
            ElseIf kinds(i) Is Nothing Then
                ' a computed column: by its values (text in the stored datetime form is a datetime)
                Dim seen As New HashSet(Of String), big = False
                For Each row In rows
                    Dim v = row(i)
                    If TypeOf v Is Long Then big = big OrElse CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue
                    If v IsNot DBNull.Value Then seen.Add(If(TypeOf v Is Byte(), "bin", If(TypeOf v Is Double, "f8", If(TypeOf v Is Long, "int",
                        If(Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$"), "dt", "str")))))
                Next
                kinds(i) = If(seen.Contains("bin"), "bin", If(seen.Contains("str") OrElse (seen.Contains("dt") AndAlso seen.Count > 1), "str",
                    If(seen.Contains("dt"), "dt", If(seen.Contains("f8"), "f8", If(seen.Contains("int"), If(big, "i8", "i4"), "str")))))
            End If
        Next

        w.B(&H81) : w.U16(n)
        For i = 0 To n - 1
            ' Every column is flagged nullable whatever its declaration, unlike SQL Server, which
            ' marks NOT NULL columns as such.
            w.W.Write(0) : w.U16(9)                                ' user type, flags: nullable
            Select Case kinds(i)
                Case "i1" : w.B(&H26, 1)
                Case "i2" : w.B(&H26, 2)
                Case "i4" : w.B(&H26, 4)
                Case "i8" : w.B(&H26, 8)
                Case "bit" : w.B(&H68, 1)
                Case "f4" : w.B(&H6D, 4)
                Case "f8" : w.B(&H6D, 8)
                Case "money" : w.B(&H6E, 8)
                Case "dt" : w.B(&H6F, 8)
                Case "dec" : w.B(&H6A, 17, prec(i), scale(i))
                Case "bin" : w.B(&HA5, &HFF, &HFF)
                ' Every text column is described as nvarchar(max) whatever its declared type and
                ' length, so the client sees no varchar or length as it would from SQL Server.
                Case Else : w.B(&HE7, &HFF, &HFF) : w.B(TdsWriter.Collation)
            End Select
            w.BVar(r.GetName(i))
        Next
        For Each row In rows
            w.B(&HD1)
            For i = 0 To n - 1
                WriteValue(w, kinds(i), scale(i), row(i))
            Next
        Next
        out.B(w.M.ToArray())
        Return rows.Count
    End Function

    Function Num(v As Object) As Double
        If TypeOf v Is String Then Return If(CStr(v).Trim() = "", 0, Double.Parse(CStr(v), NumberStyles.Float, Inv))
        Return Convert.ToDouble(v, Inv)
    End Function

    Sub WriteValue(w As TdsWriter, kind As String, scale As Integer, v As Object)
        Dim o = w.W
        If kind = "str" Then
            w.Plp(If(v Is DBNull.Value, Nothing, Encoding.Unicode.GetBytes(If(TypeOf v Is Double, CDbl(v).ToString("R", Inv),
                  If(TypeOf v Is Byte(), Encoding.UTF8.GetString(DirectCast(v, Byte())), Convert.ToString(v, Inv))))))
            Return
        End If
        If kind = "bin" Then
            w.Plp(If(v Is DBNull.Value, Nothing, If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.UTF8.GetBytes(Convert.ToString(v, Inv)))))
            Return
        End If
        If v Is DBNull.Value Then w.B(0) : Return
        Select Case kind
            Case "i1" : w.B(1, CByte(Num(v)))
            Case "i2" : w.B(2) : o.Write(CShort(Num(v)))
            Case "i4" : w.B(4) : o.Write(CInt(Num(v)))
            Case "i8" : w.B(8) : o.Write(CLng(Num(v)))
            Case "bit" : w.B(1, If(Num(v) <> 0, CByte(1), CByte(0)))
            Case "f4" : w.B(4) : o.Write(CSng(Num(v)))
            Case "f8" : w.B(8) : o.Write(Num(v))
            Case "money"
                Dim x = CLng(Decimal.Round(CDec(Num(v)) * 10000D))
                w.B(8) : o.Write(CInt(x >> 32)) : o.Write(CUInt(x And &HFFFFFFFFL))
            Case "dec"
                ' The value passes through Double in Num first, so digits beyond Double's
                ' precision are not kept exactly as SQL Server's decimal would keep them.
                Dim d = Decimal.Round(CDec(Num(v)), scale)
                Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, scale))))
                w.B(17, If(d < 0, CByte(0), CByte(1)))
                o.Write(bits(0)) : o.Write(bits(1)) : o.Write(bits(2)) : o.Write(0)
            Case "dt"
                Dim d As DateTime
                If TypeOf v Is String Then
                    d = DateTime.Parse(CStr(v), Inv, DateTimeStyles.AllowWhiteSpaces)
                Else
                    d = New DateTime(1900, 1, 1).AddDays(Num(v))
                End If
                Dim days = (d.Date - New DateTime(1900, 1, 1)).Days
                Dim t = CLng(Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0))
                If t >= 25920000 Then days += 1 : t = 0
                w.B(8) : o.Write(days) : o.Write(CUInt(t))
        End Select
    End Sub
End Module
