Partial Class PDV
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PDV))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataCobraReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DataCobraReceber", True))
        Me.DataCobraReceberTextBox.Location = New System.Drawing.Point(207, 1324)
        Me.DataCobraReceberTextBox.Name = "DataCobraReceberTextBox"
        Me.DataCobraReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DataCobraReceberTextBox.TabIndex = 91
        Me.TipoCobrancaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "TipoCobranca", True))
        Me.TipoCobrancaTextBox.Location = New System.Drawing.Point(207, 1353)
        Me.TipoCobrancaTextBox.Name = "TipoCobrancaTextBox"
        Me.TipoCobrancaTextBox.Size = New System.Drawing.Size(200, 23)
        Me.TipoCobrancaTextBox.TabIndex = 93
        Me.OrigemReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "OrigemReceber", True))
        Me.OrigemReceberTextBox.Location = New System.Drawing.Point(207, 1382)
        Me.OrigemReceberTextBox.Name = "OrigemReceberTextBox"
        Me.OrigemReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.OrigemReceberTextBox.TabIndex = 95
        Me.DividaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DividaReceber", True))
        Me.DividaReceberTextBox.Location = New System.Drawing.Point(207, 1411)
        Me.DividaReceberTextBox.Name = "DividaReceberTextBox"
        Me.DividaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DividaReceberTextBox.TabIndex = 97
        Me.PedidoVendaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "PedidoVendaReceber", True))
        Me.PedidoVendaReceberTextBox.Location = New System.Drawing.Point(207, 1440)
        Me.PedidoVendaReceberTextBox.Name = "PedidoVendaReceberTextBox"
        Me.PedidoVendaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.PedidoVendaReceberTextBox.TabIndex = 99
        Me.MesesAtrazadosReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "MesesAtrazadosReceber", True))
        Me.MesesAtrazadosReceberTextBox.Location = New System.Drawing.Point(207, 1498)
        Me.MesesAtrazadosReceberTextBox.Name = "MesesAtrazadosReceberTextBox"
        Me.MesesAtrazadosReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.MesesAtrazadosReceberTextBox.TabIndex = 103
        Me.QuitadaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_RECEBERBindingSource, "Quitada", True))
        Me.QuitadaCheckBox.Location = New System.Drawing.Point(207, 1527)
        Me.QuitadaCheckBox.Name = "QuitadaCheckBox"
        Me.QuitadaCheckBox.Size = New System.Drawing.Size(200, 24)
        Me.QuitadaCheckBox.TabIndex = 105
        Me.QuitadaCheckBox.Text = "CheckBox1"
        Me.QuitadaCheckBox.UseVisualStyleBackColor = True
        Me.TAB_RECEBERDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        Me.TAB_RECEBERDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.TAB_RECEBERDataGridView.AutoGenerateColumns = False
        Me.TAB_RECEBERDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.TAB_RECEBERDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_RECEBERDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn65, Me.RecebimentoEmReceber, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.TipoDocReceber, Me.DataGridViewTextBoxColumn69, Me.StatusReceber})
        Me.TAB_RECEBERDataGridView.DataSource = Me.TAB_RECEBERBindingSource
        Me.TAB_RECEBERDataGridView.GridColor = System.Drawing.SystemColors.ButtonFace
        Me.TAB_RECEBERDataGridView.Location = New System.Drawing.Point(933, 0)
        Me.TAB_RECEBERDataGridView.Name = "TAB_RECEBERDataGridView"
        Me.TAB_RECEBERDataGridView.Size = New System.Drawing.Size(63, 19)
        Me.TAB_RECEBERDataGridView.TabIndex = 221
        Me.TAB_RECEBERDataGridView.TabStop = False
        '
        'PictureBoxBarras
        '
        Me.PictureBoxBarras.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxBarras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxBarras.Location = New System.Drawing.Point(403, 3)
        Me.PictureBoxBarras.Name = "PictureBoxBarras"
        Me.PictureBoxBarras.Size = New System.Drawing.Size(102, 22)
        Me.PictureBoxBarras.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBarras.TabIndex = 248
        Me.PictureBoxBarras.TabStop = False
        '
        'PrintPreviewDialogImpMod
        '
        Me.PrintPreviewDialogImpMod.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogImpMod.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogImpMod.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialogImpMod.Document = Me.PrintDocumentImpMod
        Me.PrintPreviewDialogImpMod.Enabled = True
        Me.PrintPreviewDialogImpMod.Icon = CType(resources.GetObject("PrintPreviewDialogImpMod.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialogImpMod.Name = "PrintPreviewDialogNFCeCont"
        Me.PrintPreviewDialogImpMod.Visible = False
        '
        'PanelAparenciaPadrao
        '
        Me.PanelAparenciaPadrao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAparenciaPadrao.BackColor = System.Drawing.Color.Silver
        Me.PanelAparenciaPadrao.BackgroundImage = CType(resources.GetObject("PanelAparenciaPadrao.BackgroundImage"), System.Drawing.Image)
        Me.PanelAparenciaPadrao.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelAparenciaPadrao.Controls.Add(Me.Label18)
        Me.PanelAparenciaPadrao.Controls.Add(Me.Label17)
        Me.PanelAparenciaPadrao.Controls.Add(Me.PictureBox1)
        Me.PanelAparenciaPadrao.Controls.Add(Me.LabelControleCli)
        Me.PanelAparenciaPadrao.Controls.Add(Me.LabelRetItem)
        Me.PanelAparenciaPadrao.Controls.Add(Me.Label8)
        Me.PanelAparenciaPadrao.Controls.Add(Me.Label5)
        Me.PanelAparenciaPadrao.Controls.Add(Me.Label7)
        Me.PanelAparenciaPadrao.Controls.Add(Me.Label6)
        Me.PanelAparenciaPadrao.Controls.Add(Me.LabelEmpresaLive)
        Me.PanelAparenciaPadrao.Controls.Add(Me.LabelValidacao)
        Me.PanelAparenciaPadrao.Controls.Add(Me.LogoEmpresaPictureBox)
        Me.PanelAparenciaPadrao.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.PanelAparenciaPadrao.Location = New System.Drawing.Point(1, 222)
        Me.PanelAparenciaPadrao.Name = "PanelAparenciaPadrao"
        Me.PanelAparenciaPadrao.Size = New System.Drawing.Size(641, 243)
        Me.PanelAparenciaPadrao.TabIndex = 252
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(485, 220)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(151, 20)
        Me.Label18.TabIndex = 268
        Me.Label18.Text = "www.fornecedor.example"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(21, 217)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(436, 25)
        Me.Label17.TabIndex = 267
        Me.Label17.Text = "Sistema Credenciado na Receita Federal do Brasil"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(526, 151)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 266
        Me.PictureBox1.TabStop = False
        '
        'LabelControleCli
        '
        Me.LabelControleCli.AutoSize = True
        Me.LabelControleCli.BackColor = System.Drawing.Color.Transparent
        Me.LabelControleCli.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelControleCli.Location = New System.Drawing.Point(4, 122)
        Me.LabelControleCli.Name = "LabelControleCli"
        Me.LabelControleCli.Size = New System.Drawing.Size(10, 15)
        Me.LabelControleCli.TabIndex = 265
        Me.LabelControleCli.Text = "."
        '
        'LabelRetItem
        '
        Me.LabelRetItem.AutoSize = True
        Me.LabelRetItem.BackColor = System.Drawing.Color.Transparent
        Me.LabelRetItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRetItem.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelRetItem.Location = New System.Drawing.Point(3, 83)
        Me.LabelRetItem.Name = "LabelRetItem"
        Me.LabelRetItem.Size = New System.Drawing.Size(10, 13)
        Me.LabelRetItem.TabIndex = 263
        Me.LabelRetItem.Text = "."
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "CnpjEmitente", True))
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(226, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 20)
        Me.Label8.TabIndex = 262
        Me.Label8.Text = "."
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(223, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 25)
        Me.Label5.TabIndex = 261
        Me.Label5.Text = "CNPJ"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label7.Location = New System.Drawing.Point(6, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(10, 15)
        Me.Label7.TabIndex = 206
        Me.Label7.Text = "."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label6.Location = New System.Drawing.Point(5, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 15)
        Me.Label6.TabIndex = 206
        Me.Label6.Text = "."
        '
        'LabelEmpresaLive
        '
        Me.LabelEmpresaLive.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelEmpresaLive.AutoSize = True
        Me.LabelEmpresaLive.BackColor = System.Drawing.Color.Transparent
        Me.LabelEmpresaLive.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEmpresaLive.ForeColor = System.Drawing.Color.Blue
        Me.LabelEmpresaLive.Location = New System.Drawing.Point(220, 185)
        Me.LabelEmpresaLive.Name = "LabelEmpresaLive"
        Me.LabelEmpresaLive.Size = New System.Drawing.Size(108, 31)
        Me.LabelEmpresaLive.TabIndex = 207
        Me.LabelEmpresaLive.Text = "Empresa"
        '
        'LabelValidacao
        '
        Me.LabelValidacao.AutoSize = True
        Me.LabelValidacao.BackColor = System.Drawing.Color.Transparent
        Me.LabelValidacao.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelValidacao.Location = New System.Drawing.Point(5, 180)
        Me.LabelValidacao.Name = "LabelValidacao"
        Me.LabelValidacao.Size = New System.Drawing.Size(10, 15)
        Me.LabelValidacao.TabIndex = 260
        Me.LabelValidacao.Text = "."
        '
        'LogoEmpresaPictureBox
        '
        Me.LogoEmpresaPictureBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LogoEmpresaPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.LogoEmpresaPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LogoEmpresaPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TAB_EMPRESABindingSource, "LogoEmpresa", True))
        Me.LogoEmpresaPictureBox.Location = New System.Drawing.Point(230, 52)
        Me.LogoEmpresaPictureBox.Name = "LogoEmpresaPictureBox"
        Me.LogoEmpresaPictureBox.Size = New System.Drawing.Size(163, 133)
        Me.LogoEmpresaPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoEmpresaPictureBox.TabIndex = 264
        Me.LogoEmpresaPictureBox.TabStop = False
        '
        'ControleClienteReceberTextBox
        '
        Me.ControleClienteReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ControleClienteReceber", True))
        Me.ControleClienteReceberTextBox.Location = New System.Drawing.Point(870, 0)
        Me.ControleClienteReceberTextBox.Name = "ControleClienteReceberTextBox"
        Me.ControleClienteReceberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ControleClienteReceberTextBox.TabIndex = 253
        '
        'ControleClienteTextBox
        '
        Me.ControleClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ControleCliente", True))
        Me.ControleClienteTextBox.Location = New System.Drawing.Point(536, 0)
        Me.ControleClienteTextBox.Name = "ControleClienteTextBox"
        Me.ControleClienteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ControleClienteTextBox.TabIndex = 254
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(758, 491)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 53)
        Me.Button1.TabIndex = 257
        Me.Button1.Text = "Desconto Venda"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataGridViewRowQuebra
        '
        Me.DataGridViewRowQuebra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewRowQuebra.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRowQuebra.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridViewRowQuebra.Location = New System.Drawing.Point(937, 172)
        Me.DataGridViewRowQuebra.Name = "DataGridViewRowQuebra"
        Me.DataGridViewRowQuebra.Size = New System.Drawing.Size(64, 31)
        Me.DataGridViewRowQuebra.TabIndex = 258
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'NivelTextBox
        '
        Me.NivelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_USUARIOSBindingSource, "Nivel", True))
        Me.NivelTextBox.Location = New System.Drawing.Point(899, 1)
        Me.NivelTextBox.Name = "NivelTextBox"
        Me.NivelTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NivelTextBox.TabIndex = 249
        '
        'CodClienteReceberTextBox
        '
        Me.CodClienteReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "CodClienteReceber", True))
        Me.CodClienteReceberTextBox.Location = New System.Drawing.Point(884, 0)
        Me.CodClienteReceberTextBox.Name = "CodClienteReceberTextBox"
        Me.CodClienteReceberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodClienteReceberTextBox.TabIndex = 249
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button2.BackColor = System.Drawing.Color.Gainsboro
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(712, 128)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(117, 34)
        Me.Button2.TabIndex = 262
        Me.Button2.Text = "&2º VIA IMPRIMIR"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.SubGrupoProdTextBox)
        Me.Panel7.Controls.Add(Me.GrupoProdTextBox)
        Me.Panel7.Controls.Add(Me.NomeFornecedorProdTextBox)
        Me.Panel7.Controls.Add(Me.PictureBoxQrCodePDV)
        Me.Panel7.Controls.Add(Me.IdFornecedorTextBox)
        Me.Panel7.Location = New System.Drawing.Point(511, 10)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(200, 10)
        Me.Panel7.TabIndex = 265
        '
        'SubGrupoProdTextBox
        '
        Me.SubGrupoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "SubGrupoProd", True))
        Me.SubGrupoProdTextBox.Location = New System.Drawing.Point(72, 67)
        Me.SubGrupoProdTextBox.Name = "SubGrupoProdTextBox"
        Me.SubGrupoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SubGrupoProdTextBox.TabIndex = 5
        '
        'GrupoProdTextBox
        '
        Me.GrupoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "GrupoProd", True))
        Me.GrupoProdTextBox.Location = New System.Drawing.Point(106, 38)
        Me.GrupoProdTextBox.Name = "GrupoProdTextBox"
        Me.GrupoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.GrupoProdTextBox.TabIndex = 4
        '
        'NomeFornecedorProdTextBox
        '
        Me.NomeFornecedorProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "NomeFornecedorProd", True))
        Me.NomeFornecedorProdTextBox.Location = New System.Drawing.Point(161, 48)
        Me.NomeFornecedorProdTextBox.Name = "NomeFornecedorProdTextBox"
        Me.NomeFornecedorProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NomeFornecedorProdTextBox.TabIndex = 3
        '
        'PictureBoxQrCodePDV
        '
        Me.PictureBoxQrCodePDV.Image = CType(resources.GetObject("PictureBoxQrCodePDV.Image"), System.Drawing.Image)
        Me.PictureBoxQrCodePDV.Location = New System.Drawing.Point(99, -8)
        Me.PictureBoxQrCodePDV.Name = "PictureBoxQrCodePDV"
        Me.PictureBoxQrCodePDV.Size = New System.Drawing.Size(47, 21)
        Me.PictureBoxQrCodePDV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxQrCodePDV.TabIndex = 208
        Me.PictureBoxQrCodePDV.TabStop = False
        '
        'IdFornecedorTextBox
        '
        Me.IdFornecedorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "IdFornecedor", True))
        Me.IdFornecedorTextBox.Location = New System.Drawing.Point(114, 19)
        Me.IdFornecedorTextBox.Name = "IdFornecedorTextBox"
        Me.IdFornecedorTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IdFornecedorTextBox.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right)
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Controls.Add(Me.LabeliTEMCorr)
        Me.Panel8.Controls.Add(Me.LabelTotalPagarNumero)
        Me.Panel8.Controls.Add(Me.LabelTrocoNumero)
        Me.Panel8.Controls.Add(Me.LabeltotalpagarNome)
        Me.Panel8.Controls.Add(Me.LabelTrocoVenda)
        Me.Panel8.Controls.Add(Me.LabelTributos)
        Me.Panel8.Controls.Add(Me.LabelTributosImpostos)
        Me.Panel8.Location = New System.Drawing.Point(643, 222)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(224, 262)
        Me.Panel8.TabIndex = 267
        '
        'LabeliTEMCorr
        '
        Me.LabeliTEMCorr.AutoSize = True
        Me.LabeliTEMCorr.BackColor = System.Drawing.Color.Transparent
        Me.LabeliTEMCorr.Font = New System.Drawing.Font("Arial", 8.75!, System.Drawing.FontStyle.Bold)
        Me.LabeliTEMCorr.ForeColor = System.Drawing.Color.White
        Me.LabeliTEMCorr.Location = New System.Drawing.Point(142, 37)
        Me.LabeliTEMCorr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabeliTEMCorr.Name = "LabeliTEMCorr"
        Me.LabeliTEMCorr.Size = New System.Drawing.Size(10, 15)
        Me.LabeliTEMCorr.TabIndex = 208
        Me.LabeliTEMCorr.Text = "."
        '
        'Panel9
        '
        Me.Panel9.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right)
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Controls.Add(Me.CheckBoxEstoque)
        Me.Panel9.Controls.Add(Me.Label4)
        Me.Panel9.Controls.Add(Me.MetroComboBoxFolhaImpressao)
        Me.Panel9.Controls.Add(Me.CheckBox1Controle)
        Me.Panel9.Controls.Add(Me.CheckBoxNaoImprimirVenda)
        Me.Panel9.Location = New System.Drawing.Point(870, 222)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(135, 262)
        Me.Panel9.TabIndex = 268
        '
        'CheckBoxEstoque
        '
        Me.CheckBoxEstoque.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.CheckBoxEstoque.AutoSize = True
        Me.CheckBoxEstoque.BackColor = System.Drawing.Color.White
        Me.CheckBoxEstoque.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEstoque.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.CheckBoxEstoque.Location = New System.Drawing.Point(14, 33)
        Me.CheckBoxEstoque.Name = "CheckBoxEstoque"
        Me.CheckBoxEstoque.Size = New System.Drawing.Size(108, 24)
        Me.CheckBoxEstoque.TabIndex = 277
        Me.CheckBoxEstoque.Text = "Bloqueia Qtd"
        Me.CheckBoxEstoque.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label4.Location = New System.Drawing.Point(9, 154)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 20)
        Me.Label4.TabIndex = 250
        Me.Label4.Text = "Modelo Impressão"
        '
        'MetroComboBoxFolhaImpressao
        '
        Me.MetroComboBoxFolhaImpressao.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.MetroComboBoxFolhaImpressao.FormattingEnabled = True
        Me.MetroComboBoxFolhaImpressao.ItemHeight = 23
        Me.MetroComboBoxFolhaImpressao.Items.AddRange(New Object() {"40", "80"})
        Me.MetroComboBoxFolhaImpressao.Location = New System.Drawing.Point(13, 177)
        Me.MetroComboBoxFolhaImpressao.Name = "MetroComboBoxFolhaImpressao"
        Me.MetroComboBoxFolhaImpressao.Size = New System.Drawing.Size(103, 29)
        Me.MetroComboBoxFolhaImpressao.TabIndex = 249
        '
        'ButtonDescItem
        '
        Me.ButtonDescItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonDescItem.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonDescItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonDescItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDescItem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDescItem.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDescItem.ForeColor = System.Drawing.Color.White
        Me.ButtonDescItem.Location = New System.Drawing.Point(652, 491)
        Me.ButtonDescItem.Name = "ButtonDescItem"
        Me.ButtonDescItem.Size = New System.Drawing.Size(100, 53)
        Me.ButtonDescItem.TabIndex = 269
        Me.ButtonDescItem.Text = "Desconto Item"
        Me.ButtonDescItem.UseVisualStyleBackColor = False
        '
        'ButtonFromaPag
        '
        Me.ButtonFromaPag.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFromaPag.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFromaPag.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonFromaPag.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonFromaPag.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.ButtonFromaPag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFromaPag.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFromaPag.ForeColor = System.Drawing.Color.White
        Me.ButtonFromaPag.Location = New System.Drawing.Point(642, 168)
        Me.ButtonFromaPag.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonFromaPag.Name = "ButtonFromaPag"
        Me.ButtonFromaPag.Size = New System.Drawing.Size(223, 52)
        Me.ButtonFromaPag.TabIndex = 270
        Me.ButtonFromaPag.Text = "DINHEIRO"
        Me.ButtonFromaPag.UseVisualStyleBackColor = False
        '
        'FiscalProdCheckBox
        '
        Me.FiscalProdCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_VENDA_PRODUTOSBindingSource, "FiscalProd", True))
        Me.FiscalProdCheckBox.Location = New System.Drawing.Point(813, 1)
        Me.FiscalProdCheckBox.Name = "FiscalProdCheckBox"
        Me.FiscalProdCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.FiscalProdCheckBox.TabIndex = 272
        Me.FiscalProdCheckBox.Text = "CheckBox1"
        Me.FiscalProdCheckBox.UseVisualStyleBackColor = True
        '
        'OperadorAberCaixa1TextBox
        '
        Me.OperadorAberCaixa1TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OperadorAberCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "OperadorAberCaixa1", True))
        Me.OperadorAberCaixa1TextBox.Location = New System.Drawing.Point(455, 610)
        Me.OperadorAberCaixa1TextBox.Name = "OperadorAberCaixa1TextBox"
        Me.OperadorAberCaixa1TextBox.Size = New System.Drawing.Size(100, 23)
        Me.OperadorAberCaixa1TextBox.TabIndex = 277
        '
        'ComplVendaTextBox
        '
        Me.ComplVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ComplVenda", True))
        Me.ComplVendaTextBox.Location = New System.Drawing.Point(881, 1)
        Me.ComplVendaTextBox.Name = "ComplVendaTextBox"
        Me.ComplVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ComplVendaTextBox.TabIndex = 278
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TextBox1.Location = New System.Drawing.Point(933, 140)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(73, 23)
        Me.TextBox1.TabIndex = 279
        Me.TextBox1.Text = "0"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(930, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 20)
        Me.Label15.TabIndex = 280
        Me.Label15.Text = "Por Pedido"
        '
        'CnpjProdTextBox
        '
        Me.CnpjProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CnpjProd", True))
        Me.CnpjProdTextBox.Location = New System.Drawing.Point(881, 3)
        Me.CnpjProdTextBox.Name = "CnpjProdTextBox"
        Me.CnpjProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CnpjProdTextBox.TabIndex = 281
    End Sub

End Class
