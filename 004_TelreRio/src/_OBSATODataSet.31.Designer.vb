Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDA_PAGAMENTOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDA_PAGAMENTOSRow)
        
        Private columnControlePag As Global.System.Data.DataColumn
        
        Private columnDescricaoPag As Global.System.Data.DataColumn
        
        Private columnValorEntraPag As Global.System.Data.DataColumn
        
        Private columnValorSaiPag As Global.System.Data.DataColumn
        
        Private columnValorSaldoPag As Global.System.Data.DataColumn
        
        Private columnDescontosPag As Global.System.Data.DataColumn
        
        Private columnGeraContaPag As Global.System.Data.DataColumn
        
        Private columnPedidoVendaPag As Global.System.Data.DataColumn
        
        Private columnStatusVendaPag As Global.System.Data.DataColumn
        
        Private columnMaquinaPag As Global.System.Data.DataColumn
        
        Private columnDataPag As Global.System.Data.DataColumn
        
        Private columnHistorico As Global.System.Data.DataColumn
        
        Private columnSituacaoPag As Global.System.Data.DataColumn
        
        Private columnTipoOperacaoPag As Global.System.Data.DataColumn
        
        Private columnCodigoPag As Global.System.Data.DataColumn
        
        Private columnnAberturaPag As Global.System.Data.DataColumn
        
        Private columnSuprimentonAberturaPag As Global.System.Data.DataColumn
        
        Private columnSangrianAberturaPag As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PAGAMENTOSRowChanging As TAB_VENDA_PAGAMENTOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PAGAMENTOSRowChanged As TAB_VENDA_PAGAMENTOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PAGAMENTOSRowDeleting As TAB_VENDA_PAGAMENTOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PAGAMENTOSRowDeleted As TAB_VENDA_PAGAMENTOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_VENDA_PAGAMENTOSRow(ByVal row As TAB_VENDA_PAGAMENTOSRow)
            MyBase.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_VENDA_PAGAMENTOSRow(ByVal DescricaoPag As String, ByVal ValorEntraPag As Decimal, ByVal ValorSaiPag As Decimal, ByVal ValorSaldoPag As Decimal, ByVal DescontosPag As Decimal, ByVal GeraContaPag As Boolean, ByVal parentTAB_VENDARowByTAB_VENDA_TAB_VENDA_PAGAMENTOS As TAB_VENDARow, ByVal StatusVendaPag As String, ByVal MaquinaPag As String, ByVal DataPag As Date, ByVal Historico As String, ByVal SituacaoPag As String, ByVal TipoOperacaoPag As String, ByVal CodigoPag As String, ByVal nAberturaPag As Integer, ByVal SuprimentonAberturaPag As Integer, ByVal SangrianAberturaPag As Integer) As TAB_VENDA_PAGAMENTOSRow
            Dim rowTAB_VENDA_PAGAMENTOSRow As TAB_VENDA_PAGAMENTOSRow = CType(Me.NewRow,TAB_VENDA_PAGAMENTOSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DescricaoPag, ValorEntraPag, ValorSaiPag, ValorSaldoPag, DescontosPag, GeraContaPag, Nothing, StatusVendaPag, MaquinaPag, DataPag, Historico, SituacaoPag, TipoOperacaoPag, CodigoPag, nAberturaPag, SuprimentonAberturaPag, SangrianAberturaPag}
            If (Not (parentTAB_VENDARowByTAB_VENDA_TAB_VENDA_PAGAMENTOS) Is Nothing) Then
                columnValuesArray(7) = parentTAB_VENDARowByTAB_VENDA_TAB_VENDA_PAGAMENTOS(45)
            End If
            rowTAB_VENDA_PAGAMENTOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_VENDA_PAGAMENTOSRow)
            Return rowTAB_VENDA_PAGAMENTOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControlePag(ByVal ControlePag As Integer) As TAB_VENDA_PAGAMENTOSRow
            Return CType(Me.Rows.Find(New Object() {ControlePag}),TAB_VENDA_PAGAMENTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_VENDA_PAGAMENTOSDataTable = CType(MyBase.Clone,TAB_VENDA_PAGAMENTOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_VENDA_PAGAMENTOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControlePag = MyBase.Columns("ControlePag")
            Me.columnDescricaoPag = MyBase.Columns("DescricaoPag")
            Me.columnValorEntraPag = MyBase.Columns("ValorEntraPag")
            Me.columnValorSaiPag = MyBase.Columns("ValorSaiPag")
            Me.columnValorSaldoPag = MyBase.Columns("ValorSaldoPag")
            Me.columnDescontosPag = MyBase.Columns("DescontosPag")
            Me.columnGeraContaPag = MyBase.Columns("GeraContaPag")
            Me.columnPedidoVendaPag = MyBase.Columns("PedidoVendaPag")
            Me.columnStatusVendaPag = MyBase.Columns("StatusVendaPag")
            Me.columnMaquinaPag = MyBase.Columns("MaquinaPag")
            Me.columnDataPag = MyBase.Columns("DataPag")
            Me.columnHistorico = MyBase.Columns("Historico")
            Me.columnSituacaoPag = MyBase.Columns("SituacaoPag")
            Me.columnTipoOperacaoPag = MyBase.Columns("TipoOperacaoPag")
            Me.columnCodigoPag = MyBase.Columns("CodigoPag")
            Me.columnnAberturaPag = MyBase.Columns("nAberturaPag")
            Me.columnSuprimentonAberturaPag = MyBase.Columns("SuprimentonAberturaPag")
            Me.columnSangrianAberturaPag = MyBase.Columns("SangrianAberturaPag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControlePag = New Global.System.Data.DataColumn("ControlePag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlePag)
            Me.columnDescricaoPag = New Global.System.Data.DataColumn("DescricaoPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescricaoPag)
            Me.columnValorEntraPag = New Global.System.Data.DataColumn("ValorEntraPag", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorEntraPag)
            Me.columnValorSaiPag = New Global.System.Data.DataColumn("ValorSaiPag", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorSaiPag)
            Me.columnValorSaldoPag = New Global.System.Data.DataColumn("ValorSaldoPag", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorSaldoPag)
            Me.columnDescontosPag = New Global.System.Data.DataColumn("DescontosPag", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontosPag)
            Me.columnGeraContaPag = New Global.System.Data.DataColumn("GeraContaPag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeraContaPag)
            Me.columnPedidoVendaPag = New Global.System.Data.DataColumn("PedidoVendaPag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoVendaPag)
            Me.columnStatusVendaPag = New Global.System.Data.DataColumn("StatusVendaPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusVendaPag)
            Me.columnMaquinaPag = New Global.System.Data.DataColumn("MaquinaPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaquinaPag)
            Me.columnDataPag = New Global.System.Data.DataColumn("DataPag", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPag)
            Me.columnHistorico = New Global.System.Data.DataColumn("Historico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistorico)
            Me.columnSituacaoPag = New Global.System.Data.DataColumn("SituacaoPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituacaoPag)
            Me.columnTipoOperacaoPag = New Global.System.Data.DataColumn("TipoOperacaoPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOperacaoPag)
            Me.columnCodigoPag = New Global.System.Data.DataColumn("CodigoPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPag)
            Me.columnnAberturaPag = New Global.System.Data.DataColumn("nAberturaPag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnAberturaPag)
            Me.columnSuprimentonAberturaPag = New Global.System.Data.DataColumn("SuprimentonAberturaPag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuprimentonAberturaPag)
            Me.columnSangrianAberturaPag = New Global.System.Data.DataColumn("SangrianAberturaPag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSangrianAberturaPag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControlePag}, true))
            Me.columnControlePag.AutoIncrement = true
            Me.columnControlePag.AutoIncrementSeed = -1
            Me.columnControlePag.AutoIncrementStep = -1
            Me.columnControlePag.AllowDBNull = false
            Me.columnControlePag.ReadOnly = true
            Me.columnControlePag.Unique = true
            Me.columnDescricaoPag.MaxLength = 500
            Me.columnStatusVendaPag.MaxLength = 50
            Me.columnMaquinaPag.MaxLength = 70
            Me.columnHistorico.MaxLength = 500
            Me.columnSituacaoPag.MaxLength = 50
            Me.columnTipoOperacaoPag.MaxLength = 100
            Me.columnCodigoPag.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_VENDA_PAGAMENTOSRow() As TAB_VENDA_PAGAMENTOSRow
            Return CType(Me.NewRow,TAB_VENDA_PAGAMENTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_VENDA_PAGAMENTOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_VENDA_PAGAMENTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAB_VENDA_PAGAMENTOSRowChanged(Me, New TAB_VENDA_PAGAMENTOSRowChangeEvent(CType(e.Row,TAB_VENDA_PAGAMENTOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TAB_VENDA_PAGAMENTOSRowChanging(Me, New TAB_VENDA_PAGAMENTOSRowChangeEvent(CType(e.Row,TAB_VENDA_PAGAMENTOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TAB_VENDA_PAGAMENTOSRowDeleted(Me, New TAB_VENDA_PAGAMENTOSRowChangeEvent(CType(e.Row,TAB_VENDA_PAGAMENTOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TAB_VENDA_PAGAMENTOSRowDeleting(Me, New TAB_VENDA_PAGAMENTOSRowChangeEvent(CType(e.Row,TAB_VENDA_PAGAMENTOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_VENDA_PAGAMENTOSRow(ByVal row As TAB_VENDA_PAGAMENTOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _OBSATODataSet = New _OBSATODataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TAB_VENDA_PAGAMENTOSDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TAB_CAIXA4Row
        Inherits Global.System.Data.DataRow
        
        Private tableTAB_CAIXA4 As TAB_CAIXA4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAB_CAIXA4 = CType(Me.Table,TAB_CAIXA4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleCaixa4() As Integer
            Get
                Return CType(Me(Me.tableTAB_CAIXA4.ControleCaixa4Column),Integer)
            End Get
            Set
                Me(Me.tableTAB_CAIXA4.ControleCaixa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescricaoCaixa4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CAIXA4.DescricaoCaixa4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescricaoCaixa4' na tabela 'TAB_CAIXA4' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CAIXA4.DescricaoCaixa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OperacaoCaixa4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CAIXA4.OperacaoCaixa4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'OperacaoCaixa4' na tabela 'TAB_CAIXA4' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CAIXA4.OperacaoCaixa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodigoCaixa4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CAIXA4.CodigoCaixa4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodigoCaixa4' na tabela 'TAB_CAIXA4' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CAIXA4.CodigoCaixa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContaCaixa4() As Boolean
            Get
                Return CType(Me(Me.tableTAB_CAIXA4.ContaCaixa4Column),Boolean)
            End Get
            Set
                Me(Me.tableTAB_CAIXA4.ContaCaixa4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
