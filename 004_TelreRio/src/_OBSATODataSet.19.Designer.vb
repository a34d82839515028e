Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_EMPRESADataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_EMPRESARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleEmitente = New Global.System.Data.DataColumn("ControleEmitente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleEmitente)
            Me.columnCnpjEmitente = New Global.System.Data.DataColumn("CnpjEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCnpjEmitente)
            Me.columnNomeEmitente = New Global.System.Data.DataColumn("NomeEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeEmitente)
            Me.columnFantasiaEmitente = New Global.System.Data.DataColumn("FantasiaEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFantasiaEmitente)
            Me.columnLogradouroEmitente = New Global.System.Data.DataColumn("LogradouroEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogradouroEmitente)
            Me.columnNumeroEmitente = New Global.System.Data.DataColumn("NumeroEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroEmitente)
            Me.columnComplEmitente = New Global.System.Data.DataColumn("ComplEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplEmitente)
            Me.columnBairroEmitente = New Global.System.Data.DataColumn("BairroEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairroEmitente)
            Me.columnCodMunEmitente = New Global.System.Data.DataColumn("CodMunEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodMunEmitente)
            Me.columnMunicipioEmitente = New Global.System.Data.DataColumn("MunicipioEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipioEmitente)
            Me.columnUFEmitente = New Global.System.Data.DataColumn("UFEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFEmitente)
            Me.columnCepEmitente = New Global.System.Data.DataColumn("CepEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCepEmitente)
            Me.columnCodPaisEmitente = New Global.System.Data.DataColumn("CodPaisEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPaisEmitente)
            Me.columnNomePaisEmitente = New Global.System.Data.DataColumn("NomePaisEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomePaisEmitente)
            Me.columnFone1Emitente = New Global.System.Data.DataColumn("Fone1Emitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFone1Emitente)
            Me.columnFone2Emitente = New Global.System.Data.DataColumn("Fone2Emitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFone2Emitente)
            Me.columnIEEmitente = New Global.System.Data.DataColumn("IEEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEEmitente)
            Me.columnIMEmitente = New Global.System.Data.DataColumn("IMEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMEmitente)
            Me.columnCNAEEmitente = New Global.System.Data.DataColumn("CNAEEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNAEEmitente)
            Me.columnRegimeContabilCRTEmitente = New Global.System.Data.DataColumn("RegimeContabilCRTEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimeContabilCRTEmitente)
            Me.columnResponsEmitente = New Global.System.Data.DataColumn("ResponsEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsEmitente)
            Me.columnEmailEmitente = New Global.System.Data.DataColumn("EmailEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailEmitente)
            Me.columnLicencaEmitente = New Global.System.Data.DataColumn("LicencaEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicencaEmitente)
            Me.columnMensagemCobraEmitente = New Global.System.Data.DataColumn("MensagemCobraEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensagemCobraEmitente)
            Me.columnLogoEmpresa = New Global.System.Data.DataColumn("LogoEmpresa", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoEmpresa)
            Me.columnSerieCertEmitente = New Global.System.Data.DataColumn("SerieCertEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieCertEmitente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleEmitente}, true))
            Me.columnControleEmitente.AutoIncrement = true
            Me.columnControleEmitente.AutoIncrementSeed = -1
            Me.columnControleEmitente.AutoIncrementStep = -1
            Me.columnControleEmitente.AllowDBNull = false
            Me.columnControleEmitente.ReadOnly = true
            Me.columnControleEmitente.Unique = true
            Me.columnCnpjEmitente.MaxLength = 18
            Me.columnNomeEmitente.MaxLength = 120
            Me.columnFantasiaEmitente.MaxLength = 120
            Me.columnLogradouroEmitente.MaxLength = 100
            Me.columnNumeroEmitente.MaxLength = 10
            Me.columnComplEmitente.MaxLength = 100
            Me.columnBairroEmitente.MaxLength = 80
            Me.columnCodMunEmitente.MaxLength = 20
            Me.columnMunicipioEmitente.MaxLength = 50
            Me.columnUFEmitente.MaxLength = 2
            Me.columnCepEmitente.MaxLength = 15
            Me.columnCodPaisEmitente.MaxLength = 8
            Me.columnNomePaisEmitente.MaxLength = 20
            Me.columnFone1Emitente.MaxLength = 12
            Me.columnFone2Emitente.MaxLength = 12
            Me.columnIEEmitente.MaxLength = 10
            Me.columnIMEmitente.MaxLength = 10
            Me.columnCNAEEmitente.MaxLength = 10
            Me.columnRegimeContabilCRTEmitente.MaxLength = 80
            Me.columnResponsEmitente.MaxLength = 80
            Me.columnEmailEmitente.MaxLength = 200
            Me.columnLicencaEmitente.MaxLength = 500
            Me.columnMensagemCobraEmitente.MaxLength = 900
            Me.columnSerieCertEmitente.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_EMPRESARow() As TAB_EMPRESARow
            Return CType(Me.NewRow,TAB_EMPRESARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_EMPRESARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_EMPRESARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAB_EMPRESARowChanged(Me, New TAB_EMPRESARowChangeEvent(CType(e.Row,TAB_EMPRESARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TAB_EMPRESARowChanging(Me, New TAB_EMPRESARowChangeEvent(CType(e.Row,TAB_EMPRESARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TAB_EMPRESARowDeleted(Me, New TAB_EMPRESARowChangeEvent(CType(e.Row,TAB_EMPRESARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TAB_EMPRESARowDeleting(Me, New TAB_EMPRESARowChangeEvent(CType(e.Row,TAB_EMPRESARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_EMPRESARow(ByVal row As TAB_EMPRESARow)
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
            attribute2.FixedValue = "TAB_EMPRESADataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TAB_CAIXA1DataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_CAIXA1Row)
        
        Private columnTotalDeEntradasCaixa1 As Global.System.Data.DataColumn
        
        Private columnControleCaixa1 As Global.System.Data.DataColumn
        
        Private columnDataAberCaixa1 As Global.System.Data.DataColumn
        
        Private columnStatusCaixa1 As Global.System.Data.DataColumn
        
        Private columnOperadorAberCaixa1 As Global.System.Data.DataColumn
        
        Private columnSuprimentoCaixa1 As Global.System.Data.DataColumn
        
        Private columnSangriaCaixa1 As Global.System.Data.DataColumn
        
        Private columnComputadorCaixa1 As Global.System.Data.DataColumn
        
        Private columnNrAberturaCaixa1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_CAIXA1"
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
        Public ReadOnly Property TotalDeEntradasCaixa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDeEntradasCaixa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleCaixa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleCaixa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataAberCaixa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataAberCaixa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusCaixa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusCaixa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperadorAberCaixa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperadorAberCaixa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SuprimentoCaixa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuprimentoCaixa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SangriaCaixa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangriaCaixa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComputadorCaixa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComputadorCaixa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NrAberturaCaixa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrAberturaCaixa1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_CAIXA1Row
            Get
                Return CType(Me.Rows(index),TAB_CAIXA1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CAIXA1RowChanging As TAB_CAIXA1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CAIXA1RowChanged As TAB_CAIXA1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CAIXA1RowDeleting As TAB_CAIXA1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CAIXA1RowDeleted As TAB_CAIXA1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_CAIXA1Row(ByVal row As TAB_CAIXA1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_CAIXA1Row(ByVal TotalDeEntradasCaixa1 As Decimal, ByVal DataAberCaixa1 As Date, ByVal StatusCaixa1 As String, ByVal OperadorAberCaixa1 As String, ByVal SuprimentoCaixa1 As Double, ByVal SangriaCaixa1 As Double, ByVal ComputadorCaixa1 As String, ByVal NrAberturaCaixa1 As Integer) As TAB_CAIXA1Row
            Dim rowTAB_CAIXA1Row As TAB_CAIXA1Row = CType(Me.NewRow,TAB_CAIXA1Row)
            Dim columnValuesArray() As Object = New Object() {TotalDeEntradasCaixa1, Nothing, DataAberCaixa1, StatusCaixa1, OperadorAberCaixa1, SuprimentoCaixa1, SangriaCaixa1, ComputadorCaixa1, NrAberturaCaixa1}
            rowTAB_CAIXA1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_CAIXA1Row)
            Return rowTAB_CAIXA1Row
        End Function
        
    End Class
    
End Class
