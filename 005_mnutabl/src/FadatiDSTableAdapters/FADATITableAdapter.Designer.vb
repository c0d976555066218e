Option Strict Off
Option Explicit On

Namespace FadatiDSTableAdapters
    
    Partial Public Class FADATITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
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
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Global.Utility.Module2.G_dir & "\GEADB.mdb"
        End Sub
        
        Private Sub InitAdapter()
            ' The INSERT takes every column of FADATI in table order, as Insert sets them.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand() With {.Connection = Me.Connection}
            Dim names As String = "", marks As String = ""
            For Each column As Global.System.Data.DataColumn In New FadatiDS.FADATIDataTable().Columns
                names = names & ", " & column.ColumnName
                marks = marks & ", ?"
                Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(column.ColumnName, OleDbTypeOf(column), 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), column.ColumnName, Global.System.Data.DataRowVersion.Current, false, Nothing))
            Next
            Me._adapter.InsertCommand.CommandText = "INSERT INTO FADATI (" & names.Substring(2) & ") VALUES (" & marks.Substring(2) & ")"
        End Sub
        
        Private Shared Function OleDbTypeOf(ByVal column As Global.System.Data.DataColumn) As Global.System.Data.OleDb.OleDbType
            If (column.DataType Is GetType(Short)) Then
                Return Global.System.Data.OleDb.OleDbType.SmallInt
            End If
            If (column.DataType Is GetType(Double)) Then
                Return Global.System.Data.OleDb.OleDbType.[Double]
            End If
            If (column.DataType Is GetType(Date)) Then
                Return Global.System.Data.OleDb.OleDbType.[Date]
            End If
            Return Global.System.Data.OleDb.OleDbType.WChar
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal FANUM As Global.System.Nullable(Of Short), ByVal FADATA As String, ByVal FASTAM As String, ByVal FACODCLI As Global.System.Nullable(Of Short), ByVal FALISTINO As Global.System.Nullable(Of Short), ByVal FAPAGCLI As String, ByVal FABANCA As String, ByVal FANOTA As String, ByVal FACDAT As String, ByVal FARIF As String, ByVal FACIND As String, ByVal FATRA As Global.System.Nullable(Of Double), ByVal FABAN As String, ByVal FAVAR As Global.System.Nullable(Of Double), ByVal FABOL As Global.System.Nullable(Of Double), ByVal FAIVASPESE As String, ByVal FADA0 As String, ByVal FADA1 As String, ByVal FADA2 As String, ByVal FADA3 As String, ByVal FADA4 As String, ByVal FADA5 As String, ByVal FADA6 As String, ByVal FADA7 As String, ByVal FADA8 As String, ByVal FADA9 As String, ByVal FADA10 As String, ByVal FADA11 As String, ByVal FAIM0 As Global.System.Nullable(Of Double), ByVal FAIM1 As Global.System.Nullable(Of Double), ByVal FAIM2 As Global.System.Nullable(Of Double), ByVal FAIM3 As Global.System.Nullable(Of Double), ByVal FAIM4 As Global.System.Nullable(Of Double), ByVal FAIM5 As Global.System.Nullable(Of Double), ByVal FAIM6 As Global.System.Nullable(Of Double), ByVal FAIM7 As Global.System.Nullable(Of Double), ByVal FAIM8 As Global.System.Nullable(Of Double), ByVal FAIM9 As Global.System.Nullable(Of Double), ByVal FAIM10 As Global.System.Nullable(Of Double), ByVal FAIM11 As Global.System.Nullable(Of Double), ByVal FASPIVA As String, ByVal FACODFIS As String, ByVal FA_TIPO As String, ByVal FA_DATATR As Global.System.Nullable(Of Date), ByVal FA_ORATR As String, ByVal FA_CAUTRA As String, ByVal FA_ASP As String, ByVal FA_PORTO As String, ByVal FA_PESO As Global.System.Nullable(Of Double), ByVal FA_COLLI As Global.System.Nullable(Of Double), ByVal FA_DEST1 As String, ByVal FA_DEST2 As String, ByVal FA_DEST3 As String, ByVal FA_DEST4 As String, ByVal FA_VET1 As String, ByVal FA_VET2 As String, ByVal AGENTE As Global.System.Nullable(Of Short)) As Integer
            If (FANUM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(FANUM.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (FADATA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FADATA,String)
            End If
            If (FASTAM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(FASTAM,String)
            End If
            If (FACODCLI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(FACODCLI.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (FALISTINO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(FALISTINO.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (FAPAGCLI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(FAPAGCLI,String)
            End If
            If (FABANCA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(FABANCA,String)
            End If
            If (FANOTA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(FANOTA,String)
            End If
            If (FACDAT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FACDAT,String)
            End If
            If (FARIF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(FARIF,String)
            End If
            If (FACIND Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(FACIND,String)
            End If
            If (FATRA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(FATRA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (FABAN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(FABAN,String)
            End If
            If (FAVAR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(FAVAR.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (FABOL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(FABOL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (FAIVASPESE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(FAIVASPESE,String)
            End If
            If (FADA0 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(FADA0,String)
            End If
            If (FADA1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(FADA1,String)
            End If
            If (FADA2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(FADA2,String)
            End If
            If (FADA3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(FADA3,String)
            End If
            If (FADA4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(FADA4,String)
            End If
            If (FADA5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(FADA5,String)
            End If
            If (FADA6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(FADA6,String)
            End If
            If (FADA7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(FADA7,String)
            End If
            If (FADA8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(FADA8,String)
            End If
            If (FADA9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(FADA9,String)
            End If
            If (FADA10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(FADA10,String)
            End If
            If (FADA11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(FADA11,String)
            End If
            If (FAIM0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(FAIM0.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (FAIM1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(FAIM1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (FAIM2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(FAIM2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (FAIM3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(FAIM3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (FAIM4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(FAIM4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (FAIM5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(FAIM5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (FAIM6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(FAIM6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FAIM7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(FAIM7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (FAIM8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(FAIM8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (FAIM9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(FAIM9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (FAIM10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(FAIM10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (FAIM11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(FAIM11.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (FASPIVA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(FASPIVA,String)
            End If
            If (FACODFIS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(FACODFIS,String)
            End If
            If (FA_TIPO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(FA_TIPO,String)
            End If
            If (FA_DATATR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(FA_DATATR.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (FA_ORATR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(FA_ORATR,String)
            End If
            If (FA_CAUTRA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(FA_CAUTRA,String)
            End If
            If (FA_ASP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(FA_ASP,String)
            End If
            If (FA_PORTO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(FA_PORTO,String)
            End If
            If (FA_PESO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(FA_PESO.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (FA_COLLI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(FA_COLLI.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (FA_DEST1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(FA_DEST1,String)
            End If
            If (FA_DEST2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(FA_DEST2,String)
            End If
            If (FA_DEST3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(FA_DEST3,String)
            End If
            If (FA_DEST4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(FA_DEST4,String)
            End If
            If (FA_VET1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(FA_VET1,String)
            End If
            If (FA_VET2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(FA_VET2,String)
            End If
            If (AGENTE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(AGENTE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
