Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_CLIENTEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_CLIENTERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_CLIENTERow( _
                    ByVal CodigoCliente As String,  _
                    ByVal NomeCliente As String,  _
                    ByVal EnderecoCliente As String,  _
                    ByVal BairroCliente As String,  _
                    ByVal CidadeCliente As String,  _
                    ByVal EstadoCliente As String,  _
                    ByVal CepCliente As String,  _
                    ByVal TelefoneCliente As String,  _
                    ByVal RefBanCliente As String,  _
                    ByVal DataCadastroCliente As Date,  _
                    ByVal TipoCliente As Integer,  _
                    ByVal VendedorCliente As String,  _
                    ByVal ObsCliente As String,  _
                    ByVal eMailCliente As String,  _
                    ByVal NumCartaoCliente As String,  _
                    ByVal ValidadeCliente As String,  _
                    ByVal CGCCliente As String,  _
                    ByVal LimiteCredCliente As Double,  _
                    ByVal ContatoCliente As String,  _
                    ByVal InscricaoEstadCliente As String,  _
                    ByVal AtividadeCliente As String,  _
                    ByVal FaxCliente As String,  _
                    ByVal FisicaCliente As Boolean,  _
                    ByVal JuridicaCliente As Boolean,  _
                    ByVal IdentidadeCliente As String,  _
                    ByVal CpfCliente As String,  _
                    ByVal NascimentoCliente As Date,  _
                    ByVal FiliacaoCliente As String,  _
                    ByVal ProfissaoCliente As String,  _
                    ByVal FantasiaApelidoCliente As String,  _
                    ByVal UlTvendaCliente As Date,  _
                    ByVal InativoCliente As Boolean,  _
                    ByVal RdMensalCliente As Double,  _
                    ByVal EmpresaCliente As String,  _
                    ByVal DataCobrancaCliente As Date,  _
                    ByVal ComplementoCliente As String,  _
                    ByVal CodRegimeTribCliente As Integer,  _
                    ByVal RegimeTributarioCliente As String,  _
                    ByVal CelularCliente As String,  _
                    ByVal CodMunicipioCliente As Integer,  _
                    ByVal NumeroCliente As String,  _
                    ByVal TipoPrecoCliente As String,  _
                    ByVal CodPaisCliente As Integer,  _
                    ByVal MatriculaConvenioCliente As String,  _
                    ByVal TipoDocCliente As String,  _
                    ByVal DataUltFaturaCliente As Date,  _
                    ByVal LimiteCliente As Decimal,  _
                    ByVal SaldoLimite As Decimal,  _
                    ByVal ReceberCliente As Decimal,  _
                    ByVal RecebidasCliente As Decimal,  _
                    ByVal VencidasCliente As Date,  _
                    ByVal UltimaVendaCliente As Date,  _
                    ByVal DiaPagamentoCliente As Date,  _
                    ByVal TipoPrazoCliente As String,  _
                    ByVal CaixaCliente As String,  _
                    ByVal UsuarioCliente As String,  _
                    ByVal DividaCliente As Decimal,  _
                    ByVal JurosCliente As Decimal,  _
                    ByVal ApagarCliente As Decimal,  _
                    ByVal RecebimentoEmCliente As String,  _
                    ByVal EmitirReciboCliente As Boolean,  _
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
                    ByVal LiberadoCliente As Boolean,  _
                    ByVal BloqueadoPorAtrazoCliente As Boolean,  _
                    ByVal BloqueadoPorAnalizeDeCreditoCliente As Boolean,  _
                    ByVal BloqueadoPorCriterioDaGerenciaCliente As Boolean,  _
                    ByVal DiasPagMensalCliente As Integer,  _
                    ByVal DiasPagVencimentoCliente As Integer,  _
                    ByVal CaminhoDaImagemCliente As String,  _
                    ByVal ConjugueSocioCliente As String,  _
                    ByVal PedidoVendaCliente As Integer,  _
                    ByVal ContratoFichaCliente As String,  _
                    ByVal ValorVencidoCliente As Decimal,  _
                    ByVal MarcCliente As String) As TAB_CLIENTERow
            Dim rowTAB_CLIENTERow As TAB_CLIENTERow = CType(Me.NewRow,TAB_CLIENTERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodigoCliente, NomeCliente, EnderecoCliente, BairroCliente, CidadeCliente, EstadoCliente, CepCliente, TelefoneCliente, RefBanCliente, DataCadastroCliente, TipoCliente, VendedorCliente, ObsCliente, eMailCliente, NumCartaoCliente, ValidadeCliente, CGCCliente, LimiteCredCliente, ContatoCliente, InscricaoEstadCliente, AtividadeCliente, FaxCliente, FisicaCliente, JuridicaCliente, IdentidadeCliente, CpfCliente, NascimentoCliente, FiliacaoCliente, ProfissaoCliente, FantasiaApelidoCliente, UlTvendaCliente, InativoCliente, RdMensalCliente, EmpresaCliente, DataCobrancaCliente, ComplementoCliente, CodRegimeTribCliente, RegimeTributarioCliente, CelularCliente, CodMunicipioCliente, NumeroCliente, TipoPrecoCliente, CodPaisCliente, MatriculaConvenioCliente, TipoDocCliente, DataUltFaturaCliente, LimiteCliente, SaldoLimite, ReceberCliente, RecebidasCliente, VencidasCliente, UltimaVendaCliente, DiaPagamentoCliente, TipoPrazoCliente, CaixaCliente, UsuarioCliente, DividaCliente, JurosCliente, ApagarCliente, RecebimentoEmCliente, EmitirReciboCliente, BancoCliente, AgenciaCliente, ContaCliente, nChequeCliente, EmitenteCliente, DepositoCliente, Devolucao1Cliente, Devolucao2Cliente, RepresentacaoCliente, ImagemCliente, LiberadoCliente, BloqueadoPorAtrazoCliente, BloqueadoPorAnalizeDeCreditoCliente, BloqueadoPorCriterioDaGerenciaCliente, DiasPagMensalCliente, DiasPagVencimentoCliente, CaminhoDaImagemCliente, ConjugueSocioCliente, PedidoVendaCliente, ContratoFichaCliente, ValorVencidoCliente, MarcCliente}
            rowTAB_CLIENTERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_CLIENTERow)
            Return rowTAB_CLIENTERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleCliente(ByVal ControleCliente As Integer) As TAB_CLIENTERow
            Return CType(Me.Rows.Find(New Object() {ControleCliente}),TAB_CLIENTERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_CLIENTEDataTable = CType(MyBase.Clone,TAB_CLIENTEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_CLIENTEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleCliente = MyBase.Columns("ControleCliente")
            Me.columnCodigoCliente = MyBase.Columns("CodigoCliente")
            Me.columnNomeCliente = MyBase.Columns("NomeCliente")
            Me.columnEnderecoCliente = MyBase.Columns("EnderecoCliente")
            Me.columnBairroCliente = MyBase.Columns("BairroCliente")
            Me.columnCidadeCliente = MyBase.Columns("CidadeCliente")
            Me.columnEstadoCliente = MyBase.Columns("EstadoCliente")
            Me.columnCepCliente = MyBase.Columns("CepCliente")
            Me.columnTelefoneCliente = MyBase.Columns("TelefoneCliente")
            Me.columnRefBanCliente = MyBase.Columns("RefBanCliente")
            Me.columnDataCadastroCliente = MyBase.Columns("DataCadastroCliente")
            Me.columnTipoCliente = MyBase.Columns("TipoCliente")
            Me.columnVendedorCliente = MyBase.Columns("VendedorCliente")
            Me.columnObsCliente = MyBase.Columns("ObsCliente")
            Me.columneMailCliente = MyBase.Columns("eMailCliente")
            Me.columnNumCartaoCliente = MyBase.Columns("NumCartaoCliente")
            Me.columnValidadeCliente = MyBase.Columns("ValidadeCliente")
            Me.columnCGCCliente = MyBase.Columns("CGCCliente")
            Me.columnLimiteCredCliente = MyBase.Columns("LimiteCredCliente")
            Me.columnContatoCliente = MyBase.Columns("ContatoCliente")
            Me.columnInscricaoEstadCliente = MyBase.Columns("InscricaoEstadCliente")
            Me.columnAtividadeCliente = MyBase.Columns("AtividadeCliente")
            Me.columnFaxCliente = MyBase.Columns("FaxCliente")
            Me.columnFisicaCliente = MyBase.Columns("FisicaCliente")
            Me.columnJuridicaCliente = MyBase.Columns("JuridicaCliente")
            Me.columnIdentidadeCliente = MyBase.Columns("IdentidadeCliente")
            Me.columnCpfCliente = MyBase.Columns("CpfCliente")
            Me.columnNascimentoCliente = MyBase.Columns("NascimentoCliente")
            Me.columnFiliacaoCliente = MyBase.Columns("FiliacaoCliente")
            Me.columnProfissaoCliente = MyBase.Columns("ProfissaoCliente")
            Me.columnFantasiaApelidoCliente = MyBase.Columns("FantasiaApelidoCliente")
            Me.columnUlTvendaCliente = MyBase.Columns("UlTvendaCliente")
            Me.columnInativoCliente = MyBase.Columns("InativoCliente")
            Me.columnRdMensalCliente = MyBase.Columns("RdMensalCliente")
            Me.columnEmpresaCliente = MyBase.Columns("EmpresaCliente")
            Me.columnDataCobrancaCliente = MyBase.Columns("DataCobrancaCliente")
            Me.columnComplementoCliente = MyBase.Columns("ComplementoCliente")
            Me.columnCodRegimeTribCliente = MyBase.Columns("CodRegimeTribCliente")
            Me.columnRegimeTributarioCliente = MyBase.Columns("RegimeTributarioCliente")
            Me.columnCelularCliente = MyBase.Columns("CelularCliente")
            Me.columnCodMunicipioCliente = MyBase.Columns("CodMunicipioCliente")
            Me.columnNumeroCliente = MyBase.Columns("NumeroCliente")
            Me.columnTipoPrecoCliente = MyBase.Columns("TipoPrecoCliente")
            Me.columnCodPaisCliente = MyBase.Columns("CodPaisCliente")
            Me.columnMatriculaConvenioCliente = MyBase.Columns("MatriculaConvenioCliente")
            Me.columnTipoDocCliente = MyBase.Columns("TipoDocCliente")
            Me.columnDataUltFaturaCliente = MyBase.Columns("DataUltFaturaCliente")
            Me.columnLimiteCliente = MyBase.Columns("LimiteCliente")
            Me.columnSaldoLimite = MyBase.Columns("SaldoLimite")
            Me.columnReceberCliente = MyBase.Columns("ReceberCliente")
            Me.columnRecebidasCliente = MyBase.Columns("RecebidasCliente")
            Me.columnVencidasCliente = MyBase.Columns("VencidasCliente")
            Me.columnUltimaVendaCliente = MyBase.Columns("UltimaVendaCliente")
            Me.columnDiaPagamentoCliente = MyBase.Columns("DiaPagamentoCliente")
            Me.columnTipoPrazoCliente = MyBase.Columns("TipoPrazoCliente")
            Me.columnCaixaCliente = MyBase.Columns("CaixaCliente")
            Me.columnUsuarioCliente = MyBase.Columns("UsuarioCliente")
            Me.columnDividaCliente = MyBase.Columns("DividaCliente")
            Me.columnJurosCliente = MyBase.Columns("JurosCliente")
            Me.columnApagarCliente = MyBase.Columns("ApagarCliente")
            Me.columnRecebimentoEmCliente = MyBase.Columns("RecebimentoEmCliente")
            Me.columnEmitirReciboCliente = MyBase.Columns("EmitirReciboCliente")
            Me.columnBancoCliente = MyBase.Columns("BancoCliente")
            Me.columnAgenciaCliente = MyBase.Columns("AgenciaCliente")
            Me.columnContaCliente = MyBase.Columns("ContaCliente")
            Me.columnnChequeCliente = MyBase.Columns("nChequeCliente")
            Me.columnEmitenteCliente = MyBase.Columns("EmitenteCliente")
            Me.columnDepositoCliente = MyBase.Columns("DepositoCliente")
            Me.columnDevolucao1Cliente = MyBase.Columns("Devolucao1Cliente")
            Me.columnDevolucao2Cliente = MyBase.Columns("Devolucao2Cliente")
            Me.columnRepresentacaoCliente = MyBase.Columns("RepresentacaoCliente")
            Me.columnImagemCliente = MyBase.Columns("ImagemCliente")
            Me.columnLiberadoCliente = MyBase.Columns("LiberadoCliente")
            Me.columnBloqueadoPorAtrazoCliente = MyBase.Columns("BloqueadoPorAtrazoCliente")
            Me.columnBloqueadoPorAnalizeDeCreditoCliente = MyBase.Columns("BloqueadoPorAnalizeDeCreditoCliente")
            Me.columnBloqueadoPorCriterioDaGerenciaCliente = MyBase.Columns("BloqueadoPorCriterioDaGerenciaCliente")
            Me.columnDiasPagMensalCliente = MyBase.Columns("DiasPagMensalCliente")
            Me.columnDiasPagVencimentoCliente = MyBase.Columns("DiasPagVencimentoCliente")
            Me.columnCaminhoDaImagemCliente = MyBase.Columns("CaminhoDaImagemCliente")
            Me.columnConjugueSocioCliente = MyBase.Columns("ConjugueSocioCliente")
            Me.columnPedidoVendaCliente = MyBase.Columns("PedidoVendaCliente")
            Me.columnContratoFichaCliente = MyBase.Columns("ContratoFichaCliente")
            Me.columnValorVencidoCliente = MyBase.Columns("ValorVencidoCliente")
            Me.columnMarcCliente = MyBase.Columns("MarcCliente")
        End Sub
        
    End Class
    
End Class
