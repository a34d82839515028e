<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecuperarVenda
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelMensagem = New System.Windows.Forms.Label()
        Me.ButtonRecuperar = New System.Windows.Forms.Button()
        Me.ButtonNovaVenda = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelMensagem
        '
        Me.LabelMensagem.AutoSize = True
        Me.LabelMensagem.Location = New System.Drawing.Point(12, 20)
        Me.LabelMensagem.Text = "Existe uma venda em andamento neste terminal."
        Me.LabelMensagem.Name = "LabelMensagem"
        '
        'ButtonRecuperar
        '
        Me.ButtonRecuperar.Location = New System.Drawing.Point(60, 80)
        Me.ButtonRecuperar.Size = New System.Drawing.Size(100, 27)
        Me.ButtonRecuperar.Text = "&Recuperar"
        Me.ButtonRecuperar.UseVisualStyleBackColor = True
        Me.ButtonRecuperar.Name = "ButtonRecuperar"
        Me.ButtonRecuperar.TabIndex = 0
        '
        'ButtonNovaVenda
        '
        Me.ButtonNovaVenda.Location = New System.Drawing.Point(200, 80)
        Me.ButtonNovaVenda.Size = New System.Drawing.Size(100, 27)
        Me.ButtonNovaVenda.Text = "&Nova Venda"
        Me.ButtonNovaVenda.UseVisualStyleBackColor = True
        Me.ButtonNovaVenda.Name = "ButtonNovaVenda"
        Me.ButtonNovaVenda.TabIndex = 1
        '
        'RecuperarVenda
        '
        Me.AcceptButton = Me.ButtonRecuperar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 140)
        Me.Controls.Add(Me.ButtonNovaVenda)
        Me.Controls.Add(Me.ButtonRecuperar)
        Me.Controls.Add(Me.LabelMensagem)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RecuperarVenda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Venda Pendente"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelMensagem As System.Windows.Forms.Label
    Friend WithEvents ButtonRecuperar As System.Windows.Forms.Button
    Friend WithEvents ButtonNovaVenda As System.Windows.Forms.Button
End Class
