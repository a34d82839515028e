Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_CLIENTETableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal CodigoCliente As String,  _
                    ByVal NomeCliente As String,  _
                    ByVal EnderecoCliente As String,  _
                    ByVal BairroCliente As String,  _
                    ByVal CidadeCliente As String,  _
                    ByVal EstadoCliente As String,  _
                    ByVal CepCliente As String,  _
                    ByVal TelefoneCliente As String,  _
                    ByVal RefBanCliente As String,  _
                    ByVal DataCadastroCliente As Global.System.Nullable(Of Date),  _
                    ByVal TipoCliente As Global.System.Nullable(Of Integer),  _
                    ByVal VendedorCliente As String,  _
                    ByVal ObsCliente As String,  _
                    ByVal eMailCliente As String,  _
                    ByVal NumCartaoCliente As String,  _
                    ByVal ValidadeCliente As String,  _
                    ByVal CGCCliente As String,  _
                    ByVal LimiteCredCliente As Global.System.Nullable(Of Double),  _
                    ByVal ContatoCliente As String,  _
                    ByVal InscricaoEstadCliente As String,  _
                    ByVal AtividadeCliente As String,  _
                    ByVal FaxCliente As String,  _
                    ByVal FisicaCliente As Global.System.Nullable(Of Boolean),  _
                    ByVal JuridicaCliente As Global.System.Nullable(Of Boolean),  _
                    ByVal IdentidadeCliente As String,  _
                    ByVal CpfCliente As String,  _
                    ByVal NascimentoCliente As Global.System.Nullable(Of Date),  _
                    ByVal FiliacaoCliente As String,  _
                    ByVal ProfissaoCliente As String,  _
                    ByVal FantasiaApelidoCliente As String,  _
                    ByVal UlTvendaCliente As Global.System.Nullable(Of Date),  _
                    ByVal InativoCliente As Global.System.Nullable(Of Boolean),  _
                    ByVal RdMensalCliente As Global.System.Nullable(Of Double),  _
                    ByVal EmpresaCliente As String,  _
                    ByVal DataCobrancaCliente As Global.System.Nullable(Of Date),  _
                    ByVal ComplementoCliente As String,  _
                    ByVal CodRegimeTribCliente As Global.System.Nullable(Of Integer),  _
                    ByVal RegimeTributarioCliente As String,  _
                    ByVal CelularCliente As String,  _
                    ByVal CodMunicipioCliente As Global.System.Nullable(Of Integer),  _
                    ByVal NumeroCliente As String,  _
                    ByVal TipoPrecoCliente As String,  _
                    ByVal CodPaisCliente As Global.System.Nullable(Of Integer),  _
                    ByVal MatriculaConvenioCliente As String,  _
                    ByVal TipoDocCliente As String,  _
                    ByVal DataUltFaturaCliente As Global.System.Nullable(Of Date),  _
                    ByVal LimiteCliente As Global.System.Nullable(Of Decimal),  _
                    ByVal SaldoLimite As Global.System.Nullable(Of Decimal),  _
                    ByVal ReceberCliente As Global.System.Nullable(Of Decimal),  _
                    ByVal RecebidasCliente As Global.System.Nullable(Of Decimal),  _
                    ByVal VencidasCliente As Global.System.Nullable(Of Date),  _
                    ByVal UltimaVendaCliente As Global.System.Nullable(Of Date),  _
                    ByVal DiaPagamentoCliente As Global.System.Nullable(Of Date),  _
                    ByVal TipoPrazoCliente As String,  _
                    ByVal CaixaCliente As String,  _
                    ByVal UsuarioCliente As String,  _
                    ByVal DividaCliente As Global.System.Nullable(Of Decimal),  _
                    ByVal JurosCliente As Global.System.Nullable(Of Decimal),  _
                    ByVal ApagarCliente As Global.System.Nullable(Of Decimal),  _
                    ByVal RecebimentoEmCliente As String,  _
                    ByVal EmitirReciboCliente As Global.System.Nullable(Of Boolean),  _
                    ByVal BancoCliente As String,  _
                    ByVal AgenciaCliente As String,  _
                    ByVal ContaCliente As String,  _
                    ByVal nChequeCliente As String,  _
                    ByVal EmitenteCliente As String,  _
                    ByVal DepositoCliente As String,  _
                    ByVal Devolucao1Cliente As String,  _
                    ByVal Devolucao2Cliente As String,  _
                    ByVal RepresentacaoCliente As String,  _
                    ByVal ImagemCliente() As Byte,  _
                    ByVal LiberadoCliente As Global.System.Nullable(Of Boolean),  _
                    ByVal BloqueadoPorAtrazoCliente As Global.System.Nullable(Of Boolean),  _
                    ByVal BloqueadoPorAnalizeDeCreditoCliente As Global.System.Nullable(Of Boolean),  _
                    ByVal BloqueadoPorCriterioDaGerenciaCliente As Global.System.Nullable(Of Boolean),  _
                    ByVal DiasPagMensalCliente As Global.System.Nullable(Of Integer),  _
                    ByVal DiasPagVencimentoCliente As Global.System.Nullable(Of Integer),  _
                    ByVal CaminhoDaImagemCliente As String,  _
                    ByVal ConjugueSocioCliente As String,  _
                    ByVal PedidoVendaCliente As Global.System.Nullable(Of Integer),  _
                    ByVal ContratoFichaCliente As String,  _
                    ByVal ValorVencidoCliente As Global.System.Nullable(Of Decimal),  _
                    ByVal MarcCliente As String) As Integer
            If (CodigoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodigoCliente,String)
            End If
            If (NomeCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NomeCliente,String)
            End If
            If (EnderecoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(EnderecoCliente,String)
            End If
            If (BairroCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BairroCliente,String)
            End If
            If (CidadeCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CidadeCliente,String)
            End If
            If (EstadoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(EstadoCliente,String)
            End If
            If (CepCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CepCliente,String)
            End If
            If (TelefoneCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(TelefoneCliente,String)
            End If
            If (RefBanCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(RefBanCliente,String)
            End If
            If (DataCadastroCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DataCadastroCliente.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (TipoCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TipoCliente.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (VendedorCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(VendedorCliente,String)
            End If
            If (ObsCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ObsCliente,String)
            End If
            If (eMailCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(eMailCliente,String)
            End If
            If (NumCartaoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(NumCartaoCliente,String)
            End If
            If (ValidadeCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ValidadeCliente,String)
            End If
            If (CGCCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CGCCliente,String)
            End If
            If (LimiteCredCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(LimiteCredCliente.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ContatoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ContatoCliente,String)
            End If
            If (InscricaoEstadCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(InscricaoEstadCliente,String)
            End If
            If (AtividadeCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(AtividadeCliente,String)
            End If
            If (FaxCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(FaxCliente,String)
            End If
            If (FisicaCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(FisicaCliente.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (JuridicaCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(JuridicaCliente.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (IdentidadeCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(IdentidadeCliente,String)
            End If
            If (CpfCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CpfCliente,String)
            End If
            If (NascimentoCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(NascimentoCliente.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (FiliacaoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(FiliacaoCliente,String)
            End If
            If (ProfissaoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ProfissaoCliente,String)
            End If
            If (FantasiaApelidoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(FantasiaApelidoCliente,String)
            End If
            If (UlTvendaCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(UlTvendaCliente.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (InativoCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(InativoCliente.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (RdMensalCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(RdMensalCliente.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (EmpresaCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(EmpresaCliente,String)
            End If
            If (DataCobrancaCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DataCobrancaCliente.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ComplementoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ComplementoCliente,String)
            End If
            If (CodRegimeTribCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CodRegimeTribCliente.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (RegimeTributarioCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(RegimeTributarioCliente,String)
            End If
            If (CelularCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(CelularCliente,String)
            End If
            If (CodMunicipioCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(CodMunicipioCliente.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (NumeroCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(NumeroCliente,String)
            End If
            If (TipoPrecoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(TipoPrecoCliente,String)
            End If
            If (CodPaisCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(CodPaisCliente.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (MatriculaConvenioCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(MatriculaConvenioCliente,String)
            End If
            If (TipoDocCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(TipoDocCliente,String)
            End If
            If (DataUltFaturaCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DataUltFaturaCliente.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (LimiteCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(LimiteCliente.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (SaldoLimite.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SaldoLimite.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ReceberCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ReceberCliente.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (RecebidasCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(RecebidasCliente.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (VencidasCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(VencidasCliente.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (UltimaVendaCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(UltimaVendaCliente.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (DiaPagamentoCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DiaPagamentoCliente.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (TipoPrazoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(TipoPrazoCliente,String)
            End If
            If (CaixaCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(CaixaCliente,String)
            End If
            If (UsuarioCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(UsuarioCliente,String)
            End If
            If (DividaCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(DividaCliente.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (JurosCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(JurosCliente.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ApagarCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ApagarCliente.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (RecebimentoEmCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(RecebimentoEmCliente,String)
            End If
            If (EmitirReciboCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(EmitirReciboCliente.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (BancoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(BancoCliente,String)
            End If
            If (AgenciaCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(AgenciaCliente,String)
            End If
            If (ContaCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ContaCliente,String)
            End If
            If (nChequeCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(nChequeCliente,String)
            End If
            If (EmitenteCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(EmitenteCliente,String)
            End If
            If (DepositoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(DepositoCliente,String)
            End If
            If (Devolucao1Cliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(Devolucao1Cliente,String)
            End If
            If (Devolucao2Cliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Devolucao2Cliente,String)
            End If
            If (RepresentacaoCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(RepresentacaoCliente,String)
            End If
            If (ImagemCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(ImagemCliente,Byte())
            End If
            If (LiberadoCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(LiberadoCliente.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (BloqueadoPorAtrazoCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(BloqueadoPorAtrazoCliente.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (BloqueadoPorAnalizeDeCreditoCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(BloqueadoPorAnalizeDeCreditoCliente.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (BloqueadoPorCriterioDaGerenciaCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(BloqueadoPorCriterioDaGerenciaCliente.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (DiasPagMensalCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(DiasPagMensalCliente.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (DiasPagVencimentoCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(DiasPagVencimentoCliente.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (CaminhoDaImagemCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(CaminhoDaImagemCliente,String)
            End If
            If (ConjugueSocioCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(ConjugueSocioCliente,String)
            End If
            If (PedidoVendaCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(PedidoVendaCliente.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (ContratoFichaCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(ContratoFichaCliente,String)
            End If
            If (ValorVencidoCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(ValorVencidoCliente.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (MarcCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(MarcCliente,String)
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
