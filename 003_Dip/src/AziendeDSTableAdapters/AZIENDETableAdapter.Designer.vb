Option Strict Off
Option Explicit On

Namespace AziendeDSTableAdapters
    
    Partial Public Class AZIENDETableAdapter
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
            Me._connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Global.Utility.Module2.Percorso & "\AZIENDE.MDB"
        End Sub
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            ' SELECT, INSERT and UPDATE take every column of AziendeDS.AZIENDE in table order; a row
            ' is found by its original AZCOD.
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand() With {.Connection = Me.Connection}
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand() With {.Connection = Me.Connection}
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand() With {.Connection = Me.Connection}
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand() With {.Connection = Me.Connection, .CommandText = "DELETE FROM AZIENDE WHERE (AZCOD = ?)"}
            Dim names As String = "", marks As String = "", sets As String = ""
            For Each column As Global.System.Data.DataColumn In New AziendeDS.AZIENDEDataTable().Columns
                names = names & ", " & column.ColumnName
                marks = marks & ", ?"
                sets = sets & ", " & column.ColumnName & " = ?"
                Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(column.ColumnName, OleDbTypeOf(column), 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), column.ColumnName, Global.System.Data.DataRowVersion.Current, false, Nothing))
                Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(column.ColumnName, OleDbTypeOf(column), 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), column.ColumnName, Global.System.Data.DataRowVersion.Current, false, Nothing))
            Next
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_AZCOD", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AZCOD", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_AZCOD", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AZCOD", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.SelectCommand.CommandText = "SELECT " & names.Substring(2) & " FROM AZIENDE"
            Me._adapter.InsertCommand.CommandText = "INSERT INTO AZIENDE (" & names.Substring(2) & ") VALUES (" & marks.Substring(2) & ")"
            Me._adapter.UpdateCommand.CommandText = "UPDATE AZIENDE SET " & sets.Substring(2) & " WHERE (AZCOD = ?)"
        End Sub
        
        Private Shared Function OleDbTypeOf(ByVal column As Global.System.Data.DataColumn) As Global.System.Data.OleDb.OleDbType
            If (column.DataType Is GetType(Date)) Then
                Return Global.System.Data.OleDb.OleDbType.[Date]
            End If
            If (column.DataType Is GetType(Boolean)) Then
                Return Global.System.Data.OleDb.OleDbType.[Boolean]
            End If
            If (column.DataType Is GetType(Integer)) Then
                Return Global.System.Data.OleDb.OleDbType.[Integer]
            End If
            Return Global.System.Data.OleDb.OleDbType.WChar
        End Function
        
        Public Overridable Overloads Function Fill(ByVal dataTable As AziendeDS.AZIENDEDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataTable As AziendeDS.AZIENDEDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
