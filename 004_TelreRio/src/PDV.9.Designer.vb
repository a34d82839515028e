Partial Class PDV
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PDV))
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ModNFeVendaLabel1 As System.Windows.Forms.Label
        Dim NumNFeVendaLabel1 As System.Windows.Forms.Label
        ModNFeVendaLabel1 = New System.Windows.Forms.Label()
        NumNFeVendaLabel1 = New System.Windows.Forms.Label()
        ModNFeVendaLabel1.AutoSize = True
        ModNFeVendaLabel1.Location = New System.Drawing.Point(327, 180)
        ModNFeVendaLabel1.Name = "ModNFeVendaLabel1"
        ModNFeVendaLabel1.Size = New System.Drawing.Size(97, 15)
        ModNFeVendaLabel1.TabIndex = 281
        ModNFeVendaLabel1.Text = "Mod NFe Venda:"
        '
        'ModNFeVendaTextBox1
        '
        Me.ModNFeVendaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ModNFeVenda", True))
        Me.ModNFeVendaTextBox1.Location = New System.Drawing.Point(430, 177)
        Me.ModNFeVendaTextBox1.Name = "ModNFeVendaTextBox1"
        Me.ModNFeVendaTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.ModNFeVendaTextBox1.TabIndex = 282
        '
        'NumNFeVendaLabel1
        '
        NumNFeVendaLabel1.AutoSize = True
        NumNFeVendaLabel1.Location = New System.Drawing.Point(91, 184)
        NumNFeVendaLabel1.Name = "NumNFeVendaLabel1"
        NumNFeVendaLabel1.Size = New System.Drawing.Size(99, 15)
        NumNFeVendaLabel1.TabIndex = 282
        NumNFeVendaLabel1.Text = "Num NFe Venda:"
        '
        'NumNFeVendaTextBox1
        '
        Me.NumNFeVendaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "NumNFeVenda", True))
        Me.NumNFeVendaTextBox1.Location = New System.Drawing.Point(196, 181)
        Me.NumNFeVendaTextBox1.Name = "NumNFeVendaTextBox1"
        Me.NumNFeVendaTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.NumNFeVendaTextBox1.TabIndex = 283
        '
        'TAB_VENDABindingSource
        '
        Me.TAB_VENDABindingSource.DataMember = "TAB_VENDA"
        Me.TAB_VENDABindingSource.DataSource = Me._OBSATODataSet
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TAB_EMPRESABindingSource
        '
        Me.TAB_EMPRESABindingSource.DataMember = "TAB_EMPRESA"
        Me.TAB_EMPRESABindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_CAIXA1BindingSource
        '
        Me.TAB_CAIXA1BindingSource.DataMember = "TAB_CAIXA1"
        Me.TAB_CAIXA1BindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_USUARIOSBindingSource
        '
        Me.TAB_USUARIOSBindingSource.DataMember = "TAB_USUARIOS"
        Me.TAB_USUARIOSBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_ESTOQUEBindingSource
        '
        Me.TAB_ESTOQUEBindingSource.DataMember = "TAB_ESTOQUE"
        Me.TAB_ESTOQUEBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_CLIENTEBindingSource
        '
        Me.TAB_CLIENTEBindingSource.DataMember = "TAB_CLIENTE"
        Me.TAB_CLIENTEBindingSource.DataSource = Me._OBSATODataSet
        '
        'IBPTAX_NFeBindingSource
        '
        Me.IBPTAX_NFeBindingSource.DataMember = "IBPTAX_NFe"
        Me.IBPTAX_NFeBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_RECEBERBindingSource
        '
        Me.TAB_RECEBERBindingSource.DataMember = "TAB_RECEBER"
        Me.TAB_RECEBERBindingSource.DataSource = Me._OBSATODataSet
        '
        'DataGridViewTextBoxColumn65
        '
        DataGridViewTextBoxColumn65.DataPropertyName = "DataEmissaoReceber"
        DataGridViewTextBoxColumn65.FillWeight = 120.0!
        DataGridViewTextBoxColumn65.HeaderText = "Emissão"
        DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        DataGridViewTextBoxColumn65.Width = 120
        '
        'RecebimentoEmReceber
        '
        RecebimentoEmReceber.DataPropertyName = "RecebimentoEmReceber"
        RecebimentoEmReceber.FillWeight = 180.0!
        RecebimentoEmReceber.HeaderText = "Recebimento"
        RecebimentoEmReceber.Name = "RecebimentoEmReceber"
        RecebimentoEmReceber.Width = 180
        '
        'DataGridViewTextBoxColumn66
        '
        DataGridViewTextBoxColumn66.DataPropertyName = "ParcelaReceber"
        DataGridViewTextBoxColumn66.FillWeight = 60.0!
        DataGridViewTextBoxColumn66.HeaderText = "Parc."
        DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        DataGridViewTextBoxColumn66.Width = 60
        '
        'DataGridViewTextBoxColumn67
        '
        DataGridViewTextBoxColumn67.DataPropertyName = "ValorReceber"
        DataGridViewCellStyle42.Format = "c2"
        DataGridViewTextBoxColumn67.DefaultCellStyle = DataGridViewCellStyle42
        DataGridViewTextBoxColumn67.HeaderText = "Valor"
        DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        DataGridViewTextBoxColumn68.DataPropertyName = "VencimentoReceber"
        DataGridViewTextBoxColumn68.FillWeight = 130.0!
        DataGridViewTextBoxColumn68.HeaderText = "Vencimento"
        DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        DataGridViewTextBoxColumn68.Width = 130
        '
        'TipoDocReceber
        '
        TipoDocReceber.DataPropertyName = "TipoDocReceber"
        TipoDocReceber.FillWeight = 180.0!
        TipoDocReceber.HeaderText = "Tipo"
        TipoDocReceber.Name = "TipoDocReceber"
        TipoDocReceber.Width = 180
        '
        'DataGridViewTextBoxColumn69
        '
        DataGridViewTextBoxColumn69.DataPropertyName = "NumeroDocReceber"
        DataGridViewTextBoxColumn69.HeaderText = "Nr. Doc."
        DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'StatusReceber
        '
        StatusReceber.DataPropertyName = "StatusReceber"
        StatusReceber.HeaderText = "StatusReceber"
        StatusReceber.Name = "StatusReceber"
        '
        'TAB_VENDATableAdapter
        '
        Me.TAB_VENDATableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA1TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA4TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CLIENTETableAdapter = Nothing
        Me.TableAdapterManager.TAB_EMPRESATableAdapter = Nothing
        Me.TableAdapterManager.TAB_ESTOQUETableAdapter = Nothing
        Me.TableAdapterManager.TAB_FORMA_PAG_RECTableAdapter = Nothing
        Me.TableAdapterManager.TAB_FORNECEDORTableAdapter = Nothing
        Me.TableAdapterManager.TAB_HAVER_RECTableAdapter = Nothing
        Me.TableAdapterManager.TAB_PAGARTableAdapter = Nothing
        Me.TableAdapterManager.TAB_PRODUTOS_SUBSTTableAdapter = Nothing
        Me.TableAdapterManager.TAB_RECEBERTableAdapter = Nothing
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PAGAMENTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Me.TAB_VENDATableAdapter
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TelreRio._OBSATODataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TAB_VENDA_PRODUTOSTableAdapter
        '
        Me.TAB_VENDA_PRODUTOSTableAdapter.ClearBeforeFill = True
        '
        'TAB_ESTOQUETableAdapter
        '
        Me.TAB_ESTOQUETableAdapter.ClearBeforeFill = True
        '
        'TAB_EMPRESATableAdapter
        '
        Me.TAB_EMPRESATableAdapter.ClearBeforeFill = True
        '
        'TAB_CAIXA1TableAdapter
        '
        Me.TAB_CAIXA1TableAdapter.ClearBeforeFill = True
        '
        'IBPTAX_NFeTableAdapter
        '
        Me.IBPTAX_NFeTableAdapter.ClearBeforeFill = True
        '
        'TAB_RECEBERTableAdapter
        '
        Me.TAB_RECEBERTableAdapter.ClearBeforeFill = True
        '
        'TAB_CLIENTETableAdapter
        '
        Me.TAB_CLIENTETableAdapter.ClearBeforeFill = True
        '
        'TAB_USUARIOSTableAdapter
        '
        Me.TAB_USUARIOSTableAdapter.ClearBeforeFill = True
        '
        'TAB_VENDA_PRODUTOSDataGridView
        '
        Me.TAB_VENDA_PRODUTOSDataGridView.AllowUserToAddRows = False
        Me.TAB_VENDA_PRODUTOSDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.TAB_VENDA_PRODUTOSDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle37
        Me.TAB_VENDA_PRODUTOSDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_VENDA_PRODUTOSDataGridView.AutoGenerateColumns = False
        Me.TAB_VENDA_PRODUTOSDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TAB_VENDA_PRODUTOSDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.TAB_VENDA_PRODUTOSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDA_PRODUTOSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {nItemProd, DataGridViewTextBoxColumn40, DataGridViewTextBoxColumn41, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn43, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn50, DataGridViewTextBoxColumn45, DataGridViewTextBoxColumn46, DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn48, ValorLiquidoProd, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn55, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn61, DataGridViewTextBoxColumn62, CaixaProd, FormaPagProd, UsuarioProd, TipoPrazoProd, StatusProd, DataCancelProd, TipoVendaProd, CodCliProd, PreSaldoProd, ServicoVendaProd, DataGridViewTextBoxColumn63, PrUnitCustoProd, PrTotalCustoProd, MargemLucroProd, LucroRealProd, FiscalProd, DataGridViewTextBoxColumn64})
        Me.TAB_VENDA_PRODUTOSDataGridView.DataSource = Me.TAB_VENDA_PRODUTOSBindingSource
        Me.TAB_VENDA_PRODUTOSDataGridView.GridColor = System.Drawing.SystemColors.MenuHighlight
        Me.TAB_VENDA_PRODUTOSDataGridView.Location = New System.Drawing.Point(1, 220)
        Me.TAB_VENDA_PRODUTOSDataGridView.Name = "TAB_VENDA_PRODUTOSDataGridView"
        Me.TAB_VENDA_PRODUTOSDataGridView.ReadOnly = True
        Me.TAB_VENDA_PRODUTOSDataGridView.Size = New System.Drawing.Size(641, 244)
        Me.TAB_VENDA_PRODUTOSDataGridView.TabIndex = 284
        '
        'nItemProd
        '
        nItemProd.DataPropertyName = "nItemProd"
        nItemProd.FillWeight = 23.0!
        nItemProd.HeaderText = "Nº"
        nItemProd.Name = "nItemProd"
        nItemProd.ReadOnly = True
        nItemProd.Width = 23
        '
        'DataGridViewTextBoxColumn40
        '
        DataGridViewTextBoxColumn40.DataPropertyName = "CodigoBarrasProd"
        DataGridViewTextBoxColumn40.FillWeight = 120.0!
        DataGridViewTextBoxColumn40.HeaderText = "Cód. Barras"
        DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        DataGridViewTextBoxColumn40.ReadOnly = True
        DataGridViewTextBoxColumn40.Width = 120
        '
        'DataGridViewTextBoxColumn41
        '
        DataGridViewTextBoxColumn41.DataPropertyName = "ProdutoProd"
        DataGridViewTextBoxColumn41.FillWeight = 220.0!
        DataGridViewTextBoxColumn41.HeaderText = "Produto/Desc."
        DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        DataGridViewTextBoxColumn41.ReadOnly = True
        DataGridViewTextBoxColumn41.Width = 220
        '
        'DataGridViewTextBoxColumn42
        '
        DataGridViewTextBoxColumn42.DataPropertyName = "UNProd"
        DataGridViewTextBoxColumn42.FillWeight = 37.0!
        DataGridViewTextBoxColumn42.HeaderText = "UN"
        DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        DataGridViewTextBoxColumn42.ReadOnly = True
        DataGridViewTextBoxColumn42.Width = 37
        '
        'DataGridViewTextBoxColumn43
        '
        DataGridViewTextBoxColumn43.DataPropertyName = "QuantidadeProd"
        DataGridViewCellStyle39.Format = "N4"
        DataGridViewCellStyle39.NullValue = Nothing
        DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle39
        DataGridViewTextBoxColumn43.FillWeight = 55.0!
        DataGridViewTextBoxColumn43.HeaderText = "Qtd"
        DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        DataGridViewTextBoxColumn43.ReadOnly = True
        DataGridViewTextBoxColumn43.Width = 55
        '
        'DataGridViewTextBoxColumn44
        '
        DataGridViewTextBoxColumn44.DataPropertyName = "PrecoUntProd"
        DataGridViewCellStyle41.Format = "N4"
        DataGridViewCellStyle41.NullValue = Nothing
        DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle41
        DataGridViewTextBoxColumn44.FillWeight = 70.0!
        DataGridViewTextBoxColumn44.HeaderText = "Pr. Unit."
        DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        DataGridViewTextBoxColumn44.ReadOnly = True
        DataGridViewTextBoxColumn44.Width = 70
        '
        'DataGridViewTextBoxColumn50
        '
        DataGridViewTextBoxColumn50.DataPropertyName = "DescontoProd"
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle18
        DataGridViewTextBoxColumn50.FillWeight = 50.0!
        DataGridViewTextBoxColumn50.HeaderText = "Desc"
        DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        DataGridViewTextBoxColumn50.ReadOnly = True
        DataGridViewTextBoxColumn50.Width = 50
        '
        'DataGridViewTextBoxColumn45
        '
        DataGridViewTextBoxColumn45.DataPropertyName = "PrecoTotalProd"
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle23
        DataGridViewTextBoxColumn45.HeaderText = "Pr. Total"
        DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        DataGridViewTextBoxColumn46.DataPropertyName = "VendedorProd"
        DataGridViewTextBoxColumn46.HeaderText = "Vendedor"
        DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewTextBoxColumn1.DataPropertyName = "MarcaProd"
        DataGridViewTextBoxColumn1.HeaderText = "Marca/Fabr."
        DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        DataGridViewTextBoxColumn48.DataPropertyName = "CorProd"
        DataGridViewTextBoxColumn48.HeaderText = "Cor"
        DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'ValorLiquidoProd
        '
        ValorLiquidoProd.DataPropertyName = "ValorLiquidoProd"
        DataGridViewCellStyle40.Format = "N2"
        DataGridViewCellStyle40.NullValue = Nothing
        ValorLiquidoProd.DefaultCellStyle = DataGridViewCellStyle40
        ValorLiquidoProd.HeaderText = "Valor Liquido"
        ValorLiquidoProd.Name = "ValorLiquidoProd"
        ValorLiquidoProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewTextBoxColumn3.DataPropertyName = "TamanhoProd"
        DataGridViewTextBoxColumn3.HeaderText = "Tamanho"
        DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewTextBoxColumn4.DataPropertyName = "PesoProd"
        DataGridViewTextBoxColumn4.HeaderText = "Peso"
        DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewTextBoxColumn5.DataPropertyName = "LocalizacaoProd"
        DataGridViewTextBoxColumn5.HeaderText = "Localizacao"
        DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewTextBoxColumn7.DataPropertyName = "QuantVarejoProd"
        DataGridViewTextBoxColumn7.HeaderText = "Quant.Varejo"
        DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        DataGridViewTextBoxColumn55.DataPropertyName = "QuantDepositoProd"
        DataGridViewTextBoxColumn55.HeaderText = "Quant. Depos."
        DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewTextBoxColumn8.DataPropertyName = "DataProd"
        DataGridViewTextBoxColumn8.HeaderText = "Data"
        DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewTextBoxColumn9.DataPropertyName = "DescPercentualItemProd"
        DataGridViewCellStyle24.Format = "N4"
        DataGridViewCellStyle24.NullValue = Nothing
        DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle24
        DataGridViewTextBoxColumn9.HeaderText = "Desc.%"
        DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewTextBoxColumn10.DataPropertyName = "TipoDeQuantidadeProd"
        DataGridViewTextBoxColumn10.HeaderText = "Tipo Qtd"
        DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewTextBoxColumn11.DataPropertyName = "CasasDecimaisProd"
        DataGridViewTextBoxColumn11.HeaderText = "Casas Dec."
        DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewTextBoxColumn12.DataPropertyName = "AliquotaProd"
        DataGridViewTextBoxColumn12.HeaderText = "Aliquota"
        DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        DataGridViewTextBoxColumn61.DataPropertyName = "TributosProd"
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        DataGridViewTextBoxColumn61.DefaultCellStyle = DataGridViewCellStyle25
        DataGridViewTextBoxColumn61.HeaderText = "Tributos"
        DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        DataGridViewTextBoxColumn62.DataPropertyName = "ImpostosProd"
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        DataGridViewTextBoxColumn62.DefaultCellStyle = DataGridViewCellStyle26
        DataGridViewTextBoxColumn62.HeaderText = "Impostos"
        DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'CaixaProd
        '
        CaixaProd.DataPropertyName = "CaixaProd"
        CaixaProd.HeaderText = "Caixa"
        CaixaProd.Name = "CaixaProd"
        CaixaProd.ReadOnly = True
        '
        'FormaPagProd
        '
        FormaPagProd.DataPropertyName = "FormaPagProd"
        FormaPagProd.HeaderText = "Forma Pag"
        FormaPagProd.Name = "FormaPagProd"
        FormaPagProd.ReadOnly = True
        '
        'UsuarioProd
        '
        UsuarioProd.DataPropertyName = "UsuarioProd"
        UsuarioProd.HeaderText = "Usuário"
        UsuarioProd.Name = "UsuarioProd"
        UsuarioProd.ReadOnly = True
        '
        'TipoPrazoProd
        '
        TipoPrazoProd.DataPropertyName = "TipoPrazoProd"
        TipoPrazoProd.HeaderText = "Tipo Prazo"
        TipoPrazoProd.Name = "TipoPrazoProd"
        TipoPrazoProd.ReadOnly = True
        '
        'StatusProd
        '
        StatusProd.DataPropertyName = "StatusProd"
        StatusProd.HeaderText = "Status"
        StatusProd.Name = "StatusProd"
        StatusProd.ReadOnly = True
        '
        'DataCancelProd
        '
        DataCancelProd.DataPropertyName = "DataCancelProd"
        DataCancelProd.HeaderText = "Data Cancel"
        DataCancelProd.Name = "DataCancelProd"
        DataCancelProd.ReadOnly = True
        '
        'TipoVendaProd
        '
        TipoVendaProd.DataPropertyName = "TipoVendaProd"
        TipoVendaProd.HeaderText = "Tipo Venda"
        TipoVendaProd.Name = "TipoVendaProd"
        TipoVendaProd.ReadOnly = True
        '
        'CodCliProd
        '
        CodCliProd.DataPropertyName = "CodCliProd"
        CodCliProd.HeaderText = "Código Cliente"
        CodCliProd.Name = "CodCliProd"
        CodCliProd.ReadOnly = True
        '
        'PreSaldoProd
        '
        PreSaldoProd.DataPropertyName = "PreSaldoProd"
        PreSaldoProd.HeaderText = "Pré Saldo"
        PreSaldoProd.Name = "PreSaldoProd"
        PreSaldoProd.ReadOnly = True
        '
        'ServicoVendaProd
        '
        ServicoVendaProd.DataPropertyName = "ServicoVendaProd"
        ServicoVendaProd.HeaderText = "Servicos"
        ServicoVendaProd.Name = "ServicoVendaProd"
        ServicoVendaProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        DataGridViewTextBoxColumn63.DataPropertyName = "PedidoVendaProduto"
        DataGridViewTextBoxColumn63.HeaderText = "Pedido"
        DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'PrUnitCustoProd
        '
        PrUnitCustoProd.DataPropertyName = "PrUnitCustoProd"
        PrUnitCustoProd.HeaderText = "PrUnitCustoProd"
        PrUnitCustoProd.Name = "PrUnitCustoProd"
        PrUnitCustoProd.ReadOnly = True
        '
        'PrTotalCustoProd
        '
        PrTotalCustoProd.DataPropertyName = "PrTotalCustoProd"
        PrTotalCustoProd.HeaderText = "PrTotalCustoProd"
        PrTotalCustoProd.Name = "PrTotalCustoProd"
        PrTotalCustoProd.ReadOnly = True
        '
        'MargemLucroProd
        '
        MargemLucroProd.DataPropertyName = "MargemLucroProd"
        MargemLucroProd.HeaderText = "MargemLucroProd"
        MargemLucroProd.Name = "MargemLucroProd"
        MargemLucroProd.ReadOnly = True
        '
        'LucroRealProd
        '
        LucroRealProd.DataPropertyName = "LucroRealProd"
        LucroRealProd.HeaderText = "LucroRealProd"
        LucroRealProd.Name = "LucroRealProd"
        LucroRealProd.ReadOnly = True
        '
        'FiscalProd
        '
        FiscalProd.DataPropertyName = "FiscalProd"
        FiscalProd.HeaderText = "FiscalProd"
        FiscalProd.Name = "FiscalProd"
        FiscalProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        DataGridViewTextBoxColumn64.DataPropertyName = "ControleProduto"
        DataGridViewTextBoxColumn64.HeaderText = "Controle"
        DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'TAB_VENDA_PRODUTOSDataGridView1
        '
        Me.TAB_VENDA_PRODUTOSDataGridView1.AllowUserToAddRows = False
        Me.TAB_VENDA_PRODUTOSDataGridView1.AllowUserToDeleteRows = False
        Me.TAB_VENDA_PRODUTOSDataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_VENDA_PRODUTOSDataGridView1.AutoGenerateColumns = False
        Me.TAB_VENDA_PRODUTOSDataGridView1.BackgroundColor = System.Drawing.Color.SlateGray
        Me.TAB_VENDA_PRODUTOSDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDA_PRODUTOSDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn17, PedidoVendaProduto, DataGridViewTextBoxColumn2, AliquotaProd, TributosProd, ImpostosProd, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, QtdAtualEstoqueProd, VolumesVendaProd, CasasDecimaisProd})
        Me.TAB_VENDA_PRODUTOSDataGridView1.DataSource = Me.TAB_VENDA_PRODUTOSBindingSource
        Me.TAB_VENDA_PRODUTOSDataGridView1.Location = New System.Drawing.Point(2, 220)
        Me.TAB_VENDA_PRODUTOSDataGridView1.Name = "TAB_VENDA_PRODUTOSDataGridView1"
        Me.TAB_VENDA_PRODUTOSDataGridView1.ReadOnly = True
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.SlateBlue
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TAB_VENDA_PRODUTOSDataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        Me.TAB_VENDA_PRODUTOSDataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.TAB_VENDA_PRODUTOSDataGridView1.RowTemplate.Height = 50
        Me.TAB_VENDA_PRODUTOSDataGridView1.Size = New System.Drawing.Size(641, 244)
        Me.TAB_VENDA_PRODUTOSDataGridView1.TabIndex = 285
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewTextBoxColumn6.DataPropertyName = "CodigoBarrasProd"
        DataGridViewTextBoxColumn6.FillWeight = 110.0!
        DataGridViewTextBoxColumn6.HeaderText = "Código"
        DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        DataGridViewTextBoxColumn6.ReadOnly = True
        DataGridViewTextBoxColumn6.Width = 110
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewTextBoxColumn13.DataPropertyName = "ProdutoProd"
        DataGridViewTextBoxColumn13.FillWeight = 250.0!
        DataGridViewTextBoxColumn13.HeaderText = "Produto"
        DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        DataGridViewTextBoxColumn13.ReadOnly = True
        DataGridViewTextBoxColumn13.Width = 250
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewTextBoxColumn14.DataPropertyName = "UNProd"
        DataGridViewTextBoxColumn14.FillWeight = 40.0!
        DataGridViewTextBoxColumn14.HeaderText = "UN"
        DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        DataGridViewTextBoxColumn14.ReadOnly = True
        DataGridViewTextBoxColumn14.Width = 40
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewTextBoxColumn15.DataPropertyName = "QuantidadeProd"
        DataGridViewTextBoxColumn15.FillWeight = 60.0!
        DataGridViewTextBoxColumn15.HeaderText = "Qtd"
        DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        DataGridViewTextBoxColumn15.ReadOnly = True
        DataGridViewTextBoxColumn15.Width = 60
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewTextBoxColumn16.DataPropertyName = "PrecoUntProd"
        DataGridViewTextBoxColumn16.FillWeight = 70.0!
        DataGridViewTextBoxColumn16.HeaderText = "Preço Unit"
        DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        DataGridViewTextBoxColumn16.ReadOnly = True
        DataGridViewTextBoxColumn16.Width = 70
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewTextBoxColumn17.DataPropertyName = "PrecoTotalProd"
        DataGridViewCellStyle29.Format = "N2"
        DataGridViewCellStyle29.NullValue = Nothing
        DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle29
        DataGridViewTextBoxColumn17.FillWeight = 60.0!
        DataGridViewTextBoxColumn17.HeaderText = "Preço Total"
        DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        DataGridViewTextBoxColumn17.ReadOnly = True
        DataGridViewTextBoxColumn17.Width = 60
        '
        'PedidoVendaProduto
        '
        PedidoVendaProduto.DataPropertyName = "PedidoVendaProduto"
        PedidoVendaProduto.FillWeight = 60.0!
        PedidoVendaProduto.HeaderText = "Pedido"
        PedidoVendaProduto.Name = "PedidoVendaProduto"
        PedidoVendaProduto.ReadOnly = True
        PedidoVendaProduto.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewTextBoxColumn2.DataPropertyName = "nItemProd"
        DataGridViewTextBoxColumn2.FillWeight = 700.0!
        DataGridViewTextBoxColumn2.HeaderText = "Nº Item"
        DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        DataGridViewTextBoxColumn2.ReadOnly = True
        DataGridViewTextBoxColumn2.Width = 700
        '
        'AliquotaProd
        '
        AliquotaProd.DataPropertyName = "AliquotaProd"
        AliquotaProd.FillWeight = 50.0!
        AliquotaProd.HeaderText = "Aliquota"
        AliquotaProd.Name = "AliquotaProd"
        AliquotaProd.ReadOnly = True
        AliquotaProd.Width = 50
        '
        'TributosProd
        '
        TributosProd.DataPropertyName = "TributosProd"
        TributosProd.FillWeight = 50.0!
        TributosProd.HeaderText = "Tributos"
        TributosProd.Name = "TributosProd"
        TributosProd.ReadOnly = True
        TributosProd.Width = 50
        '
        'ImpostosProd
        '
        ImpostosProd.DataPropertyName = "ImpostosProd"
        ImpostosProd.FillWeight = 50.0!
        ImpostosProd.HeaderText = "Impostos"
        ImpostosProd.Name = "ImpostosProd"
        ImpostosProd.ReadOnly = True
        ImpostosProd.Width = 50
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewTextBoxColumn18.DataPropertyName = "CaixaProd"
        DataGridViewTextBoxColumn18.HeaderText = "Caixa"
        DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewTextBoxColumn19.DataPropertyName = "FormaPagProd"
        DataGridViewTextBoxColumn19.HeaderText = "Forma"
        DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewTextBoxColumn20.DataPropertyName = "UsuarioProd"
        DataGridViewTextBoxColumn20.HeaderText = "Usuario"
        DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewTextBoxColumn21.DataPropertyName = "TipoPrazoProd"
        DataGridViewTextBoxColumn21.HeaderText = "Tipo Prazo"
        DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewTextBoxColumn22.DataPropertyName = "StatusProd"
        DataGridViewTextBoxColumn22.HeaderText = "Status"
        DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewTextBoxColumn23.DataPropertyName = "TipoVendaProd"
        DataGridViewTextBoxColumn23.HeaderText = "Tipo Venda"
        DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewTextBoxColumn24.DataPropertyName = "CodCliProd"
        DataGridViewTextBoxColumn24.HeaderText = "Codigo Cliente"
        DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'QtdAtualEstoqueProd
        '
        QtdAtualEstoqueProd.DataPropertyName = "QtdAtualEstoqueProd"
        QtdAtualEstoqueProd.HeaderText = "Qtd Atual"
        QtdAtualEstoqueProd.Name = "QtdAtualEstoqueProd"
        QtdAtualEstoqueProd.ReadOnly = True
        '
        'VolumesVendaProd
        '
        VolumesVendaProd.DataPropertyName = "VolumesVendaProd"
        VolumesVendaProd.HeaderText = "Volumes"
        VolumesVendaProd.Name = "VolumesVendaProd"
        VolumesVendaProd.ReadOnly = True
        '
        'CasasDecimaisProd
        '
        CasasDecimaisProd.DataPropertyName = "CasasDecimaisProd"
        CasasDecimaisProd.HeaderText = "Casas Decimais"
        CasasDecimaisProd.Name = "CasasDecimaisProd"
        CasasDecimaisProd.ReadOnly = True
        '
        'PDV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 631)
        Me.Controls.Add(NumNFeVendaLabel1)
        Me.Controls.Add(Me.NumNFeVendaTextBox1)
        Me.Controls.Add(ModNFeVendaLabel1)
        Me.Controls.Add(Me.ModNFeVendaTextBox1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ButtonFromaPag)
        Me.Controls.Add(Me.ButtonDescItem)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelClienteSelecionado)
        Me.Controls.Add(Me.LabelNomeItem)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelPedidodaVenda)
        Me.Controls.Add(Me.ButtonTipoVenda)
        Me.Controls.Add(Me.PrecoUnitarioTextbox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.QuantidadeTextBox)
        Me.Controls.Add(Me.PanelBaixo)
        Me.Controls.Add(Me.BtnClientes)
        Me.Controls.Add(Me.BtnNovaVenda)
        Me.Controls.Add(Me.BtnCancelarVenda)
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.BtnConsulVendas)
        Me.Controls.Add(Me.BtnBuscar_Itens)
        Me.Controls.Add(Me.BtnCancelarItem)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.BtnAlterarVenda)
        Me.Controls.Add(Me.BtnCaixa)
        Me.Controls.Add(Me.BtnFinalizar)
        Me.Controls.Add(Me.BTNVendedor)
        Me.Controls.Add(Me.ButtonVarejAtac)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ProdutoTextBox)
        Me.Controls.Add(Me.ProdutoLabel)
        Me.Controls.Add(Me.PanelEmpresa)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.ButtoncadCliente)
        Me.Controls.Add(Me.DataGridViewRowQuebra)
        Me.Controls.Add(Me.OperadorAberCaixa1TextBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBoxBarras)
        Me.Controls.Add(Me.ControleClienteLabel)
        Me.Controls.Add(Me.ControleClienteTextBox)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.ControleClienteReceberTextBox)
        Me.Controls.Add(Me.CodClienteReceberTextBox)
        Me.Controls.Add(Me.NivelTextBox)
        Me.Controls.Add(Me.CodClienteReceberLabel1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.FiscalProdCheckBox)
        Me.Controls.Add(Me.TAB_RECEBERDataGridView)
        Me.Controls.Add(Me.ComplVendaTextBox)
        Me.Controls.Add(Me.ComboBoxTituloCertificado)
        Me.Controls.Add(Me.CnpjProdTextBox)
        Me.Controls.Add(Me.PanelAparenciaPadrao)
        Me.Controls.Add(Me.TAB_VENDA_PRODUTOSDataGridView1)
        Me.Controls.Add(Me.TAB_VENDA_PRODUTOSDataGridView)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "PDV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PDV            Versão Data  22/01/2026        Remoto                Pix Sicr" &
    "edi v 1.1 TLS 1.2                   Pix Banco do Brasil"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ImagemCliVendaPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageQrCodeNFCeVendaPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.PanelEmpresa.ResumeLayout(False)
        Me.PanelEmpresa.PerformLayout()
        CType(Me.TAB_VENDA_PRODUTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxQrCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PanelBaixo.ResumeLayout(False)
        Me.PanelBaixo.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.FotoProdutoEstoquePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.TAB_RECEBERDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBarras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAparenciaPadrao.ResumeLayout(False)
        Me.PanelAparenciaPadrao.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoEmpresaPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewRowQuebra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBoxQrCodePDV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.TAB_VENDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_EMPRESABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_CAIXA1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_USUARIOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_ESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_CLIENTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IBPTAX_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_RECEBERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PRODUTOSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PRODUTOSDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
