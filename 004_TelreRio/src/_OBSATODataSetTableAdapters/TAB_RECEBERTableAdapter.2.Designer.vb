Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_RECEBERTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default._OBSATOConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(12) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ControleReceber, DataEmissaoReceber, ClienteReceber, NumeroDocReceber"& _ 
                ", ParcelaReceber, VencimentoReceber, DiasReceber, ValorReceber, TotalPagoRecebe"& _ 
                "r, ValorDividaReceber, JurosReceber, AcrescimoReceber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DescontoReceber, DescontoPercReceber, ValorApagarReceber, TipoDocReceber, HaverRec"& _ 
                "eber, CobrancaReceber, DescontoMaxValorReceber, DescontoMaxPercReceber, Vendedor"& _ 
                "Receber, ValorFaturaReceber, CaixaReceber,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          UsuarioReceber, ComputadorReceber, DataPagamentoReceber, RecebimentoEmReceber, Co"& _ 
                "missaoReceber, StatusReceber, DtDeposito1Receber, DtDeposito2Receber, DtCompensa"& _ 
                "Receber, DtDevolucao1Receber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DtDevolucao2Receber, NrGrupoReceber, NrCotaReceber, ContratoReceber, ContaRec"& _ 
                "eber, CodBancoReceber, BancoReceber, AgenciaReceber, ContaBancReceber, nChequeRe"& _ 
                "ceber, EmitenteReceber, ObsCheque, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DataCobraReceber, TipoCobranca, OrigemReceber, DividaReceber, PedidoVendaReceber"& _ 
                ", MesesAtrazadosReceber, Quitada, ControleClienteReceber, CodClienteReceber"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            TAB_"& _ 
                "RECEBER"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AcrescimoReceber, AgenciaReceber, BancoReceber, CaixaReceber, ClienteReceb"& _ 
                "er, CobrancaReceber, CodBancoReceber, CodClienteReceber, ComissaoReceber, Comput"& _ 
                "adorReceber, ContaBancReceber, ContaReceber, ContratoReceber, ControleClienteRec"& _ 
                "eber, ControleReceber, DataCobraReceber, DataEmissaoReceber, DataPagamentoReceber"& _ 
                ", DescontoMaxPercReceber, DescontoMaxValorReceber, DescontoPercReceber, Desconto"& _ 
                "Receber, DiasReceber, DividaReceber, DtCompensaReceber, DtDeposito1Receber, DtDe"& _ 
                "posito2Receber, DtDevolucao1Receber, DtDevolucao2Receber, EmitenteReceber, HaverR"& _ 
                "eceber, JurosReceber, MesesAtrazadosReceber, NrCotaReceber, NrGrupoReceber, Numer"& _ 
                "oDocReceber, ObsCheque, OrigemReceber, ParcelaReceber, PedidoVendaReceber, Quitad"& _ 
                "a, RecebimentoEmReceber, StatusReceber, TipoCobranca, TipoDocReceber, TotalPagoRe"& _ 
                "ceber, UsuarioReceber, ValorApagarReceber, ValorDividaReceber, ValorFaturaRecebe"& _ 
                "r, ValorReceber, VencimentoReceber, VendedorReceber, nChequeReceber FROM TAB_REC"& _ 
                "EBER WHERE (CodClienteReceber = @codigo) AND (StatusReceber = 'NÃO PAGO')"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codigo", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "CodClienteReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AcrescimoReceber, AgenciaReceber, BancoReceber, CaixaReceber, ClienteReceb"& _ 
                "er, CobrancaReceber, CodBancoReceber, CodClienteReceber, ComissaoReceber, Comput"& _ 
                "adorReceber, ContaBancReceber, ContaReceber, ContratoReceber, ControleClienteRec"& _ 
                "eber, ControleReceber, DataCobraReceber, DataEmissaoReceber, DataPagamentoReceber"& _ 
                ", DescontoMaxPercReceber, DescontoMaxValorReceber, DescontoPercReceber, Desconto"& _ 
                "Receber, DiasReceber, DividaReceber, DtCompensaReceber, DtDeposito1Receber, DtDe"& _ 
                "posito2Receber, DtDevolucao1Receber, DtDevolucao2Receber, EmitenteReceber, HaverR"& _ 
                "eceber, JurosReceber, MesesAtrazadosReceber, NrCotaReceber, NrGrupoReceber, Numer"& _ 
                "oDocReceber, ObsCheque, OrigemReceber, ParcelaReceber, PedidoVendaReceber, Quitad"& _ 
                "a, RecebimentoEmReceber, StatusReceber, TipoCobranca, TipoDocReceber, TotalPagoRe"& _ 
                "ceber, UsuarioReceber, ValorApagarReceber, ValorDividaReceber, ValorFaturaRecebe"& _ 
                "r, ValorReceber, VencimentoReceber, VendedorReceber, nChequeReceber FROM TAB_REC"& _ 
                "EBER WHERE (CodClienteReceber = @codigo) AND (StatusReceber = 'RECEBIDA')"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codigo", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "CodClienteReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AcrescimoReceber, AgenciaReceber, BancoReceber, CaixaReceber, ClienteReceb"& _ 
                "er, CobrancaReceber, CodBancoReceber, CodClienteReceber, ComissaoReceber, Comput"& _ 
                "adorReceber, ContaBancReceber, ContaReceber, ContratoReceber, ControleClienteRec"& _ 
                "eber, ControleReceber, DataCobraReceber, DataEmissaoReceber, DataPagamentoReceber"& _ 
                ", DescontoMaxPercReceber, DescontoMaxValorReceber, DescontoPercReceber, Desconto"& _ 
                "Receber, DiasReceber, DividaReceber, DtCompensaReceber, DtDeposito1Receber, DtDe"& _ 
                "posito2Receber, DtDevolucao1Receber, DtDevolucao2Receber, EmitenteReceber, HaverR"& _ 
                "eceber, JurosReceber, MesesAtrazadosReceber, NrCotaReceber, NrGrupoReceber, Numer"& _ 
                "oDocReceber, ObsCheque, OrigemReceber, ParcelaReceber, PedidoVendaReceber, Quitad"& _ 
                "a, RecebimentoEmReceber, StatusReceber, TipoCobranca, TipoDocReceber, TotalPagoRe"& _ 
                "ceber, UsuarioReceber, ValorApagarReceber, ValorDividaReceber, ValorFaturaRecebe"& _ 
                "r, ValorReceber, VencimentoReceber, VendedorReceber, nChequeReceber FROM TAB_REC"& _ 
                "EBER WHERE (ControleClienteReceber = @codigo) AND (StatusReceber = 'NÃO PAGO')"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codigo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleClienteReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AcrescimoReceber, AgenciaReceber, BancoReceber, CaixaReceber, ClienteReceb"& _ 
                "er, CobrancaReceber, CodBancoReceber, CodClienteReceber, ComissaoReceber, Comput"& _ 
                "adorReceber, ContaBancReceber, ContaReceber, ContratoReceber, ControleClienteRec"& _ 
                "eber, ControleReceber, DataCobraReceber, DataEmissaoReceber, DataPagamentoReceber"& _ 
                ", DescontoMaxPercReceber, DescontoMaxValorReceber, DescontoPercReceber, Desconto"& _ 
                "Receber, DiasReceber, DividaReceber, DtCompensaReceber, DtDeposito1Receber, DtDe"& _ 
                "posito2Receber, DtDevolucao1Receber, DtDevolucao2Receber, EmitenteReceber, HaverR"& _ 
                "eceber, JurosReceber, MesesAtrazadosReceber, NrCotaReceber, NrGrupoReceber, Numer"& _ 
                "oDocReceber, ObsCheque, OrigemReceber, ParcelaReceber, PedidoVendaReceber, Quitad"& _ 
                "a, RecebimentoEmReceber, StatusReceber, TipoCobranca, TipoDocReceber, TotalPagoRe"& _ 
                "ceber, UsuarioReceber, ValorApagarReceber, ValorDividaReceber, ValorFaturaRecebe"& _ 
                "r, ValorReceber, VencimentoReceber, VendedorReceber, nChequeReceber FROM TAB_REC"& _ 
                "EBER WHERE (ControleClienteReceber = @codigo) AND (StatusReceber = 'RECEBIDA')"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codigo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleClienteReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AcrescimoReceber, AgenciaReceber, BancoReceber, CaixaReceber, ClienteReceb"& _ 
                "er, CobrancaReceber, CodBancoReceber, CodClienteReceber, ComissaoReceber, Comput"& _ 
                "adorReceber, ContaBancReceber, ContaReceber, ContratoReceber, ControleClienteRec"& _ 
                "eber, ControleReceber, DataCobraReceber, DataEmissaoReceber, DataPagamentoReceber"& _ 
                ", DescontoMaxPercReceber, DescontoMaxValorReceber, DescontoPercReceber, Desconto"& _ 
                "Receber, DiasReceber, DividaReceber, DtCompensaReceber, DtDeposito1Receber, DtDe"& _ 
                "posito2Receber, DtDevolucao1Receber, DtDevolucao2Receber, EmitenteReceber, HaverR"& _ 
                "eceber, JurosReceber, MesesAtrazadosReceber, NrCotaReceber, NrGrupoReceber, Numer"& _ 
                "oDocReceber, ObsCheque, OrigemReceber, ParcelaReceber, PedidoVendaReceber, Quitad"& _ 
                "a, RecebimentoEmReceber, StatusReceber, TipoCobranca, TipoDocReceber, TotalPagoRe"& _ 
                "ceber, UsuarioReceber, ValorApagarReceber, ValorDividaReceber, ValorFaturaRecebe"& _ 
                "r, ValorReceber, VencimentoReceber, VendedorReceber, nChequeReceber FROM TAB_REC"& _ 
                "EBER WHERE (ClienteReceber = @codigo) AND (StatusReceber = 'PAGO NA ENTRADA')"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codigo", Global.System.Data.SqlDbType.VarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, "ClienteReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT AcrescimoReceber, AgenciaReceber, BancoReceber, CaixaReceber, ClienteReceb"& _ 
                "er, CobrancaReceber, CodBancoReceber, CodClienteReceber, ComissaoReceber, Comput"& _ 
                "adorReceber, ContaBancReceber, ContaReceber, ContratoReceber, ControleClienteRec"& _ 
                "eber, ControleReceber, DataCobraReceber, DataEmissaoReceber, DataPagamentoReceber"& _ 
                ", DescontoMaxPercReceber, DescontoMaxValorReceber, DescontoPercReceber, Desconto"& _ 
                "Receber, DiasReceber, DividaReceber, DtCompensaReceber, DtDeposito1Receber, DtDe"& _ 
                "posito2Receber, DtDevolucao1Receber, DtDevolucao2Receber, EmitenteReceber, HaverR"& _ 
                "eceber, JurosReceber, MesesAtrazadosReceber, NrCotaReceber, NrGrupoReceber, Numer"& _ 
                "oDocReceber, ObsCheque, OrigemReceber, ParcelaReceber, PedidoVendaReceber, Quitad"& _ 
                "a, RecebimentoEmReceber, StatusReceber, TipoCobranca, TipoDocReceber, TotalPagoRe"& _ 
                "ceber, UsuarioReceber, ValorApagarReceber, ValorDividaReceber, ValorFaturaRecebe"& _ 
                "r, ValorReceber, VencimentoReceber, VendedorReceber, nChequeReceber FROM TAB_REC"& _ 
                "EBER WHERE (ClienteReceber = @Nome) AND (StatusReceber = 'RECEBIDA')"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nome", Global.System.Data.SqlDbType.VarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, "ClienteReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT AcrescimoReceber, AgenciaReceber, BancoReceber, CaixaReceber, ClienteReceb"& _ 
                "er, CobrancaReceber, CodBancoReceber, CodClienteReceber, ComissaoReceber, Comput"& _ 
                "adorReceber, ContaBancReceber, ContaReceber, ContratoReceber, ControleClienteRec"& _ 
                "eber, ControleReceber, DataCobraReceber, DataEmissaoReceber, DataPagamentoReceber"& _ 
                ", DescontoMaxPercReceber, DescontoMaxValorReceber, DescontoPercReceber, Desconto"& _ 
                "Receber, DiasReceber, DividaReceber, DtCompensaReceber, DtDeposito1Receber, DtDe"& _ 
                "posito2Receber, DtDevolucao1Receber, DtDevolucao2Receber, EmitenteReceber, HaverR"& _ 
                "eceber, JurosReceber, MesesAtrazadosReceber, NrCotaReceber, NrGrupoReceber, Numer"& _ 
                "oDocReceber, ObsCheque, OrigemReceber, ParcelaReceber, PedidoVendaReceber, Quitad"& _ 
                "a, RecebimentoEmReceber, StatusReceber, TipoCobranca, TipoDocReceber, TotalPagoRe"& _ 
                "ceber, UsuarioReceber, ValorApagarReceber, ValorDividaReceber, ValorFaturaRecebe"& _ 
                "r, ValorReceber, VencimentoReceber, VendedorReceber, nChequeReceber FROM TAB_REC"& _ 
                "EBER WHERE (ClienteReceber = @NOME) AND (StatusReceber = 'EXCLUIDA')"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NOME", Global.System.Data.SqlDbType.VarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, "ClienteReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT        AcrescimoReceber, AgenciaReceber, BancoReceber, CaixaReceber, C"& _ 
                "lienteReceber, CobrancaReceber, CodBancoReceber, CodClienteReceber, ComissaoRece"& _ 
                "ber, ComputadorReceber, ContaBancReceber, ContaReceber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ContratoReceber, ControleClienteReceber, ControleReceber, DataCobraReceber, Data"& _ 
                "EmissaoReceber, DataPagamentoReceber, DescontoMaxPercReceber, DescontoMaxValorRe"& _ 
                "ceber, DescontoPercReceber, DescontoReceber,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          DiasReceber, DividaReceber, DtCompensaReceber, DtDeposito1Receber, DtDeposito2Rec"& _ 
                "eber, DtDevolucao1Receber, DtDevolucao2Receber, EmitenteReceber, HaverReceber, Ju"& _ 
                "rosReceber, MesesAtrazadosReceber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         NrCotaReceber, NrGrupoReceber, NumeroDocReceber, ObsCheque, OrigemReceber, Parcela"& _ 
                "Receber, PedidoVendaReceber, Quitada, RecebimentoEmReceber, StatusReceber, TipoCo"& _ 
                "branca, TipoDocReceber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TotalPagoReceber, UsuarioReceber, ValorApagarReceber, ValorDividaReceber, ValorFa"& _ 
                "turaReceber, ValorReceber, VencimentoReceber, VendedorReceber, nChequeReceber"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            T"& _ 
                "AB_RECEBER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (ClienteReceber LIKE + '%' + @NomeCliente + '%') AN"& _ 
                "D (StatusReceber = 'NÃO PAGO')"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeCliente", Global.System.Data.SqlDbType.VarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, "ClienteReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT TOP (500) AcrescimoReceber, AgenciaReceber, BancoReceber, CaixaReceber, Cl"& _ 
                "ienteReceber, CobrancaReceber, CodBancoReceber, CodClienteReceber, ComissaoRecebe"& _ 
                "r, ComputadorReceber, ContaBancReceber, ContaReceber, ContratoReceber, ControleC"& _ 
                "lienteReceber, ControleReceber, DataCobraReceber, DataEmissaoReceber, DataPagamen"& _ 
                "toReceber, DescontoMaxPercReceber, DescontoMaxValorReceber, DescontoPercReceber,"& _ 
                " DescontoReceber, DiasReceber, DividaReceber, DtCompensaReceber, DtDeposito1Rece"& _ 
                "ber, DtDeposito2Receber, DtDevolucao1Receber, DtDevolucao2Receber, EmitenteRecebe"& _ 
                "r, HaverReceber, JurosReceber, MesesAtrazadosReceber, NrCotaReceber, NrGrupoRecebe"& _ 
                "r, NumeroDocReceber, ObsCheque, OrigemReceber, ParcelaReceber, PedidoVendaReceber"& _ 
                ", Quitada, RecebimentoEmReceber, StatusReceber, TipoCobranca, TipoDocReceber, Tot"& _ 
                "alPagoReceber, UsuarioReceber, ValorApagarReceber, ValorDividaReceber, ValorFatur"& _ 
                "aReceber, ValorReceber, VencimentoReceber, VendedorReceber, nChequeReceber FROM "& _ 
                "TAB_RECEBER WHERE (PedidoVendaReceber = @PEDIDOVENDA)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PEDIDOVENDA", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PedidoVendaReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT AcrescimoReceber, AgenciaReceber, BancoReceber, CaixaReceber, ClienteReceb"& _ 
                "er, CobrancaReceber, CodBancoReceber, CodClienteReceber, ComissaoReceber, Comput"& _ 
                "adorReceber, ContaBancReceber, ContaReceber, ContratoReceber, ControleClienteRec"& _ 
                "eber, ControleReceber, DataCobraReceber, DataEmissaoReceber, DataPagamentoReceber"& _ 
                ", DescontoMaxPercReceber, DescontoMaxValorReceber, DescontoPercReceber, Desconto"& _ 
                "Receber, DiasReceber, DividaReceber, DtCompensaReceber, DtDeposito1Receber, DtDe"& _ 
                "posito2Receber, DtDevolucao1Receber, DtDevolucao2Receber, EmitenteReceber, HaverR"& _ 
                "eceber, JurosReceber, MesesAtrazadosReceber, NrCotaReceber, NrGrupoReceber, Numer"& _ 
                "oDocReceber, ObsCheque, OrigemReceber, ParcelaReceber, PedidoVendaReceber, Quitad"& _ 
                "a, RecebimentoEmReceber, StatusReceber, TipoCobranca, TipoDocReceber, TotalPagoRe"& _ 
                "ceber, UsuarioReceber, ValorApagarReceber, ValorDividaReceber, ValorFaturaRecebe"& _ 
                "r, ValorReceber, VencimentoReceber, VendedorReceber, nChequeReceber FROM TAB_REC"& _ 
                "EBER WHERE (ControleReceber = @controle)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@controle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT AcrescimoReceber, AgenciaReceber, BancoReceber, CaixaReceber, ClienteReceb"& _ 
                "er, CobrancaReceber, CodBancoReceber, CodClienteReceber, ComissaoReceber, Comput"& _ 
                "adorReceber, ContaBancReceber, ContaReceber, ContratoReceber, ControleClienteRec"& _ 
                "eber, ControleReceber, DataCobraReceber, DataEmissaoReceber, DataPagamentoReceber"& _ 
                ", DescontoMaxPercReceber, DescontoMaxValorReceber, DescontoPercReceber, Desconto"& _ 
                "Receber, DiasReceber, DividaReceber, DtCompensaReceber, DtDeposito1Receber, DtDe"& _ 
                "posito2Receber, DtDevolucao1Receber, DtDevolucao2Receber, EmitenteReceber, HaverR"& _ 
                "eceber, JurosReceber, MesesAtrazadosReceber, NrCotaReceber, NrGrupoReceber, Numer"& _ 
                "oDocReceber, ObsCheque, OrigemReceber, ParcelaReceber, PedidoVendaReceber, Quitad"& _ 
                "a, RecebimentoEmReceber, StatusReceber, TipoCobranca, TipoDocReceber, TotalPagoRe"& _ 
                "ceber, UsuarioReceber, ValorApagarReceber, ValorDividaReceber, ValorFaturaRecebe"& _ 
                "r, ValorReceber, VencimentoReceber, VendedorReceber, nChequeReceber FROM TAB_REC"& _ 
                "EBER WHERE (CodClienteReceber = @Codigo)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "CodClienteReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT        TOP (1) ControleReceber, DataEmissaoReceber, ClienteReceber, Nume"& _ 
                "roDocReceber, ParcelaReceber, VencimentoReceber, DiasReceber, ValorReceber, Tota"& _ 
                "lPagoReceber, ValorDividaReceber, JurosReceber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AcrescimoReceber,"& _ 
                " DescontoReceber, DescontoPercReceber, ValorApagarReceber, TipoDocReceber, Haver"& _ 
                "Receber, CobrancaReceber, DescontoMaxValorReceber, DescontoMaxPercReceber, Vended"& _ 
                "orReceber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ValorFaturaReceber, CaixaReceber, UsuarioReceber, ComputadorReceber, DataPagament"& _ 
                "oReceber, RecebimentoEmReceber, ComissaoReceber, StatusReceber, DtDeposito1Recebe"& _ 
                "r, DtDeposito2Receber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DtCompensaReceber, DtDevolucao1Receber, DtDevolucao2Receber, NrGrupoReceber, NrCo"& _ 
                "taReceber, ContratoReceber, ContaReceber, CodBancoReceber, BancoReceber, AgenciaR"& _ 
                "eceber, ContaBancReceber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         nChequeReceber, EmitenteReceber, ObsCheque, DataCobraReceber, TipoCobranca, Origem"& _ 
                "Receber, DividaReceber, PedidoVendaReceber, MesesAtrazadosReceber, Quitada, Contr"& _ 
                "oleClienteReceber, CodClienteReceber"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            TAB_RECEBER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"W"& _ 
                "HERE        (ClienteReceber = @Cliente0)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cliente0", Global.System.Data.SqlDbType.VarChar, 500, Global.System.Data.ParameterDirection.Input, 0, 0, "ClienteReceber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As _OBSATODataSet.TAB_RECEBERDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As _OBSATODataSet.TAB_RECEBERDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As _OBSATODataSet.TAB_RECEBERDataTable = New _OBSATODataSet.TAB_RECEBERDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCodClientenaopago(ByVal dataTable As _OBSATODataSet.TAB_RECEBERDataTable, ByVal codigo As String) As Integer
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
        Public Overloads Overridable Function GetDataBy1(ByVal codigo As String) As _OBSATODataSet.TAB_RECEBERDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (codigo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codigo,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_RECEBERDataTable = New _OBSATODataSet.TAB_RECEBERDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCodigoClienteRecebida(ByVal dataTable As _OBSATODataSet.TAB_RECEBERDataTable, ByVal codigo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
        Public Overloads Overridable Function GetDataBy2(ByVal codigo As String) As _OBSATODataSet.TAB_RECEBERDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (codigo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codigo,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_RECEBERDataTable = New _OBSATODataSet.TAB_RECEBERDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillControleNaoPago(ByVal dataTable As _OBSATODataSet.TAB_RECEBERDataTable, ByVal codigo As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (codigo.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codigo.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
