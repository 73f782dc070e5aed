' Part of the SQL Server stand-in (see Program.vb): runs MinoDor's T-SQL on SQLite through Mono.Data.Sqlite, one file
' <data folder>/<database>.db per database, and rewrites what SQLite reads otherwise: insert without the identity
' column, TOP n, YEAR/MONTH/DAY/datepart, 'd/m/yyyy h:m:s' dates (stored as 'yyyy-MM-dd HH:mm:ss'), '1GROUP BY',
' case-insensitive names, parameters and comparisons; sysdatabases in master; BACKUP/RESTORE DATABASE as file copies.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

' One statement's outcome: an error, or a result set (Names, Kinds, Rows), and the row count (-1: none).
Class Res
    Public Names As String(), Kinds As Char(), Rows As New List(Of Object()), Count As Integer = -1
    Public Err As String, ErrNo As Integer
End Class

Module Motor
    Const IC As RegexOptions = RegexOptions.IgnoreCase
    ReadOnly Gate As New Object
    ReadOnly Quoted As New Regex("('(?:[^']|'')*')")

    Sub Init(scripts As String)
        SqliteFunction.RegisterFunction(GetType(SqlLike))
        SqliteFunction.RegisterFunction(GetType(NoCase))
        If DbFile("bdSIGORPROD") IsNot Nothing Then Return
        Dim files = Directory.GetFiles(scripts, "*.sql")
        Array.Sort(files, StringComparer.Ordinal)
        Dim sql = String.Join(vbLf & ";" & vbLf, files.Select(AddressOf File.ReadAllText))
        sql = Regex.Replace(Regex.Replace(sql, "^\s*--.*$", "", RegexOptions.Multiline), "^\s*GO\s*$", ";", RegexOptions.Multiline Or IC)
        Dim f = Path.Combine(DataDir, "bdSIGORPROD.db")
        File.Delete(f & ".tmp")
        Using cn As New SqliteConnection("Data Source=" & f & ".tmp")
            cn.Open()
            For Each s In Statements(sql)
                If Not Regex.IsMatch(s, "^\s*(create\s+database|use)\b", IC) Then ExecOne(cn, s, Nothing)
            Next
        End Using
        File.Move(f & ".tmp", f)
        Console.WriteLine("Created " & f & " from " & scripts)
    End Sub

    Function DbFile(name As String) As String
        Return Directory.GetFiles(DataDir, "*.db").FirstOrDefault(Function(f) Path.GetFileNameWithoutExtension(f).Equals(name, StringComparison.OrdinalIgnoreCase))
    End Function

    Function Run(db As String, batch As String, p As Dictionary(Of String, Object)) As List(Of Res)
        Dim list As New List(Of Res)
        SyncLock Gate
            For Each s In Statements(batch)
                Dim r As Res
                Try
                    r = Special(s, p)
                    If r Is Nothing Then
                        ' Each statement gets a fresh connection, so unlike a SQL Server session,
                        ' temporary tables, open transactions and variables set by DECLARE do not
                        ' carry over to the next statement.
                        Using cn = Open(db)
                            r = ExecOne(cn, s, p)
                        End Using
                    End If
                Catch ex As Exception
                    ' Only SQLite UNIQUE failures get SQL Server's number 2627, and every other
                    ' failure is reported as 50000 where SQL Server would give its own number.
                    r = New Res With {.Err = ex.Message.Split(ChrW(10)).Last().Trim(), .ErrNo = If(ex.Message.Contains("UNIQUE"), 2627, 50000)}
                End Try
                list.Add(r)
                ' SQL Server goes on after a statement-level error such as a key violation, but
                ' here the first error drops the rest of the batch.
                If r.Err IsNot Nothing Then Exit For
            Next
        End SyncLock
        Return list
    End Function

    ' Splits a batch at the semicolons that are outside string literals.
    Function Statements(batch As String) As List(Of String)
        Dim l As New List(Of String), cur As New StringBuilder, parts = Quoted.Split(batch)
        For i = 0 To parts.Length - 1
            Dim q = If(i Mod 2 = 1, {parts(i)}, parts(i).Split(";"c))
            For j = 0 To q.Length - 1
                If j > 0 Then l.Add(cur.ToString()) : cur.Clear()
                cur.Append(q(j))
            Next
        Next
        l.Add(cur.ToString())
        Return l.Where(Function(x) x.Trim() <> "").ToList()
    End Function

    Function Param(p As Dictionary(Of String, Object), name As String) As Object
        If p Is Nothing OrElse Not p.ContainsKey(name.ToLowerInvariant()) Then Throw New Exception("Must declare the scalar variable """ & name & """.")
        Return p(name.ToLowerInvariant())
    End Function

    ' BACKUP DATABASE copies the database file to the path; RESTORE DATABASE copies it back. ALTER DATABASE does nothing.
    Function Special(s As String, p As Dictionary(Of String, Object)) As Res
        Dim m = Regex.Match(s, "^\s*(backup|restore)\s+database\s+\[?([^\]\s]+)\]?\s+(?:to|from)\s+disk\s*=\s*(?:(@\w+)|N?'((?:[^']|'')*)')", IC)
        If m.Success Then
            Dim ruta As String = If(m.Groups(3).Success, Param(p, m.Groups(3).Value), m.Groups(4).Value.Replace("''", "'"))
            Dim name = m.Groups(2).Value, f = DbFile(name)
            If m.Groups(1).Value.ToLowerInvariant() = "backup" Then
                If f Is Nothing Then Throw New Exception("Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
                ' The target file is overwritten, while SQL Server's BACKUP appends to an existing
                ' media set unless WITH INIT is given.
                File.Copy(f, ruta, True)
            Else
                Dim head(15) As Byte
                Using fs = File.OpenRead(ruta)
                    fs.Read(head, 0, 16)
                End Using
                If Encoding.ASCII.GetString(head) <> "SQLite format 3" & vbNullChar Then Throw New Exception("The media family on device '" & ruta & "' is incorrectly formed. SQL Server cannot process this media family.")
                File.Copy(ruta, If(f, Path.Combine(DataDir, name & ".db")), True)
            End If
            Return New Res
        End If
        Return If(Regex.IsMatch(s, "^\s*alter\s+database\b", IC), New Res, Nothing)
    End Function

    ' master is an in-memory database whose sysdatabases lists master and the database files.
    Function Open(db As String) As SqliteConnection
        Dim master = db.Equals("master", StringComparison.OrdinalIgnoreCase)
        Dim f = If(master, ":memory:", DbFile(db))
        If f Is Nothing Then Throw New Exception("Database '" & db & "' does not exist.")
        Dim cn As New SqliteConnection("Data Source=" & f)
        cn.Open()
        If master Then
            ' Unlike SQL Server's, this sysdatabases has only name and dbid, and the ids after
            ' master follow the file list order instead of starting with tempdb, model and msdb.
            Plain(cn, "create table sysdatabases (name text collate nocase, dbid int)")
            Dim names = Directory.GetFiles(DataDir, "*.db").Select(AddressOf Path.GetFileNameWithoutExtension).ToList()
            names.Insert(0, "master")
            For i = 0 To names.Count - 1
                Plain(cn, "insert into sysdatabases values (@p0, @p1)", names(i), i + 1)
            Next
        End If
        Return cn
    End Function

    Function ExecOne(cn As SqliteConnection, s As String, p As Dictionary(Of String, Object)) As Res
        Dim names As New HashSet(Of String), r As New Res
        s = Translate(cn, s, names)
        Using cm As New SqliteCommand(s, cn)
            For Each n In names
                cm.Parameters.Add(New SqliteParameter(n, Bindable(Param(p, n))))
            Next
            Using rd = cm.ExecuteReader()
                If rd.FieldCount = 0 Then
                    r.Count = rd.RecordsAffected
                Else
                    r.Names = Enumerable.Range(0, rd.FieldCount).Select(Function(i) rd.GetName(i)).ToArray()
                    r.Kinds = New Char(rd.FieldCount - 1) {}
                    While rd.Read()
                        Dim row(rd.FieldCount - 1) As Object
                        For i = 0 To row.Length - 1
                            If Not rd.IsDBNull(i) Then row(i) = rd.GetValue(i) : r.Kinds(i) = Merge(r.Kinds(i), KindOf(row(i)))
                        Next
                        r.Rows.Add(row)
                    End While
                    For i = 0 To r.Names.Length - 1
                        If r.Kinds(i) = Nothing Then r.Kinds(i) = KindOfDecl(rd, i)
                    Next
                    For Each row In r.Rows
                        For i = 0 To row.Length - 1
                            row(i) = Cast(row(i), r.Kinds(i))
                        Next
                    Next
                    r.Count = r.Rows.Count
                End If
            End Using
        End Using
        ' SQL Server keeps int columns as numbers ('' becomes 0) and bit columns as 0/1 (-1 becomes 1).
        Dim m = Regex.Match(s, "^\s*(?:insert\s+into|update)\s+\[?(\w+)", IC)
        If m.Success Then
            For Each c In Columns(cn, m.Groups(1).Value)
                ' Text that is not a number becomes 0 here through SQLite's cast, where SQL Server
                ' would reject the conversion, and all rows of the table are reconverted, not just
                ' the changed ones.
                If c(1) = "int" Then Plain(cn, String.Format("update [{0}] set [{1}] = cast([{1}] as integer) where typeof([{1}]) = 'text'", m.Groups(1).Value, c(0)))
                If c(1) = "bit" Then Plain(cn, String.Format("update [{0}] set [{1}] = 1 where [{1}] not in (0, 1)", m.Groups(1).Value, c(0)))
            Next
        End If
        Return r
    End Function

    Sub Plain(cn As SqliteConnection, sql As String, ParamArray v As Object())
        Using cm As New SqliteCommand(sql, cn)
            For i = 0 To v.Length - 1
                cm.Parameters.Add(New SqliteParameter("@p" & i, v(i)))
            Next
            cm.ExecuteNonQuery()
        End Using
    End Sub

    Function Bindable(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        If TypeOf v Is String Then Return DateIso(v)
        Return v
    End Function

    ' 'd/m/yyyy[ h:m[:s]]', as the program builds its dates, becomes 'yyyy-MM-dd HH:mm:ss'; other text is left alone.
    Function DateIso(s As String) As String
        Dim m = Regex.Match(s, "^(\d{1,2})/(\d{1,2})/(\d{4})(?:\s+(\d{1,2}):(\d{1,2})(?::(\d{1,2}))?)?$")
        If Not m.Success Then Return s
        Dim g = Function(i As Integer) If(m.Groups(i).Success, CInt(m.Groups(i).Value), 0)
        Return New Date(g(3), g(2), g(1), g(4), g(5), g(6)).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    Function Translate(cn As SqliteConnection, s As String, names As HashSet(Of String)) As String
        Dim parts = Quoted.Split(s)
        For i = 0 To parts.Length - 1
            If i Mod 2 = 1 Then
                parts(i) = "'" & DateIso(parts(i).Substring(1, parts(i).Length - 2)) & "'"
                Continue For
            End If
            Dim t = Regex.Replace(parts(i), "(?<![\w.@#$])(\d+)(?=[^\W\d])", "$1 ") ' 1GROUP BY
            t = Regex.Replace(t, "\bN$", "") ' N'...'
            t = Regex.Replace(t, "\b(?:(year|month|day)\s*\(|datepart\s*\(\s*(\w+)\s*,)\s*([\w.\[\]]+)\s*\)", AddressOf DatePart, IC)
            t = Regex.Replace(t, "@\w+", Function(m)
                                            names.Add(m.Value.ToLowerInvariant())
                                            Return m.Value.ToLowerInvariant()
                                        End Function)
            parts(i) = t
        Next
        s = String.Concat(parts)
        Dim top = Regex.Match(s, "^(\s*select\s+)top\s+(\d+)\s", IC)
        If top.Success Then s = top.Groups(1).Value & s.Substring(top.Length) & " limit " & top.Groups(2).Value
        Dim ins = Regex.Match(s, "^\s*insert\s+into\s+\[?(\w+)\]?\s*(?=values\b)", IC)
        If ins.Success Then
            Dim cols = Columns(cn, ins.Groups(1).Value)
            If cols.Any(Function(c) c(2) = "identity") Then
                s = ins.Value & "(" & String.Join(",", cols.Where(Function(c) c(2) = "").Select(Function(c) "[" & c(0) & "]")) & ") " & s.Substring(ins.Length)
            End If
        End If
        If Regex.IsMatch(s, "^\s*create\s+table\b", IC) Then
            ' Declared seed and increment are dropped, so SQLite numbers the rows from 1 in steps
            ' of 1 whatever the identity clause said.
            s = Regex.Replace(s, "\bint\s+identity\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+not\s+null)?(\s+primary\s+key)?", "integer primary key autoincrement", IC)
            ' SQLite does not enforce the declared lengths, so text longer than varchar(n) is
            ' stored whole instead of raising SQL Server's truncation error.
            s = Regex.Replace(s, "\b(n?varchar|n?char|n?text)\b(\s*\(\s*(\d+|max)\s*\))?", "$0 collate nocase", IC)
        End If
        Return s
    End Function

    Function DatePart(m As Match) As String
        Dim u = If(m.Groups(1).Success, m.Groups(1).Value, m.Groups(2).Value).ToLowerInvariant()
        ' Only year, month and day parts are translated, and any other datepart call reaches
        ' SQLite as written.
        Dim f = If({"year", "yy", "yyyy"}.Contains(u), "%Y", If({"month", "mm", "m"}.Contains(u), "%m", If({"day", "dd", "d"}.Contains(u), "%d", Nothing)))
        Return If(f Is Nothing, m.Value, "cast(strftime('" & f & "', " & m.Groups(3).Value & ") as integer)")
    End Function

    ' Columns of a table: name, declared type (lower case), "identity" for the autoincrement key or "".
    Function Columns(cn As SqliteConnection, table As String) As List(Of String())
        Dim l As New List(Of String())
        Using cm As New SqliteCommand("pragma table_info([" & table & "])", cn), rd = cm.ExecuteReader()
            While rd.Read()
                Dim t = rd.GetValue(2).ToString().ToLowerInvariant()
                l.Add({rd.GetValue(1).ToString(), t, If(t = "integer" AndAlso rd.GetValue(5).ToString() <> "0", "identity", "")})
            End While
        End Using
        Return l
    End Function

    ' Result column kinds: i int, l bigint, b bit, d datetime, f float, x image, s nvarchar.
    Function KindOf(v As Object) As Char
        If TypeOf v Is Boolean Then Return "b"c
        ' The kind comes from the values, not the declared type, so a bigint column whose values
        ' fit in 32 bits is sent as int, and mixed values turn it into text.
        If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return If(CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue, "i"c, "l"c)
        If TypeOf v Is Date Then Return "d"c
        If TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then Return "f"c
        If TypeOf v Is Byte() Then Return "x"c
        Return If(Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$"), "d"c, "s"c)
    End Function

    Function Merge(a As Char, b As Char) As Char
        If a = Nothing OrElse a = b Then Return b
        Return If("il".Contains(a) AndAlso "il".Contains(b), "l"c, "s"c)
    End Function

    Function KindOfDecl(rd As SqliteDataReader, i As Integer) As Char
        Dim t = ""
        Try
            t = rd.GetDataTypeName(i).ToLowerInvariant()
        Catch
        End Try
        For Each k In {"bit:b", "date:d", "int:i", "image:x", "blob:x", "binary:x", "float:f", "real:f", "decimal:f", "numeric:f"}
            If t.Contains(k.Split(":"c)(0)) Then Return k(k.Length - 1)
        Next
        Return "s"c
    End Function

    Function Cast(v As Object, k As Char) As Object
        If v Is Nothing Then Return Nothing
        Select Case k
            Case "d"c : Return If(TypeOf v Is String, Date.ParseExact(v, "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture), v)
            Case "s"c : Return If(TypeOf v Is Date, CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture), Convert.ToString(v, CultureInfo.InvariantCulture))
        End Select
        Return v
    End Function
End Module

' SQL Server's LIKE: case-insensitive (also for accented letters), % _ and [...] wildcards.
<SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class SqlLike
    Inherits SqliteFunction
    Public Overrides Function Invoke(a As Object()) As Object
        If a(0) Is DBNull.Value OrElse a(1) Is DBNull.Value Then Return DBNull.Value
        Dim rx As New StringBuilder("^"), p = Convert.ToString(a(0), CultureInfo.InvariantCulture), i = 0
        While i < p.Length
            Dim j = If(p(i) = "["c, p.IndexOf("]"c, i + 2), -1)
            If j > 0 Then
                Dim body = p.Substring(i + 1, j - i - 1).Replace("\", "\\").Replace("[", "\[")
                rx.Append("[" & If(body.StartsWith("^"), "^" & body.Substring(1), body) & "]")
                i = j
            Else
                rx.Append(If(p(i) = "%"c, ".*", If(p(i) = "_"c, ".", Regex.Escape(p(i)))))
            End If
            i += 1
        End While
        Return If(Regex.IsMatch(Convert.ToString(a(1), CultureInfo.InvariantCulture), rx.ToString() & "$", RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant), 1, 0)
    End Function
End Class

' Replaces SQLite's NOCASE (ASCII only) so that names compare without case for every letter, as SQL Server's CI collation.
<SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
Public Class NoCase
    Inherits SqliteFunction
    Public Overrides Function Compare(a As String, b As String) As Integer
        Dim r = String.Compare(a, b, CultureInfo.InvariantCulture, CompareOptions.IgnoreCase)
        Return If(r <> 0, r, String.CompareOrdinal(a.ToUpperInvariant(), b.ToUpperInvariant()))
    End Function
End Class
