Partial Class PDV
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PDV))
        Me.Panel1.Controls.Add(Me.CEPVendaTextBox)
        Me.Panel1.Controls.Add(Me.ComputadorVendaLabel)
        Me.Panel1.Controls.Add(Me.ComputadorVendaTextBox)
        Me.Panel1.Controls.Add(Me.VendedorVendaLabel)
        Me.Panel1.Controls.Add(Me.VendedorVendaTextBox)
        Me.Panel1.Controls.Add(Me.ItemVendaLabel)
        Me.Panel1.Controls.Add(Me.ItemVendaTextBox)
        Me.Panel1.Controls.Add(Me.DataVendaLabel)
        Me.Panel1.Controls.Add(Me.DataVendaMaskedTextBox)
        Me.Panel1.Controls.Add(Me.CodNomeCliVendaLabel)
        Me.Panel1.Controls.Add(Me.CodNomeCliVendaTextBox)
        Me.Panel1.Controls.Add(Me.NomeCliVendaLabel)
        Me.Panel1.Controls.Add(Me.NomeCliVendaTextBox)
        Me.Panel1.Controls.Add(Me.CPFCNPJVendaLabel)
        Me.Panel1.Controls.Add(Me.CPFCNPJVendaTextBox)
        Me.Panel1.Controls.Add(Me.EnderecoVendaLabel)
        Me.Panel1.Controls.Add(Me.EnderecoVendaTextBox)
        Me.Panel1.Controls.Add(Me.BairroVendaLabel)
        Me.Panel1.Controls.Add(Me.BairroVendaTextBox)
        Me.Panel1.Controls.Add(Me.CidadeVendaLabel)
        Me.Panel1.Controls.Add(Me.CidadeVendaTextBox)
        Me.Panel1.Controls.Add(Me.UFVendaLabel)
        Me.Panel1.Controls.Add(Me.UFVendaTextBox)
        Me.Panel1.Controls.Add(Me.TelefoneVendaLabel)
        Me.Panel1.Controls.Add(Me.TelefoneVendaTextBox)
        Me.Panel1.Controls.Add(Me.DocRGVendaLabel)
        Me.Panel1.Controls.Add(Me.DocRGVendaTextBox)
        Me.Panel1.Controls.Add(Me.ObsVendaLabel)
        Me.Panel1.Controls.Add(Me.ObsVendaTextBox)
        Me.Panel1.Controls.Add(Me.TipoVendaLabel)
        Me.Panel1.Controls.Add(Me.TipoVendaTextBox)
        Me.Panel1.Controls.Add(Me.StatusVendaOrcPreVendaLabel)
        Me.Panel1.Controls.Add(Me.StatusVendaOrcPreVendaTextBox)
        Me.Panel1.Controls.Add(Me.HoraVendaLabel)
        Me.Panel1.Controls.Add(Me.HoraVendaTextBox)
        Me.Panel1.Controls.Add(Me.SubTotalVendaLabel)
        Me.Panel1.Controls.Add(Me.SubTotalVendaTextBox)
        Me.Panel1.Controls.Add(Me.DescontoVendaLabel)
        Me.Panel1.Controls.Add(Me.DescontoVendaTextBox)
        Me.Panel1.Controls.Add(Me.AcrescimoVendaLabel)
        Me.Panel1.Controls.Add(Me.AcrescimoVendaTextBox)
        Me.Panel1.Controls.Add(Me.TotalComDescVendaLabel)
        Me.Panel1.Controls.Add(Me.TotalComDescVendaTextBox)
        Me.Panel1.Controls.Add(Me.AVistaVendaLabel)
        Me.Panel1.Controls.Add(Me.AVistaVendaTextBox)
        Me.Panel1.Controls.Add(Me.ValorPagoVendaLabel)
        Me.Panel1.Controls.Add(Me.ValorPagoVendaTextBox)
        Me.Panel1.Controls.Add(Me.APrazoVendaLabel)
        Me.Panel1.Controls.Add(Me.APrazoVendaTextBox)
        Me.Panel1.Controls.Add(Me.TrocoVendaLabel)
        Me.Panel1.Controls.Add(Me.TrocoVendaTextBox)
        Me.Panel1.Controls.Add(Me.ServicosVendaLabel)
        Me.Panel1.Controls.Add(Me.ServicosVendaTextBox)
        Me.Panel1.Controls.Add(Me.ContratoFichaVendaLabel)
        Me.Panel1.Controls.Add(Me.ContratoFichaVendaTextBox)
        Me.Panel1.Controls.Add(Me.AtendentesVendaLabel)
        Me.Panel1.Controls.Add(Me.AtendentesVendaTextBox)
        Me.Panel1.Controls.Add(Me.TributosVendaLabel)
        Me.Panel1.Controls.Add(Me.TributosVendaTextBox)
        Me.Panel1.Controls.Add(Me.DescPercentualVendaLabel)
        Me.Panel1.Controls.Add(Me.DescPercentualVendaTextBox)
        Me.Panel1.Controls.Add(Me.VolumesVendaLabel)
        Me.Panel1.Controls.Add(Me.VolumesVendaTextBox)
        Me.Panel1.Controls.Add(Me.CaixaVendaLabel)
        Me.Panel1.Controls.Add(Me.CaixaVendaTextBox)
        Me.Panel1.Controls.Add(Me.UsuarioVendaLabel)
        Me.Panel1.Controls.Add(Me.UsuarioVendaTextBox)
        Me.Panel1.Controls.Add(Me.ParcelasVendasLabel)
        Me.Panel1.Controls.Add(Me.ParcelasVendasTextBox)
        Me.Panel1.Controls.Add(Me.FormasPagVendaLabel)
        Me.Panel1.Controls.Add(Me.FormasPagVendaTextBox)
        Me.Panel1.Controls.Add(Me.ImpostosVendaLabel)
        Me.Panel1.Controls.Add(Me.ImpostosVendaTextBox)
        Me.Panel1.Controls.Add(Me.ImagemCliVendaLabel)
        Me.Panel1.Controls.Add(Me.ImagemCliVendaPictureBox)
        Me.Panel1.Controls.Add(Me.PercComissaoVendaLabel)
        Me.Panel1.Controls.Add(Me.PercComissaoVendaTextBox)
        Me.Panel1.Controls.Add(Me.ValorComissaoVendaLabel)
        Me.Panel1.Controls.Add(Me.ValorComissaoVendaTextBox)
        Me.Panel1.Controls.Add(Me.TipoDePrazoVendaLabel)
        Me.Panel1.Controls.Add(Me.TipoDePrazoVendaTextBox)
        Me.Panel1.Controls.Add(Me.ID_ChaveNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.ID_ChaveNFeVendaTextBox)
        Me.Panel1.Controls.Add(Me.IndPagtoNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.IndPagtoNFeVendaTextBox)
        Me.Panel1.Controls.Add(Me.ModNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.ModNFeVendaTextBox)
        Me.Panel1.Controls.Add(Me.SerieNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.SerieNFeVendaTextBox)
        Me.Panel1.Controls.Add(Me.NumNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.NumNFeVendaTextBox)
        Me.Panel1.Controls.Add(Me.TipoAmbNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.TipoAmbNFeVendaTextBox)
        Me.Panel1.Controls.Add(Me.ControleCaixa1VendaLabel)
        Me.Panel1.Controls.Add(Me.ControleCaixa1VendaTextBox)
        Me.Panel1.Controls.Add(Me.PedidoVendaLabel)
        Me.Panel1.Controls.Add(Me.PedidoVendaTextBox)
        Me.Panel1.Controls.Add(Me.ImageQrCodeNFCeVendaLabel)
        Me.Panel1.Controls.Add(Me.ImageQrCodeNFCeVendaPictureBox)
        Me.Panel1.Controls.Add(Me.SeriePlacaVendaLabel)
        Me.Panel1.Controls.Add(Me.SeriePlacaVendaTextBox)
        Me.Panel1.Controls.Add(Me.EquipamentoVeiculoVendaLabel)
        Me.Panel1.Controls.Add(Me.EquipamentoVeiculoVendaTextBox)
        Me.Panel1.Controls.Add(Me.BloqueadaVendaLabel)
        Me.Panel1.Controls.Add(Me.BloqueadaVendaTextBox)
        Me.Panel1.Controls.Add(Me.NProtNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.NProtNFeVendaTextBox)
        Me.Panel1.Controls.Add(Me.HoraFimVendaLabel)
        Me.Panel1.Controls.Add(Me.HoraFimVendaTextBox)
        Me.Panel1.Controls.Add(Me.ValorFormaPagVendaLabel)
        Me.Panel1.Controls.Add(Me.ValorFormaPagVendaTextBox)
        Me.Panel1.Controls.Add(Me.PercFormaPagVendaLabel)
        Me.Panel1.Controls.Add(Me.PercFormaPagVendaTextBox)
        Me.Panel1.Controls.Add(Me.DocDescFormaPagVendaLabel)
        Me.Panel1.Controls.Add(Me.DocDescFormaPagVendaTextBox)
        Me.Panel1.Controls.Add(Me.CodMunCliVendaLabel)
        Me.Panel1.Controls.Add(Me.CodMunCliVendaTextBox)
        Me.Panel1.Location = New System.Drawing.Point(194, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(104, 12)
        Me.Panel1.TabIndex = 0
        '
        'CEPVendaTextBox
        '
        Me.CEPVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "CEPVenda", True))
        Me.CEPVendaTextBox.Location = New System.Drawing.Point(106, 218)
        Me.CEPVendaTextBox.Name = "CEPVendaTextBox"
        Me.CEPVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CEPVendaTextBox.TabIndex = 117
        '
        'ComputadorVendaTextBox
        '
        Me.ComputadorVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ComputadorVenda", True))
        Me.ComputadorVendaTextBox.Location = New System.Drawing.Point(205, 27)
        Me.ComputadorVendaTextBox.Name = "ComputadorVendaTextBox"
        Me.ComputadorVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ComputadorVendaTextBox.TabIndex = 1
        '
        'VendedorVendaTextBox
        '
        Me.VendedorVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "VendedorVenda", True))
        Me.VendedorVendaTextBox.Location = New System.Drawing.Point(205, 56)
        Me.VendedorVendaTextBox.Name = "VendedorVendaTextBox"
        Me.VendedorVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VendedorVendaTextBox.TabIndex = 3
        '
        'ItemVendaTextBox
        '
        Me.ItemVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ItemVenda", True))
        Me.ItemVendaTextBox.Location = New System.Drawing.Point(205, 85)
        Me.ItemVendaTextBox.Name = "ItemVendaTextBox"
        Me.ItemVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ItemVendaTextBox.TabIndex = 5
        '
        'DataVendaMaskedTextBox
        '
        Me.DataVendaMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "DataVenda", True))
        Me.DataVendaMaskedTextBox.Location = New System.Drawing.Point(205, 114)
        Me.DataVendaMaskedTextBox.Name = "DataVendaMaskedTextBox"
        Me.DataVendaMaskedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DataVendaMaskedTextBox.TabIndex = 7
        '
        'CodNomeCliVendaTextBox
        '
        Me.CodNomeCliVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "CodNomeCliVenda", True))
        Me.CodNomeCliVendaTextBox.Location = New System.Drawing.Point(205, 143)
        Me.CodNomeCliVendaTextBox.Name = "CodNomeCliVendaTextBox"
        Me.CodNomeCliVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodNomeCliVendaTextBox.TabIndex = 9
        '
        'NomeCliVendaTextBox
        '
        Me.NomeCliVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "NomeCliVenda", True))
        Me.NomeCliVendaTextBox.Location = New System.Drawing.Point(205, 172)
        Me.NomeCliVendaTextBox.Name = "NomeCliVendaTextBox"
        Me.NomeCliVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NomeCliVendaTextBox.TabIndex = 11
        '
        'CPFCNPJVendaTextBox
        '
        Me.CPFCNPJVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "CPFCNPJVenda", True))
        Me.CPFCNPJVendaTextBox.Location = New System.Drawing.Point(205, 201)
        Me.CPFCNPJVendaTextBox.Name = "CPFCNPJVendaTextBox"
        Me.CPFCNPJVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CPFCNPJVendaTextBox.TabIndex = 13
        '
        'EnderecoVendaTextBox
        '
        Me.EnderecoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "EnderecoVenda", True))
        Me.EnderecoVendaTextBox.Location = New System.Drawing.Point(205, 230)
        Me.EnderecoVendaTextBox.Name = "EnderecoVendaTextBox"
        Me.EnderecoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EnderecoVendaTextBox.TabIndex = 15
        '
        'BairroVendaTextBox
        '
        Me.BairroVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "BairroVenda", True))
        Me.BairroVendaTextBox.Location = New System.Drawing.Point(205, 259)
        Me.BairroVendaTextBox.Name = "BairroVendaTextBox"
        Me.BairroVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.BairroVendaTextBox.TabIndex = 17
        '
        'CidadeVendaTextBox
        '
        Me.CidadeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "CidadeVenda", True))
        Me.CidadeVendaTextBox.Location = New System.Drawing.Point(205, 288)
        Me.CidadeVendaTextBox.Name = "CidadeVendaTextBox"
        Me.CidadeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CidadeVendaTextBox.TabIndex = 19
        '
        'UFVendaTextBox
        '
        Me.UFVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "UFVenda", True))
        Me.UFVendaTextBox.Location = New System.Drawing.Point(205, 317)
        Me.UFVendaTextBox.Name = "UFVendaTextBox"
        Me.UFVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.UFVendaTextBox.TabIndex = 21
        '
        'TelefoneVendaTextBox
        '
        Me.TelefoneVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TelefoneVenda", True))
        Me.TelefoneVendaTextBox.Location = New System.Drawing.Point(205, 346)
        Me.TelefoneVendaTextBox.Name = "TelefoneVendaTextBox"
        Me.TelefoneVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TelefoneVendaTextBox.TabIndex = 23
        '
        'DocRGVendaTextBox
        '
        Me.DocRGVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "DocRGVenda", True))
        Me.DocRGVendaTextBox.Location = New System.Drawing.Point(205, 375)
        Me.DocRGVendaTextBox.Name = "DocRGVendaTextBox"
        Me.DocRGVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DocRGVendaTextBox.TabIndex = 25
        '
        'ObsVendaTextBox
        '
        Me.ObsVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ObsVenda", True))
        Me.ObsVendaTextBox.Location = New System.Drawing.Point(205, 404)
        Me.ObsVendaTextBox.Name = "ObsVendaTextBox"
        Me.ObsVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ObsVendaTextBox.TabIndex = 27
        '
        'TipoVendaTextBox
        '
        Me.TipoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TipoVenda", True))
        Me.TipoVendaTextBox.Location = New System.Drawing.Point(205, 433)
        Me.TipoVendaTextBox.Name = "TipoVendaTextBox"
        Me.TipoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoVendaTextBox.TabIndex = 29
        '
        'StatusVendaOrcPreVendaTextBox
        '
        Me.StatusVendaOrcPreVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "StatusVendaOrcPreVenda", True))
        Me.StatusVendaOrcPreVendaTextBox.Location = New System.Drawing.Point(205, 462)
        Me.StatusVendaOrcPreVendaTextBox.Name = "StatusVendaOrcPreVendaTextBox"
        Me.StatusVendaOrcPreVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.StatusVendaOrcPreVendaTextBox.TabIndex = 31
        '
        'HoraVendaTextBox
        '
        Me.HoraVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "HoraVenda", True))
        Me.HoraVendaTextBox.Location = New System.Drawing.Point(205, 491)
        Me.HoraVendaTextBox.Name = "HoraVendaTextBox"
        Me.HoraVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.HoraVendaTextBox.TabIndex = 33
        '
        'SubTotalVendaTextBox
        '
        Me.SubTotalVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "SubTotalVenda", True))
        Me.SubTotalVendaTextBox.Location = New System.Drawing.Point(205, 520)
        Me.SubTotalVendaTextBox.Name = "SubTotalVendaTextBox"
        Me.SubTotalVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SubTotalVendaTextBox.TabIndex = 35
        '
        'DescontoVendaTextBox
        '
        Me.DescontoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "DescontoVenda", True))
        Me.DescontoVendaTextBox.Location = New System.Drawing.Point(205, 549)
        Me.DescontoVendaTextBox.Name = "DescontoVendaTextBox"
        Me.DescontoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DescontoVendaTextBox.TabIndex = 37
        '
        'AcrescimoVendaTextBox
        '
        Me.AcrescimoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "AcrescimoVenda", True))
        Me.AcrescimoVendaTextBox.Location = New System.Drawing.Point(205, 578)
        Me.AcrescimoVendaTextBox.Name = "AcrescimoVendaTextBox"
        Me.AcrescimoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AcrescimoVendaTextBox.TabIndex = 39
        '
        'TotalComDescVendaTextBox
        '
        Me.TotalComDescVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TotalComDescVenda", True))
        Me.TotalComDescVendaTextBox.Location = New System.Drawing.Point(205, 607)
        Me.TotalComDescVendaTextBox.Name = "TotalComDescVendaTextBox"
        Me.TotalComDescVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TotalComDescVendaTextBox.TabIndex = 41
        '
        'AVistaVendaTextBox
        '
        Me.AVistaVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "AVistaVenda", True))
        Me.AVistaVendaTextBox.Location = New System.Drawing.Point(205, 636)
        Me.AVistaVendaTextBox.Name = "AVistaVendaTextBox"
        Me.AVistaVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AVistaVendaTextBox.TabIndex = 43
        '
        'ValorPagoVendaTextBox
        '
        Me.ValorPagoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ValorPagoVenda", True))
        Me.ValorPagoVendaTextBox.Location = New System.Drawing.Point(205, 665)
        Me.ValorPagoVendaTextBox.Name = "ValorPagoVendaTextBox"
        Me.ValorPagoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ValorPagoVendaTextBox.TabIndex = 45
        '
        'APrazoVendaTextBox
        '
        Me.APrazoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "APrazoVenda", True))
        Me.APrazoVendaTextBox.Location = New System.Drawing.Point(205, 694)
        Me.APrazoVendaTextBox.Name = "APrazoVendaTextBox"
        Me.APrazoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.APrazoVendaTextBox.TabIndex = 47
        '
        'TrocoVendaTextBox
        '
        Me.TrocoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TrocoVenda", True))
        Me.TrocoVendaTextBox.Location = New System.Drawing.Point(205, 723)
        Me.TrocoVendaTextBox.Name = "TrocoVendaTextBox"
        Me.TrocoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TrocoVendaTextBox.TabIndex = 49
        '
        'ServicosVendaTextBox
        '
        Me.ServicosVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ServicosVenda", True))
        Me.ServicosVendaTextBox.Location = New System.Drawing.Point(205, 752)
        Me.ServicosVendaTextBox.Name = "ServicosVendaTextBox"
        Me.ServicosVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ServicosVendaTextBox.TabIndex = 51
        '
        'ContratoFichaVendaTextBox
        '
        Me.ContratoFichaVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ContratoFichaVenda", True))
        Me.ContratoFichaVendaTextBox.Location = New System.Drawing.Point(205, 781)
        Me.ContratoFichaVendaTextBox.Name = "ContratoFichaVendaTextBox"
        Me.ContratoFichaVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ContratoFichaVendaTextBox.TabIndex = 53
        '
        'AtendentesVendaTextBox
        '
        Me.AtendentesVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "AtendentesVenda", True))
        Me.AtendentesVendaTextBox.Location = New System.Drawing.Point(205, 810)
        Me.AtendentesVendaTextBox.Name = "AtendentesVendaTextBox"
        Me.AtendentesVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AtendentesVendaTextBox.TabIndex = 55
        '
        'TributosVendaTextBox
        '
        Me.TributosVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TributosVenda", True))
        Me.TributosVendaTextBox.Location = New System.Drawing.Point(205, 839)
        Me.TributosVendaTextBox.Name = "TributosVendaTextBox"
        Me.TributosVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TributosVendaTextBox.TabIndex = 57
        '
        'DescPercentualVendaTextBox
        '
        Me.DescPercentualVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "DescPercentualVenda", True))
        Me.DescPercentualVendaTextBox.Location = New System.Drawing.Point(205, 868)
        Me.DescPercentualVendaTextBox.Name = "DescPercentualVendaTextBox"
        Me.DescPercentualVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DescPercentualVendaTextBox.TabIndex = 59
        '
        'VolumesVendaTextBox
        '
        Me.VolumesVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "VolumesVenda", True))
        Me.VolumesVendaTextBox.Location = New System.Drawing.Point(205, 897)
        Me.VolumesVendaTextBox.Name = "VolumesVendaTextBox"
        Me.VolumesVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VolumesVendaTextBox.TabIndex = 61
        '
        'CaixaVendaTextBox
        '
        Me.CaixaVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "CaixaVenda", True))
        Me.CaixaVendaTextBox.Location = New System.Drawing.Point(205, 926)
        Me.CaixaVendaTextBox.Name = "CaixaVendaTextBox"
        Me.CaixaVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CaixaVendaTextBox.TabIndex = 63
        '
        'UsuarioVendaTextBox
        '
        Me.UsuarioVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "UsuarioVenda", True))
        Me.UsuarioVendaTextBox.Location = New System.Drawing.Point(205, 955)
        Me.UsuarioVendaTextBox.Name = "UsuarioVendaTextBox"
        Me.UsuarioVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.UsuarioVendaTextBox.TabIndex = 65
        '
        'ParcelasVendasTextBox
        '
        Me.ParcelasVendasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ParcelasVendas", True))
        Me.ParcelasVendasTextBox.Location = New System.Drawing.Point(205, 984)
        Me.ParcelasVendasTextBox.Name = "ParcelasVendasTextBox"
        Me.ParcelasVendasTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ParcelasVendasTextBox.TabIndex = 67
        '
        'FormasPagVendaTextBox
        '
        Me.FormasPagVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "FormasPagVenda", True))
        Me.FormasPagVendaTextBox.Location = New System.Drawing.Point(205, 1013)
        Me.FormasPagVendaTextBox.Name = "FormasPagVendaTextBox"
        Me.FormasPagVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.FormasPagVendaTextBox.TabIndex = 69
        '
        'ImpostosVendaTextBox
        '
        Me.ImpostosVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ImpostosVenda", True))
        Me.ImpostosVendaTextBox.Location = New System.Drawing.Point(205, 1042)
        Me.ImpostosVendaTextBox.Name = "ImpostosVendaTextBox"
        Me.ImpostosVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ImpostosVendaTextBox.TabIndex = 71
        '
        'ImagemCliVendaPictureBox
        '
        Me.ImagemCliVendaPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TAB_VENDABindingSource, "ImagemCliVenda", True))
        Me.ImagemCliVendaPictureBox.Location = New System.Drawing.Point(205, 1071)
        Me.ImagemCliVendaPictureBox.Name = "ImagemCliVendaPictureBox"
        Me.ImagemCliVendaPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.ImagemCliVendaPictureBox.TabIndex = 73
        Me.ImagemCliVendaPictureBox.TabStop = False
        '
        'PercComissaoVendaTextBox
        '
        Me.PercComissaoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "PercComissaoVenda", True))
        Me.PercComissaoVendaTextBox.Location = New System.Drawing.Point(205, 1127)
        Me.PercComissaoVendaTextBox.Name = "PercComissaoVendaTextBox"
        Me.PercComissaoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PercComissaoVendaTextBox.TabIndex = 75
        '
        'ValorComissaoVendaTextBox
        '
        Me.ValorComissaoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ValorComissaoVenda", True))
        Me.ValorComissaoVendaTextBox.Location = New System.Drawing.Point(205, 1156)
        Me.ValorComissaoVendaTextBox.Name = "ValorComissaoVendaTextBox"
        Me.ValorComissaoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ValorComissaoVendaTextBox.TabIndex = 77
        '
        'TipoDePrazoVendaTextBox
        '
        Me.TipoDePrazoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TipoDePrazoVenda", True))
        Me.TipoDePrazoVendaTextBox.Location = New System.Drawing.Point(205, 1185)
        Me.TipoDePrazoVendaTextBox.Name = "TipoDePrazoVendaTextBox"
        Me.TipoDePrazoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoDePrazoVendaTextBox.TabIndex = 79
        '
        'ID_ChaveNFeVendaTextBox
        '
        Me.ID_ChaveNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ID_ChaveNFeVenda", True))
        Me.ID_ChaveNFeVendaTextBox.Location = New System.Drawing.Point(205, 1214)
        Me.ID_ChaveNFeVendaTextBox.Name = "ID_ChaveNFeVendaTextBox"
        Me.ID_ChaveNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ID_ChaveNFeVendaTextBox.TabIndex = 81
        '
        'IndPagtoNFeVendaTextBox
        '
        Me.IndPagtoNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "IndPagtoNFeVenda", True))
        Me.IndPagtoNFeVendaTextBox.Location = New System.Drawing.Point(205, 1243)
        Me.IndPagtoNFeVendaTextBox.Name = "IndPagtoNFeVendaTextBox"
        Me.IndPagtoNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IndPagtoNFeVendaTextBox.TabIndex = 83
        '
        'ModNFeVendaTextBox
        '
        Me.ModNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ModNFeVenda", True))
        Me.ModNFeVendaTextBox.Location = New System.Drawing.Point(205, 1272)
        Me.ModNFeVendaTextBox.Name = "ModNFeVendaTextBox"
        Me.ModNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ModNFeVendaTextBox.TabIndex = 85
        '
        'SerieNFeVendaTextBox
        '
        Me.SerieNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "SerieNFeVenda", True))
        Me.SerieNFeVendaTextBox.Location = New System.Drawing.Point(205, 1301)
        Me.SerieNFeVendaTextBox.Name = "SerieNFeVendaTextBox"
        Me.SerieNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SerieNFeVendaTextBox.TabIndex = 87
        '
        'NumNFeVendaTextBox
        '
        Me.NumNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "NumNFeVenda", True))
        Me.NumNFeVendaTextBox.Location = New System.Drawing.Point(205, 1330)
        Me.NumNFeVendaTextBox.Name = "NumNFeVendaTextBox"
        Me.NumNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NumNFeVendaTextBox.TabIndex = 89
        '
        'TipoAmbNFeVendaTextBox
        '
        Me.TipoAmbNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TipoAmbNFeVenda", True))
        Me.TipoAmbNFeVendaTextBox.Location = New System.Drawing.Point(205, 1359)
        Me.TipoAmbNFeVendaTextBox.Name = "TipoAmbNFeVendaTextBox"
        Me.TipoAmbNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoAmbNFeVendaTextBox.TabIndex = 91
        '
        'ControleCaixa1VendaTextBox
        '
        Me.ControleCaixa1VendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ControleCaixa1Venda", True))
        Me.ControleCaixa1VendaTextBox.Location = New System.Drawing.Point(205, 1388)
        Me.ControleCaixa1VendaTextBox.Name = "ControleCaixa1VendaTextBox"
        Me.ControleCaixa1VendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ControleCaixa1VendaTextBox.TabIndex = 93
        '
        'PedidoVendaTextBox
        '
        Me.PedidoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "PedidoVenda", True))
        Me.PedidoVendaTextBox.Location = New System.Drawing.Point(205, 1417)
        Me.PedidoVendaTextBox.Name = "PedidoVendaTextBox"
        Me.PedidoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PedidoVendaTextBox.TabIndex = 95
        '
        'ImageQrCodeNFCeVendaPictureBox
        '
        Me.ImageQrCodeNFCeVendaPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TAB_VENDABindingSource, "ImageQrCodeNFCeVenda", True))
        Me.ImageQrCodeNFCeVendaPictureBox.Location = New System.Drawing.Point(205, 1446)
        Me.ImageQrCodeNFCeVendaPictureBox.Name = "ImageQrCodeNFCeVendaPictureBox"
        Me.ImageQrCodeNFCeVendaPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.ImageQrCodeNFCeVendaPictureBox.TabIndex = 97
        Me.ImageQrCodeNFCeVendaPictureBox.TabStop = False
        '
        'SeriePlacaVendaTextBox
        '
        Me.SeriePlacaVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "SeriePlacaVenda", True))
        Me.SeriePlacaVendaTextBox.Location = New System.Drawing.Point(205, 1502)
        Me.SeriePlacaVendaTextBox.Name = "SeriePlacaVendaTextBox"
        Me.SeriePlacaVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SeriePlacaVendaTextBox.TabIndex = 99
        '
        'EquipamentoVeiculoVendaTextBox
        '
        Me.EquipamentoVeiculoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "EquipamentoVeiculoVenda", True))
        Me.EquipamentoVeiculoVendaTextBox.Location = New System.Drawing.Point(205, 1531)
        Me.EquipamentoVeiculoVendaTextBox.Name = "EquipamentoVeiculoVendaTextBox"
        Me.EquipamentoVeiculoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EquipamentoVeiculoVendaTextBox.TabIndex = 101
        '
        'BloqueadaVendaTextBox
        '
        Me.BloqueadaVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "BloqueadaVenda", True))
        Me.BloqueadaVendaTextBox.Location = New System.Drawing.Point(205, 1560)
        Me.BloqueadaVendaTextBox.Name = "BloqueadaVendaTextBox"
        Me.BloqueadaVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.BloqueadaVendaTextBox.TabIndex = 103
        '
        'NProtNFeVendaTextBox
        '
        Me.NProtNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "nProtNFeVenda", True))
        Me.NProtNFeVendaTextBox.Location = New System.Drawing.Point(205, 1589)
        Me.NProtNFeVendaTextBox.Name = "NProtNFeVendaTextBox"
        Me.NProtNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NProtNFeVendaTextBox.TabIndex = 105
        '
        'HoraFimVendaTextBox
        '
        Me.HoraFimVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "HoraFimVenda", True))
        Me.HoraFimVendaTextBox.Location = New System.Drawing.Point(205, 1618)
        Me.HoraFimVendaTextBox.Name = "HoraFimVendaTextBox"
        Me.HoraFimVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.HoraFimVendaTextBox.TabIndex = 107
        '
        'ValorFormaPagVendaTextBox
        '
        Me.ValorFormaPagVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ValorFormaPagVenda", True))
        Me.ValorFormaPagVendaTextBox.Location = New System.Drawing.Point(205, 1647)
        Me.ValorFormaPagVendaTextBox.Name = "ValorFormaPagVendaTextBox"
        Me.ValorFormaPagVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ValorFormaPagVendaTextBox.TabIndex = 109
        '
        'PercFormaPagVendaTextBox
        '
        Me.PercFormaPagVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "PercFormaPagVenda", True))
        Me.PercFormaPagVendaTextBox.Location = New System.Drawing.Point(205, 1676)
        Me.PercFormaPagVendaTextBox.Name = "PercFormaPagVendaTextBox"
        Me.PercFormaPagVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PercFormaPagVendaTextBox.TabIndex = 111
        '
        'DocDescFormaPagVendaTextBox
        '
        Me.DocDescFormaPagVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "DocDescFormaPagVenda", True))
        Me.DocDescFormaPagVendaTextBox.Location = New System.Drawing.Point(205, 1705)
        Me.DocDescFormaPagVendaTextBox.Name = "DocDescFormaPagVendaTextBox"
        Me.DocDescFormaPagVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DocDescFormaPagVendaTextBox.TabIndex = 113
        '
        'CodMunCliVendaTextBox
        '
        Me.CodMunCliVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "CodMunCliVenda", True))
        Me.CodMunCliVendaTextBox.Location = New System.Drawing.Point(205, 1734)
        Me.CodMunCliVendaTextBox.Name = "CodMunCliVendaTextBox"
        Me.CodMunCliVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodMunCliVendaTextBox.TabIndex = 115
        '
        'ProdutoTextBox
        '
        Me.ProdutoTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ProdutoTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProdutoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProdutoTextBox.Font = New System.Drawing.Font("Arial Narrow", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProdutoTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ProdutoTextBox.Location = New System.Drawing.Point(3, 496)
        Me.ProdutoTextBox.Name = "ProdutoTextBox"
        Me.ProdutoTextBox.Size = New System.Drawing.Size(424, 50)
        Me.ProdutoTextBox.TabIndex = 1
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 609)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 209
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel1.Text = "."
        '
        'LabeltYPEvENDA
        '
        Me.LabeltYPEvENDA.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabeltYPEvENDA.AutoSize = True
        Me.LabeltYPEvENDA.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabeltYPEvENDA.ForeColor = System.Drawing.Color.White
        Me.LabeltYPEvENDA.Location = New System.Drawing.Point(1, 27)
        Me.LabeltYPEvENDA.Name = "LabeltYPEvENDA"
        Me.LabeltYPEvENDA.Size = New System.Drawing.Size(81, 31)
        Me.LabeltYPEvENDA.TabIndex = 0
        Me.LabeltYPEvENDA.Text = "Venda"
        '
        'BtnClientes
        '
        Me.BtnClientes.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnClientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnClientes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnClientes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClientes.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnClientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClientes.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BtnClientes.ForeColor = System.Drawing.Color.White
        Me.BtnClientes.Location = New System.Drawing.Point(426, 90)
        Me.BtnClientes.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnClientes.Name = "BtnClientes"
        Me.BtnClientes.Size = New System.Drawing.Size(135, 36)
        Me.BtnClientes.TabIndex = 212
        Me.BtnClientes.Text = "&CLIENTES F4"
        Me.BtnClientes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnClientes.UseVisualStyleBackColor = False
        '
        'BtnNovaVenda
        '
        Me.BtnNovaVenda.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnNovaVenda.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnNovaVenda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnNovaVenda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnNovaVenda.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnNovaVenda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNovaVenda.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNovaVenda.ForeColor = System.Drawing.Color.White
        Me.BtnNovaVenda.Location = New System.Drawing.Point(2, 90)
        Me.BtnNovaVenda.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnNovaVenda.Name = "BtnNovaVenda"
        Me.BtnNovaVenda.Size = New System.Drawing.Size(134, 36)
        Me.BtnNovaVenda.TabIndex = 211
        Me.BtnNovaVenda.Text = "&NOVA VENDA F1"
        Me.BtnNovaVenda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnNovaVenda.UseVisualStyleBackColor = False
        '
        'BtnCancelarVenda
        '
        Me.BtnCancelarVenda.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnCancelarVenda.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCancelarVenda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnCancelarVenda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCancelarVenda.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnCancelarVenda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelarVenda.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BtnCancelarVenda.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnCancelarVenda.Location = New System.Drawing.Point(139, 90)
        Me.BtnCancelarVenda.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCancelarVenda.Name = "BtnCancelarVenda"
        Me.BtnCancelarVenda.Size = New System.Drawing.Size(140, 36)
        Me.BtnCancelarVenda.TabIndex = 217
        Me.BtnCancelarVenda.Text = "&CANC. VENDA F2"
        Me.BtnCancelarVenda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCancelarVenda.UseVisualStyleBackColor = False
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnImprimir.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnImprimir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnImprimir.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnImprimir.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BtnImprimir.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnImprimir.Location = New System.Drawing.Point(712, 90)
        Me.BtnImprimir.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(117, 36)
        Me.BtnImprimir.TabIndex = 221
        Me.BtnImprimir.Text = "&IMP FISCAL F6"
        Me.BtnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnImprimir.UseVisualStyleBackColor = False
        '
        'BtnConsulVendas
        '
        Me.BtnConsulVendas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnConsulVendas.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnConsulVendas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnConsulVendas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnConsulVendas.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnConsulVendas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnConsulVendas.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BtnConsulVendas.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnConsulVendas.Location = New System.Drawing.Point(563, 127)
        Me.BtnConsulVendas.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnConsulVendas.Name = "BtnConsulVendas"
        Me.BtnConsulVendas.Size = New System.Drawing.Size(147, 36)
        Me.BtnConsulVendas.TabIndex = 220
        Me.BtnConsulVendas.Text = "REGISTROS  F11"
        Me.BtnConsulVendas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnConsulVendas.UseVisualStyleBackColor = False
        '
        'BtnBuscar_Itens
        '
        Me.BtnBuscar_Itens.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnBuscar_Itens.BackColor = System.Drawing.Color.Teal
        Me.BtnBuscar_Itens.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnBuscar_Itens.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnBuscar_Itens.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnBuscar_Itens.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBuscar_Itens.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BtnBuscar_Itens.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnBuscar_Itens.Location = New System.Drawing.Point(563, 90)
        Me.BtnBuscar_Itens.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnBuscar_Itens.Name = "BtnBuscar_Itens"
        Me.BtnBuscar_Itens.Size = New System.Drawing.Size(147, 36)
        Me.BtnBuscar_Itens.TabIndex = 213
        Me.BtnBuscar_Itens.Text = "&BUSCAR ITENS F5"
        Me.BtnBuscar_Itens.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnBuscar_Itens.UseVisualStyleBackColor = False
        '
        'BtnCancelarItem
        '
        Me.BtnCancelarItem.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnCancelarItem.BackColor = System.Drawing.Color.Maroon
        Me.BtnCancelarItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnCancelarItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCancelarItem.Enabled = False
        Me.BtnCancelarItem.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnCancelarItem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelarItem.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BtnCancelarItem.ForeColor = System.Drawing.Color.White
        Me.BtnCancelarItem.Location = New System.Drawing.Point(282, 127)
        Me.BtnCancelarItem.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCancelarItem.Name = "BtnCancelarItem"
        Me.BtnCancelarItem.Size = New System.Drawing.Size(142, 36)
        Me.BtnCancelarItem.TabIndex = 210
        Me.BtnCancelarItem.Text = "&CANC. ITEM F9"
        Me.BtnCancelarItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCancelarItem.UseVisualStyleBackColor = False
        '
        'BtnSair
        '
        Me.BtnSair.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnSair.BackColor = System.Drawing.Color.Maroon
        Me.BtnSair.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnSair.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSair.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnSair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSair.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BtnSair.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnSair.Location = New System.Drawing.Point(831, 127)
        Me.BtnSair.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.Size = New System.Drawing.Size(97, 36)
        Me.BtnSair.TabIndex = 219
        Me.BtnSair.Text = "&SAIR  F12"
        Me.BtnSair.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSair.UseVisualStyleBackColor = False
        '
        'BtnAlterarVenda
        '
        Me.BtnAlterarVenda.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnAlterarVenda.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnAlterarVenda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnAlterarVenda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnAlterarVenda.Enabled = False
        Me.BtnAlterarVenda.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnAlterarVenda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAlterarVenda.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BtnAlterarVenda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnAlterarVenda.Location = New System.Drawing.Point(282, 90)
        Me.BtnAlterarVenda.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnAlterarVenda.Name = "BtnAlterarVenda"
        Me.BtnAlterarVenda.Size = New System.Drawing.Size(142, 36)
        Me.BtnAlterarVenda.TabIndex = 214
        Me.BtnAlterarVenda.Text = "&EXCLUIR VENDA F3"
        Me.BtnAlterarVenda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAlterarVenda.UseVisualStyleBackColor = False
        '
        'BtnCaixa
        '
        Me.BtnCaixa.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnCaixa.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnCaixa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnCaixa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCaixa.Enabled = False
        Me.BtnCaixa.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnCaixa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCaixa.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BtnCaixa.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnCaixa.Location = New System.Drawing.Point(139, 127)
        Me.BtnCaixa.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCaixa.Name = "BtnCaixa"
        Me.BtnCaixa.Size = New System.Drawing.Size(140, 36)
        Me.BtnCaixa.TabIndex = 218
        Me.BtnCaixa.Text = "&OUTRAS INF F8"
        Me.BtnCaixa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCaixa.UseVisualStyleBackColor = False
        '
        'BtnFinalizar
        '
        Me.BtnFinalizar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnFinalizar.BackColor = System.Drawing.Color.Green
        Me.BtnFinalizar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnFinalizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnFinalizar.Enabled = False
        Me.BtnFinalizar.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnFinalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFinalizar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BtnFinalizar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnFinalizar.Location = New System.Drawing.Point(426, 127)
        Me.BtnFinalizar.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnFinalizar.Name = "BtnFinalizar"
        Me.BtnFinalizar.Size = New System.Drawing.Size(135, 36)
        Me.BtnFinalizar.TabIndex = 215
        Me.BtnFinalizar.Text = "&FINALIZAR F10"
        Me.BtnFinalizar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFinalizar.UseVisualStyleBackColor = False
        '
        'BTNVendedor
        '
        Me.BTNVendedor.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTNVendedor.BackColor = System.Drawing.Color.DodgerBlue
        Me.BTNVendedor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTNVendedor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTNVendedor.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BTNVendedor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNVendedor.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BTNVendedor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BTNVendedor.Location = New System.Drawing.Point(2, 127)
        Me.BTNVendedor.Margin = New System.Windows.Forms.Padding(4)
        Me.BTNVendedor.Name = "BTNVendedor"
        Me.BTNVendedor.Size = New System.Drawing.Size(134, 36)
        Me.BTNVendedor.TabIndex = 216
        Me.BTNVendedor.Text = "&FECHAR CAIXA F7"
        Me.BTNVendedor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNVendedor.UseVisualStyleBackColor = True
        '
        'PanelEmpresa
        '
        Me.PanelEmpresa.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.PanelEmpresa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelEmpresa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelEmpresa.Controls.Add(Me.CnpjvendaTextBox)
        Me.PanelEmpresa.Controls.Add(Me.Label16)
        Me.PanelEmpresa.Controls.Add(Me.Button3)
        Me.PanelEmpresa.Controls.Add(Me.PrUnitCustoProdTextBox)
        Me.PanelEmpresa.Controls.Add(Me.LabelCarregado)
        Me.PanelEmpresa.Controls.Add(Me.LabeltYPEvENDA)
        Me.PanelEmpresa.Controls.Add(Me.PictureBoxQrCode)
        Me.PanelEmpresa.Controls.Add(Me.PrTotalCustoProdTextBox)
        Me.PanelEmpresa.Controls.Add(Me.MargemLucroProdTextBox)
        Me.PanelEmpresa.Controls.Add(Me.LucroRealProdTextBox)
        Me.PanelEmpresa.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEmpresa.Location = New System.Drawing.Point(0, 26)
        Me.PanelEmpresa.Name = "PanelEmpresa"
        Me.PanelEmpresa.Size = New System.Drawing.Size(1008, 62)
        Me.PanelEmpresa.TabIndex = 223
        '
        'CnpjvendaTextBox
        '
        Me.CnpjvendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "cnpjvenda", True))
        Me.CnpjvendaTextBox.Location = New System.Drawing.Point(1, 1)
        Me.CnpjvendaTextBox.Name = "CnpjvendaTextBox"
        Me.CnpjvendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CnpjvendaTextBox.TabIndex = 282
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(275, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(419, 31)
        Me.Label16.TabIndex = 280
        Me.Label16.Text = "Bem Vindo(as) ao PDV Venda Desktop"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(969, 1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(35, 28)
        Me.Button3.TabIndex = 278
        Me.Button3.UseVisualStyleBackColor = False
        '
        'PrUnitCustoProdTextBox
        '
        Me.PrUnitCustoProdTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrUnitCustoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PrUnitCustoProd", True))
        Me.PrUnitCustoProdTextBox.Location = New System.Drawing.Point(981, 3)
        Me.PrUnitCustoProdTextBox.Name = "PrUnitCustoProdTextBox"
        Me.PrUnitCustoProdTextBox.Size = New System.Drawing.Size(10, 23)
        Me.PrUnitCustoProdTextBox.TabIndex = 265
        '
        'TAB_VENDA_PRODUTOSBindingSource
        '
        Me.TAB_VENDA_PRODUTOSBindingSource.DataMember = "TAB_VENDA_TAB_VENDA_PRODUTOS"
        Me.TAB_VENDA_PRODUTOSBindingSource.DataSource = Me.TAB_VENDABindingSource
        '
        'LabelCarregado
        '
        Me.LabelCarregado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCarregado.AutoSize = True
        Me.LabelCarregado.Location = New System.Drawing.Point(849, 9)
        Me.LabelCarregado.Name = "LabelCarregado"
        Me.LabelCarregado.Size = New System.Drawing.Size(10, 15)
        Me.LabelCarregado.TabIndex = 206
        Me.LabelCarregado.Text = "."
        '
        'PictureBoxQrCode
        '
        Me.PictureBoxQrCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxQrCode.Location = New System.Drawing.Point(773, -15)
        Me.PictureBoxQrCode.Name = "PictureBoxQrCode"
        Me.PictureBoxQrCode.Size = New System.Drawing.Size(54, 15)
        Me.PictureBoxQrCode.TabIndex = 234
        Me.PictureBoxQrCode.TabStop = False
        '
        'PrTotalCustoProdTextBox
        '
        Me.PrTotalCustoProdTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrTotalCustoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PrTotalCustoProd", True))
        Me.PrTotalCustoProdTextBox.Location = New System.Drawing.Point(969, 3)
        Me.PrTotalCustoProdTextBox.Name = "PrTotalCustoProdTextBox"
        Me.PrTotalCustoProdTextBox.Size = New System.Drawing.Size(13, 23)
        Me.PrTotalCustoProdTextBox.TabIndex = 278
        '
        'MargemLucroProdTextBox
        '
        Me.MargemLucroProdTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MargemLucroProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "MargemLucroProd", True))
        Me.MargemLucroProdTextBox.Location = New System.Drawing.Point(988, 4)
        Me.MargemLucroProdTextBox.Name = "MargemLucroProdTextBox"
        Me.MargemLucroProdTextBox.Size = New System.Drawing.Size(10, 23)
        Me.MargemLucroProdTextBox.TabIndex = 279
        '
        'LucroRealProdTextBox
        '
        Me.LucroRealProdTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LucroRealProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "LucroRealProd", True))
        Me.LucroRealProdTextBox.Location = New System.Drawing.Point(969, 5)
        Me.LucroRealProdTextBox.Name = "LucroRealProdTextBox"
        Me.LucroRealProdTextBox.Size = New System.Drawing.Size(11, 23)
        Me.LucroRealProdTextBox.TabIndex = 278
        '
        'CheckBox1Controle
        '
        Me.CheckBox1Controle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1Controle.AutoSize = True
        Me.CheckBox1Controle.BackColor = System.Drawing.Color.White
        Me.CheckBox1Controle.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1Controle.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.CheckBox1Controle.Location = New System.Drawing.Point(14, 114)
        Me.CheckBox1Controle.Name = "CheckBox1Controle"
        Me.CheckBox1Controle.Size = New System.Drawing.Size(105, 24)
        Me.CheckBox1Controle.TabIndex = 248
        Me.CheckBox1Controle.Text = "Por Controle"
    End Sub

End Class
