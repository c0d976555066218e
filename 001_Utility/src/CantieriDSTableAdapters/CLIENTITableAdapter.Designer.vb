Namespace CantieriDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CLIENTITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CLIENTI"
            tableMapping.ColumnMappings.Add("CODCLI", "CODCLI")
            tableMapping.ColumnMappings.Add("RAGCLI", "RAGCLI")
            tableMapping.ColumnMappings.Add("INDCLI", "INDCLI")
            tableMapping.ColumnMappings.Add("CITCLI", "CITCLI")
            tableMapping.ColumnMappings.Add("TELCLI", "TELCLI")
            tableMapping.ColumnMappings.Add("PIVA", "PIVA")
            tableMapping.ColumnMappings.Add("RESPACQ", "RESPACQ")
            tableMapping.ColumnMappings.Add("ATT", "ATT")
            tableMapping.ColumnMappings.Add("DEST", "DEST")
            tableMapping.ColumnMappings.Add("INDDEST", "INDDEST")
            tableMapping.ColumnMappings.Add("CITDEST", "CITDEST")
            tableMapping.ColumnMappings.Add("TELDES", "TELDES")
            tableMapping.ColumnMappings.Add("PAG", "PAG")
            tableMapping.ColumnMappings.Add("BAN", "BAN")
            tableMapping.ColumnMappings.Add("NOTE", "NOTE")
            tableMapping.ColumnMappings.Add("PR", "PR")
            tableMapping.ColumnMappings.Add("CODPAG", "CODPAG")
            tableMapping.ColumnMappings.Add("LISTINO", "LISTINO")
            tableMapping.ColumnMappings.Add("CODFIS", "CODFIS")
            tableMapping.ColumnMappings.Add("CAP", "CAP")
            tableMapping.ColumnMappings.Add("AGENTE", "AGENTE")
            tableMapping.ColumnMappings.Add("CL_DIC", "CL_DIC")
            tableMapping.ColumnMappings.Add("CL_DUF", "CL_DUF")
            tableMapping.ColumnMappings.Add("CL_TIPO", "CL_TIPO")
            tableMapping.ColumnMappings.Add("LO_INDI", "LO_INDI")
            tableMapping.ColumnMappings.Add("LO_CITTA", "LO_CITTA")
            tableMapping.ColumnMappings.Add("LO_PROV", "LO_PROV")
            tableMapping.ColumnMappings.Add("LO_ID", "LO_ID")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Utility.My.MySettings.Default.geadbConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.INDCLI, CLIENTI.CITCLI, CLIENTI.TELCLI, CLIENTI.PIVA, CLIENTI.RESPACQ, CLIENTI.ATT, CLIENTI.DEST, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandText = (Me._commandCollection(0).CommandText & "                         CLIENTI.INDDEST, CLIENTI.CITDEST, CLIENTI.TELDES, CLIENTI.PAG, CLIENTI.BAN, CLIENTI.[NOTE], CLIENTI.PR, CLIENTI.CODPAG, CLIENTI.LISTINO, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(0).CommandText = (Me._commandCollection(0).CommandText & "                         CLIENTI.CODFIS, CLIENTI.CAP, CLIENTI.AGENTE, CLIENTI.CL_DIC, CLIENTI.CL_DUF, CLIENTI.CL_TIPO, CL_LOCALITA.LO_INDI, CL_LOCALITA.LO_" & _
                "CITTA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(0).CommandText = (Me._commandCollection(0).CommandText & "                         CL_LOCALITA.LO_PROV, CL_LOCALITA.LO_ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (CLIENTI INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     " & _
                "    CL_LOCALITA ON CLIENTI.CODCLI = CL_LOCALITA.LO_CODCLI)")
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.INDCLI, CLIENTI.CITCLI, CLIENTI.TELCLI, CLIENTI.PIVA, CLIENTI.RESPACQ, CLIENTI.ATT, CLIENTI.DEST, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(1).CommandText = (Me._commandCollection(1).CommandText & "                         CLIENTI.INDDEST, CLIENTI.CITDEST, CLIENTI.TELDES, CLIENTI.PAG, CLIENTI.BAN, CLIENTI.[NOTE], CLIENTI.PR, CLIENTI.CODPAG, CLIENTI.LISTINO, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(1).CommandText = (Me._commandCollection(1).CommandText & "                         CLIENTI.CODFIS, CLIENTI.CAP, CLIENTI.AGENTE, CLIENTI.CL_DIC, CLIENTI.CL_DUF, CLIENTI.CL_TIPO, CL_LOCALITA.LO_INDI, CL_LOCALITA.LO_" & _
                "CITTA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(1).CommandText = (Me._commandCollection(1).CommandText & "                         CL_LOCALITA.LO_PROV, CL_LOCALITA.LO_ID" & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (CLIENTI INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CL_LOCALITA ON CLIENTI.CO" & _
                "DCLI = CL_LOCALITA.LO_CODCLI)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (CLIENTI.CODCLI = ?)")
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CODCLI", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CODCLI", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.INDCLI, CLIENTI.CITCLI, CLIENTI.TELCLI, CLIENTI.PIVA, CLIENTI.RESPACQ, CLIENTI.ATT, CLIENTI.DEST, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(2).CommandText = (Me._commandCollection(2).CommandText & "                         CLIENTI.INDDEST, CLIENTI.CITDEST, CLIENTI.TELDES, CLIENTI.PAG, CLIENTI.BAN, CLIENTI.[NOTE], CLIENTI.PR, CLIENTI.CODPAG, CLIENTI.LISTINO, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(2).CommandText = (Me._commandCollection(2).CommandText & "                         CLIENTI.CODFIS, CLIENTI.CAP, CLIENTI.AGENTE, CLIENTI.CL_DIC, CLIENTI.CL_DUF, CLIENTI.CL_TIPO, CL_LOCALITA.LO_INDI, CL_LOCALITA.LO_" & _
                "CITTA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(2).CommandText = (Me._commandCollection(2).CommandText & "                         CL_LOCALITA.LO_PROV, CL_LOCALITA.LO_ID" & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (CLIENTI INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CL_LOCALITA ON CLIENTI.CO" & _
                "DCLI = CL_LOCALITA.LO_CODCLI)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (CODFIS = ?)" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY RAGCLI")
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CODFIS", Global.System.Data.OleDb.OleDbType.WChar, 16, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CODFIS", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.INDCLI, CLIENTI.CITCLI, CLIENTI.TELCLI, CLIENTI.PIVA, CLIENTI.RESPACQ, CLIENTI.ATT, CLIENTI.DEST, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(3).CommandText = (Me._commandCollection(3).CommandText & "                         CLIENTI.INDDEST, CLIENTI.CITDEST, CLIENTI.TELDES, CLIENTI.PAG, CLIENTI.BAN, CLIENTI.[NOTE], CLIENTI.PR, CLIENTI.CODPAG, CLIENTI.LISTINO, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(3).CommandText = (Me._commandCollection(3).CommandText & "                         CLIENTI.CODFIS, CLIENTI.CAP, CLIENTI.AGENTE, CLIENTI.CL_DIC, CLIENTI.CL_DUF, CLIENTI.CL_TIPO, CL_LOCALITA.LO_INDI, CL_LOCALITA.LO_" & _
                "CITTA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(3).CommandText = (Me._commandCollection(3).CommandText & "                         CL_LOCALITA.LO_PROV, CL_LOCALITA.LO_ID" & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (CLIENTI INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CL_LOCALITA ON CLIENTI.CO" & _
                "DCLI = CL_LOCALITA.LO_CODCLI)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (PIVA = ?)" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY RAGCLI")
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PIVA", Global.System.Data.OleDb.OleDbType.WChar, 11, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PIVA", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.INDCLI, CLIENTI.CITCLI, CLIENTI.TELCLI, CLIENTI.PIVA, CLIENTI.RESPACQ, CLIENTI.ATT, CLIENTI.DEST, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(4).CommandText = (Me._commandCollection(4).CommandText & "                         CLIENTI.INDDEST, CLIENTI.CITDEST, CLIENTI.TELDES, CLIENTI.PAG, CLIENTI.BAN, CLIENTI.[NOTE], CLIENTI.PR, CLIENTI.CODPAG, CLIENTI.LISTINO, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(4).CommandText = (Me._commandCollection(4).CommandText & "                         CLIENTI.CODFIS, CLIENTI.CAP, CLIENTI.AGENTE, CLIENTI.CL_DIC, CLIENTI.CL_DUF, CLIENTI.CL_TIPO, CL_LOCALITA.LO_INDI, CL_LOCALITA.LO_" & _
                "CITTA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(4).CommandText = (Me._commandCollection(4).CommandText & "                         CL_LOCALITA.LO_PROV, CL_LOCALITA.LO_ID" & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (CLIENTI INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CL_LOCALITA ON CLIENTI.CO" & _
                "DCLI = CL_LOCALITA.LO_CODCLI)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (RAGCLI >= ?) AND (RAGCLI <= ?)")
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RAGCLI", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RAGCLI", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RAGCLI1", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RAGCLI", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT        CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.INDCLI, CLIENTI.CITCLI, CLIENTI.TELCLI, CLIENTI.PIVA, CLIENTI.RESPACQ, CLIENTI.ATT, CLIENTI.DEST, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(5).CommandText = (Me._commandCollection(5).CommandText & "                         CLIENTI.INDDEST, CLIENTI.CITDEST, CLIENTI.TELDES, CLIENTI.PAG, CLIENTI.BAN, CLIENTI.[NOTE], CLIENTI.PR, CLIENTI.CODPAG, CLIENTI.LISTINO, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(5).CommandText = (Me._commandCollection(5).CommandText & "                         CLIENTI.CODFIS, CLIENTI.CAP, CLIENTI.AGENTE, CLIENTI.CL_DIC, CLIENTI.CL_DUF, CLIENTI.CL_TIPO, CL_LOCALITA.LO_INDI, CL_LOCALITA.LO_" & _
                "CITTA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            Me._commandCollection(5).CommandText = (Me._commandCollection(5).CommandText & "                         CL_LOCALITA.LO_PROV, CL_LOCALITA.LO_ID" & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (CLIENTI INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CL_LOCALITA ON CLIENTI.CO" & _
                "DCLI = CL_LOCALITA.LO_CODCLI)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (RAGCLI LIKE ?)")
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RAGCLI", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RAGCLI", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As CantieriDS.CLIENTIDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As CantieriDS.CLIENTIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As CantieriDS.CLIENTIDataTable = New CantieriDS.CLIENTIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCODCLI(ByVal dataTable As CantieriDS.CLIENTIDataTable, ByVal CODCLI As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (CODCLI.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODCLI.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal CODCLI As Global.System.Nullable(Of Integer)) As CantieriDS.CLIENTIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (CODCLI.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODCLI.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As CantieriDS.CLIENTIDataTable = New CantieriDS.CLIENTIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCODFIS(ByVal dataTable As CantieriDS.CLIENTIDataTable, ByVal CODFIS As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CODFIS Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODFIS,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1(ByVal CODFIS As String) As CantieriDS.CLIENTIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CODFIS Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODFIS,String)
            End If
            Dim dataTable As CantieriDS.CLIENTIDataTable = New CantieriDS.CLIENTIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillPIVA(ByVal dataTable As CantieriDS.CLIENTIDataTable, ByVal PIVA As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (PIVA Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PIVA,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2(ByVal PIVA As String) As CantieriDS.CLIENTIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (PIVA Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PIVA,String)
            End If
            Dim dataTable As CantieriDS.CLIENTIDataTable = New CantieriDS.CLIENTIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillRAGCLI(ByVal dataTable As CantieriDS.CLIENTIDataTable, ByVal RAGCLI As String, ByVal RAGCLI1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (RAGCLI Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(RAGCLI,String)
            End If
            If (RAGCLI1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(RAGCLI1,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy4(ByVal RAGCLI As String, ByVal RAGCLI1 As String) As CantieriDS.CLIENTIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (RAGCLI Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(RAGCLI,String)
            End If
            If (RAGCLI1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(RAGCLI1,String)
            End If
            Dim dataTable As CantieriDS.CLIENTIDataTable = New CantieriDS.CLIENTIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillTAGCLINEW(ByVal dataTable As CantieriDS.CLIENTIDataTable, ByVal RAGCLI As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (RAGCLI Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(RAGCLI,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy3(ByVal RAGCLI As String) As CantieriDS.CLIENTIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (RAGCLI Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(RAGCLI,String)
            End If
            Dim dataTable As CantieriDS.CLIENTIDataTable = New CantieriDS.CLIENTIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
