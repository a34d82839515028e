<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCfPix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCfPix))
        Me.ButtonToken = New System.Windows.Forms.Button()
        Me.ButtonCriarCobranca = New System.Windows.Forms.Button()
        Me.ButtonBuscarCobranca = New System.Windows.Forms.Button()
        Me.TextBoxToken = New System.Windows.Forms.TextBox()
        Me.TextBox1Status = New System.Windows.Forms.TextBox()
        Me.TextBoxTxtId = New System.Windows.Forms.TextBox()
        Me.TextBox3PixCopiaECola = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1GerarQrDinamico = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonListarCobrancasPix = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1Config = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Button1Sair = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelvtotalPix = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonToken
        '
        Me.ButtonToken.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonToken.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonToken.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonToken.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonToken.ForeColor = System.Drawing.Color.White
        Me.ButtonToken.Location = New System.Drawing.Point(12, 147)
        Me.ButtonToken.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonToken.Name = "ButtonToken"
        Me.ButtonToken.Size = New System.Drawing.Size(194, 47)
        Me.ButtonToken.TabIndex = 3
        Me.ButtonToken.Text = "Acessa Token"
        Me.ButtonToken.UseVisualStyleBackColor = False
        '
        'ButtonCriarCobranca
        '
        Me.ButtonCriarCobranca.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonCriarCobranca.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonCriarCobranca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCriarCobranca.Enabled = False
        Me.ButtonCriarCobranca.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCriarCobranca.ForeColor = System.Drawing.Color.White
        Me.ButtonCriarCobranca.Location = New System.Drawing.Point(214, 147)
        Me.ButtonCriarCobranca.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonCriarCobranca.Name = "ButtonCriarCobranca"
        Me.ButtonCriarCobranca.Size = New System.Drawing.Size(186, 47)
        Me.ButtonCriarCobranca.TabIndex = 7
        Me.ButtonCriarCobranca.Text = "Criar Cobrança"
        Me.ButtonCriarCobranca.UseVisualStyleBackColor = False
        '
        'ButtonBuscarCobranca
        '
        Me.ButtonBuscarCobranca.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonBuscarCobranca.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonBuscarCobranca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBuscarCobranca.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBuscarCobranca.ForeColor = System.Drawing.Color.White
        Me.ButtonBuscarCobranca.Location = New System.Drawing.Point(408, 147)
        Me.ButtonBuscarCobranca.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonBuscarCobranca.Name = "ButtonBuscarCobranca"
        Me.ButtonBuscarCobranca.Size = New System.Drawing.Size(219, 47)
        Me.ButtonBuscarCobranca.TabIndex = 8
        Me.ButtonBuscarCobranca.Text = "Consulta Cobrança"
        Me.ButtonBuscarCobranca.UseVisualStyleBackColor = False
        '
        'TextBoxToken
        '
        Me.TextBoxToken.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxToken.Location = New System.Drawing.Point(11, 587)
        Me.TextBoxToken.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxToken.Multiline = True
        Me.TextBoxToken.Name = "TextBoxToken"
        Me.TextBoxToken.Size = New System.Drawing.Size(663, 79)
        Me.TextBoxToken.TabIndex = 5
        Me.TextBoxToken.Visible = False
        '
        'TextBox1Status
        '
        Me.TextBox1Status.Location = New System.Drawing.Point(13, 265)
        Me.TextBox1Status.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1Status.Name = "TextBox1Status"
        Me.TextBox1Status.Size = New System.Drawing.Size(254, 25)
        Me.TextBox1Status.TabIndex = 9
        '
        'TextBoxTxtId
        '
        Me.TextBoxTxtId.Location = New System.Drawing.Point(275, 265)
        Me.TextBoxTxtId.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxTxtId.Name = "TextBoxTxtId"
        Me.TextBoxTxtId.Size = New System.Drawing.Size(408, 25)
        Me.TextBoxTxtId.TabIndex = 10
        '
        'TextBox3PixCopiaECola
        '
        Me.TextBox3PixCopiaECola.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3PixCopiaECola.Location = New System.Drawing.Point(11, 536)
        Me.TextBox3PixCopiaECola.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3PixCopiaECola.Name = "TextBox3PixCopiaECola"
        Me.TextBox3PixCopiaECola.Size = New System.Drawing.Size(672, 25)
        Me.TextBox3PixCopiaECola.TabIndex = 11
        Me.TextBox3PixCopiaECola.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(694, 294)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(296, 218)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Button1GerarQrDinamico
        '
        Me.Button1GerarQrDinamico.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1GerarQrDinamico.BackColor = System.Drawing.Color.DimGray
        Me.Button1GerarQrDinamico.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1GerarQrDinamico.Enabled = False
        Me.Button1GerarQrDinamico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1GerarQrDinamico.ForeColor = System.Drawing.Color.White
        Me.Button1GerarQrDinamico.Location = New System.Drawing.Point(874, 234)
        Me.Button1GerarQrDinamico.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1GerarQrDinamico.Name = "Button1GerarQrDinamico"
        Me.Button1GerarQrDinamico.Size = New System.Drawing.Size(116, 56)
        Me.Button1GerarQrDinamico.TabIndex = 13
        Me.Button1GerarQrDinamico.Text = "Gerar Qr Dinámico"
        Me.Button1GerarQrDinamico.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(1056, 33)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(106, 82)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'ButtonListarCobrancasPix
        '
        Me.ButtonListarCobrancasPix.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonListarCobrancasPix.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.ButtonListarCobrancasPix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonListarCobrancasPix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonListarCobrancasPix.ForeColor = System.Drawing.Color.White
        Me.ButtonListarCobrancasPix.Location = New System.Drawing.Point(635, 147)
        Me.ButtonListarCobrancasPix.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonListarCobrancasPix.Name = "ButtonListarCobrancasPix"
        Me.ButtonListarCobrancasPix.Size = New System.Drawing.Size(229, 47)
        Me.ButtonListarCobrancasPix.TabIndex = 15
        Me.ButtonListarCobrancasPix.Text = "Listar Pix"
        Me.ButtonListarCobrancasPix.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(13, 294)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 50
        Me.DataGridView1.Size = New System.Drawing.Size(670, 216)
        Me.DataGridView1.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 565)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 18)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Token"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 514)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 18)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Pix Copia e Cola"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 247)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 18)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Status"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(268, 247)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 18)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "TxId"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 670)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 23
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1Config)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.MenuStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 140)
        Me.Panel1.TabIndex = 24
        '
        'Button1Config
        '
        Me.Button1Config.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button1Config.BackColor = System.Drawing.Color.White
        Me.Button1Config.BackgroundImage = CType(resources.GetObject("Button1Config.BackgroundImage"), System.Drawing.Image)
        Me.Button1Config.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1Config.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1Config.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1Config.ForeColor = System.Drawing.Color.White
        Me.Button1Config.Location = New System.Drawing.Point(888, 28)
        Me.Button1Config.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1Config.Name = "Button1Config"
        Me.Button1Config.Size = New System.Drawing.Size(101, 103)
        Me.Button1Config.TabIndex = 32
        Me.Button1Config.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 25)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(183, 112)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(234, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(494, 44)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Funções da API-PIX Banco"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(333, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 18)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Label5"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1006, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Button1Sair
        '
        Me.Button1Sair.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1Sair.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1Sair.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1Sair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1Sair.ForeColor = System.Drawing.Color.White
        Me.Button1Sair.Location = New System.Drawing.Point(872, 147)
        Me.Button1Sair.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1Sair.Name = "Button1Sair"
        Me.Button1Sair.Size = New System.Drawing.Size(118, 47)
        Me.Button1Sair.TabIndex = 25
        Me.Button1Sair.Text = "Sair"
        Me.Button1Sair.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"CONCLUIDA", "ATIVA", "TODOS"})
        Me.ComboBox1.Location = New System.Drawing.Point(694, 264)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(170, 26)
        Me.ComboBox1.TabIndex = 26
        Me.ComboBox1.Text = "CONCLUIDA"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(691, 246)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 18)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Filtrar Por Status"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(11, 219)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(125, 25)
        Me.DateTimePicker1.TabIndex = 28
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(142, 219)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(125, 25)
        Me.DateTimePicker2.TabIndex = 29
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(690, 529)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(252, 41)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Valor Total Pix"
        '
        'LabelvtotalPix
        '
        Me.LabelvtotalPix.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelvtotalPix.AutoSize = True
        Me.LabelvtotalPix.Font = New System.Drawing.Font("Bahnschrift SemiCondensed", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelvtotalPix.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelvtotalPix.Location = New System.Drawing.Point(681, 570)
        Me.LabelvtotalPix.Name = "LabelvtotalPix"
        Me.LabelvtotalPix.Size = New System.Drawing.Size(167, 96)
        Me.LabelvtotalPix.TabIndex = 31
        Me.LabelvtotalPix.Text = "0,00"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 199)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 18)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Data Inicial"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(139, 198)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 18)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Data Final"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(275, 205)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(194, 47)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Webhook"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'FrmCfPix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 692)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LabelvtotalPix)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button1Sair)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ButtonListarCobrancasPix)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button1GerarQrDinamico)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox3PixCopiaECola)
        Me.Controls.Add(Me.TextBoxTxtId)
        Me.Controls.Add(Me.TextBox1Status)
        Me.Controls.Add(Me.ButtonBuscarCobranca)
        Me.Controls.Add(Me.ButtonCriarCobranca)
        Me.Controls.Add(Me.TextBoxToken)
        Me.Controls.Add(Me.ButtonToken)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmCfPix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Funções Banco Sicredi da API-Pix          Desenvolvida por João Exemplo Silva n" &
    "a Linguagem Vb.Net na Data 12/10/2023 Alterada em 20/06/2024"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ButtonToken As Button
    Friend WithEvents ButtonCriarCobranca As Button
    Friend WithEvents ButtonBuscarCobranca As Button
    Friend WithEvents TextBoxToken As TextBox
    Friend WithEvents TextBox1Status As TextBox
    Friend WithEvents TextBoxTxtId As TextBox
    Friend WithEvents TextBox3PixCopiaECola As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button1GerarQrDinamico As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ButtonListarCobrancasPix As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Button1Sair As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label8 As Label
    Friend WithEvents LabelvtotalPix As Label
    Friend WithEvents Button1Config As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Button1 As Button
End Class
