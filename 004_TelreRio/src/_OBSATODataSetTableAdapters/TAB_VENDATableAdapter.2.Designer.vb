Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_VENDATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(16) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ComputadorVenda, VendedorVenda, ItemVenda, DataVenda, CodNomeCliVenda, No"& _ 
                "meCliVenda, CPFCNPJVenda, EnderecoVenda, BairroVenda, CidadeVenda, UFVenda, Telef"& _ 
                "oneVenda, DocRGVenda, ObsVenda, TipoVenda, StatusVendaOrcPreVenda, HoraVenda, Sub"& _ 
                "TotalVenda, DescontoVenda, AcrescimoVenda, TotalComDescVenda, AVistaVenda, ValorP"& _ 
                "agoVenda, APrazoVenda, TrocoVenda, ServicosVenda, ContratoFichaVenda, AtendentesV"& _ 
                "enda, TributosVenda, DescPercentualVenda, CaixaVenda, UsuarioVenda, ParcelasVenda"& _ 
                "s, FormasPagVenda, ImpostosVenda, ImagemCliVenda, PercComissaoVenda, ValorComissa"& _ 
                "oVenda, TipoDePrazoVenda, ID_ChaveNFeVenda, IndPagtoNFeVenda, ModNFeVenda, SerieN"& _ 
                "FeVenda, TipoAmbNFeVenda, ControleCaixa1Venda, PedidoVenda, ImageQrCodeNFCeVenda"& _ 
                ", SeriePlacaVenda, EquipamentoVeiculoVenda, BloqueadaVenda, nProtNFeVenda, HoraFi"& _ 
                "mVenda, ValorFormaPagVenda, PercFormaPagVenda, DocDescFormaPagVenda, CodMunCliVen"& _ 
                "da, SelecVenda, TentativaCupomVenda, CEPVenda, XmlVenda, VencimentosSegVenda, Com"& _ 
                "plVenda, CNPJVenda, VolumesVenda, NumNFeVenda FROM TAB_VENDA"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroVenda, Bl"& _ 
                "oqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda, CodMun"& _ 
                "CliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVenda, Contr"& _ 
                "oleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFormaPagVe"& _ 
                "nda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, HoraFimV"& _ 
                "enda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, ImpostosV"& _ 
                "enda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda, ObsVen"& _ 
                "da, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, SelecVenda"& _ 
                ", SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, SubTotal"& _ 
                "Venda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVenda, Tip"& _ 
                "oVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVenda, Valo"& _ 
                "rComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, Vendedor"& _ 
                "Venda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (DataVenda >= @"& _ 
                "DataIni) AND (DataVenda <= @DataFim) AND (StatusVendaOrcPreVenda = 'CONCLUIDA') AN"& _ 
                "D (TipoVenda = 'VENDA CONTIG') AND (SelecVenda = 'Aut')"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroVenda, Bl"& _ 
                "oqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda, CodMun"& _ 
                "CliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVenda, Contr"& _ 
                "oleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFormaPagVe"& _ 
                "nda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, HoraFimV"& _ 
                "enda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, ImpostosV"& _ 
                "enda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda, ObsVen"& _ 
                "da, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, SelecVenda"& _ 
                ", SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, SubTotal"& _ 
                "Venda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVenda, Tip"& _ 
                "oVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVenda, Valo"& _ 
                "rComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, Vendedor"& _ 
                "Venda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (DataVenda >= @"& _ 
                "DataIni) AND (DataVenda <= @DataFim) AND (StatusVendaOrcPreVenda = 'CONCLUIDA') AN"& _ 
                "D (TipoVenda = 'VENDA ELETRÔNICA')"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT TOP (1000) APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, Bairr"& _ 
                "oVenda, BloqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVend"& _ 
                "a, CodMunCliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVe"& _ 
                "nda, ControleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescF"& _ 
                "ormaPagVenda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda,"& _ 
                " HoraFimVenda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda,"& _ 
                " ImpostosVenda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVen"& _ 
                "da, ObsVenda, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, "& _ 
                "SelecVenda, SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda"& _ 
                ", SubTotalVenda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazo"& _ 
                "Venda, TipoVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioV"& _ 
                "enda, ValorComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda"& _ 
                ", VendedorVenda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (Data"& _ 
                "Venda >= @DataIni) AND (DataVenda <= @DataFim) AND (ComputadorVenda = @Computador"& _ 
                ") AND (StatusVendaOrcPreVenda = 'CONCLUIDA') ORDER BY PedidoVenda DESC"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Computador", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ComputadorVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroVenda, Bl"& _ 
                "oqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda, CodMun"& _ 
                "CliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVenda, Contr"& _ 
                "oleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFormaPagVe"& _ 
                "nda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, HoraFimV"& _ 
                "enda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, ImpostosV"& _ 
                "enda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda, ObsVen"& _ 
                "da, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, SelecVenda"& _ 
                ", SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, SubTotal"& _ 
                "Venda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVenda, Tip"& _ 
                "oVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVenda, Valo"& _ 
                "rComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, Vendedor"& _ 
                "Venda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (DataVenda >= @"& _ 
                "DataIni) AND (DataVenda <= @DataFim) AND (ComputadorVenda = @Computador) AND (Sta"& _ 
                "tusVendaOrcPreVenda = 'CONCLUIDA') AND (FormasPagVenda = @pag) ORDER BY PedidoVen"& _ 
                "da DESC"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Computador", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ComputadorVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pag", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "FormasPagVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroVenda, Bl"& _ 
                "oqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda, CodMun"& _ 
                "CliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVenda, Contr"& _ 
                "oleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFormaPagVe"& _ 
                "nda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, HoraFimV"& _ 
                "enda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, ImpostosV"& _ 
                "enda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda, ObsVen"& _ 
                "da, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, SelecVenda"& _ 
                ", SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, SubTotal"& _ 
                "Venda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVenda, Tip"& _ 
                "oVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVenda, Valo"& _ 
                "rComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, Vendedor"& _ 
                "Venda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (DataVenda >= @"& _ 
                "DataIni) AND (DataVenda <= @DataFim) AND (ComputadorVenda = @Computador) AND (Sta"& _ 
                "tusVendaOrcPreVenda = 'CONCLUIDA') AND (UsuarioVenda = @usuario) ORDER BY PedidoV"& _ 
                "enda DESC"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Computador", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ComputadorVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT TOP (10000) APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, Bai"& _ 
                "rroVenda, BloqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVe"& _ 
                "nda, CodMunCliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFicha"& _ 
                "Venda, ControleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDes"& _ 
                "cFormaPagVenda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVend"& _ 
                "a, HoraFimVenda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVend"& _ 
                "a, ImpostosVenda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeV"& _ 
                "enda, ObsVenda, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda"& _ 
                ", SelecVenda, SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVen"& _ 
                "da, SubTotalVenda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePra"& _ 
                "zoVenda, TipoVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, Usuari"& _ 
                "oVenda, ValorComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVen"& _ 
                "da, VendedorVenda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (Da"& _ 
                "taVenda >= @DataIni) AND (DataVenda <= @DataFim) AND (StatusVendaOrcPreVenda = 'C"& _ 
                "ONCLUIDA') AND (UsuarioVenda = @usuario) ORDER BY PedidoVenda DESC"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroVenda, Bl"& _ 
                "oqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda, CodMun"& _ 
                "CliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVenda, Contr"& _ 
                "oleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFormaPagVe"& _ 
                "nda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, HoraFimV"& _ 
                "enda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, ImpostosV"& _ 
                "enda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda, ObsVen"& _ 
                "da, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, SelecVenda"& _ 
                ", SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, SubTotal"& _ 
                "Venda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVenda, Tip"& _ 
                "oVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVenda, Valo"& _ 
                "rComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, Vendedor"& _ 
                "Venda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (DataVenda >= @"& _ 
                "DataIni) AND (DataVenda <= @DataFim) AND (StatusVendaOrcPreVenda = 'CONCLUIDA') AN"& _ 
                "D (TipoVenda = 'VENDA')"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroVenda, Bl"& _ 
                "oqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda, CodMun"& _ 
                "CliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVenda, Contr"& _ 
                "oleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFormaPagVe"& _ 
                "nda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, HoraFimV"& _ 
                "enda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, ImpostosV"& _ 
                "enda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda, ObsVen"& _ 
                "da, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, SelecVenda"& _ 
                ", SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, SubTotal"& _ 
                "Venda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVenda, Tip"& _ 
                "oVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVenda, Valo"& _ 
                "rComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, Vendedor"& _ 
                "Venda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (DataVenda >= @"& _ 
                "DataIni) AND (DataVenda <= @DataFim) AND (StatusVendaOrcPreVenda = 'CONCLUIDA')"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroVenda, Bl"& _ 
                "oqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda, CodMun"& _ 
                "CliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVenda, Contr"& _ 
                "oleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFormaPagVe"& _ 
                "nda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, HoraFimV"& _ 
                "enda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, ImpostosV"& _ 
                "enda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda, ObsVen"& _ 
                "da, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, SelecVenda"& _ 
                ", SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, SubTotal"& _ 
                "Venda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVenda, Tip"& _ 
                "oVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVenda, Valo"& _ 
                "rComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, Vendedor"& _ 
                "Venda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (DataVenda >= @"& _ 
                "DataIni) AND (DataVenda <= @DataFim) AND (ComputadorVenda = @Computador) AND (Sta"& _ 
                "tusVendaOrcPreVenda = 'CONCLUIDA') AND (UsuarioVenda = @usuario) AND (FormasPagVe"& _ 
                "nda = @pag) ORDER BY PedidoVenda DESC"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Computador", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ComputadorVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pag", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "FormasPagVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroVenda, Bl"& _ 
                "oqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda, CodMun"& _ 
                "CliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVenda, Contr"& _ 
                "oleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFormaPagVe"& _ 
                "nda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, HoraFimV"& _ 
                "enda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, ImpostosV"& _ 
                "enda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda, ObsVen"& _ 
                "da, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, SelecVenda"& _ 
                ", SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, SubTotal"& _ 
                "Venda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVenda, Tip"& _ 
                "oVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVenda, Valo"& _ 
                "rComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, Vendedor"& _ 
                "Venda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (DataVenda >= @"& _ 
                "DataIni) AND (DataVenda <= @DataFim) ORDER BY PedidoVenda DESC"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroVenda, Bl"& _ 
                "oqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda, CodMun"& _ 
                "CliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVenda, Contr"& _ 
                "oleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFormaPagVe"& _ 
                "nda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, HoraFimV"& _ 
                "enda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, ImpostosV"& _ 
                "enda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda, ObsVen"& _ 
                "da, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, SelecVenda"& _ 
                ", SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, SubTotal"& _ 
                "Venda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVenda, Tip"& _ 
                "oVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVenda, Valo"& _ 
                "rComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, Vendedor"& _ 
                "Venda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (DataVenda >= @"& _ 
                "DataIni) AND (DataVenda <= @DataFim) AND (StatusVendaOrcPreVenda = 'CONCLUIDA') AN"& _ 
                "D (TipoVenda = 'VENDA ELETRÔNICA') AND (SelecVenda = 'Aut')"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT TOP (3) APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroV"& _ 
                "enda, BloqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda"& _ 
                ", CodMunCliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVend"& _ 
                "a, ControleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFor"& _ 
                "maPagVenda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, H"& _ 
                "oraFimVenda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, Im"& _ 
                "postosVenda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda,"& _ 
                " ObsVenda, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, Sel"& _ 
                "ecVenda, SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, S"& _ 
                "ubTotalVenda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVen"& _ 
                "da, TipoVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVend"& _ 
                "a, ValorComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, V"& _ 
                "endedorVenda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (PedidoV"& _ 
                "enda = @Pedido)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedido", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PedidoVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT TOP (1) APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroV"& _ 
                "enda, BloqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda"& _ 
                ", CodMunCliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVend"& _ 
                "a, ControleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFor"& _ 
                "maPagVenda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, H"& _ 
                "oraFimVenda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, Im"& _ 
                "postosVenda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda,"& _ 
                " ObsVenda, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, Sel"& _ 
                "ecVenda, SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, S"& _ 
                "ubTotalVenda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVen"& _ 
                "da, TipoVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVend"& _ 
                "a, ValorComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, V"& _ 
                "endedorVenda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (PedidoV"& _ 
                "enda = @PEDIDO)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PEDIDO", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PedidoVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT TOP (1) APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroV"& _ 
                "enda, BloqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda"& _ 
                ", CodMunCliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVend"& _ 
                "a, ControleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFor"& _ 
                "maPagVenda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, H"& _ 
                "oraFimVenda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, Im"& _ 
                "postosVenda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda,"& _ 
                " ObsVenda, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, Sel"& _ 
                "ecVenda, SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, S"& _ 
                "ubTotalVenda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVen"& _ 
                "da, TipoVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVend"& _ 
                "a, ValorComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, V"& _ 
                "endedorVenda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (DataVend"& _ 
                "a >= @DataIni) AND (DataVenda <= @DataFim) AND (ComputadorVenda = @Computador) AN"& _ 
                "D (StatusVendaOrcPreVenda = 'EM ANDAMENTO') ORDER BY PedidoVenda DESC"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Computador", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ComputadorVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT TOP (1) APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroV"& _ 
                "enda, BloqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda"& _ 
                ", CodMunCliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVend"& _ 
                "a, ControleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFor"& _ 
                "maPagVenda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, H"& _ 
                "oraFimVenda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, Im"& _ 
                "postosVenda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda,"& _ 
                " ObsVenda, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, Sel"& _ 
                "ecVenda, SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, S"& _ 
                "ubTotalVenda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVen"& _ 
                "da, TipoVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVend"& _ 
                "a, ValorComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, V"& _ 
                "endedorVenda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (DataVend"& _ 
                "a >= @DataIni) AND (DataVenda <= @DataFim) AND (ComputadorVenda = @Computador) AN"& _ 
                "D (StatusVendaOrcPreVenda = 'CONCLUIDA') ORDER BY PedidoVenda DESC"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Computador", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ComputadorVenda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT APrazoVenda, AVistaVenda, AcrescimoVenda, AtendentesVenda, BairroVenda, Bl"& _ 
                "oqueadaVenda, CEPVenda, CNPJVenda, CPFCNPJVenda, CaixaVenda, CidadeVenda, CodMun"& _ 
                "CliVenda, CodNomeCliVenda, ComplVenda, ComputadorVenda, ContratoFichaVenda, Contr"& _ 
                "oleCaixa1Venda, DataVenda, DescPercentualVenda, DescontoVenda, DocDescFormaPagVe"& _ 
                "nda, DocRGVenda, EnderecoVenda, EquipamentoVeiculoVenda, FormasPagVenda, HoraFimV"& _ 
                "enda, HoraVenda, ID_ChaveNFeVenda, ImageQrCodeNFCeVenda, ImagemCliVenda, ImpostosV"& _ 
                "enda, IndPagtoNFeVenda, ItemVenda, ModNFeVenda, NomeCliVenda, NumNFeVenda, ObsVen"& _ 
                "da, ParcelasVendas, PedidoVenda, PercComissaoVenda, PercFormaPagVenda, SelecVenda"& _ 
                ", SerieNFeVenda, SeriePlacaVenda, ServicosVenda, StatusVendaOrcPreVenda, SubTotal"& _ 
                "Venda, TelefoneVenda, TentativaCupomVenda, TipoAmbNFeVenda, TipoDePrazoVenda, Tip"& _ 
                "oVenda, TotalComDescVenda, TributosVenda, TrocoVenda, UFVenda, UsuarioVenda, Valo"& _ 
                "rComissaoVenda, ValorFormaPagVenda, ValorPagoVenda, VencimentosSegVenda, Vendedor"& _ 
                "Venda, VolumesVenda, XmlVenda, nProtNFeVenda FROM TAB_VENDA WHERE (SelecVenda = '"& _ 
                "SIM')"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
    End Class
    
End Namespace
