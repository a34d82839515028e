Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_USUARIOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_USUARIOSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoCompras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoVendasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoVendas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoConfigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoConfig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoLogin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoCaixaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoCaixa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoAjudaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoAjuda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoSairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoSair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoAtualizarSistemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoAtualizarSistema
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoLogAcessosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoLogAcessos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoCadVendedoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoCadVendedores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarcarTodosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcarTodos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesmarcarTodosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesmarcarTodos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaixaUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaixaUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_USUARIOSRow
            Get
                Return CType(Me.Rows(index),TAB_USUARIOSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_USUARIOSRow(ByVal row As TAB_USUARIOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_USUARIOSRow( _
                    ByVal Nivel As Integer,  _
                    ByVal Usuario As String,  _
                    ByVal Senha As String,  _
                    ByVal Imagem() As Byte,  _
                    ByVal DataAcessoUlt As Date,  _
                    ByVal HoraAcessoUlt As System.TimeSpan,  _
                    ByVal AcessoEmpresa As Boolean,  _
                    ByVal AcessoFornecedor As Boolean,  _
                    ByVal AcessoClientes As Boolean,  _
                    ByVal AcessoCompras As Boolean,  _
                    ByVal AcessoEstoque As Boolean,  _
                    ByVal AcessoVendas As Boolean,  _
                    ByVal AcessoReceber As Boolean,  _
                    ByVal AcessoPagar As Boolean,  _
                    ByVal AcessoConfig As Boolean,  _
                    ByVal AcessoLogin As Boolean,  _
                    ByVal AcessoCaixa As Boolean,  _
                    ByVal AcessoWeb As Boolean,  _
                    ByVal AcessoAjuda As Boolean,  _
                    ByVal AcessoSair As Boolean,  _
                    ByVal AcessoAtualizarSistema As Boolean,  _
                    ByVal AcessoLogAcessos As Boolean,  _
                    ByVal AcessoCadVendedores As Boolean,  _
                    ByVal MarcarTodos As Boolean,  _
                    ByVal DesmarcarTodos As Boolean,  _
                    ByVal CaixaUsuario As String) As TAB_USUARIOSRow
            Dim rowTAB_USUARIOSRow As TAB_USUARIOSRow = CType(Me.NewRow,TAB_USUARIOSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nivel, Usuario, Senha, Imagem, DataAcessoUlt, HoraAcessoUlt, AcessoEmpresa, AcessoFornecedor, AcessoClientes, AcessoCompras, AcessoEstoque, AcessoVendas, AcessoReceber, AcessoPagar, AcessoConfig, AcessoLogin, AcessoCaixa, AcessoWeb, AcessoAjuda, AcessoSair, AcessoAtualizarSistema, AcessoLogAcessos, AcessoCadVendedores, MarcarTodos, DesmarcarTodos, CaixaUsuario}
            rowTAB_USUARIOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_USUARIOSRow)
            Return rowTAB_USUARIOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleUsuario(ByVal ControleUsuario As Integer) As TAB_USUARIOSRow
            Return CType(Me.Rows.Find(New Object() {ControleUsuario}),TAB_USUARIOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_USUARIOSDataTable = CType(MyBase.Clone,TAB_USUARIOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_USUARIOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleUsuario = MyBase.Columns("ControleUsuario")
            Me.columnNivel = MyBase.Columns("Nivel")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnSenha = MyBase.Columns("Senha")
            Me.columnImagem = MyBase.Columns("Imagem")
            Me.columnDataAcessoUlt = MyBase.Columns("DataAcessoUlt")
            Me.columnHoraAcessoUlt = MyBase.Columns("HoraAcessoUlt")
            Me.columnAcessoEmpresa = MyBase.Columns("AcessoEmpresa")
            Me.columnAcessoFornecedor = MyBase.Columns("AcessoFornecedor")
            Me.columnAcessoClientes = MyBase.Columns("AcessoClientes")
            Me.columnAcessoCompras = MyBase.Columns("AcessoCompras")
            Me.columnAcessoEstoque = MyBase.Columns("AcessoEstoque")
            Me.columnAcessoVendas = MyBase.Columns("AcessoVendas")
            Me.columnAcessoReceber = MyBase.Columns("AcessoReceber")
            Me.columnAcessoPagar = MyBase.Columns("AcessoPagar")
            Me.columnAcessoConfig = MyBase.Columns("AcessoConfig")
            Me.columnAcessoLogin = MyBase.Columns("AcessoLogin")
            Me.columnAcessoCaixa = MyBase.Columns("AcessoCaixa")
            Me.columnAcessoWeb = MyBase.Columns("AcessoWeb")
            Me.columnAcessoAjuda = MyBase.Columns("AcessoAjuda")
            Me.columnAcessoSair = MyBase.Columns("AcessoSair")
            Me.columnAcessoAtualizarSistema = MyBase.Columns("AcessoAtualizarSistema")
            Me.columnAcessoLogAcessos = MyBase.Columns("AcessoLogAcessos")
            Me.columnAcessoCadVendedores = MyBase.Columns("AcessoCadVendedores")
            Me.columnMarcarTodos = MyBase.Columns("MarcarTodos")
            Me.columnDesmarcarTodos = MyBase.Columns("DesmarcarTodos")
            Me.columnCaixaUsuario = MyBase.Columns("CaixaUsuario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleUsuario = New Global.System.Data.DataColumn("ControleUsuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleUsuario)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnSenha = New Global.System.Data.DataColumn("Senha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSenha)
            Me.columnImagem = New Global.System.Data.DataColumn("Imagem", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagem)
            Me.columnDataAcessoUlt = New Global.System.Data.DataColumn("DataAcessoUlt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataAcessoUlt)
            Me.columnHoraAcessoUlt = New Global.System.Data.DataColumn("HoraAcessoUlt", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraAcessoUlt)
            Me.columnAcessoEmpresa = New Global.System.Data.DataColumn("AcessoEmpresa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoEmpresa)
            Me.columnAcessoFornecedor = New Global.System.Data.DataColumn("AcessoFornecedor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoFornecedor)
            Me.columnAcessoClientes = New Global.System.Data.DataColumn("AcessoClientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoClientes)
            Me.columnAcessoCompras = New Global.System.Data.DataColumn("AcessoCompras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoCompras)
            Me.columnAcessoEstoque = New Global.System.Data.DataColumn("AcessoEstoque", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoEstoque)
            Me.columnAcessoVendas = New Global.System.Data.DataColumn("AcessoVendas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoVendas)
            Me.columnAcessoReceber = New Global.System.Data.DataColumn("AcessoReceber", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoReceber)
            Me.columnAcessoPagar = New Global.System.Data.DataColumn("AcessoPagar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoPagar)
            Me.columnAcessoConfig = New Global.System.Data.DataColumn("AcessoConfig", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoConfig)
            Me.columnAcessoLogin = New Global.System.Data.DataColumn("AcessoLogin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoLogin)
            Me.columnAcessoCaixa = New Global.System.Data.DataColumn("AcessoCaixa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoCaixa)
            Me.columnAcessoWeb = New Global.System.Data.DataColumn("AcessoWeb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoWeb)
            Me.columnAcessoAjuda = New Global.System.Data.DataColumn("AcessoAjuda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoAjuda)
            Me.columnAcessoSair = New Global.System.Data.DataColumn("AcessoSair", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoSair)
            Me.columnAcessoAtualizarSistema = New Global.System.Data.DataColumn("AcessoAtualizarSistema", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoAtualizarSistema)
            Me.columnAcessoLogAcessos = New Global.System.Data.DataColumn("AcessoLogAcessos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoLogAcessos)
            Me.columnAcessoCadVendedores = New Global.System.Data.DataColumn("AcessoCadVendedores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoCadVendedores)
            Me.columnMarcarTodos = New Global.System.Data.DataColumn("MarcarTodos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcarTodos)
            Me.columnDesmarcarTodos = New Global.System.Data.DataColumn("DesmarcarTodos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesmarcarTodos)
            Me.columnCaixaUsuario = New Global.System.Data.DataColumn("CaixaUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixaUsuario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleUsuario}, true))
            Me.columnControleUsuario.AutoIncrement = true
            Me.columnControleUsuario.AutoIncrementSeed = -1
            Me.columnControleUsuario.AutoIncrementStep = -1
            Me.columnControleUsuario.AllowDBNull = false
            Me.columnControleUsuario.ReadOnly = true
            Me.columnControleUsuario.Unique = true
            Me.columnUsuario.MaxLength = 50
            Me.columnSenha.MaxLength = 50
            Me.columnCaixaUsuario.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_USUARIOSRow() As TAB_USUARIOSRow
            Return CType(Me.NewRow,TAB_USUARIOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_USUARIOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_USUARIOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAB_USUARIOSRowChanged(Me, New TAB_USUARIOSRowChangeEvent(CType(e.Row,TAB_USUARIOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TAB_USUARIOSRowChanging(Me, New TAB_USUARIOSRowChangeEvent(CType(e.Row,TAB_USUARIOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TAB_USUARIOSRowDeleted(Me, New TAB_USUARIOSRowChangeEvent(CType(e.Row,TAB_USUARIOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TAB_USUARIOSRowDeleting(Me, New TAB_USUARIOSRowChangeEvent(CType(e.Row,TAB_USUARIOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_USUARIOSRow(ByVal row As TAB_USUARIOSRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
