Option Strict Off
Option Explicit On

Partial Public Class ArtiDS
    Inherits Global.System.Data.DataSet
    
    Private tableARTICOLI As ARTICOLIDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "ArtiDS"
        Me.tableARTICOLI = New ARTICOLIDataTable()
        MyBase.Tables.Add(Me.tableARTICOLI)
    End Sub
    
    Public ReadOnly Property ARTICOLI() As ARTICOLIDataTable
        Get
            Return Me.tableARTICOLI
        End Get
    End Property
    
    Public Delegate Sub ARTICOLIRowChangeEventHandler(ByVal sender As Object, ByVal e As ARTICOLIRowChangeEvent)
    
    Partial Public Class ARTICOLIDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTICOLIRow)
        
        Private columnKEY01 As Global.System.Data.DataColumn
        
        Private columnCODMAG As Global.System.Data.DataColumn
        
        Private columnCODART As Global.System.Data.DataColumn
        
        Private columnDESART As Global.System.Data.DataColumn
        
        Private columnDES02 As Global.System.Data.DataColumn
        
        Private columnDES03 As Global.System.Data.DataColumn
        
        Private columnGRUME As Global.System.Data.DataColumn
        
        Private columnGRUME1 As Global.System.Data.DataColumn
        
        Private columnGRUME2 As Global.System.Data.DataColumn
        
        Private columnUM As Global.System.Data.DataColumn
        
        Private columnCODIVA As Global.System.Data.DataColumn
        
        Private columnPREZZO As Global.System.Data.DataColumn
        
        Private columnRICARICO1 As Global.System.Data.DataColumn
        
        Private columnRICARICO2 As Global.System.Data.DataColumn
        
        Private columnRICARICO3 As Global.System.Data.DataColumn
        
        Private columnRICARICO4 As Global.System.Data.DataColumn
        
        Private columnRICARICO5 As Global.System.Data.DataColumn
        
        Private columnRICARICO6 As Global.System.Data.DataColumn
        
        Private columnSC01 As Global.System.Data.DataColumn
        
        Private columnSC02 As Global.System.Data.DataColumn
        
        Private columnSC03 As Global.System.Data.DataColumn
        
        Private columnSC04 As Global.System.Data.DataColumn
        
        Private columnSC05 As Global.System.Data.DataColumn
        
        Private columnSC06 As Global.System.Data.DataColumn
        
        Private columnSC11 As Global.System.Data.DataColumn
        
        Private columnSC12 As Global.System.Data.DataColumn
        
        Private columnSC13 As Global.System.Data.DataColumn
        
        Private columnSC14 As Global.System.Data.DataColumn
        
        Private columnSC15 As Global.System.Data.DataColumn
        
        Private columnSC16 As Global.System.Data.DataColumn
        
        Private columnSC21 As Global.System.Data.DataColumn
        
        Private columnSC22 As Global.System.Data.DataColumn
        
        Private columnSC23 As Global.System.Data.DataColumn
        
        Private columnSC24 As Global.System.Data.DataColumn
        
        Private columnSC25 As Global.System.Data.DataColumn
        
        Private columnSC26 As Global.System.Data.DataColumn
        
        Private columnIMPORTO1 As Global.System.Data.DataColumn
        
        Private columnIMPORTO2 As Global.System.Data.DataColumn
        
        Private columnIMPORTO3 As Global.System.Data.DataColumn
        
        Private columnIMPORTO4 As Global.System.Data.DataColumn
        
        Private columnIMPORTO5 As Global.System.Data.DataColumn
        
        Private columnIMPORTO6 As Global.System.Data.DataColumn
        
        Private columnQTAORD As Global.System.Data.DataColumn
        
        Private columnVALORD As Global.System.Data.DataColumn
        
        Private columnQTAIMP As Global.System.Data.DataColumn
        
        Private columnVALIMP As Global.System.Data.DataColumn
        
        Private columnQTAACQ As Global.System.Data.DataColumn
        
        Private columnVALACQ As Global.System.Data.DataColumn
        
        Private columnQTAVEN As Global.System.Data.DataColumn
        
        Private columnVALVEN As Global.System.Data.DataColumn
        
        Private columnCODFOR1 As Global.System.Data.DataColumn
        
        Private columnF1SC1 As Global.System.Data.DataColumn
        
        Private columnF1SC2 As Global.System.Data.DataColumn
        
        Private columnF1SC3 As Global.System.Data.DataColumn
        
        Private columnF1IMP As Global.System.Data.DataColumn
        
        Private columnCODFOR2 As Global.System.Data.DataColumn
        
        Private columnF2SC1 As Global.System.Data.DataColumn
        
        Private columnF2SC2 As Global.System.Data.DataColumn
        
        Private columnF2SC3 As Global.System.Data.DataColumn
        
        Private columnF2IMP As Global.System.Data.DataColumn
        
        Private columnCODFOR3 As Global.System.Data.DataColumn
        
        Private columnF3SC1 As Global.System.Data.DataColumn
        
        Private columnF3SC2 As Global.System.Data.DataColumn
        
        Private columnF3SC3 As Global.System.Data.DataColumn
        
        Private columnF3IMP As Global.System.Data.DataColumn
        
        Private columnMOLT As Global.System.Data.DataColumn
        
        Private columnUM2 As Global.System.Data.DataColumn
        
        Private columnLAR As Global.System.Data.DataColumn
        
        Private columnLUN As Global.System.Data.DataColumn
        
        Private columnALT As Global.System.Data.DataColumn
        
        Private columnPS As Global.System.Data.DataColumn
        
        Private columnUMV As Global.System.Data.DataColumn
        
        Private columnUMP As Global.System.Data.DataColumn
        
        Private columnDATAACQ As Global.System.Data.DataColumn
        
        Private columnDATAIMP As Global.System.Data.DataColumn
        
        Private columnDATAORD As Global.System.Data.DataColumn
        
        Private columnDATAVEN As Global.System.Data.DataColumn
        
        Private columnCOD_FALDA As Global.System.Data.DataColumn
        
        Private columnCER As Global.System.Data.DataColumn
        
        Private columnSTATO As Global.System.Data.DataColumn
        
        Private columnRECUPERO As Global.System.Data.DataColumn
        
        Private columnNATURA As Global.System.Data.DataColumn
        
        Private columnPERICOLO As Global.System.Data.DataColumn
        
        Private columnDESCRIRIF As Global.System.Data.DataColumn
        
        Private columnCARARIF As Global.System.Data.DataColumn
        
        Private columnANNOTA As Global.System.Data.DataColumn
        
        Private columnSMALTIMENTO As Global.System.Data.DataColumn
        
        Private columnCONTO_CO As Global.System.Data.DataColumn
        
        Private columnCONTO_RI As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "ARTICOLI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property KEY01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKEY01
            End Get
        End Property
        Public ReadOnly Property CODMAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODMAG
            End Get
        End Property
        Public ReadOnly Property CODARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODART
            End Get
        End Property
        Public ReadOnly Property DESARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESART
            End Get
        End Property
        Public ReadOnly Property DES02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDES02
            End Get
        End Property
        Public ReadOnly Property DES03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDES03
            End Get
        End Property
        Public ReadOnly Property GRUMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUME
            End Get
        End Property
        Public ReadOnly Property GRUME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUME1
            End Get
        End Property
        Public ReadOnly Property GRUME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUME2
            End Get
        End Property
        Public ReadOnly Property UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM
            End Get
        End Property
        Public ReadOnly Property CODIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIVA
            End Get
        End Property
        Public ReadOnly Property PREZZOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREZZO
            End Get
        End Property
        Public ReadOnly Property RICARICO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRICARICO1
            End Get
        End Property
        Public ReadOnly Property RICARICO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRICARICO2
            End Get
        End Property
        Public ReadOnly Property RICARICO3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRICARICO3
            End Get
        End Property
        Public ReadOnly Property RICARICO4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRICARICO4
            End Get
        End Property
        Public ReadOnly Property RICARICO5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRICARICO5
            End Get
        End Property
        Public ReadOnly Property RICARICO6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRICARICO6
            End Get
        End Property
        Public ReadOnly Property SC01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC01
            End Get
        End Property
        Public ReadOnly Property SC02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC02
            End Get
        End Property
        Public ReadOnly Property SC03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC03
            End Get
        End Property
        Public ReadOnly Property SC04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC04
            End Get
        End Property
        Public ReadOnly Property SC05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC05
            End Get
        End Property
        Public ReadOnly Property SC06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC06
            End Get
        End Property
        Public ReadOnly Property SC11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC11
            End Get
        End Property
        Public ReadOnly Property SC12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC12
            End Get
        End Property
        Public ReadOnly Property SC13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC13
            End Get
        End Property
        Public ReadOnly Property SC14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC14
            End Get
        End Property
        Public ReadOnly Property SC15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC15
            End Get
        End Property
        Public ReadOnly Property SC16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC16
            End Get
        End Property
        Public ReadOnly Property SC21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC21
            End Get
        End Property
        Public ReadOnly Property SC22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC22
            End Get
        End Property
        Public ReadOnly Property SC23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC23
            End Get
        End Property
        Public ReadOnly Property SC24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC24
            End Get
        End Property
        Public ReadOnly Property SC25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC25
            End Get
        End Property
        Public ReadOnly Property SC26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC26
            End Get
        End Property
        Public ReadOnly Property IMPORTO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORTO1
            End Get
        End Property
        Public ReadOnly Property IMPORTO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORTO2
            End Get
        End Property
        Public ReadOnly Property IMPORTO3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORTO3
            End Get
        End Property
        Public ReadOnly Property IMPORTO4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORTO4
            End Get
        End Property
        Public ReadOnly Property IMPORTO5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORTO5
            End Get
        End Property
        Public ReadOnly Property IMPORTO6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORTO6
            End Get
        End Property
        Public ReadOnly Property QTAORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTAORD
            End Get
        End Property
        Public ReadOnly Property VALORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALORD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTAIMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTAIMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALIMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALIMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTAACQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTAACQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALACQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALACQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTAVENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTAVEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALVENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALVEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CODFOR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODFOR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F1SC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1SC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F1SC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1SC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F1SC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1SC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F1IMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1IMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CODFOR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODFOR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F2SC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2SC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F2SC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2SC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F2SC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2SC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F2IMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2IMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CODFOR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODFOR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F3SC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF3SC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F3SC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF3SC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F3SC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF3SC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F3IMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF3IMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MOLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOLT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATAACQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATAACQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATAIMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATAIMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATAORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATAORD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATAVENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATAVEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COD_FALDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_FALDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RECUPEROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECUPERO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NATURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNATURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PERICOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERICOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESCRIRIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIRIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CARARIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARARIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ANNOTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnANNOTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMALTIMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMALTIMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONTO_COColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTO_CO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONTO_RIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTO_RI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As ARTICOLIRow
            Get
                Return CType(Me.Rows(index),ARTICOLIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTICOLIRowChanging As ARTICOLIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTICOLIRowChanged As ARTICOLIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTICOLIRowDeleting As ARTICOLIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTICOLIRowDeleted As ARTICOLIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddARTICOLIRow(ByVal row As ARTICOLIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddARTICOLIRow(ByVal KEY01 As String, ByVal CODMAG As String, ByVal CODART As String, ByVal DESART As String, ByVal DES02 As String, ByVal DES03 As String, ByVal GRUME As String, ByVal GRUME1 As String, ByVal GRUME2 As String, ByVal UM As String, ByVal CODIVA As String, ByVal PREZZO As Double, ByVal RICARICO1 As Short, ByVal RICARICO2 As Short, ByVal RICARICO3 As Short, ByVal RICARICO4 As Short, ByVal RICARICO5 As Short, ByVal RICARICO6 As Short, ByVal SC01 As Short, ByVal SC02 As Short, ByVal SC03 As Short, ByVal SC04 As Short, ByVal SC05 As Short, ByVal SC06 As Short, ByVal SC11 As Short, ByVal SC12 As Short, ByVal SC13 As Short, ByVal SC14 As Short, ByVal SC15 As Short, ByVal SC16 As Short, ByVal SC21 As Short, ByVal SC22 As Short, ByVal SC23 As Short, ByVal SC24 As Short, ByVal SC25 As Short, ByVal SC26 As Short, ByVal IMPORTO1 As Double, ByVal IMPORTO2 As Double, ByVal IMPORTO3 As Double, ByVal IMPORTO4 As Double, ByVal IMPORTO5 As Double, ByVal IMPORTO6 As Double, ByVal QTAORD As Double, ByVal VALORD As Double, ByVal QTAIMP As Double, ByVal VALIMP As Double, ByVal QTAACQ As Double, ByVal VALACQ As Double, ByVal QTAVEN As Double, ByVal VALVEN As Double, ByVal CODFOR1 As String, ByVal F1SC1 As Short, ByVal F1SC2 As Short, ByVal F1SC3 As Short, ByVal F1IMP As Double, ByVal CODFOR2 As String, ByVal F2SC1 As Short, ByVal F2SC2 As Short, ByVal F2SC3 As Short, ByVal F2IMP As Double, ByVal CODFOR3 As String, ByVal F3SC1 As Short, ByVal F3SC2 As Short, ByVal F3SC3 As Short, ByVal F3IMP As Double, ByVal MOLT As Double, ByVal UM2 As String, ByVal LAR As Double, ByVal LUN As Double, ByVal ALT As Double, ByVal PS As Double, ByVal UMV As String, ByVal UMP As String, ByVal DATAACQ As String, ByVal DATAIMP As String, ByVal DATAORD As String, ByVal DATAVEN As String, ByVal COD_FALDA As String, ByVal CER As String, ByVal STATO As String, ByVal RECUPERO As String, ByVal NATURA As String, ByVal PERICOLO As String, ByVal DESCRIRIF As String, ByVal CARARIF As String, ByVal ANNOTA As String, ByVal SMALTIMENTO As String, ByVal CONTO_CO As String, ByVal CONTO_RI As String) As ARTICOLIRow
            Dim rowARTICOLIRow As ARTICOLIRow = CType(Me.NewRow,ARTICOLIRow)
            Dim columnValuesArray() As Object = New Object() {KEY01, CODMAG, CODART, DESART, DES02, DES03, GRUME, GRUME1, GRUME2, UM, CODIVA, PREZZO, RICARICO1, RICARICO2, RICARICO3, RICARICO4, RICARICO5, RICARICO6, SC01, SC02, SC03, SC04, SC05, SC06, SC11, SC12, SC13, SC14, SC15, SC16, SC21, SC22, SC23, SC24, SC25, SC26, IMPORTO1, IMPORTO2, IMPORTO3, IMPORTO4, IMPORTO5, IMPORTO6, QTAORD, VALORD, QTAIMP, VALIMP, QTAACQ, VALACQ, QTAVEN, VALVEN, CODFOR1, F1SC1, F1SC2, F1SC3, F1IMP, CODFOR2, F2SC1, F2SC2, F2SC3, F2IMP, CODFOR3, F3SC1, F3SC2, F3SC3, F3IMP, MOLT, UM2, LAR, LUN, ALT, PS, UMV, UMP, DATAACQ, DATAIMP, DATAORD, DATAVEN, COD_FALDA, CER, STATO, RECUPERO, NATURA, PERICOLO, DESCRIRIF, CARARIF, ANNOTA, SMALTIMENTO, CONTO_CO, CONTO_RI}
            rowARTICOLIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowARTICOLIRow)
            Return rowARTICOLIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKEY01(ByVal KEY01 As String) As ARTICOLIRow
            Return CType(Me.Rows.Find(New Object() {KEY01}),ARTICOLIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARTICOLIDataTable = CType(MyBase.Clone,ARTICOLIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARTICOLIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKEY01 = MyBase.Columns("KEY01")
            Me.columnCODMAG = MyBase.Columns("CODMAG")
            Me.columnCODART = MyBase.Columns("CODART")
            Me.columnDESART = MyBase.Columns("DESART")
            Me.columnDES02 = MyBase.Columns("DES02")
            Me.columnDES03 = MyBase.Columns("DES03")
            Me.columnGRUME = MyBase.Columns("GRUME")
            Me.columnGRUME1 = MyBase.Columns("GRUME1")
            Me.columnGRUME2 = MyBase.Columns("GRUME2")
            Me.columnUM = MyBase.Columns("UM")
            Me.columnCODIVA = MyBase.Columns("CODIVA")
            Me.columnPREZZO = MyBase.Columns("PREZZO")
            Me.columnRICARICO1 = MyBase.Columns("RICARICO1")
            Me.columnRICARICO2 = MyBase.Columns("RICARICO2")
            Me.columnRICARICO3 = MyBase.Columns("RICARICO3")
            Me.columnRICARICO4 = MyBase.Columns("RICARICO4")
            Me.columnRICARICO5 = MyBase.Columns("RICARICO5")
            Me.columnRICARICO6 = MyBase.Columns("RICARICO6")
            Me.columnSC01 = MyBase.Columns("SC01")
            Me.columnSC02 = MyBase.Columns("SC02")
            Me.columnSC03 = MyBase.Columns("SC03")
            Me.columnSC04 = MyBase.Columns("SC04")
            Me.columnSC05 = MyBase.Columns("SC05")
            Me.columnSC06 = MyBase.Columns("SC06")
            Me.columnSC11 = MyBase.Columns("SC11")
            Me.columnSC12 = MyBase.Columns("SC12")
            Me.columnSC13 = MyBase.Columns("SC13")
            Me.columnSC14 = MyBase.Columns("SC14")
            Me.columnSC15 = MyBase.Columns("SC15")
            Me.columnSC16 = MyBase.Columns("SC16")
            Me.columnSC21 = MyBase.Columns("SC21")
            Me.columnSC22 = MyBase.Columns("SC22")
            Me.columnSC23 = MyBase.Columns("SC23")
            Me.columnSC24 = MyBase.Columns("SC24")
            Me.columnSC25 = MyBase.Columns("SC25")
            Me.columnSC26 = MyBase.Columns("SC26")
            Me.columnIMPORTO1 = MyBase.Columns("IMPORTO1")
            Me.columnIMPORTO2 = MyBase.Columns("IMPORTO2")
            Me.columnIMPORTO3 = MyBase.Columns("IMPORTO3")
            Me.columnIMPORTO4 = MyBase.Columns("IMPORTO4")
            Me.columnIMPORTO5 = MyBase.Columns("IMPORTO5")
            Me.columnIMPORTO6 = MyBase.Columns("IMPORTO6")
            Me.columnQTAORD = MyBase.Columns("QTAORD")
            Me.columnVALORD = MyBase.Columns("VALORD")
            Me.columnQTAIMP = MyBase.Columns("QTAIMP")
            Me.columnVALIMP = MyBase.Columns("VALIMP")
            Me.columnQTAACQ = MyBase.Columns("QTAACQ")
            Me.columnVALACQ = MyBase.Columns("VALACQ")
            Me.columnQTAVEN = MyBase.Columns("QTAVEN")
            Me.columnVALVEN = MyBase.Columns("VALVEN")
            Me.columnCODFOR1 = MyBase.Columns("CODFOR1")
            Me.columnF1SC1 = MyBase.Columns("F1SC1")
            Me.columnF1SC2 = MyBase.Columns("F1SC2")
            Me.columnF1SC3 = MyBase.Columns("F1SC3")
            Me.columnF1IMP = MyBase.Columns("F1IMP")
            Me.columnCODFOR2 = MyBase.Columns("CODFOR2")
            Me.columnF2SC1 = MyBase.Columns("F2SC1")
            Me.columnF2SC2 = MyBase.Columns("F2SC2")
            Me.columnF2SC3 = MyBase.Columns("F2SC3")
            Me.columnF2IMP = MyBase.Columns("F2IMP")
            Me.columnCODFOR3 = MyBase.Columns("CODFOR3")
            Me.columnF3SC1 = MyBase.Columns("F3SC1")
            Me.columnF3SC2 = MyBase.Columns("F3SC2")
            Me.columnF3SC3 = MyBase.Columns("F3SC3")
            Me.columnF3IMP = MyBase.Columns("F3IMP")
            Me.columnMOLT = MyBase.Columns("MOLT")
            Me.columnUM2 = MyBase.Columns("UM2")
            Me.columnLAR = MyBase.Columns("LAR")
            Me.columnLUN = MyBase.Columns("LUN")
            Me.columnALT = MyBase.Columns("ALT")
            Me.columnPS = MyBase.Columns("PS")
            Me.columnUMV = MyBase.Columns("UMV")
            Me.columnUMP = MyBase.Columns("UMP")
            Me.columnDATAACQ = MyBase.Columns("DATAACQ")
            Me.columnDATAIMP = MyBase.Columns("DATAIMP")
            Me.columnDATAORD = MyBase.Columns("DATAORD")
            Me.columnDATAVEN = MyBase.Columns("DATAVEN")
            Me.columnCOD_FALDA = MyBase.Columns("COD_FALDA")
            Me.columnCER = MyBase.Columns("CER")
            Me.columnSTATO = MyBase.Columns("STATO")
            Me.columnRECUPERO = MyBase.Columns("RECUPERO")
            Me.columnNATURA = MyBase.Columns("NATURA")
            Me.columnPERICOLO = MyBase.Columns("PERICOLO")
            Me.columnDESCRIRIF = MyBase.Columns("DESCRIRIF")
            Me.columnCARARIF = MyBase.Columns("CARARIF")
            Me.columnANNOTA = MyBase.Columns("ANNOTA")
            Me.columnSMALTIMENTO = MyBase.Columns("SMALTIMENTO")
            Me.columnCONTO_CO = MyBase.Columns("CONTO_CO")
            Me.columnCONTO_RI = MyBase.Columns("CONTO_RI")
        End Sub
        
    End Class
    
    Public Class ARTICOLIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Sub New(ByVal row As ARTICOLIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub
        
        Public ReadOnly Property Row As ARTICOLIRow
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
    End Class
    
End Class
