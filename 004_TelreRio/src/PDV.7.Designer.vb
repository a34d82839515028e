Partial Class PDV
    Inherits System.Windows.Forms.Form

    'NOTA: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PDV))
        Me.Panel5.Controls.Add(Me.ControleEmitenteLabel)
        Me.Panel5.Controls.Add(Me.ControleEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.CnpjEmitenteLabel)
        Me.Panel5.Controls.Add(Me.CnpjEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.NomeEmitenteLabel)
        Me.Panel5.Controls.Add(Me.NomeEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.FantasiaEmitenteLabel)
        Me.Panel5.Controls.Add(Me.FantasiaEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.LogradouroEmitenteLabel)
        Me.Panel5.Controls.Add(Me.LogradouroEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.NumeroEmitenteLabel)
        Me.Panel5.Controls.Add(Me.NumeroEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.ComplEmitenteLabel)
        Me.Panel5.Controls.Add(Me.ComplEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.BairroEmitenteLabel)
        Me.Panel5.Controls.Add(Me.BairroEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.CodMunEmitenteLabel)
        Me.Panel5.Controls.Add(Me.CodMunEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.MunicipioEmitenteLabel)
        Me.Panel5.Controls.Add(Me.MunicipioEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.UFEmitenteLabel)
        Me.Panel5.Controls.Add(Me.UFEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.CepEmitenteLabel)
        Me.Panel5.Controls.Add(Me.CepEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.CodPaisEmitenteLabel)
        Me.Panel5.Controls.Add(Me.CodPaisEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.NomePaisEmitenteLabel)
        Me.Panel5.Controls.Add(Me.NomePaisEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.Fone1EmitenteLabel)
        Me.Panel5.Controls.Add(Me.Fone1EmitenteTextBox)
        Me.Panel5.Controls.Add(Me.Fone2EmitenteLabel)
        Me.Panel5.Controls.Add(Me.Fone2EmitenteTextBox)
        Me.Panel5.Controls.Add(Me.IEEmitenteLabel)
        Me.Panel5.Controls.Add(Me.IEEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.IMEmitenteLabel)
        Me.Panel5.Controls.Add(Me.IMEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.CNAEEmitenteLabel)
        Me.Panel5.Controls.Add(Me.CNAEEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.RegimeContabilCRTEmitenteLabel)
        Me.Panel5.Controls.Add(Me.RegimeContabilCRTEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.ResponsEmitenteLabel)
        Me.Panel5.Controls.Add(Me.ResponsEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.EmailEmitenteLabel)
        Me.Panel5.Controls.Add(Me.EmailEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.LicencaEmitenteLabel)
        Me.Panel5.Controls.Add(Me.LicencaEmitenteTextBox)
        Me.Panel5.Controls.Add(Me.MensagemCobraEmitenteLabel)
        Me.Panel5.Controls.Add(Me.MensagemCobraEmitenteTextBox)
        Me.Panel5.Location = New System.Drawing.Point(756, 8)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(12, 10)
        Me.Panel5.TabIndex = 231
        '
        'ControleEmitenteTextBox
        '
        Me.ControleEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "ControleEmitente", True))
        Me.ControleEmitenteTextBox.Location = New System.Drawing.Point(216, 17)
        Me.ControleEmitenteTextBox.Name = "ControleEmitenteTextBox"
        Me.ControleEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ControleEmitenteTextBox.TabIndex = 1
        '
        'CnpjEmitenteTextBox
        '
        Me.CnpjEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "CnpjEmitente", True))
        Me.CnpjEmitenteTextBox.Location = New System.Drawing.Point(216, 46)
        Me.CnpjEmitenteTextBox.Name = "CnpjEmitenteTextBox"
        Me.CnpjEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CnpjEmitenteTextBox.TabIndex = 3
        '
        'NomeEmitenteTextBox
        '
        Me.NomeEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "NomeEmitente", True))
        Me.NomeEmitenteTextBox.Location = New System.Drawing.Point(216, 75)
        Me.NomeEmitenteTextBox.Name = "NomeEmitenteTextBox"
        Me.NomeEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NomeEmitenteTextBox.TabIndex = 5
        '
        'FantasiaEmitenteTextBox
        '
        Me.FantasiaEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "FantasiaEmitente", True))
        Me.FantasiaEmitenteTextBox.Location = New System.Drawing.Point(216, 104)
        Me.FantasiaEmitenteTextBox.Name = "FantasiaEmitenteTextBox"
        Me.FantasiaEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.FantasiaEmitenteTextBox.TabIndex = 7
        '
        'LogradouroEmitenteTextBox
        '
        Me.LogradouroEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "LogradouroEmitente", True))
        Me.LogradouroEmitenteTextBox.Location = New System.Drawing.Point(216, 133)
        Me.LogradouroEmitenteTextBox.Name = "LogradouroEmitenteTextBox"
        Me.LogradouroEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.LogradouroEmitenteTextBox.TabIndex = 9
        '
        'NumeroEmitenteTextBox
        '
        Me.NumeroEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "NumeroEmitente", True))
        Me.NumeroEmitenteTextBox.Location = New System.Drawing.Point(216, 162)
        Me.NumeroEmitenteTextBox.Name = "NumeroEmitenteTextBox"
        Me.NumeroEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NumeroEmitenteTextBox.TabIndex = 11
        '
        'ComplEmitenteTextBox
        '
        Me.ComplEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "ComplEmitente", True))
        Me.ComplEmitenteTextBox.Location = New System.Drawing.Point(216, 191)
        Me.ComplEmitenteTextBox.Name = "ComplEmitenteTextBox"
        Me.ComplEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ComplEmitenteTextBox.TabIndex = 13
        '
        'BairroEmitenteTextBox
        '
        Me.BairroEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "BairroEmitente", True))
        Me.BairroEmitenteTextBox.Location = New System.Drawing.Point(216, 220)
        Me.BairroEmitenteTextBox.Name = "BairroEmitenteTextBox"
        Me.BairroEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.BairroEmitenteTextBox.TabIndex = 15
        '
        'CodMunEmitenteTextBox
        '
        Me.CodMunEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "CodMunEmitente", True))
        Me.CodMunEmitenteTextBox.Location = New System.Drawing.Point(216, 249)
        Me.CodMunEmitenteTextBox.Name = "CodMunEmitenteTextBox"
        Me.CodMunEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodMunEmitenteTextBox.TabIndex = 17
        '
        'MunicipioEmitenteTextBox
        '
        Me.MunicipioEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "MunicipioEmitente", True))
        Me.MunicipioEmitenteTextBox.Location = New System.Drawing.Point(216, 278)
        Me.MunicipioEmitenteTextBox.Name = "MunicipioEmitenteTextBox"
        Me.MunicipioEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MunicipioEmitenteTextBox.TabIndex = 19
        '
        'UFEmitenteTextBox
        '
        Me.UFEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "UFEmitente", True))
        Me.UFEmitenteTextBox.Location = New System.Drawing.Point(216, 307)
        Me.UFEmitenteTextBox.Name = "UFEmitenteTextBox"
        Me.UFEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.UFEmitenteTextBox.TabIndex = 21
        '
        'CepEmitenteTextBox
        '
        Me.CepEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "CepEmitente", True))
        Me.CepEmitenteTextBox.Location = New System.Drawing.Point(216, 336)
        Me.CepEmitenteTextBox.Name = "CepEmitenteTextBox"
        Me.CepEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CepEmitenteTextBox.TabIndex = 23
        '
        'CodPaisEmitenteTextBox
        '
        Me.CodPaisEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "CodPaisEmitente", True))
        Me.CodPaisEmitenteTextBox.Location = New System.Drawing.Point(216, 365)
        Me.CodPaisEmitenteTextBox.Name = "CodPaisEmitenteTextBox"
        Me.CodPaisEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodPaisEmitenteTextBox.TabIndex = 25
        '
        'NomePaisEmitenteTextBox
        '
        Me.NomePaisEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "NomePaisEmitente", True))
        Me.NomePaisEmitenteTextBox.Location = New System.Drawing.Point(216, 394)
        Me.NomePaisEmitenteTextBox.Name = "NomePaisEmitenteTextBox"
        Me.NomePaisEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NomePaisEmitenteTextBox.TabIndex = 27
        '
        'Fone1EmitenteTextBox
        '
        Me.Fone1EmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "Fone1Emitente", True))
        Me.Fone1EmitenteTextBox.Location = New System.Drawing.Point(216, 423)
        Me.Fone1EmitenteTextBox.Name = "Fone1EmitenteTextBox"
        Me.Fone1EmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Fone1EmitenteTextBox.TabIndex = 29
        '
        'Fone2EmitenteTextBox
        '
        Me.Fone2EmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "Fone2Emitente", True))
        Me.Fone2EmitenteTextBox.Location = New System.Drawing.Point(216, 452)
        Me.Fone2EmitenteTextBox.Name = "Fone2EmitenteTextBox"
        Me.Fone2EmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Fone2EmitenteTextBox.TabIndex = 31
        '
        'IEEmitenteTextBox
        '
        Me.IEEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "IEEmitente", True))
        Me.IEEmitenteTextBox.Location = New System.Drawing.Point(216, 481)
        Me.IEEmitenteTextBox.Name = "IEEmitenteTextBox"
        Me.IEEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IEEmitenteTextBox.TabIndex = 33
        '
        'IMEmitenteTextBox
        '
        Me.IMEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "IMEmitente", True))
        Me.IMEmitenteTextBox.Location = New System.Drawing.Point(216, 510)
        Me.IMEmitenteTextBox.Name = "IMEmitenteTextBox"
        Me.IMEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IMEmitenteTextBox.TabIndex = 35
        '
        'CNAEEmitenteTextBox
        '
        Me.CNAEEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "CNAEEmitente", True))
        Me.CNAEEmitenteTextBox.Location = New System.Drawing.Point(216, 539)
        Me.CNAEEmitenteTextBox.Name = "CNAEEmitenteTextBox"
        Me.CNAEEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CNAEEmitenteTextBox.TabIndex = 37
        '
        'RegimeContabilCRTEmitenteTextBox
        '
        Me.RegimeContabilCRTEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "RegimeContabilCRTEmitente", True))
        Me.RegimeContabilCRTEmitenteTextBox.Location = New System.Drawing.Point(216, 568)
        Me.RegimeContabilCRTEmitenteTextBox.Name = "RegimeContabilCRTEmitenteTextBox"
        Me.RegimeContabilCRTEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.RegimeContabilCRTEmitenteTextBox.TabIndex = 39
        '
        'ResponsEmitenteTextBox
        '
        Me.ResponsEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "ResponsEmitente", True))
        Me.ResponsEmitenteTextBox.Location = New System.Drawing.Point(216, 597)
        Me.ResponsEmitenteTextBox.Name = "ResponsEmitenteTextBox"
        Me.ResponsEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ResponsEmitenteTextBox.TabIndex = 41
        '
        'EmailEmitenteTextBox
        '
        Me.EmailEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "EmailEmitente", True))
        Me.EmailEmitenteTextBox.Location = New System.Drawing.Point(216, 626)
        Me.EmailEmitenteTextBox.Name = "EmailEmitenteTextBox"
        Me.EmailEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EmailEmitenteTextBox.TabIndex = 43
        '
        'LicencaEmitenteTextBox
        '
        Me.LicencaEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "LicencaEmitente", True))
        Me.LicencaEmitenteTextBox.Location = New System.Drawing.Point(216, 655)
        Me.LicencaEmitenteTextBox.Name = "LicencaEmitenteTextBox"
        Me.LicencaEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.LicencaEmitenteTextBox.TabIndex = 45
        '
        'MensagemCobraEmitenteTextBox
        '
        Me.MensagemCobraEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "MensagemCobraEmitente", True))
        Me.MensagemCobraEmitenteTextBox.Location = New System.Drawing.Point(216, 684)
        Me.MensagemCobraEmitenteTextBox.Name = "MensagemCobraEmitenteTextBox"
        Me.MensagemCobraEmitenteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MensagemCobraEmitenteTextBox.TabIndex = 47
        '
        'LabelTributosImpostos
        '
        Me.LabelTributosImpostos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelTributosImpostos.AutoSize = True
        Me.LabelTributosImpostos.BackColor = System.Drawing.Color.Transparent
        Me.LabelTributosImpostos.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTributosImpostos.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelTributosImpostos.Location = New System.Drawing.Point(8, 237)
        Me.LabelTributosImpostos.Name = "LabelTributosImpostos"
        Me.LabelTributosImpostos.Size = New System.Drawing.Size(33, 20)
        Me.LabelTributosImpostos.TabIndex = 208
        Me.LabelTributosImpostos.Text = "0,00"
        '
        'LabelTributos
        '
        Me.LabelTributos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelTributos.AutoSize = True
        Me.LabelTributos.BackColor = System.Drawing.Color.Transparent
        Me.LabelTributos.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTributos.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelTributos.Location = New System.Drawing.Point(8, 215)
        Me.LabelTributos.Name = "LabelTributos"
        Me.LabelTributos.Size = New System.Drawing.Size(170, 20)
        Me.LabelTributos.TabIndex = 207
        Me.LabelTributos.Text = "&Valor Aprox. Trib/Impostos"
        '
        'PrecoUnitarioTextbox
        '
        Me.PrecoUnitarioTextbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrecoUnitarioTextbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PrecoUnitarioTextbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrecoUnitarioTextbox.Font = New System.Drawing.Font("Arial Narrow", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrecoUnitarioTextbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PrecoUnitarioTextbox.Location = New System.Drawing.Point(533, 496)
        Me.PrecoUnitarioTextbox.Name = "PrecoUnitarioTextbox"
        Me.PrecoUnitarioTextbox.Size = New System.Drawing.Size(111, 50)
        Me.PrecoUnitarioTextbox.TabIndex = 233
        '
        'ButtonTipoVenda
        '
        Me.ButtonTipoVenda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonTipoVenda.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ButtonTipoVenda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTipoVenda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTipoVenda.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonTipoVenda.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonTipoVenda.Location = New System.Drawing.Point(894, 491)
        Me.ButtonTipoVenda.Name = "ButtonTipoVenda"
        Me.ButtonTipoVenda.Size = New System.Drawing.Size(111, 53)
        Me.ButtonTipoVenda.TabIndex = 235
        Me.ButtonTipoVenda.Text = "Venda Não Fiscal"
        Me.ButtonTipoVenda.UseVisualStyleBackColor = False
        '
        'LabelPedidodaVenda
        '
        Me.LabelPedidodaVenda.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelPedidodaVenda.AutoSize = True
        Me.LabelPedidodaVenda.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPedidodaVenda.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelPedidodaVenda.Location = New System.Drawing.Point(929, 104)
        Me.LabelPedidodaVenda.Name = "LabelPedidodaVenda"
        Me.LabelPedidodaVenda.Size = New System.Drawing.Size(16, 20)
        Me.LabelPedidodaVenda.TabIndex = 237
        Me.LabelPedidodaVenda.Text = "1"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.CodigoLabel)
        Me.Panel3.Controls.Add(Me.CodigoTextBox)
        Me.Panel3.Controls.Add(Me.ExLabel)
        Me.Panel3.Controls.Add(Me.ExTextBox)
        Me.Panel3.Controls.Add(Me.TipoLabel)
        Me.Panel3.Controls.Add(Me.TipoTextBox)
        Me.Panel3.Controls.Add(Me.DescricaoLabel)
        Me.Panel3.Controls.Add(Me.DescricaoTextBox)
        Me.Panel3.Controls.Add(Me.NacionalFederalLabel)
        Me.Panel3.Controls.Add(Me.NacionalFederalTextBox)
        Me.Panel3.Controls.Add(Me.ImportadosFederalLabel)
        Me.Panel3.Controls.Add(Me.ImportadosFederalTextBox)
        Me.Panel3.Controls.Add(Me.EstadualLabel)
        Me.Panel3.Controls.Add(Me.EstadualTextBox)
        Me.Panel3.Controls.Add(Me.MunicipalLabel)
        Me.Panel3.Controls.Add(Me.MunicipalTextBox)
        Me.Panel3.Controls.Add(Me.VigenciaInicioLabel)
        Me.Panel3.Controls.Add(Me.VigenciaInicioMaskedTextBox)
        Me.Panel3.Controls.Add(Me.VigenciaFimLabel)
        Me.Panel3.Controls.Add(Me.VigenciaFimMaskedTextBox)
        Me.Panel3.Controls.Add(Me.ChaveLabel)
        Me.Panel3.Controls.Add(Me.ChaveTextBox)
        Me.Panel3.Controls.Add(Me.VersaoLabel)
        Me.Panel3.Controls.Add(Me.VersaoTextBox)
        Me.Panel3.Controls.Add(Me.FonteLabel)
        Me.Panel3.Controls.Add(Me.FonteTextBox)
        Me.Panel3.Location = New System.Drawing.Point(545, 10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(15, 10)
        Me.Panel3.TabIndex = 209
        '
        'CodigoTextBox
        '
        Me.CodigoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Codigo", True))
        Me.CodigoTextBox.Location = New System.Drawing.Point(135, 18)
        Me.CodigoTextBox.Name = "CodigoTextBox"
        Me.CodigoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodigoTextBox.TabIndex = 1
        '
        'ExTextBox
        '
        Me.ExTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Ex", True))
        Me.ExTextBox.Location = New System.Drawing.Point(135, 47)
        Me.ExTextBox.Name = "ExTextBox"
        Me.ExTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ExTextBox.TabIndex = 3
        '
        'TipoTextBox
        '
        Me.TipoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Tipo", True))
        Me.TipoTextBox.Location = New System.Drawing.Point(135, 76)
        Me.TipoTextBox.Name = "TipoTextBox"
        Me.TipoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoTextBox.TabIndex = 5
        '
        'DescricaoTextBox
        '
        Me.DescricaoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Descricao", True))
        Me.DescricaoTextBox.Location = New System.Drawing.Point(135, 105)
        Me.DescricaoTextBox.Name = "DescricaoTextBox"
        Me.DescricaoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DescricaoTextBox.TabIndex = 7
        '
        'NacionalFederalTextBox
        '
        Me.NacionalFederalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "NacionalFederal", True))
        Me.NacionalFederalTextBox.Location = New System.Drawing.Point(135, 134)
        Me.NacionalFederalTextBox.Name = "NacionalFederalTextBox"
        Me.NacionalFederalTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NacionalFederalTextBox.TabIndex = 9
        '
        'ImportadosFederalTextBox
        '
        Me.ImportadosFederalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "ImportadosFederal", True))
        Me.ImportadosFederalTextBox.Location = New System.Drawing.Point(135, 163)
        Me.ImportadosFederalTextBox.Name = "ImportadosFederalTextBox"
        Me.ImportadosFederalTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ImportadosFederalTextBox.TabIndex = 11
        '
        'EstadualTextBox
        '
        Me.EstadualTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Estadual", True))
        Me.EstadualTextBox.Location = New System.Drawing.Point(135, 192)
        Me.EstadualTextBox.Name = "EstadualTextBox"
        Me.EstadualTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EstadualTextBox.TabIndex = 13
        '
        'MunicipalTextBox
        '
        Me.MunicipalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Municipal", True))
        Me.MunicipalTextBox.Location = New System.Drawing.Point(135, 221)
        Me.MunicipalTextBox.Name = "MunicipalTextBox"
        Me.MunicipalTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MunicipalTextBox.TabIndex = 15
        '
        'VigenciaInicioMaskedTextBox
        '
        Me.VigenciaInicioMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "VigenciaInicio", True))
        Me.VigenciaInicioMaskedTextBox.Location = New System.Drawing.Point(135, 250)
        Me.VigenciaInicioMaskedTextBox.Name = "VigenciaInicioMaskedTextBox"
        Me.VigenciaInicioMaskedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VigenciaInicioMaskedTextBox.TabIndex = 17
        '
        'VigenciaFimMaskedTextBox
        '
        Me.VigenciaFimMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "VigenciaFim", True))
        Me.VigenciaFimMaskedTextBox.Location = New System.Drawing.Point(135, 279)
        Me.VigenciaFimMaskedTextBox.Name = "VigenciaFimMaskedTextBox"
        Me.VigenciaFimMaskedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VigenciaFimMaskedTextBox.TabIndex = 19
        '
        'ChaveTextBox
        '
        Me.ChaveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Chave", True))
        Me.ChaveTextBox.Location = New System.Drawing.Point(135, 308)
        Me.ChaveTextBox.Name = "ChaveTextBox"
        Me.ChaveTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ChaveTextBox.TabIndex = 21
        '
        'VersaoTextBox
        '
        Me.VersaoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Versao", True))
        Me.VersaoTextBox.Location = New System.Drawing.Point(135, 337)
        Me.VersaoTextBox.Name = "VersaoTextBox"
        Me.VersaoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VersaoTextBox.TabIndex = 23
        '
        'FonteTextBox
        '
        Me.FonteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Fonte", True))
        Me.FonteTextBox.Location = New System.Drawing.Point(135, 366)
        Me.FonteTextBox.Name = "FonteTextBox"
        Me.FonteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.FonteTextBox.TabIndex = 25
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Location = New System.Drawing.Point(928, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 20)
        Me.Label3.TabIndex = 240
        Me.Label3.Text = "Controle"
        '
        'LabelNomeItem
        '
        Me.LabelNomeItem.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelNomeItem.AutoSize = True
        Me.LabelNomeItem.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNomeItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelNomeItem.Location = New System.Drawing.Point(3, 167)
        Me.LabelNomeItem.Name = "LabelNomeItem"
        Me.LabelNomeItem.Size = New System.Drawing.Size(59, 29)
        Me.LabelNomeItem.TabIndex = 241
        Me.LabelNomeItem.Text = "ITEM"
        '
        'LabelClienteSelecionado
        '
        Me.LabelClienteSelecionado.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelClienteSelecionado.AutoSize = True
        Me.LabelClienteSelecionado.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelClienteSelecionado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelClienteSelecionado.Location = New System.Drawing.Point(2, 192)
        Me.LabelClienteSelecionado.Name = "LabelClienteSelecionado"
        Me.LabelClienteSelecionado.Size = New System.Drawing.Size(71, 25)
        Me.LabelClienteSelecionado.TabIndex = 242
        Me.LabelClienteSelecionado.Text = "Cliente"
        '
        'ButtoncadCliente
        '
        Me.ButtoncadCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtoncadCliente.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ButtoncadCliente.BackgroundImage = CType(resources.GetObject("ButtoncadCliente.BackgroundImage"), System.Drawing.Image)
        Me.ButtoncadCliente.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtoncadCliente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtoncadCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtoncadCliente.ForeColor = System.Drawing.Color.White
        Me.ButtoncadCliente.Location = New System.Drawing.Point(932, 167)
        Me.ButtoncadCliente.Name = "ButtoncadCliente"
        Me.ButtoncadCliente.Size = New System.Drawing.Size(73, 53)
        Me.ButtoncadCliente.TabIndex = 243
        Me.ButtoncadCliente.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.FiscalProdEstoqueCheckBox)
        Me.Panel6.Controls.Add(Me.ControleReceberLabel)
        Me.Panel6.Controls.Add(Me.ControleReceberTextBox)
        Me.Panel6.Controls.Add(Me.DataEmissaoReceberLabel)
        Me.Panel6.Controls.Add(Me.DataEmissaoReceberTextBox)
        Me.Panel6.Controls.Add(Me.ClienteReceberLabel)
        Me.Panel6.Controls.Add(Me.ClienteReceberTextBox)
        Me.Panel6.Controls.Add(Me.NumeroDocReceberLabel)
        Me.Panel6.Controls.Add(Me.NumeroDocReceberTextBox)
        Me.Panel6.Controls.Add(Me.ParcelaReceberLabel)
        Me.Panel6.Controls.Add(Me.ParcelaReceberTextBox)
        Me.Panel6.Controls.Add(Me.VencimentoReceberLabel)
        Me.Panel6.Controls.Add(Me.VencimentoReceberTextBox)
        Me.Panel6.Controls.Add(Me.DiasReceberLabel)
        Me.Panel6.Controls.Add(Me.DiasReceberTextBox)
        Me.Panel6.Controls.Add(Me.ValorReceberLabel)
        Me.Panel6.Controls.Add(Me.ValorReceberTextBox)
        Me.Panel6.Controls.Add(Me.TotalPagoReceberLabel)
        Me.Panel6.Controls.Add(Me.TotalPagoReceberTextBox)
        Me.Panel6.Controls.Add(Me.ValorDividaReceberLabel)
        Me.Panel6.Controls.Add(Me.ValorDividaReceberTextBox)
        Me.Panel6.Controls.Add(Me.JurosReceberLabel)
        Me.Panel6.Controls.Add(Me.JurosReceberTextBox)
        Me.Panel6.Controls.Add(Me.AcrescimoReceberLabel)
        Me.Panel6.Controls.Add(Me.AcrescimoReceberTextBox)
        Me.Panel6.Controls.Add(Me.DescontoReceberLabel)
        Me.Panel6.Controls.Add(Me.DescontoReceberTextBox)
        Me.Panel6.Controls.Add(Me.DescontoPercReceberLabel)
        Me.Panel6.Controls.Add(Me.DescontoPercReceberTextBox)
        Me.Panel6.Controls.Add(Me.ValorApagarReceberLabel)
        Me.Panel6.Controls.Add(Me.ValorApagarReceberTextBox)
        Me.Panel6.Controls.Add(Me.TipoDocReceberLabel)
        Me.Panel6.Controls.Add(Me.TipoDocReceberTextBox)
        Me.Panel6.Controls.Add(Me.HaverReceberLabel)
        Me.Panel6.Controls.Add(Me.HaverReceberTextBox)
        Me.Panel6.Controls.Add(Me.CobrancaReceberLabel)
        Me.Panel6.Controls.Add(Me.CobrancaReceberTextBox)
        Me.Panel6.Controls.Add(Me.DescontoMaxValorReceberLabel)
        Me.Panel6.Controls.Add(Me.DescontoMaxValorReceberTextBox)
        Me.Panel6.Controls.Add(Me.DescontoMaxPercReceberLabel)
        Me.Panel6.Controls.Add(Me.DescontoMaxPercReceberTextBox)
        Me.Panel6.Controls.Add(Me.VendedorReceberLabel)
        Me.Panel6.Controls.Add(Me.VendedorReceberTextBox)
        Me.Panel6.Controls.Add(Me.ValorFaturaReceberLabel)
        Me.Panel6.Controls.Add(Me.ValorFaturaReceberTextBox)
        Me.Panel6.Controls.Add(Me.CaixaReceberLabel)
        Me.Panel6.Controls.Add(Me.CaixaReceberTextBox)
        Me.Panel6.Controls.Add(Me.UsuarioReceberLabel)
        Me.Panel6.Controls.Add(Me.UsuarioReceberTextBox)
        Me.Panel6.Controls.Add(Me.ComputadorReceberLabel)
        Me.Panel6.Controls.Add(Me.ComputadorReceberTextBox)
        Me.Panel6.Controls.Add(Me.DataPagamentoReceberLabel)
        Me.Panel6.Controls.Add(Me.DataPagamentoReceberTextBox)
        Me.Panel6.Controls.Add(Me.RecebimentoEmReceberLabel)
        Me.Panel6.Controls.Add(Me.RecebimentoEmReceberTextBox)
        Me.Panel6.Controls.Add(Me.ComissaoReceberLabel)
        Me.Panel6.Controls.Add(Me.ComissaoReceberTextBox)
        Me.Panel6.Controls.Add(Me.StatusReceberLabel)
        Me.Panel6.Controls.Add(Me.StatusReceberTextBox)
        Me.Panel6.Controls.Add(Me.DtDeposito1ReceberLabel)
        Me.Panel6.Controls.Add(Me.DtDeposito1ReceberDateTimePicker)
        Me.Panel6.Controls.Add(Me.DtDeposito2ReceberLabel)
        Me.Panel6.Controls.Add(Me.DtDeposito2ReceberDateTimePicker)
        Me.Panel6.Controls.Add(Me.DtCompensaReceberLabel)
        Me.Panel6.Controls.Add(Me.DtCompensaReceberDateTimePicker)
        Me.Panel6.Controls.Add(Me.DtDevolucao1ReceberLabel)
        Me.Panel6.Controls.Add(Me.DtDevolucao1ReceberDateTimePicker)
        Me.Panel6.Controls.Add(Me.DtDevolucao2ReceberLabel)
        Me.Panel6.Controls.Add(Me.DtDevolucao2ReceberDateTimePicker)
        Me.Panel6.Controls.Add(Me.NrGrupoReceberLabel)
        Me.Panel6.Controls.Add(Me.NrGrupoReceberTextBox)
        Me.Panel6.Controls.Add(Me.NrCotaReceberLabel)
        Me.Panel6.Controls.Add(Me.NrCotaReceberTextBox)
        Me.Panel6.Controls.Add(Me.ContratoReceberLabel)
        Me.Panel6.Controls.Add(Me.ContratoReceberTextBox)
        Me.Panel6.Controls.Add(Me.ContaReceberLabel)
        Me.Panel6.Controls.Add(Me.ContaReceberTextBox)
        Me.Panel6.Controls.Add(Me.CodBancoReceberLabel)
        Me.Panel6.Controls.Add(Me.CodBancoReceberTextBox)
        Me.Panel6.Controls.Add(Me.BancoReceberLabel)
        Me.Panel6.Controls.Add(Me.BancoReceberTextBox)
        Me.Panel6.Controls.Add(Me.AgenciaReceberLabel)
        Me.Panel6.Controls.Add(Me.AgenciaReceberTextBox)
        Me.Panel6.Controls.Add(Me.ContaBancReceberLabel)
        Me.Panel6.Controls.Add(Me.ContaBancReceberTextBox)
        Me.Panel6.Controls.Add(Me.NChequeReceberLabel)
        Me.Panel6.Controls.Add(Me.NChequeReceberTextBox)
        Me.Panel6.Controls.Add(Me.EmitenteReceberLabel)
        Me.Panel6.Controls.Add(Me.EmitenteReceberTextBox)
        Me.Panel6.Controls.Add(Me.ObsChequeLabel)
        Me.Panel6.Controls.Add(Me.ObsChequeTextBox)
        Me.Panel6.Controls.Add(Me.DataCobraReceberLabel)
        Me.Panel6.Controls.Add(Me.DataCobraReceberTextBox)
        Me.Panel6.Controls.Add(Me.TipoCobrancaLabel)
        Me.Panel6.Controls.Add(Me.TipoCobrancaTextBox)
        Me.Panel6.Controls.Add(Me.OrigemReceberLabel)
        Me.Panel6.Controls.Add(Me.OrigemReceberTextBox)
        Me.Panel6.Controls.Add(Me.DividaReceberLabel)
        Me.Panel6.Controls.Add(Me.DividaReceberTextBox)
        Me.Panel6.Controls.Add(Me.PedidoVendaReceberLabel)
        Me.Panel6.Controls.Add(Me.PedidoVendaReceberTextBox)
        Me.Panel6.Controls.Add(Me.CodClienteReceberLabel)
        Me.Panel6.Controls.Add(Me.MesesAtrazadosReceberLabel)
        Me.Panel6.Controls.Add(Me.MesesAtrazadosReceberTextBox)
        Me.Panel6.Controls.Add(Me.QuitadaLabel)
        Me.Panel6.Controls.Add(Me.QuitadaCheckBox)
        Me.Panel6.Enabled = False
        Me.Panel6.Location = New System.Drawing.Point(754, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(147, 10)
        Me.Panel6.TabIndex = 244
        '
        'FiscalProdEstoqueCheckBox
        '
        Me.FiscalProdEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "FiscalProdEstoque", True))
        Me.FiscalProdEstoqueCheckBox.Location = New System.Drawing.Point(59, -2)
        Me.FiscalProdEstoqueCheckBox.Name = "FiscalProdEstoqueCheckBox"
        Me.FiscalProdEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.FiscalProdEstoqueCheckBox.TabIndex = 271
        Me.FiscalProdEstoqueCheckBox.Text = "CheckBox1"
        Me.FiscalProdEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ControleReceberTextBox
        '
        Me.ControleReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ControleReceber", True))
        Me.ControleReceberTextBox.Location = New System.Drawing.Point(207, 19)
        Me.ControleReceberTextBox.Name = "ControleReceberTextBox"
        Me.ControleReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ControleReceberTextBox.TabIndex = 1
        '
        'DataEmissaoReceberTextBox
        '
        Me.DataEmissaoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DataEmissaoReceber", True))
        Me.DataEmissaoReceberTextBox.Location = New System.Drawing.Point(207, 48)
        Me.DataEmissaoReceberTextBox.Name = "DataEmissaoReceberTextBox"
        Me.DataEmissaoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DataEmissaoReceberTextBox.TabIndex = 3
        '
        'ClienteReceberTextBox
        '
        Me.ClienteReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ClienteReceber", True))
        Me.ClienteReceberTextBox.Location = New System.Drawing.Point(207, 77)
        Me.ClienteReceberTextBox.Name = "ClienteReceberTextBox"
        Me.ClienteReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ClienteReceberTextBox.TabIndex = 5
        '
        'NumeroDocReceberTextBox
        '
        Me.NumeroDocReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "NumeroDocReceber", True))
        Me.NumeroDocReceberTextBox.Location = New System.Drawing.Point(207, 106)
        Me.NumeroDocReceberTextBox.Name = "NumeroDocReceberTextBox"
        Me.NumeroDocReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NumeroDocReceberTextBox.TabIndex = 7
        '
        'ParcelaReceberTextBox
        '
        Me.ParcelaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ParcelaReceber", True))
        Me.ParcelaReceberTextBox.Location = New System.Drawing.Point(207, 135)
        Me.ParcelaReceberTextBox.Name = "ParcelaReceberTextBox"
        Me.ParcelaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ParcelaReceberTextBox.TabIndex = 9
        '
        'VencimentoReceberTextBox
        '
        Me.VencimentoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "VencimentoReceber", True))
        Me.VencimentoReceberTextBox.Location = New System.Drawing.Point(207, 164)
        Me.VencimentoReceberTextBox.Name = "VencimentoReceberTextBox"
        Me.VencimentoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.VencimentoReceberTextBox.TabIndex = 11
        '
        'DiasReceberTextBox
        '
        Me.DiasReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DiasReceber", True))
        Me.DiasReceberTextBox.Location = New System.Drawing.Point(207, 193)
        Me.DiasReceberTextBox.Name = "DiasReceberTextBox"
        Me.DiasReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DiasReceberTextBox.TabIndex = 13
        '
        'ValorReceberTextBox
        '
        Me.ValorReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ValorReceber", True))
        Me.ValorReceberTextBox.Location = New System.Drawing.Point(207, 222)
        Me.ValorReceberTextBox.Name = "ValorReceberTextBox"
        Me.ValorReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ValorReceberTextBox.TabIndex = 15
        '
        'TotalPagoReceberTextBox
        '
        Me.TotalPagoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "TotalPagoReceber", True))
        Me.TotalPagoReceberTextBox.Location = New System.Drawing.Point(207, 251)
        Me.TotalPagoReceberTextBox.Name = "TotalPagoReceberTextBox"
        Me.TotalPagoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.TotalPagoReceberTextBox.TabIndex = 17
        '
        'ValorDividaReceberTextBox
        '
        Me.ValorDividaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ValorDividaReceber", True))
        Me.ValorDividaReceberTextBox.Location = New System.Drawing.Point(207, 280)
        Me.ValorDividaReceberTextBox.Name = "ValorDividaReceberTextBox"
        Me.ValorDividaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ValorDividaReceberTextBox.TabIndex = 19
        '
        'JurosReceberTextBox
        '
        Me.JurosReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "JurosReceber", True))
        Me.JurosReceberTextBox.Location = New System.Drawing.Point(207, 309)
        Me.JurosReceberTextBox.Name = "JurosReceberTextBox"
        Me.JurosReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.JurosReceberTextBox.TabIndex = 21
        '
        'AcrescimoReceberTextBox
        '
        Me.AcrescimoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "AcrescimoReceber", True))
        Me.AcrescimoReceberTextBox.Location = New System.Drawing.Point(207, 338)
        Me.AcrescimoReceberTextBox.Name = "AcrescimoReceberTextBox"
        Me.AcrescimoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.AcrescimoReceberTextBox.TabIndex = 23
        '
        'DescontoReceberTextBox
        '
        Me.DescontoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DescontoReceber", True))
        Me.DescontoReceberTextBox.Location = New System.Drawing.Point(207, 367)
        Me.DescontoReceberTextBox.Name = "DescontoReceberTextBox"
        Me.DescontoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DescontoReceberTextBox.TabIndex = 25
        '
        'DescontoPercReceberTextBox
        '
        Me.DescontoPercReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DescontoPercReceber", True))
        Me.DescontoPercReceberTextBox.Location = New System.Drawing.Point(207, 396)
        Me.DescontoPercReceberTextBox.Name = "DescontoPercReceberTextBox"
        Me.DescontoPercReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DescontoPercReceberTextBox.TabIndex = 27
        '
        'ValorApagarReceberTextBox
        '
        Me.ValorApagarReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ValorApagarReceber", True))
        Me.ValorApagarReceberTextBox.Location = New System.Drawing.Point(207, 425)
        Me.ValorApagarReceberTextBox.Name = "ValorApagarReceberTextBox"
        Me.ValorApagarReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ValorApagarReceberTextBox.TabIndex = 29
        '
        'TipoDocReceberTextBox
        '
        Me.TipoDocReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "TipoDocReceber", True))
        Me.TipoDocReceberTextBox.Location = New System.Drawing.Point(207, 454)
        Me.TipoDocReceberTextBox.Name = "TipoDocReceberTextBox"
        Me.TipoDocReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.TipoDocReceberTextBox.TabIndex = 31
        '
        'HaverReceberTextBox
        '
        Me.HaverReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "HaverReceber", True))
        Me.HaverReceberTextBox.Location = New System.Drawing.Point(207, 483)
        Me.HaverReceberTextBox.Name = "HaverReceberTextBox"
        Me.HaverReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.HaverReceberTextBox.TabIndex = 33
        '
        'CobrancaReceberTextBox
        '
        Me.CobrancaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "CobrancaReceber", True))
        Me.CobrancaReceberTextBox.Location = New System.Drawing.Point(207, 512)
        Me.CobrancaReceberTextBox.Name = "CobrancaReceberTextBox"
        Me.CobrancaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CobrancaReceberTextBox.TabIndex = 35
        '
        'DescontoMaxValorReceberTextBox
        '
        Me.DescontoMaxValorReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DescontoMaxValorReceber", True))
        Me.DescontoMaxValorReceberTextBox.Location = New System.Drawing.Point(207, 541)
        Me.DescontoMaxValorReceberTextBox.Name = "DescontoMaxValorReceberTextBox"
        Me.DescontoMaxValorReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DescontoMaxValorReceberTextBox.TabIndex = 37
        '
        'DescontoMaxPercReceberTextBox
        '
        Me.DescontoMaxPercReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DescontoMaxPercReceber", True))
        Me.DescontoMaxPercReceberTextBox.Location = New System.Drawing.Point(207, 570)
        Me.DescontoMaxPercReceberTextBox.Name = "DescontoMaxPercReceberTextBox"
        Me.DescontoMaxPercReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DescontoMaxPercReceberTextBox.TabIndex = 39
        '
        'VendedorReceberTextBox
        '
        Me.VendedorReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "VendedorReceber", True))
        Me.VendedorReceberTextBox.Location = New System.Drawing.Point(207, 599)
        Me.VendedorReceberTextBox.Name = "VendedorReceberTextBox"
        Me.VendedorReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.VendedorReceberTextBox.TabIndex = 41
        '
        'ValorFaturaReceberTextBox
        '
        Me.ValorFaturaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ValorFaturaReceber", True))
        Me.ValorFaturaReceberTextBox.Location = New System.Drawing.Point(207, 628)
        Me.ValorFaturaReceberTextBox.Name = "ValorFaturaReceberTextBox"
        Me.ValorFaturaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ValorFaturaReceberTextBox.TabIndex = 43
        '
        'CaixaReceberTextBox
        '
        Me.CaixaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "CaixaReceber", True))
        Me.CaixaReceberTextBox.Location = New System.Drawing.Point(207, 657)
        Me.CaixaReceberTextBox.Name = "CaixaReceberTextBox"
        Me.CaixaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CaixaReceberTextBox.TabIndex = 45
        '
        'UsuarioReceberTextBox
        '
        Me.UsuarioReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "UsuarioReceber", True))
        Me.UsuarioReceberTextBox.Location = New System.Drawing.Point(207, 686)
        Me.UsuarioReceberTextBox.Name = "UsuarioReceberTextBox"
        Me.UsuarioReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.UsuarioReceberTextBox.TabIndex = 47
        '
        'ComputadorReceberTextBox
        '
        Me.ComputadorReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ComputadorReceber", True))
        Me.ComputadorReceberTextBox.Location = New System.Drawing.Point(207, 715)
        Me.ComputadorReceberTextBox.Name = "ComputadorReceberTextBox"
        Me.ComputadorReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ComputadorReceberTextBox.TabIndex = 49
        '
        'DataPagamentoReceberTextBox
        '
        Me.DataPagamentoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DataPagamentoReceber", True))
        Me.DataPagamentoReceberTextBox.Location = New System.Drawing.Point(207, 744)
        Me.DataPagamentoReceberTextBox.Name = "DataPagamentoReceberTextBox"
        Me.DataPagamentoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DataPagamentoReceberTextBox.TabIndex = 51
        '
        'RecebimentoEmReceberTextBox
        '
        Me.RecebimentoEmReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "RecebimentoEmReceber", True))
        Me.RecebimentoEmReceberTextBox.Location = New System.Drawing.Point(207, 773)
        Me.RecebimentoEmReceberTextBox.Name = "RecebimentoEmReceberTextBox"
        Me.RecebimentoEmReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.RecebimentoEmReceberTextBox.TabIndex = 53
        '
        'ComissaoReceberTextBox
        '
        Me.ComissaoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ComissaoReceber", True))
        Me.ComissaoReceberTextBox.Location = New System.Drawing.Point(207, 802)
        Me.ComissaoReceberTextBox.Name = "ComissaoReceberTextBox"
        Me.ComissaoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ComissaoReceberTextBox.TabIndex = 55
        '
        'StatusReceberTextBox
        '
        Me.StatusReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "StatusReceber", True))
        Me.StatusReceberTextBox.Location = New System.Drawing.Point(207, 831)
        Me.StatusReceberTextBox.Name = "StatusReceberTextBox"
        Me.StatusReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.StatusReceberTextBox.TabIndex = 57
        '
        'DtDeposito1ReceberDateTimePicker
        '
        Me.DtDeposito1ReceberDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_RECEBERBindingSource, "DtDeposito1Receber", True))
        Me.DtDeposito1ReceberDateTimePicker.Location = New System.Drawing.Point(207, 860)
        Me.DtDeposito1ReceberDateTimePicker.Name = "DtDeposito1ReceberDateTimePicker"
        Me.DtDeposito1ReceberDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DtDeposito1ReceberDateTimePicker.TabIndex = 59
        '
        'DtDeposito2ReceberDateTimePicker
        '
        Me.DtDeposito2ReceberDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_RECEBERBindingSource, "DtDeposito2Receber", True))
        Me.DtDeposito2ReceberDateTimePicker.Location = New System.Drawing.Point(207, 889)
        Me.DtDeposito2ReceberDateTimePicker.Name = "DtDeposito2ReceberDateTimePicker"
        Me.DtDeposito2ReceberDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DtDeposito2ReceberDateTimePicker.TabIndex = 61
        '
        'DtCompensaReceberDateTimePicker
        '
        Me.DtCompensaReceberDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_RECEBERBindingSource, "DtCompensaReceber", True))
        Me.DtCompensaReceberDateTimePicker.Location = New System.Drawing.Point(207, 918)
        Me.DtCompensaReceberDateTimePicker.Name = "DtCompensaReceberDateTimePicker"
        Me.DtCompensaReceberDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DtCompensaReceberDateTimePicker.TabIndex = 63
        '
        'DtDevolucao1ReceberDateTimePicker
        '
        Me.DtDevolucao1ReceberDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_RECEBERBindingSource, "DtDevolucao1Receber", True))
        Me.DtDevolucao1ReceberDateTimePicker.Location = New System.Drawing.Point(207, 947)
        Me.DtDevolucao1ReceberDateTimePicker.Name = "DtDevolucao1ReceberDateTimePicker"
        Me.DtDevolucao1ReceberDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DtDevolucao1ReceberDateTimePicker.TabIndex = 65
        '
        'DtDevolucao2ReceberDateTimePicker
        '
        Me.DtDevolucao2ReceberDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_RECEBERBindingSource, "DtDevolucao2Receber", True))
        Me.DtDevolucao2ReceberDateTimePicker.Location = New System.Drawing.Point(207, 976)
        Me.DtDevolucao2ReceberDateTimePicker.Name = "DtDevolucao2ReceberDateTimePicker"
        Me.DtDevolucao2ReceberDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DtDevolucao2ReceberDateTimePicker.TabIndex = 67
        '
        'NrGrupoReceberTextBox
        '
        Me.NrGrupoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "NrGrupoReceber", True))
        Me.NrGrupoReceberTextBox.Location = New System.Drawing.Point(207, 1005)
        Me.NrGrupoReceberTextBox.Name = "NrGrupoReceberTextBox"
        Me.NrGrupoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NrGrupoReceberTextBox.TabIndex = 69
        '
        'NrCotaReceberTextBox
        '
        Me.NrCotaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "NrCotaReceber", True))
        Me.NrCotaReceberTextBox.Location = New System.Drawing.Point(207, 1034)
        Me.NrCotaReceberTextBox.Name = "NrCotaReceberTextBox"
        Me.NrCotaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NrCotaReceberTextBox.TabIndex = 71
        '
        'ContratoReceberTextBox
        '
        Me.ContratoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ContratoReceber", True))
        Me.ContratoReceberTextBox.Location = New System.Drawing.Point(207, 1063)
        Me.ContratoReceberTextBox.Name = "ContratoReceberTextBox"
        Me.ContratoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ContratoReceberTextBox.TabIndex = 73
        '
        'ContaReceberTextBox
        '
        Me.ContaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ContaReceber", True))
        Me.ContaReceberTextBox.Location = New System.Drawing.Point(207, 1092)
        Me.ContaReceberTextBox.Name = "ContaReceberTextBox"
        Me.ContaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ContaReceberTextBox.TabIndex = 75
        '
        'CodBancoReceberTextBox
        '
        Me.CodBancoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "CodBancoReceber", True))
        Me.CodBancoReceberTextBox.Location = New System.Drawing.Point(207, 1121)
        Me.CodBancoReceberTextBox.Name = "CodBancoReceberTextBox"
        Me.CodBancoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CodBancoReceberTextBox.TabIndex = 77
        '
        'BancoReceberTextBox
        '
        Me.BancoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "BancoReceber", True))
        Me.BancoReceberTextBox.Location = New System.Drawing.Point(207, 1150)
        Me.BancoReceberTextBox.Name = "BancoReceberTextBox"
        Me.BancoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.BancoReceberTextBox.TabIndex = 79
        '
        'AgenciaReceberTextBox
        '
        Me.AgenciaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "AgenciaReceber", True))
        Me.AgenciaReceberTextBox.Location = New System.Drawing.Point(207, 1179)
        Me.AgenciaReceberTextBox.Name = "AgenciaReceberTextBox"
        Me.AgenciaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.AgenciaReceberTextBox.TabIndex = 81
        '
        'ContaBancReceberTextBox
        '
        Me.ContaBancReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ContaBancReceber", True))
        Me.ContaBancReceberTextBox.Location = New System.Drawing.Point(207, 1208)
        Me.ContaBancReceberTextBox.Name = "ContaBancReceberTextBox"
        Me.ContaBancReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ContaBancReceberTextBox.TabIndex = 83
        '
        'NChequeReceberTextBox
        '
        Me.NChequeReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "nChequeReceber", True))
        Me.NChequeReceberTextBox.Location = New System.Drawing.Point(207, 1237)
        Me.NChequeReceberTextBox.Name = "NChequeReceberTextBox"
        Me.NChequeReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NChequeReceberTextBox.TabIndex = 85
        '
        'EmitenteReceberTextBox
        '
        Me.EmitenteReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "EmitenteReceber", True))
        Me.EmitenteReceberTextBox.Location = New System.Drawing.Point(207, 1266)
        Me.EmitenteReceberTextBox.Name = "EmitenteReceberTextBox"
        Me.EmitenteReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.EmitenteReceberTextBox.TabIndex = 87
        '
        'ObsChequeTextBox
        '
        Me.ObsChequeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ObsCheque", True))
        Me.ObsChequeTextBox.Location = New System.Drawing.Point(207, 1295)
        Me.ObsChequeTextBox.Name = "ObsChequeTextBox"
        Me.ObsChequeTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ObsChequeTextBox.TabIndex = 89
    End Sub


End Class
