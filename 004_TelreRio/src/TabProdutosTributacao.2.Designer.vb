Partial Class TabProdutosTributacao
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TAB_ESTOQUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_ESTOQUETableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_ESTOQUETableAdapter()
        Me.TAB_PRODUTOS_SUBSTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_PRODUTOS_SUBSTTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_PRODUTOS_SUBSTTableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TAB_ESTOQUEDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SituacaoTrbEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CFOPSaidaPdEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NCMSHEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_PRODUTOS_SUBSTDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.IdPSTextBox = New System.Windows.Forms.TextBox()
        Me.CodigoPSTextBox = New System.Windows.Forms.TextBox()
        Me.DescricaoPSTextBox = New System.Windows.Forms.TextBox()
        Me.NCMSTTextBox = New System.Windows.Forms.TextBox()
        Me.ControleEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CodigoBarrasEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CodigoAtacOrigemEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CodigoBarrasAdicionalEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CodigoCaixaAtacadoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.ProdutoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.UnidadeEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.ApresentacaoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.UNAtacadoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QuantidadeAtacadoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.UNEmbalagemEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QuantidadeEmbalagemEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PesoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.TamanhoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CorEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.MarcaEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.FornecedorEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.GrupoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SubGrupoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.BaseCompPrincAtivoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.ClasseEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.FotoProdutoEstoquePictureBox = New System.Windows.Forms.PictureBox()
        Me.DataCadastroInfEstoqueMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.DataUltimaSaidaInfEstoqueMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.DataValidadeInfEstoqueMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.QuantidadeCompraInfEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.MediaSaidaDiaInfEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrecoCompraInfEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.DataAlteracaoInfEstoqueMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.UltimoUsuarioInfEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QtdMinimaEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SaldoQtdEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QtdDepositoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QtdCompraEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SaldoQtdTotalEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SaldoQtdFiscalEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustoAtacadoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustoMedioEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustoMedioAtacadoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PercMargem1EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PercMargem2EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PercMargem3EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PercMargem4EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrVendaVarejo1EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrVendaVarejo2EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrVendaVarejo3EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrVendaVarejo4EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PercMargem1AtacEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PercMargem2AtacEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PercMargem3AtacEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PercMargem4AtacEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrVendaAtac1EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrVendaAtac2EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrVendaAtac3EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrVendaAtac4EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PerMargemMedioEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrVendaMedioEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrFracaoEmbalagemEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrTotFracaoEmbalagemEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.ComisaoPercEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.ComisaoVlFxEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.DescPromocionalEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.VasioVsEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CheioVsEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.TotalVsEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.OrigemTrbEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CFOPSaidaPdEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CFOPEntraPdEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoTrbEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.AliquotaICMSEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PercRedBcICMSEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.AliquotaMVAEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.NCMSHEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CESTEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.OrigemNomeEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CFOPSaidaNomeEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CFOPEntraNomeEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoTrbNomeEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.FixaAliqInternaBitEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.FixaOrigemInternaBitEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.ModBaseCalcICMSEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.ModBaseCalcICMSSTEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.AliqIPiEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CodIPiEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CSTICMSEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.TaxaEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoTrbIPiEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.AliquotaIPiPercEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoTrbPIsEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.AliquotaPIsPercEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoTrbConfinsEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.AliquotaConfinPercEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.TipoItemEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoItemEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CodContabilNumEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CodContaNomeEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.ServicoBitEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.InativoBitEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.GradProdutosBitEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemFracionadoBitEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.PrAtualizadoBitEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.AgregacaoBitComposicaoEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemMaisBitCodigoEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.ConvenioBitEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.PrMonitorBitEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.GenericoBitEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.ObsEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SimplesInfoCustoCheckBox = New System.Windows.Forms.CheckBox()
        Me.PresumidoInfoCustoCheckBox = New System.Windows.Forms.CheckBox()
        Me.LucroRealInfoCustoCheckBox = New System.Windows.Forms.CheckBox()
        Me.PrecoCompraInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorIPIInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.IpiPercCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.RetencaoCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.FretePercCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.FreteValorCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ICMSPercCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorICMSCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ReducaoPercCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorReducaoCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.PISPercCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorPISCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ConfinsPercCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorConfinsInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.NCMCompInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ICMSPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorICMSVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ReducaoPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorReducaoVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.SimplesPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorSimplesVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.PISPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorPISVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ConfinsPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorConfinsVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.IRPJPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorIRPJVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ContSocialPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorContSocialVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.DFixasPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorDFixasVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ComissaoPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorComissaoVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.DescMaxPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorDescMaxVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.MargemPercVendaInfoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.LocalizacaoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.LocacaoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.VProdutosEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.LaboratorioFarmEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.VOutrosEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PercOutrosEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.DesPerc1EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.DesPerc2EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.DesPerc3EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.DesPerc4EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QtdAbaixoAcima1EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QtdAbaixoAcima2EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QtdAbaixoAcima3EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QtdAbaixoAcima4EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.VProdutosVendaEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QtdSaidaEstoqueTextBox = New System.Windows.Forms.TextBox()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_ESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_PRODUTOS_SUBSTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TAB_ESTOQUEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_PRODUTOS_SUBSTDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.FotoProdutoEstoquePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TAB_ESTOQUEBindingSource
        '
        Me.TAB_ESTOQUEBindingSource.DataMember = "TAB_ESTOQUE"
        Me.TAB_ESTOQUEBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_ESTOQUETableAdapter
        '
        Me.TAB_ESTOQUETableAdapter.ClearBeforeFill = True
        '
        'TAB_PRODUTOS_SUBSTBindingSource
        '
        Me.TAB_PRODUTOS_SUBSTBindingSource.DataMember = "TAB_PRODUTOS_SUBST"
        Me.TAB_PRODUTOS_SUBSTBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_PRODUTOS_SUBSTTableAdapter
        '
        Me.TAB_PRODUTOS_SUBSTTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA1TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA4TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CLIENTETableAdapter = Nothing
        Me.TableAdapterManager.TAB_EMPRESATableAdapter = Nothing
        Me.TableAdapterManager.TAB_ESTOQUETableAdapter = Me.TAB_ESTOQUETableAdapter
        Me.TableAdapterManager.TAB_FORMA_PAG_RECTableAdapter = Nothing
        Me.TableAdapterManager.TAB_FORNECEDORTableAdapter = Nothing
        Me.TableAdapterManager.TAB_HAVER_RECTableAdapter = Nothing
        Me.TableAdapterManager.TAB_PAGARTableAdapter = Nothing
        Me.TableAdapterManager.TAB_PRODUTOS_SUBSTTableAdapter = Me.TAB_PRODUTOS_SUBSTTableAdapter
        Me.TableAdapterManager.TAB_RECEBERTableAdapter = Nothing
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PAGAMENTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TelreRio._OBSATODataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LabelInfo)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 70)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PRODUTOS DE SUBSTITUIÇÃO TRIBUTÁRIA"
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.ForeColor = System.Drawing.Color.White
        Me.LabelInfo.Location = New System.Drawing.Point(12, 42)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.TabIndex = 1
        Me.LabelInfo.Text = "Os produtos da lista ao lado recebem CST 500 e CFOP 5405."
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(640, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 50)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Atualizar Tributação"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(818, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(170, 50)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "&Sair"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(560, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 50)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Button3"
        Me.Button3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(420, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(420, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(120, 23)
        Me.ComboBox1.TabIndex = 6
        Me.ComboBox1.Visible = False
        '
        'TAB_ESTOQUEDataGridView
        '
        Me.TAB_ESTOQUEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.SituacaoTrbEstoque, Me.CFOPSaidaPdEstoque, Me.NCMSHEstoque, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn44})
        Me.TAB_ESTOQUEDataGridView.AllowUserToAddRows = False
        Me.TAB_ESTOQUEDataGridView.AllowUserToDeleteRows = False
        Me.TAB_ESTOQUEDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TAB_ESTOQUEDataGridView.AutoGenerateColumns = False
        Me.TAB_ESTOQUEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_ESTOQUEDataGridView.DataSource = Me.TAB_ESTOQUEBindingSource
        Me.TAB_ESTOQUEDataGridView.Location = New System.Drawing.Point(10, 78)
        Me.TAB_ESTOQUEDataGridView.Name = "TAB_ESTOQUEDataGridView"
        Me.TAB_ESTOQUEDataGridView.ReadOnly = True
        Me.TAB_ESTOQUEDataGridView.Size = New System.Drawing.Size(640, 420)
        Me.TAB_ESTOQUEDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleEstoque"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CodigoBarrasEstoque"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Código"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 100
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ProdutoEstoque"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Produto"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 220
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "UnidadeEstoque"
        Me.DataGridViewTextBoxColumn7.HeaderText = "UN"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 40
        '
        'SituacaoTrbEstoque
        '
        Me.SituacaoTrbEstoque.DataPropertyName = "SituacaoTrbEstoque"
        Me.SituacaoTrbEstoque.HeaderText = "CST"
        Me.SituacaoTrbEstoque.Name = "SituacaoTrbEstoque"
        Me.SituacaoTrbEstoque.Width = 50
        '
        'CFOPSaidaPdEstoque
        '
        Me.CFOPSaidaPdEstoque.DataPropertyName = "CFOPSaidaPdEstoque"
        Me.CFOPSaidaPdEstoque.HeaderText = "CFOP"
        Me.CFOPSaidaPdEstoque.Name = "CFOPSaidaPdEstoque"
        Me.CFOPSaidaPdEstoque.Width = 50
        '
        'NCMSHEstoque
        '
        Me.NCMSHEstoque.DataPropertyName = "NCMSHEstoque"
        Me.NCMSHEstoque.HeaderText = "NCM"
        Me.NCMSHEstoque.Name = "NCMSHEstoque"
        Me.NCMSHEstoque.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CodigoAtacOrigemEstoque"
        Me.DataGridViewTextBoxColumn3.HeaderText = "CodigoAtacOrigemEstoque"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CodigoBarrasAdicionalEstoque"
        Me.DataGridViewTextBoxColumn4.HeaderText = "CodigoBarrasAdicionalEstoque"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ApresentacaoEstoque"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ApresentacaoEstoque"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MarcaEstoque"
        Me.DataGridViewTextBoxColumn16.HeaderText = "MarcaEstoque"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "FornecedorEstoque"
        Me.DataGridViewTextBoxColumn17.HeaderText = "FornecedorEstoque"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "GrupoEstoque"
        Me.DataGridViewTextBoxColumn18.HeaderText = "GrupoEstoque"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "SaldoQtdEstoque"
        Me.DataGridViewTextBoxColumn31.HeaderText = "SaldoQtdEstoque"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "PrVendaVarejo1Estoque"
        Me.DataGridViewTextBoxColumn44.HeaderText = "PrVendaVarejo1Estoque"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'TAB_PRODUTOS_SUBSTDataGridView
        '
        Me.TAB_PRODUTOS_SUBSTDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.TAB_PRODUTOS_SUBSTDataGridView.AllowUserToAddRows = False
        Me.TAB_PRODUTOS_SUBSTDataGridView.AllowUserToDeleteRows = False
        Me.TAB_PRODUTOS_SUBSTDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_PRODUTOS_SUBSTDataGridView.AutoGenerateColumns = False
        Me.TAB_PRODUTOS_SUBSTDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_PRODUTOS_SUBSTDataGridView.DataSource = Me.TAB_PRODUTOS_SUBSTBindingSource
        Me.TAB_PRODUTOS_SUBSTDataGridView.Location = New System.Drawing.Point(656, 78)
        Me.TAB_PRODUTOS_SUBSTDataGridView.Name = "TAB_PRODUTOS_SUBSTDataGridView"
        Me.TAB_PRODUTOS_SUBSTDataGridView.ReadOnly = True
        Me.TAB_PRODUTOS_SUBSTDataGridView.Size = New System.Drawing.Size(334, 420)
        Me.TAB_PRODUTOS_SUBSTDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CodigoPS"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Código"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DescricaoPS"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 170
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "NCMST"
        Me.DataGridViewTextBoxColumn11.HeaderText = "NCM"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 70
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.IdPSTextBox)
        Me.Panel2.Controls.Add(Me.CodigoPSTextBox)
        Me.Panel2.Controls.Add(Me.DescricaoPSTextBox)
        Me.Panel2.Controls.Add(Me.NCMSTTextBox)
        Me.Panel2.Controls.Add(Me.ControleEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CodigoBarrasEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CodigoAtacOrigemEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CodigoBarrasAdicionalEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CodigoCaixaAtacadoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.ProdutoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.UnidadeEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.ApresentacaoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.UNAtacadoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.QuantidadeAtacadoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.UNEmbalagemEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.QuantidadeEmbalagemEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PesoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.TamanhoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CorEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.MarcaEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.FornecedorEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.GrupoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.SubGrupoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.BaseCompPrincAtivoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.ClasseEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.FotoProdutoEstoquePictureBox)
        Me.Panel2.Controls.Add(Me.DataCadastroInfEstoqueMaskedTextBox)
        Me.Panel2.Controls.Add(Me.DataUltimaSaidaInfEstoqueMaskedTextBox)
        Me.Panel2.Controls.Add(Me.DataValidadeInfEstoqueMaskedTextBox)
        Me.Panel2.Controls.Add(Me.QuantidadeCompraInfEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.MediaSaidaDiaInfEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrecoCompraInfEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.DataAlteracaoInfEstoqueMaskedTextBox)
        Me.Panel2.Controls.Add(Me.UltimoUsuarioInfEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.QtdMinimaEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.SaldoQtdEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.QtdDepositoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.QtdCompraEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.SaldoQtdTotalEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.SaldoQtdFiscalEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrCustoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrCustoAtacadoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrCustoMedioEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrCustoMedioAtacadoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PercMargem1EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PercMargem2EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PercMargem3EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PercMargem4EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrVendaVarejo1EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrVendaVarejo2EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrVendaVarejo3EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrVendaVarejo4EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PercMargem1AtacEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PercMargem2AtacEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PercMargem3AtacEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PercMargem4AtacEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrVendaAtac1EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrVendaAtac2EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrVendaAtac3EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrVendaAtac4EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PerMargemMedioEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrVendaMedioEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrFracaoEmbalagemEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PrTotFracaoEmbalagemEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.ComisaoPercEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.ComisaoVlFxEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.DescPromocionalEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.VasioVsEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CheioVsEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.TotalVsEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.OrigemTrbEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CFOPSaidaPdEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CFOPEntraPdEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.SituacaoTrbEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.AliquotaICMSEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PercRedBcICMSEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.AliquotaMVAEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.NCMSHEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CESTEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.OrigemNomeEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CFOPSaidaNomeEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CFOPEntraNomeEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.SituacaoTrbNomeEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.FixaAliqInternaBitEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.FixaOrigemInternaBitEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.ModBaseCalcICMSEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.ModBaseCalcICMSSTEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.AliqIPiEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CodIPiEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CSTICMSEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.TaxaEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.SituacaoTrbIPiEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.AliquotaIPiPercEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.SituacaoTrbPIsEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.AliquotaPIsPercEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.SituacaoTrbConfinsEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.AliquotaConfinPercEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.TipoItemEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.SituacaoItemEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CodContabilNumEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.CodContaNomeEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.ServicoBitEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.InativoBitEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.GradProdutosBitEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.ItemFracionadoBitEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.ItemEtiquetaBitBalancaEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.PrAtualizadoBitEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.AgregacaoBitComposicaoEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.ItemMaisBitCodigoEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.ConvenioBitEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.PrMonitorBitEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.GenericoBitEstoqueCheckBox)
        Me.Panel2.Controls.Add(Me.ObsEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.SimplesInfoCustoCheckBox)
        Me.Panel2.Controls.Add(Me.PresumidoInfoCustoCheckBox)
        Me.Panel2.Controls.Add(Me.LucroRealInfoCustoCheckBox)
        Me.Panel2.Controls.Add(Me.PrecoCompraInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorIPIInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.IpiPercCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.RetencaoCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.FretePercCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.FreteValorCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ICMSPercCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorICMSCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ReducaoPercCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorReducaoCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.PISPercCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorPISCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ConfinsPercCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorConfinsInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.NCMCompInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ICMSPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorICMSVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ReducaoPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorReducaoVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.SimplesPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorSimplesVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.PISPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorPISVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ConfinsPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorConfinsVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.IRPJPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorIRPJVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ContSocialPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorContSocialVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.DFixasPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorDFixasVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ComissaoPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorComissaoVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.DescMaxPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.ValorDescMaxVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.MargemPercVendaInfoCustoTextBox)
        Me.Panel2.Controls.Add(Me.LocalizacaoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.LocacaoEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.VProdutosEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.LaboratorioFarmEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.VOutrosEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.PercOutrosEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.DesPerc1EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.DesPerc2EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.DesPerc3EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.DesPerc4EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.QtdAbaixoAcima1EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.QtdAbaixoAcima2EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.QtdAbaixoAcima3EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.QtdAbaixoAcima4EstoqueTextBox)
        Me.Panel2.Controls.Add(Me.VProdutosVendaEstoqueTextBox)
        Me.Panel2.Controls.Add(Me.QtdSaidaEstoqueTextBox)
        Me.Panel2.Location = New System.Drawing.Point(960, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(30, 10)
        Me.Panel2.TabIndex = 3
        '
        'IdPSTextBox
        '
        Me.IdPSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_PRODUTOS_SUBSTBindingSource, "IdPS", True))
        Me.IdPSTextBox.Location = New System.Drawing.Point(0, 0)
        Me.IdPSTextBox.Name = "IdPSTextBox"
        Me.IdPSTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IdPSTextBox.TabIndex = 0
        '
        'CodigoPSTextBox
        '
        Me.CodigoPSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_PRODUTOS_SUBSTBindingSource, "CodigoPS", True))
        Me.CodigoPSTextBox.Location = New System.Drawing.Point(104, 0)
        Me.CodigoPSTextBox.Name = "CodigoPSTextBox"
        Me.CodigoPSTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodigoPSTextBox.TabIndex = 1
        '
        'DescricaoPSTextBox
        '
        Me.DescricaoPSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_PRODUTOS_SUBSTBindingSource, "DescricaoPS", True))
        Me.DescricaoPSTextBox.Location = New System.Drawing.Point(208, 0)
        Me.DescricaoPSTextBox.Name = "DescricaoPSTextBox"
        Me.DescricaoPSTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DescricaoPSTextBox.TabIndex = 2
        '
        'NCMSTTextBox
        '
        Me.NCMSTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_PRODUTOS_SUBSTBindingSource, "NCMST", True))
        Me.NCMSTTextBox.Location = New System.Drawing.Point(312, 0)
        Me.NCMSTTextBox.Name = "NCMSTTextBox"
        Me.NCMSTTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NCMSTTextBox.TabIndex = 3
        '
        'ControleEstoqueTextBox
        '
        Me.ControleEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ControleEstoque", True))
        Me.ControleEstoqueTextBox.Location = New System.Drawing.Point(0, 26)
        Me.ControleEstoqueTextBox.Name = "ControleEstoqueTextBox"
        Me.ControleEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ControleEstoqueTextBox.TabIndex = 4
        '
        'CodigoBarrasEstoqueTextBox
        '
        Me.CodigoBarrasEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodigoBarrasEstoque", True))
        Me.CodigoBarrasEstoqueTextBox.Location = New System.Drawing.Point(122, 26)
        Me.CodigoBarrasEstoqueTextBox.Name = "CodigoBarrasEstoqueTextBox"
        Me.CodigoBarrasEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CodigoBarrasEstoqueTextBox.TabIndex = 5
        '
        'CodigoAtacOrigemEstoqueTextBox
        '
        Me.CodigoAtacOrigemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodigoAtacOrigemEstoque", True))
        Me.CodigoAtacOrigemEstoqueTextBox.Location = New System.Drawing.Point(244, 26)
        Me.CodigoAtacOrigemEstoqueTextBox.Name = "CodigoAtacOrigemEstoqueTextBox"
        Me.CodigoAtacOrigemEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CodigoAtacOrigemEstoqueTextBox.TabIndex = 6
        '
        'CodigoBarrasAdicionalEstoqueTextBox
        '
        Me.CodigoBarrasAdicionalEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodigoBarrasAdicionalEstoque", True))
        Me.CodigoBarrasAdicionalEstoqueTextBox.Location = New System.Drawing.Point(366, 26)
        Me.CodigoBarrasAdicionalEstoqueTextBox.Name = "CodigoBarrasAdicionalEstoqueTextBox"
        Me.CodigoBarrasAdicionalEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CodigoBarrasAdicionalEstoqueTextBox.TabIndex = 7
        '
        'CodigoCaixaAtacadoEstoqueTextBox
        '
        Me.CodigoCaixaAtacadoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodigoCaixaAtacadoEstoque", True))
        Me.CodigoCaixaAtacadoEstoqueTextBox.Location = New System.Drawing.Point(488, 26)
        Me.CodigoCaixaAtacadoEstoqueTextBox.Name = "CodigoCaixaAtacadoEstoqueTextBox"
        Me.CodigoCaixaAtacadoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CodigoCaixaAtacadoEstoqueTextBox.TabIndex = 8
        '
        'ProdutoEstoqueTextBox
        '
        Me.ProdutoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ProdutoEstoque", True))
        Me.ProdutoEstoqueTextBox.Location = New System.Drawing.Point(610, 26)
        Me.ProdutoEstoqueTextBox.Name = "ProdutoEstoqueTextBox"
        Me.ProdutoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ProdutoEstoqueTextBox.TabIndex = 9
        '
        'UnidadeEstoqueTextBox
        '
        Me.UnidadeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "UnidadeEstoque", True))
        Me.UnidadeEstoqueTextBox.Location = New System.Drawing.Point(732, 26)
        Me.UnidadeEstoqueTextBox.Name = "UnidadeEstoqueTextBox"
        Me.UnidadeEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.UnidadeEstoqueTextBox.TabIndex = 10
        '
        'ApresentacaoEstoqueTextBox
        '
        Me.ApresentacaoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ApresentacaoEstoque", True))
        Me.ApresentacaoEstoqueTextBox.Location = New System.Drawing.Point(854, 26)
        Me.ApresentacaoEstoqueTextBox.Name = "ApresentacaoEstoqueTextBox"
        Me.ApresentacaoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ApresentacaoEstoqueTextBox.TabIndex = 11
        '
        'UNAtacadoEstoqueTextBox
        '
        Me.UNAtacadoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "UNAtacadoEstoque", True))
        Me.UNAtacadoEstoqueTextBox.Location = New System.Drawing.Point(0, 52)
        Me.UNAtacadoEstoqueTextBox.Name = "UNAtacadoEstoqueTextBox"
        Me.UNAtacadoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.UNAtacadoEstoqueTextBox.TabIndex = 12
        '
        'QuantidadeAtacadoEstoqueTextBox
        '
        Me.QuantidadeAtacadoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QuantidadeAtacadoEstoque", True))
        Me.QuantidadeAtacadoEstoqueTextBox.Location = New System.Drawing.Point(122, 52)
        Me.QuantidadeAtacadoEstoqueTextBox.Name = "QuantidadeAtacadoEstoqueTextBox"
        Me.QuantidadeAtacadoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.QuantidadeAtacadoEstoqueTextBox.TabIndex = 13
        '
        'UNEmbalagemEstoqueTextBox
        '
        Me.UNEmbalagemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "UNEmbalagemEstoque", True))
        Me.UNEmbalagemEstoqueTextBox.Location = New System.Drawing.Point(244, 52)
        Me.UNEmbalagemEstoqueTextBox.Name = "UNEmbalagemEstoqueTextBox"
        Me.UNEmbalagemEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.UNEmbalagemEstoqueTextBox.TabIndex = 14
        '
        'QuantidadeEmbalagemEstoqueTextBox
        '
        Me.QuantidadeEmbalagemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QuantidadeEmbalagemEstoque", True))
        Me.QuantidadeEmbalagemEstoqueTextBox.Location = New System.Drawing.Point(366, 52)
        Me.QuantidadeEmbalagemEstoqueTextBox.Name = "QuantidadeEmbalagemEstoqueTextBox"
        Me.QuantidadeEmbalagemEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.QuantidadeEmbalagemEstoqueTextBox.TabIndex = 15
        '
        'PesoEstoqueTextBox
        '
        Me.PesoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PesoEstoque", True))
        Me.PesoEstoqueTextBox.Location = New System.Drawing.Point(488, 52)
        Me.PesoEstoqueTextBox.Name = "PesoEstoqueTextBox"
        Me.PesoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PesoEstoqueTextBox.TabIndex = 16
        '
        'TamanhoEstoqueTextBox
        '
        Me.TamanhoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "TamanhoEstoque", True))
        Me.TamanhoEstoqueTextBox.Location = New System.Drawing.Point(610, 52)
        Me.TamanhoEstoqueTextBox.Name = "TamanhoEstoqueTextBox"
        Me.TamanhoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.TamanhoEstoqueTextBox.TabIndex = 17
        '
        'CorEstoqueTextBox
        '
        Me.CorEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CorEstoque", True))
        Me.CorEstoqueTextBox.Location = New System.Drawing.Point(732, 52)
        Me.CorEstoqueTextBox.Name = "CorEstoqueTextBox"
        Me.CorEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CorEstoqueTextBox.TabIndex = 18
        '
        'MarcaEstoqueTextBox
        '
        Me.MarcaEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "MarcaEstoque", True))
        Me.MarcaEstoqueTextBox.Location = New System.Drawing.Point(854, 52)
        Me.MarcaEstoqueTextBox.Name = "MarcaEstoqueTextBox"
        Me.MarcaEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.MarcaEstoqueTextBox.TabIndex = 19
        '
        'FornecedorEstoqueTextBox
        '
        Me.FornecedorEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "FornecedorEstoque", True))
        Me.FornecedorEstoqueTextBox.Location = New System.Drawing.Point(0, 78)
        Me.FornecedorEstoqueTextBox.Name = "FornecedorEstoqueTextBox"
        Me.FornecedorEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.FornecedorEstoqueTextBox.TabIndex = 20
        '
        'GrupoEstoqueTextBox
        '
        Me.GrupoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "GrupoEstoque", True))
        Me.GrupoEstoqueTextBox.Location = New System.Drawing.Point(122, 78)
        Me.GrupoEstoqueTextBox.Name = "GrupoEstoqueTextBox"
        Me.GrupoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.GrupoEstoqueTextBox.TabIndex = 21
        '
        'SubGrupoEstoqueTextBox
        '
        Me.SubGrupoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SubGrupoEstoque", True))
        Me.SubGrupoEstoqueTextBox.Location = New System.Drawing.Point(244, 78)
        Me.SubGrupoEstoqueTextBox.Name = "SubGrupoEstoqueTextBox"
        Me.SubGrupoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.SubGrupoEstoqueTextBox.TabIndex = 22
        '
        'BaseCompPrincAtivoEstoqueTextBox
        '
        Me.BaseCompPrincAtivoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "BaseCompPrincAtivoEstoque", True))
        Me.BaseCompPrincAtivoEstoqueTextBox.Location = New System.Drawing.Point(366, 78)
        Me.BaseCompPrincAtivoEstoqueTextBox.Name = "BaseCompPrincAtivoEstoqueTextBox"
        Me.BaseCompPrincAtivoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.BaseCompPrincAtivoEstoqueTextBox.TabIndex = 23
        '
        'ClasseEstoqueTextBox
        '
        Me.ClasseEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ClasseEstoque", True))
        Me.ClasseEstoqueTextBox.Location = New System.Drawing.Point(488, 78)
        Me.ClasseEstoqueTextBox.Name = "ClasseEstoqueTextBox"
        Me.ClasseEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ClasseEstoqueTextBox.TabIndex = 24
        '
        'FotoProdutoEstoquePictureBox
        '
        Me.FotoProdutoEstoquePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TAB_ESTOQUEBindingSource, "FotoProdutoEstoque", True))
        Me.FotoProdutoEstoquePictureBox.Location = New System.Drawing.Point(610, 78)
        Me.FotoProdutoEstoquePictureBox.Name = "FotoProdutoEstoquePictureBox"
        Me.FotoProdutoEstoquePictureBox.Size = New System.Drawing.Size(118, 23)
        Me.FotoProdutoEstoquePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FotoProdutoEstoquePictureBox.TabIndex = 25
        '
        'DataCadastroInfEstoqueMaskedTextBox
        '
        Me.DataCadastroInfEstoqueMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DataCadastroInfEstoque", True))
        Me.DataCadastroInfEstoqueMaskedTextBox.Location = New System.Drawing.Point(732, 78)
        Me.DataCadastroInfEstoqueMaskedTextBox.Name = "DataCadastroInfEstoqueMaskedTextBox"
        Me.DataCadastroInfEstoqueMaskedTextBox.Size = New System.Drawing.Size(118, 23)
        Me.DataCadastroInfEstoqueMaskedTextBox.TabIndex = 26
        '
        'DataUltimaSaidaInfEstoqueMaskedTextBox
        '
        Me.DataUltimaSaidaInfEstoqueMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DataUltimaSaidaInfEstoque", True))
        Me.DataUltimaSaidaInfEstoqueMaskedTextBox.Location = New System.Drawing.Point(854, 78)
        Me.DataUltimaSaidaInfEstoqueMaskedTextBox.Name = "DataUltimaSaidaInfEstoqueMaskedTextBox"
        Me.DataUltimaSaidaInfEstoqueMaskedTextBox.Size = New System.Drawing.Size(118, 23)
        Me.DataUltimaSaidaInfEstoqueMaskedTextBox.TabIndex = 27
        '
        'DataValidadeInfEstoqueMaskedTextBox
        '
        Me.DataValidadeInfEstoqueMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DataValidadeInfEstoque", True))
        Me.DataValidadeInfEstoqueMaskedTextBox.Location = New System.Drawing.Point(0, 104)
        Me.DataValidadeInfEstoqueMaskedTextBox.Name = "DataValidadeInfEstoqueMaskedTextBox"
        Me.DataValidadeInfEstoqueMaskedTextBox.Size = New System.Drawing.Size(118, 23)
        Me.DataValidadeInfEstoqueMaskedTextBox.TabIndex = 28
        '
        'QuantidadeCompraInfEstoqueTextBox
        '
        Me.QuantidadeCompraInfEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QuantidadeCompraInfEstoque", True))
        Me.QuantidadeCompraInfEstoqueTextBox.Location = New System.Drawing.Point(122, 104)
        Me.QuantidadeCompraInfEstoqueTextBox.Name = "QuantidadeCompraInfEstoqueTextBox"
        Me.QuantidadeCompraInfEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.QuantidadeCompraInfEstoqueTextBox.TabIndex = 29
        '
        'MediaSaidaDiaInfEstoqueTextBox
        '
        Me.MediaSaidaDiaInfEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "MediaSaidaDiaInfEstoque", True))
        Me.MediaSaidaDiaInfEstoqueTextBox.Location = New System.Drawing.Point(244, 104)
        Me.MediaSaidaDiaInfEstoqueTextBox.Name = "MediaSaidaDiaInfEstoqueTextBox"
        Me.MediaSaidaDiaInfEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.MediaSaidaDiaInfEstoqueTextBox.TabIndex = 30
        '
        'PrecoCompraInfEstoqueTextBox
        '
        Me.PrecoCompraInfEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrecoCompraInfEstoque", True))
        Me.PrecoCompraInfEstoqueTextBox.Location = New System.Drawing.Point(366, 104)
        Me.PrecoCompraInfEstoqueTextBox.Name = "PrecoCompraInfEstoqueTextBox"
        Me.PrecoCompraInfEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrecoCompraInfEstoqueTextBox.TabIndex = 31
        '
        'DataAlteracaoInfEstoqueMaskedTextBox
        '
        Me.DataAlteracaoInfEstoqueMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DataAlteracaoInfEstoque", True))
        Me.DataAlteracaoInfEstoqueMaskedTextBox.Location = New System.Drawing.Point(488, 104)
        Me.DataAlteracaoInfEstoqueMaskedTextBox.Name = "DataAlteracaoInfEstoqueMaskedTextBox"
        Me.DataAlteracaoInfEstoqueMaskedTextBox.Size = New System.Drawing.Size(118, 23)
        Me.DataAlteracaoInfEstoqueMaskedTextBox.TabIndex = 32
        '
        'UltimoUsuarioInfEstoqueTextBox
        '
        Me.UltimoUsuarioInfEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "UltimoUsuarioInfEstoque", True))
        Me.UltimoUsuarioInfEstoqueTextBox.Location = New System.Drawing.Point(610, 104)
        Me.UltimoUsuarioInfEstoqueTextBox.Name = "UltimoUsuarioInfEstoqueTextBox"
        Me.UltimoUsuarioInfEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.UltimoUsuarioInfEstoqueTextBox.TabIndex = 33
        '
        'QtdMinimaEstoqueTextBox
        '
        Me.QtdMinimaEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdMinimaEstoque", True))
        Me.QtdMinimaEstoqueTextBox.Location = New System.Drawing.Point(732, 104)
        Me.QtdMinimaEstoqueTextBox.Name = "QtdMinimaEstoqueTextBox"
        Me.QtdMinimaEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.QtdMinimaEstoqueTextBox.TabIndex = 34
        '
        'SaldoQtdEstoqueTextBox
        '
        Me.SaldoQtdEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SaldoQtdEstoque", True))
        Me.SaldoQtdEstoqueTextBox.Location = New System.Drawing.Point(854, 104)
        Me.SaldoQtdEstoqueTextBox.Name = "SaldoQtdEstoqueTextBox"
        Me.SaldoQtdEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.SaldoQtdEstoqueTextBox.TabIndex = 35
        '
        'QtdDepositoEstoqueTextBox
        '
        Me.QtdDepositoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdDepositoEstoque", True))
        Me.QtdDepositoEstoqueTextBox.Location = New System.Drawing.Point(0, 130)
        Me.QtdDepositoEstoqueTextBox.Name = "QtdDepositoEstoqueTextBox"
        Me.QtdDepositoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.QtdDepositoEstoqueTextBox.TabIndex = 36
        '
        'QtdCompraEstoqueTextBox
        '
        Me.QtdCompraEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdCompraEstoque", True))
        Me.QtdCompraEstoqueTextBox.Location = New System.Drawing.Point(122, 130)
        Me.QtdCompraEstoqueTextBox.Name = "QtdCompraEstoqueTextBox"
        Me.QtdCompraEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.QtdCompraEstoqueTextBox.TabIndex = 37
        '
        'SaldoQtdTotalEstoqueTextBox
        '
        Me.SaldoQtdTotalEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SaldoQtdTotalEstoque", True))
        Me.SaldoQtdTotalEstoqueTextBox.Location = New System.Drawing.Point(244, 130)
        Me.SaldoQtdTotalEstoqueTextBox.Name = "SaldoQtdTotalEstoqueTextBox"
        Me.SaldoQtdTotalEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.SaldoQtdTotalEstoqueTextBox.TabIndex = 38
        '
        'SaldoQtdFiscalEstoqueTextBox
        '
        Me.SaldoQtdFiscalEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SaldoQtdFiscalEstoque", True))
        Me.SaldoQtdFiscalEstoqueTextBox.Location = New System.Drawing.Point(366, 130)
        Me.SaldoQtdFiscalEstoqueTextBox.Name = "SaldoQtdFiscalEstoqueTextBox"
        Me.SaldoQtdFiscalEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.SaldoQtdFiscalEstoqueTextBox.TabIndex = 39
        '
        'PrCustoEstoqueTextBox
        '
        Me.PrCustoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrCustoEstoque", True))
        Me.PrCustoEstoqueTextBox.Location = New System.Drawing.Point(488, 130)
        Me.PrCustoEstoqueTextBox.Name = "PrCustoEstoqueTextBox"
        Me.PrCustoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrCustoEstoqueTextBox.TabIndex = 40
        '
        'PrCustoAtacadoEstoqueTextBox
        '
        Me.PrCustoAtacadoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrCustoAtacadoEstoque", True))
        Me.PrCustoAtacadoEstoqueTextBox.Location = New System.Drawing.Point(610, 130)
        Me.PrCustoAtacadoEstoqueTextBox.Name = "PrCustoAtacadoEstoqueTextBox"
        Me.PrCustoAtacadoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrCustoAtacadoEstoqueTextBox.TabIndex = 41
        '
        'PrCustoMedioEstoqueTextBox
        '
        Me.PrCustoMedioEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrCustoMedioEstoque", True))
        Me.PrCustoMedioEstoqueTextBox.Location = New System.Drawing.Point(732, 130)
        Me.PrCustoMedioEstoqueTextBox.Name = "PrCustoMedioEstoqueTextBox"
        Me.PrCustoMedioEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrCustoMedioEstoqueTextBox.TabIndex = 42
        '
        'PrCustoMedioAtacadoEstoqueTextBox
        '
        Me.PrCustoMedioAtacadoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrCustoMedioAtacadoEstoque", True))
        Me.PrCustoMedioAtacadoEstoqueTextBox.Location = New System.Drawing.Point(854, 130)
        Me.PrCustoMedioAtacadoEstoqueTextBox.Name = "PrCustoMedioAtacadoEstoqueTextBox"
        Me.PrCustoMedioAtacadoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrCustoMedioAtacadoEstoqueTextBox.TabIndex = 43
        '
        'PercMargem1EstoqueTextBox
        '
        Me.PercMargem1EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem1Estoque", True))
        Me.PercMargem1EstoqueTextBox.Location = New System.Drawing.Point(0, 156)
        Me.PercMargem1EstoqueTextBox.Name = "PercMargem1EstoqueTextBox"
        Me.PercMargem1EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PercMargem1EstoqueTextBox.TabIndex = 44
        '
        'PercMargem2EstoqueTextBox
        '
        Me.PercMargem2EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem2Estoque", True))
        Me.PercMargem2EstoqueTextBox.Location = New System.Drawing.Point(122, 156)
        Me.PercMargem2EstoqueTextBox.Name = "PercMargem2EstoqueTextBox"
        Me.PercMargem2EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PercMargem2EstoqueTextBox.TabIndex = 45
        '
        'PercMargem3EstoqueTextBox
        '
        Me.PercMargem3EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem3Estoque", True))
        Me.PercMargem3EstoqueTextBox.Location = New System.Drawing.Point(244, 156)
        Me.PercMargem3EstoqueTextBox.Name = "PercMargem3EstoqueTextBox"
        Me.PercMargem3EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PercMargem3EstoqueTextBox.TabIndex = 46
        '
        'PercMargem4EstoqueTextBox
        '
        Me.PercMargem4EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem4Estoque", True))
        Me.PercMargem4EstoqueTextBox.Location = New System.Drawing.Point(366, 156)
        Me.PercMargem4EstoqueTextBox.Name = "PercMargem4EstoqueTextBox"
        Me.PercMargem4EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PercMargem4EstoqueTextBox.TabIndex = 47
        '
        'PrVendaVarejo1EstoqueTextBox
        '
        Me.PrVendaVarejo1EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaVarejo1Estoque", True))
        Me.PrVendaVarejo1EstoqueTextBox.Location = New System.Drawing.Point(488, 156)
        Me.PrVendaVarejo1EstoqueTextBox.Name = "PrVendaVarejo1EstoqueTextBox"
        Me.PrVendaVarejo1EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrVendaVarejo1EstoqueTextBox.TabIndex = 48
        '
        'PrVendaVarejo2EstoqueTextBox
        '
        Me.PrVendaVarejo2EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaVarejo2Estoque", True))
        Me.PrVendaVarejo2EstoqueTextBox.Location = New System.Drawing.Point(610, 156)
        Me.PrVendaVarejo2EstoqueTextBox.Name = "PrVendaVarejo2EstoqueTextBox"
        Me.PrVendaVarejo2EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrVendaVarejo2EstoqueTextBox.TabIndex = 49
        '
        'PrVendaVarejo3EstoqueTextBox
        '
        Me.PrVendaVarejo3EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaVarejo3Estoque", True))
        Me.PrVendaVarejo3EstoqueTextBox.Location = New System.Drawing.Point(732, 156)
        Me.PrVendaVarejo3EstoqueTextBox.Name = "PrVendaVarejo3EstoqueTextBox"
        Me.PrVendaVarejo3EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrVendaVarejo3EstoqueTextBox.TabIndex = 50
        '
        'PrVendaVarejo4EstoqueTextBox
        '
        Me.PrVendaVarejo4EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaVarejo4Estoque", True))
        Me.PrVendaVarejo4EstoqueTextBox.Location = New System.Drawing.Point(854, 156)
        Me.PrVendaVarejo4EstoqueTextBox.Name = "PrVendaVarejo4EstoqueTextBox"
        Me.PrVendaVarejo4EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrVendaVarejo4EstoqueTextBox.TabIndex = 51
        '
        'PercMargem1AtacEstoqueTextBox
        '
        Me.PercMargem1AtacEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem1AtacEstoque", True))
        Me.PercMargem1AtacEstoqueTextBox.Location = New System.Drawing.Point(0, 182)
        Me.PercMargem1AtacEstoqueTextBox.Name = "PercMargem1AtacEstoqueTextBox"
        Me.PercMargem1AtacEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PercMargem1AtacEstoqueTextBox.TabIndex = 52
        '
        'PercMargem2AtacEstoqueTextBox
        '
        Me.PercMargem2AtacEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem2AtacEstoque", True))
        Me.PercMargem2AtacEstoqueTextBox.Location = New System.Drawing.Point(122, 182)
        Me.PercMargem2AtacEstoqueTextBox.Name = "PercMargem2AtacEstoqueTextBox"
        Me.PercMargem2AtacEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PercMargem2AtacEstoqueTextBox.TabIndex = 53
        '
        'PercMargem3AtacEstoqueTextBox
        '
        Me.PercMargem3AtacEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem3AtacEstoque", True))
        Me.PercMargem3AtacEstoqueTextBox.Location = New System.Drawing.Point(244, 182)
        Me.PercMargem3AtacEstoqueTextBox.Name = "PercMargem3AtacEstoqueTextBox"
        Me.PercMargem3AtacEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PercMargem3AtacEstoqueTextBox.TabIndex = 54
        '
        'PercMargem4AtacEstoqueTextBox
        '
        Me.PercMargem4AtacEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem4AtacEstoque", True))
        Me.PercMargem4AtacEstoqueTextBox.Location = New System.Drawing.Point(366, 182)
        Me.PercMargem4AtacEstoqueTextBox.Name = "PercMargem4AtacEstoqueTextBox"
        Me.PercMargem4AtacEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PercMargem4AtacEstoqueTextBox.TabIndex = 55
        '
        'PrVendaAtac1EstoqueTextBox
        '
        Me.PrVendaAtac1EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaAtac1Estoque", True))
        Me.PrVendaAtac1EstoqueTextBox.Location = New System.Drawing.Point(488, 182)
        Me.PrVendaAtac1EstoqueTextBox.Name = "PrVendaAtac1EstoqueTextBox"
        Me.PrVendaAtac1EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrVendaAtac1EstoqueTextBox.TabIndex = 56
        '
        'PrVendaAtac2EstoqueTextBox
        '
        Me.PrVendaAtac2EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaAtac2Estoque", True))
        Me.PrVendaAtac2EstoqueTextBox.Location = New System.Drawing.Point(610, 182)
        Me.PrVendaAtac2EstoqueTextBox.Name = "PrVendaAtac2EstoqueTextBox"
        Me.PrVendaAtac2EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrVendaAtac2EstoqueTextBox.TabIndex = 57
        '
        'PrVendaAtac3EstoqueTextBox
        '
        Me.PrVendaAtac3EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaAtac3Estoque", True))
        Me.PrVendaAtac3EstoqueTextBox.Location = New System.Drawing.Point(732, 182)
        Me.PrVendaAtac3EstoqueTextBox.Name = "PrVendaAtac3EstoqueTextBox"
        Me.PrVendaAtac3EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrVendaAtac3EstoqueTextBox.TabIndex = 58
        '
        'PrVendaAtac4EstoqueTextBox
        '
        Me.PrVendaAtac4EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaAtac4Estoque", True))
        Me.PrVendaAtac4EstoqueTextBox.Location = New System.Drawing.Point(854, 182)
        Me.PrVendaAtac4EstoqueTextBox.Name = "PrVendaAtac4EstoqueTextBox"
        Me.PrVendaAtac4EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrVendaAtac4EstoqueTextBox.TabIndex = 59
        '
        'PerMargemMedioEstoqueTextBox
        '
        Me.PerMargemMedioEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PerMargemMedioEstoque", True))
        Me.PerMargemMedioEstoqueTextBox.Location = New System.Drawing.Point(0, 208)
        Me.PerMargemMedioEstoqueTextBox.Name = "PerMargemMedioEstoqueTextBox"
        Me.PerMargemMedioEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PerMargemMedioEstoqueTextBox.TabIndex = 60
        '
        'PrVendaMedioEstoqueTextBox
        '
        Me.PrVendaMedioEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaMedioEstoque", True))
        Me.PrVendaMedioEstoqueTextBox.Location = New System.Drawing.Point(122, 208)
        Me.PrVendaMedioEstoqueTextBox.Name = "PrVendaMedioEstoqueTextBox"
        Me.PrVendaMedioEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrVendaMedioEstoqueTextBox.TabIndex = 61
        '
        'PrFracaoEmbalagemEstoqueTextBox
        '
        Me.PrFracaoEmbalagemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrFracaoEmbalagemEstoque", True))
        Me.PrFracaoEmbalagemEstoqueTextBox.Location = New System.Drawing.Point(244, 208)
        Me.PrFracaoEmbalagemEstoqueTextBox.Name = "PrFracaoEmbalagemEstoqueTextBox"
        Me.PrFracaoEmbalagemEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrFracaoEmbalagemEstoqueTextBox.TabIndex = 62
        '
        'PrTotFracaoEmbalagemEstoqueTextBox
        '
        Me.PrTotFracaoEmbalagemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrTotFracaoEmbalagemEstoque", True))
        Me.PrTotFracaoEmbalagemEstoqueTextBox.Location = New System.Drawing.Point(366, 208)
        Me.PrTotFracaoEmbalagemEstoqueTextBox.Name = "PrTotFracaoEmbalagemEstoqueTextBox"
        Me.PrTotFracaoEmbalagemEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrTotFracaoEmbalagemEstoqueTextBox.TabIndex = 63
        '
        'ComisaoPercEstoqueTextBox
        '
        Me.ComisaoPercEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ComisaoPercEstoque", True))
        Me.ComisaoPercEstoqueTextBox.Location = New System.Drawing.Point(488, 208)
        Me.ComisaoPercEstoqueTextBox.Name = "ComisaoPercEstoqueTextBox"
        Me.ComisaoPercEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ComisaoPercEstoqueTextBox.TabIndex = 64
        '
        'ComisaoVlFxEstoqueTextBox
        '
        Me.ComisaoVlFxEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ComisaoVlFxEstoque", True))
        Me.ComisaoVlFxEstoqueTextBox.Location = New System.Drawing.Point(610, 208)
        Me.ComisaoVlFxEstoqueTextBox.Name = "ComisaoVlFxEstoqueTextBox"
        Me.ComisaoVlFxEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ComisaoVlFxEstoqueTextBox.TabIndex = 65
        '
        'DescPromocionalEstoqueTextBox
        '
        Me.DescPromocionalEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DescPromocionalEstoque", True))
        Me.DescPromocionalEstoqueTextBox.Location = New System.Drawing.Point(732, 208)
        Me.DescPromocionalEstoqueTextBox.Name = "DescPromocionalEstoqueTextBox"
        Me.DescPromocionalEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.DescPromocionalEstoqueTextBox.TabIndex = 66
        '
        'VasioVsEstoqueTextBox
        '
        Me.VasioVsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "VasioVsEstoque", True))
        Me.VasioVsEstoqueTextBox.Location = New System.Drawing.Point(854, 208)
        Me.VasioVsEstoqueTextBox.Name = "VasioVsEstoqueTextBox"
        Me.VasioVsEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.VasioVsEstoqueTextBox.TabIndex = 67
        '
        'CheioVsEstoqueTextBox
        '
        Me.CheioVsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CheioVsEstoque", True))
        Me.CheioVsEstoqueTextBox.Location = New System.Drawing.Point(0, 234)
        Me.CheioVsEstoqueTextBox.Name = "CheioVsEstoqueTextBox"
        Me.CheioVsEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CheioVsEstoqueTextBox.TabIndex = 68
        '
        'TotalVsEstoqueTextBox
        '
        Me.TotalVsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "TotalVsEstoque", True))
        Me.TotalVsEstoqueTextBox.Location = New System.Drawing.Point(122, 234)
        Me.TotalVsEstoqueTextBox.Name = "TotalVsEstoqueTextBox"
        Me.TotalVsEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.TotalVsEstoqueTextBox.TabIndex = 69
        '
        'OrigemTrbEstoqueTextBox
        '
        Me.OrigemTrbEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "OrigemTrbEstoque", True))
        Me.OrigemTrbEstoqueTextBox.Location = New System.Drawing.Point(244, 234)
        Me.OrigemTrbEstoqueTextBox.Name = "OrigemTrbEstoqueTextBox"
        Me.OrigemTrbEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.OrigemTrbEstoqueTextBox.TabIndex = 70
        '
        'CFOPSaidaPdEstoqueTextBox
        '
        Me.CFOPSaidaPdEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CFOPSaidaPdEstoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CFOPSaidaPdEstoqueTextBox.Location = New System.Drawing.Point(366, 234)
        Me.CFOPSaidaPdEstoqueTextBox.Name = "CFOPSaidaPdEstoqueTextBox"
        Me.CFOPSaidaPdEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CFOPSaidaPdEstoqueTextBox.TabIndex = 71
        '
        'CFOPEntraPdEstoqueTextBox
        '
        Me.CFOPEntraPdEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CFOPEntraPdEstoque", True))
        Me.CFOPEntraPdEstoqueTextBox.Location = New System.Drawing.Point(488, 234)
        Me.CFOPEntraPdEstoqueTextBox.Name = "CFOPEntraPdEstoqueTextBox"
        Me.CFOPEntraPdEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CFOPEntraPdEstoqueTextBox.TabIndex = 72
        '
        'SituacaoTrbEstoqueTextBox
        '
        Me.SituacaoTrbEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbEstoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SituacaoTrbEstoqueTextBox.Location = New System.Drawing.Point(610, 234)
        Me.SituacaoTrbEstoqueTextBox.Name = "SituacaoTrbEstoqueTextBox"
        Me.SituacaoTrbEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.SituacaoTrbEstoqueTextBox.TabIndex = 73
        '
        'AliquotaICMSEstoqueTextBox
        '
        Me.AliquotaICMSEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliquotaICMSEstoque", True))
        Me.AliquotaICMSEstoqueTextBox.Location = New System.Drawing.Point(732, 234)
        Me.AliquotaICMSEstoqueTextBox.Name = "AliquotaICMSEstoqueTextBox"
        Me.AliquotaICMSEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.AliquotaICMSEstoqueTextBox.TabIndex = 74
        '
        'PercRedBcICMSEstoqueTextBox
        '
        Me.PercRedBcICMSEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercRedBcICMSEstoque", True))
        Me.PercRedBcICMSEstoqueTextBox.Location = New System.Drawing.Point(854, 234)
        Me.PercRedBcICMSEstoqueTextBox.Name = "PercRedBcICMSEstoqueTextBox"
        Me.PercRedBcICMSEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PercRedBcICMSEstoqueTextBox.TabIndex = 75
        '
        'AliquotaMVAEstoqueTextBox
        '
        Me.AliquotaMVAEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliquotaMVAEstoque", True))
        Me.AliquotaMVAEstoqueTextBox.Location = New System.Drawing.Point(0, 260)
        Me.AliquotaMVAEstoqueTextBox.Name = "AliquotaMVAEstoqueTextBox"
        Me.AliquotaMVAEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.AliquotaMVAEstoqueTextBox.TabIndex = 76
        '
        'NCMSHEstoqueTextBox
        '
        Me.NCMSHEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "NCMSHEstoque", True))
        Me.NCMSHEstoqueTextBox.Location = New System.Drawing.Point(122, 260)
        Me.NCMSHEstoqueTextBox.Name = "NCMSHEstoqueTextBox"
        Me.NCMSHEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.NCMSHEstoqueTextBox.TabIndex = 77
        '
        'CESTEstoqueTextBox
        '
        Me.CESTEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CESTEstoque", True))
        Me.CESTEstoqueTextBox.Location = New System.Drawing.Point(244, 260)
        Me.CESTEstoqueTextBox.Name = "CESTEstoqueTextBox"
        Me.CESTEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CESTEstoqueTextBox.TabIndex = 78
        '
        'OrigemNomeEstoqueTextBox
        '
        Me.OrigemNomeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "OrigemNomeEstoque", True))
        Me.OrigemNomeEstoqueTextBox.Location = New System.Drawing.Point(366, 260)
        Me.OrigemNomeEstoqueTextBox.Name = "OrigemNomeEstoqueTextBox"
        Me.OrigemNomeEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.OrigemNomeEstoqueTextBox.TabIndex = 79
        '
        'CFOPSaidaNomeEstoqueTextBox
        '
        Me.CFOPSaidaNomeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CFOPSaidaNomeEstoque", True))
        Me.CFOPSaidaNomeEstoqueTextBox.Location = New System.Drawing.Point(488, 260)
        Me.CFOPSaidaNomeEstoqueTextBox.Name = "CFOPSaidaNomeEstoqueTextBox"
        Me.CFOPSaidaNomeEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CFOPSaidaNomeEstoqueTextBox.TabIndex = 80
        '
        'CFOPEntraNomeEstoqueTextBox
        '
        Me.CFOPEntraNomeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CFOPEntraNomeEstoque", True))
        Me.CFOPEntraNomeEstoqueTextBox.Location = New System.Drawing.Point(610, 260)
        Me.CFOPEntraNomeEstoqueTextBox.Name = "CFOPEntraNomeEstoqueTextBox"
        Me.CFOPEntraNomeEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CFOPEntraNomeEstoqueTextBox.TabIndex = 81
        '
        'SituacaoTrbNomeEstoqueTextBox
        '
        Me.SituacaoTrbNomeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbNomeEstoque", True))
        Me.SituacaoTrbNomeEstoqueTextBox.Location = New System.Drawing.Point(732, 260)
        Me.SituacaoTrbNomeEstoqueTextBox.Name = "SituacaoTrbNomeEstoqueTextBox"
        Me.SituacaoTrbNomeEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.SituacaoTrbNomeEstoqueTextBox.TabIndex = 82
        '
        'FixaAliqInternaBitEstoqueCheckBox
        '
        Me.FixaAliqInternaBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "FixaAliqInternaBitEstoque", True))
        Me.FixaAliqInternaBitEstoqueCheckBox.Location = New System.Drawing.Point(854, 260)
        Me.FixaAliqInternaBitEstoqueCheckBox.Name = "FixaAliqInternaBitEstoqueCheckBox"
        Me.FixaAliqInternaBitEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.FixaAliqInternaBitEstoqueCheckBox.TabIndex = 83
        Me.FixaAliqInternaBitEstoqueCheckBox.Text = "FixaAliqInternaBitEstoque"
        Me.FixaAliqInternaBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'FixaOrigemInternaBitEstoqueCheckBox
        '
        Me.FixaOrigemInternaBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "FixaOrigemInternaBitEstoque", True))
        Me.FixaOrigemInternaBitEstoqueCheckBox.Location = New System.Drawing.Point(0, 286)
        Me.FixaOrigemInternaBitEstoqueCheckBox.Name = "FixaOrigemInternaBitEstoqueCheckBox"
        Me.FixaOrigemInternaBitEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.FixaOrigemInternaBitEstoqueCheckBox.TabIndex = 84
        Me.FixaOrigemInternaBitEstoqueCheckBox.Text = "FixaOrigemInternaBitEstoque"
        Me.FixaOrigemInternaBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ModBaseCalcICMSEstoqueTextBox
        '
        Me.ModBaseCalcICMSEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ModBaseCalcICMSEstoque", True))
        Me.ModBaseCalcICMSEstoqueTextBox.Location = New System.Drawing.Point(122, 286)
        Me.ModBaseCalcICMSEstoqueTextBox.Name = "ModBaseCalcICMSEstoqueTextBox"
        Me.ModBaseCalcICMSEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ModBaseCalcICMSEstoqueTextBox.TabIndex = 85
        '
        'ModBaseCalcICMSSTEstoqueTextBox
        '
        Me.ModBaseCalcICMSSTEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ModBaseCalcICMSSTEstoque", True))
        Me.ModBaseCalcICMSSTEstoqueTextBox.Location = New System.Drawing.Point(244, 286)
        Me.ModBaseCalcICMSSTEstoqueTextBox.Name = "ModBaseCalcICMSSTEstoqueTextBox"
        Me.ModBaseCalcICMSSTEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ModBaseCalcICMSSTEstoqueTextBox.TabIndex = 86
        '
        'AliqIPiEstoqueTextBox
        '
        Me.AliqIPiEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliqIPiEstoque", True))
        Me.AliqIPiEstoqueTextBox.Location = New System.Drawing.Point(366, 286)
        Me.AliqIPiEstoqueTextBox.Name = "AliqIPiEstoqueTextBox"
        Me.AliqIPiEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.AliqIPiEstoqueTextBox.TabIndex = 87
        '
        'CodIPiEstoqueTextBox
        '
        Me.CodIPiEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodIPiEstoque", True))
        Me.CodIPiEstoqueTextBox.Location = New System.Drawing.Point(488, 286)
        Me.CodIPiEstoqueTextBox.Name = "CodIPiEstoqueTextBox"
        Me.CodIPiEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CodIPiEstoqueTextBox.TabIndex = 88
        '
        'CSTICMSEstoqueTextBox
        '
        Me.CSTICMSEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CSTICMSEstoque", True))
        Me.CSTICMSEstoqueTextBox.Location = New System.Drawing.Point(610, 286)
        Me.CSTICMSEstoqueTextBox.Name = "CSTICMSEstoqueTextBox"
        Me.CSTICMSEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CSTICMSEstoqueTextBox.TabIndex = 89
        '
        'TaxaEstoqueTextBox
        '
        Me.TaxaEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "TaxaEstoque", True))
        Me.TaxaEstoqueTextBox.Location = New System.Drawing.Point(732, 286)
        Me.TaxaEstoqueTextBox.Name = "TaxaEstoqueTextBox"
        Me.TaxaEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.TaxaEstoqueTextBox.TabIndex = 90
        '
        'SituacaoTrbIPiEstoqueTextBox
        '
        Me.SituacaoTrbIPiEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbIPiEstoque", True))
        Me.SituacaoTrbIPiEstoqueTextBox.Location = New System.Drawing.Point(854, 286)
        Me.SituacaoTrbIPiEstoqueTextBox.Name = "SituacaoTrbIPiEstoqueTextBox"
        Me.SituacaoTrbIPiEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.SituacaoTrbIPiEstoqueTextBox.TabIndex = 91
        '
        'AliquotaIPiPercEstoqueTextBox
        '
        Me.AliquotaIPiPercEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliquotaIPiPercEstoque", True))
        Me.AliquotaIPiPercEstoqueTextBox.Location = New System.Drawing.Point(0, 312)
        Me.AliquotaIPiPercEstoqueTextBox.Name = "AliquotaIPiPercEstoqueTextBox"
        Me.AliquotaIPiPercEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.AliquotaIPiPercEstoqueTextBox.TabIndex = 92
        '
        'SituacaoTrbPIsEstoqueTextBox
        '
        Me.SituacaoTrbPIsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbPIsEstoque", True))
        Me.SituacaoTrbPIsEstoqueTextBox.Location = New System.Drawing.Point(122, 312)
        Me.SituacaoTrbPIsEstoqueTextBox.Name = "SituacaoTrbPIsEstoqueTextBox"
        Me.SituacaoTrbPIsEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.SituacaoTrbPIsEstoqueTextBox.TabIndex = 93
        '
        'AliquotaPIsPercEstoqueTextBox
        '
        Me.AliquotaPIsPercEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliquotaPIsPercEstoque", True))
        Me.AliquotaPIsPercEstoqueTextBox.Location = New System.Drawing.Point(244, 312)
        Me.AliquotaPIsPercEstoqueTextBox.Name = "AliquotaPIsPercEstoqueTextBox"
        Me.AliquotaPIsPercEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.AliquotaPIsPercEstoqueTextBox.TabIndex = 94
        '
        'SituacaoTrbConfinsEstoqueTextBox
        '
        Me.SituacaoTrbConfinsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbConfinsEstoque", True))
        Me.SituacaoTrbConfinsEstoqueTextBox.Location = New System.Drawing.Point(366, 312)
        Me.SituacaoTrbConfinsEstoqueTextBox.Name = "SituacaoTrbConfinsEstoqueTextBox"
        Me.SituacaoTrbConfinsEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.SituacaoTrbConfinsEstoqueTextBox.TabIndex = 95
        '
        'AliquotaConfinPercEstoqueTextBox
        '
        Me.AliquotaConfinPercEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliquotaConfinPercEstoque", True))
        Me.AliquotaConfinPercEstoqueTextBox.Location = New System.Drawing.Point(488, 312)
        Me.AliquotaConfinPercEstoqueTextBox.Name = "AliquotaConfinPercEstoqueTextBox"
        Me.AliquotaConfinPercEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.AliquotaConfinPercEstoqueTextBox.TabIndex = 96
        '
        'TipoItemEstoqueTextBox
        '
        Me.TipoItemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "TipoItemEstoque", True))
        Me.TipoItemEstoqueTextBox.Location = New System.Drawing.Point(610, 312)
        Me.TipoItemEstoqueTextBox.Name = "TipoItemEstoqueTextBox"
        Me.TipoItemEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.TipoItemEstoqueTextBox.TabIndex = 97
        '
        'SituacaoItemEstoqueTextBox
        '
        Me.SituacaoItemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoItemEstoque", True))
        Me.SituacaoItemEstoqueTextBox.Location = New System.Drawing.Point(732, 312)
        Me.SituacaoItemEstoqueTextBox.Name = "SituacaoItemEstoqueTextBox"
        Me.SituacaoItemEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.SituacaoItemEstoqueTextBox.TabIndex = 98
        '
        'CodContabilNumEstoqueTextBox
        '
        Me.CodContabilNumEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodContabilNumEstoque", True))
        Me.CodContabilNumEstoqueTextBox.Location = New System.Drawing.Point(854, 312)
        Me.CodContabilNumEstoqueTextBox.Name = "CodContabilNumEstoqueTextBox"
        Me.CodContabilNumEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CodContabilNumEstoqueTextBox.TabIndex = 99
        '
        'CodContaNomeEstoqueTextBox
        '
        Me.CodContaNomeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodContaNomeEstoque", True))
        Me.CodContaNomeEstoqueTextBox.Location = New System.Drawing.Point(0, 338)
        Me.CodContaNomeEstoqueTextBox.Name = "CodContaNomeEstoqueTextBox"
        Me.CodContaNomeEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CodContaNomeEstoqueTextBox.TabIndex = 100
        '
        'ServicoBitEstoqueCheckBox
        '
        Me.ServicoBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "ServicoBitEstoque", True))
        Me.ServicoBitEstoqueCheckBox.Location = New System.Drawing.Point(122, 338)
        Me.ServicoBitEstoqueCheckBox.Name = "ServicoBitEstoqueCheckBox"
        Me.ServicoBitEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.ServicoBitEstoqueCheckBox.TabIndex = 101
        Me.ServicoBitEstoqueCheckBox.Text = "ServicoBitEstoque"
        Me.ServicoBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'InativoBitEstoqueCheckBox
        '
        Me.InativoBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "InativoBitEstoque", True))
        Me.InativoBitEstoqueCheckBox.Location = New System.Drawing.Point(244, 338)
        Me.InativoBitEstoqueCheckBox.Name = "InativoBitEstoqueCheckBox"
        Me.InativoBitEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.InativoBitEstoqueCheckBox.TabIndex = 102
        Me.InativoBitEstoqueCheckBox.Text = "InativoBitEstoque"
        Me.InativoBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'GradProdutosBitEstoqueCheckBox
        '
        Me.GradProdutosBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "GradProdutosBitEstoque", True))
        Me.GradProdutosBitEstoqueCheckBox.Location = New System.Drawing.Point(366, 338)
        Me.GradProdutosBitEstoqueCheckBox.Name = "GradProdutosBitEstoqueCheckBox"
        Me.GradProdutosBitEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.GradProdutosBitEstoqueCheckBox.TabIndex = 103
        Me.GradProdutosBitEstoqueCheckBox.Text = "GradProdutosBitEstoque"
        Me.GradProdutosBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ItemFracionadoBitEstoqueCheckBox
        '
        Me.ItemFracionadoBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "ItemFracionadoBitEstoque", True))
        Me.ItemFracionadoBitEstoqueCheckBox.Location = New System.Drawing.Point(488, 338)
        Me.ItemFracionadoBitEstoqueCheckBox.Name = "ItemFracionadoBitEstoqueCheckBox"
        Me.ItemFracionadoBitEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.ItemFracionadoBitEstoqueCheckBox.TabIndex = 104
        Me.ItemFracionadoBitEstoqueCheckBox.Text = "ItemFracionadoBitEstoque"
        Me.ItemFracionadoBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ItemEtiquetaBitBalancaEstoqueCheckBox
        '
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "ItemEtiquetaBitBalancaEstoque", True))
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.Location = New System.Drawing.Point(610, 338)
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.Name = "ItemEtiquetaBitBalancaEstoqueCheckBox"
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.TabIndex = 105
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.Text = "ItemEtiquetaBitBalancaEstoque"
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'PrAtualizadoBitEstoqueCheckBox
        '
        Me.PrAtualizadoBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "PrAtualizadoBitEstoque", True))
        Me.PrAtualizadoBitEstoqueCheckBox.Location = New System.Drawing.Point(732, 338)
        Me.PrAtualizadoBitEstoqueCheckBox.Name = "PrAtualizadoBitEstoqueCheckBox"
        Me.PrAtualizadoBitEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.PrAtualizadoBitEstoqueCheckBox.TabIndex = 106
        Me.PrAtualizadoBitEstoqueCheckBox.Text = "PrAtualizadoBitEstoque"
        Me.PrAtualizadoBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'AgregacaoBitComposicaoEstoqueCheckBox
        '
        Me.AgregacaoBitComposicaoEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "AgregacaoBitComposicaoEstoque", True))
        Me.AgregacaoBitComposicaoEstoqueCheckBox.Location = New System.Drawing.Point(854, 338)
        Me.AgregacaoBitComposicaoEstoqueCheckBox.Name = "AgregacaoBitComposicaoEstoqueCheckBox"
        Me.AgregacaoBitComposicaoEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.AgregacaoBitComposicaoEstoqueCheckBox.TabIndex = 107
        Me.AgregacaoBitComposicaoEstoqueCheckBox.Text = "AgregacaoBitComposicaoEstoque"
        Me.AgregacaoBitComposicaoEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ItemMaisBitCodigoEstoqueCheckBox
        '
        Me.ItemMaisBitCodigoEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "ItemMaisBitCodigoEstoque", True))
        Me.ItemMaisBitCodigoEstoqueCheckBox.Location = New System.Drawing.Point(0, 364)
        Me.ItemMaisBitCodigoEstoqueCheckBox.Name = "ItemMaisBitCodigoEstoqueCheckBox"
        Me.ItemMaisBitCodigoEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.ItemMaisBitCodigoEstoqueCheckBox.TabIndex = 108
        Me.ItemMaisBitCodigoEstoqueCheckBox.Text = "ItemMaisBitCodigoEstoque"
        Me.ItemMaisBitCodigoEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ConvenioBitEstoqueCheckBox
        '
        Me.ConvenioBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "ConvenioBitEstoque", True))
        Me.ConvenioBitEstoqueCheckBox.Location = New System.Drawing.Point(122, 364)
        Me.ConvenioBitEstoqueCheckBox.Name = "ConvenioBitEstoqueCheckBox"
        Me.ConvenioBitEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.ConvenioBitEstoqueCheckBox.TabIndex = 109
        Me.ConvenioBitEstoqueCheckBox.Text = "ConvenioBitEstoque"
        Me.ConvenioBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'PrMonitorBitEstoqueCheckBox
        '
        Me.PrMonitorBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "PrMonitorBitEstoque", True))
        Me.PrMonitorBitEstoqueCheckBox.Location = New System.Drawing.Point(244, 364)
        Me.PrMonitorBitEstoqueCheckBox.Name = "PrMonitorBitEstoqueCheckBox"
        Me.PrMonitorBitEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.PrMonitorBitEstoqueCheckBox.TabIndex = 110
        Me.PrMonitorBitEstoqueCheckBox.Text = "PrMonitorBitEstoque"
        Me.PrMonitorBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'GenericoBitEstoqueCheckBox
        '
        Me.GenericoBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "GenericoBitEstoque", True))
        Me.GenericoBitEstoqueCheckBox.Location = New System.Drawing.Point(366, 364)
        Me.GenericoBitEstoqueCheckBox.Name = "GenericoBitEstoqueCheckBox"
        Me.GenericoBitEstoqueCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.GenericoBitEstoqueCheckBox.TabIndex = 111
        Me.GenericoBitEstoqueCheckBox.Text = "GenericoBitEstoque"
        Me.GenericoBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ObsEstoqueTextBox
        '
        Me.ObsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ObsEstoque", True))
        Me.ObsEstoqueTextBox.Location = New System.Drawing.Point(488, 364)
        Me.ObsEstoqueTextBox.Name = "ObsEstoqueTextBox"
        Me.ObsEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ObsEstoqueTextBox.TabIndex = 112
        '
        'SimplesInfoCustoCheckBox
        '
        Me.SimplesInfoCustoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "SimplesInfoCusto", True))
        Me.SimplesInfoCustoCheckBox.Location = New System.Drawing.Point(610, 364)
        Me.SimplesInfoCustoCheckBox.Name = "SimplesInfoCustoCheckBox"
        Me.SimplesInfoCustoCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.SimplesInfoCustoCheckBox.TabIndex = 113
        Me.SimplesInfoCustoCheckBox.Text = "SimplesInfoCusto"
        Me.SimplesInfoCustoCheckBox.UseVisualStyleBackColor = True
        '
        'PresumidoInfoCustoCheckBox
        '
        Me.PresumidoInfoCustoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "PresumidoInfoCusto", True))
        Me.PresumidoInfoCustoCheckBox.Location = New System.Drawing.Point(732, 364)
        Me.PresumidoInfoCustoCheckBox.Name = "PresumidoInfoCustoCheckBox"
        Me.PresumidoInfoCustoCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.PresumidoInfoCustoCheckBox.TabIndex = 114
        Me.PresumidoInfoCustoCheckBox.Text = "PresumidoInfoCusto"
        Me.PresumidoInfoCustoCheckBox.UseVisualStyleBackColor = True
        '
        'LucroRealInfoCustoCheckBox
        '
        Me.LucroRealInfoCustoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_ESTOQUEBindingSource, "LucroRealInfoCusto", True))
        Me.LucroRealInfoCustoCheckBox.Location = New System.Drawing.Point(854, 364)
        Me.LucroRealInfoCustoCheckBox.Name = "LucroRealInfoCustoCheckBox"
        Me.LucroRealInfoCustoCheckBox.Size = New System.Drawing.Size(118, 23)
        Me.LucroRealInfoCustoCheckBox.TabIndex = 115
        Me.LucroRealInfoCustoCheckBox.Text = "LucroRealInfoCusto"
        Me.LucroRealInfoCustoCheckBox.UseVisualStyleBackColor = True
        '
        'PrecoCompraInfoCustoTextBox
        '
        Me.PrecoCompraInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrecoCompraInfoCusto", True))
        Me.PrecoCompraInfoCustoTextBox.Location = New System.Drawing.Point(0, 390)
        Me.PrecoCompraInfoCustoTextBox.Name = "PrecoCompraInfoCustoTextBox"
        Me.PrecoCompraInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PrecoCompraInfoCustoTextBox.TabIndex = 116
        '
        'ValorIPIInfoCustoTextBox
        '
        Me.ValorIPIInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorIPIInfoCusto", True))
        Me.ValorIPIInfoCustoTextBox.Location = New System.Drawing.Point(122, 390)
        Me.ValorIPIInfoCustoTextBox.Name = "ValorIPIInfoCustoTextBox"
        Me.ValorIPIInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorIPIInfoCustoTextBox.TabIndex = 117
        '
        'IpiPercCompInfoCustoTextBox
        '
        Me.IpiPercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "IpiPercCompInfoCusto", True))
        Me.IpiPercCompInfoCustoTextBox.Location = New System.Drawing.Point(244, 390)
        Me.IpiPercCompInfoCustoTextBox.Name = "IpiPercCompInfoCustoTextBox"
        Me.IpiPercCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.IpiPercCompInfoCustoTextBox.TabIndex = 118
        '
        'RetencaoCompInfoCustoTextBox
        '
        Me.RetencaoCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "RetencaoCompInfoCusto", True))
        Me.RetencaoCompInfoCustoTextBox.Location = New System.Drawing.Point(366, 390)
        Me.RetencaoCompInfoCustoTextBox.Name = "RetencaoCompInfoCustoTextBox"
        Me.RetencaoCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.RetencaoCompInfoCustoTextBox.TabIndex = 119
        '
        'FretePercCompInfoCustoTextBox
        '
        Me.FretePercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "FretePercCompInfoCusto", True))
        Me.FretePercCompInfoCustoTextBox.Location = New System.Drawing.Point(488, 390)
        Me.FretePercCompInfoCustoTextBox.Name = "FretePercCompInfoCustoTextBox"
        Me.FretePercCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.FretePercCompInfoCustoTextBox.TabIndex = 120
        '
        'FreteValorCompInfoCustoTextBox
        '
        Me.FreteValorCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "FreteValorCompInfoCusto", True))
        Me.FreteValorCompInfoCustoTextBox.Location = New System.Drawing.Point(610, 390)
        Me.FreteValorCompInfoCustoTextBox.Name = "FreteValorCompInfoCustoTextBox"
        Me.FreteValorCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.FreteValorCompInfoCustoTextBox.TabIndex = 121
        '
        'ICMSPercCompInfoCustoTextBox
        '
        Me.ICMSPercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ICMSPercCompInfoCusto", True))
        Me.ICMSPercCompInfoCustoTextBox.Location = New System.Drawing.Point(732, 390)
        Me.ICMSPercCompInfoCustoTextBox.Name = "ICMSPercCompInfoCustoTextBox"
        Me.ICMSPercCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ICMSPercCompInfoCustoTextBox.TabIndex = 122
        '
        'ValorICMSCompInfoCustoTextBox
        '
        Me.ValorICMSCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorICMSCompInfoCusto", True))
        Me.ValorICMSCompInfoCustoTextBox.Location = New System.Drawing.Point(854, 390)
        Me.ValorICMSCompInfoCustoTextBox.Name = "ValorICMSCompInfoCustoTextBox"
        Me.ValorICMSCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorICMSCompInfoCustoTextBox.TabIndex = 123
        '
        'ReducaoPercCompInfoCustoTextBox
        '
        Me.ReducaoPercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ReducaoPercCompInfoCusto", True))
        Me.ReducaoPercCompInfoCustoTextBox.Location = New System.Drawing.Point(0, 416)
        Me.ReducaoPercCompInfoCustoTextBox.Name = "ReducaoPercCompInfoCustoTextBox"
        Me.ReducaoPercCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ReducaoPercCompInfoCustoTextBox.TabIndex = 124
        '
        'ValorReducaoCompInfoCustoTextBox
        '
        Me.ValorReducaoCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorReducaoCompInfoCusto", True))
        Me.ValorReducaoCompInfoCustoTextBox.Location = New System.Drawing.Point(122, 416)
        Me.ValorReducaoCompInfoCustoTextBox.Name = "ValorReducaoCompInfoCustoTextBox"
        Me.ValorReducaoCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorReducaoCompInfoCustoTextBox.TabIndex = 125
        '
        'PISPercCompInfoCustoTextBox
        '
        Me.PISPercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PISPercCompInfoCusto", True))
        Me.PISPercCompInfoCustoTextBox.Location = New System.Drawing.Point(244, 416)
        Me.PISPercCompInfoCustoTextBox.Name = "PISPercCompInfoCustoTextBox"
        Me.PISPercCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PISPercCompInfoCustoTextBox.TabIndex = 126
        '
        'ValorPISCompInfoCustoTextBox
        '
        Me.ValorPISCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorPISCompInfoCusto", True))
        Me.ValorPISCompInfoCustoTextBox.Location = New System.Drawing.Point(366, 416)
        Me.ValorPISCompInfoCustoTextBox.Name = "ValorPISCompInfoCustoTextBox"
        Me.ValorPISCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorPISCompInfoCustoTextBox.TabIndex = 127
        '
        'ConfinsPercCompInfoCustoTextBox
        '
        Me.ConfinsPercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ConfinsPercCompInfoCusto", True))
        Me.ConfinsPercCompInfoCustoTextBox.Location = New System.Drawing.Point(488, 416)
        Me.ConfinsPercCompInfoCustoTextBox.Name = "ConfinsPercCompInfoCustoTextBox"
        Me.ConfinsPercCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ConfinsPercCompInfoCustoTextBox.TabIndex = 128
        '
        'ValorConfinsInfoCustoTextBox
        '
        Me.ValorConfinsInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorConfinsInfoCusto", True))
        Me.ValorConfinsInfoCustoTextBox.Location = New System.Drawing.Point(610, 416)
        Me.ValorConfinsInfoCustoTextBox.Name = "ValorConfinsInfoCustoTextBox"
        Me.ValorConfinsInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorConfinsInfoCustoTextBox.TabIndex = 129
        '
        'NCMCompInfoCustoTextBox
        '
        Me.NCMCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "NCMCompInfoCusto", True))
        Me.NCMCompInfoCustoTextBox.Location = New System.Drawing.Point(732, 416)
        Me.NCMCompInfoCustoTextBox.Name = "NCMCompInfoCustoTextBox"
        Me.NCMCompInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.NCMCompInfoCustoTextBox.TabIndex = 130
        '
        'ICMSPercVendaInfoCustoTextBox
        '
        Me.ICMSPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ICMSPercVendaInfoCusto", True))
        Me.ICMSPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(854, 416)
        Me.ICMSPercVendaInfoCustoTextBox.Name = "ICMSPercVendaInfoCustoTextBox"
        Me.ICMSPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ICMSPercVendaInfoCustoTextBox.TabIndex = 131
        '
        'ValorICMSVendaInfoCustoTextBox
        '
        Me.ValorICMSVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorICMSVendaInfoCusto", True))
        Me.ValorICMSVendaInfoCustoTextBox.Location = New System.Drawing.Point(0, 442)
        Me.ValorICMSVendaInfoCustoTextBox.Name = "ValorICMSVendaInfoCustoTextBox"
        Me.ValorICMSVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorICMSVendaInfoCustoTextBox.TabIndex = 132
        '
        'ReducaoPercVendaInfoCustoTextBox
        '
        Me.ReducaoPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ReducaoPercVendaInfoCusto", True))
        Me.ReducaoPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(122, 442)
        Me.ReducaoPercVendaInfoCustoTextBox.Name = "ReducaoPercVendaInfoCustoTextBox"
        Me.ReducaoPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ReducaoPercVendaInfoCustoTextBox.TabIndex = 133
        '
        'ValorReducaoVendaInfoCustoTextBox
        '
        Me.ValorReducaoVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorReducaoVendaInfoCusto", True))
        Me.ValorReducaoVendaInfoCustoTextBox.Location = New System.Drawing.Point(244, 442)
        Me.ValorReducaoVendaInfoCustoTextBox.Name = "ValorReducaoVendaInfoCustoTextBox"
        Me.ValorReducaoVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorReducaoVendaInfoCustoTextBox.TabIndex = 134
        '
        'SimplesPercVendaInfoCustoTextBox
        '
        Me.SimplesPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SimplesPercVendaInfoCusto", True))
        Me.SimplesPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(366, 442)
        Me.SimplesPercVendaInfoCustoTextBox.Name = "SimplesPercVendaInfoCustoTextBox"
        Me.SimplesPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.SimplesPercVendaInfoCustoTextBox.TabIndex = 135
        '
        'ValorPercVendaInfoCustoTextBox
        '
        Me.ValorPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorPercVendaInfoCusto", True))
        Me.ValorPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(488, 442)
        Me.ValorPercVendaInfoCustoTextBox.Name = "ValorPercVendaInfoCustoTextBox"
        Me.ValorPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorPercVendaInfoCustoTextBox.TabIndex = 136
        '
        'ValorSimplesVendaInfoCustoTextBox
        '
        Me.ValorSimplesVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorSimplesVendaInfoCusto", True))
        Me.ValorSimplesVendaInfoCustoTextBox.Location = New System.Drawing.Point(610, 442)
        Me.ValorSimplesVendaInfoCustoTextBox.Name = "ValorSimplesVendaInfoCustoTextBox"
        Me.ValorSimplesVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorSimplesVendaInfoCustoTextBox.TabIndex = 137
        '
        'PISPercVendaInfoCustoTextBox
        '
        Me.PISPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PISPercVendaInfoCusto", True))
        Me.PISPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(732, 442)
        Me.PISPercVendaInfoCustoTextBox.Name = "PISPercVendaInfoCustoTextBox"
        Me.PISPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PISPercVendaInfoCustoTextBox.TabIndex = 138
        '
        'ValorPISVendaInfoCustoTextBox
        '
        Me.ValorPISVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorPISVendaInfoCusto", True))
        Me.ValorPISVendaInfoCustoTextBox.Location = New System.Drawing.Point(854, 442)
        Me.ValorPISVendaInfoCustoTextBox.Name = "ValorPISVendaInfoCustoTextBox"
        Me.ValorPISVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorPISVendaInfoCustoTextBox.TabIndex = 139
        '
        'ConfinsPercVendaInfoCustoTextBox
        '
        Me.ConfinsPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ConfinsPercVendaInfoCusto", True))
        Me.ConfinsPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(0, 468)
        Me.ConfinsPercVendaInfoCustoTextBox.Name = "ConfinsPercVendaInfoCustoTextBox"
        Me.ConfinsPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ConfinsPercVendaInfoCustoTextBox.TabIndex = 140
        '
        'ValorConfinsVendaInfoCustoTextBox
        '
        Me.ValorConfinsVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorConfinsVendaInfoCusto", True))
        Me.ValorConfinsVendaInfoCustoTextBox.Location = New System.Drawing.Point(122, 468)
        Me.ValorConfinsVendaInfoCustoTextBox.Name = "ValorConfinsVendaInfoCustoTextBox"
        Me.ValorConfinsVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorConfinsVendaInfoCustoTextBox.TabIndex = 141
        '
        'IRPJPercVendaInfoCustoTextBox
        '
        Me.IRPJPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "IRPJPercVendaInfoCusto", True))
        Me.IRPJPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(244, 468)
        Me.IRPJPercVendaInfoCustoTextBox.Name = "IRPJPercVendaInfoCustoTextBox"
        Me.IRPJPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.IRPJPercVendaInfoCustoTextBox.TabIndex = 142
        '
        'ValorIRPJVendaInfoCustoTextBox
        '
        Me.ValorIRPJVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorIRPJVendaInfoCusto", True))
        Me.ValorIRPJVendaInfoCustoTextBox.Location = New System.Drawing.Point(366, 468)
        Me.ValorIRPJVendaInfoCustoTextBox.Name = "ValorIRPJVendaInfoCustoTextBox"
        Me.ValorIRPJVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorIRPJVendaInfoCustoTextBox.TabIndex = 143
        '
        'ContSocialPercVendaInfoCustoTextBox
        '
        Me.ContSocialPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ContSocialPercVendaInfoCusto", True))
        Me.ContSocialPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(488, 468)
        Me.ContSocialPercVendaInfoCustoTextBox.Name = "ContSocialPercVendaInfoCustoTextBox"
        Me.ContSocialPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ContSocialPercVendaInfoCustoTextBox.TabIndex = 144
        '
        'ValorContSocialVendaInfoCustoTextBox
        '
        Me.ValorContSocialVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorContSocialVendaInfoCusto", True))
        Me.ValorContSocialVendaInfoCustoTextBox.Location = New System.Drawing.Point(610, 468)
        Me.ValorContSocialVendaInfoCustoTextBox.Name = "ValorContSocialVendaInfoCustoTextBox"
        Me.ValorContSocialVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorContSocialVendaInfoCustoTextBox.TabIndex = 145
        '
        'DFixasPercVendaInfoCustoTextBox
        '
        Me.DFixasPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DFixasPercVendaInfoCusto", True))
        Me.DFixasPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(732, 468)
        Me.DFixasPercVendaInfoCustoTextBox.Name = "DFixasPercVendaInfoCustoTextBox"
        Me.DFixasPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.DFixasPercVendaInfoCustoTextBox.TabIndex = 146
        '
        'ValorDFixasVendaInfoCustoTextBox
        '
        Me.ValorDFixasVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorDFixasVendaInfoCusto", True))
        Me.ValorDFixasVendaInfoCustoTextBox.Location = New System.Drawing.Point(854, 468)
        Me.ValorDFixasVendaInfoCustoTextBox.Name = "ValorDFixasVendaInfoCustoTextBox"
        Me.ValorDFixasVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorDFixasVendaInfoCustoTextBox.TabIndex = 147
        '
        'ComissaoPercVendaInfoCustoTextBox
        '
        Me.ComissaoPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ComissaoPercVendaInfoCusto", True))
        Me.ComissaoPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(0, 494)
        Me.ComissaoPercVendaInfoCustoTextBox.Name = "ComissaoPercVendaInfoCustoTextBox"
        Me.ComissaoPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ComissaoPercVendaInfoCustoTextBox.TabIndex = 148
        '
        'ValorComissaoVendaInfoCustoTextBox
        '
        Me.ValorComissaoVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorComissaoVendaInfoCusto", True))
        Me.ValorComissaoVendaInfoCustoTextBox.Location = New System.Drawing.Point(122, 494)
        Me.ValorComissaoVendaInfoCustoTextBox.Name = "ValorComissaoVendaInfoCustoTextBox"
        Me.ValorComissaoVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorComissaoVendaInfoCustoTextBox.TabIndex = 149
        '
        'DescMaxPercVendaInfoCustoTextBox
        '
        Me.DescMaxPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DescMaxPercVendaInfoCusto", True))
        Me.DescMaxPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(244, 494)
        Me.DescMaxPercVendaInfoCustoTextBox.Name = "DescMaxPercVendaInfoCustoTextBox"
        Me.DescMaxPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.DescMaxPercVendaInfoCustoTextBox.TabIndex = 150
        '
        'ValorDescMaxVendaInfoCustoTextBox
        '
        Me.ValorDescMaxVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorDescMaxVendaInfoCusto", True))
        Me.ValorDescMaxVendaInfoCustoTextBox.Location = New System.Drawing.Point(366, 494)
        Me.ValorDescMaxVendaInfoCustoTextBox.Name = "ValorDescMaxVendaInfoCustoTextBox"
        Me.ValorDescMaxVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.ValorDescMaxVendaInfoCustoTextBox.TabIndex = 151
        '
        'MargemPercVendaInfoCustoTextBox
        '
        Me.MargemPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "MargemPercVendaInfoCusto", True))
        Me.MargemPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(488, 494)
        Me.MargemPercVendaInfoCustoTextBox.Name = "MargemPercVendaInfoCustoTextBox"
        Me.MargemPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(118, 23)
        Me.MargemPercVendaInfoCustoTextBox.TabIndex = 152
        '
        'LocalizacaoEstoqueTextBox
        '
        Me.LocalizacaoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "LocalizacaoEstoque", True))
        Me.LocalizacaoEstoqueTextBox.Location = New System.Drawing.Point(610, 494)
        Me.LocalizacaoEstoqueTextBox.Name = "LocalizacaoEstoqueTextBox"
        Me.LocalizacaoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.LocalizacaoEstoqueTextBox.TabIndex = 153
        '
        'LocacaoEstoqueTextBox
        '
        Me.LocacaoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "LocacaoEstoque", True))
        Me.LocacaoEstoqueTextBox.Location = New System.Drawing.Point(732, 494)
        Me.LocacaoEstoqueTextBox.Name = "LocacaoEstoqueTextBox"
        Me.LocacaoEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.LocacaoEstoqueTextBox.TabIndex = 154
        '
        'VProdutosEstoqueTextBox
        '
        Me.VProdutosEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "vProdutosEstoque", True))
        Me.VProdutosEstoqueTextBox.Location = New System.Drawing.Point(854, 494)
        Me.VProdutosEstoqueTextBox.Name = "VProdutosEstoqueTextBox"
        Me.VProdutosEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.VProdutosEstoqueTextBox.TabIndex = 155
        '
        'LaboratorioFarmEstoqueTextBox
        '
        Me.LaboratorioFarmEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "LaboratorioFarmEstoque", True))
        Me.LaboratorioFarmEstoqueTextBox.Location = New System.Drawing.Point(0, 520)
        Me.LaboratorioFarmEstoqueTextBox.Name = "LaboratorioFarmEstoqueTextBox"
        Me.LaboratorioFarmEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.LaboratorioFarmEstoqueTextBox.TabIndex = 156
        '
        'VOutrosEstoqueTextBox
        '
        Me.VOutrosEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "vOutrosEstoque", True))
        Me.VOutrosEstoqueTextBox.Location = New System.Drawing.Point(122, 520)
        Me.VOutrosEstoqueTextBox.Name = "VOutrosEstoqueTextBox"
        Me.VOutrosEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.VOutrosEstoqueTextBox.TabIndex = 157
        '
        'PercOutrosEstoqueTextBox
        '
        Me.PercOutrosEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercOutrosEstoque", True))
        Me.PercOutrosEstoqueTextBox.Location = New System.Drawing.Point(244, 520)
        Me.PercOutrosEstoqueTextBox.Name = "PercOutrosEstoqueTextBox"
        Me.PercOutrosEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.PercOutrosEstoqueTextBox.TabIndex = 158
        '
        'DesPerc1EstoqueTextBox
        '
        Me.DesPerc1EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DesPerc1Estoque", True))
        Me.DesPerc1EstoqueTextBox.Location = New System.Drawing.Point(366, 520)
        Me.DesPerc1EstoqueTextBox.Name = "DesPerc1EstoqueTextBox"
        Me.DesPerc1EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.DesPerc1EstoqueTextBox.TabIndex = 159
        '
        'DesPerc2EstoqueTextBox
        '
        Me.DesPerc2EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DesPerc2Estoque", True))
        Me.DesPerc2EstoqueTextBox.Location = New System.Drawing.Point(488, 520)
        Me.DesPerc2EstoqueTextBox.Name = "DesPerc2EstoqueTextBox"
        Me.DesPerc2EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.DesPerc2EstoqueTextBox.TabIndex = 160
        '
        'DesPerc3EstoqueTextBox
        '
        Me.DesPerc3EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DesPerc3Estoque", True))
        Me.DesPerc3EstoqueTextBox.Location = New System.Drawing.Point(610, 520)
        Me.DesPerc3EstoqueTextBox.Name = "DesPerc3EstoqueTextBox"
        Me.DesPerc3EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.DesPerc3EstoqueTextBox.TabIndex = 161
        '
        'DesPerc4EstoqueTextBox
        '
        Me.DesPerc4EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DesPerc4Estoque", True))
        Me.DesPerc4EstoqueTextBox.Location = New System.Drawing.Point(732, 520)
        Me.DesPerc4EstoqueTextBox.Name = "DesPerc4EstoqueTextBox"
        Me.DesPerc4EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.DesPerc4EstoqueTextBox.TabIndex = 162
        '
        'QtdAbaixoAcima1EstoqueTextBox
        '
        Me.QtdAbaixoAcima1EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdAbaixoAcima1Estoque", True))
        Me.QtdAbaixoAcima1EstoqueTextBox.Location = New System.Drawing.Point(854, 520)
        Me.QtdAbaixoAcima1EstoqueTextBox.Name = "QtdAbaixoAcima1EstoqueTextBox"
        Me.QtdAbaixoAcima1EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.QtdAbaixoAcima1EstoqueTextBox.TabIndex = 163
        '
        'QtdAbaixoAcima2EstoqueTextBox
        '
        Me.QtdAbaixoAcima2EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdAbaixoAcima2Estoque", True))
        Me.QtdAbaixoAcima2EstoqueTextBox.Location = New System.Drawing.Point(0, 546)
        Me.QtdAbaixoAcima2EstoqueTextBox.Name = "QtdAbaixoAcima2EstoqueTextBox"
        Me.QtdAbaixoAcima2EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.QtdAbaixoAcima2EstoqueTextBox.TabIndex = 164
        '
        'QtdAbaixoAcima3EstoqueTextBox
        '
        Me.QtdAbaixoAcima3EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdAbaixoAcima3Estoque", True))
        Me.QtdAbaixoAcima3EstoqueTextBox.Location = New System.Drawing.Point(122, 546)
        Me.QtdAbaixoAcima3EstoqueTextBox.Name = "QtdAbaixoAcima3EstoqueTextBox"
        Me.QtdAbaixoAcima3EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.QtdAbaixoAcima3EstoqueTextBox.TabIndex = 165
        '
        'QtdAbaixoAcima4EstoqueTextBox
        '
        Me.QtdAbaixoAcima4EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdAbaixoAcima4Estoque", True))
        Me.QtdAbaixoAcima4EstoqueTextBox.Location = New System.Drawing.Point(244, 546)
        Me.QtdAbaixoAcima4EstoqueTextBox.Name = "QtdAbaixoAcima4EstoqueTextBox"
        Me.QtdAbaixoAcima4EstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.QtdAbaixoAcima4EstoqueTextBox.TabIndex = 166
        '
        'VProdutosVendaEstoqueTextBox
        '
        Me.VProdutosVendaEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "vProdutosVendaEstoque", True))
        Me.VProdutosVendaEstoqueTextBox.Location = New System.Drawing.Point(366, 546)
        Me.VProdutosVendaEstoqueTextBox.Name = "VProdutosVendaEstoqueTextBox"
        Me.VProdutosVendaEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.VProdutosVendaEstoqueTextBox.TabIndex = 167
        '
        'QtdSaidaEstoqueTextBox
        '
        Me.QtdSaidaEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdSaidaEstoque", True))
        Me.QtdSaidaEstoqueTextBox.Location = New System.Drawing.Point(488, 546)
        Me.QtdSaidaEstoqueTextBox.Name = "QtdSaidaEstoqueTextBox"
        Me.QtdSaidaEstoqueTextBox.Size = New System.Drawing.Size(118, 23)
        Me.QtdSaidaEstoqueTextBox.TabIndex = 168
        '
        'TabProdutosTributacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 508)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TAB_PRODUTOS_SUBSTDataGridView)
        Me.Controls.Add(Me.TAB_ESTOQUEDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "TabProdutosTributacao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Produtos de Substituição"
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_ESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_PRODUTOS_SUBSTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TAB_ESTOQUEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_PRODUTOS_SUBSTDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.FotoProdutoEstoquePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
