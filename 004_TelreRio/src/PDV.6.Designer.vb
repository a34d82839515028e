Partial Class PDV
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.PrVendaVarejo2EstoqueTextBox.Location = New System.Drawing.Point(260, 1360)
        Me.PrVendaVarejo2EstoqueTextBox.Name = "PrVendaVarejo2EstoqueTextBox"
        Me.PrVendaVarejo2EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrVendaVarejo2EstoqueTextBox.TabIndex = 91
        '
        'PrVendaVarejo3EstoqueTextBox
        '
        Me.PrVendaVarejo3EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaVarejo3Estoque", True))
        Me.PrVendaVarejo3EstoqueTextBox.Location = New System.Drawing.Point(260, 1389)
        Me.PrVendaVarejo3EstoqueTextBox.Name = "PrVendaVarejo3EstoqueTextBox"
        Me.PrVendaVarejo3EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrVendaVarejo3EstoqueTextBox.TabIndex = 93
        '
        'PrVendaVarejo4EstoqueTextBox
        '
        Me.PrVendaVarejo4EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaVarejo4Estoque", True))
        Me.PrVendaVarejo4EstoqueTextBox.Location = New System.Drawing.Point(260, 1418)
        Me.PrVendaVarejo4EstoqueTextBox.Name = "PrVendaVarejo4EstoqueTextBox"
        Me.PrVendaVarejo4EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrVendaVarejo4EstoqueTextBox.TabIndex = 95
        '
        'PercMargem1AtacEstoqueTextBox
        '
        Me.PercMargem1AtacEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem1AtacEstoque", True))
        Me.PercMargem1AtacEstoqueTextBox.Location = New System.Drawing.Point(260, 1447)
        Me.PercMargem1AtacEstoqueTextBox.Name = "PercMargem1AtacEstoqueTextBox"
        Me.PercMargem1AtacEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PercMargem1AtacEstoqueTextBox.TabIndex = 97
        '
        'PercMargem2AtacEstoqueTextBox
        '
        Me.PercMargem2AtacEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem2AtacEstoque", True))
        Me.PercMargem2AtacEstoqueTextBox.Location = New System.Drawing.Point(260, 1476)
        Me.PercMargem2AtacEstoqueTextBox.Name = "PercMargem2AtacEstoqueTextBox"
        Me.PercMargem2AtacEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PercMargem2AtacEstoqueTextBox.TabIndex = 99
        '
        'PercMargem3AtacEstoqueTextBox
        '
        Me.PercMargem3AtacEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem3AtacEstoque", True))
        Me.PercMargem3AtacEstoqueTextBox.Location = New System.Drawing.Point(260, 1505)
        Me.PercMargem3AtacEstoqueTextBox.Name = "PercMargem3AtacEstoqueTextBox"
        Me.PercMargem3AtacEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PercMargem3AtacEstoqueTextBox.TabIndex = 101
        '
        'PercMargem4AtacEstoqueTextBox
        '
        Me.PercMargem4AtacEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem4AtacEstoque", True))
        Me.PercMargem4AtacEstoqueTextBox.Location = New System.Drawing.Point(260, 1534)
        Me.PercMargem4AtacEstoqueTextBox.Name = "PercMargem4AtacEstoqueTextBox"
        Me.PercMargem4AtacEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PercMargem4AtacEstoqueTextBox.TabIndex = 103
        '
        'PrVendaAtac1EstoqueTextBox
        '
        Me.PrVendaAtac1EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaAtac1Estoque", True))
        Me.PrVendaAtac1EstoqueTextBox.Location = New System.Drawing.Point(260, 1563)
        Me.PrVendaAtac1EstoqueTextBox.Name = "PrVendaAtac1EstoqueTextBox"
        Me.PrVendaAtac1EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrVendaAtac1EstoqueTextBox.TabIndex = 105
        '
        'PrVendaAtac2EstoqueTextBox
        '
        Me.PrVendaAtac2EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaAtac2Estoque", True))
        Me.PrVendaAtac2EstoqueTextBox.Location = New System.Drawing.Point(260, 1592)
        Me.PrVendaAtac2EstoqueTextBox.Name = "PrVendaAtac2EstoqueTextBox"
        Me.PrVendaAtac2EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrVendaAtac2EstoqueTextBox.TabIndex = 107
        '
        'PrVendaAtac3EstoqueTextBox
        '
        Me.PrVendaAtac3EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaAtac3Estoque", True))
        Me.PrVendaAtac3EstoqueTextBox.Location = New System.Drawing.Point(260, 1621)
        Me.PrVendaAtac3EstoqueTextBox.Name = "PrVendaAtac3EstoqueTextBox"
        Me.PrVendaAtac3EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrVendaAtac3EstoqueTextBox.TabIndex = 109
        '
        'PrVendaAtac4EstoqueTextBox
        '
        Me.PrVendaAtac4EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaAtac4Estoque", True))
        Me.PrVendaAtac4EstoqueTextBox.Location = New System.Drawing.Point(260, 1650)
        Me.PrVendaAtac4EstoqueTextBox.Name = "PrVendaAtac4EstoqueTextBox"
        Me.PrVendaAtac4EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrVendaAtac4EstoqueTextBox.TabIndex = 111
        '
        'PerMargemMedioEstoqueTextBox
        '
        Me.PerMargemMedioEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PerMargemMedioEstoque", True))
        Me.PerMargemMedioEstoqueTextBox.Location = New System.Drawing.Point(260, 1679)
        Me.PerMargemMedioEstoqueTextBox.Name = "PerMargemMedioEstoqueTextBox"
        Me.PerMargemMedioEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PerMargemMedioEstoqueTextBox.TabIndex = 113
        '
        'PrVendaMedioEstoqueTextBox
        '
        Me.PrVendaMedioEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaMedioEstoque", True))
        Me.PrVendaMedioEstoqueTextBox.Location = New System.Drawing.Point(260, 1708)
        Me.PrVendaMedioEstoqueTextBox.Name = "PrVendaMedioEstoqueTextBox"
        Me.PrVendaMedioEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrVendaMedioEstoqueTextBox.TabIndex = 115
        '
        'PrFracaoEmbalagemEstoqueTextBox
        '
        Me.PrFracaoEmbalagemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrFracaoEmbalagemEstoque", True))
        Me.PrFracaoEmbalagemEstoqueTextBox.Location = New System.Drawing.Point(260, 1737)
        Me.PrFracaoEmbalagemEstoqueTextBox.Name = "PrFracaoEmbalagemEstoqueTextBox"
        Me.PrFracaoEmbalagemEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrFracaoEmbalagemEstoqueTextBox.TabIndex = 117
        '
        'PrTotFracaoEmbalagemEstoqueTextBox
        '
        Me.PrTotFracaoEmbalagemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrTotFracaoEmbalagemEstoque", True))
        Me.PrTotFracaoEmbalagemEstoqueTextBox.Location = New System.Drawing.Point(260, 1766)
        Me.PrTotFracaoEmbalagemEstoqueTextBox.Name = "PrTotFracaoEmbalagemEstoqueTextBox"
        Me.PrTotFracaoEmbalagemEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrTotFracaoEmbalagemEstoqueTextBox.TabIndex = 119
        '
        'ComisaoPercEstoqueTextBox
        '
        Me.ComisaoPercEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ComisaoPercEstoque", True))
        Me.ComisaoPercEstoqueTextBox.Location = New System.Drawing.Point(260, 1795)
        Me.ComisaoPercEstoqueTextBox.Name = "ComisaoPercEstoqueTextBox"
        Me.ComisaoPercEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ComisaoPercEstoqueTextBox.TabIndex = 121
        '
        'ComisaoVlFxEstoqueTextBox
        '
        Me.ComisaoVlFxEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ComisaoVlFxEstoque", True))
        Me.ComisaoVlFxEstoqueTextBox.Location = New System.Drawing.Point(260, 1824)
        Me.ComisaoVlFxEstoqueTextBox.Name = "ComisaoVlFxEstoqueTextBox"
        Me.ComisaoVlFxEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ComisaoVlFxEstoqueTextBox.TabIndex = 123
        '
        'DescPromocionalEstoqueTextBox
        '
        Me.DescPromocionalEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DescPromocionalEstoque", True))
        Me.DescPromocionalEstoqueTextBox.Location = New System.Drawing.Point(260, 1853)
        Me.DescPromocionalEstoqueTextBox.Name = "DescPromocionalEstoqueTextBox"
        Me.DescPromocionalEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DescPromocionalEstoqueTextBox.TabIndex = 125
        '
        'VasioVsEstoqueTextBox
        '
        Me.VasioVsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "VasioVsEstoque", True))
        Me.VasioVsEstoqueTextBox.Location = New System.Drawing.Point(260, 1882)
        Me.VasioVsEstoqueTextBox.Name = "VasioVsEstoqueTextBox"
        Me.VasioVsEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VasioVsEstoqueTextBox.TabIndex = 127
        '
        'CheioVsEstoqueTextBox
        '
        Me.CheioVsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CheioVsEstoque", True))
        Me.CheioVsEstoqueTextBox.Location = New System.Drawing.Point(260, 1911)
        Me.CheioVsEstoqueTextBox.Name = "CheioVsEstoqueTextBox"
        Me.CheioVsEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CheioVsEstoqueTextBox.TabIndex = 129
        '
        'TotalVsEstoqueTextBox
        '
        Me.TotalVsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "TotalVsEstoque", True))
        Me.TotalVsEstoqueTextBox.Location = New System.Drawing.Point(260, 1940)
        Me.TotalVsEstoqueTextBox.Name = "TotalVsEstoqueTextBox"
        Me.TotalVsEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.TotalVsEstoqueTextBox.TabIndex = 131
        '
        'OrigemTrbEstoqueTextBox
        '
        Me.OrigemTrbEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "OrigemTrbEstoque", True))
        Me.OrigemTrbEstoqueTextBox.Location = New System.Drawing.Point(260, 1969)
        Me.OrigemTrbEstoqueTextBox.Name = "OrigemTrbEstoqueTextBox"
        Me.OrigemTrbEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.OrigemTrbEstoqueTextBox.TabIndex = 133
        '
        'CFOPSaidaPdEstoqueTextBox
        '
        Me.CFOPSaidaPdEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CFOPSaidaPdEstoque", True))
        Me.CFOPSaidaPdEstoqueTextBox.Location = New System.Drawing.Point(260, 1998)
        Me.CFOPSaidaPdEstoqueTextBox.Name = "CFOPSaidaPdEstoqueTextBox"
        Me.CFOPSaidaPdEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CFOPSaidaPdEstoqueTextBox.TabIndex = 135
        '
        'CFOPEntraPdEstoqueTextBox
        '
        Me.CFOPEntraPdEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CFOPEntraPdEstoque", True))
        Me.CFOPEntraPdEstoqueTextBox.Location = New System.Drawing.Point(260, 2027)
        Me.CFOPEntraPdEstoqueTextBox.Name = "CFOPEntraPdEstoqueTextBox"
        Me.CFOPEntraPdEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CFOPEntraPdEstoqueTextBox.TabIndex = 137
        '
        'SituacaoTrbEstoqueTextBox
        '
        Me.SituacaoTrbEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbEstoque", True))
        Me.SituacaoTrbEstoqueTextBox.Location = New System.Drawing.Point(260, 2056)
        Me.SituacaoTrbEstoqueTextBox.Name = "SituacaoTrbEstoqueTextBox"
        Me.SituacaoTrbEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SituacaoTrbEstoqueTextBox.TabIndex = 139
        '
        'AliquotaICMSEstoqueTextBox
        '
        Me.AliquotaICMSEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliquotaICMSEstoque", True))
        Me.AliquotaICMSEstoqueTextBox.Location = New System.Drawing.Point(260, 2085)
        Me.AliquotaICMSEstoqueTextBox.Name = "AliquotaICMSEstoqueTextBox"
        Me.AliquotaICMSEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.AliquotaICMSEstoqueTextBox.TabIndex = 141
        '
        'PercRedBcICMSEstoqueTextBox
        '
        Me.PercRedBcICMSEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercRedBcICMSEstoque", True))
        Me.PercRedBcICMSEstoqueTextBox.Location = New System.Drawing.Point(260, 2114)
        Me.PercRedBcICMSEstoqueTextBox.Name = "PercRedBcICMSEstoqueTextBox"
        Me.PercRedBcICMSEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PercRedBcICMSEstoqueTextBox.TabIndex = 143
        '
        'AliquotaMVAEstoqueTextBox
        '
        Me.AliquotaMVAEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliquotaMVAEstoque", True))
        Me.AliquotaMVAEstoqueTextBox.Location = New System.Drawing.Point(260, 2143)
        Me.AliquotaMVAEstoqueTextBox.Name = "AliquotaMVAEstoqueTextBox"
        Me.AliquotaMVAEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.AliquotaMVAEstoqueTextBox.TabIndex = 145
        '
        'NCMSHEstoqueTextBox
        '
        Me.NCMSHEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "NCMSHEstoque", True))
        Me.NCMSHEstoqueTextBox.Location = New System.Drawing.Point(260, 2172)
        Me.NCMSHEstoqueTextBox.Name = "NCMSHEstoqueTextBox"
        Me.NCMSHEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.NCMSHEstoqueTextBox.TabIndex = 147
        '
        'CESTEstoqueTextBox
        '
        Me.CESTEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CESTEstoque", True))
        Me.CESTEstoqueTextBox.Location = New System.Drawing.Point(260, 2201)
        Me.CESTEstoqueTextBox.Name = "CESTEstoqueTextBox"
        Me.CESTEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CESTEstoqueTextBox.TabIndex = 149
        '
        'OrigemNomeEstoqueTextBox
        '
        Me.OrigemNomeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "OrigemNomeEstoque", True))
        Me.OrigemNomeEstoqueTextBox.Location = New System.Drawing.Point(260, 2230)
        Me.OrigemNomeEstoqueTextBox.Name = "OrigemNomeEstoqueTextBox"
        Me.OrigemNomeEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.OrigemNomeEstoqueTextBox.TabIndex = 151
        '
        'CFOPSaidaNomeEstoqueTextBox
        '
        Me.CFOPSaidaNomeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CFOPSaidaNomeEstoque", True))
        Me.CFOPSaidaNomeEstoqueTextBox.Location = New System.Drawing.Point(260, 2259)
        Me.CFOPSaidaNomeEstoqueTextBox.Name = "CFOPSaidaNomeEstoqueTextBox"
        Me.CFOPSaidaNomeEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CFOPSaidaNomeEstoqueTextBox.TabIndex = 153
        '
        'CFOPEntraNomeEstoqueTextBox
        '
        Me.CFOPEntraNomeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CFOPEntraNomeEstoque", True))
        Me.CFOPEntraNomeEstoqueTextBox.Location = New System.Drawing.Point(260, 2288)
        Me.CFOPEntraNomeEstoqueTextBox.Name = "CFOPEntraNomeEstoqueTextBox"
        Me.CFOPEntraNomeEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CFOPEntraNomeEstoqueTextBox.TabIndex = 155
        '
        'SituacaoTrbNomeEstoqueTextBox
        '
        Me.SituacaoTrbNomeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbNomeEstoque", True))
        Me.SituacaoTrbNomeEstoqueTextBox.Location = New System.Drawing.Point(260, 2317)
        Me.SituacaoTrbNomeEstoqueTextBox.Name = "SituacaoTrbNomeEstoqueTextBox"
        Me.SituacaoTrbNomeEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SituacaoTrbNomeEstoqueTextBox.TabIndex = 157
        '
        'FixaAliqInternaBitEstoqueCheckBox
        '
        Me.FixaAliqInternaBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "FixaAliqInternaBitEstoque", True))
        Me.FixaAliqInternaBitEstoqueCheckBox.Location = New System.Drawing.Point(260, 2346)
        Me.FixaAliqInternaBitEstoqueCheckBox.Name = "FixaAliqInternaBitEstoqueCheckBox"
        Me.FixaAliqInternaBitEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.FixaAliqInternaBitEstoqueCheckBox.TabIndex = 159
        Me.FixaAliqInternaBitEstoqueCheckBox.Text = "CheckBox1"
        Me.FixaAliqInternaBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'FixaOrigemInternaBitEstoqueCheckBox
        '
        Me.FixaOrigemInternaBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "FixaOrigemInternaBitEstoque", True))
        Me.FixaOrigemInternaBitEstoqueCheckBox.Location = New System.Drawing.Point(260, 2376)
        Me.FixaOrigemInternaBitEstoqueCheckBox.Name = "FixaOrigemInternaBitEstoqueCheckBox"
        Me.FixaOrigemInternaBitEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.FixaOrigemInternaBitEstoqueCheckBox.TabIndex = 161
        Me.FixaOrigemInternaBitEstoqueCheckBox.Text = "CheckBox1"
        Me.FixaOrigemInternaBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ModBaseCalcICMSEstoqueTextBox
        '
        Me.ModBaseCalcICMSEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ModBaseCalcICMSEstoque", True))
        Me.ModBaseCalcICMSEstoqueTextBox.Location = New System.Drawing.Point(260, 2406)
        Me.ModBaseCalcICMSEstoqueTextBox.Name = "ModBaseCalcICMSEstoqueTextBox"
        Me.ModBaseCalcICMSEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ModBaseCalcICMSEstoqueTextBox.TabIndex = 163
        '
        'ModBaseCalcICMSSTEstoqueTextBox
        '
        Me.ModBaseCalcICMSSTEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ModBaseCalcICMSSTEstoque", True))
        Me.ModBaseCalcICMSSTEstoqueTextBox.Location = New System.Drawing.Point(260, 2435)
        Me.ModBaseCalcICMSSTEstoqueTextBox.Name = "ModBaseCalcICMSSTEstoqueTextBox"
        Me.ModBaseCalcICMSSTEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ModBaseCalcICMSSTEstoqueTextBox.TabIndex = 165
        '
        'AliqIPiEstoqueTextBox
        '
        Me.AliqIPiEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliqIPiEstoque", True))
        Me.AliqIPiEstoqueTextBox.Location = New System.Drawing.Point(260, 2464)
        Me.AliqIPiEstoqueTextBox.Name = "AliqIPiEstoqueTextBox"
        Me.AliqIPiEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.AliqIPiEstoqueTextBox.TabIndex = 167
        '
        'CodIPiEstoqueTextBox
        '
        Me.CodIPiEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodIPiEstoque", True))
        Me.CodIPiEstoqueTextBox.Location = New System.Drawing.Point(260, 2493)
        Me.CodIPiEstoqueTextBox.Name = "CodIPiEstoqueTextBox"
        Me.CodIPiEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodIPiEstoqueTextBox.TabIndex = 169
        '
        'CSTICMSEstoqueTextBox
        '
        Me.CSTICMSEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CSTICMSEstoque", True))
        Me.CSTICMSEstoqueTextBox.Location = New System.Drawing.Point(260, 2522)
        Me.CSTICMSEstoqueTextBox.Name = "CSTICMSEstoqueTextBox"
        Me.CSTICMSEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CSTICMSEstoqueTextBox.TabIndex = 171
        '
        'TaxaEstoqueTextBox
        '
        Me.TaxaEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "TaxaEstoque", True))
        Me.TaxaEstoqueTextBox.Location = New System.Drawing.Point(260, 2551)
        Me.TaxaEstoqueTextBox.Name = "TaxaEstoqueTextBox"
        Me.TaxaEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.TaxaEstoqueTextBox.TabIndex = 173
        '
        'SituacaoTrbIPiEstoqueTextBox
        '
        Me.SituacaoTrbIPiEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbIPiEstoque", True))
        Me.SituacaoTrbIPiEstoqueTextBox.Location = New System.Drawing.Point(260, 2580)
        Me.SituacaoTrbIPiEstoqueTextBox.Name = "SituacaoTrbIPiEstoqueTextBox"
        Me.SituacaoTrbIPiEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SituacaoTrbIPiEstoqueTextBox.TabIndex = 175
        '
        'AliquotaIPiPercEstoqueTextBox
        '
        Me.AliquotaIPiPercEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliquotaIPiPercEstoque", True))
        Me.AliquotaIPiPercEstoqueTextBox.Location = New System.Drawing.Point(260, 2609)
        Me.AliquotaIPiPercEstoqueTextBox.Name = "AliquotaIPiPercEstoqueTextBox"
        Me.AliquotaIPiPercEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.AliquotaIPiPercEstoqueTextBox.TabIndex = 177
        '
        'SituacaoTrbPIsEstoqueTextBox
        '
        Me.SituacaoTrbPIsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbPIsEstoque", True))
        Me.SituacaoTrbPIsEstoqueTextBox.Location = New System.Drawing.Point(260, 2638)
        Me.SituacaoTrbPIsEstoqueTextBox.Name = "SituacaoTrbPIsEstoqueTextBox"
        Me.SituacaoTrbPIsEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SituacaoTrbPIsEstoqueTextBox.TabIndex = 179
        '
        'AliquotaPIsPercEstoqueTextBox
        '
        Me.AliquotaPIsPercEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliquotaPIsPercEstoque", True))
        Me.AliquotaPIsPercEstoqueTextBox.Location = New System.Drawing.Point(260, 2667)
        Me.AliquotaPIsPercEstoqueTextBox.Name = "AliquotaPIsPercEstoqueTextBox"
        Me.AliquotaPIsPercEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.AliquotaPIsPercEstoqueTextBox.TabIndex = 181
        '
        'SituacaoTrbConfinsEstoqueTextBox
        '
        Me.SituacaoTrbConfinsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbConfinsEstoque", True))
        Me.SituacaoTrbConfinsEstoqueTextBox.Location = New System.Drawing.Point(260, 2696)
        Me.SituacaoTrbConfinsEstoqueTextBox.Name = "SituacaoTrbConfinsEstoqueTextBox"
        Me.SituacaoTrbConfinsEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SituacaoTrbConfinsEstoqueTextBox.TabIndex = 183
        '
        'AliquotaConfinPercEstoqueTextBox
        '
        Me.AliquotaConfinPercEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "AliquotaConfinPercEstoque", True))
        Me.AliquotaConfinPercEstoqueTextBox.Location = New System.Drawing.Point(260, 2725)
        Me.AliquotaConfinPercEstoqueTextBox.Name = "AliquotaConfinPercEstoqueTextBox"
        Me.AliquotaConfinPercEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.AliquotaConfinPercEstoqueTextBox.TabIndex = 185
        '
        'TipoItemEstoqueTextBox
        '
        Me.TipoItemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "TipoItemEstoque", True))
        Me.TipoItemEstoqueTextBox.Location = New System.Drawing.Point(260, 2754)
        Me.TipoItemEstoqueTextBox.Name = "TipoItemEstoqueTextBox"
        Me.TipoItemEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.TipoItemEstoqueTextBox.TabIndex = 187
        '
        'SituacaoItemEstoqueTextBox
        '
        Me.SituacaoItemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoItemEstoque", True))
        Me.SituacaoItemEstoqueTextBox.Location = New System.Drawing.Point(260, 2783)
        Me.SituacaoItemEstoqueTextBox.Name = "SituacaoItemEstoqueTextBox"
        Me.SituacaoItemEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SituacaoItemEstoqueTextBox.TabIndex = 189
        '
        'CodContabilNumEstoqueTextBox
        '
        Me.CodContabilNumEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodContabilNumEstoque", True))
        Me.CodContabilNumEstoqueTextBox.Location = New System.Drawing.Point(260, 2812)
        Me.CodContabilNumEstoqueTextBox.Name = "CodContabilNumEstoqueTextBox"
        Me.CodContabilNumEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodContabilNumEstoqueTextBox.TabIndex = 191
        '
        'CodContaNomeEstoqueTextBox
        '
        Me.CodContaNomeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodContaNomeEstoque", True))
        Me.CodContaNomeEstoqueTextBox.Location = New System.Drawing.Point(260, 2841)
        Me.CodContaNomeEstoqueTextBox.Name = "CodContaNomeEstoqueTextBox"
        Me.CodContaNomeEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodContaNomeEstoqueTextBox.TabIndex = 193
        '
        'ServicoBitEstoqueCheckBox
        '
        Me.ServicoBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "ServicoBitEstoque", True))
        Me.ServicoBitEstoqueCheckBox.Location = New System.Drawing.Point(260, 2870)
        Me.ServicoBitEstoqueCheckBox.Name = "ServicoBitEstoqueCheckBox"
        Me.ServicoBitEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.ServicoBitEstoqueCheckBox.TabIndex = 195
        Me.ServicoBitEstoqueCheckBox.Text = "CheckBox1"
        Me.ServicoBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'InativoBitEstoqueCheckBox
        '
        Me.InativoBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "InativoBitEstoque", True))
        Me.InativoBitEstoqueCheckBox.Location = New System.Drawing.Point(260, 2900)
        Me.InativoBitEstoqueCheckBox.Name = "InativoBitEstoqueCheckBox"
        Me.InativoBitEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.InativoBitEstoqueCheckBox.TabIndex = 197
        Me.InativoBitEstoqueCheckBox.Text = "CheckBox1"
        Me.InativoBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'GradProdutosBitEstoqueCheckBox
        '
        Me.GradProdutosBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "GradProdutosBitEstoque", True))
        Me.GradProdutosBitEstoqueCheckBox.Location = New System.Drawing.Point(260, 2930)
        Me.GradProdutosBitEstoqueCheckBox.Name = "GradProdutosBitEstoqueCheckBox"
        Me.GradProdutosBitEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.GradProdutosBitEstoqueCheckBox.TabIndex = 199
        Me.GradProdutosBitEstoqueCheckBox.Text = "CheckBox1"
        Me.GradProdutosBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ItemFracionadoBitEstoqueCheckBox
        '
        Me.ItemFracionadoBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "ItemFracionadoBitEstoque", True))
        Me.ItemFracionadoBitEstoqueCheckBox.Location = New System.Drawing.Point(260, 2960)
        Me.ItemFracionadoBitEstoqueCheckBox.Name = "ItemFracionadoBitEstoqueCheckBox"
        Me.ItemFracionadoBitEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.ItemFracionadoBitEstoqueCheckBox.TabIndex = 201
        Me.ItemFracionadoBitEstoqueCheckBox.Text = "CheckBox1"
        Me.ItemFracionadoBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ItemEtiquetaBitBalancaEstoqueCheckBox
        '
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "ItemEtiquetaBitBalancaEstoque", True))
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.Location = New System.Drawing.Point(260, 2990)
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.Name = "ItemEtiquetaBitBalancaEstoqueCheckBox"
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.TabIndex = 203
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.Text = "CheckBox1"
        Me.ItemEtiquetaBitBalancaEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'PrAtualizadoBitEstoqueCheckBox
        '
        Me.PrAtualizadoBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "PrAtualizadoBitEstoque", True))
        Me.PrAtualizadoBitEstoqueCheckBox.Location = New System.Drawing.Point(260, 3020)
        Me.PrAtualizadoBitEstoqueCheckBox.Name = "PrAtualizadoBitEstoqueCheckBox"
        Me.PrAtualizadoBitEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.PrAtualizadoBitEstoqueCheckBox.TabIndex = 205
        Me.PrAtualizadoBitEstoqueCheckBox.Text = "CheckBox1"
        Me.PrAtualizadoBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'AgregacaoBitComposicaoEstoqueCheckBox
        '
        Me.AgregacaoBitComposicaoEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "AgregacaoBitComposicaoEstoque", True))
        Me.AgregacaoBitComposicaoEstoqueCheckBox.Location = New System.Drawing.Point(260, 3050)
        Me.AgregacaoBitComposicaoEstoqueCheckBox.Name = "AgregacaoBitComposicaoEstoqueCheckBox"
        Me.AgregacaoBitComposicaoEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.AgregacaoBitComposicaoEstoqueCheckBox.TabIndex = 207
        Me.AgregacaoBitComposicaoEstoqueCheckBox.Text = "CheckBox1"
        Me.AgregacaoBitComposicaoEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ItemMaisBitCodigoEstoqueCheckBox
        '
        Me.ItemMaisBitCodigoEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "ItemMaisBitCodigoEstoque", True))
        Me.ItemMaisBitCodigoEstoqueCheckBox.Location = New System.Drawing.Point(260, 3080)
        Me.ItemMaisBitCodigoEstoqueCheckBox.Name = "ItemMaisBitCodigoEstoqueCheckBox"
        Me.ItemMaisBitCodigoEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.ItemMaisBitCodigoEstoqueCheckBox.TabIndex = 209
        Me.ItemMaisBitCodigoEstoqueCheckBox.Text = "CheckBox1"
        Me.ItemMaisBitCodigoEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ConvenioBitEstoqueCheckBox
        '
        Me.ConvenioBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "ConvenioBitEstoque", True))
        Me.ConvenioBitEstoqueCheckBox.Location = New System.Drawing.Point(260, 3110)
        Me.ConvenioBitEstoqueCheckBox.Name = "ConvenioBitEstoqueCheckBox"
        Me.ConvenioBitEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.ConvenioBitEstoqueCheckBox.TabIndex = 211
        Me.ConvenioBitEstoqueCheckBox.Text = "CheckBox1"
        Me.ConvenioBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'PrMonitorBitEstoqueCheckBox
        '
        Me.PrMonitorBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "PrMonitorBitEstoque", True))
        Me.PrMonitorBitEstoqueCheckBox.Location = New System.Drawing.Point(260, 3140)
        Me.PrMonitorBitEstoqueCheckBox.Name = "PrMonitorBitEstoqueCheckBox"
        Me.PrMonitorBitEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.PrMonitorBitEstoqueCheckBox.TabIndex = 213
        Me.PrMonitorBitEstoqueCheckBox.Text = "CheckBox1"
        Me.PrMonitorBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'GenericoBitEstoqueCheckBox
        '
        Me.GenericoBitEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "GenericoBitEstoque", True))
        Me.GenericoBitEstoqueCheckBox.Location = New System.Drawing.Point(260, 3170)
        Me.GenericoBitEstoqueCheckBox.Name = "GenericoBitEstoqueCheckBox"
        Me.GenericoBitEstoqueCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.GenericoBitEstoqueCheckBox.TabIndex = 215
        Me.GenericoBitEstoqueCheckBox.Text = "CheckBox1"
        Me.GenericoBitEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'ObsEstoqueTextBox
        '
        Me.ObsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ObsEstoque", True))
        Me.ObsEstoqueTextBox.Location = New System.Drawing.Point(260, 3200)
        Me.ObsEstoqueTextBox.Name = "ObsEstoqueTextBox"
        Me.ObsEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ObsEstoqueTextBox.TabIndex = 217
        '
        'SimplesInfoCustoCheckBox
        '
        Me.SimplesInfoCustoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "SimplesInfoCusto", True))
        Me.SimplesInfoCustoCheckBox.Location = New System.Drawing.Point(260, 3229)
        Me.SimplesInfoCustoCheckBox.Name = "SimplesInfoCustoCheckBox"
        Me.SimplesInfoCustoCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.SimplesInfoCustoCheckBox.TabIndex = 219
        Me.SimplesInfoCustoCheckBox.Text = "CheckBox1"
        Me.SimplesInfoCustoCheckBox.UseVisualStyleBackColor = True
        '
        'PresumidoInfoCustoCheckBox
        '
        Me.PresumidoInfoCustoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "PresumidoInfoCusto", True))
        Me.PresumidoInfoCustoCheckBox.Location = New System.Drawing.Point(260, 3259)
        Me.PresumidoInfoCustoCheckBox.Name = "PresumidoInfoCustoCheckBox"
        Me.PresumidoInfoCustoCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.PresumidoInfoCustoCheckBox.TabIndex = 221
        Me.PresumidoInfoCustoCheckBox.Text = "CheckBox1"
        Me.PresumidoInfoCustoCheckBox.UseVisualStyleBackColor = True
        '
        'LucroRealInfoCustoCheckBox
        '
        Me.LucroRealInfoCustoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_ESTOQUEBindingSource, "LucroRealInfoCusto", True))
        Me.LucroRealInfoCustoCheckBox.Location = New System.Drawing.Point(260, 3289)
        Me.LucroRealInfoCustoCheckBox.Name = "LucroRealInfoCustoCheckBox"
        Me.LucroRealInfoCustoCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.LucroRealInfoCustoCheckBox.TabIndex = 223
        Me.LucroRealInfoCustoCheckBox.Text = "CheckBox1"
        Me.LucroRealInfoCustoCheckBox.UseVisualStyleBackColor = True
        '
        'PrecoCompraInfoCustoTextBox
        '
        Me.PrecoCompraInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrecoCompraInfoCusto", True))
        Me.PrecoCompraInfoCustoTextBox.Location = New System.Drawing.Point(260, 3319)
        Me.PrecoCompraInfoCustoTextBox.Name = "PrecoCompraInfoCustoTextBox"
        Me.PrecoCompraInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrecoCompraInfoCustoTextBox.TabIndex = 225
        '
        'ValorIPIInfoCustoTextBox
        '
        Me.ValorIPIInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorIPIInfoCusto", True))
        Me.ValorIPIInfoCustoTextBox.Location = New System.Drawing.Point(260, 3348)
        Me.ValorIPIInfoCustoTextBox.Name = "ValorIPIInfoCustoTextBox"
        Me.ValorIPIInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorIPIInfoCustoTextBox.TabIndex = 227
        '
        'IpiPercCompInfoCustoTextBox
        '
        Me.IpiPercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "IpiPercCompInfoCusto", True))
        Me.IpiPercCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3377)
        Me.IpiPercCompInfoCustoTextBox.Name = "IpiPercCompInfoCustoTextBox"
        Me.IpiPercCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.IpiPercCompInfoCustoTextBox.TabIndex = 229
        '
        'RetencaoCompInfoCustoTextBox
        '
        Me.RetencaoCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "RetencaoCompInfoCusto", True))
        Me.RetencaoCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3406)
        Me.RetencaoCompInfoCustoTextBox.Name = "RetencaoCompInfoCustoTextBox"
        Me.RetencaoCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.RetencaoCompInfoCustoTextBox.TabIndex = 231
        '
        'FretePercCompInfoCustoTextBox
        '
        Me.FretePercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "FretePercCompInfoCusto", True))
        Me.FretePercCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3435)
        Me.FretePercCompInfoCustoTextBox.Name = "FretePercCompInfoCustoTextBox"
        Me.FretePercCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.FretePercCompInfoCustoTextBox.TabIndex = 233
        '
        'FreteValorCompInfoCustoTextBox
        '
        Me.FreteValorCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "FreteValorCompInfoCusto", True))
        Me.FreteValorCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3464)
        Me.FreteValorCompInfoCustoTextBox.Name = "FreteValorCompInfoCustoTextBox"
        Me.FreteValorCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.FreteValorCompInfoCustoTextBox.TabIndex = 235
        '
        'ICMSPercCompInfoCustoTextBox
        '
        Me.ICMSPercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ICMSPercCompInfoCusto", True))
        Me.ICMSPercCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3493)
        Me.ICMSPercCompInfoCustoTextBox.Name = "ICMSPercCompInfoCustoTextBox"
        Me.ICMSPercCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ICMSPercCompInfoCustoTextBox.TabIndex = 237
        '
        'ValorICMSCompInfoCustoTextBox
        '
        Me.ValorICMSCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorICMSCompInfoCusto", True))
        Me.ValorICMSCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3522)
        Me.ValorICMSCompInfoCustoTextBox.Name = "ValorICMSCompInfoCustoTextBox"
        Me.ValorICMSCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorICMSCompInfoCustoTextBox.TabIndex = 239
        '
        'ReducaoPercCompInfoCustoTextBox
        '
        Me.ReducaoPercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ReducaoPercCompInfoCusto", True))
        Me.ReducaoPercCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3551)
        Me.ReducaoPercCompInfoCustoTextBox.Name = "ReducaoPercCompInfoCustoTextBox"
        Me.ReducaoPercCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ReducaoPercCompInfoCustoTextBox.TabIndex = 241
        '
        'ValorReducaoCompInfoCustoTextBox
        '
        Me.ValorReducaoCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorReducaoCompInfoCusto", True))
        Me.ValorReducaoCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3580)
        Me.ValorReducaoCompInfoCustoTextBox.Name = "ValorReducaoCompInfoCustoTextBox"
        Me.ValorReducaoCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorReducaoCompInfoCustoTextBox.TabIndex = 243
        '
        'PISPercCompInfoCustoTextBox
        '
        Me.PISPercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PISPercCompInfoCusto", True))
        Me.PISPercCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3609)
        Me.PISPercCompInfoCustoTextBox.Name = "PISPercCompInfoCustoTextBox"
        Me.PISPercCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PISPercCompInfoCustoTextBox.TabIndex = 245
        '
        'ValorPISCompInfoCustoTextBox
        '
        Me.ValorPISCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorPISCompInfoCusto", True))
        Me.ValorPISCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3638)
        Me.ValorPISCompInfoCustoTextBox.Name = "ValorPISCompInfoCustoTextBox"
        Me.ValorPISCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorPISCompInfoCustoTextBox.TabIndex = 247
        '
        'ConfinsPercCompInfoCustoTextBox
        '
        Me.ConfinsPercCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ConfinsPercCompInfoCusto", True))
        Me.ConfinsPercCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3667)
        Me.ConfinsPercCompInfoCustoTextBox.Name = "ConfinsPercCompInfoCustoTextBox"
        Me.ConfinsPercCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ConfinsPercCompInfoCustoTextBox.TabIndex = 249
        '
        'ValorConfinsInfoCustoTextBox
        '
        Me.ValorConfinsInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorConfinsInfoCusto", True))
        Me.ValorConfinsInfoCustoTextBox.Location = New System.Drawing.Point(260, 3696)
        Me.ValorConfinsInfoCustoTextBox.Name = "ValorConfinsInfoCustoTextBox"
        Me.ValorConfinsInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorConfinsInfoCustoTextBox.TabIndex = 251
        '
        'NCMCompInfoCustoTextBox
        '
        Me.NCMCompInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "NCMCompInfoCusto", True))
        Me.NCMCompInfoCustoTextBox.Location = New System.Drawing.Point(260, 3725)
        Me.NCMCompInfoCustoTextBox.Name = "NCMCompInfoCustoTextBox"
        Me.NCMCompInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.NCMCompInfoCustoTextBox.TabIndex = 253
        '
        'ICMSPercVendaInfoCustoTextBox
        '
        Me.ICMSPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ICMSPercVendaInfoCusto", True))
        Me.ICMSPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 3754)
        Me.ICMSPercVendaInfoCustoTextBox.Name = "ICMSPercVendaInfoCustoTextBox"
        Me.ICMSPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ICMSPercVendaInfoCustoTextBox.TabIndex = 255
        '
        'ValorICMSVendaInfoCustoTextBox
        '
        Me.ValorICMSVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorICMSVendaInfoCusto", True))
        Me.ValorICMSVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 3783)
        Me.ValorICMSVendaInfoCustoTextBox.Name = "ValorICMSVendaInfoCustoTextBox"
        Me.ValorICMSVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorICMSVendaInfoCustoTextBox.TabIndex = 257
        '
        'ReducaoPercVendaInfoCustoTextBox
        '
        Me.ReducaoPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ReducaoPercVendaInfoCusto", True))
        Me.ReducaoPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 3812)
        Me.ReducaoPercVendaInfoCustoTextBox.Name = "ReducaoPercVendaInfoCustoTextBox"
        Me.ReducaoPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ReducaoPercVendaInfoCustoTextBox.TabIndex = 259
        '
        'ValorReducaoVendaInfoCustoTextBox
        '
        Me.ValorReducaoVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorReducaoVendaInfoCusto", True))
        Me.ValorReducaoVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 3841)
        Me.ValorReducaoVendaInfoCustoTextBox.Name = "ValorReducaoVendaInfoCustoTextBox"
        Me.ValorReducaoVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorReducaoVendaInfoCustoTextBox.TabIndex = 261
        '
        'SimplesPercVendaInfoCustoTextBox
        '
        Me.SimplesPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SimplesPercVendaInfoCusto", True))
        Me.SimplesPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 3870)
        Me.SimplesPercVendaInfoCustoTextBox.Name = "SimplesPercVendaInfoCustoTextBox"
        Me.SimplesPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SimplesPercVendaInfoCustoTextBox.TabIndex = 263
        '
        'ValorPercVendaInfoCustoTextBox
        '
        Me.ValorPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorPercVendaInfoCusto", True))
        Me.ValorPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 3899)
        Me.ValorPercVendaInfoCustoTextBox.Name = "ValorPercVendaInfoCustoTextBox"
        Me.ValorPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorPercVendaInfoCustoTextBox.TabIndex = 265
        '
        'ValorSimplesVendaInfoCustoTextBox
        '
        Me.ValorSimplesVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorSimplesVendaInfoCusto", True))
        Me.ValorSimplesVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 3928)
        Me.ValorSimplesVendaInfoCustoTextBox.Name = "ValorSimplesVendaInfoCustoTextBox"
        Me.ValorSimplesVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorSimplesVendaInfoCustoTextBox.TabIndex = 267
        '
        'PISPercVendaInfoCustoTextBox
        '
        Me.PISPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PISPercVendaInfoCusto", True))
        Me.PISPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 3957)
        Me.PISPercVendaInfoCustoTextBox.Name = "PISPercVendaInfoCustoTextBox"
        Me.PISPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PISPercVendaInfoCustoTextBox.TabIndex = 269
        '
        'ValorPISVendaInfoCustoTextBox
        '
        Me.ValorPISVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorPISVendaInfoCusto", True))
        Me.ValorPISVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 3986)
        Me.ValorPISVendaInfoCustoTextBox.Name = "ValorPISVendaInfoCustoTextBox"
        Me.ValorPISVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorPISVendaInfoCustoTextBox.TabIndex = 271
        '
        'ConfinsPercVendaInfoCustoTextBox
        '
        Me.ConfinsPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ConfinsPercVendaInfoCusto", True))
        Me.ConfinsPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4015)
        Me.ConfinsPercVendaInfoCustoTextBox.Name = "ConfinsPercVendaInfoCustoTextBox"
        Me.ConfinsPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ConfinsPercVendaInfoCustoTextBox.TabIndex = 273
        '
        'ValorConfinsVendaInfoCustoTextBox
        '
        Me.ValorConfinsVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorConfinsVendaInfoCusto", True))
        Me.ValorConfinsVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4044)
        Me.ValorConfinsVendaInfoCustoTextBox.Name = "ValorConfinsVendaInfoCustoTextBox"
        Me.ValorConfinsVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorConfinsVendaInfoCustoTextBox.TabIndex = 275
        '
        'IRPJPercVendaInfoCustoTextBox
        '
        Me.IRPJPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "IRPJPercVendaInfoCusto", True))
        Me.IRPJPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4073)
        Me.IRPJPercVendaInfoCustoTextBox.Name = "IRPJPercVendaInfoCustoTextBox"
        Me.IRPJPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.IRPJPercVendaInfoCustoTextBox.TabIndex = 277
        '
        'ValorIRPJVendaInfoCustoTextBox
        '
        Me.ValorIRPJVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorIRPJVendaInfoCusto", True))
        Me.ValorIRPJVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4102)
        Me.ValorIRPJVendaInfoCustoTextBox.Name = "ValorIRPJVendaInfoCustoTextBox"
        Me.ValorIRPJVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorIRPJVendaInfoCustoTextBox.TabIndex = 279
        '
        'ContSocialPercVendaInfoCustoTextBox
        '
        Me.ContSocialPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ContSocialPercVendaInfoCusto", True))
        Me.ContSocialPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4131)
        Me.ContSocialPercVendaInfoCustoTextBox.Name = "ContSocialPercVendaInfoCustoTextBox"
        Me.ContSocialPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ContSocialPercVendaInfoCustoTextBox.TabIndex = 281
        '
        'ValorContSocialVendaInfoCustoTextBox
        '
        Me.ValorContSocialVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorContSocialVendaInfoCusto", True))
        Me.ValorContSocialVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4160)
        Me.ValorContSocialVendaInfoCustoTextBox.Name = "ValorContSocialVendaInfoCustoTextBox"
        Me.ValorContSocialVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorContSocialVendaInfoCustoTextBox.TabIndex = 283
        '
        'DFixasPercVendaInfoCustoTextBox
        '
        Me.DFixasPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DFixasPercVendaInfoCusto", True))
        Me.DFixasPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4189)
        Me.DFixasPercVendaInfoCustoTextBox.Name = "DFixasPercVendaInfoCustoTextBox"
        Me.DFixasPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DFixasPercVendaInfoCustoTextBox.TabIndex = 285
        '
        'ValorDFixasVendaInfoCustoTextBox
        '
        Me.ValorDFixasVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorDFixasVendaInfoCusto", True))
        Me.ValorDFixasVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4218)
        Me.ValorDFixasVendaInfoCustoTextBox.Name = "ValorDFixasVendaInfoCustoTextBox"
        Me.ValorDFixasVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorDFixasVendaInfoCustoTextBox.TabIndex = 287
        '
        'ComissaoPercVendaInfoCustoTextBox
        '
        Me.ComissaoPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ComissaoPercVendaInfoCusto", True))
        Me.ComissaoPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4247)
        Me.ComissaoPercVendaInfoCustoTextBox.Name = "ComissaoPercVendaInfoCustoTextBox"
        Me.ComissaoPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ComissaoPercVendaInfoCustoTextBox.TabIndex = 289
        '
        'ValorComissaoVendaInfoCustoTextBox
        '
        Me.ValorComissaoVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorComissaoVendaInfoCusto", True))
        Me.ValorComissaoVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4276)
        Me.ValorComissaoVendaInfoCustoTextBox.Name = "ValorComissaoVendaInfoCustoTextBox"
        Me.ValorComissaoVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorComissaoVendaInfoCustoTextBox.TabIndex = 291
        '
        'DescMaxPercVendaInfoCustoTextBox
        '
        Me.DescMaxPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DescMaxPercVendaInfoCusto", True))
        Me.DescMaxPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4305)
        Me.DescMaxPercVendaInfoCustoTextBox.Name = "DescMaxPercVendaInfoCustoTextBox"
        Me.DescMaxPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DescMaxPercVendaInfoCustoTextBox.TabIndex = 293
        '
        'ValorDescMaxVendaInfoCustoTextBox
        '
        Me.ValorDescMaxVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ValorDescMaxVendaInfoCusto", True))
        Me.ValorDescMaxVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4334)
        Me.ValorDescMaxVendaInfoCustoTextBox.Name = "ValorDescMaxVendaInfoCustoTextBox"
        Me.ValorDescMaxVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorDescMaxVendaInfoCustoTextBox.TabIndex = 295
        '
        'MargemPercVendaInfoCustoTextBox
        '
        Me.MargemPercVendaInfoCustoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "MargemPercVendaInfoCusto", True))
        Me.MargemPercVendaInfoCustoTextBox.Location = New System.Drawing.Point(260, 4363)
        Me.MargemPercVendaInfoCustoTextBox.Name = "MargemPercVendaInfoCustoTextBox"
        Me.MargemPercVendaInfoCustoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.MargemPercVendaInfoCustoTextBox.TabIndex = 297
        '
        'LocalizacaoEstoqueTextBox
        '
        Me.LocalizacaoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "LocalizacaoEstoque", True))
        Me.LocalizacaoEstoqueTextBox.Location = New System.Drawing.Point(260, 4392)
        Me.LocalizacaoEstoqueTextBox.Name = "LocalizacaoEstoqueTextBox"
        Me.LocalizacaoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.LocalizacaoEstoqueTextBox.TabIndex = 299
        '
        'LocacaoEstoqueTextBox
        '
        Me.LocacaoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "LocacaoEstoque", True))
        Me.LocacaoEstoqueTextBox.Location = New System.Drawing.Point(260, 4421)
        Me.LocacaoEstoqueTextBox.Name = "LocacaoEstoqueTextBox"
        Me.LocacaoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.LocacaoEstoqueTextBox.TabIndex = 301
        '
        'VProdutosEstoqueTextBox
        '
        Me.VProdutosEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "vProdutosEstoque", True))
        Me.VProdutosEstoqueTextBox.Location = New System.Drawing.Point(260, 4450)
        Me.VProdutosEstoqueTextBox.Name = "VProdutosEstoqueTextBox"
        Me.VProdutosEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VProdutosEstoqueTextBox.TabIndex = 303
        '
        'LaboratorioFarmEstoqueTextBox
        '
        Me.LaboratorioFarmEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "LaboratorioFarmEstoque", True))
        Me.LaboratorioFarmEstoqueTextBox.Location = New System.Drawing.Point(260, 4479)
        Me.LaboratorioFarmEstoqueTextBox.Name = "LaboratorioFarmEstoqueTextBox"
        Me.LaboratorioFarmEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.LaboratorioFarmEstoqueTextBox.TabIndex = 305
        '
        'VOutrosEstoqueTextBox
        '
        Me.VOutrosEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "vOutrosEstoque", True))
        Me.VOutrosEstoqueTextBox.Location = New System.Drawing.Point(260, 4508)
        Me.VOutrosEstoqueTextBox.Name = "VOutrosEstoqueTextBox"
        Me.VOutrosEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VOutrosEstoqueTextBox.TabIndex = 307
        '
        'PercOutrosEstoqueTextBox
        '
        Me.PercOutrosEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercOutrosEstoque", True))
        Me.PercOutrosEstoqueTextBox.Location = New System.Drawing.Point(260, 4537)
        Me.PercOutrosEstoqueTextBox.Name = "PercOutrosEstoqueTextBox"
        Me.PercOutrosEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PercOutrosEstoqueTextBox.TabIndex = 309
        '
        'DesPerc1EstoqueTextBox
        '
        Me.DesPerc1EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DesPerc1Estoque", True))
        Me.DesPerc1EstoqueTextBox.Location = New System.Drawing.Point(260, 4566)
        Me.DesPerc1EstoqueTextBox.Name = "DesPerc1EstoqueTextBox"
        Me.DesPerc1EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DesPerc1EstoqueTextBox.TabIndex = 311
        '
        'DesPerc2EstoqueTextBox
        '
        Me.DesPerc2EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DesPerc2Estoque", True))
        Me.DesPerc2EstoqueTextBox.Location = New System.Drawing.Point(260, 4595)
        Me.DesPerc2EstoqueTextBox.Name = "DesPerc2EstoqueTextBox"
        Me.DesPerc2EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DesPerc2EstoqueTextBox.TabIndex = 313
        '
        'DesPerc3EstoqueTextBox
        '
        Me.DesPerc3EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DesPerc3Estoque", True))
        Me.DesPerc3EstoqueTextBox.Location = New System.Drawing.Point(260, 4624)
        Me.DesPerc3EstoqueTextBox.Name = "DesPerc3EstoqueTextBox"
        Me.DesPerc3EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DesPerc3EstoqueTextBox.TabIndex = 315
        '
        'DesPerc4EstoqueTextBox
        '
        Me.DesPerc4EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DesPerc4Estoque", True))
        Me.DesPerc4EstoqueTextBox.Location = New System.Drawing.Point(260, 4653)
        Me.DesPerc4EstoqueTextBox.Name = "DesPerc4EstoqueTextBox"
        Me.DesPerc4EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DesPerc4EstoqueTextBox.TabIndex = 317
        '
        'QtdAbaixoAcima1EstoqueTextBox
        '
        Me.QtdAbaixoAcima1EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdAbaixoAcima1Estoque", True))
        Me.QtdAbaixoAcima1EstoqueTextBox.Location = New System.Drawing.Point(260, 4682)
        Me.QtdAbaixoAcima1EstoqueTextBox.Name = "QtdAbaixoAcima1EstoqueTextBox"
        Me.QtdAbaixoAcima1EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.QtdAbaixoAcima1EstoqueTextBox.TabIndex = 319
        '
        'QtdAbaixoAcima2EstoqueTextBox
        '
        Me.QtdAbaixoAcima2EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdAbaixoAcima2Estoque", True))
        Me.QtdAbaixoAcima2EstoqueTextBox.Location = New System.Drawing.Point(260, 4711)
        Me.QtdAbaixoAcima2EstoqueTextBox.Name = "QtdAbaixoAcima2EstoqueTextBox"
        Me.QtdAbaixoAcima2EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.QtdAbaixoAcima2EstoqueTextBox.TabIndex = 321
        '
        'QtdAbaixoAcima3EstoqueTextBox
        '
        Me.QtdAbaixoAcima3EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdAbaixoAcima3Estoque", True))
        Me.QtdAbaixoAcima3EstoqueTextBox.Location = New System.Drawing.Point(260, 4740)
        Me.QtdAbaixoAcima3EstoqueTextBox.Name = "QtdAbaixoAcima3EstoqueTextBox"
        Me.QtdAbaixoAcima3EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.QtdAbaixoAcima3EstoqueTextBox.TabIndex = 323
        '
        'QtdAbaixoAcima4EstoqueTextBox
        '
        Me.QtdAbaixoAcima4EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdAbaixoAcima4Estoque", True))
        Me.QtdAbaixoAcima4EstoqueTextBox.Location = New System.Drawing.Point(260, 4769)
        Me.QtdAbaixoAcima4EstoqueTextBox.Name = "QtdAbaixoAcima4EstoqueTextBox"
        Me.QtdAbaixoAcima4EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.QtdAbaixoAcima4EstoqueTextBox.TabIndex = 325
        '
        'QuantidadeTextBox
        '
        Me.QuantidadeTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.QuantidadeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuantidadeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QuantidadeTextBox.Font = New System.Drawing.Font("Arial Narrow", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantidadeTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.QuantidadeTextBox.Location = New System.Drawing.Point(436, 496)
        Me.QuantidadeTextBox.Name = "QuantidadeTextBox"
        Me.QuantidadeTextBox.Size = New System.Drawing.Size(85, 50)
        Me.QuantidadeTextBox.TabIndex = 2
    End Sub

End Class
