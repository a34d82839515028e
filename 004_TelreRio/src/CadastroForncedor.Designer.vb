<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CadastroForncedor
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
        Dim ControleForLabel As System.Windows.Forms.Label
        Dim EmpresaForLabel As System.Windows.Forms.Label
        Dim ContatoForLabel As System.Windows.Forms.Label
        Dim EnderecoForLabel As System.Windows.Forms.Label
        Dim BairroForLabel As System.Windows.Forms.Label
        Dim CidadeForLabel As System.Windows.Forms.Label
        Dim EstadoForLabel As System.Windows.Forms.Label
        Dim CEPForLabel As System.Windows.Forms.Label
        Dim TelefoneForLabel As System.Windows.Forms.Label
        Dim CGCForLabel As System.Windows.Forms.Label
        Dim InscEstadForLabel As System.Windows.Forms.Label
        Dim ObsForLabel As System.Windows.Forms.Label
        Dim EMailForLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CadastroForncedor))
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TAB_FORNECEDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_FORNECEDORTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_FORNECEDORTableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.TAB_FORNECEDORBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TAB_FORNECEDORBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ControleForTextBox = New System.Windows.Forms.TextBox()
        Me.EmpresaForTextBox = New System.Windows.Forms.TextBox()
        Me.ContatoForTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoForTextBox = New System.Windows.Forms.TextBox()
        Me.BairroForTextBox = New System.Windows.Forms.TextBox()
        Me.CidadeForTextBox = New System.Windows.Forms.TextBox()
        Me.EstadoForComboBox = New System.Windows.Forms.ComboBox()
        Me.CEPForTextBox = New System.Windows.Forms.TextBox()
        Me.TelefoneForTextBox = New System.Windows.Forms.TextBox()
        Me.CGCForTextBox = New System.Windows.Forms.TextBox()
        Me.InscEstadForTextBox = New System.Windows.Forms.TextBox()
        Me.ObsForTextBox = New System.Windows.Forms.TextBox()
        Me.EMailForTextBox = New System.Windows.Forms.TextBox()
        ControleForLabel = New System.Windows.Forms.Label()
        EmpresaForLabel = New System.Windows.Forms.Label()
        ContatoForLabel = New System.Windows.Forms.Label()
        EnderecoForLabel = New System.Windows.Forms.Label()
        BairroForLabel = New System.Windows.Forms.Label()
        CidadeForLabel = New System.Windows.Forms.Label()
        EstadoForLabel = New System.Windows.Forms.Label()
        CEPForLabel = New System.Windows.Forms.Label()
        TelefoneForLabel = New System.Windows.Forms.Label()
        CGCForLabel = New System.Windows.Forms.Label()
        InscEstadForLabel = New System.Windows.Forms.Label()
        ObsForLabel = New System.Windows.Forms.Label()
        EMailForLabel = New System.Windows.Forms.Label()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_FORNECEDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_FORNECEDORBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB_FORNECEDORBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ControleForLabel
        '
        ControleForLabel.AutoSize = True
        ControleForLabel.Location = New System.Drawing.Point(28, 55)
        ControleForLabel.Name = "ControleForLabel"
        ControleForLabel.Size = New System.Drawing.Size(52, 15)
        ControleForLabel.TabIndex = 1
        ControleForLabel.Text = "Controle"
        '
        'EmpresaForLabel
        '
        EmpresaForLabel.AutoSize = True
        EmpresaForLabel.Location = New System.Drawing.Point(28, 93)
        EmpresaForLabel.Name = "EmpresaForLabel"
        EmpresaForLabel.Size = New System.Drawing.Size(67, 15)
        EmpresaForLabel.TabIndex = 3
        EmpresaForLabel.Text = "Fornecedor"
        '
        'ContatoForLabel
        '
        ContatoForLabel.AutoSize = True
        ContatoForLabel.Location = New System.Drawing.Point(28, 138)
        ContatoForLabel.Name = "ContatoForLabel"
        ContatoForLabel.Size = New System.Drawing.Size(49, 15)
        ContatoForLabel.TabIndex = 5
        ContatoForLabel.Text = "Contato"
        '
        'EnderecoForLabel
        '
        EnderecoForLabel.AutoSize = True
        EnderecoForLabel.Location = New System.Drawing.Point(245, 138)
        EnderecoForLabel.Name = "EnderecoForLabel"
        EnderecoForLabel.Size = New System.Drawing.Size(56, 15)
        EnderecoForLabel.TabIndex = 7
        EnderecoForLabel.Text = "Endereco"
        '
        'BairroForLabel
        '
        BairroForLabel.AutoSize = True
        BairroForLabel.Location = New System.Drawing.Point(28, 182)
        BairroForLabel.Name = "BairroForLabel"
        BairroForLabel.Size = New System.Drawing.Size(38, 15)
        BairroForLabel.TabIndex = 9
        BairroForLabel.Text = "Bairro"
        '
        'CidadeForLabel
        '
        CidadeForLabel.AutoSize = True
        CidadeForLabel.Location = New System.Drawing.Point(255, 183)
        CidadeForLabel.Name = "CidadeForLabel"
        CidadeForLabel.Size = New System.Drawing.Size(46, 15)
        CidadeForLabel.TabIndex = 11
        CidadeForLabel.Text = "Cidade "
        '
        'EstadoForLabel
        '
        EstadoForLabel.AutoSize = True
        EstadoForLabel.Location = New System.Drawing.Point(506, 182)
        EstadoForLabel.Name = "EstadoForLabel"
        EstadoForLabel.Size = New System.Drawing.Size(42, 15)
        EstadoForLabel.TabIndex = 13
        EstadoForLabel.Text = "Estado"
        '
        'CEPForLabel
        '
        CEPForLabel.AutoSize = True
        CEPForLabel.Location = New System.Drawing.Point(36, 223)
        CEPForLabel.Name = "CEPForLabel"
        CEPForLabel.Size = New System.Drawing.Size(30, 15)
        CEPForLabel.TabIndex = 15
        CEPForLabel.Text = "CEP:"
        '
        'TelefoneForLabel
        '
        TelefoneForLabel.AutoSize = True
        TelefoneForLabel.Location = New System.Drawing.Point(247, 223)
        TelefoneForLabel.Name = "TelefoneForLabel"
        TelefoneForLabel.Size = New System.Drawing.Size(52, 15)
        TelefoneForLabel.TabIndex = 17
        TelefoneForLabel.Text = "Telefone"
        '
        'CGCForLabel
        '
        CGCForLabel.AutoSize = True
        CGCForLabel.Location = New System.Drawing.Point(451, 221)
        CGCForLabel.Name = "CGCForLabel"
        CGCForLabel.Size = New System.Drawing.Size(34, 15)
        CGCForLabel.TabIndex = 19
        CGCForLabel.Text = "CNPJ"
        '
        'InscEstadForLabel
        '
        InscEstadForLabel.AutoSize = True
        InscEstadForLabel.Location = New System.Drawing.Point(20, 259)
        InscEstadForLabel.Name = "InscEstadForLabel"
        InscEstadForLabel.Size = New System.Drawing.Size(76, 15)
        InscEstadForLabel.TabIndex = 21
        InscEstadForLabel.Text = "Insc Estadual"
        '
        'ObsForLabel
        '
        ObsForLabel.AutoSize = True
        ObsForLabel.Location = New System.Drawing.Point(245, 323)
        ObsForLabel.Name = "ObsForLabel"
        ObsForLabel.Size = New System.Drawing.Size(51, 15)
        ObsForLabel.TabIndex = 23
        ObsForLabel.Text = "Obs For:"
        '
        'EMailForLabel
        '
        EMailForLabel.AutoSize = True
        EMailForLabel.Location = New System.Drawing.Point(41, 288)
        EMailForLabel.Name = "EMailForLabel"
        EMailForLabel.Size = New System.Drawing.Size(62, 15)
        EMailForLabel.TabIndex = 25
        EMailForLabel.Text = "e Mail For:"
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TAB_FORNECEDORBindingSource
        '
        Me.TAB_FORNECEDORBindingSource.DataMember = "TAB_FORNECEDOR"
        Me.TAB_FORNECEDORBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_FORNECEDORTableAdapter
        '
        Me.TAB_FORNECEDORTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA1TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA4TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CLIENTETableAdapter = Nothing
        Me.TableAdapterManager.TAB_EMPRESATableAdapter = Nothing
        Me.TableAdapterManager.TAB_ESTOQUETableAdapter = Nothing
        Me.TableAdapterManager.TAB_FORMA_PAG_RECTableAdapter = Nothing
        Me.TableAdapterManager.TAB_FORNECEDORTableAdapter = Me.TAB_FORNECEDORTableAdapter
        Me.TableAdapterManager.TAB_HAVER_RECTableAdapter = Nothing
        Me.TableAdapterManager.TAB_PAGARTableAdapter = Nothing
        Me.TableAdapterManager.TAB_PRODUTOS_SUBSTTableAdapter = Nothing
        Me.TableAdapterManager.TAB_RECEBERTableAdapter = Nothing
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PAGAMENTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TelreRio._OBSATODataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TAB_FORNECEDORBindingNavigator
        '
        Me.TAB_FORNECEDORBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TAB_FORNECEDORBindingNavigator.BindingSource = Me.TAB_FORNECEDORBindingSource
        Me.TAB_FORNECEDORBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TAB_FORNECEDORBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TAB_FORNECEDORBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TAB_FORNECEDORBindingNavigatorSaveItem})
        Me.TAB_FORNECEDORBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TAB_FORNECEDORBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TAB_FORNECEDORBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TAB_FORNECEDORBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TAB_FORNECEDORBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TAB_FORNECEDORBindingNavigator.Name = "TAB_FORNECEDORBindingNavigator"
        Me.TAB_FORNECEDORBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TAB_FORNECEDORBindingNavigator.Size = New System.Drawing.Size(713, 25)
        Me.TAB_FORNECEDORBindingNavigator.TabIndex = 0
        Me.TAB_FORNECEDORBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Adicionar novo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de itens"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Excluir"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover primeiro"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posição"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posição atual"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Mover próximo"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Mover último"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TAB_FORNECEDORBindingNavigatorSaveItem
        '
        Me.TAB_FORNECEDORBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TAB_FORNECEDORBindingNavigatorSaveItem.Image = CType(resources.GetObject("TAB_FORNECEDORBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TAB_FORNECEDORBindingNavigatorSaveItem.Name = "TAB_FORNECEDORBindingNavigatorSaveItem"
        Me.TAB_FORNECEDORBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TAB_FORNECEDORBindingNavigatorSaveItem.Text = "Salvar Dados"
        '
        'ControleForTextBox
        '
        Me.ControleForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "ControleFor", True))
        Me.ControleForTextBox.Enabled = False
        Me.ControleForTextBox.Location = New System.Drawing.Point(109, 52)
        Me.ControleForTextBox.Name = "ControleForTextBox"
        Me.ControleForTextBox.Size = New System.Drawing.Size(75, 23)
        Me.ControleForTextBox.TabIndex = 2
        '
        'EmpresaForTextBox
        '
        Me.EmpresaForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "EmpresaFor", True))
        Me.EmpresaForTextBox.Location = New System.Drawing.Point(109, 90)
        Me.EmpresaForTextBox.Name = "EmpresaForTextBox"
        Me.EmpresaForTextBox.Size = New System.Drawing.Size(575, 23)
        Me.EmpresaForTextBox.TabIndex = 4
        '
        'ContatoForTextBox
        '
        Me.ContatoForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "ContatoFor", True))
        Me.ContatoForTextBox.Location = New System.Drawing.Point(109, 135)
        Me.ContatoForTextBox.Name = "ContatoForTextBox"
        Me.ContatoForTextBox.Size = New System.Drawing.Size(130, 23)
        Me.ContatoForTextBox.TabIndex = 6
        '
        'EnderecoForTextBox
        '
        Me.EnderecoForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "EnderecoFor", True))
        Me.EnderecoForTextBox.Location = New System.Drawing.Point(307, 135)
        Me.EnderecoForTextBox.Name = "EnderecoForTextBox"
        Me.EnderecoForTextBox.Size = New System.Drawing.Size(377, 23)
        Me.EnderecoForTextBox.TabIndex = 8
        '
        'BairroForTextBox
        '
        Me.BairroForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "BairroFor", True))
        Me.BairroForTextBox.Location = New System.Drawing.Point(109, 179)
        Me.BairroForTextBox.Name = "BairroForTextBox"
        Me.BairroForTextBox.Size = New System.Drawing.Size(130, 23)
        Me.BairroForTextBox.TabIndex = 10
        '
        'CidadeForTextBox
        '
        Me.CidadeForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "CidadeFor", True))
        Me.CidadeForTextBox.Location = New System.Drawing.Point(307, 179)
        Me.CidadeForTextBox.Name = "CidadeForTextBox"
        Me.CidadeForTextBox.Size = New System.Drawing.Size(193, 23)
        Me.CidadeForTextBox.TabIndex = 12
        '
        'EstadoForComboBox
        '
        Me.EstadoForComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "EstadoFor", True))
        Me.EstadoForComboBox.FormattingEnabled = True
        Me.EstadoForComboBox.Items.AddRange(New Object() {"PA"})
        Me.EstadoForComboBox.Location = New System.Drawing.Point(580, 179)
        Me.EstadoForComboBox.Name = "EstadoForComboBox"
        Me.EstadoForComboBox.Size = New System.Drawing.Size(104, 23)
        Me.EstadoForComboBox.TabIndex = 14
        '
        'CEPForTextBox
        '
        Me.CEPForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "CEPFor", True))
        Me.CEPForTextBox.Location = New System.Drawing.Point(109, 218)
        Me.CEPForTextBox.Name = "CEPForTextBox"
        Me.CEPForTextBox.Size = New System.Drawing.Size(130, 23)
        Me.CEPForTextBox.TabIndex = 16
        '
        'TelefoneForTextBox
        '
        Me.TelefoneForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "TelefoneFor", True))
        Me.TelefoneForTextBox.Location = New System.Drawing.Point(307, 218)
        Me.TelefoneForTextBox.Name = "TelefoneForTextBox"
        Me.TelefoneForTextBox.Size = New System.Drawing.Size(133, 23)
        Me.TelefoneForTextBox.TabIndex = 18
        '
        'CGCForTextBox
        '
        Me.CGCForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "CGCFor", True))
        Me.CGCForTextBox.Location = New System.Drawing.Point(499, 218)
        Me.CGCForTextBox.Name = "CGCForTextBox"
        Me.CGCForTextBox.Size = New System.Drawing.Size(185, 23)
        Me.CGCForTextBox.TabIndex = 20
        '
        'InscEstadForTextBox
        '
        Me.InscEstadForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "InscEstadFor", True))
        Me.InscEstadForTextBox.Location = New System.Drawing.Point(109, 256)
        Me.InscEstadForTextBox.Name = "InscEstadForTextBox"
        Me.InscEstadForTextBox.Size = New System.Drawing.Size(130, 23)
        Me.InscEstadForTextBox.TabIndex = 22
        '
        'ObsForTextBox
        '
        Me.ObsForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "ObsFor", True))
        Me.ObsForTextBox.Location = New System.Drawing.Point(307, 320)
        Me.ObsForTextBox.Multiline = True
        Me.ObsForTextBox.Name = "ObsForTextBox"
        Me.ObsForTextBox.Size = New System.Drawing.Size(377, 92)
        Me.ObsForTextBox.TabIndex = 24
        '
        'EMailForTextBox
        '
        Me.EMailForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORNECEDORBindingSource, "eMailFor", True))
        Me.EMailForTextBox.Location = New System.Drawing.Point(109, 285)
        Me.EMailForTextBox.Name = "EMailForTextBox"
        Me.EMailForTextBox.Size = New System.Drawing.Size(575, 23)
        Me.EMailForTextBox.TabIndex = 26
        '
        'CadastroForncedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(713, 424)
        Me.Controls.Add(EMailForLabel)
        Me.Controls.Add(Me.EMailForTextBox)
        Me.Controls.Add(ObsForLabel)
        Me.Controls.Add(Me.ObsForTextBox)
        Me.Controls.Add(InscEstadForLabel)
        Me.Controls.Add(Me.InscEstadForTextBox)
        Me.Controls.Add(CGCForLabel)
        Me.Controls.Add(Me.CGCForTextBox)
        Me.Controls.Add(TelefoneForLabel)
        Me.Controls.Add(Me.TelefoneForTextBox)
        Me.Controls.Add(CEPForLabel)
        Me.Controls.Add(Me.CEPForTextBox)
        Me.Controls.Add(EstadoForLabel)
        Me.Controls.Add(Me.EstadoForComboBox)
        Me.Controls.Add(CidadeForLabel)
        Me.Controls.Add(Me.CidadeForTextBox)
        Me.Controls.Add(BairroForLabel)
        Me.Controls.Add(Me.BairroForTextBox)
        Me.Controls.Add(EnderecoForLabel)
        Me.Controls.Add(Me.EnderecoForTextBox)
        Me.Controls.Add(ContatoForLabel)
        Me.Controls.Add(Me.ContatoForTextBox)
        Me.Controls.Add(EmpresaForLabel)
        Me.Controls.Add(Me.EmpresaForTextBox)
        Me.Controls.Add(ControleForLabel)
        Me.Controls.Add(Me.ControleForTextBox)
        Me.Controls.Add(Me.TAB_FORNECEDORBindingNavigator)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "CadastroForncedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CadastroForncedor"
        Me.TopMost = True
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_FORNECEDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_FORNECEDORBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB_FORNECEDORBindingNavigator.ResumeLayout(False)
        Me.TAB_FORNECEDORBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents _OBSATODataSet As _OBSATODataSet
    Friend WithEvents TAB_FORNECEDORBindingSource As BindingSource
    Friend WithEvents TAB_FORNECEDORTableAdapter As _OBSATODataSetTableAdapters.TAB_FORNECEDORTableAdapter
    Friend WithEvents TableAdapterManager As _OBSATODataSetTableAdapters.TableAdapterManager
    Friend WithEvents TAB_FORNECEDORBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents TAB_FORNECEDORBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ControleForTextBox As TextBox
    Friend WithEvents EmpresaForTextBox As TextBox
    Friend WithEvents ContatoForTextBox As TextBox
    Friend WithEvents EnderecoForTextBox As TextBox
    Friend WithEvents BairroForTextBox As TextBox
    Friend WithEvents CidadeForTextBox As TextBox
    Friend WithEvents EstadoForComboBox As ComboBox
    Friend WithEvents CEPForTextBox As TextBox
    Friend WithEvents TelefoneForTextBox As TextBox
    Friend WithEvents CGCForTextBox As TextBox
    Friend WithEvents InscEstadForTextBox As TextBox
    Friend WithEvents ObsForTextBox As TextBox
    Friend WithEvents EMailForTextBox As TextBox
End Class
