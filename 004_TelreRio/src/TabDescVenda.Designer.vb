<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabDescVenda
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
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.LabelDescPercentual = New System.Windows.Forms.Label()
        Me.TextBoxDescPercentual = New System.Windows.Forms.TextBox()
        Me.LabelDescValor = New System.Windows.Forms.Label()
        Me.TextBoxDescValor = New System.Windows.Forms.TextBox()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonCancelar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.Location = New System.Drawing.Point(12, 12)
        Me.LabelTotal.Text = "Total"
        Me.LabelTotal.Name = "LabelTotal"
        '
        'LabelDescPercentual
        '
        Me.LabelDescPercentual.AutoSize = True
        Me.LabelDescPercentual.Location = New System.Drawing.Point(12, 50)
        Me.LabelDescPercentual.Text = "Desconto &%"
        Me.LabelDescPercentual.Name = "LabelDescPercentual"
        '
        'TextBoxDescPercentual
        '
        Me.TextBoxDescPercentual.Location = New System.Drawing.Point(12, 70)
        Me.TextBoxDescPercentual.Size = New System.Drawing.Size(100, 23)
        Me.TextBoxDescPercentual.Name = "TextBoxDescPercentual"
        Me.TextBoxDescPercentual.TabIndex = 0
        '
        'LabelDescValor
        '
        Me.LabelDescValor.AutoSize = True
        Me.LabelDescValor.Location = New System.Drawing.Point(130, 50)
        Me.LabelDescValor.Text = "Desconto &Valor"
        Me.LabelDescValor.Name = "LabelDescValor"
        '
        'TextBoxDescValor
        '
        Me.TextBoxDescValor.Location = New System.Drawing.Point(130, 70)
        Me.TextBoxDescValor.Size = New System.Drawing.Size(100, 23)
        Me.TextBoxDescValor.Name = "TextBoxDescValor"
        Me.TextBoxDescValor.TabIndex = 1
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(130, 120)
        Me.ButtonOk.Size = New System.Drawing.Size(100, 27)
        Me.ButtonOk.Text = "&Ok"
        Me.ButtonOk.UseVisualStyleBackColor = True
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.TabIndex = 2
        '
        'ButtonCancelar
        '
        Me.ButtonCancelar.Location = New System.Drawing.Point(240, 120)
        Me.ButtonCancelar.Size = New System.Drawing.Size(100, 27)
        Me.ButtonCancelar.Text = "&Cancelar"
        Me.ButtonCancelar.UseVisualStyleBackColor = True
        Me.ButtonCancelar.Name = "ButtonCancelar"
        Me.ButtonCancelar.TabIndex = 3
        '
        'TabDescVenda
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancelar
        Me.ClientSize = New System.Drawing.Size(360, 170)
        Me.Controls.Add(Me.ButtonCancelar)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.TextBoxDescValor)
        Me.Controls.Add(Me.LabelDescValor)
        Me.Controls.Add(Me.TextBoxDescPercentual)
        Me.Controls.Add(Me.LabelDescPercentual)
        Me.Controls.Add(Me.LabelTotal)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TabDescVenda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Desconto na Venda"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents LabelDescPercentual As System.Windows.Forms.Label
    Friend WithEvents TextBoxDescPercentual As System.Windows.Forms.TextBox
    Friend WithEvents LabelDescValor As System.Windows.Forms.Label
    Friend WithEvents TextBoxDescValor As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancelar As System.Windows.Forms.Button
End Class
