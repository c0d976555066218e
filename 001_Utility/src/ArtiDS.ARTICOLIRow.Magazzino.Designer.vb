Option Strict Off
Option Explicit On

Partial Public Class ArtiDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTICOLIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALIMP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.VALIMPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VALIMP' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.VALIMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTAACQ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.QTAACQColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QTAACQ' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.QTAACQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALACQ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.VALACQColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VALACQ' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.VALACQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTAVEN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.QTAVENColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QTAVEN' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.QTAVENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALVEN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.VALVENColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VALVEN' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.VALVENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODFOR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.CODFOR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODFOR1' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.CODFOR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F1SC1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F1SC1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F1SC1' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F1SC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F1SC2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F1SC2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F1SC2' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F1SC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F1SC3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F1SC3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F1SC3' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F1SC3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F1IMP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F1IMPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F1IMP' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F1IMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODFOR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.CODFOR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODFOR2' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.CODFOR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F2SC1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F2SC1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F2SC1' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F2SC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F2SC2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F2SC2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F2SC2' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F2SC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F2SC3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F2SC3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F2SC3' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F2SC3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F2IMP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F2IMPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F2IMP' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F2IMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODFOR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.CODFOR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODFOR3' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.CODFOR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F3SC1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F3SC1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F3SC1' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F3SC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F3SC2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F3SC2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F3SC2' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F3SC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F3SC3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F3SC3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F3SC3' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F3SC3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F3IMP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.F3IMPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'F3IMP' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.F3IMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MOLT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.MOLTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MOLT' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.MOLTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UM2() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.UM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM2' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.UM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LAR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.LARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LAR' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.LARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LUN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.LUNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LUN' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.LUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.ALTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ALT' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.ALTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.PSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.PSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UMV() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.UMVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UMV' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.UMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UMP() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.UMPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UMP' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.UMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATAACQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.DATAACQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DATAACQ' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.DATAACQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATAIMP() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.DATAIMPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DATAIMP' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.DATAIMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATAORD() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.DATAORDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DATAORD' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.DATAORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATAVEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.DATAVENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DATAVEN' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.DATAVENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COD_FALDA() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.COD_FALDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COD_FALDA' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.COD_FALDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CER() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.CERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CER' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.CERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.STATOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'STATO' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.STATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RECUPERO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.RECUPEROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RECUPERO' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.RECUPEROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NATURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.NATURAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NATURA' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.NATURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERICOLO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.PERICOLOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PERICOLO' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.PERICOLOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
