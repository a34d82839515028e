<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JValorEntrada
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
        Me.LabelFormaPag = New System.Windows.Forms.Label()
        Me.MetroComboBoxFormaPag = New MetroFramework.Controls.MetroComboBox()
        Me.LabelParcelas = New System.Windows.Forms.Label()
        Me.TextBoxParcelas = New System.Windows.Forms.TextBox()
        Me.LabelValorEntrada = New System.Windows.Forms.Label()
        Me.TextBoxValorEntrada = New System.Windows.Forms.TextBox()
        Me.LabelFormaEntrada = New System.Windows.Forms.Label()
        Me.TextBoxFormaEntrada = New System.Windows.Forms.TextBox()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonCancelar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelFormaPag
        '
        Me.LabelFormaPag.AutoSize = True
        Me.LabelFormaPag.Location = New System.Drawing.Point(12, 12)
        Me.LabelFormaPag.Text = "&Tipo de Prazo"
        Me.LabelFormaPag.Name = "LabelFormaPag"
        '
        'MetroComboBoxFormaPag
        '
        Me.MetroComboBoxFormaPag.FormattingEnabled = True
        Me.MetroComboBoxFormaPag.Items.AddRange(New Object() {"A PRAZO", "CREDIÁRIO"})
        Me.MetroComboBoxFormaPag.Location = New System.Drawing.Point(12, 32)
        Me.MetroComboBoxFormaPag.Size = New System.Drawing.Size(160, 23)
        Me.MetroComboBoxFormaPag.Text = "A PRAZO"
        Me.MetroComboBoxFormaPag.Name = "MetroComboBoxFormaPag"
        Me.MetroComboBoxFormaPag.TabIndex = 0
        '
        'LabelParcelas
        '
        Me.LabelParcelas.AutoSize = True
        Me.LabelParcelas.Location = New System.Drawing.Point(190, 12)
        Me.LabelParcelas.Text = "&Parcelas"
        Me.LabelParcelas.Name = "LabelParcelas"
        '
        'TextBoxParcelas
        '
        Me.TextBoxParcelas.Location = New System.Drawing.Point(190, 32)
        Me.TextBoxParcelas.Size = New System.Drawing.Size(60, 23)
        Me.TextBoxParcelas.Text = "1"
        Me.TextBoxParcelas.Name = "TextBoxParcelas"
        Me.TextBoxParcelas.TabIndex = 1
        '
        'LabelValorEntrada
        '
        Me.LabelValorEntrada.AutoSize = True
        Me.LabelValorEntrada.Location = New System.Drawing.Point(12, 70)
        Me.LabelValorEntrada.Text = "Valor de &Entrada"
        Me.LabelValorEntrada.Name = "LabelValorEntrada"
        '
        'TextBoxValorEntrada
        '
        Me.TextBoxValorEntrada.Location = New System.Drawing.Point(12, 90)
        Me.TextBoxValorEntrada.Size = New System.Drawing.Size(120, 23)
        Me.TextBoxValorEntrada.Text = "0"
        Me.TextBoxValorEntrada.Name = "TextBoxValorEntrada"
        Me.TextBoxValorEntrada.TabIndex = 2
        '
        'LabelFormaEntrada
        '
        Me.LabelFormaEntrada.AutoSize = True
        Me.LabelFormaEntrada.Location = New System.Drawing.Point(150, 70)
        Me.LabelFormaEntrada.Text = "&Forma da Entrada"
        Me.LabelFormaEntrada.Name = "LabelFormaEntrada"
        '
        'TextBoxFormaEntrada
        '
        Me.TextBoxFormaEntrada.Location = New System.Drawing.Point(150, 90)
        Me.TextBoxFormaEntrada.Size = New System.Drawing.Size(120, 23)
        Me.TextBoxFormaEntrada.Text = "DINHEIRO"
        Me.TextBoxFormaEntrada.Name = "TextBoxFormaEntrada"
        Me.TextBoxFormaEntrada.TabIndex = 3
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(130, 150)
        Me.ButtonOk.Size = New System.Drawing.Size(100, 27)
        Me.ButtonOk.Text = "&Ok"
        Me.ButtonOk.UseVisualStyleBackColor = True
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.TabIndex = 4
        '
        'ButtonCancelar
        '
        Me.ButtonCancelar.Location = New System.Drawing.Point(240, 150)
        Me.ButtonCancelar.Size = New System.Drawing.Size(100, 27)
        Me.ButtonCancelar.Text = "&Cancelar"
        Me.ButtonCancelar.UseVisualStyleBackColor = True
        Me.ButtonCancelar.Name = "ButtonCancelar"
        Me.ButtonCancelar.TabIndex = 5
        '
        'JValorEntrada
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancelar
        Me.ClientSize = New System.Drawing.Size(360, 200)
        Me.Controls.Add(Me.ButtonCancelar)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.TextBoxFormaEntrada)
        Me.Controls.Add(Me.LabelFormaEntrada)
        Me.Controls.Add(Me.TextBoxValorEntrada)
        Me.Controls.Add(Me.LabelValorEntrada)
        Me.Controls.Add(Me.TextBoxParcelas)
        Me.Controls.Add(Me.LabelParcelas)
        Me.Controls.Add(Me.MetroComboBoxFormaPag)
        Me.Controls.Add(Me.LabelFormaPag)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "JValorEntrada"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Venda a Prazo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelFormaPag As System.Windows.Forms.Label
    Friend WithEvents MetroComboBoxFormaPag As MetroFramework.Controls.MetroComboBox
    Friend WithEvents LabelParcelas As System.Windows.Forms.Label
    Friend WithEvents TextBoxParcelas As System.Windows.Forms.TextBox
    Friend WithEvents LabelValorEntrada As System.Windows.Forms.Label
    Friend WithEvents TextBoxValorEntrada As System.Windows.Forms.TextBox
    Friend WithEvents LabelFormaEntrada As System.Windows.Forms.Label
    Friend WithEvents TextBoxFormaEntrada As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancelar As System.Windows.Forms.Button
End Class
