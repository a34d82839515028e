Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_CLIENTETableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default._OBSATOConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ControleCliente, CodigoCliente, NomeCliente, EnderecoCliente, Bai"& _ 
                "rroCliente, CidadeCliente, EstadoCliente, CepCliente, TelefoneCliente, RefBanCli"& _ 
                "ente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DataCadastroCliente, TipoCli"& _ 
                "ente, VendedorCliente, ObsCliente, eMailCliente, NumCartaoCliente, ValidadeClien"& _ 
                "te, CGCCliente, LimiteCredCliente, ContatoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         InscricaoEstadCliente"& _ 
                ", AtividadeCliente, FaxCliente, FisicaCliente, JuridicaCliente, IdentidadeCliente"& _ 
                ", CpfCliente, NascimentoCliente, FiliacaoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Profi"& _ 
                "ssaoCliente, FantasiaApelidoCliente, UlTvendaCliente, InativoCliente, RdMensalCl"& _ 
                "iente, EmpresaCliente, DataCobrancaCliente, ComplementoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " CodRegimeTribCliente, RegimeTributarioCliente, CelularCliente, CodMunicipioClien"& _ 
                "te, NumeroCliente, TipoPrecoCliente, CodPaisCliente, MatriculaConvenioCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  TipoDocCliente, DataUltFaturaCliente, LimiteCliente, SaldoLimite, Rece"& _ 
                "berCliente, RecebidasCliente, VencidasCliente, UltimaVendaCliente, DiaPagamentoCl"& _ 
                "iente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TipoPrazoCliente, CaixaCliente, UsuarioClient"& _ 
                "e, DividaCliente, JurosCliente, ApagarCliente, RecebimentoEmCliente, EmitirReciboC"& _ 
                "liente, BancoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AgenciaCliente, ContaCliente, nChequeCliente, Emiten"& _ 
                "teCliente, DepositoCliente, Devolucao1Cliente, Devolucao2Cliente, RepresentacaoC"& _ 
                "liente, ImagemCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         LiberadoCliente, BloqueadoPorAtr"& _ 
                "azoCliente, BloqueadoPorAnalizeDeCreditoCliente, BloqueadoPorCriterioDaGerenciaCl"& _ 
                "iente, DiasPagMensalCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DiasPagVencimentoCliente, Caminh"& _ 
                "oDaImagemCliente, ConjugueSocioCliente, PedidoVendaCliente, ContratoFichaCliente,"& _ 
                " ValorVencidoCliente, MarcCliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            TAB_CLIENTE"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text

            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        ControleCliente, CodigoCliente, NomeCliente, EnderecoCliente, Bai"& _ 
                "rroCliente, CidadeCliente, EstadoCliente, CepCliente, TelefoneCliente, RefBanCli"& _ 
                "ente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DataCadastroCliente, TipoCli"& _ 
                "ente, VendedorCliente, ObsCliente, eMailCliente, NumCartaoCliente, ValidadeClien"& _ 
                "te, CGCCliente, LimiteCredCliente, ContatoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         InscricaoEstadCliente"& _ 
                ", AtividadeCliente, FaxCliente, FisicaCliente, JuridicaCliente, IdentidadeCliente"& _ 
                ", CpfCliente, NascimentoCliente, FiliacaoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Profi"& _ 
                "ssaoCliente, FantasiaApelidoCliente, UlTvendaCliente, InativoCliente, RdMensalCl"& _ 
                "iente, EmpresaCliente, DataCobrancaCliente, ComplementoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " CodRegimeTribCliente, RegimeTributarioCliente, CelularCliente, CodMunicipioClien"& _ 
                "te, NumeroCliente, TipoPrecoCliente, CodPaisCliente, MatriculaConvenioCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  TipoDocCliente, DataUltFaturaCliente, LimiteCliente, SaldoLimite, Rece"& _ 
                "berCliente, RecebidasCliente, VencidasCliente, UltimaVendaCliente, DiaPagamentoCl"& _ 
                "iente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TipoPrazoCliente, CaixaCliente, UsuarioClient"& _ 
                "e, DividaCliente, JurosCliente, ApagarCliente, RecebimentoEmCliente, EmitirReciboC"& _ 
                "liente, BancoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AgenciaCliente, ContaCliente, nChequeCliente, Emiten"& _ 
                "teCliente, DepositoCliente, Devolucao1Cliente, Devolucao2Cliente, RepresentacaoC"& _ 
                "liente, ImagemCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         LiberadoCliente, BloqueadoPorAtr"& _ 
                "azoCliente, BloqueadoPorAnalizeDeCreditoCliente, BloqueadoPorCriterioDaGerenciaCl"& _ 
                "iente, DiasPagMensalCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DiasPagVencimentoCliente, Caminh"& _ 
                "oDaImagemCliente, ConjugueSocioCliente, PedidoVendaCliente, ContratoFichaCliente,"& _ 
                " ValorVencidoCliente, MarcCliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            TAB_CLIENT"& _ 
                "E where codigocliente = @codigo"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codigo", Global.System.Data.SqlDbType.VarChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))

            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        ControleCliente, CodigoCliente, NomeCliente, EnderecoCliente, Bai"& _ 
                "rroCliente, CidadeCliente, EstadoCliente, CepCliente, TelefoneCliente, RefBanCli"& _ 
                "ente, DataCadastroCliente, TipoCliente, VendedorCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ObsCliente, eMailCliente, NumCartaoCliente, V"& _ 
                "alidadeCliente, CGCCliente, LimiteCredCliente, ContatoCliente, InscricaoEstadClie"& _ 
                "nte, AtividadeCliente, FaxCliente, FisicaCliente, JuridicaCliente, IdentidadeClie"& _ 
                "nte, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CpfCliente, NascimentoCliente, FiliacaoClien"& _ 
                "te, ProfissaoCliente, FantasiaApelidoCliente, UlTvendaCliente, InativoCliente, Rd"& _ 
                "MensalCliente, EmpresaCliente, DataCobrancaCliente, ComplementoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CodRe"& _ 
                "gimeTribCliente, RegimeTributarioCliente, CelularCliente, CodMunicipioCliente, Nu"& _ 
                "meroCliente, TipoPrecoCliente, CodPaisCliente, MatriculaConvenioCliente, TipoDocC"& _ 
                "liente, DataUltFaturaCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         LimiteCliente, SaldoLimite, ReceberClient"& _ 
                "e, RecebidasCliente, VencidasCliente, UltimaVendaCliente, DiaPagamentoCliente, Ti"& _ 
                "poPrazoCliente, CaixaCliente, UsuarioCliente, DividaCliente, JurosCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         A"& _ 
                "pagarCliente, RecebimentoEmCliente, EmitirReciboCliente, BancoCliente, AgenciaCli"& _ 
                "ente, ContaCliente, nChequeCliente, EmitenteCliente, DepositoCliente, Devolucao1C"& _ 
                "liente, Devolucao2Cliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RepresentacaoCliente, ImagemCliente, Lib"& _ 
                "eradoCliente, BloqueadoPorAtrazoCliente, BloqueadoPorAnalizeDeCreditoCliente, Blo"& _ 
                "queadoPorCriterioDaGerenciaCliente, DiasPagMensalCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DiasPagVen"& _ 
                "cimentoCliente, CaminhoDaImagemCliente, ConjugueSocioCliente, PedidoVendaCliente,"& _ 
                " ContratoFichaCliente, ValorVencidoCliente, MarcCliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "         TAB_CLIENTE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Controle"& _ 
                "Cliente = @ControleCliente)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControleCliente", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        ControleCliente, CodigoCliente, NomeCliente, EnderecoCliente, Bai"& _ 
                "rroCliente, CidadeCliente, EstadoCliente, CepCliente, TelefoneCliente, RefBanCli"& _ 
                "ente, DataCadastroCliente, TipoCliente, VendedorCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ObsCliente, eMailCliente, NumCartaoCliente, V"& _ 
                "alidadeCliente, CGCCliente, LimiteCredCliente, ContatoCliente, InscricaoEstadClie"& _ 
                "nte, AtividadeCliente, FaxCliente, FisicaCliente, JuridicaCliente, IdentidadeClie"& _ 
                "nte, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CpfCliente, NascimentoCliente, FiliacaoClien"& _ 
                "te, ProfissaoCliente, FantasiaApelidoCliente, UlTvendaCliente, InativoCliente, Rd"& _ 
                "MensalCliente, EmpresaCliente, DataCobrancaCliente, ComplementoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CodRe"& _ 
                "gimeTribCliente, RegimeTributarioCliente, CelularCliente, CodMunicipioCliente, Nu"& _ 
                "meroCliente, TipoPrecoCliente, CodPaisCliente, MatriculaConvenioCliente, TipoDocC"& _ 
                "liente, DataUltFaturaCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         LimiteCliente, SaldoLimite, ReceberClient"& _ 
                "e, RecebidasCliente, VencidasCliente, UltimaVendaCliente, DiaPagamentoCliente, Ti"& _ 
                "poPrazoCliente, CaixaCliente, UsuarioCliente, DividaCliente, JurosCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         A"& _ 
                "pagarCliente, RecebimentoEmCliente, EmitirReciboCliente, BancoCliente, AgenciaCli"& _ 
                "ente, ContaCliente, nChequeCliente, EmitenteCliente, DepositoCliente, Devolucao1C"& _ 
                "liente, Devolucao2Cliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RepresentacaoCliente, ImagemCliente, Lib"& _ 
                "eradoCliente, BloqueadoPorAtrazoCliente, BloqueadoPorAnalizeDeCreditoCliente, Blo"& _ 
                "queadoPorCriterioDaGerenciaCliente, DiasPagMensalCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DiasPagVen"& _ 
                "cimentoCliente, CaminhoDaImagemCliente, ConjugueSocioCliente, PedidoVendaCliente,"& _ 
                " ContratoFichaCliente, ValorVencidoCliente, MarcCliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "         TAB_CLIENTE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY ControleClient"& _ 
                "e DESC"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        ControleCliente, CodigoCliente, NomeCliente, EnderecoCliente, Bai"& _ 
                "rroCliente, CidadeCliente, EstadoCliente, CepCliente, TelefoneCliente, RefBanCli"& _ 
                "ente, DataCadastroCliente, TipoCliente, VendedorCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ObsCliente, eMailCliente, NumCartaoCliente, V"& _ 
                "alidadeCliente, CGCCliente, LimiteCredCliente, ContatoCliente, InscricaoEstadClie"& _ 
                "nte, AtividadeCliente, FaxCliente, FisicaCliente, JuridicaCliente, IdentidadeClie"& _ 
                "nte, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CpfCliente, NascimentoCliente, FiliacaoClien"& _ 
                "te, ProfissaoCliente, FantasiaApelidoCliente, UlTvendaCliente, InativoCliente, Rd"& _ 
                "MensalCliente, EmpresaCliente, DataCobrancaCliente, ComplementoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CodRe"& _ 
                "gimeTribCliente, RegimeTributarioCliente, CelularCliente, CodMunicipioCliente, Nu"& _ 
                "meroCliente, TipoPrecoCliente, CodPaisCliente, MatriculaConvenioCliente, TipoDocC"& _ 
                "liente, DataUltFaturaCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         LimiteCliente, SaldoLimite, ReceberClient"& _ 
                "e, RecebidasCliente, VencidasCliente, UltimaVendaCliente, DiaPagamentoCliente, Ti"& _ 
                "poPrazoCliente, CaixaCliente, UsuarioCliente, DividaCliente, JurosCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         A"& _ 
                "pagarCliente, RecebimentoEmCliente, EmitirReciboCliente, BancoCliente, AgenciaCli"& _ 
                "ente, ContaCliente, nChequeCliente, EmitenteCliente, DepositoCliente, Devolucao1C"& _ 
                "liente, Devolucao2Cliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RepresentacaoCliente, ImagemCliente, Lib"& _ 
                "eradoCliente, BloqueadoPorAtrazoCliente, BloqueadoPorAnalizeDeCreditoCliente, Blo"& _ 
                "queadoPorCriterioDaGerenciaCliente, DiasPagMensalCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DiasPagVen"& _ 
                "cimentoCliente, CaminhoDaImagemCliente, ConjugueSocioCliente, PedidoVendaCliente,"& _ 
                " ContratoFichaCliente, ValorVencidoCliente, MarcCliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "         TAB_CLIENTE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (NomeClient"& _ 
                "e LIKE + '%' + @NomeCliente + '%')"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeCliente", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As _OBSATODataSet.TAB_CLIENTEDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As _OBSATODataSet.TAB_CLIENTEDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As _OBSATODataSet.TAB_CLIENTEDataTable = New _OBSATODataSet.TAB_CLIENTEDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCodigo(ByVal dataTable As _OBSATODataSet.TAB_CLIENTEDataTable, ByVal codigo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (codigo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codigo,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy3(ByVal codigo As String) As _OBSATODataSet.TAB_CLIENTEDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (codigo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codigo,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_CLIENTEDataTable = New _OBSATODataSet.TAB_CLIENTEDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillControle(ByVal dataTable As _OBSATODataSet.TAB_CLIENTEDataTable, ByVal ControleCliente As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ControleCliente,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal ControleCliente As Integer) As _OBSATODataSet.TAB_CLIENTEDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ControleCliente,Integer)
            Dim dataTable As _OBSATODataSet.TAB_CLIENTEDataTable = New _OBSATODataSet.TAB_CLIENTEDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillDesc(ByVal dataTable As _OBSATODataSet.TAB_CLIENTEDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2() As _OBSATODataSet.TAB_CLIENTEDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Dim dataTable As _OBSATODataSet.TAB_CLIENTEDataTable = New _OBSATODataSet.TAB_CLIENTEDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillNomeLikeCliente(ByVal dataTable As _OBSATODataSet.TAB_CLIENTEDataTable, ByVal NomeCliente As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (NomeCliente Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NomeCliente,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1(ByVal NomeCliente As String) As _OBSATODataSet.TAB_CLIENTEDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (NomeCliente Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NomeCliente,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_CLIENTEDataTable = New _OBSATODataSet.TAB_CLIENTEDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As _OBSATODataSet.TAB_CLIENTEDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As _OBSATODataSet) As Integer
            Return Me.Adapter.Update(dataSet, "TAB_CLIENTE")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
