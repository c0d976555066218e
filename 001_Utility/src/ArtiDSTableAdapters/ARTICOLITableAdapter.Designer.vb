Option Strict Off
Option Explicit On

Namespace ArtiDSTableAdapters
    
    Partial Public Class ARTICOLITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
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
        
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
        
        Private Sub InitAdapter()
            ' INSERT and UPDATE take every column of ARTICOLI in table order, as Insert and Update
            ' set them. UPDATE then checks Original_KEY01 and, for every other column, an IsNull
            ' flag and the original value, so its parameters are 89 + 1 + 88 * 2 = 266.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand() With {.Connection = Me.Connection}
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand() With {.Connection = Me.Connection}
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand() With {.Connection = Me.Connection, .CommandText = "DELETE FROM ARTICOLI WHERE (KEY01 = ?)"}
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_KEY01", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KEY01", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Dim columns As Global.System.Data.DataColumnCollection = New ArtiDS.ARTICOLIDataTable().Columns
            Dim names As String = "", marks As String = "", sets As String = "", where As String = "(KEY01 = ?)"
            For Each column As Global.System.Data.DataColumn In columns
                names = names & ", " & column.ColumnName
                marks = marks & ", ?"
                sets = sets & ", " & column.ColumnName & " = ?"
                Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(column.ColumnName, OleDbTypeOf(column), 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), column.ColumnName, Global.System.Data.DataRowVersion.Current, false, Nothing))
                Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(column.ColumnName, OleDbTypeOf(column), 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), column.ColumnName, Global.System.Data.DataRowVersion.Current, false, Nothing))
            Next
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_KEY01", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KEY01", Global.System.Data.DataRowVersion.Original, false, Nothing))
            For Each column As Global.System.Data.DataColumn In columns
                If (column.ColumnName <> "KEY01") Then
                    where = where & " AND ((? = 1 AND " & column.ColumnName & " IS NULL) OR (" & column.ColumnName & " = ?))"
                    Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_" & column.ColumnName, Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), column.ColumnName, Global.System.Data.DataRowVersion.Original, true, Nothing))
                    Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_" & column.ColumnName, OleDbTypeOf(column), 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), column.ColumnName, Global.System.Data.DataRowVersion.Original, false, Nothing))
                End If
            Next
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ARTICOLI (" & names.Substring(2) & ") VALUES (" & marks.Substring(2) & ")"
            Me._adapter.UpdateCommand.CommandText = "UPDATE ARTICOLI SET " & sets.Substring(2) & " WHERE (" & where & ")"
        End Sub
        
        Private Shared Function OleDbTypeOf(ByVal column As Global.System.Data.DataColumn) As Global.System.Data.OleDb.OleDbType
            If (column.DataType Is GetType(Short)) Then
                Return Global.System.Data.OleDb.OleDbType.SmallInt
            End If
            If (column.DataType Is GetType(Double)) Then
                Return Global.System.Data.OleDb.OleDbType.[Double]
            End If
            Return Global.System.Data.OleDb.OleDbType.WChar
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Utility.My.MySettings.Default.evsazaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        KEY01, CODMAG, CODART, DESART, DES02, DES03, GRUME, GRUME1, GRUME2, U"& _ 
                "M, CODIVA, PREZZO, RICARICO1, RICARICO2, RICARICO3, RICARICO4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RICARICO"& _ 
                "5, RICARICO6, SC01, SC02, SC03, SC04, SC05, SC06, SC11, SC12, SC13, SC14, SC15, S"& _ 
                "C16, SC21, SC22, SC23, SC24, SC25, SC26, IMPORTO1, IMPORTO2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IMPORTO3, IMPORTO4,"& _ 
                " IMPORTO5, IMPORTO6, QTAORD, VALORD, QTAIMP, VALIMP, QTAACQ, VALACQ, QTAVEN, VALV"& _ 
                "EN, CODFOR1, F1SC1, F1SC2, F1SC3, F1IMP, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CODFOR2, F2SC1, F2SC2, F2SC3, F2IMP, CODFOR3, F3S"& _ 
                "C1, F3SC2, F3SC3, F3IMP, MOLT, UM2, LAR, LUN, ALT, PS, UMV, UMP, DATAACQ, DATAIMP"& _ 
                ", DATAORD, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DATAVEN, COD_FALDA, CER, STATO, RECUPERO, NATURA, PERICOLO, DESCRIRIF, CA"& _ 
                "RARIF, ANNOTA, SMALTIMENTO, CONTO_CO, CONTO_RI"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ARTICOLI"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ALT, ANNOTA, CARARIF, CER, CODART, CODFOR1, CODFOR2, CODFOR3, CODIVA, CODMA"& _ 
                "G, COD_FALDA, CONTO_CO, CONTO_RI, DATAACQ, DATAIMP, DATAORD, DATAVEN, DES02, DES0"& _ 
                "3, DESART, DESCRIRIF, F1IMP, F1SC1, F1SC2, F1SC3, F2IMP, F2SC1, F2SC2, F2SC3, F3I"& _ 
                "MP, F3SC1, F3SC2, F3SC3, GRUME, GRUME1, GRUME2, IMPORTO1, IMPORTO2, IMPORTO3, IMP"& _ 
                "ORTO4, IMPORTO5, IMPORTO6, KEY01, LAR, LUN, MOLT, NATURA, PERICOLO, PREZZO, PS, Q"& _ 
                "TAACQ, QTAIMP, QTAORD, QTAVEN, RECUPERO, RICARICO1, RICARICO2, RICARICO3, RICARIC"& _ 
                "O4, RICARICO5, RICARICO6, SC01, SC02, SC03, SC04, SC05, SC06, SC11, SC12, SC13, SC"& _ 
                "14, SC15, SC16, SC21, SC22, SC23, SC24, SC25, SC26, SMALTIMENTO, STATO, UM, UM2, U"& _ 
                "MP, UMV, VALACQ, VALIMP, VALORD, VALVEN FROM ARTICOLI WHERE (CODART = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CODART", Global.System.Data.OleDb.OleDbType.WChar, 15, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CODART", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ALT, ANNOTA, CARARIF, CER, CODART, CODFOR1, CODFOR2, CODFOR3, CODIVA, CODMA"& _ 
                "G, COD_FALDA, CONTO_CO, CONTO_RI, DATAACQ, DATAIMP, DATAORD, DATAVEN, DES02, DES0"& _ 
                "3, DESART, DESCRIRIF, F1IMP, F1SC1, F1SC2, F1SC3, F2IMP, F2SC1, F2SC2, F2SC3, F3I"& _ 
                "MP, F3SC1, F3SC2, F3SC3, GRUME, GRUME1, GRUME2, IMPORTO1, IMPORTO2, IMPORTO3, IMP"& _ 
                "ORTO4, IMPORTO5, IMPORTO6, KEY01, LAR, LUN, MOLT, NATURA, PERICOLO, PREZZO, PS, Q"& _ 
                "TAACQ, QTAIMP, QTAORD, QTAVEN, RECUPERO, RICARICO1, RICARICO2, RICARICO3, RICARIC"& _ 
                "O4, RICARICO5, RICARICO6, SC01, SC02, SC03, SC04, SC05, SC06, SC11, SC12, SC13, SC"& _ 
                "14, SC15, SC16, SC21, SC22, SC23, SC24, SC25, SC26, SMALTIMENTO, STATO, UM, UM2, U"& _ 
                "MP, UMV, VALACQ, VALIMP, VALORD, VALVEN FROM ARTICOLI WHERE ((CODART >= ?) AND (C"& _ 
                "ODART <=?))"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CODART", Global.System.Data.OleDb.OleDbType.WChar, 15, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CODART", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CODART1", Global.System.Data.OleDb.OleDbType.WChar, 15, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CODART", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        KEY01, CODMAG, CODART, DESART, DES02, DES03, GRUME, GRUME1, GRUME2, U"& _ 
                "M, CODIVA, PREZZO, RICARICO1, RICARICO2, RICARICO3, RICARICO4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RICARICO"& _ 
                "5, RICARICO6, SC01, SC02, SC03, SC04, SC05, SC06, SC11, SC12, SC13, SC14, SC15, S"& _ 
                "C16, SC21, SC22, SC23, SC24, SC25, SC26, IMPORTO1, IMPORTO2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IMPORTO3, IMPORTO4,"& _ 
                " IMPORTO5, IMPORTO6, QTAORD, VALORD, QTAIMP, VALIMP, QTAACQ, VALACQ, QTAVEN, VALV"& _ 
                "EN, CODFOR1, F1SC1, F1SC2, F1SC3, F1IMP, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CODFOR2, F2SC1, F2SC2, F2SC3, F2IMP, CODFOR3, F3S"& _ 
                "C1, F3SC2, F3SC3, F3IMP, MOLT, UM2, LAR, LUN, ALT, PS, UMV, UMP, DATAACQ, DATAIMP"& _ 
                ", DATAORD, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DATAVEN, COD_FALDA, CER, STATO, RECUPERO, NATURA, PERICOLO, DESCRIRIF, CA"& _ 
                "RARIF, ANNOTA, SMALTIMENTO, CONTO_CO, CONTO_RI"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ARTICOLI"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (CODMAG = ?"& _ 
                ")"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CODMAG", Global.System.Data.OleDb.OleDbType.WChar, 2, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CODMAG", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        KEY01, CODMAG, CODART, DESART, DES02, DES03, GRUME, GRUME1, GRUME2, U"& _ 
                "M, CODIVA, PREZZO, RICARICO1, RICARICO2, RICARICO3, RICARICO4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RICARICO"& _ 
                "5, RICARICO6, SC01, SC02, SC03, SC04, SC05, SC06, SC11, SC12, SC13, SC14, SC15, S"& _ 
                "C16, SC21, SC22, SC23, SC24, SC25, SC26, IMPORTO1, IMPORTO2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IMPORTO3, IMPORTO4,"& _ 
                " IMPORTO5, IMPORTO6, QTAORD, VALORD, QTAIMP, VALIMP, QTAACQ, VALACQ, QTAVEN, VALV"& _ 
                "EN, CODFOR1, F1SC1, F1SC2, F1SC3, F1IMP, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CODFOR2, F2SC1, F2SC2, F2SC3, F2IMP, CODFOR3, F3S"& _ 
                "C1, F3SC2, F3SC3, F3IMP, MOLT, UM2, LAR, LUN, ALT, PS, UMV, UMP, DATAACQ, DATAIMP"& _ 
                ", DATAORD, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DATAVEN, COD_FALDA, CER, STATO, RECUPERO, NATURA, PERICOLO, DESCRIRIF, CA"& _ 
                "RARIF, ANNOTA, SMALTIMENTO, CONTO_CO, CONTO_RI"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ARTICOLI"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (DESART >= ?) AN"& _ 
                "D (DESART <= ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DESART", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DESART", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DESART1", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DESART", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT ALT, ANNOTA, CARARIF, CER, CODART, CODFOR1, CODFOR2, CODFOR3, CODIVA, CODMA"& _ 
                "G, COD_FALDA, CONTO_CO, CONTO_RI, DATAACQ, DATAIMP, DATAORD, DATAVEN, DES02, DES0"& _ 
                "3, DESART, DESCRIRIF, F1IMP, F1SC1, F1SC2, F1SC3, F2IMP, F2SC1, F2SC2, F2SC3, F3I"& _ 
                "MP, F3SC1, F3SC2, F3SC3, GRUME, GRUME1, GRUME2, IMPORTO1, IMPORTO2, IMPORTO3, IMP"& _ 
                "ORTO4, IMPORTO5, IMPORTO6, KEY01, LAR, LUN, MOLT, NATURA, PERICOLO, PREZZO, PS, Q"& _ 
                "TAACQ, QTAIMP, QTAORD, QTAVEN, RECUPERO, RICARICO1, RICARICO2, RICARICO3, RICARIC"& _ 
                "O4, RICARICO5, RICARICO6, SC01, SC02, SC03, SC04, SC05, SC06, SC11, SC12, SC13, SC"& _ 
                "14, SC15, SC16, SC21, SC22, SC23, SC24, SC25, SC26, SMALTIMENTO, STATO, UM, UM2, U"& _ 
                "MP, UMV, VALACQ, VALIMP, VALORD, VALVEN FROM ARTICOLI WHERE (CODART = ?) AND (GRU"& _ 
                "ME = 'MATERIA PRIMA')"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CODART", Global.System.Data.OleDb.OleDbType.WChar, 15, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CODART", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As ArtiDS.ARTICOLIDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As ArtiDS.ARTICOLIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ArtiDS.ARTICOLIDataTable = New ArtiDS.ARTICOLIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCODART(ByVal dataTable As ArtiDS.ARTICOLIDataTable, ByVal CODART As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (CODART Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODART,String)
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
        Public Overloads Overridable Function GetDataBy(ByVal CODART As String) As ArtiDS.ARTICOLIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (CODART Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODART,String)
            End If
            Dim dataTable As ArtiDS.ARTICOLIDataTable = New ArtiDS.ARTICOLIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCODART2(ByVal dataTable As ArtiDS.ARTICOLIDataTable, ByVal CODART As String, ByVal CODART1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CODART Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODART,String)
            End If
            If (CODART1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CODART1,String)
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
        Public Overloads Overridable Function GetDataBy2(ByVal CODART As String, ByVal CODART1 As String) As ArtiDS.ARTICOLIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CODART Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODART,String)
            End If
            If (CODART1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CODART1,String)
            End If
            Dim dataTable As ArtiDS.ARTICOLIDataTable = New ArtiDS.ARTICOLIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCODMAG(ByVal dataTable As ArtiDS.ARTICOLIDataTable, ByVal CODMAG As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (CODMAG Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODMAG,String)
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
        Public Overloads Overridable Function GetDataBy4(ByVal CODMAG As String) As ArtiDS.ARTICOLIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (CODMAG Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODMAG,String)
            End If
            Dim dataTable As ArtiDS.ARTICOLIDataTable = New ArtiDS.ARTICOLIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillDESART(ByVal dataTable As ArtiDS.ARTICOLIDataTable, ByVal DESART As String, ByVal DESART1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (DESART Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DESART,String)
            End If
            If (DESART1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DESART1,String)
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
        Public Overloads Overridable Function GetDataBy3(ByVal DESART As String, ByVal DESART1 As String) As ArtiDS.ARTICOLIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (DESART Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DESART,String)
            End If
            If (DESART1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DESART1,String)
            End If
            Dim dataTable As ArtiDS.ARTICOLIDataTable = New ArtiDS.ARTICOLIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillMATPRI(ByVal dataTable As ArtiDS.ARTICOLIDataTable, ByVal CODART As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (CODART Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODART,String)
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
        Public Overloads Overridable Function GetDataBy1(ByVal CODART As String) As ArtiDS.ARTICOLIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (CODART Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CODART,String)
            End If
            Dim dataTable As ArtiDS.ARTICOLIDataTable = New ArtiDS.ARTICOLIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ArtiDS.ARTICOLIDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ArtiDS) As Integer
            Return Me.Adapter.Update(dataSet, "ARTICOLI")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
