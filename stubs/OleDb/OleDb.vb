' Stand-in for Jet's OleDb provider (System.Data.OleDb, which Mono does not implement), over SQLite.
' The connection string's Data Source names the .MDB, kept as one SQLite file and opened as the DAO
' stand-in opens it (the name matches without regard to case, the file must exist); Jet SQL is
' translated and ? parameters bind by position. It is source compiled into every part (see
' DESIGN.md); the shared work (file, SQL, Jet-typed values) is DAO.JetSqlite.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ' The types of Jet's columns (Text, Memo, Byte, Short, Long, Single, Double, Currency, Date/Time, Yes/No).
    Public Enum OleDbType
        Empty = 0
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        [Boolean] = 11
        UnsignedTinyInt = 17
        WChar = 130
        LongVarWChar = 203
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection
        Private _file As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String = ""

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
                Return If(b.ContainsKey("Data Source"), CStr(b("Data Source")), "")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed version string, returned even while the connection is closed, unlike
                ' OleDb, which throws InvalidOperationException when the connection is closed.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(_file Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Friend ReadOnly Property File As SqliteConnection
            Get
                If _file Is Nothing Then Throw New InvalidOperationException("The connection is closed.")
                Return _file
            End Get
        End Property

        Public Overrides Sub Open()
            ' Opening a connection that is already open does nothing in this stub, unlike OleDb,
            ' which throws InvalidOperationException.
            If _file Is Nothing Then _file = Global.DAO.JetSqlite.Open(DataSource)
        End Sub

        Public Overrides Sub Close()
            If _file IsNot Nothing Then _file.Close()
            _file = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level asked for is ignored here, while OleDb passes it on to the
            ' provider.
            Return New OleDbTransaction(Me, File.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction
        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _transaction As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transaction As SqliteTransaction)
            _connection = connection
            _transaction = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return _transaction.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            _transaction.Commit()
        End Sub

        Public Overrides Sub Rollback()
            _transaction.Rollback()
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, Optional ByVal connection As OleDbConnection = Nothing)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        ' The data adapter then writes rows with ExecuteNonQuery and checks the rows it affected.
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Shadows Property Connection As OleDbConnection
        Public Shadows Property Transaction As OleDbTransaction
        Public Shadows ReadOnly Property Parameters As New OleDbParameterCollection

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As DbTransaction)
                Transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Parameters
            End Get
        End Property

        ''' <summary>
        ''' Does nothing, unlike OleDb, which tries to cancel the command while it runs.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Private Function Prepared() As SqliteCommand
            Dim values As New List(Of Object)
            For Each p As OleDbParameter In Parameters
                values.Add(Global.DAO.JetSqlite.ToJet(p.Value, p.ValueType()))
            Next
            ' The command's Transaction, CommandType and CommandTimeout are not used here. OleDb
            ' throws when the connection has a pending transaction that the command does not
            ' carry, and it handles StoredProcedure and TableDirect text differently.
            Return Global.DAO.JetSqlite.Command(Connection.File, Global.DAO.JetSqlite.Translate(CommandText, New List(Of String)), values)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = Prepared()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = Prepared()
                Dim t As DataTable = Global.DAO.JetSqlite.Query(cmd)
                Return If(t.Rows.Count = 0 OrElse t.Columns.Count = 0, Nothing, t.Rows(0)(0))
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Using cmd As SqliteCommand = Prepared()
                Dim rows As DataTable = Global.DAO.JetSqlite.Query(cmd)
                ' Every row is read before the connection is closed, so the reader still works on
                ' a closed connection. OleDb closes the connection only when the reader itself is
                ' closed.
                If (behavior And CommandBehavior.CloseConnection) <> 0 Then Connection.Close()
                Return rows.CreateDataReader()
            End Using
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, Optional ByVal size As Integer = 0, Optional ByVal srcColumn As String = "")
            ParameterName = name
            OleDbType = dataType
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        ' The provider converts the value to the parameter's type (Empty: as it is).
        Friend Function ValueType() As Type
            Select Case OleDbType
                Case OleDbType.SmallInt : Return GetType(Short)
                Case OleDbType.Integer : Return GetType(Integer)
                Case OleDbType.Single : Return GetType(Single)
                Case OleDbType.Double : Return GetType(Double)
                Case OleDbType.Currency : Return GetType(Decimal)
                Case OleDbType.Date : Return GetType(Date)
                Case OleDbType.Boolean : Return GetType(Boolean)
                Case OleDbType.UnsignedTinyInt : Return GetType(Byte)
                Case OleDbType.WChar, OleDbType.LongVarWChar : Return GetType(String)
            End Select
            Return Nothing
        End Function

        Public Property OleDbType As OleDbType = OleDbType.Empty
        ''' <summary>
        ''' Not tied to OleDbType here, whereas in OleDb setting either of them sets the other.
        ''' </summary>
        Public Overrides Property DbType As DbType = DbType.String
        ''' <summary>
        ''' Only input is honoured: Prepared binds Value, and nothing is written back for Output or
        ''' ReturnValue, unlike OleDb.
        ''' </summary>
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        ''' <summary>
        ''' Does nothing here, whereas OleDb resets the type so that it is inferred from Value
        ''' again.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection
        Private ReadOnly _list As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _list.Add(value)
            Return value
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _list.Add(CType(value, OleDbParameter))
            Return _list.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _list.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _list.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _list
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _list.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _list.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _list.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _list.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _list.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            ' A name that is not in the list gives ArgumentOutOfRangeException from List, where
            ' OleDb throws IndexOutOfRangeException. GetParameter and SetParameter by name behave
            ' the same way.
            _list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _list(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _list(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _list(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _list(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class
End Namespace
