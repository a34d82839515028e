Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_PAGARTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal DataEmissaoPagar As Global.System.Nullable(Of Date), ByVal FornEmpresaPagar As String, ByVal NumeroDocPagar As String, ByVal ParcelaPagar As String, ByVal VencimentoPagar As Global.System.Nullable(Of Date), ByVal DiasPagar As String, ByVal ValorPagar As Global.System.Nullable(Of Double), ByVal TotalPagoPagar As Global.System.Nullable(Of Double), ByVal ValorDividaPagar As Global.System.Nullable(Of Double), ByVal JurosPagar As Global.System.Nullable(Of Double), ByVal AcrescimoPagar As Global.System.Nullable(Of Double), ByVal DescontoPagar As Global.System.Nullable(Of Double), ByVal DescontoPercPagar As Global.System.Nullable(Of Double), ByVal ValorApagarPagar As Global.System.Nullable(Of Double), ByVal TipoDocPagar As String, ByVal HaverPagar As Global.System.Nullable(Of Double), ByVal CobrancaPagar As String, ByVal DescontoMaxValorPagar As Global.System.Nullable(Of Double), ByVal DescontoMaxPercPagar As Global.System.Nullable(Of Double), ByVal VendedorPagar As String, ByVal ValorFaturaPagar As Global.System.Nullable(Of Double), ByVal CaixaPagar As String, ByVal UsuarioPagar As String, ByVal ComputadorPagar As String, ByVal DataPagamentoPagar As String, ByVal RecebimentoEmPagar As String, ByVal ComissaoPagar As Global.System.Nullable(Of Double), ByVal StatusPagar As String, ByVal DtDeposito1Pagar As Global.System.Nullable(Of Date), ByVal DtDeposito2Pagar As Global.System.Nullable(Of Date), ByVal DtCompensaPagar As Global.System.Nullable(Of Date), ByVal DtDevolucao1Pagar As Global.System.Nullable(Of Date), ByVal DtDevolucao2Pagar As Global.System.Nullable(Of Date), ByVal NrGrupoPagar As Global.System.Nullable(Of Integer), ByVal NrCotaPagar As Global.System.Nullable(Of Integer), ByVal ContratoPagar As Global.System.Nullable(Of Integer), ByVal ContaPagar As String, ByVal CodBancoPagar As String, ByVal BancoPagar As String, ByVal AgenciaPagar As String, ByVal ContaBancPagar As String, ByVal NrChequePagar As String, ByVal EmitentePagar As String, ByVal ObsCheque As String, ByVal DataCobraPagar As Global.System.Nullable(Of Date), ByVal TipoCobranca As String, ByVal OrigemPagar As String, ByVal DividaPagar As String, ByVal CodForPagar As Global.System.Nullable(Of Integer), ByVal MesesAtrazadosPagar As Global.System.Nullable(Of Double), ByVal QuitadaPagar As Global.System.Nullable(Of Boolean), ByVal PedidoCompraPagar As Global.System.Nullable(Of Integer)) As Integer
            If (DataEmissaoPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DataEmissaoPagar.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (FornEmpresaPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FornEmpresaPagar,String)
            End If
            If (NumeroDocPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(NumeroDocPagar,String)
            End If
            If (ParcelaPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ParcelaPagar,String)
            End If
            If (VencimentoPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(VencimentoPagar.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (DiasPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DiasPagar,String)
            End If
            If (ValorPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ValorPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (TotalPagoPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(TotalPagoPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ValorDividaPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ValorDividaPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (JurosPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(JurosPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AcrescimoPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(AcrescimoPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DescontoPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DescontoPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DescontoPercPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DescontoPercPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ValorApagarPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ValorApagarPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (TipoDocPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(TipoDocPagar,String)
            End If
            If (HaverPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(HaverPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CobrancaPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CobrancaPagar,String)
            End If
            If (DescontoMaxValorPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DescontoMaxValorPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DescontoMaxPercPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DescontoMaxPercPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (VendedorPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(VendedorPagar,String)
            End If
            If (ValorFaturaPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ValorFaturaPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CaixaPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CaixaPagar,String)
            End If
            If (UsuarioPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(UsuarioPagar,String)
            End If
            If (ComputadorPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ComputadorPagar,String)
            End If
            If (DataPagamentoPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DataPagamentoPagar,String)
            End If
            If (RecebimentoEmPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(RecebimentoEmPagar,String)
            End If
            If (ComissaoPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ComissaoPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (StatusPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(StatusPagar,String)
            End If
            If (DtDeposito1Pagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DtDeposito1Pagar.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DtDeposito2Pagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DtDeposito2Pagar.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DtCompensaPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DtCompensaPagar.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DtDevolucao1Pagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DtDevolucao1Pagar.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DtDevolucao2Pagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DtDevolucao2Pagar.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (NrGrupoPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(NrGrupoPagar.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (NrCotaPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(NrCotaPagar.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ContratoPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ContratoPagar.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ContaPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ContaPagar,String)
            End If
            If (CodBancoPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CodBancoPagar,String)
            End If
            If (BancoPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(BancoPagar,String)
            End If
            If (AgenciaPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(AgenciaPagar,String)
            End If
            If (ContaBancPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ContaBancPagar,String)
            End If
            If (NrChequePagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(NrChequePagar,String)
            End If
            If (EmitentePagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(EmitentePagar,String)
            End If
            If (ObsCheque Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ObsCheque,String)
            End If
            If (DataCobraPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DataCobraPagar.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TipoCobranca Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(TipoCobranca,String)
            End If
            If (OrigemPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(OrigemPagar,String)
            End If
            If (DividaPagar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DividaPagar,String)
            End If
            If (CodForPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(CodForPagar.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (MesesAtrazadosPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(MesesAtrazadosPagar.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (QuitadaPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(QuitadaPagar.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (PedidoCompraPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PedidoCompraPagar.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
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
