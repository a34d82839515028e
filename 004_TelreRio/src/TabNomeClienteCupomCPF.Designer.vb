<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabNomeClienteCupomCPF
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
        Me.LabelCPF = New System.Windows.Forms.Label()
        Me.TextBoxCPF = New System.Windows.Forms.TextBox()
        Me.LabelNome = New System.Windows.Forms.Label()
        Me.TextBoxNome = New System.Windows.Forms.TextBox()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonCancelar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelCPF
        '
        Me.LabelCPF.AutoSize = True
        Me.LabelCPF.Location = New System.Drawing.Point(12, 12)
        Me.LabelCPF.Text = "&CPF/CNPJ"
        Me.LabelCPF.Name = "LabelCPF"
        '
        'TextBoxCPF
        '
        Me.TextBoxCPF.Location = New System.Drawing.Point(12, 32)
        Me.TextBoxCPF.Size = New System.Drawing.Size(200, 23)
        Me.TextBoxCPF.Name = "TextBoxCPF"
        Me.TextBoxCPF.TabIndex = 0
        '
        'LabelNome
        '
        Me.LabelNome.AutoSize = True
        Me.LabelNome.Location = New System.Drawing.Point(12, 62)
        Me.LabelNome.Text = "&Nome"
        Me.LabelNome.Name = "LabelNome"
        '
        'TextBoxNome
        '
        Me.TextBoxNome.Location = New System.Drawing.Point(12, 82)
        Me.TextBoxNome.Size = New System.Drawing.Size(330, 23)
        Me.TextBoxNome.Name = "TextBoxNome"
        Me.TextBoxNome.TabIndex = 1
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(130, 125)
        Me.ButtonOk.Size = New System.Drawing.Size(100, 27)
        Me.ButtonOk.Text = "&Ok"
        Me.ButtonOk.UseVisualStyleBackColor = True
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.TabIndex = 2
        '
        'ButtonCancelar
        '
        Me.ButtonCancelar.Location = New System.Drawing.Point(240, 125)
        Me.ButtonCancelar.Size = New System.Drawing.Size(100, 27)
        Me.ButtonCancelar.Text = "&Cancelar"
        Me.ButtonCancelar.UseVisualStyleBackColor = True
        Me.ButtonCancelar.Name = "ButtonCancelar"
        Me.ButtonCancelar.TabIndex = 3
        '
        'TabNomeClienteCupomCPF
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancelar
        Me.ClientSize = New System.Drawing.Size(360, 170)
        Me.Controls.Add(Me.ButtonCancelar)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.TextBoxNome)
        Me.Controls.Add(Me.LabelNome)
        Me.Controls.Add(Me.TextBoxCPF)
        Me.Controls.Add(Me.LabelCPF)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TabNomeClienteCupomCPF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CPF/CNPJ na Nota"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelCPF As System.Windows.Forms.Label
    Friend WithEvents TextBoxCPF As System.Windows.Forms.TextBox
    Friend WithEvents LabelNome As System.Windows.Forms.Label
    Friend WithEvents TextBoxNome As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancelar As System.Windows.Forms.Button
End Class
