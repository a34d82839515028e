Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_PAGARTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal DataEmissaoPagar As Global.System.Nullable(Of Date),  _
                    ByVal FornEmpresaPagar As String,  _
                    ByVal NumeroDocPagar As String,  _
                    ByVal ParcelaPagar As String,  _
                    ByVal VencimentoPagar As Global.System.Nullable(Of Date),  _
                    ByVal DiasPagar As String,  _
                    ByVal ValorPagar As Global.System.Nullable(Of Double),  _
                    ByVal TotalPagoPagar As Global.System.Nullable(Of Double),  _
                    ByVal ValorDividaPagar As Global.System.Nullable(Of Double),  _
                    ByVal JurosPagar As Global.System.Nullable(Of Double),  _
                    ByVal AcrescimoPagar As Global.System.Nullable(Of Double),  _
                    ByVal DescontoPagar As Global.System.Nullable(Of Double),  _
                    ByVal DescontoPercPagar As Global.System.Nullable(Of Double),  _
                    ByVal ValorApagarPagar As Global.System.Nullable(Of Double),  _
                    ByVal TipoDocPagar As String,  _
                    ByVal HaverPagar As Global.System.Nullable(Of Double),  _
                    ByVal CobrancaPagar As String,  _
                    ByVal DescontoMaxValorPagar As Global.System.Nullable(Of Double),  _
                    ByVal DescontoMaxPercPagar As Global.System.Nullable(Of Double),  _
                    ByVal VendedorPagar As String,  _
                    ByVal ValorFaturaPagar As Global.System.Nullable(Of Double),  _
                    ByVal CaixaPagar As String,  _
                    ByVal UsuarioPagar As String,  _
                    ByVal ComputadorPagar As String,  _
                    ByVal DataPagamentoPagar As String,  _
                    ByVal RecebimentoEmPagar As String,  _
                    ByVal ComissaoPagar As Global.System.Nullable(Of Double),  _
                    ByVal StatusPagar As String,  _
                    ByVal DtDeposito1Pagar As Global.System.Nullable(Of Date),  _
                    ByVal DtDeposito2Pagar As Global.System.Nullable(Of Date),  _
                    ByVal DtCompensaPagar As Global.System.Nullable(Of Date),  _
                    ByVal DtDevolucao1Pagar As Global.System.Nullable(Of Date),  _
                    ByVal DtDevolucao2Pagar As Global.System.Nullable(Of Date),  _
                    ByVal NrGrupoPagar As Global.System.Nullable(Of Integer),  _
                    ByVal NrCotaPagar As Global.System.Nullable(Of Integer),  _
                    ByVal ContratoPagar As Global.System.Nullable(Of Integer),  _
                    ByVal ContaPagar As String,  _
                    ByVal CodBancoPagar As String,  _
                    ByVal BancoPagar As String,  _
                    ByVal AgenciaPagar As String,  _
                    ByVal ContaBancPagar As String,  _
                    ByVal NrChequePagar As String,  _
                    ByVal EmitentePagar As String,  _
                    ByVal ObsCheque As String,  _
                    ByVal DataCobraPagar As Global.System.Nullable(Of Date),  _
                    ByVal TipoCobranca As String,  _
                    ByVal OrigemPagar As String,  _
                    ByVal DividaPagar As String,  _
                    ByVal CodForPagar As Global.System.Nullable(Of Integer),  _
                    ByVal MesesAtrazadosPagar As Global.System.Nullable(Of Double),  _
                    ByVal QuitadaPagar As Global.System.Nullable(Of Boolean),  _
                    ByVal PedidoCompraPagar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ControlePagar As Integer,  _
                    ByVal Original_DataEmissaoPagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_FornEmpresaPagar As String,  _
                    ByVal Original_NumeroDocPagar As String,  _
                    ByVal Original_ParcelaPagar As String,  _
                    ByVal Original_VencimentoPagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiasPagar As String,  _
                    ByVal Original_ValorPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_TotalPagoPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_ValorDividaPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_JurosPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_AcrescimoPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_DescontoPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_DescontoPercPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_ValorApagarPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_TipoDocPagar As String,  _
                    ByVal Original_HaverPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_CobrancaPagar As String,  _
                    ByVal Original_DescontoMaxValorPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_DescontoMaxPercPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_VendedorPagar As String,  _
                    ByVal Original_ValorFaturaPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_CaixaPagar As String,  _
                    ByVal Original_UsuarioPagar As String,  _
                    ByVal Original_ComputadorPagar As String,  _
                    ByVal Original_DataPagamentoPagar As String,  _
                    ByVal Original_RecebimentoEmPagar As String,  _
                    ByVal Original_ComissaoPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_StatusPagar As String,  _
                    ByVal Original_DtDeposito1Pagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_DtDeposito2Pagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_DtCompensaPagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_DtDevolucao1Pagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_DtDevolucao2Pagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_NrGrupoPagar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NrCotaPagar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ContratoPagar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ContaPagar As String,  _
                    ByVal Original_CodBancoPagar As String,  _
                    ByVal Original_BancoPagar As String,  _
                    ByVal Original_AgenciaPagar As String,  _
                    ByVal Original_ContaBancPagar As String,  _
                    ByVal Original_NrChequePagar As String,  _
                    ByVal Original_EmitentePagar As String,  _
                    ByVal Original_ObsCheque As String,  _
                    ByVal Original_DataCobraPagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_TipoCobranca As String,  _
                    ByVal Original_OrigemPagar As String,  _
                    ByVal Original_DividaPagar As String,  _
                    ByVal Original_CodForPagar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MesesAtrazadosPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_QuitadaPagar As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PedidoCompraPagar As Global.System.Nullable(Of Integer),  _
                    ByVal ControlePagar As Integer) As Integer
            If (DataEmissaoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DataEmissaoPagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (FornEmpresaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FornEmpresaPagar,String)
            End If
            If (NumeroDocPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(NumeroDocPagar,String)
            End If
            If (ParcelaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ParcelaPagar,String)
            End If
            If (VencimentoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(VencimentoPagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (DiasPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DiasPagar,String)
            End If
            If (ValorPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ValorPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (TotalPagoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(TotalPagoPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ValorDividaPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ValorDividaPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (JurosPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(JurosPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AcrescimoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AcrescimoPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DescontoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DescontoPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DescontoPercPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DescontoPercPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ValorApagarPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ValorApagarPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (TipoDocPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TipoDocPagar,String)
            End If
            If (HaverPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(HaverPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CobrancaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CobrancaPagar,String)
            End If
            If (DescontoMaxValorPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DescontoMaxValorPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DescontoMaxPercPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DescontoMaxPercPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (VendedorPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(VendedorPagar,String)
            End If
            If (ValorFaturaPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ValorFaturaPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CaixaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CaixaPagar,String)
            End If
            If (UsuarioPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(UsuarioPagar,String)
            End If
            If (ComputadorPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ComputadorPagar,String)
            End If
            If (DataPagamentoPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DataPagamentoPagar,String)
            End If
            If (RecebimentoEmPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(RecebimentoEmPagar,String)
            End If
            If (ComissaoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(ComissaoPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (StatusPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(StatusPagar,String)
            End If
            If (DtDeposito1Pagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DtDeposito1Pagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DtDeposito2Pagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DtDeposito2Pagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DtCompensaPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(DtCompensaPagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DtDevolucao1Pagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(DtDevolucao1Pagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DtDevolucao2Pagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DtDevolucao2Pagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (NrGrupoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(NrGrupoPagar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (NrCotaPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(NrCotaPagar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ContratoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ContratoPagar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ContaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(ContaPagar,String)
            End If
            If (CodBancoPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CodBancoPagar,String)
            End If
            If (BancoPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(BancoPagar,String)
            End If
            If (AgenciaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(AgenciaPagar,String)
            End If
            If (ContaBancPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(ContaBancPagar,String)
            End If
            If (NrChequePagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(NrChequePagar,String)
            End If
            If (EmitentePagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(EmitentePagar,String)
            End If
            If (ObsCheque Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ObsCheque,String)
            End If
            If (DataCobraPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(DataCobraPagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TipoCobranca Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(TipoCobranca,String)
            End If
            If (OrigemPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(OrigemPagar,String)
            End If
            If (DividaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(DividaPagar,String)
            End If
            If (CodForPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(CodForPagar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (MesesAtrazadosPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(MesesAtrazadosPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (QuitadaPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(QuitadaPagar.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (PedidoCompraPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(PedidoCompraPagar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_ControlePagar,Integer)
            If (Original_DataEmissaoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_DataEmissaoPagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_FornEmpresaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_FornEmpresaPagar,String)
            End If
            If (Original_NumeroDocPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_NumeroDocPagar,String)
            End If
            If (Original_ParcelaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_ParcelaPagar,String)
            End If
            If (Original_VencimentoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_VencimentoPagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_DiasPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_DiasPagar,String)
            End If
            If (Original_ValorPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_ValorPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalPagoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_TotalPagoPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_ValorDividaPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_ValorDividaPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_JurosPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_JurosPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_AcrescimoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_AcrescimoPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_DescontoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_DescontoPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_DescontoPercPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_DescontoPercPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_ValorApagarPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_ValorApagarPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_TipoDocPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_TipoDocPagar,String)
            End If
            If (Original_HaverPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_HaverPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_CobrancaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_CobrancaPagar,String)
            End If
            If (Original_DescontoMaxValorPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_DescontoMaxValorPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_DescontoMaxPercPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_DescontoMaxPercPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_VendedorPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_VendedorPagar,String)
            End If
            If (Original_ValorFaturaPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_ValorFaturaPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_CaixaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_CaixaPagar,String)
            End If
            If (Original_UsuarioPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_UsuarioPagar,String)
            End If
            If (Original_ComputadorPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_ComputadorPagar,String)
            End If
            If (Original_DataPagamentoPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_DataPagamentoPagar,String)
            End If
            If (Original_RecebimentoEmPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_RecebimentoEmPagar,String)
            End If
            If (Original_ComissaoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_ComissaoPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_StatusPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_StatusPagar,String)
            End If
            If (Original_DtDeposito1Pagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_DtDeposito1Pagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_DtDeposito2Pagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_DtDeposito2Pagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_DtCompensaPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_DtCompensaPagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_DtDevolucao1Pagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_DtDevolucao1Pagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_DtDevolucao2Pagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_DtDevolucao2Pagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_NrGrupoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_NrGrupoPagar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_NrCotaPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_NrCotaPagar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_ContratoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_ContratoPagar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_ContaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_ContaPagar,String)
            End If
            If (Original_CodBancoPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_CodBancoPagar,String)
            End If
            If (Original_BancoPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_BancoPagar,String)
            End If
            If (Original_AgenciaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_AgenciaPagar,String)
            End If
            If (Original_ContaBancPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_ContaBancPagar,String)
            End If
            If (Original_NrChequePagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_NrChequePagar,String)
            End If
            If (Original_EmitentePagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_EmitentePagar,String)
            End If
            If (Original_ObsCheque Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_ObsCheque,String)
            End If
            If (Original_DataCobraPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_DataCobraPagar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_TipoCobranca Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_TipoCobranca,String)
            End If
            If (Original_OrigemPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_OrigemPagar,String)
            End If
            If (Original_DividaPagar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_DividaPagar,String)
            End If
            If (Original_CodForPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_CodForPagar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_MesesAtrazadosPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_MesesAtrazadosPagar.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_QuitadaPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_QuitadaPagar.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_PedidoCompraPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_PedidoCompraPagar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(ControlePagar,Integer)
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
