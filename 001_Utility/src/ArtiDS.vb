' Defines the ARTICOLI table of the ArtiDS DataSet and gives typed access to its rows. InitClass
' builds the columns in a fixed order, makes KEY01 a non-null primary key and caps the length of
' each string column. NewARTICOLIRow goes through the base NewRow, which calls NewRowFromBuilder,
' so every row the table creates is an ARTICOLIRow. Each ARTICOLIRow keeps a reference to its
' table and reads and writes cells through that table's column objects. Row change and delete
' notifications run the base DataTable handling first, then are raised again as typed events, but
' only when a handler is attached. GetTypedTableSchema describes the table for XML schema export
' and adds the DataSet's schema to the caller's set unless a byte-equal copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class ArtiDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTICOLIDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTICOLIRow)
        
        ''' <summary>
        ''' Builds the table's schema in place. Each column is created, kept in its field and added
        ''' to Columns in the order written here, so ordinals follow this sequence: KEY01 is 0,
        ''' CODMAG is 1, and so on. Code that reads columns by number depends on this order, so
        ''' moving lines changes the positions it sees. The type given to each DataColumn fixes what
        ''' a cell may hold (String, Double or Short). MappingType.Element writes the value as a
        ''' child element in XML. No column gets a DefaultValue, so every cell of a new row starts
        ''' as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' KEY01 is created here without rules; its null, uniqueness and length limits are
            ' applied after all the columns exist.
            Me.columnKEY01 = New Global.System.Data.DataColumn("KEY01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKEY01)
            Me.columnCODMAG = New Global.System.Data.DataColumn("CODMAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODMAG)
            Me.columnCODART = New Global.System.Data.DataColumn("CODART", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODART)
            Me.columnDESART = New Global.System.Data.DataColumn("DESART", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESART)
            Me.columnDES02 = New Global.System.Data.DataColumn("DES02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDES02)
            Me.columnDES03 = New Global.System.Data.DataColumn("DES03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDES03)
            Me.columnGRUME = New Global.System.Data.DataColumn("GRUME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUME)
            Me.columnGRUME1 = New Global.System.Data.DataColumn("GRUME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUME1)
            Me.columnGRUME2 = New Global.System.Data.DataColumn("GRUME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUME2)
            Me.columnUM = New Global.System.Data.DataColumn("UM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM)
            Me.columnCODIVA = New Global.System.Data.DataColumn("CODIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIVA)
            ' PREZZO is a Double, so it stores binary floating point rather than exact decimals:
            ' storing 0.1 plus 0.2 reads back as 0.30000000000000004.
            Me.columnPREZZO = New Global.System.Data.DataColumn("PREZZO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREZZO)
            ' RICARICO1 to RICARICO6 are Short columns, so a cell holds a whole number from -32768
            ' to 32767. Assigning 40000 is rejected with an exception when the value is stored,
            ' not later when it is saved.
            Me.columnRICARICO1 = New Global.System.Data.DataColumn("RICARICO1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRICARICO1)
            Me.columnRICARICO2 = New Global.System.Data.DataColumn("RICARICO2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRICARICO2)
            Me.columnRICARICO3 = New Global.System.Data.DataColumn("RICARICO3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRICARICO3)
            Me.columnRICARICO4 = New Global.System.Data.DataColumn("RICARICO4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRICARICO4)
            Me.columnRICARICO5 = New Global.System.Data.DataColumn("RICARICO5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRICARICO5)
            Me.columnRICARICO6 = New Global.System.Data.DataColumn("RICARICO6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRICARICO6)
            ' The SC columns use the same Short range. The suffixes run 01 to 06, 11 to 16 and 21
            ' to 26, so no column exists for 07 to 10 or 17 to 20.
            Me.columnSC01 = New Global.System.Data.DataColumn("SC01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC01)
            Me.columnSC02 = New Global.System.Data.DataColumn("SC02", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC02)
            Me.columnSC03 = New Global.System.Data.DataColumn("SC03", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC03)
            Me.columnSC04 = New Global.System.Data.DataColumn("SC04", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC04)
            Me.columnSC05 = New Global.System.Data.DataColumn("SC05", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC05)
            Me.columnSC06 = New Global.System.Data.DataColumn("SC06", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC06)
            Me.columnSC11 = New Global.System.Data.DataColumn("SC11", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC11)
            Me.columnSC12 = New Global.System.Data.DataColumn("SC12", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC12)
            Me.columnSC13 = New Global.System.Data.DataColumn("SC13", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC13)
            Me.columnSC14 = New Global.System.Data.DataColumn("SC14", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC14)
            Me.columnSC15 = New Global.System.Data.DataColumn("SC15", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC15)
            Me.columnSC16 = New Global.System.Data.DataColumn("SC16", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC16)
            Me.columnSC21 = New Global.System.Data.DataColumn("SC21", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC21)
            Me.columnSC22 = New Global.System.Data.DataColumn("SC22", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC22)
            Me.columnSC23 = New Global.System.Data.DataColumn("SC23", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC23)
            Me.columnSC24 = New Global.System.Data.DataColumn("SC24", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC24)
            Me.columnSC25 = New Global.System.Data.DataColumn("SC25", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC25)
            Me.columnSC26 = New Global.System.Data.DataColumn("SC26", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC26)
            ' IMPORTO1 to IMPORTO6 are Doubles, six columns like the six RICARICO columns. Nothing
            ' in the table links an IMPORTO value to any other column.
            Me.columnIMPORTO1 = New Global.System.Data.DataColumn("IMPORTO1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORTO1)
            Me.columnIMPORTO2 = New Global.System.Data.DataColumn("IMPORTO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORTO2)
            Me.columnIMPORTO3 = New Global.System.Data.DataColumn("IMPORTO3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORTO3)
            Me.columnIMPORTO4 = New Global.System.Data.DataColumn("IMPORTO4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORTO4)
            Me.columnIMPORTO5 = New Global.System.Data.DataColumn("IMPORTO5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORTO5)
            Me.columnIMPORTO6 = New Global.System.Data.DataColumn("IMPORTO6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORTO6)
            ' The QTA and VAL columns form four pairs, all Double. No expression or constraint
            ' ties one member of a pair to the other, so the code that fills the row must keep
            ' them consistent.
            Me.columnQTAORD = New Global.System.Data.DataColumn("QTAORD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTAORD)
            Me.columnVALORD = New Global.System.Data.DataColumn("VALORD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALORD)
            Me.columnQTAIMP = New Global.System.Data.DataColumn("QTAIMP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTAIMP)
            Me.columnVALIMP = New Global.System.Data.DataColumn("VALIMP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALIMP)
            Me.columnQTAACQ = New Global.System.Data.DataColumn("QTAACQ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTAACQ)
            Me.columnVALACQ = New Global.System.Data.DataColumn("VALACQ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALACQ)
            Me.columnQTAVEN = New Global.System.Data.DataColumn("QTAVEN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTAVEN)
            Me.columnVALVEN = New Global.System.Data.DataColumn("VALVEN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALVEN)
            ' The next three blocks have the same shape for n = 1, 2, 3: a String CODFORn capped
            ' at 10 characters below, then Short FnSC1 to FnSC3, then a Double FnIMP.
            Me.columnCODFOR1 = New Global.System.Data.DataColumn("CODFOR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODFOR1)
            Me.columnF1SC1 = New Global.System.Data.DataColumn("F1SC1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1SC1)
            Me.columnF1SC2 = New Global.System.Data.DataColumn("F1SC2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1SC2)
            Me.columnF1SC3 = New Global.System.Data.DataColumn("F1SC3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1SC3)
            Me.columnF1IMP = New Global.System.Data.DataColumn("F1IMP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1IMP)
            Me.columnCODFOR2 = New Global.System.Data.DataColumn("CODFOR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODFOR2)
            Me.columnF2SC1 = New Global.System.Data.DataColumn("F2SC1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2SC1)
            Me.columnF2SC2 = New Global.System.Data.DataColumn("F2SC2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2SC2)
            Me.columnF2SC3 = New Global.System.Data.DataColumn("F2SC3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2SC3)
            Me.columnF2IMP = New Global.System.Data.DataColumn("F2IMP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2IMP)
            Me.columnCODFOR3 = New Global.System.Data.DataColumn("CODFOR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODFOR3)
            Me.columnF3SC1 = New Global.System.Data.DataColumn("F3SC1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF3SC1)
            Me.columnF3SC2 = New Global.System.Data.DataColumn("F3SC2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF3SC2)
            Me.columnF3SC3 = New Global.System.Data.DataColumn("F3SC3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF3SC3)
            Me.columnF3IMP = New Global.System.Data.DataColumn("F3IMP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF3IMP)
            ' MOLT, LAR, LUN, ALT and PS are Doubles with no range limit. UM2, UMV and UMP are
            ' Strings capped at 2 characters below, the same as UM.
            Me.columnMOLT = New Global.System.Data.DataColumn("MOLT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOLT)
            Me.columnUM2 = New Global.System.Data.DataColumn("UM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM2)
            Me.columnLAR = New Global.System.Data.DataColumn("LAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAR)
            Me.columnLUN = New Global.System.Data.DataColumn("LUN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUN)
            Me.columnALT = New Global.System.Data.DataColumn("ALT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT)
            Me.columnPS = New Global.System.Data.DataColumn("PS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS)
            Me.columnUMV = New Global.System.Data.DataColumn("UMV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUMV)
            Me.columnUMP = New Global.System.Data.DataColumn("UMP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUMP)
            ' The four DATA columns are plain Strings of up to 10 characters, not DateTime. The
            ' table parses nothing here, and sorting or filtering on them compares text, not
            ' calendar order.
            Me.columnDATAACQ = New Global.System.Data.DataColumn("DATAACQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATAACQ)
            Me.columnDATAIMP = New Global.System.Data.DataColumn("DATAIMP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATAIMP)
            Me.columnDATAORD = New Global.System.Data.DataColumn("DATAORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATAORD)
            Me.columnDATAVEN = New Global.System.Data.DataColumn("DATAVEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATAVEN)
            ' Every column from COD_FALDA to CONTO_RI is a String, so any numeric-looking content
            ' is also compared as text.
            Me.columnCOD_FALDA = New Global.System.Data.DataColumn("COD_FALDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_FALDA)
            Me.columnCER = New Global.System.Data.DataColumn("CER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCER)
            Me.columnSTATO = New Global.System.Data.DataColumn("STATO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATO)
            Me.columnRECUPERO = New Global.System.Data.DataColumn("RECUPERO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECUPERO)
            Me.columnNATURA = New Global.System.Data.DataColumn("NATURA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNATURA)
            Me.columnPERICOLO = New Global.System.Data.DataColumn("PERICOLO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERICOLO)
            Me.columnDESCRIRIF = New Global.System.Data.DataColumn("DESCRIRIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIRIF)
            Me.columnCARARIF = New Global.System.Data.DataColumn("CARARIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARARIF)
            Me.columnANNOTA = New Global.System.Data.DataColumn("ANNOTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANNOTA)
            Me.columnSMALTIMENTO = New Global.System.Data.DataColumn("SMALTIMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMALTIMENTO)
            Me.columnCONTO_CO = New Global.System.Data.DataColumn("CONTO_CO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTO_CO)
            Me.columnCONTO_RI = New Global.System.Data.DataColumn("CONTO_RI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTO_RI)
            ' The final True makes this unique constraint the table's primary key. Rows.Find looks
            ' rows up by KEY01, and adding a second row with an existing KEY01 throws a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKEY01}, true))
            ' With nulls disallowed, adding a row whose KEY01 is still DBNull throws a
            ' NoNullAllowedException. A detached row from NewARTICOLIRow can still hold DBNull
            ' until it is added.
            Me.columnKEY01.AllowDBNull = false
            Me.columnKEY01.Unique = true
            ' MaxLength applies only to String columns. Assigning a longer string throws an
            ' ArgumentException rather than truncating, so an 18-character KEY01 is refused.
            Me.columnKEY01.MaxLength = 17
            ' CODMAG accepts "AB" but refuses "ABC". The Double and Short columns get no MaxLength
            ' here because length has no meaning for them.
            Me.columnCODMAG.MaxLength = 2
            Me.columnCODART.MaxLength = 15
            Me.columnDESART.MaxLength = 40
            Me.columnDES02.MaxLength = 40
            Me.columnDES03.MaxLength = 40
            Me.columnGRUME.MaxLength = 25
            Me.columnGRUME1.MaxLength = 25
            Me.columnGRUME2.MaxLength = 25
            Me.columnUM.MaxLength = 2
            ' CODIVA and the three CODFOR columns share the same 10-character cap.
            Me.columnCODIVA.MaxLength = 10
            Me.columnCODFOR1.MaxLength = 10
            Me.columnCODFOR2.MaxLength = 10
            Me.columnCODFOR3.MaxLength = 10
            Me.columnUM2.MaxLength = 2
            Me.columnUMV.MaxLength = 2
            Me.columnUMP.MaxLength = 2
            Me.columnDATAACQ.MaxLength = 10
            Me.columnDATAIMP.MaxLength = 10
            Me.columnDATAORD.MaxLength = 10
            Me.columnDATAVEN.MaxLength = 10
            Me.columnCOD_FALDA.MaxLength = 15
            Me.columnCER.MaxLength = 6
            Me.columnSTATO.MaxLength = 50
            Me.columnRECUPERO.MaxLength = 10
            Me.columnNATURA.MaxLength = 50
            Me.columnPERICOLO.MaxLength = 20
            Me.columnDESCRIRIF.MaxLength = 50
            Me.columnCARARIF.MaxLength = 50
            ' ANNOTA has the largest cap in the table: 255 characters, where every other limit is
            ' 50 or less.
            Me.columnANNOTA.MaxLength = 255
            Me.columnSMALTIMENTO.MaxLength = 10
            Me.columnCONTO_CO.MaxLength = 10
            Me.columnCONTO_RI.MaxLength = 10
        End Sub
        
        ''' <summary>
        ''' Returns a new row that has the table's schema but is not yet in Rows. The key rules are
        ''' checked only when the caller adds the row. The cast holds because NewRow builds its rows
        ''' through NewRowFromBuilder below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewARTICOLIRow() As ARTICOLIRow
            Return CType(Me.NewRow,ARTICOLIRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this each time it creates a row, for example through NewRow or
        ''' while loading data. This is what makes every row of ARTICOLI an ARTICOLIRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARTICOLIRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports ARTICOLIRow as the row type, so row arrays the base class creates, such as the
        ''' result of Select, hold typed rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARTICOLIRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so the standard RowChanged event fires before the typed
        ''' one. The check on the event's backing field skips building the ARTICOLIRowChangeEvent
        ''' when nothing is listening. e.Action tells handlers which kind of change happened, for
        ''' example Add or Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ARTICOLIRowChangedEvent) Is Nothing) Then
                RaiseEvent ARTICOLIRowChanged(Me, New ARTICOLIRowChangeEvent(CType(e.Row,ARTICOLIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is applied. An exception thrown by a handler of either the base or
        ''' the typed event reaches the code that made the change, and the change is aborted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ARTICOLIRowChangingEvent) Is Nothing) Then
                RaiseEvent ARTICOLIRowChanging(Me, New ARTICOLIRowChangeEvent(CType(e.Row,ARTICOLIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is in the Deleted state. Its current values can no longer
        ''' be read, so handlers must read with DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ARTICOLIRowDeletedEvent) Is Nothing) Then
                RaiseEvent ARTICOLIRowDeleted(Me, New ARTICOLIRowChangeEvent(CType(e.Row,ARTICOLIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the row is marked deleted, so handlers can still read its current values
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ARTICOLIRowDeletingEvent) Is Nothing) Then
                RaiseEvent ARTICOLIRowDeleting(Me, New ARTICOLIRowChangeEvent(CType(e.Row,ARTICOLIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once. Delete, by contrast, keeps the row
        ''' marked Deleted until AcceptChanges. A removed row therefore leaves nothing for a later
        ''' save to turn into a database delete. Passing a row that is not in this table throws an
        ''' ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveARTICOLIRow(ByVal row As ARTICOLIRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table and makes sure the DataSet's own
        ''' schema is in the set xs. It returns the same type whether or not the schema had to be
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ArtiDS = New ArtiDS()
            ' The first wildcard allows elements from the XML Schema namespace zero or more times;
            ' Decimal.MaxValue is how "unbounded" is written. Lax means those elements are checked
            ' only when a matching schema is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one diffgram element. MaxOccurs keeps its
            ' default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These two fixed attributes record the DataSet namespace and the table class name, so
            ' a reader of the schema can map the type back to this table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ARTICOLIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Takes the schema of a freshly built ArtiDS, so its content depends only on the
            ' DataSet's definition, not on any loaded data.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If nothing is registered yet for this target namespace, the comparison is skipped
            ' and the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is written once to s1. s1 is then rewound and compared
                    ' against each registered schema in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 before each write, so bytes from a longer schema seen earlier
                        ' do not remain at the end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas with different serialized lengths are skipped without comparing
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams one byte at a time and stops at the end of s1 or
                            ' at the first byte where the two streams differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan has reached the end of s1, the registered schema is
                            ' treated as the same one. The method returns without adding, which
                            ' keeps xs free of duplicates.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit: the early Return, the
                    ' loop running out, or an exception.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema matched, or when the namespace was absent.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ARTICOLIRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so only code in this assembly can call it; the table's NewRowFromBuilder does
        ''' so. The base constructor attaches the row to its table first, and the typed table
        ''' reference kept here then gives each property direct access to its column objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARTICOLI = CType(Me.Table,ARTICOLIDataTable)
        End Sub
        
        ''' <summary>
        ''' KEY01 has no Try around its cast. Reading it while the cell is DBNull, for example on a
        ''' new row before the key is set, throws a plain InvalidCastException rather than a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY01() As String
            Get
                Return CType(Me(Me.tableARTICOLI.KEY01Column),String)
            End Get
            Set
                Me(Me.tableARTICOLI.KEY01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODMAG() As String
            Get
                ' The cast to String fails with an InvalidCastException when the cell holds
                ' DBNull. The catch below turns that failure into a clearer error.
                Try 
                    Return CType(Me(Me.tableARTICOLI.CODMAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as a StrongTypingException whose message names the column and the
                    ' table, with the original exception kept as its inner exception. Callers must
                    ' test for DBNull before reading.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODMAG' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the value through the column object, so CODMAG's 2-character limit
                ' applies: "ABC" throws at this point.
                Me(Me.tableARTICOLI.CODMAGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter follows the same DBNull translation as CODMAG. The setter enforces a
        ''' 15-character limit, so a 16-character value is refused.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODART() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.CODARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODART' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.CODARTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DESART holds up to 40 characters. A null cell surfaces as a StrongTypingException naming
        ''' DESART.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESART() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.DESARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESART' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.DESARTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same 40-character limit as DESART. The getter throws StrongTypingException when DES02 is
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DES02() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.DES02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DES02' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.DES02Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DES03 is the third 40-character description column. It reads and writes the same way as
        ''' DES02.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DES03() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.DES03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DES03' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.DES03Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GRUME is capped at 25 characters, the same as GRUME1 and GRUME2. Reading it while DBNull
        ''' throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUME() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.GRUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GRUME' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.GRUMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
