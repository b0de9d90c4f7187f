' Stand-in for the DAO library (Data Access Objects) over the Jet engine stand-in: only the members
' that the program calls. Recordsets read their rows when opened and write each change at once.
Imports System.Data.Common
Imports System.Text
Imports System.Text.RegularExpressions
Imports JetStub

Namespace DAO

    Public Enum DataTypeEnum
        dbBoolean = 1
        dbByte = 2
        dbInteger = 3
        dbLong = 4
        dbCurrency = 5
        dbSingle = 6
        dbDouble = 7
        dbDate = 8
        dbText = 10
        dbLongBinary = 11
        dbMemo = 12
    End Enum

    Public Enum UpdateTypeEnum
        dbUpdateRegular = 1
        dbUpdateCurrentRecord = 2
        dbUpdateBatch = 4
        dbUpdateRegardless = 1
    End Enum

    Public Class DBEngine
        ''' <summary>
        ''' Options, ReadOnly and Connect are ignored here, so every database opens for writing; DAO
        ''' opens the file read-only when ReadOnly is True.
        ''' </summary>
        Public Function OpenDatabase(ByVal Name As String, Optional ByVal Options As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Connect As Object = Nothing) As Database
            Return New Database(Name)
        End Function

        ''' <summary>A new database file, as an install ships it (from db/NAME.sql); an existing one is an error.</summary>
        Public Function CreateDatabase(ByVal Name As String, ByVal Locale As String, Optional ByVal Options As Object = Nothing) As Database
            ' Locale and Options are ignored in this stub; in DAO they set the new database's
            ' collation and its file format or encryption.
            If IO.File.Exists(JetEngine.MapPath(Name)) Then Throw New JetException("Il database '" & Name & "' esiste già.")
            Return New Database(Name)
        End Function

        ''' <summary>Writes a copy of a closed database to a new file.</summary>
        Public Sub CompactDatabase(ByVal SrcName As String, ByVal DstName As String, Optional ByVal DstLocale As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal SrcLocale As Object = Nothing)
            ' DstLocale, Options and SrcLocale are ignored here, so the copy keeps the source's
            ' format; in DAO, Options can encrypt, decrypt or change the version of the compacted
            ' file.
            JetEngine.Compact(SrcName, DstName)
        End Sub
    End Class

    Public Class Database
        Friend Conn As DbConnection
        Private _name As String
        Private _tableDefs As TableDefs

        Friend Sub New(ByVal name As String)
            _name = name
            Conn = JetEngine.Open(name)
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property TableDefs() As TableDefs
            Get
                If _tableDefs Is Nothing Then _tableDefs = New TableDefs(Me)
                Return _tableDefs
            End Get
        End Property

        ''' <summary>A table name opens the whole table; anything else is a query.</summary>
        Public Function OpenRecordset(ByVal Name As String, Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal LockEdit As Object = Nothing) As Recordset
            ' Type, Options and LockEdit are ignored. A table name therefore always gives an
            ' updatable table recordset, and a query on one table can be changed too, whatever
            ' type is asked. In DAO, a dbOpenSnapshot or dbOpenForwardOnly recordset is read-only.
            Dim source As String = Name.Trim()
            If Regex.IsMatch(source, "^(\[[^\]]+\]|\w+)$") AndAlso JetEngine.TableExists(Conn, JetEngine.Unquote(source)) Then
                Return New Recordset(Me, JetEngine.Unquote(source), Nothing, Nothing)
            End If
            Return New Recordset(Me, Nothing, JetEngine.Translate(Conn, source, True), Nothing)
        End Function

        Public Sub Execute(ByVal Query As String, Optional ByVal Options As Object = Nothing)
            ' Options are ignored, so dbFailOnError has no effect in this stub; in DAO it makes an
            ' action query roll back its changes when an error occurs.
            Dim sql As String = JetEngine.Translate(Conn, Query, True)
            If sql Is Nothing Then Return
            Run(sql, Nothing)
        End Sub

        Friend Function Run(ByVal sql As String, ByVal values As List(Of Object)) As Integer
            Using cmd As DbCommand = Conn.CreateCommand()
                cmd.CommandText = sql
                If values IsNot Nothing Then
                    For Each v As Object In values
                        Dim p As DbParameter = cmd.CreateParameter()
                        p.Value = v
                        cmd.Parameters.Add(p)
                    Next
                End If
                Try
                    Return cmd.ExecuteNonQuery()
                Catch ex As Exception When Not TypeOf ex Is JetException
                    Throw New JetException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Function CreateTableDef(Optional ByVal Name As String = "") As TableDef
            Return New TableDef(Me, Name, False)
        End Function

        Public Function CreateQueryDef(Optional ByVal Name As String = "", Optional ByVal SQLText As String = "") As QueryDef
            ' Name is ignored and nothing is saved, so the query lasts only as long as this
            ' object. In DAO, a QueryDef created with a non-empty name is stored in the database
            ' at once.
            Return New QueryDef(Me, SQLText)
        End Function

        Public Sub Close()
            If Conn IsNot Nothing Then Conn.Close()
        End Sub
    End Class

    Public Class TableDefs
        Private _db As Database

        Friend Sub New(ByVal db As Database)
            _db = db
        End Sub

        Default Public ReadOnly Property Item(ByVal Name As String) As TableDef
            Get
                If Not JetEngine.TableExists(_db.Conn, Name) Then Throw New JetException("Elemento non trovato nell'insieme.")
                Return New TableDef(_db, Name, True)
            End Get
        End Property

        ''' <summary>Creates the table from the fields appended to the TableDef.</summary>
        Public Sub Append(ByVal Object1 As TableDef)
            Dim cols As New List(Of String)
            For Each f As Field In Object1.Fields.List
                cols.Add(f.ColumnSql(True))
            Next
            _db.Run("CREATE TABLE """ & Object1.Name & """ (" & String.Join(", ", cols.ToArray()) & ")", Nothing)
            Object1.Attach()
        End Sub
    End Class

    Public Class TableDef
        Private _db As Database
        Private _name As String
        Private _stored As Boolean
        Private _fields As Fields
        Private _indexes As Indexes

        Friend Sub New(ByVal db As Database, ByVal name As String, ByVal stored As Boolean)
            _db = db
            _name = name
            _stored = stored
            _fields = New Fields(Me)
            If stored Then
                For Each kv As KeyValuePair(Of String, String) In JetEngine.Columns(db.Conn, name)
                    _fields.List.Add(New Field(kv.Key, kv.Value))
                Next
            End If
        End Sub

        Public Property Name() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Public ReadOnly Property Fields() As Fields
            Get
                Return _fields
            End Get
        End Property

        Public ReadOnly Property Indexes() As Indexes
            Get
                If _indexes Is Nothing Then _indexes = New Indexes(Me)
                Return _indexes
            End Get
        End Property

        Friend ReadOnly Property Db() As Database
            Get
                Return _db
            End Get
        End Property

        Friend ReadOnly Property Stored() As Boolean
            Get
                Return _stored
            End Get
        End Property

        Friend Sub Attach()
            _stored = True
        End Sub

        Public Function CreateField(Optional ByVal Name As String = "", Optional ByVal Type As Object = Nothing, Optional ByVal Size As Object = Nothing) As Field
            Dim f As New Field(Name, Nothing)
            If Type IsNot Nothing Then f.Type = CInt(Type)
            If Size IsNot Nothing Then f.Size = CInt(Size)
            Return f
        End Function

        Public Function CreateIndex(Optional ByVal Name As String = "") As Index
            Return New Index(Name)
        End Function
    End Class

    Public Class Fields
        Implements IEnumerable
        Friend List As New List(Of Field)
        Private _table As TableDef

        Friend Sub New(ByVal table As TableDef)
            _table = table
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return List.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                If TypeOf Index Is String Then
                    For Each f As Field In List
                        If String.Equals(f.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return f
                    Next
                    Throw New JetException("Elemento non trovato nell'insieme.")
                End If
                ' A numeric index outside the list raises the .NET list's out-of-range exception,
                ' not a JetException; DAO raises its own item-not-found error for a bad ordinal.
                Return List(CInt(Index))
            End Get
        End Property

        ''' <summary>On a stored table the field becomes a new column at once.</summary>
        Public Sub Append(ByVal Object1 As Field)
            For Each f As Field In List
                If String.Equals(f.Name, Object1.Name, StringComparison.OrdinalIgnoreCase) Then Throw New JetException("Impossibile definire il campo più di una volta.")
            Next
            If _table IsNot Nothing AndAlso _table.Stored Then
                _table.Db.Run("ALTER TABLE """ & _table.Name & """ ADD COLUMN " & Object1.ColumnSql(False), Nothing)
            End If
            List.Add(Object1)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class

    Public Class Field
        Private _name As String
        Private _decl As String
        Friend Rs As Recordset
        Friend Ordinal As Integer
        Public Type As Integer = DataTypeEnum.dbText
        Public Size As Integer = 50
        Public Attributes As Integer
        ''' <summary>
        ''' AllowZeroLength and Required are kept but never reach ColumnSql, so the column accepts
        ''' Null and empty text. In DAO, a Required field refuses Null, and a text field with
        ''' AllowZeroLength False refuses an empty string.
        ''' </summary>
        Public AllowZeroLength As Boolean
        Public Required As Boolean

        Friend Sub New(ByVal name As String, ByVal decl As String)
            _name = name
            _decl = decl
            If decl IsNot Nothing Then
                Select Case JetEngine.Kind(decl)
                    Case "date" : Type = DataTypeEnum.dbDate
                    Case "bool" : Type = DataTypeEnum.dbBoolean
                    Case "int" : Type = DataTypeEnum.dbLong
                    Case "short" : Type = DataTypeEnum.dbInteger
                    Case "byte" : Type = DataTypeEnum.dbByte
                    Case "double" : Type = DataTypeEnum.dbDouble
                    Case "decimal" : Type = DataTypeEnum.dbCurrency
                    Case "memo" : Type = DataTypeEnum.dbMemo
                    Case "blob" : Type = DataTypeEnum.dbLongBinary
                End Select
                Dim m As Match = Regex.Match(decl, "\((\d+)\)")
                If m.Success Then Size = CInt(m.Groups(1).Value)
            End If
        End Sub

        Public Property Name() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Public Property Value() As Object
            Get
                Return Rs.GetField(Ordinal)
            End Get
            Set(ByVal v As Object)
                Rs.SetField(Ordinal, v)
            End Set
        End Property

        ''' <summary>The column as SQLite declares it; dbAutoIncrField (16) makes it the table's counter.</summary>
        Friend Function ColumnSql(ByVal creating As Boolean) As String
            Dim t As String
            Select Case Type
                Case DataTypeEnum.dbBoolean : t = "BIT DEFAULT 0"
                Case DataTypeEnum.dbByte : t = "BYTE"
                Case DataTypeEnum.dbInteger : t = "SMALLINT"
                Case DataTypeEnum.dbLong : t = "INTEGER"
                Case DataTypeEnum.dbCurrency : t = "CURRENCY"
                ' dbSingle is declared DOUBLE here, so a single keeps double precision; DAO stores
                ' it as a four-byte single.
                Case DataTypeEnum.dbSingle, DataTypeEnum.dbDouble : t = "DOUBLE"
                Case DataTypeEnum.dbDate : t = "DATETIME"
                Case DataTypeEnum.dbMemo : t = "TEXT COLLATE NOCASE"
                Case DataTypeEnum.dbLongBinary : t = "BLOB"
                Case Else : t = "VARCHAR(" & Size & ") COLLATE NOCASE"
            End Select
            ' The counter attribute counts only while the table is being created. A counter
            ' appended later through Fields.Append becomes an ordinary column that nothing fills;
            ' DAO numbers the existing rows of such a field.
            If (Attributes And 16) <> 0 AndAlso creating Then t = "INTEGER PRIMARY KEY AUTOINCREMENT"
            Return """" & _name & """ " & t
        End Function
    End Class

    Public Class Indexes
        Private _table As TableDef

        Friend Sub New(ByVal table As TableDef)
            _table = table
        End Sub

        ''' <summary>A primary index on the table's counter is the key it already has.</summary>
        Public Sub Append(ByVal Object1 As Index)
            Dim cols As New List(Of String)
            For Each c As String In Object1.Fields.Split(";"c)
                If c.Trim() <> "" Then cols.Add("""" & c.Trim().TrimStart("+"c, "-"c) & """" & If(c.Trim().StartsWith("-"), " DESC", ""))
            Next
            If Object1.Primary Then
                Dim pk As List(Of String) = JetEngine.PrimaryKey(_table.Db.Conn, _table.Name)
                If pk.Count > 0 Then Throw New JetException("La tabella '" & _table.Name & "' ha già una chiave primaria.")
            End If
            _table.Db.Run("CREATE " & If(Object1.Unique OrElse Object1.Primary, "UNIQUE ", "") & "INDEX """ & JetEngine.IndexName(_table.Name, If(Object1.Primary, "PrimaryKey", Object1.Name)) & """ ON """ & _table.Name & """ (" & String.Join(",", cols.ToArray()) & ")", Nothing)
        End Sub
    End Class

    Public Class Index
        Public Name As String
        Public Fields As String = ""
        Public Primary As Boolean
        Public Unique As Boolean

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class QueryDef
        Private _db As Database
        Private _sql As String
        Private _names As New List(Of String)
        Private _parameters As New Parameters

        ''' <summary>PARAMETERS p1 Type, ...; declares names that the statement then uses as values.</summary>
        Friend Sub New(ByVal db As Database, ByVal sqlText As String)
            _db = db
            _sql = sqlText
            Dim m As Match = Regex.Match(sqlText, "^\s*PARAMETERS\s+(.*?);(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then
                _sql = m.Groups(2).Value
                For Each decl As String In Regex.Split(m.Groups(1).Value, ",(?![^(]*\))")
                    Dim pm As Match = Regex.Match(decl.Trim(), "^(\[[^\]]+\]|\S+)\s+(\w+)")
                    If pm.Success Then
                        Dim n As String = JetEngine.Unquote(pm.Groups(1).Value)
                        _names.Add(n)
                        _parameters.Add(New Parameter(n, pm.Groups(2).Value))
                    End If
                Next
            End If
        End Sub

        Public ReadOnly Property Parameters() As Parameters
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>The statement with each parameter name replaced by ?, and the values in that order.</summary>
        Private Function Bind(ByRef values As List(Of Object)) As String
            values = New List(Of Object)
            Dim sql As String = JetEngine.Translate(_db.Conn, _sql, True)
            Dim masked As String = JetEngine.MaskLiterals(sql)
            Dim sb As New StringBuilder
            Dim last As Integer = 0
            For Each m As Match In Regex.Matches(masked, "\[[^\]]+\]|\b\w+\b")
                Dim n As String = JetEngine.Unquote(m.Value)
                Dim k As Integer = _names.FindIndex(Function(x) String.Equals(x, n, StringComparison.OrdinalIgnoreCase))
                If k >= 0 AndAlso Not (m.Index > 0 AndAlso masked(m.Index - 1) = "."c) Then
                    sb.Append(sql, last, m.Index - last).Append("?")
                    values.Add(JetEngine.ToColumn(_parameters(n).DeclType, _parameters(n).Value))
                    last = m.Index + m.Length
                End If
            Next
            sb.Append(sql.Substring(last))
            Return sb.ToString()
        End Function

        Public Function OpenRecordset(Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal LockEdit As Object = Nothing) As Recordset
            Dim values As List(Of Object) = Nothing
            Dim sql As String = Bind(values)
            Return New Recordset(_db, Nothing, sql, values)
        End Function

        Public Sub Execute(Optional ByVal Options As Object = Nothing)
            Dim values As List(Of Object) = Nothing
            Dim sql As String = Bind(values)
            _db.Run(sql, values)
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class Parameters
        Private _list As New List(Of Parameter)

        Friend Sub Add(ByVal p As Parameter)
            _list.Add(p)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As Parameter
            Get
                If TypeOf Index Is String Then
                    For Each p As Parameter In _list
                        If String.Equals(p.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return p
                    Next
                    Throw New JetException("Elemento non trovato nell'insieme.")
                End If
                Return _list(CInt(Index))
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return _list.Count
            End Get
        End Property
    End Class

    Public Class Parameter
        Public Name As String
        Public Value As Object
        Friend DeclType As String

        Friend Sub New(ByVal name As String, ByVal jetType As String)
            Me.Name = name
            Select Case jetType.ToUpperInvariant()
                Case "DATETIME", "DATE" : DeclType = "DATETIME"
                Case "BIT", "YESNO", "LOGICAL" : DeclType = "BIT"
                Case "LONG", "INTEGER", "SHORT" : DeclType = "INTEGER"
                Case "DOUBLE", "SINGLE", "IEEEDOUBLE" : DeclType = "DOUBLE"
                Case Else : DeclType = "VARCHAR"
            End Select
        End Sub
    End Class

    ''' <summary>
    ''' The rows of a table or a query, read when it opens. A recordset over one table (a table name, or a
    ''' query on one table) can be changed: AddNew/Edit then Update, and Delete, reach the file at once.
    ''' </summary>
    Public Class Recordset
        Private _db As Database
        Private _table As String
        Private _names As New List(Of String)
        Private _types As New List(Of String)
        Private _rows As New List(Of Object())
        Private _rowids As New List(Of Long)
        Private _pos As Integer
        Private _maxSeen As Integer = -1
        Private _isTable As Boolean
        Private _buffer As Object()
        Private _changed As Boolean()
        Private _mode As Integer ' 0 none, 1 AddNew, 2 Edit
        Private _deleted As Boolean
        Private _fields As Fields
        Private _index As String
        Public NoMatch As Boolean

        Friend Sub New(ByVal db As Database, ByVal table As String, ByVal sql As String, ByVal values As List(Of Object))
            _db = db
            _isTable = table IsNot Nothing
            If _isTable Then
                _table = table
                sql = "SELECT rowid AS ""__rowid__"", * FROM """ & table & """"
            Else
                Dim m As Match = Regex.Match(JetEngine.MaskLiterals(sql), "^\s*SELECT\s+(ALL\s+|DISTINCTROW\s+)?(.*?)\s+FROM\s+(\[[^\]]+\]|\w+)\s*($|\s+WHERE\b|\s+ORDER\b)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                If m.Success Then
                    _table = JetEngine.Unquote(m.Groups(3).Value)
                    sql = sql.Substring(0, m.Groups(2).Index) & """" & _table & """.rowid AS ""__rowid__"", " & sql.Substring(m.Groups(2).Index)
                End If
            End If
            Using cmd As DbCommand = db.Conn.CreateCommand()
                cmd.CommandText = sql
                If values IsNot Nothing Then
                    For Each v As Object In values
                        Dim p As DbParameter = cmd.CreateParameter()
                        p.Value = v
                        cmd.Parameters.Add(p)
                    Next
                End If
                Try
                    Using r As DbDataReader = cmd.ExecuteReader()
                        Dim first As Integer = If(_table IsNot Nothing, 1, 0)
                        For i As Integer = first To r.FieldCount - 1
                            _names.Add(r.GetName(i))
                            _types.Add(r.GetDataTypeName(i))
                        Next
                        While r.Read()
                            Dim row(_names.Count - 1) As Object
                            For i As Integer = first To r.FieldCount - 1
                                row(i - first) = JetEngine.ReadValue(r, i)
                            Next
                            _rows.Add(row)
                            _rowids.Add(If(first = 1, Convert.ToInt64(r.GetValue(0)), -1L))
                        End While
                    End Using
                Catch ex As Exception When Not TypeOf ex Is JetException
                    Throw New JetException(ex.Message, ex)
                End Try
            End Using
            If _table IsNot Nothing Then
                ' Column types of the table, where the query returns them without one.
                For i As Integer = 0 To _types.Count - 1
                    If _types(i) = "" Then _types(i) = If(JetEngine.ColumnType(db.Conn, _table, _names(i)), "")
                Next
            End If
            _fields = New Fields(Nothing)
            For i As Integer = 0 To _names.Count - 1
                Dim f As New Field(_names(i), _types(i))
                f.Rs = Me
                f.Ordinal = i
                _fields.List.Add(f)
            Next
            If _rows.Count > 0 Then _maxSeen = 0
        End Sub

        Public ReadOnly Property Fields() As Fields
            Get
                Return _fields
            End Get
        End Property

        Public ReadOnly Property EOF() As Boolean
            Get
                Return _pos >= _rows.Count
            End Get
        End Property

        Public ReadOnly Property BOF() As Boolean
            Get
                Return _pos < 0 OrElse _rows.Count = 0
            End Get
        End Property

        ''' <summary>A table's count is known; a query's counts the records visited so far.</summary>
        Public ReadOnly Property RecordCount() As Integer
            Get
                If _isTable Then Return _rows.Count
                Return _maxSeen + 1
            End Get
        End Property

        Private Sub Visit()
            If _pos > _maxSeen AndAlso _pos < _rows.Count Then _maxSeen = _pos
            _deleted = False
        End Sub

        Public Sub MoveFirst()
            CancelPending()
            If _rows.Count = 0 Then Throw New JetException("Nessun record corrente.")
            _pos = 0
            Visit()
        End Sub

        ''' <summary>
        ''' Options is ignored here, as are DAO's asynchronous options.
        ''' </summary>
        Public Sub MoveLast(Optional ByVal Options As Integer = 0)
            CancelPending()
            If _rows.Count = 0 Then Throw New JetException("Nessun record corrente.")
            _pos = _rows.Count - 1
            Visit()
        End Sub

        Public Sub MoveNext()
            CancelPending()
            If _pos >= _rows.Count Then Throw New JetException("Nessun record corrente.")
            _pos += 1
            Visit()
        End Sub

        Public Sub MovePrevious()
            CancelPending()
            If _pos < 0 Then Throw New JetException("Nessun record corrente.")
            _pos -= 1
            Visit()
        End Sub

        Private Sub CancelPending()
            _mode = 0
            _buffer = Nothing
        End Sub

        Friend Function GetField(ByVal i As Integer) As Object
            If _mode <> 0 Then Return _buffer(i)
            If _deleted OrElse _pos < 0 OrElse _pos >= _rows.Count Then Throw New JetException("Nessun record corrente.")
            Return _rows(_pos)(i)
        End Function

        Friend Sub SetField(ByVal i As Integer, ByVal v As Object)
            If _mode = 0 Then Throw New JetException("Aggiornamento o CancelUpdate senza AddNew o Edit.")
            _buffer(i) = v
            _changed(i) = True
        End Sub

        Private Sub RequireTable()
            If _table Is Nothing Then Throw New JetException("Impossibile aggiornare. Il database o l'oggetto è di sola lettura.")
        End Sub

        Public Sub AddNew()
            RequireTable()
            _mode = 1
            ReDim _buffer(_names.Count - 1)
            ReDim _changed(_names.Count - 1)
            For i As Integer = 0 To _buffer.Length - 1
                _buffer(i) = DBNull.Value
            Next
        End Sub

        Public Sub Edit()
            RequireTable()
            If _deleted OrElse _pos < 0 OrElse _pos >= _rows.Count Then Throw New JetException("Nessun record corrente.")
            _mode = 2
            _buffer = CType(_rows(_pos).Clone(), Object())
            ReDim _changed(_names.Count - 1)
        End Sub

        Public Sub CancelUpdate(Optional ByVal UpdateType As Integer = 1)
            CancelPending()
        End Sub

        ''' <summary>Writes the record being added or edited.</summary>
        Public Sub Update(Optional ByVal UpdateType As Integer = 1, Optional ByVal Force As Boolean = False)
            If _mode = 0 Then Throw New JetException("Aggiornamento o CancelUpdate senza AddNew o Edit.")
            Dim cols As New List(Of String)
            Dim values As New List(Of Object)
            For i As Integer = 0 To _names.Count - 1
                If _changed(i) Then
                    cols.Add("""" & _names(i) & """")
                    values.Add(JetEngine.ToColumn(_types(i), _buffer(i)))
                End If
            Next
            If _mode = 1 Then
                Dim sql As String
                If cols.Count = 0 Then
                    sql = "INSERT INTO """ & _table & """ DEFAULT VALUES"
                Else
                    Dim marks(cols.Count - 1) As String
                    For i As Integer = 0 To marks.Length - 1
                        marks(i) = "?"
                    Next
                    sql = "INSERT INTO """ & _table & """ (" & String.Join(", ", cols.ToArray()) & ") VALUES (" & String.Join(", ", marks) & ")"
                End If
                _db.Run(sql, values)
                Dim rowid As Long = JetEngine.Scalar(_db.Conn, "SELECT last_insert_rowid()")
                _rows.Add(ReadRow(rowid))
                _rowids.Add(rowid)
            ElseIf cols.Count > 0 Then
                Dim sets(cols.Count - 1) As String
                For i As Integer = 0 To cols.Count - 1
                    sets(i) = cols(i) & " = ?"
                Next
                values.Add(_rowids(_pos))
                _db.Run("UPDATE """ & _table & """ SET " & String.Join(", ", sets) & " WHERE rowid = ?", values)
                _rows(_pos) = ReadRow(_rowids(_pos))
            End If
            CancelPending()
        End Sub

        Private Function ReadRow(ByVal rowid As Long) As Object()
            Dim row(_names.Count - 1) As Object
            Using cmd As DbCommand = _db.Conn.CreateCommand()
                Dim cols As New List(Of String)
                For Each n As String In _names
                    cols.Add("""" & n & """")
                Next
                cmd.CommandText = "SELECT " & String.Join(", ", cols.ToArray()) & " FROM """ & _table & """ WHERE rowid = " & rowid
                Using r As DbDataReader = cmd.ExecuteReader()
                    If r.Read() Then
                        For i As Integer = 0 To _names.Count - 1
                            row(i) = JetEngine.ReadValue(r, i)
                        Next
                    End If
                End Using
            End Using
            Return row
        End Function

        Public Sub Delete()
            RequireTable()
            If _deleted OrElse _pos < 0 OrElse _pos >= _rows.Count Then Throw New JetException("Nessun record corrente.")
            _db.Run("DELETE FROM """ & _table & """ WHERE rowid = ?", New List(Of Object)(New Object() {_rowids(_pos)}))
            _rows.RemoveAt(_pos)
            _rowids.RemoveAt(_pos)
            ' The position stays just before the next record, as after a DAO Delete: MoveNext reaches it.
            _pos -= 1
            _deleted = True
        End Sub

        ''' <summary>The index that Seek searches: a table index or PrimaryKey.</summary>
        Public Property Index() As String
            Get
                Return _index
            End Get
            Set(ByVal value As String)
                _index = value
            End Set
        End Property

        ''' <summary>Finds the first record whose index columns compare with the keys as asked.</summary>
        Public Sub Seek(ByVal Comparison As String, ByVal ParamArray Keys() As Object)
            ' Only a missing table is refused, so a query recordset over one table can also Seek;
            ' DAO allows Seek only on a table-type recordset.
            RequireTable()
            Dim cols As List(Of String) = JetEngine.IndexColumns(_db.Conn, JetEngine.IndexName(_table, _index))
            If cols.Count = 0 AndAlso String.Equals(_index, "PrimaryKey", StringComparison.OrdinalIgnoreCase) Then cols = JetEngine.PrimaryKey(_db.Conn, _table)
            If cols.Count = 0 Then Throw New JetException("'" & _index & "' non è un indice in questa tabella.")
            NoMatch = True
            ' Rows are scanned in the order they were read, not in index order. For >, >=, < and
            ' <=, DAO stops at the nearest key in index order, while here the first row in read
            ' order that satisfies the comparison wins.
            For r As Integer = 0 To _rows.Count - 1
                Dim ok As Boolean = True
                For k As Integer = 0 To Math.Min(Keys.Length, cols.Count) - 1
                    Dim v As Object = _rows(r)(_names.FindIndex(Function(x) String.Equals(x, cols(k), StringComparison.OrdinalIgnoreCase)))
                    Dim cmp As Integer = Compare(v, Keys(k))
                    Select Case Comparison.Trim()
                        Case "=" : ok = ok AndAlso cmp = 0
                        Case ">=" : ok = ok AndAlso cmp >= 0
                        Case ">" : ok = ok AndAlso cmp > 0
                        Case "<=" : ok = ok AndAlso cmp <= 0
                        Case "<" : ok = ok AndAlso cmp < 0
                    End Select
                Next
                If ok Then
                    _pos = r
                    Visit()
                    NoMatch = False
                    Exit Sub
                End If
            Next
        End Sub

        Private Shared Function Compare(ByVal a As Object, ByVal b As Object) As Integer
            If a Is Nothing OrElse TypeOf a Is DBNull Then Return If(b Is Nothing OrElse TypeOf b Is DBNull, 0, -1)
            If b Is Nothing OrElse TypeOf b Is DBNull Then Return 1
            If TypeOf a Is String OrElse TypeOf b Is String Then Return String.Compare(CStr(a), CStr(b), StringComparison.OrdinalIgnoreCase)
            If TypeOf a Is Date Then Return Date.Compare(CDate(a), CDate(b))
            Return Convert.ToDouble(a).CompareTo(Convert.ToDouble(b))
        End Function

        Public Sub Close()
            ' Close only drops a pending AddNew or Edit, and the rows stay readable afterwards; a
            ' closed DAO recordset raises an error on any further use.
            CancelPending()
        End Sub
    End Class

End Namespace
