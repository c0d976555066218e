Option Strict Off
Option Explicit On

Partial Public Class LogDS
    Inherits Global.System.Data.DataSet
    
    Private tableLOG As LOGDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "LogDS"
        Me.tableLOG = New LOGDataTable()
        MyBase.Tables.Add(Me.tableLOG)
    End Sub
    
    Public ReadOnly Property LOG() As LOGDataTable
        Get
            Return Me.tableLOG
        End Get
    End Property
    
    Partial Public Class LOGDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("LOG")
            MyBase.Columns.Add("ID", GetType(Integer))
            MyBase.Columns.Add("LOG_UTENTE", GetType(String))
            MyBase.Columns.Add("LOG_DATA", GetType(Date))
            MyBase.Columns.Add("LOG_ORA", GetType(Date))
            MyBase.Columns.Add("LOG_DES", GetType(String))
        End Sub
    End Class
    
End Class
