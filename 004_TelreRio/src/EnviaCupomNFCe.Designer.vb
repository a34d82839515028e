<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EnviaCupomNFCe
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxNumNFCe = New System.Windows.Forms.TextBox()
        Me.CheckBoxImprime = New System.Windows.Forms.CheckBox()
        Me.CheckBoxConsultaDuplicidade = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxRetorno = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nº NFC-e:"
        '
        'TextBoxNumNFCe
        '
        Me.TextBoxNumNFCe.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNumNFCe.Location = New System.Drawing.Point(94, 12)
        Me.TextBoxNumNFCe.Name = "TextBoxNumNFCe"
        Me.TextBoxNumNFCe.Size = New System.Drawing.Size(100, 25)
        Me.TextBoxNumNFCe.TabIndex = 1
        '
        'CheckBoxImprime
        '
        Me.CheckBoxImprime.AutoSize = True
        Me.CheckBoxImprime.Location = New System.Drawing.Point(210, 8)
        Me.CheckBoxImprime.Name = "CheckBoxImprime"
        Me.CheckBoxImprime.Size = New System.Drawing.Size(96, 17)
        Me.CheckBoxImprime.TabIndex = 2
        Me.CheckBoxImprime.Text = "Imprimir Cupom"
        Me.CheckBoxImprime.UseVisualStyleBackColor = True
        '
        'CheckBoxConsultaDuplicidade
        '
        Me.CheckBoxConsultaDuplicidade.AutoSize = True
        Me.CheckBoxConsultaDuplicidade.Location = New System.Drawing.Point(210, 28)
        Me.CheckBoxConsultaDuplicidade.Name = "CheckBoxConsultaDuplicidade"
        Me.CheckBoxConsultaDuplicidade.Size = New System.Drawing.Size(196, 17)
        Me.CheckBoxConsultaDuplicidade.TabIndex = 3
        Me.CheckBoxConsultaDuplicidade.Text = "Reenviar em Contingência se Duplicada"
        Me.CheckBoxConsultaDuplicidade.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(430, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 45)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "&Enviar NFC-e"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(566, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 45)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "&Sair"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 55)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(590, 23)
        Me.ProgressBar1.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(610, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 20)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "0%"
        '
        'TextBoxRetorno
        '
        Me.TextBoxRetorno.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRetorno.Location = New System.Drawing.Point(12, 86)
        Me.TextBoxRetorno.Multiline = True
        Me.TextBoxRetorno.Name = "TextBoxRetorno"
        Me.TextBoxRetorno.ReadOnly = True
        Me.TextBoxRetorno.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxRetorno.Size = New System.Drawing.Size(644, 200)
        Me.TextBoxRetorno.TabIndex = 8
        '
        'EnviaCupomNFCe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(668, 298)
        Me.Controls.Add(Me.TextBoxRetorno)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBoxConsultaDuplicidade)
        Me.Controls.Add(Me.CheckBoxImprime)
        Me.Controls.Add(Me.TextBoxNumNFCe)
        Me.Controls.Add(Me.Label1)
        Me.Name = "EnviaCupomNFCe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enviar Cupom NFC-e"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents TextBoxNumNFCe As TextBox
    Friend WithEvents CheckBoxImprime As CheckBox
    Friend WithEvents CheckBoxConsultaDuplicidade As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBoxRetorno As TextBox
End Class
