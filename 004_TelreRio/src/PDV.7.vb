Imports System.Drawing.Printing

Partial Public Class PDV
    Inherits System.Windows.Forms.Form

#Region "Venda: abertura, itens, totais e gravação"

    Private Sub PDV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' O Mono não segue a relação TAB_VENDA_TAB_VENDA_PRODUTOS a partir de TAB_VENDABindingSource;
        ' os itens ligam-se à tabela, que só guarda os do pedido aberto.
        TAB_VENDA_PRODUTOSBindingSource.DataMember = ""
        TAB_VENDA_PRODUTOSBindingSource.DataSource = Me._OBSATODataSet.TAB_VENDA_PRODUTOS
        LigarCaixasMarcadas(Me)
        ' Mono: as grades só acompanham a fonte trocada quando ligadas de novo.
        For Each Grade As DataGridView In {TAB_VENDA_PRODUTOSDataGridView, TAB_VENDA_PRODUTOSDataGridView1}
            Grade.DataSource = Nothing
            Grade.DataSource = TAB_VENDA_PRODUTOSBindingSource
        Next
        ' Mono: uma imagem nula (DBNull) numa PictureBox ligada interrompe a atualização das demais
        ' caixas da mesma fonte; uma imagem vazia faz as vezes do nulo.
        For Each Foto As PictureBox In {FotoProdutoEstoquePictureBox, ImagemCliVendaPictureBox, ImageQrCodeNFCeVendaPictureBox, LogoEmpresaPictureBox}
            Foto.DataBindings("Image").NullValue = New Bitmap(1, 1)
        Next
        Me.TAB_EMPRESATableAdapter.Fill(Me._OBSATODataSet.TAB_EMPRESA)
        Me.TAB_CAIXA1TableAdapter.FillDataComputador(Me._OBSATODataSet.TAB_CAIXA1, Date.Today, Date.Today, My.Computer.Name)

        Verificabotaoatacado()
        ButtonFromaPag.Text = My.Settings.PagamentoSelecionado
        LabeltYPEvENDA.Text = My.Settings.TipodePedido
        CheckBoxNaoImprimirVenda.Checked = My.Settings.NaoImprimirVenda
        CheckBoxEstoque.Checked = My.Settings.BloqueiaiTemSemEstoque
        CheckBoxGravarFim.Checked = My.Settings.GravarVendasFim

        ' Uma venda deixada em andamento ao sair (PDV_Closing) é oferecida para recuperação.
        If My.Settings.VendaPendente = True Then
            RecuperarVenda.ShowDialog()
            RecuperarVenda.Close()
        End If
        If StatusVendaOrcPreVendaTextBox.Text <> "EM ANDAMENTO" Then
            Adicionar_NovaVenda()
        End If
        ProdutoTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Mono: não converte colunas Boolean para a propriedade CheckState; as caixas de marcar ligam-se
    ''' pela propriedade Checked.
    ''' </summary>
    Private Sub LigarCaixasMarcadas(Pai As Control)
        For Each Caixa As Control In Pai.Controls
            For Each Ligacao As Binding In Caixa.DataBindings.Cast(Of Binding).ToList()
                If Ligacao.PropertyName = "CheckState" Then
                    ' Tirada da coleção, a ligação continua na fonte: fica sem efeito.
                    Ligacao.FormattingEnabled = True
                    Ligacao.ControlUpdateMode = ControlUpdateMode.Never
                    Caixa.DataBindings.Remove(Ligacao)
                    Caixa.DataBindings.Add(New Binding("Checked", Ligacao.DataSource, Ligacao.BindingMemberInfo.BindingField, True, DataSourceUpdateMode.OnValidation, False))
                End If
            Next
            LigarCaixasMarcadas(Caixa)
        Next
    End Sub

    Private Gravando As Boolean

    ''' <summary>
    ''' Mono: BindingSource.AddNew não torna corrente o registro incluído (o segundo item seria
    ''' escrito no primeiro), e as caixas não mostram o registro corrente alterado por outro caminho
    ''' (a grade), que GravarCampos sobrescreveria; nem ficam vazias quando a fonte se esvazia (o .NET
    ''' as limpa, e PDV_Closing e ExcluirVenda leem ProdutoProdTextBox).
    ''' </summary>
    Private Sub Fonte_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles TAB_VENDA_PRODUTOSBindingSource.ListChanged, TAB_RECEBERBindingSource.ListChanged
        Dim Fonte As BindingSource = CType(sender, BindingSource)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            Fonte.Position = e.NewIndex
        ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemChanged And e.NewIndex = Fonte.Position And Not Gravando Then
            LerCampos(Fonte)
        ElseIf Fonte.Count = 0 And Type.GetType("Mono.Runtime") IsNot Nothing Then
            For Each Campo As Binding In Fonte.CurrencyManager.Bindings
                If Campo.PropertyName = "Text" Then Campo.Control.Text = ""
            Next
        End If
    End Sub

    ''' <summary>
    ''' Mono: leva aos registros o texto das caixas preenchidas pelo código antes do EndEdit (o
    ''' EndEdit do Mono não as lê). As imagens, que o PDV não edita, e as caixas vazias (que o Mono
    ''' gravaria como data ou número zero) ficam como estão.
    ''' </summary>
    Private Sub GravarCampos(Fonte As BindingSource)
        Gravando = True
        For Each Campo As Binding In Fonte.CurrencyManager.Bindings
            If TypeOf Campo.Control Is PictureBox Then Continue For
            If Campo.PropertyName = "Text" AndAlso Campo.Control.Text = "" Then Continue For
            Try
                Campo.WriteValue()
            Catch ex As Exception
            End Try
        Next
        Gravando = False
    End Sub

    ''' <summary>
    ''' Mono: mostra nas caixas os valores que o banco deu ao registro gravado (o número do pedido).
    ''' </summary>
    Private Sub LerCampos(Fonte As BindingSource)
        For Each Campo As Binding In Fonte.CurrencyManager.Bindings
            Try
                Campo.ReadValue()
            Catch ex As Exception
            End Try
        Next
    End Sub

    Private Function ValorNumerico(Celula As Object) As Double
        If Celula Is Nothing OrElse IsDBNull(Celula) OrElse CStr(Celula) = "" Then Return 0
        Return CDbl(Celula)
    End Function

    Public Sub GravarVEnda()
        Try
            Me.Validate()
            GravarCampos(Me.TAB_VENDABindingSource)
            Me.TAB_VENDABindingSource.EndEdit()
            Me.TAB_VENDATableAdapter.Update(Me._OBSATODataSet.TAB_VENDA)
            LerCampos(Me.TAB_VENDABindingSource)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Gravar Venda")
        End Try
    End Sub

    Public Sub SalvarItens()
        Try
            Me.Validate()
            GravarCampos(Me.TAB_VENDA_PRODUTOSBindingSource)
            Me.TAB_VENDA_PRODUTOSBindingSource.EndEdit()
            Me.TAB_VENDA_PRODUTOSTableAdapter.Update(Me._OBSATODataSet.TAB_VENDA_PRODUTOS)
            ' Mono: o item confirmado é anunciado de novo como incluído e a grade o mostraria duas vezes.
            If TAB_VENDA_PRODUTOSDataGridView.RowCount <> TAB_VENDA_PRODUTOSBindingSource.Count Then
                Me.TAB_VENDA_PRODUTOSBindingSource.ResetBindings(False)
            End If
            LerCampos(Me.TAB_VENDA_PRODUTOSBindingSource)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Salvar Itens")
        End Try
    End Sub

    Public Sub SalvarReceber()
        Try
            Me.Validate()
            GravarCampos(Me.TAB_RECEBERBindingSource)
            Me.TAB_RECEBERBindingSource.EndEdit()
            Me.TAB_RECEBERTableAdapter.Update(Me._OBSATODataSet.TAB_RECEBER)
            LerCampos(Me.TAB_RECEBERBindingSource)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Salvar Receber")
        End Try
    End Sub

    Public Sub SalvarCAixa1()
        Try
            Me.Validate()
            GravarCampos(Me.TAB_CAIXA1BindingSource)
            Me.TAB_CAIXA1BindingSource.EndEdit()
            Me.TAB_CAIXA1TableAdapter.Update(Me._OBSATODataSet.TAB_CAIXA1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Salvar Caixa")
        End Try
    End Sub

    ''' <summary>
    ''' Abre um novo pedido EM ANDAMENTO e o grava, para que os itens tenham o número do pedido.
    ''' </summary>
    Public Sub Adicionar_NovaVenda()
        Try
            Me._OBSATODataSet.TAB_RECEBER.Clear()
            Me._OBSATODataSet.TAB_VENDA_PRODUTOS.Clear()
            Me._OBSATODataSet.TAB_VENDA.Clear()
            Me.TAB_VENDABindingSource.AddNew()

            DataVendaMaskedTextBox.Text = Date.Now.ToString("dd/MM/yyyy")
            HoraVendaTextBox.Text = Date.Now.ToString("HH:mm:ss")
            ComputadorVendaTextBox.Text = My.Computer.Name
            UsuarioVendaTextBox.Text = Label9.Text
            VendedorVendaTextBox.Text = Label9.Text
            CaixaVendaTextBox.Text = Label10.Text
            StatusVendaOrcPreVendaTextBox.Text = "EM ANDAMENTO"
            TipoVendaTextBox.Text = My.Settings.TipodePedido
            FormasPagVendaTextBox.Text = ButtonFromaPag.Text
            ItemVendaTextBox.Text = "0"
            ParcelasVendasTextBox.Text = "1"
            SubTotalVendaTextBox.Text = "0"
            DescontoVendaTextBox.Text = "0"
            DescPercentualVendaTextBox.Text = "0"
            AcrescimoVendaTextBox.Text = "0"
            TotalComDescVendaTextBox.Text = "0"
            AVistaVendaTextBox.Text = "0"
            ValorPagoVendaTextBox.Text = "0"
            APrazoVendaTextBox.Text = "0"
            TrocoVendaTextBox.Text = "0"
            ImpostosVendaTextBox.Text = "0"
            GravarVEnda()

            LabelPedidodaVenda.Text = PedidoVendaTextBox.Text
            LabeliTEMCorr.Text = "."
            LabelNomeItem.Text = "ITEM"
            QuantidadeTextBox.Text = "1"
            VerificaSituacaoVenda()
            Somar()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Nova Venda")
        End Try
        ProdutoTextBox.Clear()
        ProdutoTextBox.Focus()
    End Sub

    Public Sub Adicionar_NovaVenda_AUTOMATICA()
        Adicionar_NovaVenda()
    End Sub

    ''' <summary>
    ''' Lança o produto carregado em TAB_ESTOQUE com a quantidade e o preço das caixas de entrada.
    ''' </summary>
    Public Sub LancarItens()
        Try
            If Me._OBSATODataSet.TAB_ESTOQUE.Count = 0 Or ProdutoEstoqueTextBox.Text = "" Then
                MessageBox.Show("Produto não cadastrado!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ProdutoTextBox.Focus()
                ProdutoTextBox.SelectAll()
                Exit Sub
            End If
            If StatusVendaOrcPreVendaTextBox.Text <> "EM ANDAMENTO" Then
                Dim Quantidade As String = QuantidadeTextBox.Text
                Adicionar_NovaVenda()
                QuantidadeTextBox.Text = Quantidade
            End If
            If QuantidadeTextBox.Text = "" Then QuantidadeTextBox.Text = 1
            If PrecoUnitarioTextbox.Text = "" Then PrecoUnitarioTextbox.Text = PrVendaVarejo1EstoqueTextBox.Text

            Dim Qtd As Double = CDbl(QuantidadeTextBox.Text)
            Dim Preco As Double = CDbl(PrecoUnitarioTextbox.Text)
            ' Com Acumula Quantidade, o produto já lançado dá lugar a um só item com as quantidades somadas.
            Dim Lancado As Integer = If(My.Settings.NaoPerguntarAcumulaItemVenda, TAB_VENDA_PRODUTOSBindingSource.Find("CodigoBarrasProd", CodigoBarrasEstoqueTextBox.Text), -1)
            If Lancado >= 0 Then Qtd = Qtd + ValorNumerico(TAB_VENDA_PRODUTOSBindingSource(Lancado)("QuantidadeProd"))

            If My.Settings.BloqueiaiTemSemEstoque = True And ValorNumerico(SaldoQtdEstoqueTextBox.Text) < Qtd Then
                MessageBox.Show("Produto sem estoque suficiente!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ProdutoTextBox.Focus()
                ProdutoTextBox.SelectAll()
                Exit Sub
            End If

            If Lancado >= 0 Then TAB_VENDA_PRODUTOSBindingSource.RemoveAt(Lancado)
            Me.TAB_VENDA_PRODUTOSBindingSource.AddNew()
            PedidoVendaProdutoTextBox.Text = PedidoVendaTextBox.Text
            NItemProdTextBox.Text = TAB_VENDA_PRODUTOSBindingSource.Count
            CodigoBarrasProdTextBox.Text = CodigoBarrasEstoqueTextBox.Text
            ProdutoProdTextBox.Text = ProdutoEstoqueTextBox.Text
            UNProdTextBox.Text = UnidadeEstoqueTextBox.Text
            QuantidadeProdTextBox.Text = Qtd
            PrecoUntProdTextBox.Text = Preco
            PrecoTotalProdTextBox.Text = Qtd * Preco
            DescontoProdTextBox.Text = "0"
            DescPercentualItemProdTextBox.Text = "0"
            ValorLiquidoProdTextBox.Text = Qtd * Preco
            DataProdMaskedTextBox.Text = Date.Now.ToString("dd/MM/yyyy")
            MarcaProdTextBox.Text = MarcaEstoqueTextBox.Text
            CorProdTextBox.Text = CorEstoqueTextBox.Text
            TamanhoProdTextBox.Text = TamanhoEstoqueTextBox.Text
            PesoProdTextBox.Text = PesoEstoqueTextBox.Text
            LocalizacaoProdTextBox.Text = LocalizacaoEstoqueTextBox.Text
            GrupoProdTextBox.Text = GrupoEstoqueTextBox.Text
            SubGrupoProdTextBox.Text = SubGrupoEstoqueTextBox.Text
            QtdAtualEstoqueProdTextBox.Text = SaldoQtdEstoqueTextBox.Text
            AliquotaProdTextBox.Text = AliquotaICMSEstoqueTextBox.Text
            PrUnitCustoProdTextBox.Text = PrCustoEstoqueTextBox.Text
            PrTotalCustoProdTextBox.Text = ValorNumerico(PrCustoEstoqueTextBox.Text) * Qtd
            FiscalProdCheckBox.Checked = FiscalProdEstoqueCheckBox.Checked
            VendedorProdTextBox.Text = VendedorVendaTextBox.Text
            UsuarioProdTextBox.Text = UsuarioVendaTextBox.Text
            CaixaProdTextBox.Text = CaixaVendaTextBox.Text
            FormaPagProdTextBox.Text = FormasPagVendaTextBox.Text
            TipoVendaProdTextBox.Text = TipoVendaTextBox.Text
            StatusProdTextBox.Text = "EM ANDAMENTO"
            SalvarItens()

            LabeliTEMCorr.Text = "OK"
            LabelNomeItem.Text = CodigoBarrasProdTextBox.Text + "  " + ProdutoProdTextBox.Text + "  " + PrecoUntProdTextBox.Text
            QuantidadeTextBox.Text = "1"
            PrecoUnitarioTextbox.Text = ""
            Somar()
            VerificaItemLancado()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Lançar Itens")
        End Try
        ProdutoTextBox.Focus()
        ProdutoTextBox.SelectAll()
    End Sub

    ''' <summary>
    ''' Procura o texto da caixa de produto pelo código e, se não achar, pelo nome, e lança o item.
    ''' </summary>
    Public Sub EnterNoitemLeitorEstranho()
        If ProdutoTextBox.Text = "" Then Exit Sub
        TAB_ESTOQUETableAdapter.FillCodigo(Me._OBSATODataSet.TAB_ESTOQUE, ProdutoTextBox.Text)
        If Me._OBSATODataSet.TAB_ESTOQUE.Count = 0 Then
            TAB_ESTOQUETableAdapter.FillnOME(Me._OBSATODataSet.TAB_ESTOQUE, ProdutoTextBox.Text)
        End If
        If Me._OBSATODataSet.TAB_ESTOQUE.Count > 0 Then
            If My.Settings.PrecoAtacado = True Then
                PrecoUnitarioTextbox.Text = PrVendaAtac1EstoqueTextBox.Text
            Else
                PrecoUnitarioTextbox.Text = PrVendaVarejo1EstoqueTextBox.Text
            End If
        End If
        LancarItens()
    End Sub

    Public Sub Somar()
        Try
            Dim SubTotal As Double
            Dim Impostos As Double
            For Each Item As DataRowView In TAB_VENDA_PRODUTOSBindingSource.List
                SubTotal = SubTotal + ValorNumerico(Item("PrecoTotalProd"))
                Impostos = Impostos + ValorNumerico(Item("ImpostosProd"))
            Next
            ItemVendaTextBox.Text = TAB_VENDA_PRODUTOSBindingSource.Count
            SubTotalVendaTextBox.Text = FormatNumber(SubTotal)
            ImpostosVendaTextBox.Text = FormatNumber(Impostos)
            LabelTributosImpostos.Text = FormatNumber(Impostos)
            TotalComDescVendaTextBox.Text = FormatNumber(SubTotal - ValorNumerico(DescontoVendaTextBox.Text) + ValorNumerico(AcrescimoVendaTextBox.Text))
            LabelTotalPagarNumero.Text = FormatNumber(TotalComDescVendaTextBox.Text)
            ' Com CalcularPercVendaNosItens, o desconto da venda é a soma dos descontos dos itens.
            SomarDescontoItem()
            LabelVALorPAgoNumero.Text = FormatNumber(ValorNumerico(ValorPagoVendaTextBox.Text))
            LabelTrocoNumero.Text = FormatNumber(ValorNumerico(TrocoVendaTextBox.Text))
            GravarVEnda()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar")
        End Try
    End Sub

    Public Sub VerificaSituacaoVenda()
        LabelStatusVenda1.Text = StatusVendaOrcPreVendaTextBox.Text
        LabelPedidodaVenda.Text = PedidoVendaTextBox.Text
        BtnCaixa.Enabled = True
        If StatusVendaOrcPreVendaTextBox.Text = "EM ANDAMENTO" Then
            PanelBaixo.BackColor = My.Settings.CorFundoPanelVendaAndamento
            LabelStatusVenda1.ForeColor = My.Settings.CorFontePanelVendaAndamento
            BtnFinalizar.Enabled = True
            BtnCancelarItem.Enabled = True
            BtnAlterarVenda.Enabled = False
        Else
            PanelBaixo.BackColor = My.Settings.CorFundoPanelVendaConcluida
            LabelStatusVenda1.ForeColor = My.Settings.CorFontePanelVendaConcluida
            BtnNovaVenda.Enabled = True
            BtnFinalizar.Enabled = False
            BtnCancelarItem.Enabled = False
            BtnAlterarVenda.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Remove o item selecionado (autorizado por LoginAutorizavb) e refaz números e totais.
    ''' </summary>
    Public Sub CancelarItem()
        Try
            If TAB_VENDA_PRODUTOSBindingSource.Count = 0 Then Exit Sub
            TAB_VENDA_PRODUTOSBindingSource.RemoveCurrent()
            SalvarItens()
            RefazNumeracaoItens()
            If TAB_VENDA_PRODUTOSBindingSource.Count > 0 Then
                RECALCULATOTAISPDV()
            Else
                SalvarItens()
                Somar()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cancelar Item")
        End Try
        ProdutoTextBox.Focus()
    End Sub

    Public Sub VerificarItemSalvo()
        If TAB_VENDA_PRODUTOSBindingSource.Count = 0 Then
            MessageBox.Show("Nenhum item lançado!")
            Exit Sub
        End If
        SalvarItens()
        LabeliTEMCorr.Text = "OK"
        TabDescItem.ShowDialog()
        TabDescItem.Close()
    End Sub

    Public Sub RecuperarVendaAnterior()
        Me.TAB_VENDATableAdapter.FillUltimaAndamentoPorTerminal(Me._OBSATODataSet.TAB_VENDA, Date.Today, Date.Today, My.Computer.Name)
        If Me._OBSATODataSet.TAB_VENDA.Count = 0 Then
            Adicionar_NovaVenda()
            Exit Sub
        End If
        Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, CInt(PedidoVendaTextBox.Text))
        Me.TAB_RECEBERTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_RECEBER, CInt(PedidoVendaTextBox.Text))
        VerificaSituacaoVenda()
        Somar()
        My.Settings.VendaPendente = False
        My.Settings.Save()
    End Sub

#End Region

#Region "Finalização"

    ''' <summary>
    ''' F10: pergunta a forma (JConcluirVenda: à vista em TabFinalizaVendaPDV, a prazo em
    ''' JValorEntrada); esses diálogos concluem a venda por ConcluirVenda quando está paga.
    ''' </summary>
    Public Sub FINALIZARVENDA()
        If StatusVendaOrcPreVendaTextBox.Text <> "EM ANDAMENTO" Or TAB_VENDA_PRODUTOSBindingSource.Count = 0 Then
            MessageBox.Show("Não existe venda em andamento para finalizar!")
            ProdutoTextBox.Focus()
            Exit Sub
        End If
        SalvarItens()
        Somar()
        If My.Settings.PedirVendedorNaFinalizacao = True Then
            VendedroVenda.ShowDialog()
            VendedroVenda.Close()
        End If
        JConcluirVenda.ShowDialog()
        JConcluirVenda.Close()
        ProdutoTextBox.Focus()
        ProdutoTextBox.SelectAll()
    End Sub

    ''' <summary>
    ''' Fecha a venda paga: status, itens, contas a receber, baixa de estoque e cupom.
    ''' </summary>
    Public Sub ConcluirVenda()
        HoraFimVendaTextBox.Text = Date.Now.ToString("HH:mm:ss")
        StatusVendaOrcPreVendaTextBox.Text = "CONCLUIDA"
        For Each Item As DataRowView In TAB_VENDA_PRODUTOSBindingSource.List
            Item("StatusProd") = "CONCLUIDA"
            Item("FormaPagProd") = FormasPagVendaTextBox.Text
        Next
        CalculaMargemVendaItens()
        CalculaVendaLucroRealItens()
        SalvarItens()
        Somar()
        If ValorNumerico(APrazoVendaTextBox.Text) > 0 Then
            GerarContasReceber()
        End If

        If TipoVendaTextBox.Text <> "ORCAMENTO" And My.Settings.BaixaEstoquePeloSqlServer = True Then
            Dim Estoque As New SqlServer2014
            Estoque.BaixaEstoque(CInt(PedidoVendaTextBox.Text))
        End If

        VerificaSituacaoVenda()
        If CheckBoxNaoImprimirVenda.Checked = False Then
            If My.Settings.ImpressaoGenerica = True Then
                Imprime40colunasGenerica()
            Else
                Imprime40ImpMod()
            End If
        End If
        If My.Settings.AbilitaGaveta = True Then
            PrintDocumentGaveta.PrintController = New StandardPrintController
            PrintDocumentGaveta.Print()
        End If
        My.Settings.VendaPendente = False
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Divide o valor a prazo em ParcelasVendas parcelas mensais em TAB_RECEBER.
    ''' </summary>
    Private Sub GerarContasReceber()
        Dim Parcelas As Integer = CInt(ValorNumerico(ParcelasVendasTextBox.Text))
        If Parcelas < 1 Then Parcelas = 1
        Dim ValorParcela As Double = Math.Round(ValorNumerico(APrazoVendaTextBox.Text) / Parcelas, 2)
        For Parcela As Integer = 1 To Parcelas
            Dim ValorDaParcela As Double = ValorParcela
            If Parcela = Parcelas Then ValorDaParcela = ValorNumerico(APrazoVendaTextBox.Text) - ValorParcela * (Parcelas - 1)
            Me.TAB_RECEBERBindingSource.AddNew()
            DataEmissaoReceberTextBox.Text = Date.Now.ToString("dd/MM/yyyy")
            VencimentoReceberTextBox.Text = Date.Now.AddMonths(Parcela).ToString("dd/MM/yyyy")
            ClienteReceberTextBox.Text = NomeCliVendaTextBox.Text
            CodClienteReceberTextBox.Text = CodNomeCliVendaTextBox.Text
            NumeroDocReceberTextBox.Text = PedidoVendaTextBox.Text & "/" & Parcela
            ParcelaReceberTextBox.Text = Parcela & "/" & Parcelas
            ValorReceberTextBox.Text = ValorDaParcela
            ValorDividaReceberTextBox.Text = ValorDaParcela
            ValorApagarReceberTextBox.Text = ValorDaParcela
            ValorFaturaReceberTextBox.Text = ValorNumerico(APrazoVendaTextBox.Text)
            TotalPagoReceberTextBox.Text = "0"
            JurosReceberTextBox.Text = "0"
            AcrescimoReceberTextBox.Text = "0"
            DescontoReceberTextBox.Text = "0"
            TipoDocReceberTextBox.Text = FormasPagVendaTextBox.Text
            StatusReceberTextBox.Text = "NÃO PAGO"
            QuitadaCheckBox.Checked = False
            PedidoVendaReceberTextBox.Text = PedidoVendaTextBox.Text
            VendedorReceberTextBox.Text = VendedorVendaTextBox.Text
            UsuarioReceberTextBox.Text = UsuarioVendaTextBox.Text
            CaixaReceberTextBox.Text = CaixaVendaTextBox.Text
            ComputadorReceberTextBox.Text = My.Computer.Name
            OrigemReceberTextBox.Text = "VENDA"
            SalvarReceber()
        Next
    End Sub

    ''' <summary>
    ''' Acrescenta ao total a taxa da forma de pagamento (cartão, crediário ou outras).
    ''' </summary>
    Public Sub CALCULACARTAO()
        Dim Taxa As Double
        If FormasPagVendaTextBox.Text = "CREDIÁRIO" Or FormasPagVendaTextBox.Text = "A PRAZO" Then
            Taxa = ValorNumerico(My.Settings.TaxaCrediario)
        ElseIf FormasPagVendaTextBox.Text.StartsWith("CART") Then
            Taxa = ValorNumerico(My.Settings.TaxaCartao)
        Else
            Taxa = ValorNumerico(My.Settings.TaxaOutros)
        End If
        Dim Liquido As Double = ValorNumerico(SubTotalVendaTextBox.Text) - ValorNumerico(DescontoVendaTextBox.Text)
        AcrescimoVendaTextBox.Text = FormatNumber(Liquido * Taxa / 100)
        TotalComDescVendaTextBox.Text = FormatNumber(Liquido + Liquido * Taxa / 100)
    End Sub

    ''' <summary>
    ''' Custo total e margem (% sobre o custo) de cada item.
    ''' </summary>
    Public Sub CalculaMargemVendaItens()
        For Each Item As DataRowView In TAB_VENDA_PRODUTOSBindingSource.List
            Dim Custo As Double = ValorNumerico(Item("PrUnitCustoProd")) * ValorNumerico(Item("QuantidadeProd"))
            Item("PrTotalCustoProd") = Custo
            If Custo > 0 Then
                Item("MargemLucroProd") = Math.Round((ValorNumerico(Item("ValorLiquidoProd")) - Custo) / Custo * 100, 2)
            End If
        Next
    End Sub

    Public Sub CalculaVendaLucroRealItens()
        For Each Item As DataRowView In TAB_VENDA_PRODUTOSBindingSource.List
            Item("LucroRealProd") = ValorNumerico(Item("ValorLiquidoProd")) - ValorNumerico(Item("PrTotalCustoProd"))
        Next
    End Sub

#End Region

#Region "Som e remoto"

    Public Sub ReproduzSom()
        System.Media.SystemSounds.Exclamation.Play()
    End Sub

    Public Sub AbrirClienteRemoto()
        FrmClienteRemoto.Show()
    End Sub

    Public Sub PararTransmissao()
        FrmClienteRemoto.Close()
    End Sub

#End Region

#Region "Teclas F9 a F12 e caixa de produto"

    Private Sub BtnCancelarItem_Click(sender As Object, e As EventArgs) Handles BtnCancelarItem.Click
        CancelarItemToolStripMenuItem.PerformClick()
    End Sub

    Private Sub CancelarItemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CancelarItemToolStripMenuItem.Click
        If StatusVendaOrcPreVendaTextBox.Text <> "EM ANDAMENTO" Or TAB_VENDA_PRODUTOSBindingSource.Count = 0 Then
            MessageBox.Show("Não a itens para cancelar!")
            ProdutoTextBox.Focus()
            Exit Sub
        End If
        ' LoginAutorizavb cancela o item (PDV.CancelarItem) enquanto o menu está desabilitado.
        CancelarItemToolStripMenuItem.Enabled = False
        LoginAutorizavb.ShowDialog()
        LoginAutorizavb.Close()
        CancelarItemToolStripMenuItem.Enabled = True
        ProdutoTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Mono: ShowDialog desabilita a janela dona (no Windows ela só fica bloqueada), e
    ''' LoginAutorizavb lê PDV.Button1.Enabled para saber o que autorizar.
    ''' </summary>
    Private Sub PDV_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
        If Not Enabled Then Enabled = True
    End Sub

    Private Sub BtnFinalizar_Click(sender As Object, e As EventArgs) Handles BtnFinalizar.Click
        FINALIZARVENDA()
    End Sub

    Private Sub FinalizarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FinalizarToolStripMenuItem.Click
        BtnFinalizar.PerformClick()
    End Sub

    Private Sub BtnConsulVendas_Click(sender As Object, e As EventArgs) Handles BtnConsulVendas.Click
        RegistrosToolStripMenuItem.PerformClick()
    End Sub

    Private Sub RegistrosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RegistrosToolStripMenuItem.Click
        TopMost = False
        Registros.ShowDialog()
        Registros.Close()
        ProdutoTextBox.Focus()
    End Sub

    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mono: ao fechar, valida todas as caixas ligadas (o .NET valida só a ativa), e uma caixa vazia de
    ''' campo numérico do pedido cancelaria a saída.
    ''' </summary>
    Private Sub PDV_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' Mono: quando o PDV fecha, nenhuma janela recebe o foco; o Login volta a receber a senha.
    ''' </summary>
    Private Sub PDV_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        For Each Tela In Application.OpenForms.OfType(Of Login)()
            Tela.MaskedTextBox1.Focus()
            Tela.MaskedTextBox1.SelectAll()
        Next
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        BtnSair.PerformClick()
    End Sub

    Private Sub ProdutoTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles ProdutoTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            EnterNoitemLeitorEstranho()
        End If
    End Sub

    Private Sub ProdutoTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles ProdutoTextBox.KeyUp
        ' Setas levam à quantidade e à lista de itens.
        If e.KeyCode = Keys.Down Then
            TAB_VENDA_PRODUTOSDataGridView.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            QuantidadeTextBox.Focus()
            QuantidadeTextBox.SelectAll()
        End If
    End Sub

    Private Sub ProdutoTextBox_GotFocus(sender As Object, e As EventArgs) Handles ProdutoTextBox.GotFocus
        ProdutoTextBox.BackColor = Color.Gold
    End Sub

    Private Sub ProdutoTextBox_LostFocus(sender As Object, e As EventArgs) Handles ProdutoTextBox.LostFocus
        ProdutoTextBox.BackColor = Color.White
    End Sub

#End Region

End Class
