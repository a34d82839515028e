Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTAB_CAIXA4 = CType(MyBase.Tables("TAB_CAIXA4"),TAB_CAIXA4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_CAIXA4) Is Nothing) Then
                Me.tableTAB_CAIXA4.InitVars
            End If
        End If
        Me.tableTAB_CLIENTE = CType(MyBase.Tables("TAB_CLIENTE"),TAB_CLIENTEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_CLIENTE) Is Nothing) Then
                Me.tableTAB_CLIENTE.InitVars
            End If
        End If
        Me.tableTAB_ESTOQUE = CType(MyBase.Tables("TAB_ESTOQUE"),TAB_ESTOQUEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_ESTOQUE) Is Nothing) Then
                Me.tableTAB_ESTOQUE.InitVars
            End If
        End If
        Me.tableTAB_VENDA = CType(MyBase.Tables("TAB_VENDA"),TAB_VENDADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_VENDA) Is Nothing) Then
                Me.tableTAB_VENDA.InitVars
            End If
        End If
        Me.tableTAB_VENDA_PRODUTOS = CType(MyBase.Tables("TAB_VENDA_PRODUTOS"),TAB_VENDA_PRODUTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_VENDA_PRODUTOS) Is Nothing) Then
                Me.tableTAB_VENDA_PRODUTOS.InitVars
            End If
        End If
        Me.tableTAB_USUARIOS = CType(MyBase.Tables("TAB_USUARIOS"),TAB_USUARIOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_USUARIOS) Is Nothing) Then
                Me.tableTAB_USUARIOS.InitVars
            End If
        End If
        Me.tableTAB_EMPRESA = CType(MyBase.Tables("TAB_EMPRESA"),TAB_EMPRESADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_EMPRESA) Is Nothing) Then
                Me.tableTAB_EMPRESA.InitVars
            End If
        End If
        Me.tableTAB_CAIXA1 = CType(MyBase.Tables("TAB_CAIXA1"),TAB_CAIXA1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_CAIXA1) Is Nothing) Then
                Me.tableTAB_CAIXA1.InitVars
            End If
        End If
        Me.tableIBPTAX_NFe = CType(MyBase.Tables("IBPTAX_NFe"),IBPTAX_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIBPTAX_NFe) Is Nothing) Then
                Me.tableIBPTAX_NFe.InitVars
            End If
        End If
        Me.tableTAB_FORMA_PAG_REC = CType(MyBase.Tables("TAB_FORMA_PAG_REC"),TAB_FORMA_PAG_RECDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_FORMA_PAG_REC) Is Nothing) Then
                Me.tableTAB_FORMA_PAG_REC.InitVars
            End If
        End If
        Me.tableTAB_RECEBER = CType(MyBase.Tables("TAB_RECEBER"),TAB_RECEBERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_RECEBER) Is Nothing) Then
                Me.tableTAB_RECEBER.InitVars
            End If
        End If
        Me.tableTAB_VENDEDOR = CType(MyBase.Tables("TAB_VENDEDOR"),TAB_VENDEDORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_VENDEDOR) Is Nothing) Then
                Me.tableTAB_VENDEDOR.InitVars
            End If
        End If
        Me.tableTAB_PRODUTOS_SUBST = CType(MyBase.Tables("TAB_PRODUTOS_SUBST"),TAB_PRODUTOS_SUBSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_PRODUTOS_SUBST) Is Nothing) Then
                Me.tableTAB_PRODUTOS_SUBST.InitVars
            End If
        End If
        Me.tableTAB_FORNECEDOR = CType(MyBase.Tables("TAB_FORNECEDOR"),TAB_FORNECEDORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_FORNECEDOR) Is Nothing) Then
                Me.tableTAB_FORNECEDOR.InitVars
            End If
        End If
        Me.tableTAB_HAVER_REC = CType(MyBase.Tables("TAB_HAVER_REC"),TAB_HAVER_RECDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_HAVER_REC) Is Nothing) Then
                Me.tableTAB_HAVER_REC.InitVars
            End If
        End If
        Me.tableTAB_PAGAR = CType(MyBase.Tables("TAB_PAGAR"),TAB_PAGARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_PAGAR) Is Nothing) Then
                Me.tableTAB_PAGAR.InitVars
            End If
        End If
        Me.tableTAB_VENDA_PAGAMENTOS = CType(MyBase.Tables("TAB_VENDA_PAGAMENTOS"),TAB_VENDA_PAGAMENTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_VENDA_PAGAMENTOS) Is Nothing) Then
                Me.tableTAB_VENDA_PAGAMENTOS.InitVars
            End If
        End If
        Me.relationTAB_VENDA_TAB_VENDA_PRODUTOS = Me.Relations("TAB_VENDA_TAB_VENDA_PRODUTOS")
        Me.relationTAB_VENDA_TAB_VENDA_PAGAMENTOS = Me.Relations("TAB_VENDA_TAB_VENDA_PAGAMENTOS")
        Me.relationTAB_RECEBER_TAB_HAVER_REC = Me.Relations("TAB_RECEBER_TAB_HAVER_REC")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "_OBSATODataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/_OBSATODataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTAB_CAIXA4 = New TAB_CAIXA4DataTable()
        MyBase.Tables.Add(Me.tableTAB_CAIXA4)
        Me.tableTAB_CLIENTE = New TAB_CLIENTEDataTable()
        MyBase.Tables.Add(Me.tableTAB_CLIENTE)
        Me.tableTAB_ESTOQUE = New TAB_ESTOQUEDataTable()
        MyBase.Tables.Add(Me.tableTAB_ESTOQUE)
        Me.tableTAB_VENDA = New TAB_VENDADataTable()
        MyBase.Tables.Add(Me.tableTAB_VENDA)
        Me.tableTAB_VENDA_PRODUTOS = New TAB_VENDA_PRODUTOSDataTable()
        MyBase.Tables.Add(Me.tableTAB_VENDA_PRODUTOS)
        Me.tableTAB_USUARIOS = New TAB_USUARIOSDataTable()
        MyBase.Tables.Add(Me.tableTAB_USUARIOS)
        Me.tableTAB_EMPRESA = New TAB_EMPRESADataTable()
        MyBase.Tables.Add(Me.tableTAB_EMPRESA)
        Me.tableTAB_CAIXA1 = New TAB_CAIXA1DataTable()
        MyBase.Tables.Add(Me.tableTAB_CAIXA1)
        Me.tableIBPTAX_NFe = New IBPTAX_NFeDataTable()
        MyBase.Tables.Add(Me.tableIBPTAX_NFe)
        Me.tableTAB_FORMA_PAG_REC = New TAB_FORMA_PAG_RECDataTable()
        MyBase.Tables.Add(Me.tableTAB_FORMA_PAG_REC)
        Me.tableTAB_RECEBER = New TAB_RECEBERDataTable()
        MyBase.Tables.Add(Me.tableTAB_RECEBER)
        Me.tableTAB_VENDEDOR = New TAB_VENDEDORDataTable()
        MyBase.Tables.Add(Me.tableTAB_VENDEDOR)
        Me.tableTAB_PRODUTOS_SUBST = New TAB_PRODUTOS_SUBSTDataTable()
        MyBase.Tables.Add(Me.tableTAB_PRODUTOS_SUBST)
        Me.tableTAB_FORNECEDOR = New TAB_FORNECEDORDataTable()
        MyBase.Tables.Add(Me.tableTAB_FORNECEDOR)
        Me.tableTAB_HAVER_REC = New TAB_HAVER_RECDataTable()
        MyBase.Tables.Add(Me.tableTAB_HAVER_REC)
        Me.tableTAB_PAGAR = New TAB_PAGARDataTable()
        MyBase.Tables.Add(Me.tableTAB_PAGAR)
        Me.tableTAB_VENDA_PAGAMENTOS = New TAB_VENDA_PAGAMENTOSDataTable()
        MyBase.Tables.Add(Me.tableTAB_VENDA_PAGAMENTOS)
        Me.relationTAB_VENDA_TAB_VENDA_PRODUTOS = New Global.System.Data.DataRelation("TAB_VENDA_TAB_VENDA_PRODUTOS", New Global.System.Data.DataColumn() {Me.tableTAB_VENDA.PedidoVendaColumn}, New Global.System.Data.DataColumn() {Me.tableTAB_VENDA_PRODUTOS.PedidoVendaProdutoColumn}, false)
        Me.relationTAB_VENDA_TAB_VENDA_PRODUTOS.Nested = true
        Me.Relations.Add(Me.relationTAB_VENDA_TAB_VENDA_PRODUTOS)
        Me.relationTAB_VENDA_TAB_VENDA_PAGAMENTOS = New Global.System.Data.DataRelation("TAB_VENDA_TAB_VENDA_PAGAMENTOS", New Global.System.Data.DataColumn() {Me.tableTAB_VENDA.PedidoVendaColumn}, New Global.System.Data.DataColumn() {Me.tableTAB_VENDA_PAGAMENTOS.PedidoVendaPagColumn}, false)
        Me.relationTAB_VENDA_TAB_VENDA_PAGAMENTOS.Nested = true
        Me.Relations.Add(Me.relationTAB_VENDA_TAB_VENDA_PAGAMENTOS)
        Me.relationTAB_RECEBER_TAB_HAVER_REC = New Global.System.Data.DataRelation("TAB_RECEBER_TAB_HAVER_REC", New Global.System.Data.DataColumn() {Me.tableTAB_RECEBER.ControleReceberColumn}, New Global.System.Data.DataColumn() {Me.tableTAB_HAVER_REC.CodCliHaverColumn}, false)
        Me.relationTAB_RECEBER_TAB_HAVER_REC.Nested = true
        Me.Relations.Add(Me.relationTAB_RECEBER_TAB_HAVER_REC)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_CAIXA4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_CLIENTE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_ESTOQUE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_VENDA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_VENDA_PRODUTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_USUARIOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_EMPRESA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_CAIXA1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeIBPTAX_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_FORMA_PAG_REC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_RECEBER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_VENDEDOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_PRODUTOS_SUBST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_FORNECEDOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_HAVER_REC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_PAGAR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_VENDA_PAGAMENTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As _OBSATODataSet = New _OBSATODataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TAB_CAIXA4DataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_CAIXA4Row)
        
        Private columnControleCaixa4 As Global.System.Data.DataColumn
        
        Private columnDescricaoCaixa4 As Global.System.Data.DataColumn
        
        Private columnOperacaoCaixa4 As Global.System.Data.DataColumn
        
        Private columnCodigoCaixa4 As Global.System.Data.DataColumn
        
        Private columnContaCaixa4 As Global.System.Data.DataColumn
        
        Private columnSaidaCaixa4 As Global.System.Data.DataColumn
        
        Private columnEntradaCaixa4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_CAIXA4"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleCaixa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleCaixa4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescricaoCaixa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescricaoCaixa4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperacaoCaixa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperacaoCaixa4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoCaixa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCaixa4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContaCaixa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContaCaixa4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaidaCaixa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaidaCaixa4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EntradaCaixa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradaCaixa4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_CAIXA4Row
            Get
                Return CType(Me.Rows(index),TAB_CAIXA4Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CAIXA4RowChanging As TAB_CAIXA4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CAIXA4RowChanged As TAB_CAIXA4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CAIXA4RowDeleting As TAB_CAIXA4RowChangeEventHandler
        
    End Class
    
End Class
