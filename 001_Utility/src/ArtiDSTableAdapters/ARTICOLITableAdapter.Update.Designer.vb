Option Strict Off
Option Explicit On

Namespace ArtiDSTableAdapters
    
    Partial Public Class ARTICOLITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal KEY01 As String,  _
                    ByVal CODMAG As String,  _
                    ByVal CODART As String,  _
                    ByVal DESART As String,  _
                    ByVal DES02 As String,  _
                    ByVal DES03 As String,  _
                    ByVal GRUME As String,  _
                    ByVal GRUME1 As String,  _
                    ByVal GRUME2 As String,  _
                    ByVal UM As String,  _
                    ByVal CODIVA As String,  _
                    ByVal PREZZO As Global.System.Nullable(Of Double),  _
                    ByVal RICARICO1 As Global.System.Nullable(Of Short),  _
                    ByVal RICARICO2 As Global.System.Nullable(Of Short),  _
                    ByVal RICARICO3 As Global.System.Nullable(Of Short),  _
                    ByVal RICARICO4 As Global.System.Nullable(Of Short),  _
                    ByVal RICARICO5 As Global.System.Nullable(Of Short),  _
                    ByVal RICARICO6 As Global.System.Nullable(Of Short),  _
                    ByVal SC01 As Global.System.Nullable(Of Short),  _
                    ByVal SC02 As Global.System.Nullable(Of Short),  _
                    ByVal SC03 As Global.System.Nullable(Of Short),  _
                    ByVal SC04 As Global.System.Nullable(Of Short),  _
                    ByVal SC05 As Global.System.Nullable(Of Short),  _
                    ByVal SC06 As Global.System.Nullable(Of Short),  _
                    ByVal SC11 As Global.System.Nullable(Of Short),  _
                    ByVal SC12 As Global.System.Nullable(Of Short),  _
                    ByVal SC13 As Global.System.Nullable(Of Short),  _
                    ByVal SC14 As Global.System.Nullable(Of Short),  _
                    ByVal SC15 As Global.System.Nullable(Of Short),  _
                    ByVal SC16 As Global.System.Nullable(Of Short),  _
                    ByVal SC21 As Global.System.Nullable(Of Short),  _
                    ByVal SC22 As Global.System.Nullable(Of Short),  _
                    ByVal SC23 As Global.System.Nullable(Of Short),  _
                    ByVal SC24 As Global.System.Nullable(Of Short),  _
                    ByVal SC25 As Global.System.Nullable(Of Short),  _
                    ByVal SC26 As Global.System.Nullable(Of Short),  _
                    ByVal IMPORTO1 As Global.System.Nullable(Of Double),  _
                    ByVal IMPORTO2 As Global.System.Nullable(Of Double),  _
                    ByVal IMPORTO3 As Global.System.Nullable(Of Double),  _
                    ByVal IMPORTO4 As Global.System.Nullable(Of Double),  _
                    ByVal IMPORTO5 As Global.System.Nullable(Of Double),  _
                    ByVal IMPORTO6 As Global.System.Nullable(Of Double),  _
                    ByVal QTAORD As Global.System.Nullable(Of Double),  _
                    ByVal VALORD As Global.System.Nullable(Of Double),  _
                    ByVal QTAIMP As Global.System.Nullable(Of Double),  _
                    ByVal VALIMP As Global.System.Nullable(Of Double),  _
                    ByVal QTAACQ As Global.System.Nullable(Of Double),  _
                    ByVal VALACQ As Global.System.Nullable(Of Double),  _
                    ByVal QTAVEN As Global.System.Nullable(Of Double),  _
                    ByVal VALVEN As Global.System.Nullable(Of Double),  _
                    ByVal CODFOR1 As String,  _
                    ByVal F1SC1 As Global.System.Nullable(Of Short),  _
                    ByVal F1SC2 As Global.System.Nullable(Of Short),  _
                    ByVal F1SC3 As Global.System.Nullable(Of Short),  _
                    ByVal F1IMP As Global.System.Nullable(Of Double),  _
                    ByVal CODFOR2 As String,  _
                    ByVal F2SC1 As Global.System.Nullable(Of Short),  _
                    ByVal F2SC2 As Global.System.Nullable(Of Short),  _
                    ByVal F2SC3 As Global.System.Nullable(Of Short),  _
                    ByVal F2IMP As Global.System.Nullable(Of Double),  _
                    ByVal CODFOR3 As String,  _
                    ByVal F3SC1 As Global.System.Nullable(Of Short),  _
                    ByVal F3SC2 As Global.System.Nullable(Of Short),  _
                    ByVal F3SC3 As Global.System.Nullable(Of Short),  _
                    ByVal F3IMP As Global.System.Nullable(Of Double),  _
                    ByVal MOLT As Global.System.Nullable(Of Double),  _
                    ByVal UM2 As String,  _
                    ByVal LAR As Global.System.Nullable(Of Double),  _
                    ByVal LUN As Global.System.Nullable(Of Double),  _
                    ByVal ALT As Global.System.Nullable(Of Double),  _
                    ByVal PS As Global.System.Nullable(Of Double),  _
                    ByVal UMV As String,  _
                    ByVal UMP As String,  _
                    ByVal DATAACQ As String,  _
                    ByVal DATAIMP As String,  _
                    ByVal DATAORD As String,  _
                    ByVal DATAVEN As String,  _
                    ByVal COD_FALDA As String,  _
                    ByVal CER As String,  _
                    ByVal STATO As String,  _
                    ByVal RECUPERO As String,  _
                    ByVal NATURA As String,  _
                    ByVal PERICOLO As String,  _
                    ByVal DESCRIRIF As String,  _
                    ByVal CARARIF As String,  _
                    ByVal ANNOTA As String,  _
                    ByVal SMALTIMENTO As String,  _
                    ByVal CONTO_CO As String,  _
                    ByVal CONTO_RI As String,  _
                    ByVal Original_KEY01 As String,  _
                    ByVal Original_CODMAG As String,  _
                    ByVal Original_CODART As String,  _
                    ByVal Original_DESART As String,  _
                    ByVal Original_DES02 As String,  _
                    ByVal Original_DES03 As String,  _
                    ByVal Original_GRUME As String,  _
                    ByVal Original_GRUME1 As String,  _
                    ByVal Original_GRUME2 As String,  _
                    ByVal Original_UM As String,  _
                    ByVal Original_CODIVA As String,  _
                    ByVal Original_PREZZO As Global.System.Nullable(Of Double),  _
                    ByVal Original_RICARICO1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_RICARICO2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_RICARICO3 As Global.System.Nullable(Of Short),  _
                    ByVal Original_RICARICO4 As Global.System.Nullable(Of Short),  _
                    ByVal Original_RICARICO5 As Global.System.Nullable(Of Short),  _
                    ByVal Original_RICARICO6 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC01 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC02 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC03 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC04 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC05 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC06 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC11 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC12 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC13 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC14 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC15 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC16 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC21 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC22 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC23 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC24 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC25 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SC26 As Global.System.Nullable(Of Short),  _
                    ByVal Original_IMPORTO1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_IMPORTO2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_IMPORTO3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_IMPORTO4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_IMPORTO5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_IMPORTO6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_QTAORD As Global.System.Nullable(Of Double),  _
                    ByVal Original_VALORD As Global.System.Nullable(Of Double),  _
                    ByVal Original_QTAIMP As Global.System.Nullable(Of Double),  _
                    ByVal Original_VALIMP As Global.System.Nullable(Of Double),  _
                    ByVal Original_QTAACQ As Global.System.Nullable(Of Double),  _
                    ByVal Original_VALACQ As Global.System.Nullable(Of Double),  _
                    ByVal Original_QTAVEN As Global.System.Nullable(Of Double),  _
                    ByVal Original_VALVEN As Global.System.Nullable(Of Double),  _
                    ByVal Original_CODFOR1 As String,  _
                    ByVal Original_F1SC1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_F1SC2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_F1SC3 As Global.System.Nullable(Of Short),  _
                    ByVal Original_F1IMP As Global.System.Nullable(Of Double),  _
                    ByVal Original_CODFOR2 As String,  _
                    ByVal Original_F2SC1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_F2SC2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_F2SC3 As Global.System.Nullable(Of Short),  _
                    ByVal Original_F2IMP As Global.System.Nullable(Of Double),  _
                    ByVal Original_CODFOR3 As String,  _
                    ByVal Original_F3SC1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_F3SC2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_F3SC3 As Global.System.Nullable(Of Short),  _
                    ByVal Original_F3IMP As Global.System.Nullable(Of Double),  _
                    ByVal Original_MOLT As Global.System.Nullable(Of Double),  _
                    ByVal Original_UM2 As String,  _
                    ByVal Original_LAR As Global.System.Nullable(Of Double),  _
                    ByVal Original_LUN As Global.System.Nullable(Of Double),  _
                    ByVal Original_ALT As Global.System.Nullable(Of Double),  _
                    ByVal Original_PS As Global.System.Nullable(Of Double),  _
                    ByVal Original_UMV As String,  _
                    ByVal Original_UMP As String,  _
                    ByVal Original_DATAACQ As String,  _
                    ByVal Original_DATAIMP As String,  _
                    ByVal Original_DATAORD As String,  _
                    ByVal Original_DATAVEN As String,  _
                    ByVal Original_COD_FALDA As String,  _
                    ByVal Original_CER As String,  _
                    ByVal Original_STATO As String,  _
                    ByVal Original_RECUPERO As String,  _
                    ByVal Original_NATURA As String,  _
                    ByVal Original_PERICOLO As String,  _
                    ByVal Original_DESCRIRIF As String,  _
                    ByVal Original_CARARIF As String,  _
                    ByVal Original_ANNOTA As String,  _
                    ByVal Original_SMALTIMENTO As String,  _
                    ByVal Original_CONTO_CO As String,  _
                    ByVal Original_CONTO_RI As String) As Integer
            If (KEY01 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(KEY01,String)
            End If
            If (CODMAG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CODMAG,String)
            End If
            If (CODART Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CODART,String)
            End If
            If (DESART Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DESART,String)
            End If
            If (DES02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DES02,String)
            End If
            If (DES03 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DES03,String)
            End If
            If (GRUME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(GRUME,String)
            End If
            If (GRUME1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(GRUME1,String)
            End If
            If (GRUME2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(GRUME2,String)
            End If
            If (UM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(UM,String)
            End If
            If (CODIVA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CODIVA,String)
            End If
            If (PREZZO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PREZZO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (RICARICO1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(RICARICO1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (RICARICO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(RICARICO2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (RICARICO3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(RICARICO3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (RICARICO4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(RICARICO4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (RICARICO5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(RICARICO5.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (RICARICO6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(RICARICO6.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (SC01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(SC01.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (SC02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(SC02.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SC03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(SC03.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (SC04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(SC04.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (SC05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(SC05.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (SC06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(SC06.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (SC11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(SC11.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (SC12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(SC12.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (SC13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(SC13.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (SC14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(SC14.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (SC15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(SC15.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (SC16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(SC16.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SC21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(SC21.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SC22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(SC22.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SC23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(SC23.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (SC24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(SC24.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SC25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(SC25.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SC26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(SC26.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(IMPORTO1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(IMPORTO2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(IMPORTO3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(IMPORTO4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(IMPORTO5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(IMPORTO6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (QTAORD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(QTAORD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (VALORD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(VALORD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (QTAIMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(QTAIMP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (VALIMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(VALIMP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (QTAACQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(QTAACQ.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (VALACQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(VALACQ.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (QTAVEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(QTAVEN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (VALVEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(VALVEN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (CODFOR1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(CODFOR1,String)
            End If
            If (F1SC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(F1SC1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (F1SC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(F1SC2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (F1SC3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(F1SC3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (F1IMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(F1IMP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (CODFOR2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(CODFOR2,String)
            End If
            If (F2SC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(F2SC1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (F2SC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(F2SC2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (F2SC3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(F2SC3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (F2IMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(F2IMP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (CODFOR3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(CODFOR3,String)
            End If
            If (F3SC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(F3SC1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (F3SC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(F3SC2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (F3SC3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(F3SC3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (F3IMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(F3IMP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (MOLT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(MOLT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (UM2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(UM2,String)
            End If
            If (LAR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(LAR.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (LUN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(LUN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (ALT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(ALT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(PS.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (UMV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(UMV,String)
            End If
            If (UMP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(UMP,String)
            End If
            If (DATAACQ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(DATAACQ,String)
            End If
            If (DATAIMP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(DATAIMP,String)
            End If
            If (DATAORD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(DATAORD,String)
            End If
            If (DATAVEN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(DATAVEN,String)
            End If
            If (COD_FALDA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(COD_FALDA,String)
            End If
            If (CER Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(CER,String)
            End If
            If (STATO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(STATO,String)
            End If
            If (RECUPERO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(RECUPERO,String)
            End If
            If (NATURA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(NATURA,String)
            End If
            If (PERICOLO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(PERICOLO,String)
            End If
            If (DESCRIRIF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(DESCRIRIF,String)
            End If
            If (CARARIF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(CARARIF,String)
            End If
            If (ANNOTA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(ANNOTA,String)
            End If
            If (SMALTIMENTO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(SMALTIMENTO,String)
            End If
            If (CONTO_CO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(CONTO_CO,String)
            End If
            If (CONTO_RI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(CONTO_RI,String)
            End If
            If (Original_KEY01 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_KEY01,String)
            End If
            If (Original_CODMAG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_CODMAG,String)
            End If
            If (Original_CODART Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_CODART,String)
            End If
            If (Original_DESART Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_DESART,String)
            End If
            If (Original_DES02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_DES02,String)
            End If
            If (Original_DES03 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_DES03,String)
            End If
            If (Original_GRUME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_GRUME,String)
            End If
            If (Original_GRUME1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_GRUME1,String)
            End If
            If (Original_GRUME2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_GRUME2,String)
            End If
            If (Original_UM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_UM,String)
            End If
            If (Original_CODIVA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_CODIVA,String)
            End If
            If (Original_PREZZO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_PREZZO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_RICARICO1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_RICARICO1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_RICARICO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_RICARICO2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_RICARICO3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_RICARICO3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_RICARICO4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_RICARICO4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_RICARICO5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_RICARICO5.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_RICARICO6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_RICARICO6.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_SC01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_SC01.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_SC02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_SC02.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_SC03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_SC03.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_SC04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_SC04.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_SC05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_SC05.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_SC06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_SC06.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_SC11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_SC11.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_SC12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_SC12.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_SC13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_SC13.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_SC14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_SC14.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_SC15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_SC15.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_SC16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_SC16.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_SC21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_SC21.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_SC22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_SC22.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_SC23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_SC23.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_SC24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_SC24.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_SC25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_SC25.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_SC26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_SC26.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_IMPORTO1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_IMPORTO1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_IMPORTO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_IMPORTO2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_IMPORTO3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_IMPORTO3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_IMPORTO4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_IMPORTO4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_IMPORTO5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_IMPORTO5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_IMPORTO6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_IMPORTO6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_QTAORD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_QTAORD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_VALORD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_VALORD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_QTAIMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_QTAIMP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_VALIMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_VALIMP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_QTAACQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_QTAACQ.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_VALACQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_VALACQ.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_QTAVEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_QTAVEN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_VALVEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_VALVEN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_CODFOR1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_CODFOR1,String)
            End If
            If (Original_F1SC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_F1SC1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_F1SC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_F1SC2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_F1SC3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_F1SC3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_F1IMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_F1IMP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_CODFOR2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_CODFOR2,String)
            End If
            If (Original_F2SC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_F2SC1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_F2SC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_F2SC2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_F2SC3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_F2SC3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_F2IMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_F2IMP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_CODFOR3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_CODFOR3,String)
            End If
            If (Original_F3SC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_F3SC1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_F3SC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_F3SC2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_F3SC3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_F3SC3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_F3IMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_F3IMP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_MOLT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_MOLT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_UM2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_UM2,String)
            End If
            If (Original_LAR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_LAR.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_LUN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_LUN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_ALT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_ALT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_PS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_PS.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_UMV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_UMV,String)
            End If
            If (Original_UMP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_UMP,String)
            End If
            If (Original_DATAACQ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_DATAACQ,String)
            End If
            If (Original_DATAIMP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_DATAIMP,String)
            End If
            If (Original_DATAORD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_DATAORD,String)
            End If
            If (Original_DATAVEN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_DATAVEN,String)
            End If
            If (Original_COD_FALDA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_COD_FALDA,String)
            End If
            If (Original_CER Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_CER,String)
            End If
            If (Original_STATO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_STATO,String)
            End If
            If (Original_RECUPERO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_RECUPERO,String)
            End If
            If (Original_NATURA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_NATURA,String)
            End If
            If (Original_PERICOLO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_PERICOLO,String)
            End If
            If (Original_DESCRIRIF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_DESCRIRIF,String)
            End If
            If (Original_CARARIF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_CARARIF,String)
            End If
            If (Original_ANNOTA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_ANNOTA,String)
            End If
            If (Original_SMALTIMENTO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_SMALTIMENTO,String)
            End If
            If (Original_CONTO_CO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_CONTO_CO,String)
            End If
            If (Original_CONTO_RI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_CONTO_RI,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
