' Stand-in for DAO, the COM data access library of the Jet engine, which cannot be had here.
' It keeps each .MDB as one SQLite file (Mono.Data.Sqlite) at the path the program names and does
' what the program asks of Jet: open, create and compact files, recordsets over a table or a SELECT
' (a snapshot read at open; AddNew/Edit/Update/Delete write to the file by SQLite rowid), Seek on a
' table's named index, PARAMETERS queries, and table definitions.
' Conventions shared with the schema files: column types are Jet DDL names (TEXT(n), MEMO, BYTE,
' SHORT, LONG, SINGLE, DOUBLE, CURRENCY, DATETIME, YESNO; an AutoNumber is INTEGER PRIMARY KEY
' AUTOINCREMENT); Jet's index NAME of table T is the SQLite index "T.NAME" (the primary key is
' "T.PrimaryKey"); dates are stored as 'yyyy-MM-dd HH:mm:ss', Yes/No as 1/0; text columns are
' COLLATE NOCASE, as Jet compares text without regard to case.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic.CompilerServices
Imports Mono.Data.Sqlite

''' <summary>
''' Imitates the part of DAO the program calls, on top of SQLite. A Database opened through DBEngine
''' or Workspace joins one shared list of open databases. TableDef turns its fields and indexes into
''' CREATE statements, and an index appended before TableDefs.Append creates the table waits until
''' then. Recordset and QueryDef run translated SQL into an in-memory DataTable, and Field objects
''' read and write through the recordset's edit buffer. Several arguments that DAO honours are
''' accepted here and ignored, as noted below.
''' </summary>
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
    dbMemo = 12
End Enum

Public Enum DatabaseTypeEnum
    dbEncrypt = 2
End Enum

Public Enum UpdateTypeEnum
    dbUpdateRegular = 1
End Enum

Public Class LanguageConstants
    Public Const dbLangGeneral As String = ";LANGID=0x0409;CP=1252;COUNTRY=0"
End Class

''' <summary>The work shared by this library and the OleDb stand-in: files, Jet SQL, Jet values.</summary>
Public NotInheritable Class JetSqlite
    Private Sub New()
    End Sub

    Friend Shared Function Fail(ByVal message As String) As Exception
        Return New InvalidOperationException(message)
    End Function

    ''' <summary>The existing file as Windows finds it (names compare without regard to case), or Nothing.
    ''' As under Mono, a name with backslashes and no '/' is one file name in the working folder.</summary>
    Public Shared Function FindFile(ByVal path As String) As String
        If File.Exists(path) Then Return path
        Dim dir As String = IO.Path.GetDirectoryName(path)
        Dim folder As String = If(String.IsNullOrEmpty(dir), ".", dir)
        If Not Directory.Exists(folder) Then Return Nothing
        For Each f As String In Directory.GetFiles(folder)
            If String.Equals(IO.Path.GetFileName(f), IO.Path.GetFileName(path), StringComparison.OrdinalIgnoreCase) Then
                Return If(String.IsNullOrEmpty(dir), IO.Path.GetFileName(f), f)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>Opens the database file, which must exist; with create, makes a new one.</summary>
    Public Shared Function Open(ByVal path As String, Optional ByVal create As Boolean = False) As SqliteConnection
        Dim f As String = If(create, path, FindFile(path))
        If f Is Nothing Then Throw Fail("Could not find file '" & path & "'.")
        Dim c As New SqliteConnection("Data Source=" & IO.Path.GetFullPath(f) & If(create, "", ";FailIfMissing=True"))
        c.Open()
        Return c
    End Function

    ''' <summary>Jet SQL as SQLite takes it: the PARAMETERS clause goes and each use of a declared name
    ''' becomes ? (its name is added to names), #date# becomes 'yyyy-MM-dd HH:mm:ss', "text" becomes
    ''' 'text' and &amp; becomes ||.</summary>
    Public Shared Function Translate(ByVal sql As String, ByVal names As List(Of String)) As String
        Dim declared As New List(Of String)
        Dim m As Match = Regex.Match(sql, "^\s*PARAMETERS\s+(.*?);", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If m.Success Then
            For Each part As String In Regex.Split(m.Groups(1).Value, ",(?![^(]*\))")
                declared.Add(Regex.Match(part.Trim(), "^(\[[^\]]*\]|\S+)").Value.Trim("["c, "]"c))
            Next
            sql = sql.Substring(m.Length)
        End If
        Dim sb As New StringBuilder
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            Dim j As Integer = i + 1
            If c = "'"c OrElse c = """"c Then
                Dim s As New StringBuilder
                While j < sql.Length AndAlso Not (sql(j) = c AndAlso (j + 1 = sql.Length OrElse sql(j + 1) <> c))
                    s.Append(sql(j))
                    j += If(sql(j) = c, 2, 1)
                End While
                sb.Append("'"c).Append(s.ToString().Replace("'", "''")).Append("'"c)
                j += 1
            ElseIf c = "#"c AndAlso sql.IndexOf("#"c, j) > 0 Then
                j = sql.IndexOf("#"c, j)
                sb.Append("'"c).Append(ToDb(JetDate(sql.Substring(i + 1, j - i - 1)))).Append("'"c)
                j += 1
            ElseIf c = "&"c Then
                sb.Append("||")
            ElseIf c = "["c OrElse c = "_"c OrElse Char.IsLetter(c) Then
                If c = "["c Then
                    j = If(sql.IndexOf("]"c, i) < 0, sql.Length, sql.IndexOf("]"c, i) + 1)
                Else
                    While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                        j += 1
                    End While
                End If
                Dim word As String = sql.Substring(i, j - i)
                Dim k As Integer = declared.FindIndex(Function(d) String.Equals(d, word.Trim("["c, "]"c), StringComparison.OrdinalIgnoreCase))
                If k >= 0 AndAlso (i = 0 OrElse sql(i - 1) <> "."c) Then
                    sb.Append("?"c)
                    names.Add(declared(k))
                Else
                    sb.Append(word)
                End If
            Else
                sb.Append(c)
            End If
            i = j
        End While
        Return sb.ToString()
    End Function

    ' A Jet date literal is month first; Jet reads it day first when that is the only valid reading.
    Private Shared Function JetDate(ByVal s As String) As Date
        Dim d As Date
        Dim times As String() = {"", " H:m", " H:m:s"}
        For Each order As String In {"M/d/yyyy", "d/M/yyyy", "yyyy-M-d"}
            If Date.TryParseExact(s.Trim(), Array.ConvertAll(times, Function(t) order & t), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        Next
        Throw Fail("Syntax error in date in query expression '#" & s & "#'.")
    End Function

    ''' <summary>A command over the connection with the values bound in order to its ? marks.</summary>
    Public Shared Function Command(ByVal conn As SqliteConnection, ByVal sql As String, ByVal values As IEnumerable) As SqliteCommand
        Dim cmd As SqliteCommand = conn.CreateCommand()
        cmd.CommandText = sql
        If values IsNot Nothing Then
            For Each v As Object In values
                cmd.Parameters.Add(New SqliteParameter With {.Value = ToDb(v)})
            Next
        End If
        Return cmd
    End Function

    ''' <summary>The rows of a query, each column typed as Jet types it (from its declared type).</summary>
    Public Shared Function Query(ByVal cmd As SqliteCommand) As DataTable
        Dim t As New DataTable
        Using r As SqliteDataReader = cmd.ExecuteReader()
            Dim types(r.FieldCount - 1) As Type
            For i As Integer = 0 To r.FieldCount - 1
                types(i) = JetType(r.GetDataTypeName(i))
                Dim name As String = r.GetName(i)
                If t.Columns.Contains(name) Then name &= i
                t.Columns.Add(name, If(types(i), GetType(Object))).ExtendedProperties("size") = TextSize(r.GetDataTypeName(i))
            Next
            Dim values(r.FieldCount - 1) As Object
            While r.Read()
                For i As Integer = 0 To values.Length - 1
                    values(i) = ToJet(r.GetValue(i), types(i))
                Next
                t.Rows.Add(values)
            End While
        End Using
        t.AcceptChanges()
        Return t
    End Function

    ''' <summary>The .NET type Jet gives a column of this declared type, or Nothing.</summary>
    Public Shared Function JetType(ByVal declared As String) As Type
        Select Case Regex.Replace(If(declared, ""), "\(.*$", "").Trim().ToUpperInvariant()
            Case "TEXT", "MEMO", "LONGTEXT" : Return GetType(String)
            Case "BYTE" : Return GetType(Byte)
            Case "SHORT" : Return GetType(Short)
            Case "LONG", "INTEGER" : Return GetType(Integer)
            Case "SINGLE" : Return GetType(Single)
            Case "DOUBLE" : Return GetType(Double)
            Case "CURRENCY" : Return GetType(Decimal)
            Case "DATETIME" : Return GetType(Date)
            Case "YESNO" : Return GetType(Boolean)
        End Select
        Return Nothing
    End Function

    Private Shared Function TextSize(ByVal declared As String) As Integer
        Dim m As Match = Regex.Match(If(declared, ""), "^\s*TEXT\s*(\(\s*(\d+)\s*\))?\s*$", RegexOptions.IgnoreCase)
        Return If(Not m.Success, 0, If(m.Groups(2).Success, CInt(m.Groups(2).Value), 255))
    End Function

    ''' <summary>The value converted as Jet converts it for a field of type t (raises when it cannot);
    ''' with no type, a whole number that fits is a Long (Integer), as Jet has no wider one.</summary>
    Public Shared Function ToJet(ByVal value As Object, ByVal t As Type) As Object
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
        If t Is Nothing Then
            If TypeOf value Is Long AndAlso Math.Abs(CLng(value)) <= Integer.MaxValue Then Return CInt(value)
            Return value
        End If
        If value.GetType() Is t Then Return value
        Return Conversions.ChangeType(value, t)
    End Function

    ''' <summary>The value as it is stored in the SQLite file.</summary>
    Public Shared Function ToDb(ByVal value As Object) As Object
        If value Is Nothing Then Return DBNull.Value
        Select Case Type.GetTypeCode(value.GetType())
            Case TypeCode.DateTime
                ' A time with no date is Jet's day zero, 30/12/1899, as DAO and OleDb hand it to Jet.
                Dim d As Date = CDate(value)
                If d.Date = Date.MinValue Then d = New Date(1899, 12, 30).Add(d.TimeOfDay)
                Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Case TypeCode.Boolean : Return If(CBool(value), 1L, 0L)
            Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32, TypeCode.Int64
                Return Convert.ToInt64(value)
            Case TypeCode.Single, TypeCode.Double, TypeCode.Decimal : Return Convert.ToDouble(value)
        End Select
        Return value
    End Function
End Class

Public Class DBEngine
    ' DAO has one engine: every DBEngine object shares the default workspace and its open databases.
    Friend Shared ReadOnly OpenDatabases As New List(Of Database)
    Private Shared ReadOnly DefaultWorkspace As New Workspace

    Public ReadOnly Property Workspaces(ByVal Index As Object) As Workspace
        Get
            If CInt(Index) <> 0 Then Throw JetSqlite.Fail("Item not found in this collection.")
            Return DefaultWorkspace
        End Get
    End Property

    ''' <summary>
    ''' Options, ReadOnly and Connect are ignored, so the database is always opened for reading and
    ''' writing, unlike DAO, which opens it read-only or exclusively when asked.
    ''' </summary>
    Public Function OpenDatabase(ByVal Name As String, Optional ByVal Options As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Connect As Object = Nothing) As Database
        Return New Database(JetSqlite.Open(Name))
    End Function

    ''' <summary>
    ''' DstLocale and Options are ignored, so passing dbEncrypt gives an unencrypted copy, where DAO
    ''' would encrypt the compacted file.
    ''' </summary>
    Public Sub CompactDatabase(ByVal SrcName As String, ByVal DstName As String, Optional ByVal DstLocale As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal SrcLocale As Object = Nothing)
        If JetSqlite.FindFile(DstName) IsNot Nothing Then Throw JetSqlite.Fail("Database already exists.")
        Using c As SqliteConnection = JetSqlite.Open(SrcName), cmd As SqliteCommand = JetSqlite.Command(c, "VACUUM INTO ?", {Path.GetFullPath(DstName)})
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class

Public Class Workspace
    Public ReadOnly Property Databases(ByVal Index As Object) As Database
        Get
            If CInt(Index) < 0 OrElse CInt(Index) >= DBEngine.OpenDatabases.Count Then Throw JetSqlite.Fail("Item not found in this collection.")
            Return DBEngine.OpenDatabases(CInt(Index))
        End Get
    End Property

    ''' <summary>
    ''' Locale and Options are ignored, so dbEncrypt adds no encryption to the new file, unlike DAO.
    ''' </summary>
    Public Function CreateDatabase(ByVal Name As String, ByVal Locale As String, Optional ByVal Options As Object = Nothing) As Database
        If JetSqlite.FindFile(Name) IsNot Nothing Then Throw JetSqlite.Fail("Database already exists.")
        Return New Database(JetSqlite.Open(Name, True))
    End Function
End Class

Public Class Database
    Friend ReadOnly Connection As SqliteConnection
    Public Property QueryTimeout As Short = 60
    Public ReadOnly Property TableDefs As TableDefs

    Friend Sub New(ByVal connection As SqliteConnection)
        Me.Connection = connection
        TableDefs = New TableDefs(Me)
        DBEngine.OpenDatabases.Add(Me)
    End Sub

    ''' <summary>
    ''' Type, Options and LockEdit are ignored. A table name always gives an editable recordset that
    ''' supports Index and Seek, and a SELECT * of one table is always editable, even where DAO
    ''' would give a read-only snapshot because dbOpenSnapshot was asked for.
    ''' </summary>
    Public Function OpenRecordset(ByVal Name As String, Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal LockEdit As Object = Nothing) As Recordset
        Return New Recordset(Me, Name, Nothing)
    End Function

    ''' <summary>
    ''' Name is ignored and nothing is saved to the file; DAO appends a QueryDef with a non-empty
    ''' name to the database's QueryDefs as it creates it.
    ''' </summary>
    Public Function CreateQueryDef(ByVal Name As String, ByVal SQLText As String) As QueryDef
        Return New QueryDef(Me, SQLText)
    End Function

    Public Function CreateTableDef(ByVal Name As String) As TableDef
        Return New TableDef(Me, Name, False)
    End Function

    ''' <summary>
    ''' Recordsets opened on this database are not closed with it, as they are in DAO.
    ''' </summary>
    Public Sub Close()
        Connection.Close()
        DBEngine.OpenDatabases.Remove(Me)
    End Sub

    Friend Function Query(ByVal sql As String, ParamArray ByVal values() As Object) As DataTable
        Using cmd As SqliteCommand = JetSqlite.Command(Connection, sql, values)
            Return JetSqlite.Query(cmd)
        End Using
    End Function

    Friend Sub Execute(ByVal sql As String, ParamArray ByVal values() As Object)
        Using cmd As SqliteCommand = JetSqlite.Command(Connection, sql, values)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The table's name as the file holds it, or Nothing when there is no such table.</summary>
    Friend Function TableName(ByVal name As String) As String
        Dim t As DataTable = Query("SELECT name FROM sqlite_master WHERE type = 'table' AND name = ? COLLATE NOCASE", name)
        Return If(t.Rows.Count = 0, Nothing, CStr(t.Rows(0)(0)))
    End Function
End Class

Public Class TableDefs
    Private ReadOnly _db As Database

    Friend Sub New(ByVal db As Database)
        _db = db
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Object) As TableDef
        Get
            Dim name As String = _db.TableName(CStr(Index))
            If name Is Nothing Then Throw JetSqlite.Fail("Item not found in this collection.")
            ' The TableDef returned for an existing table has an empty Fields collection, unlike
            ' DAO, whose TableDef lists the table's fields.
            Return New TableDef(_db, name, True)
        End Get
    End Property

    Public Sub Append(ByVal [Object] As TableDef)
        [Object].Create()
    End Sub
End Class

Public Class TableDef
    Private ReadOnly _db As Database
    Private ReadOnly _name As String
    Private _created As Boolean
    Private ReadOnly _pending As New List(Of Index)
    Public ReadOnly Property Fields As New Fields
    Public ReadOnly Property Indexes As Indexes

    Friend Sub New(ByVal db As Database, ByVal name As String, ByVal created As Boolean)
        _db = db
        _name = name
        _created = created
        Indexes = New Indexes(Me)
    End Sub

    Public Function CreateField(ByVal Name As String, ByVal Type As DataTypeEnum, Optional ByVal Size As Integer = 0) As Field
        Return New Field With {.Name = Name, .Type = Type, .Size = Size}
    End Function

    Public Function CreateIndex(ByVal Name As String) As Index
        Return New Index With {.Name = Name}
    End Function

    Friend Sub Create()
        Dim cols As New List(Of String)
        For Each f As Field In Fields.List
            cols.Add("[" & f.Name & "] " & DdlType(f))
        Next
        _db.Execute("CREATE TABLE [" & _name & "] (" & String.Join(", ", cols) & ")")
        _created = True
        For Each ix As Index In _pending
            Append(ix)
        Next
    End Sub

    Friend Sub Append(ByVal ix As Index)
        If Not _created Then
            _pending.Add(ix)
            Return
        End If
        Dim cols As New List(Of String)
        For Each part As String In CStr(ix.Fields).Split(";"c)
            cols.Add("[" & part.Trim().TrimStart("+"c, "-"c) & "]" & If(part.Trim().StartsWith("-"), " DESC", ""))
        Next
        ' A Primary index becomes only a UNIQUE index, so its fields still accept Null, which a
        ' Jet primary key refuses.
        _db.Execute("CREATE " & If(ix.Primary OrElse ix.Unique, "UNIQUE ", "") & "INDEX """ & (_name & "." & ix.Name).Replace("""", """""") & """ ON [" & _name & "] (" & String.Join(", ", cols) & ")")
    End Sub

    Private Shared Function DdlType(ByVal f As Field) As String
        Select Case f.Type
            Case DataTypeEnum.dbBoolean : Return "YESNO"
            Case DataTypeEnum.dbByte : Return "BYTE"
            Case DataTypeEnum.dbInteger : Return "SHORT"
            Case DataTypeEnum.dbLong : Return "LONG"
            Case DataTypeEnum.dbCurrency : Return "CURRENCY"
            Case DataTypeEnum.dbSingle : Return "SINGLE"
            Case DataTypeEnum.dbDouble : Return "DOUBLE"
            Case DataTypeEnum.dbDate : Return "DATETIME"
            Case DataTypeEnum.dbMemo : Return "MEMO COLLATE NOCASE"
        End Select
        Return "TEXT(" & If(f.Size > 0, f.Size, 255) & ") COLLATE NOCASE"
    End Function
End Class

Public Class Field
    Friend Owner As Recordset
    Friend Ordinal As Integer
    Friend Type As DataTypeEnum
    Friend Size As Integer
    Public Property Name As String
    ''' <summary>
    ''' AllowZeroLength is stored but never checked, so any text field accepts an empty string; DAO
    ''' refuses one where the property is False.
    ''' </summary>
    Public Property AllowZeroLength As Boolean

    Public Property Value As Object
        Get
            If Owner Is Nothing Then Throw JetSqlite.Fail("Invalid operation.")
            Return Owner.GetValue(Ordinal)
        End Get
        Set(value As Object)
            If Owner Is Nothing Then Throw JetSqlite.Fail("Invalid operation.")
            Owner.SetValue(Ordinal, value)
        End Set
    End Property
End Class

Public Class Fields
    Friend ReadOnly List As New List(Of Field)

    Default Public ReadOnly Property Item(ByVal Index As Object) As Field
        Get
            Dim i As Integer = If(TypeOf Index Is String, List.FindIndex(Function(f) String.Equals(f.Name, CStr(Index), StringComparison.OrdinalIgnoreCase)), CInt(Index))
            If i < 0 OrElse i >= List.Count Then Throw JetSqlite.Fail("Item not found in this collection.")
            Return List(i)
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Return List.Count
        End Get
    End Property

    Public Sub Append(ByVal [Object] As Field)
        List.Add([Object])
    End Sub
End Class

Public Class Index
    Public Property Name As String
    Public Property Fields As Object
    Public Property Primary As Boolean
    Public Property Unique As Boolean
End Class

Public Class Indexes
    Private ReadOnly _table As TableDef

    Friend Sub New(ByVal table As TableDef)
        _table = table
    End Sub

    Public Sub Append(ByVal [Object] As Index)
        _table.Append([Object])
    End Sub
End Class

Public Class QueryDef
    Private ReadOnly _db As Database
    Private ReadOnly _sql As String
    Private ReadOnly _parameters As New List(Of Parameter)

    Friend Sub New(ByVal db As Database, ByVal sql As String)
        _db = db
        _sql = sql
        Dim names As New List(Of String)
        JetSqlite.Translate(sql, names)
        For Each n As String In names
            If _parameters.FindIndex(Function(p) p.Name = n) < 0 Then _parameters.Add(New Parameter With {.Name = n, .Value = DBNull.Value})
        Next
    End Sub

    Public ReadOnly Property Parameters(ByVal Index As Object) As Parameter
        Get
            Dim i As Integer = If(TypeOf Index Is String, _parameters.FindIndex(Function(p) String.Equals(p.Name, CStr(Index), StringComparison.OrdinalIgnoreCase)), CInt(Index))
            If i < 0 OrElse i >= _parameters.Count Then Throw JetSqlite.Fail("Item not found in this collection.")
            Return _parameters(i)
        End Get
    End Property

    Public Function OpenRecordset(Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal LockEdit As Object = Nothing) As Recordset
        Return New Recordset(_db, _sql, _parameters)
    End Function
End Class

Public Class Parameter
    Public Property Name As String
    Public Property Value As Object
End Class

Public Class Recordset
    Private ReadOnly _db As Database
    Private ReadOnly _sql As String
    Private ReadOnly _values As New List(Of Object)
    Private ReadOnly _table As String       ' the table that edits are written to; Nothing when read-only
    Private ReadOnly _tableType As Boolean  ' opened on a table name: Index and Seek apply
    Private _rows As DataTable
    Private _pos As Integer
    Private _deleted As Boolean
    Private _mode As Integer                ' 0 none, 1 AddNew, 2 Edit
    Private _buffer() As Object
    Private _changed() As Boolean
    Private _index As String
    Private _keys As List(Of String)
    Private _noMatch As Boolean
    ''' <summary>
    ''' LockEdits is stored but has no effect on how rows are written.
    ''' </summary>
    Public Property LockEdits As Boolean = True
    Public ReadOnly Property Fields As New Fields

    Friend Sub New(ByVal db As Database, ByVal source As String, ByVal parameters As List(Of Parameter))
        _db = db
        If Regex.IsMatch(source, "^\s*(SELECT|PARAMETERS)\b", RegexOptions.IgnoreCase) Then
            Dim names As New List(Of String)
            _sql = JetSqlite.Translate(source, names)
            If names.Count > 0 AndAlso parameters Is Nothing Then Throw JetSqlite.Fail("Too few parameters. Expected " & names.Count & ".")
            For Each n As String In names
                _values.Add(parameters.Find(Function(p) p.Name = n).Value)
            Next
            ' A SELECT * of one table is updatable: its rows are found again by rowid.
            Dim m As Match = Regex.Match(_sql, "^(\s*SELECT\s+(?:ALL\s+)?)\*\s+FROM\s+\[?(\w+)\]?(?=\s+WHERE\b|\s+ORDER\b|\s*;?\s*$)", RegexOptions.IgnoreCase)
            If m.Success Then _table = db.TableName(m.Groups(2).Value)
            If _table IsNot Nothing Then _sql = m.Groups(1).Value & "rowid AS __rowid, " & _sql.Substring(m.Groups(1).Length)
        Else
            _table = db.TableName(source.Trim("["c, "]"c))
            _tableType = _table IsNot Nothing
            _sql = If(_tableType, "SELECT rowid AS __rowid, * FROM [" & _table & "]", "SELECT * FROM [" & source.Trim("["c, "]"c) & "]")
        End If
        Load("")
    End Sub

    Private Sub Load(ByVal orderBy As String)
        Using cmd = JetSqlite.Command(_db.Connection, _sql & orderBy, _values)
            _rows = JetSqlite.Query(cmd)
        End Using
        Fields.List.Clear()
        For Each c As DataColumn In _rows.Columns
            If c.ColumnName <> "__rowid" Then Fields.List.Add(New Field With {.Name = c.ColumnName, .Owner = Me, .Ordinal = c.Ordinal})
        Next
        _pos = 0
        _deleted = False
        _mode = 0
    End Sub

    Public ReadOnly Property EOF As Boolean
        Get
            Return Not _deleted AndAlso _pos >= _rows.Rows.Count
        End Get
    End Property

    Public ReadOnly Property BOF As Boolean
        Get
            Return Not _deleted AndAlso (_pos < 0 OrElse _rows.Rows.Count = 0)
        End Get
    End Property

    Public ReadOnly Property NoMatch As Boolean
        Get
            Return _noMatch
        End Get
    End Property

    ''' <summary>
    ''' The count covers every row read when the recordset was opened, whereas a DAO dynaset reports
    ''' only the rows visited so far until MoveLast.
    ''' </summary>
    Public ReadOnly Property RecordCount As Integer
        Get
            Return _rows.Rows.Count
        End Get
    End Property

    Default Public Property Item(ByVal Name As String) As Object
        Get
            Return Fields(Name).Value
        End Get
        Set(value As Object)
            Fields(Name).Value = value
        End Set
    End Property

    Private Function Current() As DataRow
        If _deleted Then Throw JetSqlite.Fail("Record is deleted.")
        If _pos < 0 OrElse _pos >= _rows.Rows.Count Then Throw JetSqlite.Fail("No current record.")
        Return _rows.Rows(_pos)
    End Function

    Friend Function GetValue(ByVal ordinal As Integer) As Object
        Return If(_mode <> 0, _buffer(ordinal), Current()(ordinal))
    End Function

    Friend Sub SetValue(ByVal ordinal As Integer, ByVal value As Object)
        If _mode = 0 Then Throw JetSqlite.Fail("Update or CancelUpdate without AddNew or Edit.")
        Dim col As DataColumn = _rows.Columns(ordinal)
        Dim v As Object = JetSqlite.ToJet(value, If(col.DataType Is GetType(Object), Nothing, col.DataType))
        If TypeOf v Is String AndAlso CInt(col.ExtendedProperties("size")) > 0 AndAlso CStr(v).Length > CInt(col.ExtendedProperties("size")) Then
            Throw JetSqlite.Fail("The field is too small to accept the amount of data you attempted to add.")
        End If
        _buffer(ordinal) = v
        _changed(ordinal) = True
    End Sub

    Public Property Index As String
        Get
            Return _index
        End Get
        Set(value As String)
            If Not _tableType Then Throw JetSqlite.Fail("Operation is not supported for this type of object.")
            Dim cols As DataTable = _db.Query("SELECT name, [desc] FROM pragma_index_xinfo(?) WHERE key = 1 ORDER BY seqno", _table & "." & value)
            If cols.Rows.Count = 0 Then Throw JetSqlite.Fail("'" & value & "' isn't an index in this table.")
            _index = value
            _keys = New List(Of String)
            Dim order As New List(Of String)
            For Each r As DataRow In cols.Rows
                _keys.Add(CStr(r(0)))
                order.Add("[" & CStr(r(0)) & "]" & If(CInt(r(1)) = 1, " DESC", ""))
            Next
            Load(" ORDER BY " & String.Join(", ", order) & ", rowid")
        End Set
    End Property

    Public Sub Seek(ByVal Comparison As String, ParamArray Keys() As Object)
        If _keys Is Nothing Then Throw JetSqlite.Fail("Operation invalid without a current index.")
        ' Only "=" is supported; DAO's Seek also takes <, <=, >= and >.
        If Comparison.Trim() <> "=" Then Throw New NotSupportedException("Seek """ & Comparison & """")
        _mode = 0
        For i As Integer = 0 To _rows.Rows.Count - 1
            Dim found As Boolean = True
            For k As Integer = 0 To Math.Min(Keys.Length, _keys.Count) - 1
                found = found AndAlso Same(_rows.Rows(i)(_keys(k)), Keys(k), _rows.Columns(_keys(k)).DataType)
            Next
            If found Then
                _pos = i
                _deleted = False
                _noMatch = False
                Return
            End If
        Next
        _noMatch = True
    End Sub

    ' Jet compares a key with the field as the field's type, and text without regard to case.
    Private Shared Function Same(ByVal field As Object, ByVal key As Object, ByVal t As Type) As Boolean
        Dim k As Object
        Try
            k = JetSqlite.ToJet(key, If(t Is GetType(Object), Nothing, t))
        Catch ex As Exception
            Return False
        End Try
        If TypeOf field Is DBNull OrElse TypeOf k Is DBNull Then Return TypeOf field Is DBNull AndAlso TypeOf k Is DBNull
        If TypeOf field Is String Then Return String.Compare(CStr(field), CStr(k), StringComparison.CurrentCultureIgnoreCase) = 0
        Return field.Equals(k)
    End Function

    Private Sub Go(ByVal position As Integer)
        _pos = Math.Max(-1, Math.Min(position, _rows.Rows.Count))
        _deleted = False
        _mode = 0
    End Sub

    Public Sub MoveFirst()
        If _rows.Rows.Count = 0 Then Throw JetSqlite.Fail("No current record.")
        Go(0)
    End Sub

    Public Sub MoveLast()
        If _rows.Rows.Count = 0 Then Throw JetSqlite.Fail("No current record.")
        Go(_rows.Rows.Count - 1)
    End Sub

    Public Sub MoveNext()
        If EOF Then Throw JetSqlite.Fail("No current record.")
        Go(If(_deleted, _pos, _pos + 1))
    End Sub

    Public Sub MovePrevious()
        If BOF Then Throw JetSqlite.Fail("No current record.")
        Go(_pos - 1)
    End Sub

    Private Sub StartEdit(ByVal mode As Integer, ByVal values() As Object)
        If _table Is Nothing Then Throw JetSqlite.Fail("Cannot update. Database or object is read-only.")
        _buffer = values
        ReDim _changed(values.Length - 1)
        _mode = mode
    End Sub

    Public Sub AddNew()
        StartEdit(1, Enumerable.Repeat(Of Object)(DBNull.Value, _rows.Columns.Count).ToArray())
    End Sub

    Public Sub Edit()
        StartEdit(2, Current().ItemArray)
    End Sub

    ''' <summary>
    ''' UpdateType and Force are ignored.
    ''' </summary>
    Public Sub Update(Optional ByVal UpdateType As Integer = 1, Optional ByVal Force As Boolean = False)
        If _mode = 0 Then Throw JetSqlite.Fail("Update or CancelUpdate without AddNew or Edit.")
        Dim cols As New List(Of String)
        Dim values As New List(Of Object)
        For i As Integer = 0 To _buffer.Length - 1
            If _changed(i) Then
                cols.Add("[" & _rows.Columns(i).ColumnName & "]")
                values.Add(_buffer(i))
            End If
        Next
        Dim rowid As Object
        If _mode = 1 Then
            _db.Execute(If(cols.Count = 0, "INSERT INTO [" & _table & "] DEFAULT VALUES",
                "INSERT INTO [" & _table & "] (" & String.Join(", ", cols) & ") VALUES (" & String.Join(", ", Enumerable.Repeat("?", cols.Count)) & ")"), values.ToArray())
            rowid = _db.Query("SELECT last_insert_rowid()").Rows(0)(0)
        Else
            rowid = Current()("__rowid")
            values.Add(rowid)
            If cols.Count > 0 Then _db.Execute("UPDATE [" & _table & "] SET " & String.Join(" = ?, ", cols) & " = ? WHERE rowid = ?", values.ToArray())
        End If
        ' The row is read again, so that the recordset shows what the file holds (AutoNumber, defaults).
        Dim fresh() As Object = _db.Query("SELECT rowid AS __rowid, * FROM [" & _table & "] WHERE rowid = ?", rowid).Rows(0).ItemArray
        If _mode = 1 Then
            Dim atEnd As Boolean = _pos >= _rows.Rows.Count
            _rows.Rows.Add(fresh)
            If atEnd Then _pos = _rows.Rows.Count
        Else
            _rows.Rows(_pos).ItemArray = fresh
        End If
        _mode = 0
    End Sub

    Public Sub Delete()
        If _table Is Nothing Then Throw JetSqlite.Fail("Cannot update. Database or object is read-only.")
        _db.Execute("DELETE FROM [" & _table & "] WHERE rowid = ?", Current()("__rowid"))
        _rows.Rows.RemoveAt(_pos)
        _deleted = True
        _mode = 0
    End Sub

    ''' <summary>
    ''' Close only drops a pending AddNew or Edit, and the recordset stays usable afterwards,
    ''' whereas DAO raises an error when a closed recordset is used.
    ''' </summary>
    Public Sub Close()
        _mode = 0
    End Sub
End Class
