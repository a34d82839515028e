Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_RECEBERTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert(ByVal DataEmissaoReceber As Global.System.Nullable(Of Date), ByVal ClienteReceber As String, ByVal NumeroDocReceber As String, ByVal ParcelaReceber As String, ByVal VencimentoReceber As Global.System.Nullable(Of Date), ByVal DiasReceber As Global.System.Nullable(Of Integer), ByVal ValorReceber As Global.System.Nullable(Of Double), ByVal TotalPagoReceber As Global.System.Nullable(Of Double), ByVal ValorDividaReceber As Global.System.Nullable(Of Double), ByVal JurosReceber As Global.System.Nullable(Of Double), ByVal AcrescimoReceber As Global.System.Nullable(Of Double), ByVal DescontoReceber As Global.System.Nullable(Of Double), ByVal DescontoPercReceber As Global.System.Nullable(Of Double), ByVal ValorApagarReceber As Global.System.Nullable(Of Double), ByVal TipoDocReceber As String, ByVal HaverReceber As Global.System.Nullable(Of Double), ByVal CobrancaReceber As String, ByVal DescontoMaxValorReceber As Global.System.Nullable(Of Double), ByVal DescontoMaxPercReceber As Global.System.Nullable(Of Double), ByVal VendedorReceber As String, ByVal ValorFaturaReceber As Global.System.Nullable(Of Double), ByVal CaixaReceber As String, ByVal UsuarioReceber As String, ByVal ComputadorReceber As String, ByVal DataPagamentoReceber As String, ByVal RecebimentoEmReceber As String, ByVal ComissaoReceber As Global.System.Nullable(Of Double), ByVal StatusReceber As String, ByVal DtDeposito1Receber As Global.System.Nullable(Of Date), ByVal DtDeposito2Receber As Global.System.Nullable(Of Date), ByVal DtCompensaReceber As Global.System.Nullable(Of Date), ByVal DtDevolucao1Receber As Global.System.Nullable(Of Date), ByVal DtDevolucao2Receber As Global.System.Nullable(Of Date), ByVal NrGrupoReceber As Global.System.Nullable(Of Integer), ByVal NrCotaReceber As Global.System.Nullable(Of Integer), ByVal ContratoReceber As Global.System.Nullable(Of Integer), ByVal ContaReceber As String, ByVal CodBancoReceber As String, ByVal BancoReceber As String, ByVal AgenciaReceber As String, ByVal ContaBancReceber As String, ByVal nChequeReceber As String, ByVal EmitenteReceber As String, ByVal ObsCheque As String, ByVal DataCobraReceber As Global.System.Nullable(Of Date), ByVal TipoCobranca As String, ByVal OrigemReceber As String, ByVal DividaReceber As String, ByVal PedidoVendaReceber As Global.System.Nullable(Of Integer), ByVal MesesAtrazadosReceber As Global.System.Nullable(Of Double), ByVal Quitada As Global.System.Nullable(Of Boolean), ByVal ControleClienteReceber As Global.System.Nullable(Of Integer), ByVal CodClienteReceber As String) As Integer
            If (DataEmissaoReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DataEmissaoReceber.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ClienteReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ClienteReceber,String)
            End If
            If (NumeroDocReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(NumeroDocReceber,String)
            End If
            If (ParcelaReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ParcelaReceber,String)
            End If
            If (VencimentoReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(VencimentoReceber.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (DiasReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DiasReceber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (ValorReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ValorReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (TotalPagoReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(TotalPagoReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ValorDividaReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ValorDividaReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (JurosReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(JurosReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AcrescimoReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(AcrescimoReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DescontoReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DescontoReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DescontoPercReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DescontoPercReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ValorApagarReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ValorApagarReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (TipoDocReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(TipoDocReceber,String)
            End If
            If (HaverReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(HaverReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CobrancaReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CobrancaReceber,String)
            End If
            If (DescontoMaxValorReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DescontoMaxValorReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DescontoMaxPercReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DescontoMaxPercReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (VendedorReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(VendedorReceber,String)
            End If
            If (ValorFaturaReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ValorFaturaReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CaixaReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CaixaReceber,String)
            End If
            If (UsuarioReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(UsuarioReceber,String)
            End If
            If (ComputadorReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ComputadorReceber,String)
            End If
            If (DataPagamentoReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DataPagamentoReceber,String)
            End If
            If (RecebimentoEmReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(RecebimentoEmReceber,String)
            End If
            If (ComissaoReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ComissaoReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (StatusReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(StatusReceber,String)
            End If
            If (DtDeposito1Receber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DtDeposito1Receber.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DtDeposito2Receber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DtDeposito2Receber.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DtCompensaReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DtCompensaReceber.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DtDevolucao1Receber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DtDevolucao1Receber.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DtDevolucao2Receber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DtDevolucao2Receber.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (NrGrupoReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(NrGrupoReceber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (NrCotaReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(NrCotaReceber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ContratoReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ContratoReceber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ContaReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ContaReceber,String)
            End If
            If (CodBancoReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CodBancoReceber,String)
            End If
            If (BancoReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(BancoReceber,String)
            End If
            If (AgenciaReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(AgenciaReceber,String)
            End If
            If (ContaBancReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ContaBancReceber,String)
            End If
            If (nChequeReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(nChequeReceber,String)
            End If
            If (EmitenteReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(EmitenteReceber,String)
            End If
            If (ObsCheque Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ObsCheque,String)
            End If
            If (DataCobraReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DataCobraReceber.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TipoCobranca Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(TipoCobranca,String)
            End If
            If (OrigemReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(OrigemReceber,String)
            End If
            If (DividaReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DividaReceber,String)
            End If
            If (PedidoVendaReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PedidoVendaReceber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (MesesAtrazadosReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(MesesAtrazadosReceber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Quitada.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Quitada.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ControleClienteReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ControleClienteReceber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (CodClienteReceber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(CodClienteReceber,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal DataEmissaoReceber As Global.System.Nullable(Of Date),  _
                    ByVal ClienteReceber As String,  _
                    ByVal NumeroDocReceber As String,  _
                    ByVal ParcelaReceber As String,  _
                    ByVal VencimentoReceber As Global.System.Nullable(Of Date),  _
                    ByVal DiasReceber As Global.System.Nullable(Of Integer),  _
                    ByVal ValorReceber As Global.System.Nullable(Of Double),  _
                    ByVal TotalPagoReceber As Global.System.Nullable(Of Double),  _
                    ByVal ValorDividaReceber As Global.System.Nullable(Of Double),  _
                    ByVal JurosReceber As Global.System.Nullable(Of Double),  _
                    ByVal AcrescimoReceber As Global.System.Nullable(Of Double),  _
                    ByVal DescontoReceber As Global.System.Nullable(Of Double),  _
                    ByVal DescontoPercReceber As Global.System.Nullable(Of Double),  _
                    ByVal ValorApagarReceber As Global.System.Nullable(Of Double),  _
                    ByVal TipoDocReceber As String,  _
                    ByVal HaverReceber As Global.System.Nullable(Of Double),  _
                    ByVal CobrancaReceber As String,  _
                    ByVal DescontoMaxValorReceber As Global.System.Nullable(Of Double),  _
                    ByVal DescontoMaxPercReceber As Global.System.Nullable(Of Double),  _
                    ByVal VendedorReceber As String,  _
                    ByVal ValorFaturaReceber As Global.System.Nullable(Of Double),  _
                    ByVal CaixaReceber As String,  _
                    ByVal UsuarioReceber As String,  _
                    ByVal ComputadorReceber As String,  _
                    ByVal DataPagamentoReceber As String,  _
                    ByVal RecebimentoEmReceber As String,  _
                    ByVal ComissaoReceber As Global.System.Nullable(Of Double),  _
                    ByVal StatusReceber As String,  _
                    ByVal DtDeposito1Receber As Global.System.Nullable(Of Date),  _
                    ByVal DtDeposito2Receber As Global.System.Nullable(Of Date),  _
                    ByVal DtCompensaReceber As Global.System.Nullable(Of Date),  _
                    ByVal DtDevolucao1Receber As Global.System.Nullable(Of Date),  _
                    ByVal DtDevolucao2Receber As Global.System.Nullable(Of Date),  _
                    ByVal NrGrupoReceber As Global.System.Nullable(Of Integer),  _
                    ByVal NrCotaReceber As Global.System.Nullable(Of Integer),  _
                    ByVal ContratoReceber As Global.System.Nullable(Of Integer),  _
                    ByVal ContaReceber As String,  _
                    ByVal CodBancoReceber As String,  _
                    ByVal BancoReceber As String,  _
                    ByVal AgenciaReceber As String,  _
                    ByVal ContaBancReceber As String,  _
                    ByVal nChequeReceber As String,  _
                    ByVal EmitenteReceber As String,  _
                    ByVal ObsCheque As String,  _
                    ByVal DataCobraReceber As Global.System.Nullable(Of Date),  _
                    ByVal TipoCobranca As String,  _
                    ByVal OrigemReceber As String,  _
                    ByVal DividaReceber As String,  _
                    ByVal PedidoVendaReceber As Global.System.Nullable(Of Integer),  _
                    ByVal MesesAtrazadosReceber As Global.System.Nullable(Of Double),  _
                    ByVal Quitada As Global.System.Nullable(Of Boolean),  _
                    ByVal ControleClienteReceber As Global.System.Nullable(Of Integer),  _
                    ByVal CodClienteReceber As String,  _
                    ByVal Original_ControleReceber As Integer,  _
                    ByVal ControleReceber As Integer) As Integer
            If (DataEmissaoReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DataEmissaoReceber.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ClienteReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ClienteReceber,String)
            End If
            If (NumeroDocReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(NumeroDocReceber,String)
            End If
            If (ParcelaReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ParcelaReceber,String)
            End If
            If (VencimentoReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(VencimentoReceber.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (DiasReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DiasReceber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (ValorReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ValorReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (TotalPagoReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(TotalPagoReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ValorDividaReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ValorDividaReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (JurosReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(JurosReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AcrescimoReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AcrescimoReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DescontoReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DescontoReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DescontoPercReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DescontoPercReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ValorApagarReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ValorApagarReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (TipoDocReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TipoDocReceber,String)
            End If
            If (HaverReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(HaverReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CobrancaReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CobrancaReceber,String)
            End If
            If (DescontoMaxValorReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DescontoMaxValorReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DescontoMaxPercReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DescontoMaxPercReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (VendedorReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(VendedorReceber,String)
            End If
            If (ValorFaturaReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ValorFaturaReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CaixaReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CaixaReceber,String)
            End If
            If (UsuarioReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(UsuarioReceber,String)
            End If
            If (ComputadorReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ComputadorReceber,String)
            End If
            If (DataPagamentoReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DataPagamentoReceber,String)
            End If
            If (RecebimentoEmReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(RecebimentoEmReceber,String)
            End If
            If (ComissaoReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(ComissaoReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (StatusReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(StatusReceber,String)
            End If
            If (DtDeposito1Receber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DtDeposito1Receber.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DtDeposito2Receber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DtDeposito2Receber.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DtCompensaReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(DtCompensaReceber.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DtDevolucao1Receber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(DtDevolucao1Receber.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DtDevolucao2Receber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DtDevolucao2Receber.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (NrGrupoReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(NrGrupoReceber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (NrCotaReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(NrCotaReceber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ContratoReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ContratoReceber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ContaReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(ContaReceber,String)
            End If
            If (CodBancoReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CodBancoReceber,String)
            End If
            If (BancoReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(BancoReceber,String)
            End If
            If (AgenciaReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(AgenciaReceber,String)
            End If
            If (ContaBancReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(ContaBancReceber,String)
            End If
            If (nChequeReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(nChequeReceber,String)
            End If
            If (EmitenteReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(EmitenteReceber,String)
            End If
            If (ObsCheque Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ObsCheque,String)
            End If
            If (DataCobraReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(DataCobraReceber.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TipoCobranca Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(TipoCobranca,String)
            End If
            If (OrigemReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(OrigemReceber,String)
            End If
            If (DividaReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(DividaReceber,String)
            End If
            If (PedidoVendaReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(PedidoVendaReceber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (MesesAtrazadosReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(MesesAtrazadosReceber.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Quitada.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Quitada.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ControleClienteReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ControleClienteReceber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (CodClienteReceber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(CodClienteReceber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_ControleReceber,Integer)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(ControleReceber,Integer)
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
