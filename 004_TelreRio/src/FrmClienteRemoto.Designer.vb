<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmClienteRemoto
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
        Me.components = New System.ComponentModel.Container()
        Me.TextBoxMensagem = New System.Windows.Forms.TextBox()
        Me.btnEnviarMensagem = New System.Windows.Forms.Button()
        Me.LabelServidor = New System.Windows.Forms.Label()
        Me.TimerTransmissao = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'TextBoxMensagem
        '
        Me.TextBoxMensagem.Location = New System.Drawing.Point(12, 35)
        Me.TextBoxMensagem.Multiline = True
        Me.TextBoxMensagem.Name = "TextBoxMensagem"
        Me.TextBoxMensagem.Size = New System.Drawing.Size(360, 90)
        Me.TextBoxMensagem.TabIndex = 0
        Me.TextBoxMensagem.Text = "Solicitação de exclusão de venda"
        '
        'btnEnviarMensagem
        '
        Me.btnEnviarMensagem.Location = New System.Drawing.Point(222, 135)
        Me.btnEnviarMensagem.Name = "btnEnviarMensagem"
        Me.btnEnviarMensagem.Size = New System.Drawing.Size(150, 37)
        Me.btnEnviarMensagem.TabIndex = 1
        Me.btnEnviarMensagem.Text = "Mandar Mensagem"
        Me.btnEnviarMensagem.UseVisualStyleBackColor = True
        '
        'LabelServidor
        '
        Me.LabelServidor.AutoSize = True
        Me.LabelServidor.Location = New System.Drawing.Point(12, 12)
        Me.LabelServidor.Name = "LabelServidor"
        Me.LabelServidor.Size = New System.Drawing.Size(0, 13)
        Me.LabelServidor.TabIndex = 2
        '
        'TimerTransmissao
        '
        Me.TimerTransmissao.Interval = 2000
        '
        'FrmClienteRemoto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 184)
        Me.Controls.Add(Me.LabelServidor)
        Me.Controls.Add(Me.btnEnviarMensagem)
        Me.Controls.Add(Me.TextBoxMensagem)
        Me.Name = "FrmClienteRemoto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Remoto"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxMensagem As System.Windows.Forms.TextBox
    Friend WithEvents btnEnviarMensagem As System.Windows.Forms.Button
    Friend WithEvents LabelServidor As System.Windows.Forms.Label
    Friend WithEvents TimerTransmissao As System.Windows.Forms.Timer
End Class
