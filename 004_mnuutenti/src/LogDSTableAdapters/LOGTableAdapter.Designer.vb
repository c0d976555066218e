Option Strict Off
Option Explicit On

Namespace LogDSTableAdapters
    
    Partial Public Class LOGTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Global.Utility.Module2.G_dir & "\GEADB.mdb"
        End Sub
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand() With {.Connection = Me.Connection, .CommandText = "DELETE FROM [LOG] WHERE (ID = ?)"}
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        Public Overridable Overloads Function Fill(ByVal dataTable As LogDS.LOGDataTable) As Integer
            Me.Adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand() With {.Connection = Me.Connection, .CommandText = "SELECT ID, LOG_UTENTE, LOG_DATA, LOG_ORA, LOG_DES FROM [LOG]"}
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataTable As LogDS.LOGDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
