Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_FORNECEDORTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal CodigoFor As String,  _
                    ByVal EmpresaFor As String,  _
                    ByVal ContatoFor As String,  _
                    ByVal EnderecoFor As String,  _
                    ByVal BairroFor As String,  _
                    ByVal CidadeFor As String,  _
                    ByVal EstadoFor As String,  _
                    ByVal CEPFor As String,  _
                    ByVal TelefoneFor As String,  _
                    ByVal FaxFor As String,  _
                    ByVal RefBanFor As String,  _
                    ByVal CGCFor As String,  _
                    ByVal InscEstadFor As String,  _
                    ByVal DataFor As Global.System.Nullable(Of Date),  _
                    ByVal ObsFor As String,  _
                    ByVal eMailFor As String,  _
                    ByVal FantasiaApelidoFor As String,  _
                    ByVal TipoFisicaFor As Global.System.Nullable(Of Boolean),  _
                    ByVal UltimaCompraFor As Global.System.Nullable(Of Date),  _
                    ByVal ValorUltCompraFor As Global.System.Nullable(Of Double),  _
                    ByVal DiaPagamentoFor As Global.System.Nullable(Of Date),  _
                    ByVal TipoPrazoFor As String,  _
                    ByVal CodMunicipioFor As Global.System.Nullable(Of Integer),  _
                    ByVal PlacaFor As String,  _
                    ByVal PlacaUFFor As String,  _
                    ByVal ANTTFor As String,  _
                    ByVal NumeroFor As String,  _
                    ByVal CodPaisFor As Global.System.Nullable(Of Integer),  _
                    ByVal CelularFor As String,  _
                    ByVal Celular2For As String,  _
                    ByVal Contato2For As String,  _
                    ByVal WebSiteFor As String,  _
                    ByVal NomeFor As String,  _
                    ByVal LimiteFor As Global.System.Nullable(Of Double),  _
                    ByVal SaldoLimiteFor As Global.System.Nullable(Of Double),  _
                    ByVal ApagarFor As Global.System.Nullable(Of Double),  _
                    ByVal PagasFor As Global.System.Nullable(Of Double),  _
                    ByVal VencidasFor As Global.System.Nullable(Of Double),  _
                    ByVal CaixaFor As String,  _
                    ByVal UsuarioFor As String,  _
                    ByVal DividaFor As Global.System.Nullable(Of Double),  _
                    ByVal JurosFor As Global.System.Nullable(Of Double),  _
                    ByVal ApagarPagarFor As Global.System.Nullable(Of Double),  _
                    ByVal NaoSelecFor As Global.System.Nullable(Of Double),  _
                    ByVal DividaSelectFor As Global.System.Nullable(Of Double),  _
                    ByVal JurosSelectFor As Global.System.Nullable(Of Double),  _
                    ByVal AbatJurosSelectFor As Global.System.Nullable(Of Double),  _
                    ByVal SubTotalSelecFor As Global.System.Nullable(Of Double),  _
                    ByVal DescSelectFor As Global.System.Nullable(Of Double),  _
                    ByVal AcrescSelecFor As Global.System.Nullable(Of Double),  _
                    ByVal PagamentoEmFor As String,  _
                    ByVal EmitirRecFor As Global.System.Nullable(Of Boolean),  _
                    ByVal BancoFor As String,  _
                    ByVal AgenciaFor As String,  _
                    ByVal ContaFor As String,  _
                    ByVal NchequeFor As String,  _
                    ByVal EmitenteFor As String,  _
                    ByVal DepositoFor As String,  _
                    ByVal Devolucao1for As String,  _
                    ByVal Devolucao2for As String,  _
                    ByVal RepresentacaoFor As String,  _
                    ByVal ApagarSelecFor As Global.System.Nullable(Of Double),  _
                    ByVal TrocoSelecFor As Global.System.Nullable(Of Double),  _
                    ByVal ImagemFor As Global.System.Nullable(Of Double),  _
                    ByVal ValorPagoSelecFor As Global.System.Nullable(Of Double),  _
                    ByVal PedidoCompraFor As Global.System.Nullable(Of Integer)) As Integer
            If (CodigoFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodigoFor,String)
            End If
            If (EmpresaFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(EmpresaFor,String)
            End If
            If (ContatoFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ContatoFor,String)
            End If
            If (EnderecoFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(EnderecoFor,String)
            End If
            If (BairroFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(BairroFor,String)
            End If
            If (CidadeFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CidadeFor,String)
            End If
            If (EstadoFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(EstadoFor,String)
            End If
            If (CEPFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CEPFor,String)
            End If
            If (TelefoneFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(TelefoneFor,String)
            End If
            If (FaxFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(FaxFor,String)
            End If
            If (RefBanFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(RefBanFor,String)
            End If
            If (CGCFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CGCFor,String)
            End If
            If (InscEstadFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(InscEstadFor,String)
            End If
            If (DataFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DataFor.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ObsFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ObsFor,String)
            End If
            If (eMailFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(eMailFor,String)
            End If
            If (FantasiaApelidoFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(FantasiaApelidoFor,String)
            End If
            If (TipoFisicaFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(TipoFisicaFor.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (UltimaCompraFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(UltimaCompraFor.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ValorUltCompraFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ValorUltCompraFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DiaPagamentoFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(DiaPagamentoFor.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (TipoPrazoFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(TipoPrazoFor,String)
            End If
            If (CodMunicipioFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CodMunicipioFor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PlacaFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PlacaFor,String)
            End If
            If (PlacaUFFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PlacaUFFor,String)
            End If
            If (ANTTFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ANTTFor,String)
            End If
            If (NumeroFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(NumeroFor,String)
            End If
            If (CodPaisFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CodPaisFor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (CelularFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(CelularFor,String)
            End If
            If (Celular2For Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Celular2For,String)
            End If
            If (Contato2For Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Contato2For,String)
            End If
            If (WebSiteFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(WebSiteFor,String)
            End If
            If (NomeFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(NomeFor,String)
            End If
            If (LimiteFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(LimiteFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SaldoLimiteFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SaldoLimiteFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ApagarFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ApagarFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (PagasFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PagasFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (VencidasFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(VencidasFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (CaixaFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(CaixaFor,String)
            End If
            If (UsuarioFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(UsuarioFor,String)
            End If
            If (DividaFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DividaFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (JurosFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(JurosFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ApagarPagarFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ApagarPagarFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (NaoSelecFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(NaoSelecFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DividaSelectFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DividaSelectFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (JurosSelectFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(JurosSelectFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (AbatJurosSelectFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(AbatJurosSelectFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (SubTotalSelecFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SubTotalSelecFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (DescSelectFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DescSelectFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (AcrescSelecFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(AcrescSelecFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PagamentoEmFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PagamentoEmFor,String)
            End If
            If (EmitirRecFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(EmitirRecFor.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (BancoFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(BancoFor,String)
            End If
            If (AgenciaFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(AgenciaFor,String)
            End If
            If (ContaFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ContaFor,String)
            End If
            If (NchequeFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(NchequeFor,String)
            End If
            If (EmitenteFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(EmitenteFor,String)
            End If
            If (DepositoFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(DepositoFor,String)
            End If
            If (Devolucao1for Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Devolucao1for,String)
            End If
            If (Devolucao2for Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Devolucao2for,String)
            End If
            If (RepresentacaoFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(RepresentacaoFor,String)
            End If
            If (ApagarSelecFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ApagarSelecFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (TrocoSelecFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(TrocoSelecFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ImagemFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ImagemFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ValorPagoSelecFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(ValorPagoSelecFor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (PedidoCompraFor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(PedidoCompraFor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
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
