Option Strict Off
Option Explicit On

Partial Public Class ArtiDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTICOLIRow
        Inherits Global.System.Data.DataRow
        
        Private tableARTICOLI As ARTICOLIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUME1() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.GRUME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GRUME1' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.GRUME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.GRUME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GRUME2' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.GRUME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UM() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.UMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODIVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.CODIVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODIVA' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.CODIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREZZO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.PREZZOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREZZO' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.PREZZOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RICARICO1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.RICARICO1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RICARICO1' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.RICARICO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RICARICO2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.RICARICO2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RICARICO2' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.RICARICO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RICARICO3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.RICARICO3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RICARICO3' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.RICARICO3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RICARICO4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.RICARICO4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RICARICO4' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.RICARICO4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RICARICO5() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.RICARICO5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RICARICO5' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.RICARICO5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RICARICO6() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.RICARICO6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RICARICO6' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.RICARICO6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC01' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC02() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC02Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC02' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC03() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC03Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC03' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC04() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC04Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC04' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC05() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC05Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC05' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC06() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC06Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC06' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC11() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC11Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC11' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC12() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC12Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC12' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC13() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC13Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC13' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC14() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC14Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC14' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC15() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC15Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC15' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC16() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC16Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC16' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC21() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC21Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC21' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC22() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC22Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC22' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC23() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC23Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC23' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC24() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC24Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC24' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC25() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC25Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC25' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC26() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.SC26Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SC26' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.SC26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORTO1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.IMPORTO1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IMPORTO1' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.IMPORTO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORTO2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.IMPORTO2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IMPORTO2' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.IMPORTO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORTO3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.IMPORTO3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IMPORTO3' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.IMPORTO3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORTO4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.IMPORTO4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IMPORTO4' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.IMPORTO4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORTO5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.IMPORTO5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IMPORTO5' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.IMPORTO5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORTO6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.IMPORTO6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IMPORTO6' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.IMPORTO6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTAORD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.QTAORDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QTAORD' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.QTAORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALORD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.VALORDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VALORD' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.VALORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTAIMP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI.QTAIMPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QTAIMP' nella tabella 'ARTICOLI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI.QTAIMPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
