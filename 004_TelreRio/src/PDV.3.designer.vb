Partial Class PDV
    Inherits System.Windows.Forms.Form

    'OBSERVAÇĂO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Năo o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim CEPVendaLabel As System.Windows.Forms.Label
        CEPVendaLabel = New System.Windows.Forms.Label()
        CEPVendaLabel.AutoSize = True
        CEPVendaLabel.Location = New System.Drawing.Point(36, 221)
        CEPVendaLabel.Name = "CEPVendaLabel"
        CEPVendaLabel.Size = New System.Drawing.Size(64, 15)
        CEPVendaLabel.TabIndex = 116
        CEPVendaLabel.Text = "CEPVenda:"
        'ComputadorVendaLabel
        ComputadorVendaLabel.AutoSize = True
        ComputadorVendaLabel.Location = New System.Drawing.Point(33, 30)
        ComputadorVendaLabel.Name = "ComputadorVendaLabel"
        ComputadorVendaLabel.Size = New System.Drawing.Size(116, 15)
        ComputadorVendaLabel.TabIndex = 0
        ComputadorVendaLabel.Text = "Computador Venda:"
        'VendedorVendaLabel
        VendedorVendaLabel.AutoSize = True
        VendedorVendaLabel.Location = New System.Drawing.Point(33, 59)
        VendedorVendaLabel.Name = "VendedorVendaLabel"
        VendedorVendaLabel.Size = New System.Drawing.Size(101, 15)
        VendedorVendaLabel.TabIndex = 2
        VendedorVendaLabel.Text = "Vendedor Venda:"
        'ItemVendaLabel
        ItemVendaLabel.AutoSize = True
        ItemVendaLabel.Location = New System.Drawing.Point(33, 88)
        ItemVendaLabel.Name = "ItemVendaLabel"
        ItemVendaLabel.Size = New System.Drawing.Size(74, 15)
        ItemVendaLabel.TabIndex = 4
        ItemVendaLabel.Text = "Item Venda:"
        'DataVendaLabel
        DataVendaLabel.AutoSize = True
        DataVendaLabel.Location = New System.Drawing.Point(33, 117)
        DataVendaLabel.Name = "DataVendaLabel"
        DataVendaLabel.Size = New System.Drawing.Size(73, 15)
        DataVendaLabel.TabIndex = 6
        DataVendaLabel.Text = "Data Venda:"
        'CodNomeCliVendaLabel
        CodNomeCliVendaLabel.AutoSize = True
        CodNomeCliVendaLabel.Location = New System.Drawing.Point(33, 146)
        CodNomeCliVendaLabel.Name = "CodNomeCliVendaLabel"
        CodNomeCliVendaLabel.Size = New System.Drawing.Size(121, 15)
        CodNomeCliVendaLabel.TabIndex = 8
        CodNomeCliVendaLabel.Text = "Cod Nome Cli Venda:"
        'NomeCliVendaLabel
        NomeCliVendaLabel.AutoSize = True
        NomeCliVendaLabel.Location = New System.Drawing.Point(33, 175)
        NomeCliVendaLabel.Name = "NomeCliVendaLabel"
        NomeCliVendaLabel.Size = New System.Drawing.Size(97, 15)
        NomeCliVendaLabel.TabIndex = 10
        NomeCliVendaLabel.Text = "Nome Cli Venda:"
        'CPFCNPJVendaLabel
        CPFCNPJVendaLabel.AutoSize = True
        CPFCNPJVendaLabel.Location = New System.Drawing.Point(33, 204)
        CPFCNPJVendaLabel.Name = "CPFCNPJVendaLabel"
        CPFCNPJVendaLabel.Size = New System.Drawing.Size(91, 15)
        CPFCNPJVendaLabel.TabIndex = 12
        CPFCNPJVendaLabel.Text = "CPFCNPJVenda:"
        'EnderecoVendaLabel
        EnderecoVendaLabel.AutoSize = True
        EnderecoVendaLabel.Location = New System.Drawing.Point(33, 233)
        EnderecoVendaLabel.Name = "EnderecoVendaLabel"
        EnderecoVendaLabel.Size = New System.Drawing.Size(99, 15)
        EnderecoVendaLabel.TabIndex = 14
        EnderecoVendaLabel.Text = "Endereco Venda:"
        'BairroVendaLabel
        BairroVendaLabel.AutoSize = True
        BairroVendaLabel.Location = New System.Drawing.Point(33, 262)
        BairroVendaLabel.Name = "BairroVendaLabel"
        BairroVendaLabel.Size = New System.Drawing.Size(81, 15)
        BairroVendaLabel.TabIndex = 16
        BairroVendaLabel.Text = "Bairro Venda:"
        'CidadeVendaLabel
        CidadeVendaLabel.AutoSize = True
        CidadeVendaLabel.Location = New System.Drawing.Point(33, 291)
        CidadeVendaLabel.Name = "CidadeVendaLabel"
        CidadeVendaLabel.Size = New System.Drawing.Size(84, 15)
        CidadeVendaLabel.TabIndex = 18
        CidadeVendaLabel.Text = "Cidade Venda:"
        'UFVendaLabel
        UFVendaLabel.AutoSize = True
        UFVendaLabel.Location = New System.Drawing.Point(33, 320)
        UFVendaLabel.Name = "UFVendaLabel"
        UFVendaLabel.Size = New System.Drawing.Size(59, 15)
        UFVendaLabel.TabIndex = 20
        UFVendaLabel.Text = "UFVenda:"
        'TelefoneVendaLabel
        TelefoneVendaLabel.AutoSize = True
        TelefoneVendaLabel.Location = New System.Drawing.Point(33, 349)
        TelefoneVendaLabel.Name = "TelefoneVendaLabel"
        TelefoneVendaLabel.Size = New System.Drawing.Size(96, 15)
        TelefoneVendaLabel.TabIndex = 22
        TelefoneVendaLabel.Text = "Telefone Venda:"
        'DocRGVendaLabel
        DocRGVendaLabel.AutoSize = True
        DocRGVendaLabel.Location = New System.Drawing.Point(33, 378)
        DocRGVendaLabel.Name = "DocRGVendaLabel"
        DocRGVendaLabel.Size = New System.Drawing.Size(86, 15)
        DocRGVendaLabel.TabIndex = 24
        DocRGVendaLabel.Text = "Doc RGVenda:"
        'ObsVendaLabel
        ObsVendaLabel.AutoSize = True
        ObsVendaLabel.Location = New System.Drawing.Point(33, 407)
        ObsVendaLabel.Name = "ObsVendaLabel"
        ObsVendaLabel.Size = New System.Drawing.Size(68, 15)
        ObsVendaLabel.TabIndex = 26
        ObsVendaLabel.Text = "Obs Venda:"
        'TipoVendaLabel
        TipoVendaLabel.AutoSize = True
        TipoVendaLabel.Location = New System.Drawing.Point(33, 436)
        TipoVendaLabel.Name = "TipoVendaLabel"
        TipoVendaLabel.Size = New System.Drawing.Size(71, 15)
        TipoVendaLabel.TabIndex = 28
        TipoVendaLabel.Text = "Tipo Venda:"
        'StatusVendaOrcPreVendaLabel
        StatusVendaOrcPreVendaLabel.AutoSize = True
        StatusVendaOrcPreVendaLabel.Location = New System.Drawing.Point(33, 465)
        StatusVendaOrcPreVendaLabel.Name = "StatusVendaOrcPreVendaLabel"
        StatusVendaOrcPreVendaLabel.Size = New System.Drawing.Size(164, 15)
        StatusVendaOrcPreVendaLabel.TabIndex = 30
        StatusVendaOrcPreVendaLabel.Text = "Status Venda Orc Pre Venda:"
        'HoraVendaLabel
        HoraVendaLabel.AutoSize = True
        HoraVendaLabel.Location = New System.Drawing.Point(33, 494)
        HoraVendaLabel.Name = "HoraVendaLabel"
        HoraVendaLabel.Size = New System.Drawing.Size(74, 15)
        HoraVendaLabel.TabIndex = 32
        HoraVendaLabel.Text = "Hora Venda:"
        'SubTotalVendaLabel
        SubTotalVendaLabel.AutoSize = True
        SubTotalVendaLabel.Location = New System.Drawing.Point(33, 523)
        SubTotalVendaLabel.Name = "SubTotalVendaLabel"
        SubTotalVendaLabel.Size = New System.Drawing.Size(98, 15)
        SubTotalVendaLabel.TabIndex = 34
        SubTotalVendaLabel.Text = "Sub Total Venda:"
        'DescontoVendaLabel
        DescontoVendaLabel.AutoSize = True
        DescontoVendaLabel.Location = New System.Drawing.Point(33, 552)
        DescontoVendaLabel.Name = "DescontoVendaLabel"
        DescontoVendaLabel.Size = New System.Drawing.Size(100, 15)
        DescontoVendaLabel.TabIndex = 36
        DescontoVendaLabel.Text = "Desconto Venda:"
        'AcrescimoVendaLabel
        AcrescimoVendaLabel.AutoSize = True
        AcrescimoVendaLabel.Location = New System.Drawing.Point(33, 581)
        AcrescimoVendaLabel.Name = "AcrescimoVendaLabel"
        AcrescimoVendaLabel.Size = New System.Drawing.Size(105, 15)
        AcrescimoVendaLabel.TabIndex = 38
        AcrescimoVendaLabel.Text = "Acrescimo Venda:"
        'TotalComDescVendaLabel
        TotalComDescVendaLabel.AutoSize = True
        TotalComDescVendaLabel.Location = New System.Drawing.Point(33, 610)
        TotalComDescVendaLabel.Name = "TotalComDescVendaLabel"
        TotalComDescVendaLabel.Size = New System.Drawing.Size(132, 15)
        TotalComDescVendaLabel.TabIndex = 40
        TotalComDescVendaLabel.Text = "Total Com Desc Venda:"
        'AVistaVendaLabel
        AVistaVendaLabel.AutoSize = True
        AVistaVendaLabel.Location = New System.Drawing.Point(33, 639)
        AVistaVendaLabel.Name = "AVistaVendaLabel"
        AVistaVendaLabel.Size = New System.Drawing.Size(81, 15)
        AVistaVendaLabel.TabIndex = 42
        AVistaVendaLabel.Text = "AVista Venda:"
        'ValorPagoVendaLabel
        ValorPagoVendaLabel.AutoSize = True
        ValorPagoVendaLabel.Location = New System.Drawing.Point(33, 668)
        ValorPagoVendaLabel.Name = "ValorPagoVendaLabel"
        ValorPagoVendaLabel.Size = New System.Drawing.Size(105, 15)
        ValorPagoVendaLabel.TabIndex = 44
        ValorPagoVendaLabel.Text = "Valor Pago Venda:"
        'APrazoVendaLabel
        APrazoVendaLabel.AutoSize = True
        APrazoVendaLabel.Location = New System.Drawing.Point(33, 697)
        APrazoVendaLabel.Name = "APrazoVendaLabel"
        APrazoVendaLabel.Size = New System.Drawing.Size(86, 15)
        APrazoVendaLabel.TabIndex = 46
        APrazoVendaLabel.Text = "APrazo Venda:"
        'TrocoVendaLabel
        TrocoVendaLabel.AutoSize = True
        TrocoVendaLabel.Location = New System.Drawing.Point(33, 726)
        TrocoVendaLabel.Name = "TrocoVendaLabel"
        TrocoVendaLabel.Size = New System.Drawing.Size(78, 15)
        TrocoVendaLabel.TabIndex = 48
        TrocoVendaLabel.Text = "Troco Venda:"
        'ServicosVendaLabel
        ServicosVendaLabel.AutoSize = True
        ServicosVendaLabel.Location = New System.Drawing.Point(33, 755)
        ServicosVendaLabel.Name = "ServicosVendaLabel"
        ServicosVendaLabel.Size = New System.Drawing.Size(94, 15)
        ServicosVendaLabel.TabIndex = 50
        ServicosVendaLabel.Text = "Servicos Venda:"
        'ContratoFichaVendaLabel
        ContratoFichaVendaLabel.AutoSize = True
        ContratoFichaVendaLabel.Location = New System.Drawing.Point(33, 784)
        ContratoFichaVendaLabel.Name = "ContratoFichaVendaLabel"
        ContratoFichaVendaLabel.Size = New System.Drawing.Size(127, 15)
        ContratoFichaVendaLabel.TabIndex = 52
        ContratoFichaVendaLabel.Text = "Contrato Ficha Venda:"
        'AtendentesVendaLabel
        AtendentesVendaLabel.AutoSize = True
        AtendentesVendaLabel.Location = New System.Drawing.Point(33, 813)
        AtendentesVendaLabel.Name = "AtendentesVendaLabel"
        AtendentesVendaLabel.Size = New System.Drawing.Size(112, 15)
        AtendentesVendaLabel.TabIndex = 54
        AtendentesVendaLabel.Text = "Atendentes Venda:"
        'TributosVendaLabel
        TributosVendaLabel.AutoSize = True
        TributosVendaLabel.Location = New System.Drawing.Point(33, 842)
        TributosVendaLabel.Name = "TributosVendaLabel"
        TributosVendaLabel.Size = New System.Drawing.Size(92, 15)
        TributosVendaLabel.TabIndex = 56
        TributosVendaLabel.Text = "Tributos Venda:"
        'DescPercentualVendaLabel
        DescPercentualVendaLabel.AutoSize = True
        DescPercentualVendaLabel.Location = New System.Drawing.Point(33, 871)
        DescPercentualVendaLabel.Name = "DescPercentualVendaLabel"
        DescPercentualVendaLabel.Size = New System.Drawing.Size(137, 15)
        DescPercentualVendaLabel.TabIndex = 58
        DescPercentualVendaLabel.Text = "Desc Percentual Venda:"
        'VolumesVendaLabel
        VolumesVendaLabel.AutoSize = True
        VolumesVendaLabel.Location = New System.Drawing.Point(33, 900)
        VolumesVendaLabel.Name = "VolumesVendaLabel"
        VolumesVendaLabel.Size = New System.Drawing.Size(94, 15)
        VolumesVendaLabel.TabIndex = 60
        VolumesVendaLabel.Text = "Volumes Venda:"
        'CaixaVendaLabel
        CaixaVendaLabel.AutoSize = True
        CaixaVendaLabel.Location = New System.Drawing.Point(33, 929)
        CaixaVendaLabel.Name = "CaixaVendaLabel"
        CaixaVendaLabel.Size = New System.Drawing.Size(76, 15)
        CaixaVendaLabel.TabIndex = 62
        CaixaVendaLabel.Text = "Caixa Venda:"
        'UsuarioVendaLabel
        UsuarioVendaLabel.AutoSize = True
        UsuarioVendaLabel.Location = New System.Drawing.Point(33, 958)
        UsuarioVendaLabel.Name = "UsuarioVendaLabel"
        UsuarioVendaLabel.Size = New System.Drawing.Size(89, 15)
        UsuarioVendaLabel.TabIndex = 64
        UsuarioVendaLabel.Text = "Usuario Venda:"
        'ParcelasVendasLabel
        ParcelasVendasLabel.AutoSize = True
        ParcelasVendasLabel.Location = New System.Drawing.Point(33, 987)
        ParcelasVendasLabel.Name = "ParcelasVendasLabel"
        ParcelasVendasLabel.Size = New System.Drawing.Size(97, 15)
        ParcelasVendasLabel.TabIndex = 66
        ParcelasVendasLabel.Text = "Parcelas Vendas:"
        'FormasPagVendaLabel
        FormasPagVendaLabel.AutoSize = True
        FormasPagVendaLabel.Location = New System.Drawing.Point(33, 1016)
        FormasPagVendaLabel.Name = "FormasPagVendaLabel"
        FormasPagVendaLabel.Size = New System.Drawing.Size(110, 15)
        FormasPagVendaLabel.TabIndex = 68
        FormasPagVendaLabel.Text = "Formas Pag Venda:"
        'ImpostosVendaLabel
        ImpostosVendaLabel.AutoSize = True
        ImpostosVendaLabel.Location = New System.Drawing.Point(33, 1045)
        ImpostosVendaLabel.Name = "ImpostosVendaLabel"
        ImpostosVendaLabel.Size = New System.Drawing.Size(98, 15)
        ImpostosVendaLabel.TabIndex = 70
        ImpostosVendaLabel.Text = "Impostos Venda:"
        'ImagemCliVendaLabel
        ImagemCliVendaLabel.AutoSize = True
        ImagemCliVendaLabel.Location = New System.Drawing.Point(33, 1071)
        ImagemCliVendaLabel.Name = "ImagemCliVendaLabel"
        ImagemCliVendaLabel.Size = New System.Drawing.Size(109, 15)
        ImagemCliVendaLabel.TabIndex = 72
        ImagemCliVendaLabel.Text = "Imagem Cli Venda:"
        'PercComissaoVendaLabel
        PercComissaoVendaLabel.AutoSize = True
        PercComissaoVendaLabel.Location = New System.Drawing.Point(33, 1130)
        PercComissaoVendaLabel.Name = "PercComissaoVendaLabel"
        PercComissaoVendaLabel.Size = New System.Drawing.Size(126, 15)
        PercComissaoVendaLabel.TabIndex = 74
        PercComissaoVendaLabel.Text = "Perc Comissao Venda:"
        'ValorComissaoVendaLabel
        ValorComissaoVendaLabel.AutoSize = True
        ValorComissaoVendaLabel.Location = New System.Drawing.Point(33, 1159)
        ValorComissaoVendaLabel.Name = "ValorComissaoVendaLabel"
        ValorComissaoVendaLabel.Size = New System.Drawing.Size(129, 15)
        ValorComissaoVendaLabel.TabIndex = 76
        ValorComissaoVendaLabel.Text = "Valor Comissao Venda:"
        'TipoDePrazoVendaLabel
        TipoDePrazoVendaLabel.AutoSize = True
        TipoDePrazoVendaLabel.Location = New System.Drawing.Point(33, 1188)
        TipoDePrazoVendaLabel.Name = "TipoDePrazoVendaLabel"
        TipoDePrazoVendaLabel.Size = New System.Drawing.Size(124, 15)
        TipoDePrazoVendaLabel.TabIndex = 78
        TipoDePrazoVendaLabel.Text = "Tipo De Prazo Venda:"
        'ID_ChaveNFeVendaLabel
        ID_ChaveNFeVendaLabel.AutoSize = True
        ID_ChaveNFeVendaLabel.Location = New System.Drawing.Point(33, 1217)
        ID_ChaveNFeVendaLabel.Name = "ID_ChaveNFeVendaLabel"
        ID_ChaveNFeVendaLabel.Size = New System.Drawing.Size(122, 15)
        ID_ChaveNFeVendaLabel.TabIndex = 80
        ID_ChaveNFeVendaLabel.Text = "ID Chave NFe Venda:"
        'IndPagtoNFeVendaLabel
        IndPagtoNFeVendaLabel.AutoSize = True
        IndPagtoNFeVendaLabel.Location = New System.Drawing.Point(33, 1246)
        IndPagtoNFeVendaLabel.Name = "IndPagtoNFeVendaLabel"
        IndPagtoNFeVendaLabel.Size = New System.Drawing.Size(125, 15)
        IndPagtoNFeVendaLabel.TabIndex = 82
        IndPagtoNFeVendaLabel.Text = "Ind Pagto NFe Venda:"
        'ModNFeVendaLabel
        ModNFeVendaLabel.AutoSize = True
        ModNFeVendaLabel.Location = New System.Drawing.Point(33, 1275)
        ModNFeVendaLabel.Name = "ModNFeVendaLabel"
        ModNFeVendaLabel.Size = New System.Drawing.Size(97, 15)
        ModNFeVendaLabel.TabIndex = 84
        ModNFeVendaLabel.Text = "Mod NFe Venda:"
        'SerieNFeVendaLabel
        SerieNFeVendaLabel.AutoSize = True
        SerieNFeVendaLabel.Location = New System.Drawing.Point(33, 1304)
        SerieNFeVendaLabel.Name = "SerieNFeVendaLabel"
        SerieNFeVendaLabel.Size = New System.Drawing.Size(101, 15)
        SerieNFeVendaLabel.TabIndex = 86
        SerieNFeVendaLabel.Text = "Serie NFe Venda:"
        'NumNFeVendaLabel
        NumNFeVendaLabel.AutoSize = True
        NumNFeVendaLabel.Location = New System.Drawing.Point(33, 1333)
        NumNFeVendaLabel.Name = "NumNFeVendaLabel"
        NumNFeVendaLabel.Size = New System.Drawing.Size(99, 15)
        NumNFeVendaLabel.TabIndex = 88
        NumNFeVendaLabel.Text = "Num NFe Venda:"
        'TipoAmbNFeVendaLabel
        TipoAmbNFeVendaLabel.AutoSize = True
        TipoAmbNFeVendaLabel.Location = New System.Drawing.Point(33, 1362)
        TipoAmbNFeVendaLabel.Name = "TipoAmbNFeVendaLabel"
        TipoAmbNFeVendaLabel.Size = New System.Drawing.Size(125, 15)
        TipoAmbNFeVendaLabel.TabIndex = 90
        TipoAmbNFeVendaLabel.Text = "Tipo Amb NFe Venda:"
        'ControleCaixa1VendaLabel
        ControleCaixa1VendaLabel.AutoSize = True
        ControleCaixa1VendaLabel.Location = New System.Drawing.Point(33, 1391)
        ControleCaixa1VendaLabel.Name = "ControleCaixa1VendaLabel"
        ControleCaixa1VendaLabel.Size = New System.Drawing.Size(131, 15)
        ControleCaixa1VendaLabel.TabIndex = 92
        ControleCaixa1VendaLabel.Text = "Controle Caixa1Venda:"
        'PedidoVendaLabel
        PedidoVendaLabel.AutoSize = True
        PedidoVendaLabel.Location = New System.Drawing.Point(33, 1420)
        PedidoVendaLabel.Name = "PedidoVendaLabel"
        PedidoVendaLabel.Size = New System.Drawing.Size(85, 15)
        PedidoVendaLabel.TabIndex = 94
        PedidoVendaLabel.Text = "Pedido Venda:"
        'ImageQrCodeNFCeVendaLabel
        ImageQrCodeNFCeVendaLabel.AutoSize = True
        ImageQrCodeNFCeVendaLabel.Location = New System.Drawing.Point(33, 1446)
        ImageQrCodeNFCeVendaLabel.Name = "ImageQrCodeNFCeVendaLabel"
        ImageQrCodeNFCeVendaLabel.Size = New System.Drawing.Size(162, 15)
        ImageQrCodeNFCeVendaLabel.TabIndex = 96
        ImageQrCodeNFCeVendaLabel.Text = "Image Qr Code NFCe Venda:"
        'SeriePlacaVendaLabel
        SeriePlacaVendaLabel.AutoSize = True
        SeriePlacaVendaLabel.Location = New System.Drawing.Point(33, 1505)
        SeriePlacaVendaLabel.Name = "SeriePlacaVendaLabel"
        SeriePlacaVendaLabel.Size = New System.Drawing.Size(107, 15)
        SeriePlacaVendaLabel.TabIndex = 98
        SeriePlacaVendaLabel.Text = "Serie Placa Venda:"
        'EquipamentoVeiculoVendaLabel
        EquipamentoVeiculoVendaLabel.AutoSize = True
        EquipamentoVeiculoVendaLabel.Location = New System.Drawing.Point(33, 1534)
        EquipamentoVeiculoVendaLabel.Name = "EquipamentoVeiculoVendaLabel"
        EquipamentoVeiculoVendaLabel.Size = New System.Drawing.Size(163, 15)
        EquipamentoVeiculoVendaLabel.TabIndex = 100
        EquipamentoVeiculoVendaLabel.Text = "Equipamento Veiculo Venda:"
        'BloqueadaVendaLabel
        BloqueadaVendaLabel.AutoSize = True
        BloqueadaVendaLabel.Location = New System.Drawing.Point(33, 1563)
        BloqueadaVendaLabel.Name = "BloqueadaVendaLabel"
        BloqueadaVendaLabel.Size = New System.Drawing.Size(105, 15)
        BloqueadaVendaLabel.TabIndex = 102
        BloqueadaVendaLabel.Text = "Bloqueada Venda:"
        'NProtNFeVendaLabel
        NProtNFeVendaLabel.AutoSize = True
        NProtNFeVendaLabel.Location = New System.Drawing.Point(33, 1592)
        NProtNFeVendaLabel.Name = "NProtNFeVendaLabel"
        NProtNFeVendaLabel.Size = New System.Drawing.Size(106, 15)
        NProtNFeVendaLabel.TabIndex = 104
        NProtNFeVendaLabel.Text = "n Prot NFe Venda:"
        'HoraFimVendaLabel
        HoraFimVendaLabel.AutoSize = True
        HoraFimVendaLabel.Location = New System.Drawing.Point(33, 1621)
        HoraFimVendaLabel.Name = "HoraFimVendaLabel"
        HoraFimVendaLabel.Size = New System.Drawing.Size(97, 15)
        HoraFimVendaLabel.TabIndex = 106
        HoraFimVendaLabel.Text = "Hora Fim Venda:"
        'ValorFormaPagVendaLabel
        ValorFormaPagVendaLabel.AutoSize = True
        ValorFormaPagVendaLabel.Location = New System.Drawing.Point(33, 1650)
        ValorFormaPagVendaLabel.Name = "ValorFormaPagVendaLabel"
        ValorFormaPagVendaLabel.Size = New System.Drawing.Size(136, 15)
        ValorFormaPagVendaLabel.TabIndex = 108
        ValorFormaPagVendaLabel.Text = "Valor Forma Pag Venda:"
        'PercFormaPagVendaLabel
        PercFormaPagVendaLabel.AutoSize = True
        PercFormaPagVendaLabel.Location = New System.Drawing.Point(33, 1679)
        PercFormaPagVendaLabel.Name = "PercFormaPagVendaLabel"
        PercFormaPagVendaLabel.Size = New System.Drawing.Size(133, 15)
        PercFormaPagVendaLabel.TabIndex = 110
        PercFormaPagVendaLabel.Text = "Perc Forma Pag Venda:"
        'DocDescFormaPagVendaLabel
        DocDescFormaPagVendaLabel.AutoSize = True
        DocDescFormaPagVendaLabel.Location = New System.Drawing.Point(33, 1708)
        DocDescFormaPagVendaLabel.Name = "DocDescFormaPagVendaLabel"
        DocDescFormaPagVendaLabel.Size = New System.Drawing.Size(160, 15)
        DocDescFormaPagVendaLabel.TabIndex = 112
        DocDescFormaPagVendaLabel.Text = "Doc Desc Forma Pag Venda:"
        'CodMunCliVendaLabel
        CodMunCliVendaLabel.AutoSize = True
        CodMunCliVendaLabel.Location = New System.Drawing.Point(33, 1737)
        CodMunCliVendaLabel.Name = "CodMunCliVendaLabel"
        CodMunCliVendaLabel.Size = New System.Drawing.Size(112, 15)
        CodMunCliVendaLabel.TabIndex = 114
        CodMunCliVendaLabel.Text = "Cod Mun Cli Venda:"
        'ProdutoLabel
        ProdutoLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ProdutoLabel.AutoSize = True
        ProdutoLabel.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProdutoLabel.ForeColor = System.Drawing.SystemColors.HotTrack
        ProdutoLabel.Location = New System.Drawing.Point(0, 467)
        ProdutoLabel.Name = "ProdutoLabel"
        ProdutoLabel.Size = New System.Drawing.Size(179, 29)
        ProdutoLabel.TabIndex = 206
        ProdutoLabel.Text = "&Código/Descrição"
        'CodigoBarrasProdLabel
        CodigoBarrasProdLabel.AutoSize = True
        CodigoBarrasProdLabel.Location = New System.Drawing.Point(23, 32)
        CodigoBarrasProdLabel.Name = "CodigoBarrasProdLabel"
        CodigoBarrasProdLabel.Size = New System.Drawing.Size(115, 15)
        CodigoBarrasProdLabel.TabIndex = 0
        CodigoBarrasProdLabel.Text = "Codigo Barras Prod:"
        'ProdutoProdLabel
        ProdutoProdLabel.AutoSize = True
        ProdutoProdLabel.Location = New System.Drawing.Point(23, 61)
        ProdutoProdLabel.Name = "ProdutoProdLabel"
        ProdutoProdLabel.Size = New System.Drawing.Size(84, 15)
        ProdutoProdLabel.TabIndex = 2
        ProdutoProdLabel.Text = "Produto Prod:"
        'UNProdLabel
        UNProdLabel.AutoSize = True
        UNProdLabel.Location = New System.Drawing.Point(23, 90)
        UNProdLabel.Name = "UNProdLabel"
        UNProdLabel.Size = New System.Drawing.Size(54, 15)
        UNProdLabel.TabIndex = 4
        UNProdLabel.Text = "UNProd:"
        'QuantidadeProdLabel
        QuantidadeProdLabel.AutoSize = True
        QuantidadeProdLabel.Location = New System.Drawing.Point(23, 119)
        QuantidadeProdLabel.Name = "QuantidadeProdLabel"
        QuantidadeProdLabel.Size = New System.Drawing.Size(103, 15)
        QuantidadeProdLabel.TabIndex = 6
        QuantidadeProdLabel.Text = "Quantidade Prod:"
        'PrecoUntProdLabel
        PrecoUntProdLabel.AutoSize = True
        PrecoUntProdLabel.Location = New System.Drawing.Point(23, 148)
        PrecoUntProdLabel.Name = "PrecoUntProdLabel"
        PrecoUntProdLabel.Size = New System.Drawing.Size(95, 15)
        PrecoUntProdLabel.TabIndex = 8
        PrecoUntProdLabel.Text = "Preco Unt Prod:"
        'PrecoTotalProdLabel
        PrecoTotalProdLabel.AutoSize = True
        PrecoTotalProdLabel.Location = New System.Drawing.Point(23, 177)
        PrecoTotalProdLabel.Name = "PrecoTotalProdLabel"
        PrecoTotalProdLabel.Size = New System.Drawing.Size(101, 15)
        PrecoTotalProdLabel.TabIndex = 10
        PrecoTotalProdLabel.Text = "Preco Total Prod:"
        'VendedorProdLabel
        VendedorProdLabel.AutoSize = True
        VendedorProdLabel.Location = New System.Drawing.Point(23, 206)
        VendedorProdLabel.Name = "VendedorProdLabel"
        VendedorProdLabel.Size = New System.Drawing.Size(93, 15)
        VendedorProdLabel.TabIndex = 12
        VendedorProdLabel.Text = "Vendedor Prod:"
        'MarcaProdLabel
        MarcaProdLabel.AutoSize = True
        MarcaProdLabel.Location = New System.Drawing.Point(23, 235)
        MarcaProdLabel.Name = "MarcaProdLabel"
        MarcaProdLabel.Size = New System.Drawing.Size(73, 15)
        MarcaProdLabel.TabIndex = 14
        MarcaProdLabel.Text = "Marca Prod:"
        'CorProdLabel
        CorProdLabel.AutoSize = True
        CorProdLabel.Location = New System.Drawing.Point(23, 264)
        CorProdLabel.Name = "CorProdLabel"
        CorProdLabel.Size = New System.Drawing.Size(58, 15)
        CorProdLabel.TabIndex = 16
        CorProdLabel.Text = "Cor Prod:"
        'DescontoProdLabel
        DescontoProdLabel.AutoSize = True
        DescontoProdLabel.Location = New System.Drawing.Point(23, 293)
        DescontoProdLabel.Name = "DescontoProdLabel"
        DescontoProdLabel.Size = New System.Drawing.Size(92, 15)
        DescontoProdLabel.TabIndex = 18
        DescontoProdLabel.Text = "Desconto Prod:"
        'TamanhoProdLabel
        TamanhoProdLabel.AutoSize = True
        TamanhoProdLabel.Location = New System.Drawing.Point(23, 322)
        TamanhoProdLabel.Name = "TamanhoProdLabel"
        TamanhoProdLabel.Size = New System.Drawing.Size(89, 15)
        TamanhoProdLabel.TabIndex = 20
        TamanhoProdLabel.Text = "Tamanho Prod:"
        'PesoProdLabel
        PesoProdLabel.AutoSize = True
        PesoProdLabel.Location = New System.Drawing.Point(23, 351)
        PesoProdLabel.Name = "PesoProdLabel"
        PesoProdLabel.Size = New System.Drawing.Size(65, 15)
        PesoProdLabel.TabIndex = 22
        PesoProdLabel.Text = "Peso Prod:"
        'LocalizacaoProdLabel
        LocalizacaoProdLabel.AutoSize = True
        LocalizacaoProdLabel.Location = New System.Drawing.Point(23, 380)
        LocalizacaoProdLabel.Name = "LocalizacaoProdLabel"
        LocalizacaoProdLabel.Size = New System.Drawing.Size(101, 15)
        LocalizacaoProdLabel.TabIndex = 24
        LocalizacaoProdLabel.Text = "Localizacao Prod:"
        'QuantVarejoProdLabel
        QuantVarejoProdLabel.AutoSize = True
        QuantVarejoProdLabel.Location = New System.Drawing.Point(23, 409)
        QuantVarejoProdLabel.Name = "QuantVarejoProdLabel"
        QuantVarejoProdLabel.Size = New System.Drawing.Size(111, 15)
        QuantVarejoProdLabel.TabIndex = 26
        QuantVarejoProdLabel.Text = "Quant Varejo Prod:"
        'QuantDepositoProdLabel
        QuantDepositoProdLabel.AutoSize = True
        QuantDepositoProdLabel.Location = New System.Drawing.Point(23, 438)
        QuantDepositoProdLabel.Name = "QuantDepositoProdLabel"
        QuantDepositoProdLabel.Size = New System.Drawing.Size(126, 15)
        QuantDepositoProdLabel.TabIndex = 28
        QuantDepositoProdLabel.Text = "Quant Deposito Prod:"
        'DataProdLabel
        DataProdLabel.AutoSize = True
        DataProdLabel.Location = New System.Drawing.Point(23, 467)
        DataProdLabel.Name = "DataProdLabel"
        DataProdLabel.Size = New System.Drawing.Size(65, 15)
        DataProdLabel.TabIndex = 30
        DataProdLabel.Text = "Data Prod:"
        'DescPercentualItemProdLabel
        DescPercentualItemProdLabel.AutoSize = True
        DescPercentualItemProdLabel.Location = New System.Drawing.Point(23, 496)
        DescPercentualItemProdLabel.Name = "DescPercentualItemProdLabel"
        DescPercentualItemProdLabel.Size = New System.Drawing.Size(159, 15)
        DescPercentualItemProdLabel.TabIndex = 32
        DescPercentualItemProdLabel.Text = "Desc Percentual Item Prod:"
        'TipoDeQuantidadeProdLabel
        TipoDeQuantidadeProdLabel.AutoSize = True
        TipoDeQuantidadeProdLabel.Location = New System.Drawing.Point(23, 525)
        TipoDeQuantidadeProdLabel.Name = "TipoDeQuantidadeProdLabel"
        TipoDeQuantidadeProdLabel.Size = New System.Drawing.Size(149, 15)
        TipoDeQuantidadeProdLabel.TabIndex = 34
        TipoDeQuantidadeProdLabel.Text = "Tipo De Quantidade Prod:"
        'CasasDecimaisProdLabel
        CasasDecimaisProdLabel.AutoSize = True
        CasasDecimaisProdLabel.Location = New System.Drawing.Point(23, 554)
        CasasDecimaisProdLabel.Name = "CasasDecimaisProdLabel"
        CasasDecimaisProdLabel.Size = New System.Drawing.Size(121, 15)
        CasasDecimaisProdLabel.TabIndex = 36
        CasasDecimaisProdLabel.Text = "Casas Decimais Prod:"
        'AliquotaProdLabel
        AliquotaProdLabel.AutoSize = True
        AliquotaProdLabel.Location = New System.Drawing.Point(23, 583)
        AliquotaProdLabel.Name = "AliquotaProdLabel"
        AliquotaProdLabel.Size = New System.Drawing.Size(85, 15)
        AliquotaProdLabel.TabIndex = 38
        AliquotaProdLabel.Text = "Aliquota Prod:"
        'TributosProdLabel
        TributosProdLabel.AutoSize = True
        TributosProdLabel.Location = New System.Drawing.Point(23, 612)
        TributosProdLabel.Name = "TributosProdLabel"
        TributosProdLabel.Size = New System.Drawing.Size(84, 15)
        TributosProdLabel.TabIndex = 40
        TributosProdLabel.Text = "Tributos Prod:"
        'ImpostosProdLabel
        ImpostosProdLabel.AutoSize = True
        ImpostosProdLabel.Location = New System.Drawing.Point(23, 641)
        ImpostosProdLabel.Name = "ImpostosProdLabel"
        ImpostosProdLabel.Size = New System.Drawing.Size(90, 15)
        ImpostosProdLabel.TabIndex = 42
        ImpostosProdLabel.Text = "Impostos Prod:"
        'CaixaProdLabel
        CaixaProdLabel.AutoSize = True
        CaixaProdLabel.Location = New System.Drawing.Point(23, 670)
        CaixaProdLabel.Name = "CaixaProdLabel"
        CaixaProdLabel.Size = New System.Drawing.Size(68, 15)
        CaixaProdLabel.TabIndex = 44
        CaixaProdLabel.Text = "Caixa Prod:"
        'FormaPagProdLabel
        FormaPagProdLabel.AutoSize = True
        FormaPagProdLabel.Location = New System.Drawing.Point(23, 699)
        FormaPagProdLabel.Name = "FormaPagProdLabel"
        FormaPagProdLabel.Size = New System.Drawing.Size(97, 15)
        FormaPagProdLabel.TabIndex = 46
        FormaPagProdLabel.Text = "Forma Pag Prod:"
        'UsuarioProdLabel
        UsuarioProdLabel.AutoSize = True
        UsuarioProdLabel.Location = New System.Drawing.Point(23, 728)
        UsuarioProdLabel.Name = "UsuarioProdLabel"
        UsuarioProdLabel.Size = New System.Drawing.Size(81, 15)
        UsuarioProdLabel.TabIndex = 48
        UsuarioProdLabel.Text = "Usuario Prod:"
        'TipoPrazoProdLabel
        TipoPrazoProdLabel.AutoSize = True
        TipoPrazoProdLabel.Location = New System.Drawing.Point(23, 757)
        TipoPrazoProdLabel.Name = "TipoPrazoProdLabel"
        TipoPrazoProdLabel.Size = New System.Drawing.Size(97, 15)
        TipoPrazoProdLabel.TabIndex = 50
        TipoPrazoProdLabel.Text = "Tipo Prazo Prod:"
        'StatusProdLabel
        StatusProdLabel.AutoSize = True
        StatusProdLabel.Location = New System.Drawing.Point(23, 786)
        StatusProdLabel.Name = "StatusProdLabel"
        StatusProdLabel.Size = New System.Drawing.Size(74, 15)
        StatusProdLabel.TabIndex = 52
        StatusProdLabel.Text = "Status Prod:"
        'DataCancelProdLabel
        DataCancelProdLabel.AutoSize = True
        DataCancelProdLabel.Location = New System.Drawing.Point(23, 815)
        DataCancelProdLabel.Name = "DataCancelProdLabel"
        DataCancelProdLabel.Size = New System.Drawing.Size(104, 15)
        DataCancelProdLabel.TabIndex = 54
        DataCancelProdLabel.Text = "Data Cancel Prod:"
        'TipoVendaProdLabel
        TipoVendaProdLabel.AutoSize = True
        TipoVendaProdLabel.Location = New System.Drawing.Point(23, 844)
        TipoVendaProdLabel.Name = "TipoVendaProdLabel"
        TipoVendaProdLabel.Size = New System.Drawing.Size(100, 15)
        TipoVendaProdLabel.TabIndex = 56
        TipoVendaProdLabel.Text = "Tipo Venda Prod:"
        'NItemProdLabel
        NItemProdLabel.AutoSize = True
        NItemProdLabel.Location = New System.Drawing.Point(23, 873)
        NItemProdLabel.Name = "NItemProdLabel"
        NItemProdLabel.Size = New System.Drawing.Size(76, 15)
        NItemProdLabel.TabIndex = 58
        NItemProdLabel.Text = "n Item Prod:"
        'CodCliProdLabel
        CodCliProdLabel.AutoSize = True
        CodCliProdLabel.Location = New System.Drawing.Point(23, 902)
        CodCliProdLabel.Name = "CodCliProdLabel"
        CodCliProdLabel.Size = New System.Drawing.Size(76, 15)
        CodCliProdLabel.TabIndex = 60
        CodCliProdLabel.Text = "Cod Cli Prod:"
        'PreSaldoProdLabel
        PreSaldoProdLabel.AutoSize = True
        PreSaldoProdLabel.Location = New System.Drawing.Point(23, 931)
        PreSaldoProdLabel.Name = "PreSaldoProdLabel"
        PreSaldoProdLabel.Size = New System.Drawing.Size(91, 15)
        PreSaldoProdLabel.TabIndex = 62
        PreSaldoProdLabel.Text = "Pre Saldo Prod:"
        'QtdAtualEstoqueProdLabel
        QtdAtualEstoqueProdLabel.AutoSize = True
        QtdAtualEstoqueProdLabel.Location = New System.Drawing.Point(23, 960)
        QtdAtualEstoqueProdLabel.Name = "QtdAtualEstoqueProdLabel"
        QtdAtualEstoqueProdLabel.Size = New System.Drawing.Size(139, 15)
        QtdAtualEstoqueProdLabel.TabIndex = 64
        QtdAtualEstoqueProdLabel.Text = "Qtd Atual Estoque Prod:"
        'VolumesVendaProdLabel
        VolumesVendaProdLabel.AutoSize = True
        VolumesVendaProdLabel.Location = New System.Drawing.Point(23, 989)
        VolumesVendaProdLabel.Name = "VolumesVendaProdLabel"
        VolumesVendaProdLabel.Size = New System.Drawing.Size(123, 15)
        VolumesVendaProdLabel.TabIndex = 66
        VolumesVendaProdLabel.Text = "Volumes Venda Prod:"
        'PedidoVendaProdutoLabel
        PedidoVendaProdutoLabel.AutoSize = True
        PedidoVendaProdutoLabel.Location = New System.Drawing.Point(23, 1018)
        PedidoVendaProdutoLabel.Name = "PedidoVendaProdutoLabel"
        PedidoVendaProdutoLabel.Size = New System.Drawing.Size(133, 15)
        PedidoVendaProdutoLabel.TabIndex = 68
        PedidoVendaProdutoLabel.Text = "Pedido Venda Produto:"
        'ControleProdutoLabel
        ControleProdutoLabel.AutoSize = True
        ControleProdutoLabel.Location = New System.Drawing.Point(23, 1047)
        ControleProdutoLabel.Name = "ControleProdutoLabel"
        ControleProdutoLabel.Size = New System.Drawing.Size(106, 15)
        ControleProdutoLabel.TabIndex = 70
        ControleProdutoLabel.Text = "Controle Produto:"
        'ValorLiquidoProdLabel
        ValorLiquidoProdLabel.AutoSize = True
        ValorLiquidoProdLabel.Location = New System.Drawing.Point(23, 1076)
        ValorLiquidoProdLabel.Name = "ValorLiquidoProdLabel"
        ValorLiquidoProdLabel.Size = New System.Drawing.Size(110, 15)
        ValorLiquidoProdLabel.TabIndex = 72
        ValorLiquidoProdLabel.Text = "Valor Liquido Prod:"
        'CustoMedioEstoqueProdLabel
        CustoMedioEstoqueProdLabel.AutoSize = True
        CustoMedioEstoqueProdLabel.Location = New System.Drawing.Point(23, 1105)
        CustoMedioEstoqueProdLabel.Name = "CustoMedioEstoqueProdLabel"
        CustoMedioEstoqueProdLabel.Size = New System.Drawing.Size(155, 15)
        CustoMedioEstoqueProdLabel.TabIndex = 74
        CustoMedioEstoqueProdLabel.Text = "Custo Medio Estoque Prod:"
        'MargemMediaLucroEstoqueProdLabel
        MargemMediaLucroEstoqueProdLabel.AutoSize = True
        MargemMediaLucroEstoqueProdLabel.Location = New System.Drawing.Point(23, 1134)
        MargemMediaLucroEstoqueProdLabel.Name = "MargemMediaLucroEstoqueProdLabel"
        MargemMediaLucroEstoqueProdLabel.Size = New System.Drawing.Size(204, 15)
        MargemMediaLucroEstoqueProdLabel.TabIndex = 76
        MargemMediaLucroEstoqueProdLabel.Text = "Margem Media Lucro Estoque Prod:"
        'ServicoVendaProdLabel
        ServicoVendaProdLabel.AutoSize = True
        ServicoVendaProdLabel.Location = New System.Drawing.Point(23, 1163)
        ServicoVendaProdLabel.Name = "ServicoVendaProdLabel"
        ServicoVendaProdLabel.Size = New System.Drawing.Size(118, 15)
        ServicoVendaProdLabel.TabIndex = 78
        ServicoVendaProdLabel.Text = "Servico Venda Prod:"
        'ControleEstoqueLabel
        ControleEstoqueLabel.AutoSize = True
        ControleEstoqueLabel.Location = New System.Drawing.Point(50, 31)
        ControleEstoqueLabel.Name = "ControleEstoqueLabel"
        ControleEstoqueLabel.Size = New System.Drawing.Size(105, 15)
        ControleEstoqueLabel.TabIndex = 0
        ControleEstoqueLabel.Text = "Controle Estoque:"
        'CodigoBarrasEstoqueLabel
        CodigoBarrasEstoqueLabel.AutoSize = True
        CodigoBarrasEstoqueLabel.Location = New System.Drawing.Point(50, 60)
        CodigoBarrasEstoqueLabel.Name = "CodigoBarrasEstoqueLabel"
        CodigoBarrasEstoqueLabel.Size = New System.Drawing.Size(133, 15)
        CodigoBarrasEstoqueLabel.TabIndex = 2
        CodigoBarrasEstoqueLabel.Text = "Codigo Barras Estoque:"
        'CodigoAtacOrigemEstoqueLabel
        CodigoAtacOrigemEstoqueLabel.AutoSize = True
        CodigoAtacOrigemEstoqueLabel.Location = New System.Drawing.Point(50, 89)
        CodigoAtacOrigemEstoqueLabel.Name = "CodigoAtacOrigemEstoqueLabel"
        CodigoAtacOrigemEstoqueLabel.Size = New System.Drawing.Size(168, 15)
        CodigoAtacOrigemEstoqueLabel.TabIndex = 4
        CodigoAtacOrigemEstoqueLabel.Text = "Codigo Atac Origem Estoque:"
        'CodigoBarrasAdicionalEstoqueLabel
        CodigoBarrasAdicionalEstoqueLabel.AutoSize = True
        CodigoBarrasAdicionalEstoqueLabel.Location = New System.Drawing.Point(50, 118)
        CodigoBarrasAdicionalEstoqueLabel.Name = "CodigoBarrasAdicionalEstoqueLabel"
        CodigoBarrasAdicionalEstoqueLabel.Size = New System.Drawing.Size(186, 15)
        CodigoBarrasAdicionalEstoqueLabel.TabIndex = 6
        CodigoBarrasAdicionalEstoqueLabel.Text = "Codigo Barras Adicional Estoque:"
        'CodigoCaixaAtacadoEstoqueLabel
        CodigoCaixaAtacadoEstoqueLabel.AutoSize = True
        CodigoCaixaAtacadoEstoqueLabel.Location = New System.Drawing.Point(50, 147)
        CodigoCaixaAtacadoEstoqueLabel.Name = "CodigoCaixaAtacadoEstoqueLabel"
        CodigoCaixaAtacadoEstoqueLabel.Size = New System.Drawing.Size(175, 15)
        CodigoCaixaAtacadoEstoqueLabel.TabIndex = 8
        CodigoCaixaAtacadoEstoqueLabel.Text = "Codigo Caixa Atacado Estoque:"
        'ProdutoEstoqueLabel
        ProdutoEstoqueLabel.AutoSize = True
        ProdutoEstoqueLabel.Location = New System.Drawing.Point(50, 176)
        ProdutoEstoqueLabel.Name = "ProdutoEstoqueLabel"
        ProdutoEstoqueLabel.Size = New System.Drawing.Size(102, 15)
        ProdutoEstoqueLabel.TabIndex = 10
        ProdutoEstoqueLabel.Text = "Produto Estoque:"
        'UnidadeEstoqueLabel
        UnidadeEstoqueLabel.AutoSize = True
        UnidadeEstoqueLabel.Location = New System.Drawing.Point(50, 205)
        UnidadeEstoqueLabel.Name = "UnidadeEstoqueLabel"
        UnidadeEstoqueLabel.Size = New System.Drawing.Size(103, 15)
        UnidadeEstoqueLabel.TabIndex = 12
        UnidadeEstoqueLabel.Text = "Unidade Estoque:"
        'ApresentacaoEstoqueLabel
        ApresentacaoEstoqueLabel.AutoSize = True
        ApresentacaoEstoqueLabel.Location = New System.Drawing.Point(50, 234)
        ApresentacaoEstoqueLabel.Name = "ApresentacaoEstoqueLabel"
        ApresentacaoEstoqueLabel.Size = New System.Drawing.Size(133, 15)
        ApresentacaoEstoqueLabel.TabIndex = 14
        ApresentacaoEstoqueLabel.Text = "Apresentacao Estoque:"
        'UNAtacadoEstoqueLabel
        UNAtacadoEstoqueLabel.AutoSize = True
        UNAtacadoEstoqueLabel.Location = New System.Drawing.Point(50, 263)
        UNAtacadoEstoqueLabel.Name = "UNAtacadoEstoqueLabel"
        UNAtacadoEstoqueLabel.Size = New System.Drawing.Size(120, 15)
        UNAtacadoEstoqueLabel.TabIndex = 16
        UNAtacadoEstoqueLabel.Text = "UNAtacado Estoque:"
        'QuantidadeAtacadoEstoqueLabel
        QuantidadeAtacadoEstoqueLabel.AutoSize = True
        QuantidadeAtacadoEstoqueLabel.Location = New System.Drawing.Point(50, 292)
        QuantidadeAtacadoEstoqueLabel.Name = "QuantidadeAtacadoEstoqueLabel"
        QuantidadeAtacadoEstoqueLabel.Size = New System.Drawing.Size(169, 15)
        QuantidadeAtacadoEstoqueLabel.TabIndex = 18
        QuantidadeAtacadoEstoqueLabel.Text = "Quantidade Atacado Estoque:"
        'UNEmbalagemEstoqueLabel
        UNEmbalagemEstoqueLabel.AutoSize = True
        UNEmbalagemEstoqueLabel.Location = New System.Drawing.Point(50, 321)
        UNEmbalagemEstoqueLabel.Name = "UNEmbalagemEstoqueLabel"
        UNEmbalagemEstoqueLabel.Size = New System.Drawing.Size(139, 15)
        UNEmbalagemEstoqueLabel.TabIndex = 20
        UNEmbalagemEstoqueLabel.Text = "UNEmbalagem Estoque:"
        'QuantidadeEmbalagemEstoqueLabel
        QuantidadeEmbalagemEstoqueLabel.AutoSize = True
        QuantidadeEmbalagemEstoqueLabel.Location = New System.Drawing.Point(50, 350)
        QuantidadeEmbalagemEstoqueLabel.Name = "QuantidadeEmbalagemEstoqueLabel"
        QuantidadeEmbalagemEstoqueLabel.Size = New System.Drawing.Size(188, 15)
        QuantidadeEmbalagemEstoqueLabel.TabIndex = 22
        QuantidadeEmbalagemEstoqueLabel.Text = "Quantidade Embalagem Estoque:"
        'PesoEstoqueLabel
        PesoEstoqueLabel.AutoSize = True
        PesoEstoqueLabel.Location = New System.Drawing.Point(50, 379)
        PesoEstoqueLabel.Name = "PesoEstoqueLabel"
        PesoEstoqueLabel.Size = New System.Drawing.Size(83, 15)
        PesoEstoqueLabel.TabIndex = 24
        PesoEstoqueLabel.Text = "Peso Estoque:"
        'TamanhoEstoqueLabel
        TamanhoEstoqueLabel.AutoSize = True
        TamanhoEstoqueLabel.Location = New System.Drawing.Point(50, 408)
        TamanhoEstoqueLabel.Name = "TamanhoEstoqueLabel"
        TamanhoEstoqueLabel.Size = New System.Drawing.Size(107, 15)
        TamanhoEstoqueLabel.TabIndex = 26
        TamanhoEstoqueLabel.Text = "Tamanho Estoque:"
        'CorEstoqueLabel
        CorEstoqueLabel.AutoSize = True
        CorEstoqueLabel.Location = New System.Drawing.Point(50, 437)
        CorEstoqueLabel.Name = "CorEstoqueLabel"
        CorEstoqueLabel.Size = New System.Drawing.Size(76, 15)
        CorEstoqueLabel.TabIndex = 28
        CorEstoqueLabel.Text = "Cor Estoque:"
        'MarcaEstoqueLabel
        MarcaEstoqueLabel.AutoSize = True
        MarcaEstoqueLabel.Location = New System.Drawing.Point(50, 466)
        MarcaEstoqueLabel.Name = "MarcaEstoqueLabel"
        MarcaEstoqueLabel.Size = New System.Drawing.Size(91, 15)
        MarcaEstoqueLabel.TabIndex = 30
        MarcaEstoqueLabel.Text = "Marca Estoque:"
        'FornecedorEstoqueLabel
        FornecedorEstoqueLabel.AutoSize = True
        FornecedorEstoqueLabel.Location = New System.Drawing.Point(50, 495)
        FornecedorEstoqueLabel.Name = "FornecedorEstoqueLabel"
        FornecedorEstoqueLabel.Size = New System.Drawing.Size(121, 15)
        FornecedorEstoqueLabel.TabIndex = 32
        FornecedorEstoqueLabel.Text = "Fornecedor Estoque:"
        'GrupoEstoqueLabel
        GrupoEstoqueLabel.AutoSize = True
        GrupoEstoqueLabel.Location = New System.Drawing.Point(50, 524)
        GrupoEstoqueLabel.Name = "GrupoEstoqueLabel"
        GrupoEstoqueLabel.Size = New System.Drawing.Size(92, 15)
        GrupoEstoqueLabel.TabIndex = 34
        GrupoEstoqueLabel.Text = "Grupo Estoque:"
        'SubGrupoEstoqueLabel
        SubGrupoEstoqueLabel.AutoSize = True
        SubGrupoEstoqueLabel.Location = New System.Drawing.Point(50, 553)
        SubGrupoEstoqueLabel.Name = "SubGrupoEstoqueLabel"
        SubGrupoEstoqueLabel.Size = New System.Drawing.Size(116, 15)
        SubGrupoEstoqueLabel.TabIndex = 36
        SubGrupoEstoqueLabel.Text = "Sub Grupo Estoque:"
        'BaseCompPrincAtivoEstoqueLabel
        BaseCompPrincAtivoEstoqueLabel.AutoSize = True
        BaseCompPrincAtivoEstoqueLabel.Location = New System.Drawing.Point(50, 582)
        BaseCompPrincAtivoEstoqueLabel.Name = "BaseCompPrincAtivoEstoqueLabel"
        BaseCompPrincAtivoEstoqueLabel.Size = New System.Drawing.Size(182, 15)
        BaseCompPrincAtivoEstoqueLabel.TabIndex = 38
        BaseCompPrincAtivoEstoqueLabel.Text = "Base Comp Princ Ativo Estoque:"
        'ClasseEstoqueLabel
        ClasseEstoqueLabel.AutoSize = True
        ClasseEstoqueLabel.Location = New System.Drawing.Point(50, 611)
        ClasseEstoqueLabel.Name = "ClasseEstoqueLabel"
        ClasseEstoqueLabel.Size = New System.Drawing.Size(90, 15)
        ClasseEstoqueLabel.TabIndex = 40
        ClasseEstoqueLabel.Text = "Classe Estoque:"
        'FotoProdutoEstoqueLabel
        FotoProdutoEstoqueLabel.AutoSize = True
        FotoProdutoEstoqueLabel.Location = New System.Drawing.Point(50, 637)
        FotoProdutoEstoqueLabel.Name = "FotoProdutoEstoqueLabel"
        FotoProdutoEstoqueLabel.Size = New System.Drawing.Size(130, 15)
        FotoProdutoEstoqueLabel.TabIndex = 42
        FotoProdutoEstoqueLabel.Text = "Foto Produto Estoque:"
        'DataCadastroInfEstoqueLabel
        DataCadastroInfEstoqueLabel.AutoSize = True
        DataCadastroInfEstoqueLabel.Location = New System.Drawing.Point(50, 696)
        DataCadastroInfEstoqueLabel.Name = "DataCadastroInfEstoqueLabel"
        DataCadastroInfEstoqueLabel.Size = New System.Drawing.Size(153, 15)
        DataCadastroInfEstoqueLabel.TabIndex = 44
        DataCadastroInfEstoqueLabel.Text = "Data Cadastro Inf Estoque:"
        'DataUltimaSaidaInfEstoqueLabel
        DataUltimaSaidaInfEstoqueLabel.AutoSize = True
        DataUltimaSaidaInfEstoqueLabel.Location = New System.Drawing.Point(50, 725)
        DataUltimaSaidaInfEstoqueLabel.Name = "DataUltimaSaidaInfEstoqueLabel"
        DataUltimaSaidaInfEstoqueLabel.Size = New System.Drawing.Size(174, 15)
        DataUltimaSaidaInfEstoqueLabel.TabIndex = 46
        DataUltimaSaidaInfEstoqueLabel.Text = "Data Ultima Saida Inf Estoque:"
        'DataValidadeInfEstoqueLabel
        DataValidadeInfEstoqueLabel.AutoSize = True
        DataValidadeInfEstoqueLabel.Location = New System.Drawing.Point(50, 754)
        DataValidadeInfEstoqueLabel.Name = "DataValidadeInfEstoqueLabel"
        DataValidadeInfEstoqueLabel.Size = New System.Drawing.Size(151, 15)
        DataValidadeInfEstoqueLabel.TabIndex = 48
        DataValidadeInfEstoqueLabel.Text = "Data Validade Inf Estoque:"
        'QuantidadeCompraInfEstoqueLabel
        QuantidadeCompraInfEstoqueLabel.AutoSize = True
        QuantidadeCompraInfEstoqueLabel.Location = New System.Drawing.Point(50, 783)
        QuantidadeCompraInfEstoqueLabel.Name = "QuantidadeCompraInfEstoqueLabel"
        QuantidadeCompraInfEstoqueLabel.Size = New System.Drawing.Size(186, 15)
        QuantidadeCompraInfEstoqueLabel.TabIndex = 50
        QuantidadeCompraInfEstoqueLabel.Text = "Quantidade Compra Inf Estoque:"
        'MediaSaidaDiaInfEstoqueLabel
        MediaSaidaDiaInfEstoqueLabel.AutoSize = True
        MediaSaidaDiaInfEstoqueLabel.Location = New System.Drawing.Point(50, 812)
        MediaSaidaDiaInfEstoqueLabel.Name = "MediaSaidaDiaInfEstoqueLabel"
        MediaSaidaDiaInfEstoqueLabel.Size = New System.Drawing.Size(163, 15)
        MediaSaidaDiaInfEstoqueLabel.TabIndex = 52
        MediaSaidaDiaInfEstoqueLabel.Text = "Media Saida Dia Inf Estoque:"
        'PrecoCompraInfEstoqueLabel
        PrecoCompraInfEstoqueLabel.AutoSize = True
        PrecoCompraInfEstoqueLabel.Location = New System.Drawing.Point(50, 841)
        PrecoCompraInfEstoqueLabel.Name = "PrecoCompraInfEstoqueLabel"
        PrecoCompraInfEstoqueLabel.Size = New System.Drawing.Size(154, 15)
        PrecoCompraInfEstoqueLabel.TabIndex = 54
        PrecoCompraInfEstoqueLabel.Text = "Preco Compra Inf Estoque:"
        'DataAlteracaoInfEstoqueLabel
        DataAlteracaoInfEstoqueLabel.AutoSize = True
        DataAlteracaoInfEstoqueLabel.Location = New System.Drawing.Point(50, 870)
        DataAlteracaoInfEstoqueLabel.Name = "DataAlteracaoInfEstoqueLabel"
        DataAlteracaoInfEstoqueLabel.Size = New System.Drawing.Size(158, 15)
        DataAlteracaoInfEstoqueLabel.TabIndex = 56
        DataAlteracaoInfEstoqueLabel.Text = "Data Alteracao Inf Estoque:"
        'UltimoUsuarioInfEstoqueLabel
        UltimoUsuarioInfEstoqueLabel.AutoSize = True
        UltimoUsuarioInfEstoqueLabel.Location = New System.Drawing.Point(50, 899)
        UltimoUsuarioInfEstoqueLabel.Name = "UltimoUsuarioInfEstoqueLabel"
        UltimoUsuarioInfEstoqueLabel.Size = New System.Drawing.Size(159, 15)
        UltimoUsuarioInfEstoqueLabel.TabIndex = 58
        UltimoUsuarioInfEstoqueLabel.Text = "Ultimo Usuario Inf Estoque:"
        'QtdMinimaEstoqueLabel
        QtdMinimaEstoqueLabel.AutoSize = True
        QtdMinimaEstoqueLabel.Location = New System.Drawing.Point(50, 928)
        QtdMinimaEstoqueLabel.Name = "QtdMinimaEstoqueLabel"
        QtdMinimaEstoqueLabel.Size = New System.Drawing.Size(122, 15)
        QtdMinimaEstoqueLabel.TabIndex = 60
        QtdMinimaEstoqueLabel.Text = "Qtd Minima Estoque:"
        'SaldoQtdEstoqueLabel
        SaldoQtdEstoqueLabel.AutoSize = True
        SaldoQtdEstoqueLabel.Location = New System.Drawing.Point(50, 957)
        SaldoQtdEstoqueLabel.Name = "SaldoQtdEstoqueLabel"
        SaldoQtdEstoqueLabel.Size = New System.Drawing.Size(111, 15)
        SaldoQtdEstoqueLabel.TabIndex = 62
        SaldoQtdEstoqueLabel.Text = "Saldo Qtd Estoque:"
        'QtdDepositoEstoqueLabel
        QtdDepositoEstoqueLabel.AutoSize = True
        QtdDepositoEstoqueLabel.Location = New System.Drawing.Point(50, 986)
        QtdDepositoEstoqueLabel.Name = "QtdDepositoEstoqueLabel"
        QtdDepositoEstoqueLabel.Size = New System.Drawing.Size(131, 15)
        QtdDepositoEstoqueLabel.TabIndex = 64
        QtdDepositoEstoqueLabel.Text = "Qtd Deposito Estoque:"
        'QtdCompraEstoqueLabel
        QtdCompraEstoqueLabel.AutoSize = True
        QtdCompraEstoqueLabel.Location = New System.Drawing.Point(50, 1015)
        QtdCompraEstoqueLabel.Name = "QtdCompraEstoqueLabel"
        QtdCompraEstoqueLabel.Size = New System.Drawing.Size(124, 15)
        QtdCompraEstoqueLabel.TabIndex = 66
        QtdCompraEstoqueLabel.Text = "Qtd Compra Estoque:"
        'SaldoQtdTotalEstoqueLabel
        SaldoQtdTotalEstoqueLabel.AutoSize = True
        SaldoQtdTotalEstoqueLabel.Location = New System.Drawing.Point(50, 1044)
        SaldoQtdTotalEstoqueLabel.Name = "SaldoQtdTotalEstoqueLabel"
        SaldoQtdTotalEstoqueLabel.Size = New System.Drawing.Size(141, 15)
        SaldoQtdTotalEstoqueLabel.TabIndex = 68
        SaldoQtdTotalEstoqueLabel.Text = "Saldo Qtd Total Estoque:"
        'SaldoQtdFiscalEstoqueLabel
        SaldoQtdFiscalEstoqueLabel.AutoSize = True
        SaldoQtdFiscalEstoqueLabel.Location = New System.Drawing.Point(50, 1073)
        SaldoQtdFiscalEstoqueLabel.Name = "SaldoQtdFiscalEstoqueLabel"
        SaldoQtdFiscalEstoqueLabel.Size = New System.Drawing.Size(143, 15)
        SaldoQtdFiscalEstoqueLabel.TabIndex = 70
        SaldoQtdFiscalEstoqueLabel.Text = "Saldo Qtd Fiscal Estoque:"
        'PrCustoEstoqueLabel
        PrCustoEstoqueLabel.AutoSize = True
        PrCustoEstoqueLabel.Location = New System.Drawing.Point(50, 1102)
        PrCustoEstoqueLabel.Name = "PrCustoEstoqueLabel"
        PrCustoEstoqueLabel.Size = New System.Drawing.Size(103, 15)
        PrCustoEstoqueLabel.TabIndex = 72
        PrCustoEstoqueLabel.Text = "Pr Custo Estoque:"
        'PrCustoAtacadoEstoqueLabel
        PrCustoAtacadoEstoqueLabel.AutoSize = True
        PrCustoAtacadoEstoqueLabel.Location = New System.Drawing.Point(50, 1131)
        PrCustoAtacadoEstoqueLabel.Name = "PrCustoAtacadoEstoqueLabel"
        PrCustoAtacadoEstoqueLabel.Size = New System.Drawing.Size(151, 15)
        PrCustoAtacadoEstoqueLabel.TabIndex = 74
        PrCustoAtacadoEstoqueLabel.Text = "Pr Custo Atacado Estoque:"
        'PrCustoMedioEstoqueLabel
        PrCustoMedioEstoqueLabel.AutoSize = True
        PrCustoMedioEstoqueLabel.Location = New System.Drawing.Point(50, 1160)
        PrCustoMedioEstoqueLabel.Name = "PrCustoMedioEstoqueLabel"
        PrCustoMedioEstoqueLabel.Size = New System.Drawing.Size(141, 15)
        PrCustoMedioEstoqueLabel.TabIndex = 76
        PrCustoMedioEstoqueLabel.Text = "Pr Custo Medio Estoque:"
        'PrCustoMedioAtacadoEstoqueLabel
        PrCustoMedioAtacadoEstoqueLabel.AutoSize = True
        PrCustoMedioAtacadoEstoqueLabel.Location = New System.Drawing.Point(50, 1189)
        PrCustoMedioAtacadoEstoqueLabel.Name = "PrCustoMedioAtacadoEstoqueLabel"
        PrCustoMedioAtacadoEstoqueLabel.Size = New System.Drawing.Size(189, 15)
        PrCustoMedioAtacadoEstoqueLabel.TabIndex = 78
        PrCustoMedioAtacadoEstoqueLabel.Text = "Pr Custo Medio Atacado Estoque:"
        'PercMargem1EstoqueLabel
        PercMargem1EstoqueLabel.AutoSize = True
        PercMargem1EstoqueLabel.Location = New System.Drawing.Point(50, 1218)
        PercMargem1EstoqueLabel.Name = "PercMargem1EstoqueLabel"
        PercMargem1EstoqueLabel.Size = New System.Drawing.Size(136, 15)
        PercMargem1EstoqueLabel.TabIndex = 80
        PercMargem1EstoqueLabel.Text = "Perc Margem1Estoque:"
        'PercMargem2EstoqueLabel
        PercMargem2EstoqueLabel.AutoSize = True
        PercMargem2EstoqueLabel.Location = New System.Drawing.Point(50, 1247)
        PercMargem2EstoqueLabel.Name = "PercMargem2EstoqueLabel"
        PercMargem2EstoqueLabel.Size = New System.Drawing.Size(136, 15)
        PercMargem2EstoqueLabel.TabIndex = 82
        PercMargem2EstoqueLabel.Text = "Perc Margem2Estoque:"
        'PercMargem3EstoqueLabel
        PercMargem3EstoqueLabel.AutoSize = True
        PercMargem3EstoqueLabel.Location = New System.Drawing.Point(50, 1276)
        PercMargem3EstoqueLabel.Name = "PercMargem3EstoqueLabel"
        PercMargem3EstoqueLabel.Size = New System.Drawing.Size(136, 15)
        PercMargem3EstoqueLabel.TabIndex = 84
        PercMargem3EstoqueLabel.Text = "Perc Margem3Estoque:"
        'PercMargem4EstoqueLabel
        PercMargem4EstoqueLabel.AutoSize = True
        PercMargem4EstoqueLabel.Location = New System.Drawing.Point(50, 1305)
        PercMargem4EstoqueLabel.Name = "PercMargem4EstoqueLabel"
        PercMargem4EstoqueLabel.Size = New System.Drawing.Size(136, 15)
        PercMargem4EstoqueLabel.TabIndex = 86
        PercMargem4EstoqueLabel.Text = "Perc Margem4Estoque:"
        'PrVendaVarejo1EstoqueLabel
        PrVendaVarejo1EstoqueLabel.AutoSize = True
        PrVendaVarejo1EstoqueLabel.Location = New System.Drawing.Point(50, 1334)
        PrVendaVarejo1EstoqueLabel.Name = "PrVendaVarejo1EstoqueLabel"
        PrVendaVarejo1EstoqueLabel.Size = New System.Drawing.Size(148, 15)
        PrVendaVarejo1EstoqueLabel.TabIndex = 88
        PrVendaVarejo1EstoqueLabel.Text = "Pr Venda Varejo1Estoque:"
        'PrVendaVarejo2EstoqueLabel
        PrVendaVarejo2EstoqueLabel.AutoSize = True
        PrVendaVarejo2EstoqueLabel.Location = New System.Drawing.Point(50, 1363)
        PrVendaVarejo2EstoqueLabel.Name = "PrVendaVarejo2EstoqueLabel"
        PrVendaVarejo2EstoqueLabel.Size = New System.Drawing.Size(148, 15)
        PrVendaVarejo2EstoqueLabel.TabIndex = 90
        PrVendaVarejo2EstoqueLabel.Text = "Pr Venda Varejo2Estoque:"
        'PrVendaVarejo3EstoqueLabel
        PrVendaVarejo3EstoqueLabel.AutoSize = True
        PrVendaVarejo3EstoqueLabel.Location = New System.Drawing.Point(50, 1392)
        PrVendaVarejo3EstoqueLabel.Name = "PrVendaVarejo3EstoqueLabel"
        PrVendaVarejo3EstoqueLabel.Size = New System.Drawing.Size(148, 15)
        PrVendaVarejo3EstoqueLabel.TabIndex = 92
        PrVendaVarejo3EstoqueLabel.Text = "Pr Venda Varejo3Estoque:"
        'PrVendaVarejo4EstoqueLabel
        PrVendaVarejo4EstoqueLabel.AutoSize = True
        PrVendaVarejo4EstoqueLabel.Location = New System.Drawing.Point(50, 1421)
        PrVendaVarejo4EstoqueLabel.Name = "PrVendaVarejo4EstoqueLabel"
        PrVendaVarejo4EstoqueLabel.Size = New System.Drawing.Size(148, 15)
        PrVendaVarejo4EstoqueLabel.TabIndex = 94
        PrVendaVarejo4EstoqueLabel.Text = "Pr Venda Varejo4Estoque:"
        'PercMargem1AtacEstoqueLabel
        PercMargem1AtacEstoqueLabel.AutoSize = True
        PercMargem1AtacEstoqueLabel.Location = New System.Drawing.Point(50, 1450)
        PercMargem1AtacEstoqueLabel.Name = "PercMargem1AtacEstoqueLabel"
        PercMargem1AtacEstoqueLabel.Size = New System.Drawing.Size(164, 15)
        PercMargem1AtacEstoqueLabel.TabIndex = 96
        PercMargem1AtacEstoqueLabel.Text = "Perc Margem1Atac Estoque:"
        'PercMargem2AtacEstoqueLabel
        PercMargem2AtacEstoqueLabel.AutoSize = True
        PercMargem2AtacEstoqueLabel.Location = New System.Drawing.Point(50, 1479)
        PercMargem2AtacEstoqueLabel.Name = "PercMargem2AtacEstoqueLabel"
        PercMargem2AtacEstoqueLabel.Size = New System.Drawing.Size(164, 15)
        PercMargem2AtacEstoqueLabel.TabIndex = 98
        PercMargem2AtacEstoqueLabel.Text = "Perc Margem2Atac Estoque:"
        'PercMargem3AtacEstoqueLabel
        PercMargem3AtacEstoqueLabel.AutoSize = True
        PercMargem3AtacEstoqueLabel.Location = New System.Drawing.Point(50, 1508)
        PercMargem3AtacEstoqueLabel.Name = "PercMargem3AtacEstoqueLabel"
        PercMargem3AtacEstoqueLabel.Size = New System.Drawing.Size(164, 15)
        PercMargem3AtacEstoqueLabel.TabIndex = 100
        PercMargem3AtacEstoqueLabel.Text = "Perc Margem3Atac Estoque:"
        'PercMargem4AtacEstoqueLabel
        PercMargem4AtacEstoqueLabel.AutoSize = True
        PercMargem4AtacEstoqueLabel.Location = New System.Drawing.Point(50, 1537)
        PercMargem4AtacEstoqueLabel.Name = "PercMargem4AtacEstoqueLabel"
        PercMargem4AtacEstoqueLabel.Size = New System.Drawing.Size(164, 15)
        PercMargem4AtacEstoqueLabel.TabIndex = 102
        PercMargem4AtacEstoqueLabel.Text = "Perc Margem4Atac Estoque:"
        'PrVendaAtac1EstoqueLabel
        PrVendaAtac1EstoqueLabel.AutoSize = True
        PrVendaAtac1EstoqueLabel.Location = New System.Drawing.Point(50, 1566)
        PrVendaAtac1EstoqueLabel.Name = "PrVendaAtac1EstoqueLabel"
        PrVendaAtac1EstoqueLabel.Size = New System.Drawing.Size(138, 15)
        PrVendaAtac1EstoqueLabel.TabIndex = 104
        PrVendaAtac1EstoqueLabel.Text = "Pr Venda Atac1Estoque:"
        'PrVendaAtac2EstoqueLabel
        PrVendaAtac2EstoqueLabel.AutoSize = True
        PrVendaAtac2EstoqueLabel.Location = New System.Drawing.Point(50, 1595)
        PrVendaAtac2EstoqueLabel.Name = "PrVendaAtac2EstoqueLabel"
        PrVendaAtac2EstoqueLabel.Size = New System.Drawing.Size(138, 15)
        PrVendaAtac2EstoqueLabel.TabIndex = 106
        PrVendaAtac2EstoqueLabel.Text = "Pr Venda Atac2Estoque:"
        'PrVendaAtac3EstoqueLabel
        PrVendaAtac3EstoqueLabel.AutoSize = True
        PrVendaAtac3EstoqueLabel.Location = New System.Drawing.Point(50, 1624)
        PrVendaAtac3EstoqueLabel.Name = "PrVendaAtac3EstoqueLabel"
        PrVendaAtac3EstoqueLabel.Size = New System.Drawing.Size(138, 15)
        PrVendaAtac3EstoqueLabel.TabIndex = 108
        PrVendaAtac3EstoqueLabel.Text = "Pr Venda Atac3Estoque:"
        'PrVendaAtac4EstoqueLabel
        PrVendaAtac4EstoqueLabel.AutoSize = True
        PrVendaAtac4EstoqueLabel.Location = New System.Drawing.Point(50, 1653)
        PrVendaAtac4EstoqueLabel.Name = "PrVendaAtac4EstoqueLabel"
        PrVendaAtac4EstoqueLabel.Size = New System.Drawing.Size(138, 15)
        PrVendaAtac4EstoqueLabel.TabIndex = 110
        PrVendaAtac4EstoqueLabel.Text = "Pr Venda Atac4Estoque:"
        'PerMargemMedioEstoqueLabel
        PerMargemMedioEstoqueLabel.AutoSize = True
        PerMargemMedioEstoqueLabel.Location = New System.Drawing.Point(50, 1682)
        PerMargemMedioEstoqueLabel.Name = "PerMargemMedioEstoqueLabel"
        PerMargemMedioEstoqueLabel.Size = New System.Drawing.Size(164, 15)
        PerMargemMedioEstoqueLabel.TabIndex = 112
        PerMargemMedioEstoqueLabel.Text = "Per Margem Medio Estoque:"
        'PrVendaMedioEstoqueLabel
        PrVendaMedioEstoqueLabel.AutoSize = True
        PrVendaMedioEstoqueLabel.Location = New System.Drawing.Point(50, 1711)
        PrVendaMedioEstoqueLabel.Name = "PrVendaMedioEstoqueLabel"
        PrVendaMedioEstoqueLabel.Size = New System.Drawing.Size(144, 15)
        PrVendaMedioEstoqueLabel.TabIndex = 114
        PrVendaMedioEstoqueLabel.Text = "Pr Venda Medio Estoque:"
        'PrFracaoEmbalagemEstoqueLabel
        PrFracaoEmbalagemEstoqueLabel.AutoSize = True
        PrFracaoEmbalagemEstoqueLabel.Location = New System.Drawing.Point(50, 1740)
        PrFracaoEmbalagemEstoqueLabel.Name = "PrFracaoEmbalagemEstoqueLabel"
        PrFracaoEmbalagemEstoqueLabel.Size = New System.Drawing.Size(175, 15)
        PrFracaoEmbalagemEstoqueLabel.TabIndex = 116
        PrFracaoEmbalagemEstoqueLabel.Text = "Pr Fracao Embalagem Estoque:"
        'PrTotFracaoEmbalagemEstoqueLabel
        PrTotFracaoEmbalagemEstoqueLabel.AutoSize = True
        PrTotFracaoEmbalagemEstoqueLabel.Location = New System.Drawing.Point(50, 1769)
        PrTotFracaoEmbalagemEstoqueLabel.Name = "PrTotFracaoEmbalagemEstoqueLabel"
        PrTotFracaoEmbalagemEstoqueLabel.Size = New System.Drawing.Size(196, 15)
        PrTotFracaoEmbalagemEstoqueLabel.TabIndex = 118
        PrTotFracaoEmbalagemEstoqueLabel.Text = "Pr Tot Fracao Embalagem Estoque:"
        'ComisaoPercEstoqueLabel
        ComisaoPercEstoqueLabel.AutoSize = True
        ComisaoPercEstoqueLabel.Location = New System.Drawing.Point(50, 1798)
        ComisaoPercEstoqueLabel.Name = "ComisaoPercEstoqueLabel"
        ComisaoPercEstoqueLabel.Size = New System.Drawing.Size(131, 15)
        ComisaoPercEstoqueLabel.TabIndex = 120
        ComisaoPercEstoqueLabel.Text = "Comisao Perc Estoque:"
        'ComisaoVlFxEstoqueLabel
        ComisaoVlFxEstoqueLabel.AutoSize = True
        ComisaoVlFxEstoqueLabel.Location = New System.Drawing.Point(50, 1827)
        ComisaoVlFxEstoqueLabel.Name = "ComisaoVlFxEstoqueLabel"
        ComisaoVlFxEstoqueLabel.Size = New System.Drawing.Size(133, 15)
        ComisaoVlFxEstoqueLabel.TabIndex = 122
        ComisaoVlFxEstoqueLabel.Text = "Comisao Vl Fx Estoque:"
        'DescPromocionalEstoqueLabel
        DescPromocionalEstoqueLabel.AutoSize = True
        DescPromocionalEstoqueLabel.Location = New System.Drawing.Point(50, 1856)
        DescPromocionalEstoqueLabel.Name = "DescPromocionalEstoqueLabel"
        DescPromocionalEstoqueLabel.Size = New System.Drawing.Size(156, 15)
        DescPromocionalEstoqueLabel.TabIndex = 124
        DescPromocionalEstoqueLabel.Text = "Desc Promocional Estoque:"
        'VasioVsEstoqueLabel
        VasioVsEstoqueLabel.AutoSize = True
        VasioVsEstoqueLabel.Location = New System.Drawing.Point(50, 1885)
        VasioVsEstoqueLabel.Name = "VasioVsEstoqueLabel"
        VasioVsEstoqueLabel.Size = New System.Drawing.Size(101, 15)
        VasioVsEstoqueLabel.TabIndex = 126
        VasioVsEstoqueLabel.Text = "Vasio Vs Estoque:"
        'CheioVsEstoqueLabel
        CheioVsEstoqueLabel.AutoSize = True
        CheioVsEstoqueLabel.Location = New System.Drawing.Point(50, 1914)
        CheioVsEstoqueLabel.Name = "CheioVsEstoqueLabel"
        CheioVsEstoqueLabel.Size = New System.Drawing.Size(104, 15)
        CheioVsEstoqueLabel.TabIndex = 128
        CheioVsEstoqueLabel.Text = "Cheio Vs Estoque:"
        'TotalVsEstoqueLabel
        TotalVsEstoqueLabel.AutoSize = True
        TotalVsEstoqueLabel.Location = New System.Drawing.Point(50, 1943)
        TotalVsEstoqueLabel.Name = "TotalVsEstoqueLabel"
        TotalVsEstoqueLabel.Size = New System.Drawing.Size(100, 15)
        TotalVsEstoqueLabel.TabIndex = 130
        TotalVsEstoqueLabel.Text = "Total Vs Estoque:"
        'OrigemTrbEstoqueLabel
        OrigemTrbEstoqueLabel.AutoSize = True
        OrigemTrbEstoqueLabel.Location = New System.Drawing.Point(50, 1972)
        OrigemTrbEstoqueLabel.Name = "OrigemTrbEstoqueLabel"
        OrigemTrbEstoqueLabel.Size = New System.Drawing.Size(120, 15)
        OrigemTrbEstoqueLabel.TabIndex = 132
        OrigemTrbEstoqueLabel.Text = "Origem Trb Estoque:"
        'CFOPSaidaPdEstoqueLabel
        CFOPSaidaPdEstoqueLabel.AutoSize = True
        CFOPSaidaPdEstoqueLabel.Location = New System.Drawing.Point(50, 2001)
        CFOPSaidaPdEstoqueLabel.Name = "CFOPSaidaPdEstoqueLabel"
        CFOPSaidaPdEstoqueLabel.Size = New System.Drawing.Size(132, 15)
        CFOPSaidaPdEstoqueLabel.TabIndex = 134
        CFOPSaidaPdEstoqueLabel.Text = "CFOPSaida Pd Estoque:"
        'CFOPEntraPdEstoqueLabel
        CFOPEntraPdEstoqueLabel.AutoSize = True
        CFOPEntraPdEstoqueLabel.Location = New System.Drawing.Point(50, 2030)
        CFOPEntraPdEstoqueLabel.Name = "CFOPEntraPdEstoqueLabel"
        CFOPEntraPdEstoqueLabel.Size = New System.Drawing.Size(132, 15)
        CFOPEntraPdEstoqueLabel.TabIndex = 136
        CFOPEntraPdEstoqueLabel.Text = "CFOPEntra Pd Estoque:"
        'SituacaoTrbEstoqueLabel
        SituacaoTrbEstoqueLabel.AutoSize = True
        SituacaoTrbEstoqueLabel.Location = New System.Drawing.Point(50, 2059)
        SituacaoTrbEstoqueLabel.Name = "SituacaoTrbEstoqueLabel"
        SituacaoTrbEstoqueLabel.Size = New System.Drawing.Size(125, 15)
        SituacaoTrbEstoqueLabel.TabIndex = 138
        SituacaoTrbEstoqueLabel.Text = "Situacao Trb Estoque:"
        'AliquotaICMSEstoqueLabel
        AliquotaICMSEstoqueLabel.AutoSize = True
        AliquotaICMSEstoqueLabel.Location = New System.Drawing.Point(50, 2088)
        AliquotaICMSEstoqueLabel.Name = "AliquotaICMSEstoqueLabel"
        AliquotaICMSEstoqueLabel.Size = New System.Drawing.Size(132, 15)
        AliquotaICMSEstoqueLabel.TabIndex = 140
        AliquotaICMSEstoqueLabel.Text = "Aliquota ICMSEstoque:"
        'PercRedBcICMSEstoqueLabel
        PercRedBcICMSEstoqueLabel.AutoSize = True
        PercRedBcICMSEstoqueLabel.Location = New System.Drawing.Point(50, 2117)
        PercRedBcICMSEstoqueLabel.Name = "PercRedBcICMSEstoqueLabel"
        PercRedBcICMSEstoqueLabel.Size = New System.Drawing.Size(153, 15)
        PercRedBcICMSEstoqueLabel.TabIndex = 142
        PercRedBcICMSEstoqueLabel.Text = "Perc Red Bc ICMSEstoque:"
        'AliquotaMVAEstoqueLabel
        AliquotaMVAEstoqueLabel.AutoSize = True
        AliquotaMVAEstoqueLabel.Location = New System.Drawing.Point(50, 2146)
        AliquotaMVAEstoqueLabel.Name = "AliquotaMVAEstoqueLabel"
        AliquotaMVAEstoqueLabel.Size = New System.Drawing.Size(129, 15)
        AliquotaMVAEstoqueLabel.TabIndex = 144
        AliquotaMVAEstoqueLabel.Text = "Aliquota MVAEstoque:"
        'NCMSHEstoqueLabel
        NCMSHEstoqueLabel.AutoSize = True
        NCMSHEstoqueLabel.Location = New System.Drawing.Point(50, 2175)
        NCMSHEstoqueLabel.Name = "NCMSHEstoqueLabel"
        NCMSHEstoqueLabel.Size = New System.Drawing.Size(97, 15)
        NCMSHEstoqueLabel.TabIndex = 146
        NCMSHEstoqueLabel.Text = "NCMSHEstoque:"
        'CESTEstoqueLabel
        CESTEstoqueLabel.AutoSize = True
        CESTEstoqueLabel.Location = New System.Drawing.Point(50, 2204)
        CESTEstoqueLabel.Name = "CESTEstoqueLabel"
        CESTEstoqueLabel.Size = New System.Drawing.Size(81, 15)
        CESTEstoqueLabel.TabIndex = 148
        CESTEstoqueLabel.Text = "CESTEstoque:"
        'OrigemNomeEstoqueLabel
        OrigemNomeEstoqueLabel.AutoSize = True
        OrigemNomeEstoqueLabel.Location = New System.Drawing.Point(50, 2233)
        OrigemNomeEstoqueLabel.Name = "OrigemNomeEstoqueLabel"
        OrigemNomeEstoqueLabel.Size = New System.Drawing.Size(136, 15)
        OrigemNomeEstoqueLabel.TabIndex = 150
        OrigemNomeEstoqueLabel.Text = "Origem Nome Estoque:"
        'CFOPSaidaNomeEstoqueLabel
        CFOPSaidaNomeEstoqueLabel.AutoSize = True
        CFOPSaidaNomeEstoqueLabel.Location = New System.Drawing.Point(50, 2262)
        CFOPSaidaNomeEstoqueLabel.Name = "CFOPSaidaNomeEstoqueLabel"
        CFOPSaidaNomeEstoqueLabel.Size = New System.Drawing.Size(152, 15)
        CFOPSaidaNomeEstoqueLabel.TabIndex = 152
        CFOPSaidaNomeEstoqueLabel.Text = "CFOPSaida Nome Estoque:"
        'CFOPEntraNomeEstoqueLabel
        CFOPEntraNomeEstoqueLabel.AutoSize = True
        CFOPEntraNomeEstoqueLabel.Location = New System.Drawing.Point(50, 2291)
        CFOPEntraNomeEstoqueLabel.Name = "CFOPEntraNomeEstoqueLabel"
        CFOPEntraNomeEstoqueLabel.Size = New System.Drawing.Size(152, 15)
        CFOPEntraNomeEstoqueLabel.TabIndex = 154
        CFOPEntraNomeEstoqueLabel.Text = "CFOPEntra Nome Estoque:"
        'SituacaoTrbNomeEstoqueLabel
        SituacaoTrbNomeEstoqueLabel.AutoSize = True
        SituacaoTrbNomeEstoqueLabel.Location = New System.Drawing.Point(50, 2320)
        SituacaoTrbNomeEstoqueLabel.Name = "SituacaoTrbNomeEstoqueLabel"
        SituacaoTrbNomeEstoqueLabel.Size = New System.Drawing.Size(162, 15)
        SituacaoTrbNomeEstoqueLabel.TabIndex = 156
        SituacaoTrbNomeEstoqueLabel.Text = "Situacao Trb Nome Estoque:"
        'FixaAliqInternaBitEstoqueLabel
        FixaAliqInternaBitEstoqueLabel.AutoSize = True
        FixaAliqInternaBitEstoqueLabel.Location = New System.Drawing.Point(50, 2351)
        FixaAliqInternaBitEstoqueLabel.Name = "FixaAliqInternaBitEstoqueLabel"
        FixaAliqInternaBitEstoqueLabel.Size = New System.Drawing.Size(166, 15)
        FixaAliqInternaBitEstoqueLabel.TabIndex = 158
        FixaAliqInternaBitEstoqueLabel.Text = "Fixa Aliq Interna Bit Estoque:"
        'FixaOrigemInternaBitEstoqueLabel
        FixaOrigemInternaBitEstoqueLabel.AutoSize = True
        FixaOrigemInternaBitEstoqueLabel.Location = New System.Drawing.Point(50, 2381)
        FixaOrigemInternaBitEstoqueLabel.Name = "FixaOrigemInternaBitEstoqueLabel"
        FixaOrigemInternaBitEstoqueLabel.Size = New System.Drawing.Size(187, 15)
        FixaOrigemInternaBitEstoqueLabel.TabIndex = 160
        FixaOrigemInternaBitEstoqueLabel.Text = "Fixa Origem Interna Bit Estoque:"
        'ModBaseCalcICMSEstoqueLabel
        ModBaseCalcICMSEstoqueLabel.AutoSize = True
        ModBaseCalcICMSEstoqueLabel.Location = New System.Drawing.Point(50, 2409)
        ModBaseCalcICMSEstoqueLabel.Name = "ModBaseCalcICMSEstoqueLabel"
        ModBaseCalcICMSEstoqueLabel.Size = New System.Drawing.Size(165, 15)
        ModBaseCalcICMSEstoqueLabel.TabIndex = 162
        ModBaseCalcICMSEstoqueLabel.Text = "Mod Base Calc ICMSEstoque:"
        'ModBaseCalcICMSSTEstoqueLabel
        ModBaseCalcICMSSTEstoqueLabel.AutoSize = True
        ModBaseCalcICMSSTEstoqueLabel.Location = New System.Drawing.Point(50, 2438)
        ModBaseCalcICMSSTEstoqueLabel.Name = "ModBaseCalcICMSSTEstoqueLabel"
        ModBaseCalcICMSSTEstoqueLabel.Size = New System.Drawing.Size(179, 15)
        ModBaseCalcICMSSTEstoqueLabel.TabIndex = 164
        ModBaseCalcICMSSTEstoqueLabel.Text = "Mod Base Calc ICMSSTEstoque:"
        'AliqIPiEstoqueLabel
        AliqIPiEstoqueLabel.AutoSize = True
        AliqIPiEstoqueLabel.Location = New System.Drawing.Point(50, 2467)
        AliqIPiEstoqueLabel.Name = "AliqIPiEstoqueLabel"
        AliqIPiEstoqueLabel.Size = New System.Drawing.Size(95, 15)
        AliqIPiEstoqueLabel.TabIndex = 166
        AliqIPiEstoqueLabel.Text = "Aliq IPi Estoque:"
        'CodIPiEstoqueLabel
        CodIPiEstoqueLabel.AutoSize = True
        CodIPiEstoqueLabel.Location = New System.Drawing.Point(50, 2496)
        CodIPiEstoqueLabel.Name = "CodIPiEstoqueLabel"
        CodIPiEstoqueLabel.Size = New System.Drawing.Size(95, 15)
        CodIPiEstoqueLabel.TabIndex = 168
        CodIPiEstoqueLabel.Text = "Cod IPi Estoque:"
        'CSTICMSEstoqueLabel
        CSTICMSEstoqueLabel.AutoSize = True
        CSTICMSEstoqueLabel.Location = New System.Drawing.Point(50, 2525)
        CSTICMSEstoqueLabel.Name = "CSTICMSEstoqueLabel"
        CSTICMSEstoqueLabel.Size = New System.Drawing.Size(104, 15)
        CSTICMSEstoqueLabel.TabIndex = 170
        CSTICMSEstoqueLabel.Text = "CSTICMSEstoque:"
        'TaxaEstoqueLabel
        TaxaEstoqueLabel.AutoSize = True
        TaxaEstoqueLabel.Location = New System.Drawing.Point(50, 2554)
        TaxaEstoqueLabel.Name = "TaxaEstoqueLabel"
        TaxaEstoqueLabel.Size = New System.Drawing.Size(82, 15)
        TaxaEstoqueLabel.TabIndex = 172
        TaxaEstoqueLabel.Text = "Taxa Estoque:"
        'SituacaoTrbIPiEstoqueLabel
        SituacaoTrbIPiEstoqueLabel.AutoSize = True
        SituacaoTrbIPiEstoqueLabel.Location = New System.Drawing.Point(50, 2583)
        SituacaoTrbIPiEstoqueLabel.Name = "SituacaoTrbIPiEstoqueLabel"
        SituacaoTrbIPiEstoqueLabel.Size = New System.Drawing.Size(142, 15)
        SituacaoTrbIPiEstoqueLabel.TabIndex = 174
        SituacaoTrbIPiEstoqueLabel.Text = "Situacao Trb IPi Estoque:"
        'AliquotaIPiPercEstoqueLabel
        AliquotaIPiPercEstoqueLabel.AutoSize = True
        AliquotaIPiPercEstoqueLabel.Location = New System.Drawing.Point(50, 2612)
        AliquotaIPiPercEstoqueLabel.Name = "AliquotaIPiPercEstoqueLabel"
        AliquotaIPiPercEstoqueLabel.Size = New System.Drawing.Size(148, 15)
        AliquotaIPiPercEstoqueLabel.TabIndex = 176
        AliquotaIPiPercEstoqueLabel.Text = "Aliquota IPi Perc Estoque:"
        'SituacaoTrbPIsEstoqueLabel
        SituacaoTrbPIsEstoqueLabel.AutoSize = True
        SituacaoTrbPIsEstoqueLabel.Location = New System.Drawing.Point(50, 2641)
        SituacaoTrbPIsEstoqueLabel.Name = "SituacaoTrbPIsEstoqueLabel"
        SituacaoTrbPIsEstoqueLabel.Size = New System.Drawing.Size(144, 15)
        SituacaoTrbPIsEstoqueLabel.TabIndex = 178
        SituacaoTrbPIsEstoqueLabel.Text = "Situacao Trb PIs Estoque:"
        'AliquotaPIsPercEstoqueLabel
        AliquotaPIsPercEstoqueLabel.AutoSize = True
        AliquotaPIsPercEstoqueLabel.Location = New System.Drawing.Point(50, 2670)
        AliquotaPIsPercEstoqueLabel.Name = "AliquotaPIsPercEstoqueLabel"
        AliquotaPIsPercEstoqueLabel.Size = New System.Drawing.Size(150, 15)
        AliquotaPIsPercEstoqueLabel.TabIndex = 180
        AliquotaPIsPercEstoqueLabel.Text = "Aliquota PIs Perc Estoque:"
        'SituacaoTrbConfinsEstoqueLabel
        SituacaoTrbConfinsEstoqueLabel.AutoSize = True
        SituacaoTrbConfinsEstoqueLabel.Location = New System.Drawing.Point(50, 2699)
        SituacaoTrbConfinsEstoqueLabel.Name = "SituacaoTrbConfinsEstoqueLabel"
        SituacaoTrbConfinsEstoqueLabel.Size = New System.Drawing.Size(169, 15)
        SituacaoTrbConfinsEstoqueLabel.TabIndex = 182
        SituacaoTrbConfinsEstoqueLabel.Text = "Situacao Trb Confins Estoque:"
        'AliquotaConfinPercEstoqueLabel
        AliquotaConfinPercEstoqueLabel.AutoSize = True
        AliquotaConfinPercEstoqueLabel.Location = New System.Drawing.Point(50, 2728)
        AliquotaConfinPercEstoqueLabel.Name = "AliquotaConfinPercEstoqueLabel"
        AliquotaConfinPercEstoqueLabel.Size = New System.Drawing.Size(170, 15)
        AliquotaConfinPercEstoqueLabel.TabIndex = 184
        AliquotaConfinPercEstoqueLabel.Text = "Aliquota Confin Perc Estoque:"
        'TipoItemEstoqueLabel
        TipoItemEstoqueLabel.AutoSize = True
        TipoItemEstoqueLabel.Location = New System.Drawing.Point(50, 2757)
        TipoItemEstoqueLabel.Name = "TipoItemEstoqueLabel"
        TipoItemEstoqueLabel.Size = New System.Drawing.Size(111, 15)
        TipoItemEstoqueLabel.TabIndex = 186
        TipoItemEstoqueLabel.Text = "Tipo Item Estoque:"
        'SituacaoItemEstoqueLabel
        SituacaoItemEstoqueLabel.AutoSize = True
        SituacaoItemEstoqueLabel.Location = New System.Drawing.Point(50, 2786)
        SituacaoItemEstoqueLabel.Name = "SituacaoItemEstoqueLabel"
        SituacaoItemEstoqueLabel.Size = New System.Drawing.Size(134, 15)
        SituacaoItemEstoqueLabel.TabIndex = 188
        SituacaoItemEstoqueLabel.Text = "Situacao Item Estoque:"
        'CodContabilNumEstoqueLabel
        CodContabilNumEstoqueLabel.AutoSize = True
        CodContabilNumEstoqueLabel.Location = New System.Drawing.Point(50, 2815)
        CodContabilNumEstoqueLabel.Name = "CodContabilNumEstoqueLabel"
        CodContabilNumEstoqueLabel.Size = New System.Drawing.Size(156, 15)
        CodContabilNumEstoqueLabel.TabIndex = 190
        CodContabilNumEstoqueLabel.Text = "Cod Contabil Num Estoque:"
        'CodContaNomeEstoqueLabel
        CodContaNomeEstoqueLabel.AutoSize = True
        CodContaNomeEstoqueLabel.Location = New System.Drawing.Point(50, 2844)
        CodContaNomeEstoqueLabel.Name = "CodContaNomeEstoqueLabel"
        CodContaNomeEstoqueLabel.Size = New System.Drawing.Size(150, 15)
        CodContaNomeEstoqueLabel.TabIndex = 192
        CodContaNomeEstoqueLabel.Text = "Cod Conta Nome Estoque:"
        'ServicoBitEstoqueLabel
        ServicoBitEstoqueLabel.AutoSize = True
        ServicoBitEstoqueLabel.Location = New System.Drawing.Point(50, 2875)
        ServicoBitEstoqueLabel.Name = "ServicoBitEstoqueLabel"
        ServicoBitEstoqueLabel.Size = New System.Drawing.Size(118, 15)
        ServicoBitEstoqueLabel.TabIndex = 194
        ServicoBitEstoqueLabel.Text = "Servico Bit Estoque:"
        'InativoBitEstoqueLabel
        InativoBitEstoqueLabel.AutoSize = True
        InativoBitEstoqueLabel.Location = New System.Drawing.Point(50, 2905)
        InativoBitEstoqueLabel.Name = "InativoBitEstoqueLabel"
        InativoBitEstoqueLabel.Size = New System.Drawing.Size(115, 15)
        InativoBitEstoqueLabel.TabIndex = 196
        InativoBitEstoqueLabel.Text = "Inativo Bit Estoque:"
        'GradProdutosBitEstoqueLabel
        GradProdutosBitEstoqueLabel.AutoSize = True
        GradProdutosBitEstoqueLabel.Location = New System.Drawing.Point(50, 2935)
        GradProdutosBitEstoqueLabel.Name = "GradProdutosBitEstoqueLabel"
        GradProdutosBitEstoqueLabel.Size = New System.Drawing.Size(156, 15)
        GradProdutosBitEstoqueLabel.TabIndex = 198
        GradProdutosBitEstoqueLabel.Text = "Grad Produtos Bit Estoque:"
        'ItemFracionadoBitEstoqueLabel
        ItemFracionadoBitEstoqueLabel.AutoSize = True
        ItemFracionadoBitEstoqueLabel.Location = New System.Drawing.Point(50, 2965)
        ItemFracionadoBitEstoqueLabel.Name = "ItemFracionadoBitEstoqueLabel"
        ItemFracionadoBitEstoqueLabel.Size = New System.Drawing.Size(166, 15)
        ItemFracionadoBitEstoqueLabel.TabIndex = 200
        ItemFracionadoBitEstoqueLabel.Text = "Item Fracionado Bit Estoque:"
        'ItemEtiquetaBitBalancaEstoqueLabel
        ItemEtiquetaBitBalancaEstoqueLabel.AutoSize = True
        ItemEtiquetaBitBalancaEstoqueLabel.Location = New System.Drawing.Point(50, 2995)
        ItemEtiquetaBitBalancaEstoqueLabel.Name = "ItemEtiquetaBitBalancaEstoqueLabel"
        ItemEtiquetaBitBalancaEstoqueLabel.Size = New System.Drawing.Size(197, 15)
        ItemEtiquetaBitBalancaEstoqueLabel.TabIndex = 202
        ItemEtiquetaBitBalancaEstoqueLabel.Text = "Item Etiqueta Bit Balanca Estoque:"
        'PrAtualizadoBitEstoqueLabel
        PrAtualizadoBitEstoqueLabel.AutoSize = True
        PrAtualizadoBitEstoqueLabel.Location = New System.Drawing.Point(50, 3025)
        PrAtualizadoBitEstoqueLabel.Name = "PrAtualizadoBitEstoqueLabel"
        PrAtualizadoBitEstoqueLabel.Size = New System.Drawing.Size(149, 15)
        PrAtualizadoBitEstoqueLabel.TabIndex = 204
        PrAtualizadoBitEstoqueLabel.Text = "Pr Atualizado Bit Estoque:"
        'AgregacaoBitComposicaoEstoqueLabel
        AgregacaoBitComposicaoEstoqueLabel.AutoSize = True
        AgregacaoBitComposicaoEstoqueLabel.Location = New System.Drawing.Point(50, 3055)
        AgregacaoBitComposicaoEstoqueLabel.Name = "AgregacaoBitComposicaoEstoqueLabel"
        AgregacaoBitComposicaoEstoqueLabel.Size = New System.Drawing.Size(204, 15)
        AgregacaoBitComposicaoEstoqueLabel.TabIndex = 206
        AgregacaoBitComposicaoEstoqueLabel.Text = "Agregacao Bit Composicao Estoque:"
        'ItemMaisBitCodigoEstoqueLabel
        ItemMaisBitCodigoEstoqueLabel.AutoSize = True
        ItemMaisBitCodigoEstoqueLabel.Location = New System.Drawing.Point(50, 3085)
        ItemMaisBitCodigoEstoqueLabel.Name = "ItemMaisBitCodigoEstoqueLabel"
        ItemMaisBitCodigoEstoqueLabel.Size = New System.Drawing.Size(172, 15)
        ItemMaisBitCodigoEstoqueLabel.TabIndex = 208
        ItemMaisBitCodigoEstoqueLabel.Text = "Item Mais Bit Codigo Estoque:"
        'ConvenioBitEstoqueLabel
        ConvenioBitEstoqueLabel.AutoSize = True
        ConvenioBitEstoqueLabel.Location = New System.Drawing.Point(50, 3115)
        ConvenioBitEstoqueLabel.Name = "ConvenioBitEstoqueLabel"
        ConvenioBitEstoqueLabel.Size = New System.Drawing.Size(128, 15)
        ConvenioBitEstoqueLabel.TabIndex = 210
        ConvenioBitEstoqueLabel.Text = "Convenio Bit Estoque:"
        'PrMonitorBitEstoqueLabel
        PrMonitorBitEstoqueLabel.AutoSize = True
        PrMonitorBitEstoqueLabel.Location = New System.Drawing.Point(50, 3145)
        PrMonitorBitEstoqueLabel.Name = "PrMonitorBitEstoqueLabel"
        PrMonitorBitEstoqueLabel.Size = New System.Drawing.Size(136, 15)
        PrMonitorBitEstoqueLabel.TabIndex = 212
        PrMonitorBitEstoqueLabel.Text = "Pr Monitor Bit Estoque:"
        'GenericoBitEstoqueLabel
        GenericoBitEstoqueLabel.AutoSize = True
        GenericoBitEstoqueLabel.Location = New System.Drawing.Point(50, 3175)
        GenericoBitEstoqueLabel.Name = "GenericoBitEstoqueLabel"
        GenericoBitEstoqueLabel.Size = New System.Drawing.Size(127, 15)
        GenericoBitEstoqueLabel.TabIndex = 214
        GenericoBitEstoqueLabel.Text = "Generico Bit Estoque:"
        'ObsEstoqueLabel
        ObsEstoqueLabel.AutoSize = True
        ObsEstoqueLabel.Location = New System.Drawing.Point(50, 3203)
        ObsEstoqueLabel.Name = "ObsEstoqueLabel"
        ObsEstoqueLabel.Size = New System.Drawing.Size(78, 15)
        ObsEstoqueLabel.TabIndex = 216
        ObsEstoqueLabel.Text = "Obs Estoque:"
        'SimplesInfoCustoLabel
        SimplesInfoCustoLabel.AutoSize = True
        SimplesInfoCustoLabel.Location = New System.Drawing.Point(50, 3234)
        SimplesInfoCustoLabel.Name = "SimplesInfoCustoLabel"
        SimplesInfoCustoLabel.Size = New System.Drawing.Size(113, 15)
        SimplesInfoCustoLabel.TabIndex = 218
        SimplesInfoCustoLabel.Text = "Simples Info Custo:"
        'PresumidoInfoCustoLabel
        PresumidoInfoCustoLabel.AutoSize = True
        PresumidoInfoCustoLabel.Location = New System.Drawing.Point(50, 3264)
        PresumidoInfoCustoLabel.Name = "PresumidoInfoCustoLabel"
        PresumidoInfoCustoLabel.Size = New System.Drawing.Size(129, 15)
        PresumidoInfoCustoLabel.TabIndex = 220
        PresumidoInfoCustoLabel.Text = "Presumido Info Custo:"
        'LucroRealInfoCustoLabel
        LucroRealInfoCustoLabel.AutoSize = True
        LucroRealInfoCustoLabel.Location = New System.Drawing.Point(50, 3294)
        LucroRealInfoCustoLabel.Name = "LucroRealInfoCustoLabel"
        LucroRealInfoCustoLabel.Size = New System.Drawing.Size(128, 15)
        LucroRealInfoCustoLabel.TabIndex = 222
        LucroRealInfoCustoLabel.Text = "Lucro Real Info Custo:"
        'PrecoCompraInfoCustoLabel
        PrecoCompraInfoCustoLabel.AutoSize = True
        PrecoCompraInfoCustoLabel.Location = New System.Drawing.Point(50, 3322)
        PrecoCompraInfoCustoLabel.Name = "PrecoCompraInfoCustoLabel"
        PrecoCompraInfoCustoLabel.Size = New System.Drawing.Size(148, 15)
        PrecoCompraInfoCustoLabel.TabIndex = 224
        PrecoCompraInfoCustoLabel.Text = "Preco Compra Info Custo:"
        'ValorIPIInfoCustoLabel
        ValorIPIInfoCustoLabel.AutoSize = True
        ValorIPIInfoCustoLabel.Location = New System.Drawing.Point(50, 3351)
        ValorIPIInfoCustoLabel.Name = "ValorIPIInfoCustoLabel"
        ValorIPIInfoCustoLabel.Size = New System.Drawing.Size(113, 15)
        ValorIPIInfoCustoLabel.TabIndex = 226
        ValorIPIInfoCustoLabel.Text = "Valor IPIInfo Custo:"
        'IpiPercCompInfoCustoLabel
        IpiPercCompInfoCustoLabel.AutoSize = True
        IpiPercCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3380)
        IpiPercCompInfoCustoLabel.Name = "IpiPercCompInfoCustoLabel"
        IpiPercCompInfoCustoLabel.Size = New System.Drawing.Size(147, 15)
        IpiPercCompInfoCustoLabel.TabIndex = 228
        IpiPercCompInfoCustoLabel.Text = "Ipi Perc Comp Info Custo:"
        'RetencaoCompInfoCustoLabel
        RetencaoCompInfoCustoLabel.AutoSize = True
        RetencaoCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3409)
        RetencaoCompInfoCustoLabel.Name = "RetencaoCompInfoCustoLabel"
        RetencaoCompInfoCustoLabel.Size = New System.Drawing.Size(158, 15)
        RetencaoCompInfoCustoLabel.TabIndex = 230
        RetencaoCompInfoCustoLabel.Text = "Retencao Comp Info Custo:"
        'FretePercCompInfoCustoLabel
        FretePercCompInfoCustoLabel.AutoSize = True
        FretePercCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3438)
        FretePercCompInfoCustoLabel.Name = "FretePercCompInfoCustoLabel"
        FretePercCompInfoCustoLabel.Size = New System.Drawing.Size(163, 15)
        FretePercCompInfoCustoLabel.TabIndex = 232
        FretePercCompInfoCustoLabel.Text = "Frete Perc Comp Info Custo:"
        'FreteValorCompInfoCustoLabel
        FreteValorCompInfoCustoLabel.AutoSize = True
        FreteValorCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3467)
        FreteValorCompInfoCustoLabel.Name = "FreteValorCompInfoCustoLabel"
        FreteValorCompInfoCustoLabel.Size = New System.Drawing.Size(166, 15)
        FreteValorCompInfoCustoLabel.TabIndex = 234
        FreteValorCompInfoCustoLabel.Text = "Frete Valor Comp Info Custo:"
        'ICMSPercCompInfoCustoLabel
        ICMSPercCompInfoCustoLabel.AutoSize = True
        ICMSPercCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3496)
        ICMSPercCompInfoCustoLabel.Name = "ICMSPercCompInfoCustoLabel"
        ICMSPercCompInfoCustoLabel.Size = New System.Drawing.Size(159, 15)
        ICMSPercCompInfoCustoLabel.TabIndex = 236
        ICMSPercCompInfoCustoLabel.Text = "ICMSPerc Comp Info Custo:"
        'ValorICMSCompInfoCustoLabel
        ValorICMSCompInfoCustoLabel.AutoSize = True
        ValorICMSCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3525)
        ValorICMSCompInfoCustoLabel.Name = "ValorICMSCompInfoCustoLabel"
        ValorICMSCompInfoCustoLabel.Size = New System.Drawing.Size(162, 15)
        ValorICMSCompInfoCustoLabel.TabIndex = 238
        ValorICMSCompInfoCustoLabel.Text = "Valor ICMSComp Info Custo:"
        'ReducaoPercCompInfoCustoLabel
        ReducaoPercCompInfoCustoLabel.AutoSize = True
        ReducaoPercCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3554)
        ReducaoPercCompInfoCustoLabel.Name = "ReducaoPercCompInfoCustoLabel"
        ReducaoPercCompInfoCustoLabel.Size = New System.Drawing.Size(181, 15)
        ReducaoPercCompInfoCustoLabel.TabIndex = 240
        ReducaoPercCompInfoCustoLabel.Text = "Reducao Perc Comp Info Custo:"
        'ValorReducaoCompInfoCustoLabel
        ValorReducaoCompInfoCustoLabel.AutoSize = True
        ValorReducaoCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3583)
        ValorReducaoCompInfoCustoLabel.Name = "ValorReducaoCompInfoCustoLabel"
        ValorReducaoCompInfoCustoLabel.Size = New System.Drawing.Size(184, 15)
        ValorReducaoCompInfoCustoLabel.TabIndex = 242
        ValorReducaoCompInfoCustoLabel.Text = "Valor Reducao Comp Info Custo:"
        'PISPercCompInfoCustoLabel
        PISPercCompInfoCustoLabel.AutoSize = True
        PISPercCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3612)
        PISPercCompInfoCustoLabel.Name = "PISPercCompInfoCustoLabel"
        PISPercCompInfoCustoLabel.Size = New System.Drawing.Size(148, 15)
        PISPercCompInfoCustoLabel.TabIndex = 244
        PISPercCompInfoCustoLabel.Text = "PISPerc Comp Info Custo:"
        'ValorPISCompInfoCustoLabel
        ValorPISCompInfoCustoLabel.AutoSize = True
        ValorPISCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3641)
        ValorPISCompInfoCustoLabel.Name = "ValorPISCompInfoCustoLabel"
        ValorPISCompInfoCustoLabel.Size = New System.Drawing.Size(151, 15)
        ValorPISCompInfoCustoLabel.TabIndex = 246
        ValorPISCompInfoCustoLabel.Text = "Valor PISComp Info Custo:"
        'ConfinsPercCompInfoCustoLabel
        ConfinsPercCompInfoCustoLabel.AutoSize = True
        ConfinsPercCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3670)
        ConfinsPercCompInfoCustoLabel.Name = "ConfinsPercCompInfoCustoLabel"
        ConfinsPercCompInfoCustoLabel.Size = New System.Drawing.Size(174, 15)
        ConfinsPercCompInfoCustoLabel.TabIndex = 248
        ConfinsPercCompInfoCustoLabel.Text = "Confins Perc Comp Info Custo:"
        'ValorConfinsInfoCustoLabel
        ValorConfinsInfoCustoLabel.AutoSize = True
        ValorConfinsInfoCustoLabel.Location = New System.Drawing.Point(50, 3699)
        ValorConfinsInfoCustoLabel.Name = "ValorConfinsInfoCustoLabel"
        ValorConfinsInfoCustoLabel.Size = New System.Drawing.Size(142, 15)
        ValorConfinsInfoCustoLabel.TabIndex = 250
        ValorConfinsInfoCustoLabel.Text = "Valor Confins Info Custo:"
        'NCMCompInfoCustoLabel
        NCMCompInfoCustoLabel.AutoSize = True
        NCMCompInfoCustoLabel.Location = New System.Drawing.Point(50, 3728)
        NCMCompInfoCustoLabel.Name = "NCMCompInfoCustoLabel"
        NCMCompInfoCustoLabel.Size = New System.Drawing.Size(129, 15)
        NCMCompInfoCustoLabel.TabIndex = 252
        NCMCompInfoCustoLabel.Text = "NCMComp Info Custo:"
        'ICMSPercVendaInfoCustoLabel
        ICMSPercVendaInfoCustoLabel.AutoSize = True
        ICMSPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 3757)
        ICMSPercVendaInfoCustoLabel.Name = "ICMSPercVendaInfoCustoLabel"
        ICMSPercVendaInfoCustoLabel.Size = New System.Drawing.Size(161, 15)
        ICMSPercVendaInfoCustoLabel.TabIndex = 254
        ICMSPercVendaInfoCustoLabel.Text = "ICMSPerc Venda Info Custo:"
        'ValorICMSVendaInfoCustoLabel
        ValorICMSVendaInfoCustoLabel.AutoSize = True
        ValorICMSVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 3786)
        ValorICMSVendaInfoCustoLabel.Name = "ValorICMSVendaInfoCustoLabel"
        ValorICMSVendaInfoCustoLabel.Size = New System.Drawing.Size(164, 15)
        ValorICMSVendaInfoCustoLabel.TabIndex = 256
        ValorICMSVendaInfoCustoLabel.Text = "Valor ICMSVenda Info Custo:"
        'ReducaoPercVendaInfoCustoLabel
        ReducaoPercVendaInfoCustoLabel.AutoSize = True
        ReducaoPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 3815)
        ReducaoPercVendaInfoCustoLabel.Name = "ReducaoPercVendaInfoCustoLabel"
        ReducaoPercVendaInfoCustoLabel.Size = New System.Drawing.Size(183, 15)
        ReducaoPercVendaInfoCustoLabel.TabIndex = 258
        ReducaoPercVendaInfoCustoLabel.Text = "Reducao Perc Venda Info Custo:"
        'ValorReducaoVendaInfoCustoLabel
        ValorReducaoVendaInfoCustoLabel.AutoSize = True
        ValorReducaoVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 3844)
        ValorReducaoVendaInfoCustoLabel.Name = "ValorReducaoVendaInfoCustoLabel"
        ValorReducaoVendaInfoCustoLabel.Size = New System.Drawing.Size(186, 15)
        ValorReducaoVendaInfoCustoLabel.TabIndex = 260
        ValorReducaoVendaInfoCustoLabel.Text = "Valor Reducao Venda Info Custo:"
        'SimplesPercVendaInfoCustoLabel
        SimplesPercVendaInfoCustoLabel.AutoSize = True
        SimplesPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 3873)
        SimplesPercVendaInfoCustoLabel.Name = "SimplesPercVendaInfoCustoLabel"
        SimplesPercVendaInfoCustoLabel.Size = New System.Drawing.Size(178, 15)
        SimplesPercVendaInfoCustoLabel.TabIndex = 262
        SimplesPercVendaInfoCustoLabel.Text = "Simples Perc Venda Info Custo:"
        'ValorPercVendaInfoCustoLabel
        ValorPercVendaInfoCustoLabel.AutoSize = True
        ValorPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 3902)
        ValorPercVendaInfoCustoLabel.Name = "ValorPercVendaInfoCustoLabel"
        ValorPercVendaInfoCustoLabel.Size = New System.Drawing.Size(163, 15)
        ValorPercVendaInfoCustoLabel.TabIndex = 264
        ValorPercVendaInfoCustoLabel.Text = "Valor Perc Venda Info Custo:"
        'ValorSimplesVendaInfoCustoLabel
        ValorSimplesVendaInfoCustoLabel.AutoSize = True
        ValorSimplesVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 3931)
        ValorSimplesVendaInfoCustoLabel.Name = "ValorSimplesVendaInfoCustoLabel"
        ValorSimplesVendaInfoCustoLabel.Size = New System.Drawing.Size(181, 15)
        ValorSimplesVendaInfoCustoLabel.TabIndex = 266
        ValorSimplesVendaInfoCustoLabel.Text = "Valor Simples Venda Info Custo:"
        'PISPercVendaInfoCustoLabel
        PISPercVendaInfoCustoLabel.AutoSize = True
        PISPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 3960)
        PISPercVendaInfoCustoLabel.Name = "PISPercVendaInfoCustoLabel"
        PISPercVendaInfoCustoLabel.Size = New System.Drawing.Size(150, 15)
        PISPercVendaInfoCustoLabel.TabIndex = 268
        PISPercVendaInfoCustoLabel.Text = "PISPerc Venda Info Custo:"
        'ValorPISVendaInfoCustoLabel
        ValorPISVendaInfoCustoLabel.AutoSize = True
        ValorPISVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 3989)
        ValorPISVendaInfoCustoLabel.Name = "ValorPISVendaInfoCustoLabel"
        ValorPISVendaInfoCustoLabel.Size = New System.Drawing.Size(153, 15)
        ValorPISVendaInfoCustoLabel.TabIndex = 270
        ValorPISVendaInfoCustoLabel.Text = "Valor PISVenda Info Custo:"
        'ConfinsPercVendaInfoCustoLabel
        ConfinsPercVendaInfoCustoLabel.AutoSize = True
        ConfinsPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4018)
        ConfinsPercVendaInfoCustoLabel.Name = "ConfinsPercVendaInfoCustoLabel"
        ConfinsPercVendaInfoCustoLabel.Size = New System.Drawing.Size(176, 15)
        ConfinsPercVendaInfoCustoLabel.TabIndex = 272
        ConfinsPercVendaInfoCustoLabel.Text = "Confins Perc Venda Info Custo:"
        'ValorConfinsVendaInfoCustoLabel
        ValorConfinsVendaInfoCustoLabel.AutoSize = True
        ValorConfinsVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4047)
        ValorConfinsVendaInfoCustoLabel.Name = "ValorConfinsVendaInfoCustoLabel"
        ValorConfinsVendaInfoCustoLabel.Size = New System.Drawing.Size(179, 15)
        ValorConfinsVendaInfoCustoLabel.TabIndex = 274
        ValorConfinsVendaInfoCustoLabel.Text = "Valor Confins Venda Info Custo:"
        'IRPJPercVendaInfoCustoLabel
        IRPJPercVendaInfoCustoLabel.AutoSize = True
        IRPJPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4076)
        IRPJPercVendaInfoCustoLabel.Name = "IRPJPercVendaInfoCustoLabel"
        IRPJPercVendaInfoCustoLabel.Size = New System.Drawing.Size(155, 15)
        IRPJPercVendaInfoCustoLabel.TabIndex = 276
        IRPJPercVendaInfoCustoLabel.Text = "IRPJPerc Venda Info Custo:"
        'ValorIRPJVendaInfoCustoLabel
        ValorIRPJVendaInfoCustoLabel.AutoSize = True
        ValorIRPJVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4105)
        ValorIRPJVendaInfoCustoLabel.Name = "ValorIRPJVendaInfoCustoLabel"
        ValorIRPJVendaInfoCustoLabel.Size = New System.Drawing.Size(158, 15)
        ValorIRPJVendaInfoCustoLabel.TabIndex = 278
        ValorIRPJVendaInfoCustoLabel.Text = "Valor IRPJVenda Info Custo:"
        'ContSocialPercVendaInfoCustoLabel
        ContSocialPercVendaInfoCustoLabel.AutoSize = True
        ContSocialPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4134)
        ContSocialPercVendaInfoCustoLabel.Name = "ContSocialPercVendaInfoCustoLabel"
        ContSocialPercVendaInfoCustoLabel.Size = New System.Drawing.Size(196, 15)
        ContSocialPercVendaInfoCustoLabel.TabIndex = 280
        ContSocialPercVendaInfoCustoLabel.Text = "Cont Social Perc Venda Info Custo:"
        'ValorContSocialVendaInfoCustoLabel
        ValorContSocialVendaInfoCustoLabel.AutoSize = True
        ValorContSocialVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4163)
        ValorContSocialVendaInfoCustoLabel.Name = "ValorContSocialVendaInfoCustoLabel"
        ValorContSocialVendaInfoCustoLabel.Size = New System.Drawing.Size(199, 15)
        ValorContSocialVendaInfoCustoLabel.TabIndex = 282
        ValorContSocialVendaInfoCustoLabel.Text = "Valor Cont Social Venda Info Custo:"
        'DFixasPercVendaInfoCustoLabel
        DFixasPercVendaInfoCustoLabel.AutoSize = True
        DFixasPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4192)
        DFixasPercVendaInfoCustoLabel.Name = "DFixasPercVendaInfoCustoLabel"
        DFixasPercVendaInfoCustoLabel.Size = New System.Drawing.Size(171, 15)
        DFixasPercVendaInfoCustoLabel.TabIndex = 284
        DFixasPercVendaInfoCustoLabel.Text = "DFixas Perc Venda Info Custo:"
        'ValorDFixasVendaInfoCustoLabel
        ValorDFixasVendaInfoCustoLabel.AutoSize = True
        ValorDFixasVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4221)
        ValorDFixasVendaInfoCustoLabel.Name = "ValorDFixasVendaInfoCustoLabel"
        ValorDFixasVendaInfoCustoLabel.Size = New System.Drawing.Size(174, 15)
        ValorDFixasVendaInfoCustoLabel.TabIndex = 286
        ValorDFixasVendaInfoCustoLabel.Text = "Valor DFixas Venda Info Custo:"
        'ComissaoPercVendaInfoCustoLabel
        ComissaoPercVendaInfoCustoLabel.AutoSize = True
        ComissaoPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4250)
        ComissaoPercVendaInfoCustoLabel.Name = "ComissaoPercVendaInfoCustoLabel"
        ComissaoPercVendaInfoCustoLabel.Size = New System.Drawing.Size(186, 15)
        ComissaoPercVendaInfoCustoLabel.TabIndex = 288
        ComissaoPercVendaInfoCustoLabel.Text = "Comissao Perc Venda Info Custo:"
        'ValorComissaoVendaInfoCustoLabel
        ValorComissaoVendaInfoCustoLabel.AutoSize = True
        ValorComissaoVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4279)
        ValorComissaoVendaInfoCustoLabel.Name = "ValorComissaoVendaInfoCustoLabel"
        ValorComissaoVendaInfoCustoLabel.Size = New System.Drawing.Size(189, 15)
        ValorComissaoVendaInfoCustoLabel.TabIndex = 290
        ValorComissaoVendaInfoCustoLabel.Text = "Valor Comissao Venda Info Custo:"
        'DescMaxPercVendaInfoCustoLabel
        DescMaxPercVendaInfoCustoLabel.AutoSize = True
        DescMaxPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4308)
        DescMaxPercVendaInfoCustoLabel.Name = "DescMaxPercVendaInfoCustoLabel"
        DescMaxPercVendaInfoCustoLabel.Size = New System.Drawing.Size(189, 15)
        DescMaxPercVendaInfoCustoLabel.TabIndex = 292
        DescMaxPercVendaInfoCustoLabel.Text = "Desc Max Perc Venda Info Custo:"
        'ValorDescMaxVendaInfoCustoLabel
        ValorDescMaxVendaInfoCustoLabel.AutoSize = True
        ValorDescMaxVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4337)
        ValorDescMaxVendaInfoCustoLabel.Name = "ValorDescMaxVendaInfoCustoLabel"
        ValorDescMaxVendaInfoCustoLabel.Size = New System.Drawing.Size(192, 15)
        ValorDescMaxVendaInfoCustoLabel.TabIndex = 294
        ValorDescMaxVendaInfoCustoLabel.Text = "Valor Desc Max Venda Info Custo:"
        'MargemPercVendaInfoCustoLabel
        MargemPercVendaInfoCustoLabel.AutoSize = True
        MargemPercVendaInfoCustoLabel.Location = New System.Drawing.Point(50, 4366)
        MargemPercVendaInfoCustoLabel.Name = "MargemPercVendaInfoCustoLabel"
        MargemPercVendaInfoCustoLabel.Size = New System.Drawing.Size(182, 15)
        MargemPercVendaInfoCustoLabel.TabIndex = 296
        MargemPercVendaInfoCustoLabel.Text = "Margem Perc Venda Info Custo:"
        'LocalizacaoEstoqueLabel
        LocalizacaoEstoqueLabel.AutoSize = True
        LocalizacaoEstoqueLabel.Location = New System.Drawing.Point(50, 4395)
        LocalizacaoEstoqueLabel.Name = "LocalizacaoEstoqueLabel"
        LocalizacaoEstoqueLabel.Size = New System.Drawing.Size(119, 15)
        LocalizacaoEstoqueLabel.TabIndex = 298
        LocalizacaoEstoqueLabel.Text = "Localizacao Estoque:"
        'LocacaoEstoqueLabel
        LocacaoEstoqueLabel.AutoSize = True
        LocacaoEstoqueLabel.Location = New System.Drawing.Point(50, 4424)
        LocacaoEstoqueLabel.Name = "LocacaoEstoqueLabel"
        LocacaoEstoqueLabel.Size = New System.Drawing.Size(101, 15)
        LocacaoEstoqueLabel.TabIndex = 300
        LocacaoEstoqueLabel.Text = "Locacao Estoque:"
        'VProdutosEstoqueLabel
        VProdutosEstoqueLabel.AutoSize = True
        VProdutosEstoqueLabel.Location = New System.Drawing.Point(50, 4453)
        VProdutosEstoqueLabel.Name = "VProdutosEstoqueLabel"
        VProdutosEstoqueLabel.Size = New System.Drawing.Size(117, 15)
        VProdutosEstoqueLabel.TabIndex = 302
        VProdutosEstoqueLabel.Text = "v Produtos Estoque:"
        'LaboratorioFarmEstoqueLabel
        LaboratorioFarmEstoqueLabel.AutoSize = True
        LaboratorioFarmEstoqueLabel.Location = New System.Drawing.Point(50, 4482)
        LaboratorioFarmEstoqueLabel.Name = "LaboratorioFarmEstoqueLabel"
        LaboratorioFarmEstoqueLabel.Size = New System.Drawing.Size(152, 15)
        LaboratorioFarmEstoqueLabel.TabIndex = 304
        LaboratorioFarmEstoqueLabel.Text = "Laboratorio Farm Estoque:"
        'VOutrosEstoqueLabel
        VOutrosEstoqueLabel.AutoSize = True
        VOutrosEstoqueLabel.Location = New System.Drawing.Point(50, 4511)
        VOutrosEstoqueLabel.Name = "VOutrosEstoqueLabel"
        VOutrosEstoqueLabel.Size = New System.Drawing.Size(105, 15)
        VOutrosEstoqueLabel.TabIndex = 306
        VOutrosEstoqueLabel.Text = "v Outros Estoque:"
        'PercOutrosEstoqueLabel
        PercOutrosEstoqueLabel.AutoSize = True
        PercOutrosEstoqueLabel.Location = New System.Drawing.Point(50, 4540)
        PercOutrosEstoqueLabel.Name = "PercOutrosEstoqueLabel"
        PercOutrosEstoqueLabel.Size = New System.Drawing.Size(123, 15)
        PercOutrosEstoqueLabel.TabIndex = 308
        PercOutrosEstoqueLabel.Text = "Perc Outros Estoque:"
        'DesPerc1EstoqueLabel
        DesPerc1EstoqueLabel.AutoSize = True
        DesPerc1EstoqueLabel.Location = New System.Drawing.Point(50, 4569)
        DesPerc1EstoqueLabel.Name = "DesPerc1EstoqueLabel"
        DesPerc1EstoqueLabel.Size = New System.Drawing.Size(110, 15)
        DesPerc1EstoqueLabel.TabIndex = 310
        DesPerc1EstoqueLabel.Text = "Des Perc1Estoque:"
        'DesPerc2EstoqueLabel
        DesPerc2EstoqueLabel.AutoSize = True
        DesPerc2EstoqueLabel.Location = New System.Drawing.Point(50, 4598)
        DesPerc2EstoqueLabel.Name = "DesPerc2EstoqueLabel"
        DesPerc2EstoqueLabel.Size = New System.Drawing.Size(110, 15)
        DesPerc2EstoqueLabel.TabIndex = 312
        DesPerc2EstoqueLabel.Text = "Des Perc2Estoque:"
        'DesPerc3EstoqueLabel
        DesPerc3EstoqueLabel.AutoSize = True
        DesPerc3EstoqueLabel.Location = New System.Drawing.Point(50, 4627)
        DesPerc3EstoqueLabel.Name = "DesPerc3EstoqueLabel"
        DesPerc3EstoqueLabel.Size = New System.Drawing.Size(110, 15)
        DesPerc3EstoqueLabel.TabIndex = 314
        DesPerc3EstoqueLabel.Text = "Des Perc3Estoque:"
        'DesPerc4EstoqueLabel
        DesPerc4EstoqueLabel.AutoSize = True
        DesPerc4EstoqueLabel.Location = New System.Drawing.Point(50, 4656)
        DesPerc4EstoqueLabel.Name = "DesPerc4EstoqueLabel"
        DesPerc4EstoqueLabel.Size = New System.Drawing.Size(110, 15)
        DesPerc4EstoqueLabel.TabIndex = 316
        DesPerc4EstoqueLabel.Text = "Des Perc4Estoque:"
        'QtdAbaixoAcima1EstoqueLabel
        QtdAbaixoAcima1EstoqueLabel.AutoSize = True
        QtdAbaixoAcima1EstoqueLabel.Location = New System.Drawing.Point(50, 4685)
        QtdAbaixoAcima1EstoqueLabel.Name = "QtdAbaixoAcima1EstoqueLabel"
        QtdAbaixoAcima1EstoqueLabel.Size = New System.Drawing.Size(160, 15)
        QtdAbaixoAcima1EstoqueLabel.TabIndex = 318
        QtdAbaixoAcima1EstoqueLabel.Text = "Qtd Abaixo Acima1Estoque:"
        'QtdAbaixoAcima2EstoqueLabel
        QtdAbaixoAcima2EstoqueLabel.AutoSize = True
        QtdAbaixoAcima2EstoqueLabel.Location = New System.Drawing.Point(50, 4714)
        QtdAbaixoAcima2EstoqueLabel.Name = "QtdAbaixoAcima2EstoqueLabel"
        QtdAbaixoAcima2EstoqueLabel.Size = New System.Drawing.Size(160, 15)
        QtdAbaixoAcima2EstoqueLabel.TabIndex = 320
        QtdAbaixoAcima2EstoqueLabel.Text = "Qtd Abaixo Acima2Estoque:"
        'QtdAbaixoAcima3EstoqueLabel
        QtdAbaixoAcima3EstoqueLabel.AutoSize = True
        QtdAbaixoAcima3EstoqueLabel.Location = New System.Drawing.Point(50, 4743)
        QtdAbaixoAcima3EstoqueLabel.Name = "QtdAbaixoAcima3EstoqueLabel"
        QtdAbaixoAcima3EstoqueLabel.Size = New System.Drawing.Size(160, 15)
        QtdAbaixoAcima3EstoqueLabel.TabIndex = 322
        QtdAbaixoAcima3EstoqueLabel.Text = "Qtd Abaixo Acima3Estoque:"
        'QtdAbaixoAcima4EstoqueLabel
        QtdAbaixoAcima4EstoqueLabel.AutoSize = True
        QtdAbaixoAcima4EstoqueLabel.Location = New System.Drawing.Point(50, 4772)
        QtdAbaixoAcima4EstoqueLabel.Name = "QtdAbaixoAcima4EstoqueLabel"
        QtdAbaixoAcima4EstoqueLabel.Size = New System.Drawing.Size(160, 15)
        QtdAbaixoAcima4EstoqueLabel.TabIndex = 324
        QtdAbaixoAcima4EstoqueLabel.Text = "Qtd Abaixo Acima4Estoque:"
        'Label1
        Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Label1.Location = New System.Drawing.Point(429, 467)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(47, 29)
        Label1.TabIndex = 230
        Label1.Text = "&Qtd"
        'ControleEmitenteLabel
        ControleEmitenteLabel.AutoSize = True
        ControleEmitenteLabel.Location = New System.Drawing.Point(33, 20)
        ControleEmitenteLabel.Name = "ControleEmitenteLabel"
        ControleEmitenteLabel.Size = New System.Drawing.Size(112, 15)
        ControleEmitenteLabel.TabIndex = 0
        ControleEmitenteLabel.Text = "Controle Emitente:"
        'CnpjEmitenteLabel
        CnpjEmitenteLabel.AutoSize = True
        CnpjEmitenteLabel.Location = New System.Drawing.Point(33, 49)
        CnpjEmitenteLabel.Name = "CnpjEmitenteLabel"
        CnpjEmitenteLabel.Size = New System.Drawing.Size(88, 15)
        CnpjEmitenteLabel.TabIndex = 2
        CnpjEmitenteLabel.Text = "Cnpj Emitente:"
        'NomeEmitenteLabel
        NomeEmitenteLabel.AutoSize = True
        NomeEmitenteLabel.Location = New System.Drawing.Point(33, 78)
        NomeEmitenteLabel.Name = "NomeEmitenteLabel"
        NomeEmitenteLabel.Size = New System.Drawing.Size(98, 15)
        NomeEmitenteLabel.TabIndex = 4
        NomeEmitenteLabel.Text = "Nome Emitente:"
        'FantasiaEmitenteLabel
        FantasiaEmitenteLabel.AutoSize = True
        FantasiaEmitenteLabel.Location = New System.Drawing.Point(33, 107)
        FantasiaEmitenteLabel.Name = "FantasiaEmitenteLabel"
        FantasiaEmitenteLabel.Size = New System.Drawing.Size(108, 15)
        FantasiaEmitenteLabel.TabIndex = 6
        FantasiaEmitenteLabel.Text = "Fantasia Emitente:"
        'LogradouroEmitenteLabel
        LogradouroEmitenteLabel.AutoSize = True
        LogradouroEmitenteLabel.Location = New System.Drawing.Point(33, 136)
        LogradouroEmitenteLabel.Name = "LogradouroEmitenteLabel"
        LogradouroEmitenteLabel.Size = New System.Drawing.Size(128, 15)
        LogradouroEmitenteLabel.TabIndex = 8
        LogradouroEmitenteLabel.Text = "Logradouro Emitente:"
        'NumeroEmitenteLabel
        NumeroEmitenteLabel.AutoSize = True
        NumeroEmitenteLabel.Location = New System.Drawing.Point(33, 165)
        NumeroEmitenteLabel.Name = "NumeroEmitenteLabel"
        NumeroEmitenteLabel.Size = New System.Drawing.Size(110, 15)
        NumeroEmitenteLabel.TabIndex = 10
        NumeroEmitenteLabel.Text = "Numero Emitente:"
        'ComplEmitenteLabel
        ComplEmitenteLabel.AutoSize = True
        ComplEmitenteLabel.Location = New System.Drawing.Point(33, 194)
        ComplEmitenteLabel.Name = "ComplEmitenteLabel"
        ComplEmitenteLabel.Size = New System.Drawing.Size(99, 15)
        ComplEmitenteLabel.TabIndex = 12
        ComplEmitenteLabel.Text = "Compl Emitente:"
        'BairroEmitenteLabel
        BairroEmitenteLabel.AutoSize = True
        BairroEmitenteLabel.Location = New System.Drawing.Point(33, 223)
        BairroEmitenteLabel.Name = "BairroEmitenteLabel"
        BairroEmitenteLabel.Size = New System.Drawing.Size(98, 15)
        BairroEmitenteLabel.TabIndex = 14
        BairroEmitenteLabel.Text = "Bairro Emitente:"
        'CodMunEmitenteLabel
        CodMunEmitenteLabel.AutoSize = True
        CodMunEmitenteLabel.Location = New System.Drawing.Point(33, 252)
        CodMunEmitenteLabel.Name = "CodMunEmitenteLabel"
        CodMunEmitenteLabel.Size = New System.Drawing.Size(113, 15)
        CodMunEmitenteLabel.TabIndex = 16
        CodMunEmitenteLabel.Text = "Cod Mun Emitente:"
        'MunicipioEmitenteLabel
        MunicipioEmitenteLabel.AutoSize = True
        MunicipioEmitenteLabel.Location = New System.Drawing.Point(33, 281)
        MunicipioEmitenteLabel.Name = "MunicipioEmitenteLabel"
        MunicipioEmitenteLabel.Size = New System.Drawing.Size(118, 15)
        MunicipioEmitenteLabel.TabIndex = 18
        MunicipioEmitenteLabel.Text = "Municipio Emitente:"
        'UFEmitenteLabel
        UFEmitenteLabel.AutoSize = True
        UFEmitenteLabel.Location = New System.Drawing.Point(33, 310)
        UFEmitenteLabel.Name = "UFEmitenteLabel"
        UFEmitenteLabel.Size = New System.Drawing.Size(76, 15)
        UFEmitenteLabel.TabIndex = 20
        UFEmitenteLabel.Text = "UFEmitente:"
        'CepEmitenteLabel
        CepEmitenteLabel.AutoSize = True
        CepEmitenteLabel.Location = New System.Drawing.Point(33, 339)
        CepEmitenteLabel.Name = "CepEmitenteLabel"
        CepEmitenteLabel.Size = New System.Drawing.Size(85, 15)
        CepEmitenteLabel.TabIndex = 22
        CepEmitenteLabel.Text = "Cep Emitente:"
        'CodPaisEmitenteLabel
        CodPaisEmitenteLabel.AutoSize = True
        CodPaisEmitenteLabel.Location = New System.Drawing.Point(33, 368)
        CodPaisEmitenteLabel.Name = "CodPaisEmitenteLabel"
        CodPaisEmitenteLabel.Size = New System.Drawing.Size(109, 15)
        CodPaisEmitenteLabel.TabIndex = 24
        CodPaisEmitenteLabel.Text = "Cod Pais Emitente:"
        'NomePaisEmitenteLabel
        NomePaisEmitenteLabel.AutoSize = True
        NomePaisEmitenteLabel.Location = New System.Drawing.Point(33, 397)
        NomePaisEmitenteLabel.Name = "NomePaisEmitenteLabel"
        NomePaisEmitenteLabel.Size = New System.Drawing.Size(122, 15)
        NomePaisEmitenteLabel.TabIndex = 26
        NomePaisEmitenteLabel.Text = "Nome Pais Emitente:"
        'Fone1EmitenteLabel
        Fone1EmitenteLabel.AutoSize = True
        Fone1EmitenteLabel.Location = New System.Drawing.Point(33, 426)
        Fone1EmitenteLabel.Name = "Fone1EmitenteLabel"
        Fone1EmitenteLabel.Size = New System.Drawing.Size(95, 15)
        Fone1EmitenteLabel.TabIndex = 28
        Fone1EmitenteLabel.Text = "Fone1Emitente:"
        'Fone2EmitenteLabel
        Fone2EmitenteLabel.AutoSize = True
        Fone2EmitenteLabel.Location = New System.Drawing.Point(33, 455)
        Fone2EmitenteLabel.Name = "Fone2EmitenteLabel"
        Fone2EmitenteLabel.Size = New System.Drawing.Size(95, 15)
        Fone2EmitenteLabel.TabIndex = 30
        Fone2EmitenteLabel.Text = "Fone2Emitente:"
        'IEEmitenteLabel
        IEEmitenteLabel.AutoSize = True
        IEEmitenteLabel.Location = New System.Drawing.Point(33, 484)
        IEEmitenteLabel.Name = "IEEmitenteLabel"
        IEEmitenteLabel.Size = New System.Drawing.Size(71, 15)
        IEEmitenteLabel.TabIndex = 32
        IEEmitenteLabel.Text = "IEEmitente:"
        'IMEmitenteLabel
        IMEmitenteLabel.AutoSize = True
        IMEmitenteLabel.Location = New System.Drawing.Point(33, 513)
        IMEmitenteLabel.Name = "IMEmitenteLabel"
        IMEmitenteLabel.Size = New System.Drawing.Size(76, 15)
        IMEmitenteLabel.TabIndex = 34
        IMEmitenteLabel.Text = "IMEmitente:"
        'CNAEEmitenteLabel
        CNAEEmitenteLabel.AutoSize = True
        CNAEEmitenteLabel.Location = New System.Drawing.Point(33, 542)
        CNAEEmitenteLabel.Name = "CNAEEmitenteLabel"
        CNAEEmitenteLabel.Size = New System.Drawing.Size(91, 15)
        CNAEEmitenteLabel.TabIndex = 36
        CNAEEmitenteLabel.Text = "CNAEEmitente:"
        'RegimeContabilCRTEmitenteLabel
        RegimeContabilCRTEmitenteLabel.AutoSize = True
        RegimeContabilCRTEmitenteLabel.Location = New System.Drawing.Point(33, 571)
        RegimeContabilCRTEmitenteLabel.Name = "RegimeContabilCRTEmitenteLabel"
        RegimeContabilCRTEmitenteLabel.Size = New System.Drawing.Size(177, 15)
        RegimeContabilCRTEmitenteLabel.TabIndex = 38
        RegimeContabilCRTEmitenteLabel.Text = "Regime Contabil CRTEmitente:"
        'ResponsEmitenteLabel
        ResponsEmitenteLabel.AutoSize = True
        ResponsEmitenteLabel.Location = New System.Drawing.Point(33, 600)
        ResponsEmitenteLabel.Name = "ResponsEmitenteLabel"
        ResponsEmitenteLabel.Size = New System.Drawing.Size(110, 15)
        ResponsEmitenteLabel.TabIndex = 40
        ResponsEmitenteLabel.Text = "Respons Emitente:"
        'EmailEmitenteLabel
        EmailEmitenteLabel.AutoSize = True
        EmailEmitenteLabel.Location = New System.Drawing.Point(33, 629)
        EmailEmitenteLabel.Name = "EmailEmitenteLabel"
        EmailEmitenteLabel.Size = New System.Drawing.Size(93, 15)
        EmailEmitenteLabel.TabIndex = 42
        EmailEmitenteLabel.Text = "Email Emitente:"
        'LicencaEmitenteLabel
        LicencaEmitenteLabel.AutoSize = True
        LicencaEmitenteLabel.Location = New System.Drawing.Point(33, 658)
        LicencaEmitenteLabel.Name = "LicencaEmitenteLabel"
        LicencaEmitenteLabel.Size = New System.Drawing.Size(105, 15)
        LicencaEmitenteLabel.TabIndex = 44
        LicencaEmitenteLabel.Text = "Licenca Emitente:"
        'MensagemCobraEmitenteLabel
        MensagemCobraEmitenteLabel.AutoSize = True
        MensagemCobraEmitenteLabel.Location = New System.Drawing.Point(33, 687)
        MensagemCobraEmitenteLabel.Name = "MensagemCobraEmitenteLabel"
        MensagemCobraEmitenteLabel.Size = New System.Drawing.Size(160, 15)
        MensagemCobraEmitenteLabel.TabIndex = 46
        MensagemCobraEmitenteLabel.Text = "Mensagem Cobra Emitente:"
        'CodigoLabel
        CodigoLabel.AutoSize = True
        CodigoLabel.Location = New System.Drawing.Point(11, 21)
        CodigoLabel.Name = "CodigoLabel"
        CodigoLabel.Size = New System.Drawing.Size(48, 15)
        CodigoLabel.TabIndex = 0
        CodigoLabel.Text = "Codigo:"
        'ExLabel
        ExLabel.AutoSize = True
        ExLabel.Location = New System.Drawing.Point(11, 50)
        ExLabel.Name = "ExLabel"
        ExLabel.Size = New System.Drawing.Size(23, 15)
        ExLabel.TabIndex = 2
        ExLabel.Text = "Ex:"
        'TipoLabel
        TipoLabel.AutoSize = True
        TipoLabel.Location = New System.Drawing.Point(11, 79)
        TipoLabel.Name = "TipoLabel"
        TipoLabel.Size = New System.Drawing.Size(34, 15)
        TipoLabel.TabIndex = 4
        TipoLabel.Text = "Tipo:"
        'DescricaoLabel
        DescricaoLabel.AutoSize = True
        DescricaoLabel.Location = New System.Drawing.Point(11, 108)
        DescricaoLabel.Name = "DescricaoLabel"
        DescricaoLabel.Size = New System.Drawing.Size(64, 15)
        DescricaoLabel.TabIndex = 6
        DescricaoLabel.Text = "Descricao:"
        'NacionalFederalLabel
        NacionalFederalLabel.AutoSize = True
        NacionalFederalLabel.Location = New System.Drawing.Point(11, 137)
        NacionalFederalLabel.Name = "NacionalFederalLabel"
        NacionalFederalLabel.Size = New System.Drawing.Size(101, 15)
        NacionalFederalLabel.TabIndex = 8
        NacionalFederalLabel.Text = "Nacional Federal:"
        'ImportadosFederalLabel
        ImportadosFederalLabel.AutoSize = True
        ImportadosFederalLabel.Location = New System.Drawing.Point(11, 166)
        ImportadosFederalLabel.Name = "ImportadosFederalLabel"
        ImportadosFederalLabel.Size = New System.Drawing.Size(118, 15)
        ImportadosFederalLabel.TabIndex = 10
        ImportadosFederalLabel.Text = "Importados Federal:"
        'EstadualLabel
        EstadualLabel.AutoSize = True
        EstadualLabel.Location = New System.Drawing.Point(11, 195)
        EstadualLabel.Name = "EstadualLabel"
        EstadualLabel.Size = New System.Drawing.Size(55, 15)
        EstadualLabel.TabIndex = 12
        EstadualLabel.Text = "Estadual:"
        'MunicipalLabel
        MunicipalLabel.AutoSize = True
        MunicipalLabel.Location = New System.Drawing.Point(11, 224)
        MunicipalLabel.Name = "MunicipalLabel"
        MunicipalLabel.Size = New System.Drawing.Size(63, 15)
        MunicipalLabel.TabIndex = 14
        MunicipalLabel.Text = "Municipal:"
        'VigenciaInicioLabel
        VigenciaInicioLabel.AutoSize = True
        VigenciaInicioLabel.Location = New System.Drawing.Point(11, 253)
        VigenciaInicioLabel.Name = "VigenciaInicioLabel"
        VigenciaInicioLabel.Size = New System.Drawing.Size(90, 15)
        VigenciaInicioLabel.TabIndex = 16
        VigenciaInicioLabel.Text = "Vigencia Inicio:"
        'VigenciaFimLabel
        VigenciaFimLabel.AutoSize = True
        VigenciaFimLabel.Location = New System.Drawing.Point(11, 282)
        VigenciaFimLabel.Name = "VigenciaFimLabel"
        VigenciaFimLabel.Size = New System.Drawing.Size(80, 15)
        VigenciaFimLabel.TabIndex = 18
        VigenciaFimLabel.Text = "Vigencia Fim:"
        'ChaveLabel
        ChaveLabel.AutoSize = True
        ChaveLabel.Location = New System.Drawing.Point(11, 311)
        ChaveLabel.Name = "ChaveLabel"
        ChaveLabel.Size = New System.Drawing.Size(44, 15)
        ChaveLabel.TabIndex = 20
        ChaveLabel.Text = "Chave:"
        'VersaoLabel
        VersaoLabel.AutoSize = True
        VersaoLabel.Location = New System.Drawing.Point(11, 340)
        VersaoLabel.Name = "VersaoLabel"
        VersaoLabel.Size = New System.Drawing.Size(47, 15)
        VersaoLabel.TabIndex = 22
        VersaoLabel.Text = "Versao:"
        'FonteLabel
        FonteLabel.AutoSize = True
        FonteLabel.Location = New System.Drawing.Point(11, 369)
        FonteLabel.Name = "FonteLabel"
        FonteLabel.Size = New System.Drawing.Size(42, 15)
        FonteLabel.TabIndex = 24
        FonteLabel.Text = "Fonte:"
        'ControleReceberLabel
        ControleReceberLabel.AutoSize = True
        ControleReceberLabel.Location = New System.Drawing.Point(30, 22)
        ControleReceberLabel.Name = "ControleReceberLabel"
        ControleReceberLabel.Size = New System.Drawing.Size(108, 15)
        ControleReceberLabel.TabIndex = 0
        ControleReceberLabel.Text = "Controle Receber:"
        'DataEmissaoReceberLabel
        DataEmissaoReceberLabel.AutoSize = True
        DataEmissaoReceberLabel.Location = New System.Drawing.Point(30, 51)
        DataEmissaoReceberLabel.Name = "DataEmissaoReceberLabel"
        DataEmissaoReceberLabel.Size = New System.Drawing.Size(132, 15)
        DataEmissaoReceberLabel.TabIndex = 2
        DataEmissaoReceberLabel.Text = "Data Emissao Receber:"
        'ClienteReceberLabel
        ClienteReceberLabel.AutoSize = True
        ClienteReceberLabel.Location = New System.Drawing.Point(30, 80)
        ClienteReceberLabel.Name = "ClienteReceberLabel"
        ClienteReceberLabel.Size = New System.Drawing.Size(99, 15)
        ClienteReceberLabel.TabIndex = 4
        ClienteReceberLabel.Text = "Cliente Receber:"
        'NumeroDocReceberLabel
        NumeroDocReceberLabel.AutoSize = True
        NumeroDocReceberLabel.Location = New System.Drawing.Point(30, 109)
        NumeroDocReceberLabel.Name = "NumeroDocReceberLabel"
        NumeroDocReceberLabel.Size = New System.Drawing.Size(131, 15)
        NumeroDocReceberLabel.TabIndex = 6
        NumeroDocReceberLabel.Text = "Numero Doc Receber:"
        'ParcelaReceberLabel
        ParcelaReceberLabel.AutoSize = True
        ParcelaReceberLabel.Location = New System.Drawing.Point(30, 138)
        ParcelaReceberLabel.Name = "ParcelaReceberLabel"
        ParcelaReceberLabel.Size = New System.Drawing.Size(100, 15)
        ParcelaReceberLabel.TabIndex = 8
        ParcelaReceberLabel.Text = "Parcela Receber:"
        'VencimentoReceberLabel
        VencimentoReceberLabel.AutoSize = True
        VencimentoReceberLabel.Location = New System.Drawing.Point(30, 167)
        VencimentoReceberLabel.Name = "VencimentoReceberLabel"
        VencimentoReceberLabel.Size = New System.Drawing.Size(127, 15)
        VencimentoReceberLabel.TabIndex = 10
        VencimentoReceberLabel.Text = "Vencimento Receber:"
        'DiasReceberLabel
        DiasReceberLabel.AutoSize = True
        DiasReceberLabel.Location = New System.Drawing.Point(30, 196)
        DiasReceberLabel.Name = "DiasReceberLabel"
        DiasReceberLabel.Size = New System.Drawing.Size(83, 15)
        DiasReceberLabel.TabIndex = 12
        DiasReceberLabel.Text = "Dias Receber:"
        'ValorReceberLabel
        ValorReceberLabel.AutoSize = True
        ValorReceberLabel.Location = New System.Drawing.Point(30, 225)
        ValorReceberLabel.Name = "ValorReceberLabel"
        ValorReceberLabel.Size = New System.Drawing.Size(88, 15)
        ValorReceberLabel.TabIndex = 14
        ValorReceberLabel.Text = "Valor Receber:"
        'TotalPagoReceberLabel
        TotalPagoReceberLabel.AutoSize = True
        TotalPagoReceberLabel.Location = New System.Drawing.Point(30, 254)
        TotalPagoReceberLabel.Name = "TotalPagoReceberLabel"
        TotalPagoReceberLabel.Size = New System.Drawing.Size(117, 15)
        TotalPagoReceberLabel.TabIndex = 16
        TotalPagoReceberLabel.Text = "Total Pago Receber:"
        'ValorDividaReceberLabel
        ValorDividaReceberLabel.AutoSize = True
        ValorDividaReceberLabel.Location = New System.Drawing.Point(30, 283)
        ValorDividaReceberLabel.Name = "ValorDividaReceberLabel"
        ValorDividaReceberLabel.Size = New System.Drawing.Size(126, 15)
        ValorDividaReceberLabel.TabIndex = 18
        ValorDividaReceberLabel.Text = "Valor Divida Receber:"
        'JurosReceberLabel
        JurosReceberLabel.AutoSize = True
        JurosReceberLabel.Location = New System.Drawing.Point(30, 312)
        JurosReceberLabel.Name = "JurosReceberLabel"
        JurosReceberLabel.Size = New System.Drawing.Size(89, 15)
        JurosReceberLabel.TabIndex = 20
        JurosReceberLabel.Text = "Juros Receber:"
        'AcrescimoReceberLabel
        AcrescimoReceberLabel.AutoSize = True
        AcrescimoReceberLabel.Location = New System.Drawing.Point(30, 341)
        AcrescimoReceberLabel.Name = "AcrescimoReceberLabel"
        AcrescimoReceberLabel.Size = New System.Drawing.Size(118, 15)
        AcrescimoReceberLabel.TabIndex = 22
        AcrescimoReceberLabel.Text = "Acrescimo Receber:"
        'DescontoReceberLabel
        DescontoReceberLabel.AutoSize = True
        DescontoReceberLabel.Location = New System.Drawing.Point(30, 370)
        DescontoReceberLabel.Name = "DescontoReceberLabel"
        DescontoReceberLabel.Size = New System.Drawing.Size(113, 15)
        DescontoReceberLabel.TabIndex = 24
        DescontoReceberLabel.Text = "Desconto Receber:"
        'DescontoPercReceberLabel
        DescontoPercReceberLabel.AutoSize = True
        DescontoPercReceberLabel.Location = New System.Drawing.Point(30, 399)
        DescontoPercReceberLabel.Name = "DescontoPercReceberLabel"
        DescontoPercReceberLabel.Size = New System.Drawing.Size(141, 15)
        DescontoPercReceberLabel.TabIndex = 26
        DescontoPercReceberLabel.Text = "Desconto Perc Receber:"
        'ValorApagarReceberLabel
        ValorApagarReceberLabel.AutoSize = True
        ValorApagarReceberLabel.Location = New System.Drawing.Point(30, 428)
        ValorApagarReceberLabel.Name = "ValorApagarReceberLabel"
        ValorApagarReceberLabel.Size = New System.Drawing.Size(130, 15)
        ValorApagarReceberLabel.TabIndex = 28
        ValorApagarReceberLabel.Text = "Valor Apagar Receber:"
        'TipoDocReceberLabel
        TipoDocReceberLabel.AutoSize = True
        TipoDocReceberLabel.Location = New System.Drawing.Point(30, 457)
        TipoDocReceberLabel.Name = "TipoDocReceberLabel"
        TipoDocReceberLabel.Size = New System.Drawing.Size(109, 15)
        TipoDocReceberLabel.TabIndex = 30
        TipoDocReceberLabel.Text = "Tipo Doc Receber:"
        'HaverReceberLabel
        HaverReceberLabel.AutoSize = True
        HaverReceberLabel.Location = New System.Drawing.Point(30, 486)
        HaverReceberLabel.Name = "HaverReceberLabel"
        HaverReceberLabel.Size = New System.Drawing.Size(94, 15)
        HaverReceberLabel.TabIndex = 32
        HaverReceberLabel.Text = "Haver Receber:"
        'CobrancaReceberLabel
        CobrancaReceberLabel.AutoSize = True
        CobrancaReceberLabel.Location = New System.Drawing.Point(30, 515)
        CobrancaReceberLabel.Name = "CobrancaReceberLabel"
        CobrancaReceberLabel.Size = New System.Drawing.Size(111, 15)
        CobrancaReceberLabel.TabIndex = 34
        CobrancaReceberLabel.Text = "Cobranca Receber:"
        'DescontoMaxValorReceberLabel
        DescontoMaxValorReceberLabel.AutoSize = True
        DescontoMaxValorReceberLabel.Location = New System.Drawing.Point(30, 544)
        DescontoMaxValorReceberLabel.Name = "DescontoMaxValorReceberLabel"
        DescontoMaxValorReceberLabel.Size = New System.Drawing.Size(171, 15)
        DescontoMaxValorReceberLabel.TabIndex = 36
        DescontoMaxValorReceberLabel.Text = "Desconto Max Valor Receber:"
        'DescontoMaxPercReceberLabel
        DescontoMaxPercReceberLabel.AutoSize = True
        DescontoMaxPercReceberLabel.Location = New System.Drawing.Point(30, 573)
        DescontoMaxPercReceberLabel.Name = "DescontoMaxPercReceberLabel"
        DescontoMaxPercReceberLabel.Size = New System.Drawing.Size(168, 15)
        DescontoMaxPercReceberLabel.TabIndex = 38
        DescontoMaxPercReceberLabel.Text = "Desconto Max Perc Receber:"
        'VendedorReceberLabel
        VendedorReceberLabel.AutoSize = True
        VendedorReceberLabel.Location = New System.Drawing.Point(30, 602)
        VendedorReceberLabel.Name = "VendedorReceberLabel"
        VendedorReceberLabel.Size = New System.Drawing.Size(114, 15)
        VendedorReceberLabel.TabIndex = 40
        VendedorReceberLabel.Text = "Vendedor Receber:"
        'ValorFaturaReceberLabel
        ValorFaturaReceberLabel.AutoSize = True
        ValorFaturaReceberLabel.Location = New System.Drawing.Point(30, 631)
        ValorFaturaReceberLabel.Name = "ValorFaturaReceberLabel"
        ValorFaturaReceberLabel.Size = New System.Drawing.Size(126, 15)
        ValorFaturaReceberLabel.TabIndex = 42
        ValorFaturaReceberLabel.Text = "Valor Fatura Receber:"
        'CaixaReceberLabel
        CaixaReceberLabel.AutoSize = True
        CaixaReceberLabel.Location = New System.Drawing.Point(30, 660)
        CaixaReceberLabel.Name = "CaixaReceberLabel"
        CaixaReceberLabel.Size = New System.Drawing.Size(89, 15)
        CaixaReceberLabel.TabIndex = 44
        CaixaReceberLabel.Text = "Caixa Receber:"
        'UsuarioReceberLabel
        UsuarioReceberLabel.AutoSize = True
        UsuarioReceberLabel.Location = New System.Drawing.Point(30, 689)
        UsuarioReceberLabel.Name = "UsuarioReceberLabel"
        UsuarioReceberLabel.Size = New System.Drawing.Size(102, 15)
        UsuarioReceberLabel.TabIndex = 46
        UsuarioReceberLabel.Text = "Usuario Receber:"
        'ComputadorReceberLabel
        ComputadorReceberLabel.AutoSize = True
        ComputadorReceberLabel.Location = New System.Drawing.Point(30, 718)
        ComputadorReceberLabel.Name = "ComputadorReceberLabel"
        ComputadorReceberLabel.Size = New System.Drawing.Size(129, 15)
        ComputadorReceberLabel.TabIndex = 48
        ComputadorReceberLabel.Text = "Computador Receber:"
        'DataPagamentoReceberLabel
        DataPagamentoReceberLabel.AutoSize = True
        DataPagamentoReceberLabel.Location = New System.Drawing.Point(30, 747)
        DataPagamentoReceberLabel.Name = "DataPagamentoReceberLabel"
        DataPagamentoReceberLabel.Size = New System.Drawing.Size(152, 15)
        DataPagamentoReceberLabel.TabIndex = 50
        DataPagamentoReceberLabel.Text = "Data Pagamento Receber:"
        'RecebimentoEmReceberLabel
        RecebimentoEmReceberLabel.AutoSize = True
        RecebimentoEmReceberLabel.Location = New System.Drawing.Point(30, 776)
        RecebimentoEmReceberLabel.Name = "RecebimentoEmReceberLabel"
        RecebimentoEmReceberLabel.Size = New System.Drawing.Size(155, 15)
        RecebimentoEmReceberLabel.TabIndex = 52
        RecebimentoEmReceberLabel.Text = "Recebimento Em Receber:"
        'ComissaoReceberLabel
        ComissaoReceberLabel.AutoSize = True
        ComissaoReceberLabel.Location = New System.Drawing.Point(30, 805)
        ComissaoReceberLabel.Name = "ComissaoReceberLabel"
        ComissaoReceberLabel.Size = New System.Drawing.Size(111, 15)
        ComissaoReceberLabel.TabIndex = 54
        ComissaoReceberLabel.Text = "Comissao Receber:"
        'StatusReceberLabel
        StatusReceberLabel.AutoSize = True
        StatusReceberLabel.Location = New System.Drawing.Point(30, 834)
        StatusReceberLabel.Name = "StatusReceberLabel"
        StatusReceberLabel.Size = New System.Drawing.Size(95, 15)
        StatusReceberLabel.TabIndex = 56
        StatusReceberLabel.Text = "Status Receber:"
        'DtDeposito1ReceberLabel
        DtDeposito1ReceberLabel.AutoSize = True
        DtDeposito1ReceberLabel.Location = New System.Drawing.Point(30, 864)
        DtDeposito1ReceberLabel.Name = "DtDeposito1ReceberLabel"
        DtDeposito1ReceberLabel.Size = New System.Drawing.Size(131, 15)
        DtDeposito1ReceberLabel.TabIndex = 58
        DtDeposito1ReceberLabel.Text = "Dt Deposito1Receber:"
        'DtDeposito2ReceberLabel
        DtDeposito2ReceberLabel.AutoSize = True
        DtDeposito2ReceberLabel.Location = New System.Drawing.Point(30, 893)
        DtDeposito2ReceberLabel.Name = "DtDeposito2ReceberLabel"
        DtDeposito2ReceberLabel.Size = New System.Drawing.Size(131, 15)
        DtDeposito2ReceberLabel.TabIndex = 60
        DtDeposito2ReceberLabel.Text = "Dt Deposito2Receber:"
        'DtCompensaReceberLabel
        DtCompensaReceberLabel.AutoSize = True
        DtCompensaReceberLabel.Location = New System.Drawing.Point(30, 922)
        DtCompensaReceberLabel.Name = "DtCompensaReceberLabel"
        DtCompensaReceberLabel.Size = New System.Drawing.Size(134, 15)
        DtCompensaReceberLabel.TabIndex = 62
        DtCompensaReceberLabel.Text = "Dt Compensa Receber:"
        'DtDevolucao1ReceberLabel
        DtDevolucao1ReceberLabel.AutoSize = True
        DtDevolucao1ReceberLabel.Location = New System.Drawing.Point(30, 951)
        DtDevolucao1ReceberLabel.Name = "DtDevolucao1ReceberLabel"
        DtDevolucao1ReceberLabel.Size = New System.Drawing.Size(140, 15)
        DtDevolucao1ReceberLabel.TabIndex = 64
        DtDevolucao1ReceberLabel.Text = "Dt Devolucao1Receber:"
        'DtDevolucao2ReceberLabel
        DtDevolucao2ReceberLabel.AutoSize = True
        DtDevolucao2ReceberLabel.Location = New System.Drawing.Point(30, 980)
        DtDevolucao2ReceberLabel.Name = "DtDevolucao2ReceberLabel"
        DtDevolucao2ReceberLabel.Size = New System.Drawing.Size(140, 15)
        DtDevolucao2ReceberLabel.TabIndex = 66
        DtDevolucao2ReceberLabel.Text = "Dt Devolucao2Receber:"
        'NrGrupoReceberLabel
        NrGrupoReceberLabel.AutoSize = True
        NrGrupoReceberLabel.Location = New System.Drawing.Point(30, 1008)
        NrGrupoReceberLabel.Name = "NrGrupoReceberLabel"
        NrGrupoReceberLabel.Size = New System.Drawing.Size(112, 15)
        NrGrupoReceberLabel.TabIndex = 68
        NrGrupoReceberLabel.Text = "Nr Grupo Receber:"
        'NrCotaReceberLabel
        NrCotaReceberLabel.AutoSize = True
        NrCotaReceberLabel.Location = New System.Drawing.Point(30, 1037)
        NrCotaReceberLabel.Name = "NrCotaReceberLabel"
        NrCotaReceberLabel.Size = New System.Drawing.Size(102, 15)
        NrCotaReceberLabel.TabIndex = 70
        NrCotaReceberLabel.Text = "Nr Cota Receber:"
        'ContratoReceberLabel
        ContratoReceberLabel.AutoSize = True
        ContratoReceberLabel.Location = New System.Drawing.Point(30, 1066)
        ContratoReceberLabel.Name = "ContratoReceberLabel"
        ContratoReceberLabel.Size = New System.Drawing.Size(109, 15)
        ContratoReceberLabel.TabIndex = 72
        ContratoReceberLabel.Text = "Contrato Receber:"
        'ContaReceberLabel
        ContaReceberLabel.AutoSize = True
        ContaReceberLabel.Location = New System.Drawing.Point(30, 1095)
        ContaReceberLabel.Name = "ContaReceberLabel"
        ContaReceberLabel.Size = New System.Drawing.Size(92, 15)
        ContaReceberLabel.TabIndex = 74
        ContaReceberLabel.Text = "Conta Receber:"
        'CodBancoReceberLabel
        CodBancoReceberLabel.AutoSize = True
        CodBancoReceberLabel.Location = New System.Drawing.Point(30, 1124)
        CodBancoReceberLabel.Name = "CodBancoReceberLabel"
        CodBancoReceberLabel.Size = New System.Drawing.Size(118, 15)
        CodBancoReceberLabel.TabIndex = 76
        CodBancoReceberLabel.Text = "Cod Banco Receber:"
        'BancoReceberLabel
        BancoReceberLabel.AutoSize = True
        BancoReceberLabel.Location = New System.Drawing.Point(30, 1153)
        BancoReceberLabel.Name = "BancoReceberLabel"
        BancoReceberLabel.Size = New System.Drawing.Size(94, 15)
        BancoReceberLabel.TabIndex = 78
        BancoReceberLabel.Text = "Banco Receber:"
        'AgenciaReceberLabel
        AgenciaReceberLabel.AutoSize = True
        AgenciaReceberLabel.Location = New System.Drawing.Point(30, 1182)
        AgenciaReceberLabel.Name = "AgenciaReceberLabel"
        AgenciaReceberLabel.Size = New System.Drawing.Size(104, 15)
        AgenciaReceberLabel.TabIndex = 80
        AgenciaReceberLabel.Text = "Agencia Receber:"
        'ContaBancReceberLabel
        ContaBancReceberLabel.AutoSize = True
        ContaBancReceberLabel.Location = New System.Drawing.Point(30, 1211)
        ContaBancReceberLabel.Name = "ContaBancReceberLabel"
        ContaBancReceberLabel.Size = New System.Drawing.Size(122, 15)
        ContaBancReceberLabel.TabIndex = 82
        ContaBancReceberLabel.Text = "Conta Banc Receber:"
        'NChequeReceberLabel
        NChequeReceberLabel.AutoSize = True
        NChequeReceberLabel.Location = New System.Drawing.Point(30, 1240)
        NChequeReceberLabel.Name = "NChequeReceberLabel"
        NChequeReceberLabel.Size = New System.Drawing.Size(112, 15)
        NChequeReceberLabel.TabIndex = 84
        NChequeReceberLabel.Text = "n Cheque Receber:"
        'EmitenteReceberLabel
        EmitenteReceberLabel.AutoSize = True
        EmitenteReceberLabel.Location = New System.Drawing.Point(30, 1269)
        EmitenteReceberLabel.Name = "EmitenteReceberLabel"
        EmitenteReceberLabel.Size = New System.Drawing.Size(111, 15)
        EmitenteReceberLabel.TabIndex = 86
        EmitenteReceberLabel.Text = "Emitente Receber:"
        'ObsChequeLabel
        ObsChequeLabel.AutoSize = True
        ObsChequeLabel.Location = New System.Drawing.Point(30, 1298)
        ObsChequeLabel.Name = "ObsChequeLabel"
        ObsChequeLabel.Size = New System.Drawing.Size(76, 15)
        ObsChequeLabel.TabIndex = 88
        ObsChequeLabel.Text = "Obs Cheque:"
        'DataCobraReceberLabel
        DataCobraReceberLabel.AutoSize = True
        DataCobraReceberLabel.Location = New System.Drawing.Point(30, 1327)
        DataCobraReceberLabel.Name = "DataCobraReceberLabel"
        DataCobraReceberLabel.Size = New System.Drawing.Size(121, 15)
        DataCobraReceberLabel.TabIndex = 90
        DataCobraReceberLabel.Text = "Data Cobra Receber:"
        'TipoCobrancaLabel
        TipoCobrancaLabel.AutoSize = True
        TipoCobrancaLabel.Location = New System.Drawing.Point(30, 1356)
        TipoCobrancaLabel.Name = "TipoCobrancaLabel"
        TipoCobrancaLabel.Size = New System.Drawing.Size(88, 15)
        TipoCobrancaLabel.TabIndex = 92
        TipoCobrancaLabel.Text = "Tipo Cobranca:"
        'OrigemReceberLabel
        OrigemReceberLabel.AutoSize = True
        OrigemReceberLabel.Location = New System.Drawing.Point(30, 1385)
        OrigemReceberLabel.Name = "OrigemReceberLabel"
        OrigemReceberLabel.Size = New System.Drawing.Size(102, 15)
        OrigemReceberLabel.TabIndex = 94
        OrigemReceberLabel.Text = "Origem Receber:"
        'DividaReceberLabel
        DividaReceberLabel.AutoSize = True
        DividaReceberLabel.Location = New System.Drawing.Point(30, 1414)
        DividaReceberLabel.Name = "DividaReceberLabel"
        DividaReceberLabel.Size = New System.Drawing.Size(95, 15)
        DividaReceberLabel.TabIndex = 96
        DividaReceberLabel.Text = "Divida Receber:"
        'PedidoVendaReceberLabel
        PedidoVendaReceberLabel.AutoSize = True
        PedidoVendaReceberLabel.Location = New System.Drawing.Point(30, 1443)
        PedidoVendaReceberLabel.Name = "PedidoVendaReceberLabel"
        PedidoVendaReceberLabel.Size = New System.Drawing.Size(135, 15)
        PedidoVendaReceberLabel.TabIndex = 98
        PedidoVendaReceberLabel.Text = "Pedido Venda Receber:"
        'CodClienteReceberLabel
        CodClienteReceberLabel.AutoSize = True
        CodClienteReceberLabel.Location = New System.Drawing.Point(30, 1472)
        CodClienteReceberLabel.Name = "CodClienteReceberLabel"
        CodClienteReceberLabel.Size = New System.Drawing.Size(123, 15)
        CodClienteReceberLabel.TabIndex = 100
        CodClienteReceberLabel.Text = "Cod Cliente Receber:"
        'MesesAtrazadosReceberLabel
        MesesAtrazadosReceberLabel.AutoSize = True
        MesesAtrazadosReceberLabel.Location = New System.Drawing.Point(30, 1501)
        MesesAtrazadosReceberLabel.Name = "MesesAtrazadosReceberLabel"
        MesesAtrazadosReceberLabel.Size = New System.Drawing.Size(153, 15)
        MesesAtrazadosReceberLabel.TabIndex = 102
        MesesAtrazadosReceberLabel.Text = "Meses Atrazados Receber:"
        'QuitadaLabel
        QuitadaLabel.AutoSize = True
        QuitadaLabel.Location = New System.Drawing.Point(30, 1532)
        QuitadaLabel.Name = "QuitadaLabel"
        QuitadaLabel.Size = New System.Drawing.Size(53, 15)
        QuitadaLabel.TabIndex = 104
        QuitadaLabel.Text = "Quitada:"
        'Label2
        Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Label2.Location = New System.Drawing.Point(527, 467)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(113, 29)
        Label2.TabIndex = 245
        Label2.Text = "&Pr Unitário"
        'ControleClienteLabel
        ControleClienteLabel.AutoSize = True
        ControleClienteLabel.Location = New System.Drawing.Point(430, 3)
        ControleClienteLabel.Name = "ControleClienteLabel"
        ControleClienteLabel.Size = New System.Drawing.Size(100, 15)
        ControleClienteLabel.TabIndex = 253
        ControleClienteLabel.Text = "Controle Cliente:"
        'CodClienteReceberLabel1
        CodClienteReceberLabel1.AutoSize = True
        CodClienteReceberLabel1.Location = New System.Drawing.Point(755, 3)
        CodClienteReceberLabel1.Name = "CodClienteReceberLabel1"
        CodClienteReceberLabel1.Size = New System.Drawing.Size(123, 15)
        CodClienteReceberLabel1.TabIndex = 248
        CodClienteReceberLabel1.Text = "Cod Cliente Receber:"
        'Panel1
        Panel1.Controls.Add(CEPVendaLabel)

    End Sub

End Class
