Option Strict Off
Option Explicit On

Partial Public Class UtentiDS
    Inherits Global.System.Data.DataSet
    
    Private tableUTENTI As UTENTIDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "UtentiDS"
        Me.tableUTENTI = New UTENTIDataTable()
        MyBase.Tables.Add(Me.tableUTENTI)
    End Sub
    
    Public ReadOnly Property UTENTI() As UTENTIDataTable
        Get
            Return Me.tableUTENTI
        End Get
    End Property
    
    Partial Public Class UTENTIDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("UTENTI")
            MyBase.Columns.Add("UT_NOME", GetType(String))
            MyBase.Columns.Add("UT_PASSWORD", GetType(String))
            MyBase.Columns.Add("UT_ATTIVO", GetType(Boolean))
            MyBase.Columns.Add("UT_AMMINISTRATORE", GetType(Boolean))
        End Sub
    End Class
    
End Class
