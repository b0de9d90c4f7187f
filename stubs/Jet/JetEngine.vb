' Stand-in for the Microsoft Jet database engine (the engine behind DAO and the Jet OLE DB provider).
' Each .MDB path is one SQLite file under the folder that stands for drive C: ($CRM_DRIVE_C), created
' from db/<NAME>.sql the first time it is opened; the Jet SQL that the code runs is translated into
' SQLite, dates are stored as 'yyyy-MM-dd HH:mm:ss' and Yes/No as 1/0.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace JetStub

    Public NotInheritable Class JetEngine

        Private Shared ReadOnly IsoFormat As String = "yyyy-MM-dd HH:mm:ss"
        Private Shared ReadOnly Lock As New Object

        ''' <summary>c:\a\B.mdb (or \a\B.mdb, on the current drive C:) -> $CRM_DRIVE_C/a/b.mdb (Windows paths are case-insensitive); other paths stay.</summary>
        Public Shared Function MapPath(ByVal p As String) As String
            p = Trim(p)
            If p.StartsWith("\") AndAlso Not p.StartsWith("\\") Then p = "c:" & p
            If p.Length >= 2 AndAlso p(1) = ":"c AndAlso Char.ToLowerInvariant(p(0)) = "c"c Then
                Dim root As String = Environment.GetEnvironmentVariable("CRM_DRIVE_C")
                If String.IsNullOrEmpty(root) Then root = Path.Combine(Directory.GetCurrentDirectory(), "c")
                Dim rest As String = p.Substring(2).Replace("\"c, "/"c).ToLowerInvariant().TrimStart("/"c)
                Return Path.Combine(root, rest)
            End If
            Return p.Replace("\"c, "/"c)
        End Function

        ''' <summary>Opens (creating from its schema when missing) the database file named by a Windows path.</summary>
        Public Shared Function Open(ByVal windowsPath As String) As DbConnection
            Dim file As String = MapPath(windowsPath)
            SyncLock Lock
                ' Unlike Jet, which fails when the database file does not exist, a missing file is
                ' created here. Its tables come from the matching schema script, and the file is
                ' left empty when no script is found.
                If Not IO.File.Exists(file) Then Create(file, windowsPath)
            End SyncLock
            Dim c As New SqliteConnection("Data Source=" & file & ";Version=3;")
            c.Open()
            Using cmd As DbCommand = c.CreateCommand()
                cmd.CommandText = "PRAGMA busy_timeout=10000"
                cmd.ExecuteNonQuery()
            End Using
            Return c
        End Function

        ''' <summary>From db/&lt;top folder&gt;/NAME.sql when the top folder under c: ships its own copy, else db/NAME.sql.</summary>
        Private Shared Sub Create(ByVal file As String, ByVal windowsPath As String)
            Dim dir As String = Path.GetDirectoryName(file)
            If dir <> "" Then Directory.CreateDirectory(dir)
            Dim name As String = Path.GetFileNameWithoutExtension(file).ToUpperInvariant()
            Dim rest As String = Trim(windowsPath).Replace("/"c, "\"c)
            Dim top As String = If(rest.ToLowerInvariant().StartsWith("c:\"), rest.Substring(3).Split("\"c)(0).ToLowerInvariant(), "")
            Dim schema As String = If(SchemaFile(Path.Combine(top, name)), SchemaFile(name))
            Using c As New SqliteConnection("Data Source=" & file & ";Version=3;")
                c.Open()
                Using cmd As DbCommand = c.CreateCommand()
                    cmd.CommandText = "PRAGMA journal_mode=WAL"
                    cmd.ExecuteNonQuery()
                    If schema IsNot Nothing Then
                        cmd.CommandText = IO.File.ReadAllText(schema)
                        cmd.ExecuteNonQuery()
                    End If
                End Using
            End Using
        End Sub

        Private Shared Function SchemaFile(ByVal name As String) As String
            Dim dirs As New List(Of String)
            Dim loc As String = GetType(JetEngine).Assembly.Location
            If loc <> "" Then dirs.Add(Path.GetDirectoryName(loc))
            dirs.Add(AppDomain.CurrentDomain.BaseDirectory)
            For Each d As String In dirs
                Dim f As String = Path.Combine(Path.Combine(d, "db"), name & ".sql")
                If IO.File.Exists(f) Then Return f
            Next
            Return Nothing
        End Function

        ''' <summary>Copies a closed database file to another path (DBEngine.CompactDatabase).</summary>
        Public Shared Sub Compact(ByVal src As String, ByVal dst As String)
            ' Unlike DBEngine.CompactDatabase, which writes a compacted copy, this only copies the
            ' source through SQLite's VACUUM INTO. The copy keeps the same format, and no locale,
            ' password or version option is taken.
            Dim target As String = MapPath(dst)
            If IO.File.Exists(target) Then Throw New JetException("Il database '" & dst & "' esiste già.")
            Dim dir As String = Path.GetDirectoryName(target)
            If dir <> "" Then Directory.CreateDirectory(dir)
            Using c As DbConnection = Open(src)
                Using cmd As DbCommand = c.CreateCommand()
                    cmd.CommandText = "VACUUM INTO ?"
                    Dim p As DbParameter = cmd.CreateParameter()
                    p.Value = target
                    cmd.Parameters.Add(p)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

#Region "values"

        ''' <summary>A .NET value as SQLite stores it.</summary>
        Public Shared Function ToDb(ByVal v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If TypeOf v Is Date Then
                Dim d As Date = CDate(v)
                If d.Year = 1 Then d = New Date(1899, 12, 30).Add(d.TimeOfDay)
                Return d.ToString(IsoFormat, CultureInfo.InvariantCulture)
            End If
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
            If TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long Then Return Convert.ToInt64(v)
            If TypeOf v Is Char Then Return v.ToString()
            Return v
        End Function

        ''' <summary>A value written into a column of the given declared type, converted as Jet converts it.</summary>
        Public Shared Function ToColumn(ByVal declType As String, ByVal v As Object) As Object
            If (v Is Nothing OrElse TypeOf v Is DBNull) AndAlso Kind(declType) = "bool" Then Return 0L
            If TypeOf v Is String Then
                Dim s As String = CStr(v)
                Select Case Kind(declType)
                    Case "date"
                        If s.Trim() = "" Then Return DBNull.Value
                        Return ToDb(ParseDate(s))
                    Case "bool"
                        Select Case s.Trim().ToLowerInvariant()
                            Case "true", "-1", "1", "yes", "vero", "on" : Return 1L
                            Case "false", "0", "no", "falso", "off", "" : Return 0L
                        End Select
                    Case "int", "short", "byte", "double", "decimal"
                        If s.Trim() = "" Then Return DBNull.Value
                End Select
                Return s
            End If
            If TypeOf v Is Boolean AndAlso Kind(declType) = "text" Then Return If(CBool(v), "True", "False")
            If TypeOf v Is Date AndAlso Kind(declType) = "text" Then Return CStr(v)
            Return ToDb(v)
        End Function

        Private Shared Function ParseDate(ByVal s As String) As Date
            Dim d As Date
            If Date.TryParseExact(s.Trim(), New String() {IsoFormat, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.FFFFFFF"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            d = CDate(s)
            ' A time alone is a time of Jet's day zero.
            If d.Year = 1 Then d = New Date(1899, 12, 30).Add(d.TimeOfDay)
            Return d
        End Function

        ''' <summary>The family of a declared column type.</summary>
        Public Shared Function Kind(ByVal declType As String) As String
            Dim t As String = If(declType, "").ToUpperInvariant()
            Dim p As Integer = t.IndexOf("("c)
            If p >= 0 Then t = t.Substring(0, p)
            t = t.Trim()
            Select Case t
                Case "DATETIME", "DATE", "TIME", "TIMESTAMP" : Return "date"
                Case "BIT", "BOOL", "BOOLEAN", "YESNO", "LOGICAL" : Return "bool"
                Case "INTEGER", "INT", "LONG", "COUNTER", "AUTOINCREMENT", "INT32" : Return "int"
                Case "SMALLINT", "SHORT", "INT16" : Return "short"
                Case "BYTE", "TINYINT" : Return "byte"
                Case "DOUBLE", "FLOAT", "REAL", "SINGLE" : Return "double"
                Case "CURRENCY", "MONEY", "DECIMAL", "NUMERIC" : Return "decimal"
                Case "BLOB", "LONGBINARY", "IMAGE", "OLEOBJECT", "BINARY" : Return "blob"
                Case "TEXT", "MEMO", "LONGTEXT", "LONGCHAR" : Return "memo"
                Case "" : Return ""
            End Select
            Return "text"
        End Function

        Public Shared Function FieldType(ByVal declType As String) As Type
            Select Case Kind(declType)
                Case "date" : Return GetType(Date)
                Case "bool" : Return GetType(Boolean)
                Case "int" : Return GetType(Integer)
                Case "short" : Return GetType(Short)
                Case "byte" : Return GetType(Byte)
                Case "double" : Return GetType(Double)
                Case "decimal" : Return GetType(Decimal)
                Case "blob" : Return GetType(Byte())
                Case "" : Return GetType(Object)
            End Select
            Return GetType(String)
        End Function

        ''' <summary>Column i of the current row, as Jet returns it.</summary>
        Public Shared Function ReadValue(ByVal r As DbDataReader, ByVal i As Integer) As Object
            Dim decl As String = r.GetDataTypeName(i)
            ' A Yes/No field is never Null in Jet.
            If r.IsDBNull(i) Then Return If(Kind(decl) = "bool", CObj(False), DBNull.Value)
            Select Case Kind(decl)
                Case "date"
                    Dim s As String = r.GetString(i)
                    Try
                        Return ParseDate(s)
                    Catch ex As Exception
                        Return s
                    End Try
                Case "bool" : Return Convert.ToInt64(r.GetValue(i)) <> 0
                Case "int"
                    Dim l As Long = Convert.ToInt64(r.GetValue(i))
                    If l >= Integer.MinValue AndAlso l <= Integer.MaxValue Then Return CInt(l)
                    Return l
                Case "short" : Return Convert.ToInt16(r.GetValue(i))
                Case "byte" : Return Convert.ToByte(r.GetValue(i))
                Case "double" : Return Convert.ToDouble(r.GetValue(i))
                Case "decimal" : Return Convert.ToDecimal(r.GetValue(i))
                Case "text", "memo" : Return Convert.ToString(r.GetValue(i), CultureInfo.InvariantCulture)
            End Select
            Dim v As Object = r.GetValue(i)
            If TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue Then Return CInt(v)
            Return v
        End Function

#End Region

#Region "schema"

        ''' <summary>Declared type of each column of a table (empty when the table doesn't exist).</summary>
        Public Shared Function Columns(ByVal c As DbConnection, ByVal table As String) As List(Of KeyValuePair(Of String, String))
            Dim l As New List(Of KeyValuePair(Of String, String))
            Using cmd As DbCommand = c.CreateCommand()
                cmd.CommandText = "PRAGMA table_info(""" & table.Replace("""", "") & """)"
                Using r As DbDataReader = cmd.ExecuteReader()
                    While r.Read()
                        l.Add(New KeyValuePair(Of String, String)(r.GetString(1), If(r.IsDBNull(2), "", r.GetString(2))))
                    End While
                End Using
            End Using
            Return l
        End Function

        Public Shared Function ColumnType(ByVal c As DbConnection, ByVal table As String, ByVal column As String) As String
            For Each kv As KeyValuePair(Of String, String) In Columns(c, table)
                If String.Equals(kv.Key, column, StringComparison.OrdinalIgnoreCase) Then Return kv.Value
            Next
            Return Nothing
        End Function

        Public Shared Function TableExists(ByVal c As DbConnection, ByVal table As String) As Boolean
            Return Scalar(c, "SELECT count(*) FROM sqlite_master WHERE type='table' AND name=? COLLATE NOCASE", table) > 0
        End Function

        ''' <summary>Columns of the primary key (the rowid alias or a unique index named PrimaryKey).</summary>
        Public Shared Function PrimaryKey(ByVal c As DbConnection, ByVal table As String) As List(Of String)
            Dim l As New List(Of String)
            Using cmd As DbCommand = c.CreateCommand()
                cmd.CommandText = "PRAGMA table_info(""" & table.Replace("""", "") & """)"
                Using r As DbDataReader = cmd.ExecuteReader()
                    While r.Read()
                        If Convert.ToInt32(r.GetValue(5)) > 0 Then l.Add(r.GetString(1))
                    End While
                End Using
            End Using
            If l.Count = 0 Then l = IndexColumns(c, IndexName(table, "PrimaryKey"))
            Return l
        End Function

        Public Shared Function IndexName(ByVal table As String, ByVal name As String) As String
            Return table.ToUpperInvariant() & "_" & name
        End Function

        Public Shared Function IndexColumns(ByVal c As DbConnection, ByVal index As String) As List(Of String)
            Dim l As New List(Of String)
            Using cmd As DbCommand = c.CreateCommand()
                cmd.CommandText = "PRAGMA index_info(""" & index.Replace("""", "") & """)"
                Using r As DbDataReader = cmd.ExecuteReader()
                    While r.Read()
                        l.Add(r.GetString(2))
                    End While
                End Using
            End Using
            Return l
        End Function

        Public Shared Function Scalar(ByVal c As DbConnection, ByVal sql As String, ByVal ParamArray args() As Object) As Long
            Using cmd As DbCommand = c.CreateCommand()
                cmd.CommandText = sql
                For Each a As Object In args
                    Dim p As DbParameter = cmd.CreateParameter()
                    p.Value = ToDb(a)
                    cmd.Parameters.Add(p)
                Next
                Dim v As Object = cmd.ExecuteScalar()
                If v Is Nothing OrElse TypeOf v Is DBNull Then Return 0
                Return Convert.ToInt64(v)
            End Using
        End Function

#End Region

#Region "SQL"

        ''' <summary>
        ''' Jet SQL -> SQLite. Returns Nothing for a statement that has nothing to do on SQLite
        ''' (ALTER COLUMN to a wider text, a primary key that the table already has).
        ''' </summary>
        Public Shared Function Translate(ByVal c As DbConnection, ByVal sql As String, Optional ByVal dao As Boolean = False) As String
            Dim s As String = sql.Trim().TrimEnd(";"c).Trim()
            Dim m As Match
            m = Regex.Match(s, "^CREATE\s+(UNIQUE\s+)?INDEX\s+(\[[^\]]+\]|\w+)\s+ON\s+(\[[^\]]+\]|\w+)\s*\((.*)\)\s*(WITH\s+PRIMARY)?$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then
                Dim table As String = Unquote(m.Groups(3).Value)
                ' A WITH PRIMARY option is matched but dropped, so the index does not become the
                ' table's primary key as it does in Jet. PrimaryKey only finds a rowid alias or an
                ' index named PrimaryKey.
                Return "CREATE " & m.Groups(1).Value & "INDEX """ & IndexName(table, Unquote(m.Groups(2).Value)) & """ ON """ & table & """ (" & IndexColumnsSql(m.Groups(4).Value) & ")"
            End If
            m = Regex.Match(s, "^ALTER\s+TABLE\s+(\[[^\]]+\]|\w+)\s+ADD\s+(CONSTRAINT\s+(\[[^\]]+\]|\w+)\s+)?PRIMARY\s+KEY\s*\((.*)\)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then
                Dim table As String = Unquote(m.Groups(1).Value)
                Dim cols As New List(Of String)
                For Each col As String In m.Groups(4).Value.Split(","c)
                    cols.Add(Unquote(col.Trim()))
                Next
                Dim pk As List(Of String) = PrimaryKey(c, table)
                If pk.Count > 0 Then
                    If String.Join(",", pk.ToArray()).ToUpperInvariant() = String.Join(",", cols.ToArray()).ToUpperInvariant() Then Return Nothing
                    Throw New JetException("La tabella '" & table & "' ha già una chiave primaria.")
                End If
                ' Jet makes the columns of a primary key required. This unique index still lets
                ' SQLite store Null in them, more than once.
                Return "CREATE UNIQUE INDEX """ & IndexName(table, "PrimaryKey") & """ ON """ & table & """ (" & String.Join(",", cols.ToArray()) & ")"
            End If
            m = Regex.Match(s, "^ALTER\s+TABLE\s+(\[[^\]]+\]|\w+)\s+ALTER\s+COLUMN\s+(\[[^\]]+\]|\w+)\s+(.+)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then
                ' SQLite keeps any length in a text column: widening a text column changes nothing.
                If ColumnType(c, Unquote(m.Groups(1).Value), Unquote(m.Groups(2).Value)) Is Nothing Then
                    Throw New JetException("Campo '" & Unquote(m.Groups(2).Value) & "' non trovato.")
                End If
                ' Jet changes the field to the new type and size. Here the statement only checks
                ' that the field exists and then runs nothing, whatever the new type is, not only
                ' for a wider text.
                Return Nothing
            End If
            m = Regex.Match(s, "^DROP\s+INDEX\s+(\[[^\]]+\]|\w+)\s+ON\s+(\[[^\]]+\]|\w+)$", RegexOptions.IgnoreCase)
            If m.Success Then Return "DROP INDEX """ & IndexName(Unquote(m.Groups(2).Value), Unquote(m.Groups(1).Value)) & """"
            ' The AutoNumber that the last INSERT of this connection gave.
            If Regex.IsMatch(s, "^SELECT\s+@@IDENTITY$", RegexOptions.IgnoreCase) Then Return "SELECT last_insert_rowid()"
            Return Expressions(s, dao)
        End Function

        Private Shared Function IndexColumnsSql(ByVal cols As String) As String
            Dim l As New List(Of String)
            For Each col As String In cols.Split(","c)
                Dim t As String = col.Trim()
                Dim dir As String = ""
                Dim mm As Match = Regex.Match(t, "^(.*?)\s+(ASC|DESC)$", RegexOptions.IgnoreCase)
                If mm.Success Then t = mm.Groups(1).Value : dir = " " & mm.Groups(2).Value
                l.Add("""" & Unquote(t) & """" & dir)
            Next
            Return String.Join(",", l.ToArray())
        End Function

        Public Shared Function Unquote(ByVal n As String) As String
            n = n.Trim()
            If n.StartsWith("[") AndAlso n.EndsWith("]") Then Return n.Substring(1, n.Length - 2)
            If n.StartsWith("""") AndAlso n.EndsWith("""") AndAlso n.Length > 1 Then Return n.Substring(1, n.Length - 2)
            Return n
        End Function

        ''' <summary>Literals and functions: #dates#, DAO's LIKE wildcards and the Jet functions the queries call.</summary>
        Private Shared Function Expressions(ByVal s As String, ByVal dao As Boolean) As String
            Dim sb As New StringBuilder
            Dim i As Integer = 0
            Dim lastWord As String = ""
            While i < s.Length
                Dim ch As Char = s(i)
                If ch = "'"c OrElse ch = """"c Then
                    Dim j As Integer = i + 1
                    Dim lit As New StringBuilder
                    While j < s.Length
                        If s(j) = ch Then
                            If j + 1 < s.Length AndAlso s(j + 1) = ch Then
                                lit.Append(ch) : j += 2 : Continue While
                            End If
                            Exit While
                        End If
                        lit.Append(s(j)) : j += 1
                    End While
                    Dim text As String = lit.ToString()
                    If dao AndAlso lastWord = "LIKE" Then text = text.Replace("*"c, "%"c).Replace("?"c, "_"c)
                    sb.Append("'"c).Append(text.Replace("'", "''")).Append("'"c)
                    i = j + 1
                    lastWord = ""
                ElseIf ch = "#"c Then
                    Dim j As Integer = s.IndexOf("#"c, i + 1)
                    If j < 0 Then Throw New JetException("Errore di sintassi nella data nell'espressione della query '" & s & "'.")
                    sb.Append("'"c).Append(JetDate(s.Substring(i + 1, j - i - 1)).ToString(IsoFormat, CultureInfo.InvariantCulture)).Append("'"c)
                    i = j + 1
                ElseIf Char.IsLetter(ch) OrElse ch = "_"c Then
                    Dim j As Integer = i
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c)
                        j += 1
                    End While
                    Dim word As String = s.Substring(i, j - i)
                    Dim up As String = word.ToUpperInvariant()
                    Dim nextCh As Char = NextNonSpace(s, j)
                    If nextCh = "("c Then
                        Select Case up
                            Case "UCASE" : word = "UPPER"
                            Case "LCASE" : word = "LOWER"
                            Case "MID" : word = "SUBSTR"
                            Case "LEN" : word = "LENGTH"
                            Case "NZ" : word = "IFNULL"
                        End Select
                    End If
                    sb.Append(word)
                    lastWord = up
                    i = j
                Else
                    sb.Append(ch)
                    If Not Char.IsWhiteSpace(ch) Then lastWord = ""
                    i += 1
                End If
            End While
            Return sb.ToString()
        End Function

        Private Shared Function NextNonSpace(ByVal s As String, ByVal i As Integer) As Char
            While i < s.Length AndAlso Char.IsWhiteSpace(s(i))
                i += 1
            End While
            If i < s.Length Then Return s(i)
            Return ChrW(0)
        End Function

        ''' <summary>A Jet date literal: month first as in the US, day first when the month can't be one.</summary>
        Private Shared Function JetDate(ByVal t As String) As Date
            Dim d As Date
            Dim us As String() = {"M/d/yyyy", "M/d/yyyy H:mm:ss", "M/d/yyyy H:mm", "M/d/yyyy h:mm:ss tt", "M-d-yyyy", "yyyy-M-d", "yyyy-M-d H:mm:ss", "yyyy/M/d", "H:mm:ss", "H:mm", "M/d/yy"}
            If Date.TryParseExact(t.Trim(), us, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            Dim eu As String() = {"d/M/yyyy", "d/M/yyyy H:mm:ss", "d/M/yyyy H:mm", "d-M-yyyy", "d.M.yyyy"}
            If Date.TryParseExact(t.Trim(), eu, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            Throw New JetException("Errore di sintassi nella data nell'espressione della query '#" & t & "#'.")
        End Function

        ''' <summary>
        ''' For each ? of a statement, the column it is compared with or stored into (Nothing when unknown),
        ''' so that a value given as text is stored as Jet would convert it for that column.
        ''' </summary>
        Public Shared Function ParameterColumns(ByVal c As DbConnection, ByVal sql As String) As List(Of String)
            Dim result As New List(Of String)
            Dim masked As String = MaskLiterals(sql)
            Dim tables As New List(Of String)
            For Each m As Match In Regex.Matches(masked, "\b(?:FROM|JOIN|INTO|UPDATE)\s+(\[[^\]]+\]|\w+)", RegexOptions.IgnoreCase)
                tables.Add(Unquote(m.Groups(1).Value))
            Next
            Dim targets As New Dictionary(Of Integer, String)
            Dim ins As Match = Regex.Match(masked, "^\s*INSERT\s+INTO\s+(\[[^\]]+\]|\w+)\s*\(([^)]*)\)\s*VALUES\s*\((.*)\)\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If ins.Success Then
                Dim cols As String() = ins.Groups(2).Value.Split(","c)
                Dim vals As String() = ins.Groups(3).Value.Split(","c)
                Dim pos As Integer = ins.Groups(3).Index
                For k As Integer = 0 To Math.Min(cols.Length, vals.Length) - 1
                    Dim q As Integer = vals(k).IndexOf("?"c)
                    If q >= 0 AndAlso vals(k).Trim() = "?" Then targets(pos + q) = Unquote(cols(k).Trim())
                    pos += vals(k).Length + 1
                Next
            End If
            For Each m As Match In Regex.Matches(masked, "((?:\[[^\]]+\]|\w+)(?:\.(?:\[[^\]]+\]|\w+))?)\s*(?:=|<>|<=|>=|<|>|\bLIKE\b)\s*\?", RegexOptions.IgnoreCase)
                Dim q As Integer = m.Index + m.Length - 1
                If Not targets.ContainsKey(q) Then targets(q) = m.Groups(1).Value
            Next
            For Each m As Match In Regex.Matches(masked, "\?\s*(?:=|<>|<=|>=|<|>)\s*((?:\[[^\]]+\]|\w+)(?:\.(?:\[[^\]]+\]|\w+))?)", RegexOptions.IgnoreCase)
                If Not targets.ContainsKey(m.Index) Then targets(m.Index) = m.Groups(1).Value
            Next
            For k As Integer = 0 To masked.Length - 1
                If masked(k) = "?"c Then
                    Dim col As String = Nothing
                    If targets.ContainsKey(k) Then col = targets(k)
                    result.Add(ResolveType(c, tables, col))
                End If
            Next
            Return result
        End Function

        Private Shared Function ResolveType(ByVal c As DbConnection, ByVal tables As List(Of String), ByVal col As String) As String
            If col Is Nothing Then Return Nothing
            Dim parts As String() = col.Split("."c)
            If parts.Length = 2 Then Return ColumnType(c, Unquote(parts(0)), Unquote(parts(1)))
            For Each t As String In tables
                Dim d As String = ColumnType(c, t, Unquote(col))
                If d IsNot Nothing Then Return d
            Next
            Return Nothing
        End Function

        ''' <summary>The statement with the text of its literals blanked, so that ? and words inside quotes are not seen.</summary>
        Public Shared Function MaskLiterals(ByVal s As String) As String
            Dim chars As Char() = s.ToCharArray()
            Dim q As Char = ChrW(0)
            For k As Integer = 0 To chars.Length - 1
                If q = ChrW(0) Then
                    If chars(k) = "'"c OrElse chars(k) = """"c Then q = chars(k)
                ElseIf chars(k) = q Then
                    q = ChrW(0)
                Else
                    chars(k) = " "c
                End If
            Next
            Return New String(chars)
        End Function

#End Region

    End Class

    ''' <summary>An error raised by the engine, with Jet's own message text.</summary>
    Public Class JetException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
