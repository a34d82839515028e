<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfigPixBB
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckBoxBancoBrasil = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtDevAplicationKey = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtClienteIdCredencOAuth = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtClienteSecret = New System.Windows.Forms.TextBox()
        Me.ButtonSalvar = New System.Windows.Forms.Button()
        Me.Button1Sair = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(30, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(560, 29)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Configurações da API-PIX Banco do Brasil"
        '
        'CheckBoxBancoBrasil
        '
        Me.CheckBoxBancoBrasil.AutoSize = True
        Me.CheckBoxBancoBrasil.Location = New System.Drawing.Point(34, 70)
        Me.CheckBoxBancoBrasil.Name = "CheckBoxBancoBrasil"
        Me.CheckBoxBancoBrasil.Size = New System.Drawing.Size(300, 22)
        Me.CheckBoxBancoBrasil.TabIndex = 1
        Me.CheckBoxBancoBrasil.Text = "Receber Pix pelo Banco do Brasil"
        Me.CheckBoxBancoBrasil.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Developer Application Key"
        '
        'TxtDevAplicationKey
        '
        Me.TxtDevAplicationKey.Location = New System.Drawing.Point(34, 131)
        Me.TxtDevAplicationKey.Name = "TxtDevAplicationKey"
        Me.TxtDevAplicationKey.Size = New System.Drawing.Size(559, 25)
        Me.TxtDevAplicationKey.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Client-id"
        '
        'TxtClienteIdCredencOAuth
        '
        Me.TxtClienteIdCredencOAuth.Location = New System.Drawing.Point(34, 191)
        Me.TxtClienteIdCredencOAuth.Name = "TxtClienteIdCredencOAuth"
        Me.TxtClienteIdCredencOAuth.PasswordChar = Global.Microsoft.VisualBasic.ChrW(36)
        Me.TxtClienteIdCredencOAuth.Size = New System.Drawing.Size(559, 25)
        Me.TxtClienteIdCredencOAuth.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(31, 230)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 18)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Client-secret"
        '
        'TxtClienteSecret
        '
        Me.TxtClienteSecret.Location = New System.Drawing.Point(34, 251)
        Me.TxtClienteSecret.Name = "TxtClienteSecret"
        Me.TxtClienteSecret.PasswordChar = Global.Microsoft.VisualBasic.ChrW(36)
        Me.TxtClienteSecret.Size = New System.Drawing.Size(559, 25)
        Me.TxtClienteSecret.TabIndex = 7
        '
        'ButtonSalvar
        '
        Me.ButtonSalvar.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonSalvar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSalvar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSalvar.ForeColor = System.Drawing.Color.White
        Me.ButtonSalvar.Location = New System.Drawing.Point(34, 300)
        Me.ButtonSalvar.Name = "ButtonSalvar"
        Me.ButtonSalvar.Size = New System.Drawing.Size(270, 50)
        Me.ButtonSalvar.TabIndex = 8
        Me.ButtonSalvar.Text = "Salvar"
        Me.ButtonSalvar.UseVisualStyleBackColor = False
        '
        'Button1Sair
        '
        Me.Button1Sair.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1Sair.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1Sair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1Sair.ForeColor = System.Drawing.Color.White
        Me.Button1Sair.Location = New System.Drawing.Point(323, 300)
        Me.Button1Sair.Name = "Button1Sair"
        Me.Button1Sair.Size = New System.Drawing.Size(270, 50)
        Me.Button1Sair.TabIndex = 9
        Me.Button1Sair.Text = "Sair"
        Me.Button1Sair.UseVisualStyleBackColor = False
        '
        'FrmConfigPixBB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(630, 380)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1Sair)
        Me.Controls.Add(Me.ButtonSalvar)
        Me.Controls.Add(Me.TxtClienteSecret)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtClienteIdCredencOAuth)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtDevAplicationKey)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBoxBancoBrasil)
        Me.Controls.Add(Me.Label6)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Name = "FrmConfigPixBB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Config Pix Banco do Brasil"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label6 As Label
    Friend WithEvents CheckBoxBancoBrasil As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtDevAplicationKey As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtClienteIdCredencOAuth As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtClienteSecret As TextBox
    Friend WithEvents ButtonSalvar As Button
    Friend WithEvents Button1Sair As Button
End Class
