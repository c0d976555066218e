' Stand-in for DAO, the COM data access library of the Jet engine, which cannot be had here.
' It declares the members that the program calls; each .MDB is kept as one SQLite file.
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

Public Class DBEngine
    Public ReadOnly Property Workspaces(ByVal Index As Object) As Workspace
        Get
            Throw New NotImplementedException()
        End Get
    End Property

    Public Function OpenDatabase(ByVal Name As String, Optional ByVal Options As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Connect As Object = Nothing) As Database
        Throw New NotImplementedException()
    End Function

    Public Sub CompactDatabase(ByVal SrcName As String, ByVal DstName As String, Optional ByVal DstLocale As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal SrcLocale As Object = Nothing)
        Throw New NotImplementedException()
    End Sub
End Class

Public Class Workspace
    Public ReadOnly Property Databases(ByVal Index As Object) As Database
        Get
            Throw New NotImplementedException()
        End Get
    End Property

    Public Function CreateDatabase(ByVal Name As String, ByVal Locale As String, Optional ByVal Options As Object = Nothing) As Database
        Throw New NotImplementedException()
    End Function
End Class

Public Class Database
    Public Property QueryTimeout As Short
    Public ReadOnly Property TableDefs As TableDefs

    Public Function OpenRecordset(ByVal Name As String, Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal LockEdit As Object = Nothing) As Recordset
        Throw New NotImplementedException()
    End Function

    Public Function CreateQueryDef(ByVal Name As String, ByVal SQLText As String) As QueryDef
        Throw New NotImplementedException()
    End Function

    Public Function CreateTableDef(ByVal Name As String) As TableDef
        Throw New NotImplementedException()
    End Function

    Public Sub Close()
        Throw New NotImplementedException()
    End Sub
End Class

Public Class TableDefs
    Default Public ReadOnly Property Item(ByVal Index As Object) As TableDef
        Get
            Throw New NotImplementedException()
        End Get
    End Property

    Public Sub Append(ByVal [Object] As TableDef)
        Throw New NotImplementedException()
    End Sub
End Class

Public Class TableDef
    Public ReadOnly Property Fields As Fields
    Public ReadOnly Property Indexes As Indexes

    Public Function CreateField(ByVal Name As String, ByVal Type As DataTypeEnum, Optional ByVal Size As Integer = 0) As Field
        Throw New NotImplementedException()
    End Function

    Public Function CreateIndex(ByVal Name As String) As Index
        Throw New NotImplementedException()
    End Function
End Class

Public Class Field
    Public Property AllowZeroLength As Boolean
    Public Property Value As Object
End Class

Public Class Fields
    Default Public ReadOnly Property Item(ByVal Index As Object) As Field
        Get
            Throw New NotImplementedException()
        End Get
    End Property

    Public Sub Append(ByVal [Object] As Field)
        Throw New NotImplementedException()
    End Sub
End Class

Public Class Index
    Public Property Fields As Object
    Public Property Primary As Boolean
    Public Property Unique As Boolean
End Class

Public Class Indexes
    Public Sub Append(ByVal [Object] As Index)
        Throw New NotImplementedException()
    End Sub
End Class

Public Class QueryDef
    Public ReadOnly Property Parameters(ByVal Index As Object) As Parameter
        Get
            Throw New NotImplementedException()
        End Get
    End Property

    Public Function OpenRecordset(Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal LockEdit As Object = Nothing) As Recordset
        Throw New NotImplementedException()
    End Function
End Class

Public Class Parameter
    Public Property Value As Object
End Class

Public Class Recordset
    Public ReadOnly Property EOF As Boolean
    Public ReadOnly Property BOF As Boolean
    Public ReadOnly Property NoMatch As Boolean
    Public ReadOnly Property RecordCount As Integer
    Public Property LockEdits As Boolean
    Public Property Index As String
    Public ReadOnly Property Fields As Fields

    Default Public Property Item(ByVal Name As String) As Object
        Get
            Return Fields(Name).Value
        End Get
        Set(value As Object)
            Fields(Name).Value = value
        End Set
    End Property

    Public Sub MoveFirst()
        Throw New NotImplementedException()
    End Sub
    Public Sub MoveNext()
        Throw New NotImplementedException()
    End Sub
    Public Sub MovePrevious()
        Throw New NotImplementedException()
    End Sub
    Public Sub MoveLast()
        Throw New NotImplementedException()
    End Sub
    Public Sub AddNew()
        Throw New NotImplementedException()
    End Sub
    Public Sub Edit()
        Throw New NotImplementedException()
    End Sub
    Public Sub Update(Optional ByVal UpdateType As Integer = 1, Optional ByVal Force As Boolean = False)
        Throw New NotImplementedException()
    End Sub
    Public Sub Delete()
        Throw New NotImplementedException()
    End Sub
    Public Sub Seek(ByVal Comparison As String, ParamArray Keys() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub Close()
        Throw New NotImplementedException()
    End Sub
End Class
