Option Strict Off
Option Explicit On

Partial Public Class PlanDS
    Inherits Global.System.Data.DataSet
    
    Private tablePLAN As PLANDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "PlanDS"
        Me.tablePLAN = New PLANDataTable()
        MyBase.Tables.Add(Me.tablePLAN)
    End Sub
    
    Public ReadOnly Property PLAN() As PLANDataTable
        Get
            Return Me.tablePLAN
        End Get
    End Property
    
    Partial Public Class PLANDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("PLAN")
            MyBase.Columns.Add("PL_ID", GetType(String))
            MyBase.Columns.Add("PL_ID1", GetType(String))
            MyBase.Columns.Add("PL_BOOK1", GetType(String))
            MyBase.Columns.Add("PL_STATO1", GetType(String))
            MyBase.Columns.Add("PL_ID2", GetType(String))
            MyBase.Columns.Add("PL_BOOK2", GetType(String))
            MyBase.Columns.Add("PL_STATO2", GetType(String))
            MyBase.Columns.Add("PL_LUOGO", GetType(String))
        End Sub
    End Class
    
End Class
