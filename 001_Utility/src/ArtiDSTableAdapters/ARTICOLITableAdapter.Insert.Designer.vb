Option Strict Off
Option Explicit On

Namespace ArtiDSTableAdapters
    
    Partial Public Class ARTICOLITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal CONTO_RI As String) As Integer
            If (KEY01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(KEY01,String)
            End If
            If (CODMAG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CODMAG,String)
            End If
            If (CODART Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CODART,String)
            End If
            If (DESART Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DESART,String)
            End If
            If (DES02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DES02,String)
            End If
            If (DES03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DES03,String)
            End If
            If (GRUME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(GRUME,String)
            End If
            If (GRUME1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(GRUME1,String)
            End If
            If (GRUME2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(GRUME2,String)
            End If
            If (UM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(UM,String)
            End If
            If (CODIVA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CODIVA,String)
            End If
            If (PREZZO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PREZZO.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (RICARICO1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(RICARICO1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (RICARICO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(RICARICO2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (RICARICO3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(RICARICO3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (RICARICO4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(RICARICO4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (RICARICO5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(RICARICO5.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (RICARICO6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(RICARICO6.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (SC01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(SC01.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (SC02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SC02.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SC03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SC03.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (SC04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SC04.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (SC05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SC05.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (SC06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(SC06.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (SC11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SC11.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (SC12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SC12.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (SC13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SC13.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (SC14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(SC14.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (SC15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(SC15.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (SC16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SC16.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SC21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(SC21.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SC22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(SC22.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SC23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(SC23.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (SC24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(SC24.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SC25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SC25.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SC26.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(SC26.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(IMPORTO1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(IMPORTO2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(IMPORTO3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(IMPORTO4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(IMPORTO5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (IMPORTO6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(IMPORTO6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (QTAORD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(QTAORD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (VALORD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(VALORD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (QTAIMP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(QTAIMP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (VALIMP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(VALIMP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (QTAACQ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(QTAACQ.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (VALACQ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(VALACQ.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (QTAVEN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(QTAVEN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (VALVEN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(VALVEN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (CODFOR1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(CODFOR1,String)
            End If
            If (F1SC1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(F1SC1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (F1SC2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(F1SC2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (F1SC3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(F1SC3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (F1IMP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(F1IMP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (CODFOR2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(CODFOR2,String)
            End If
            If (F2SC1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(F2SC1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (F2SC2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(F2SC2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (F2SC3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(F2SC3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (F2IMP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(F2IMP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (CODFOR3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(CODFOR3,String)
            End If
            If (F3SC1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(F3SC1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (F3SC2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(F3SC2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (F3SC3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(F3SC3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (F3IMP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(F3IMP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (MOLT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(MOLT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (UM2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(UM2,String)
            End If
            If (LAR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(LAR.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (LUN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(LUN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (ALT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(ALT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(PS.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (UMV Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(UMV,String)
            End If
            If (UMP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(UMP,String)
            End If
            If (DATAACQ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(DATAACQ,String)
            End If
            If (DATAIMP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(DATAIMP,String)
            End If
            If (DATAORD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(DATAORD,String)
            End If
            If (DATAVEN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(DATAVEN,String)
            End If
            If (COD_FALDA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(COD_FALDA,String)
            End If
            If (CER Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(CER,String)
            End If
            If (STATO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(STATO,String)
            End If
            If (RECUPERO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(RECUPERO,String)
            End If
            If (NATURA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(NATURA,String)
            End If
            If (PERICOLO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(PERICOLO,String)
            End If
            If (DESCRIRIF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(DESCRIRIF,String)
            End If
            If (CARARIF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(CARARIF,String)
            End If
            If (ANNOTA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(ANNOTA,String)
            End If
            If (SMALTIMENTO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(SMALTIMENTO,String)
            End If
            If (CONTO_CO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(CONTO_CO,String)
            End If
            If (CONTO_RI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(CONTO_RI,String)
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
