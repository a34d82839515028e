Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("_OBSATODataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTAB_CAIXA4 As TAB_CAIXA4DataTable
    
    Private tableTAB_CLIENTE As TAB_CLIENTEDataTable
    
    Private tableTAB_ESTOQUE As TAB_ESTOQUEDataTable
    
    Private tableTAB_VENDA As TAB_VENDADataTable
    
    Private tableTAB_VENDA_PRODUTOS As TAB_VENDA_PRODUTOSDataTable
    
    Private tableTAB_USUARIOS As TAB_USUARIOSDataTable
    
    Private tableTAB_EMPRESA As TAB_EMPRESADataTable
    
    Private tableTAB_CAIXA1 As TAB_CAIXA1DataTable
    
    Private tableIBPTAX_NFe As IBPTAX_NFeDataTable
    
    Private tableTAB_FORMA_PAG_REC As TAB_FORMA_PAG_RECDataTable
    
    Private tableTAB_RECEBER As TAB_RECEBERDataTable
    
    Private tableTAB_VENDEDOR As TAB_VENDEDORDataTable
    
    Private tableTAB_PRODUTOS_SUBST As TAB_PRODUTOS_SUBSTDataTable
    
    Private tableTAB_FORNECEDOR As TAB_FORNECEDORDataTable
    
    Private tableTAB_HAVER_REC As TAB_HAVER_RECDataTable
    
    Private tableTAB_PAGAR As TAB_PAGARDataTable
    
    Private tableTAB_VENDA_PAGAMENTOS As TAB_VENDA_PAGAMENTOSDataTable
    
    Private relationTAB_VENDA_TAB_VENDA_PRODUTOS As Global.System.Data.DataRelation
    
    Private relationTAB_VENDA_TAB_VENDA_PAGAMENTOS As Global.System.Data.DataRelation
    
    Private relationTAB_RECEBER_TAB_HAVER_REC As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TAB_CAIXA4")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_CAIXA4DataTable(ds.Tables("TAB_CAIXA4")))
            End If
            If (Not (ds.Tables("TAB_CLIENTE")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_CLIENTEDataTable(ds.Tables("TAB_CLIENTE")))
            End If
            If (Not (ds.Tables("TAB_ESTOQUE")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_ESTOQUEDataTable(ds.Tables("TAB_ESTOQUE")))
            End If
            If (Not (ds.Tables("TAB_VENDA")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDADataTable(ds.Tables("TAB_VENDA")))
            End If
            If (Not (ds.Tables("TAB_VENDA_PRODUTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDA_PRODUTOSDataTable(ds.Tables("TAB_VENDA_PRODUTOS")))
            End If
            If (Not (ds.Tables("TAB_USUARIOS")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_USUARIOSDataTable(ds.Tables("TAB_USUARIOS")))
            End If
            If (Not (ds.Tables("TAB_EMPRESA")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_EMPRESADataTable(ds.Tables("TAB_EMPRESA")))
            End If
            If (Not (ds.Tables("TAB_CAIXA1")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_CAIXA1DataTable(ds.Tables("TAB_CAIXA1")))
            End If
            If (Not (ds.Tables("IBPTAX_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New IBPTAX_NFeDataTable(ds.Tables("IBPTAX_NFe")))
            End If
            If (Not (ds.Tables("TAB_FORMA_PAG_REC")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_FORMA_PAG_RECDataTable(ds.Tables("TAB_FORMA_PAG_REC")))
            End If
            If (Not (ds.Tables("TAB_RECEBER")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_RECEBERDataTable(ds.Tables("TAB_RECEBER")))
            End If
            If (Not (ds.Tables("TAB_VENDEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDEDORDataTable(ds.Tables("TAB_VENDEDOR")))
            End If
            If (Not (ds.Tables("TAB_PRODUTOS_SUBST")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_PRODUTOS_SUBSTDataTable(ds.Tables("TAB_PRODUTOS_SUBST")))
            End If
            If (Not (ds.Tables("TAB_FORNECEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_FORNECEDORDataTable(ds.Tables("TAB_FORNECEDOR")))
            End If
            If (Not (ds.Tables("TAB_HAVER_REC")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_HAVER_RECDataTable(ds.Tables("TAB_HAVER_REC")))
            End If
            If (Not (ds.Tables("TAB_PAGAR")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_PAGARDataTable(ds.Tables("TAB_PAGAR")))
            End If
            If (Not (ds.Tables("TAB_VENDA_PAGAMENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDA_PAGAMENTOSDataTable(ds.Tables("TAB_VENDA_PAGAMENTOS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_CAIXA4() As TAB_CAIXA4DataTable
        Get
            Return Me.tableTAB_CAIXA4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_CLIENTE() As TAB_CLIENTEDataTable
        Get
            Return Me.tableTAB_CLIENTE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_ESTOQUE() As TAB_ESTOQUEDataTable
        Get
            Return Me.tableTAB_ESTOQUE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_VENDA() As TAB_VENDADataTable
        Get
            Return Me.tableTAB_VENDA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_VENDA_PRODUTOS() As TAB_VENDA_PRODUTOSDataTable
        Get
            Return Me.tableTAB_VENDA_PRODUTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_USUARIOS() As TAB_USUARIOSDataTable
        Get
            Return Me.tableTAB_USUARIOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_EMPRESA() As TAB_EMPRESADataTable
        Get
            Return Me.tableTAB_EMPRESA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_CAIXA1() As TAB_CAIXA1DataTable
        Get
            Return Me.tableTAB_CAIXA1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IBPTAX_NFe() As IBPTAX_NFeDataTable
        Get
            Return Me.tableIBPTAX_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_FORMA_PAG_REC() As TAB_FORMA_PAG_RECDataTable
        Get
            Return Me.tableTAB_FORMA_PAG_REC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_RECEBER() As TAB_RECEBERDataTable
        Get
            Return Me.tableTAB_RECEBER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_VENDEDOR() As TAB_VENDEDORDataTable
        Get
            Return Me.tableTAB_VENDEDOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_PRODUTOS_SUBST() As TAB_PRODUTOS_SUBSTDataTable
        Get
            Return Me.tableTAB_PRODUTOS_SUBST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_FORNECEDOR() As TAB_FORNECEDORDataTable
        Get
            Return Me.tableTAB_FORNECEDOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_HAVER_REC() As TAB_HAVER_RECDataTable
        Get
            Return Me.tableTAB_HAVER_REC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_PAGAR() As TAB_PAGARDataTable
        Get
            Return Me.tableTAB_PAGAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_VENDA_PAGAMENTOS() As TAB_VENDA_PAGAMENTOSDataTable
        Get
            Return Me.tableTAB_VENDA_PAGAMENTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As _OBSATODataSet = CType(MyBase.Clone,_OBSATODataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TAB_CAIXA4")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_CAIXA4DataTable(ds.Tables("TAB_CAIXA4")))
            End If
            If (Not (ds.Tables("TAB_CLIENTE")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_CLIENTEDataTable(ds.Tables("TAB_CLIENTE")))
            End If
            If (Not (ds.Tables("TAB_ESTOQUE")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_ESTOQUEDataTable(ds.Tables("TAB_ESTOQUE")))
            End If
            If (Not (ds.Tables("TAB_VENDA")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDADataTable(ds.Tables("TAB_VENDA")))
            End If
            If (Not (ds.Tables("TAB_VENDA_PRODUTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDA_PRODUTOSDataTable(ds.Tables("TAB_VENDA_PRODUTOS")))
            End If
            If (Not (ds.Tables("TAB_USUARIOS")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_USUARIOSDataTable(ds.Tables("TAB_USUARIOS")))
            End If
            If (Not (ds.Tables("TAB_EMPRESA")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_EMPRESADataTable(ds.Tables("TAB_EMPRESA")))
            End If
            If (Not (ds.Tables("TAB_CAIXA1")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_CAIXA1DataTable(ds.Tables("TAB_CAIXA1")))
            End If
            If (Not (ds.Tables("IBPTAX_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New IBPTAX_NFeDataTable(ds.Tables("IBPTAX_NFe")))
            End If
            If (Not (ds.Tables("TAB_FORMA_PAG_REC")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_FORMA_PAG_RECDataTable(ds.Tables("TAB_FORMA_PAG_REC")))
            End If
            If (Not (ds.Tables("TAB_RECEBER")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_RECEBERDataTable(ds.Tables("TAB_RECEBER")))
            End If
            If (Not (ds.Tables("TAB_VENDEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDEDORDataTable(ds.Tables("TAB_VENDEDOR")))
            End If
            If (Not (ds.Tables("TAB_PRODUTOS_SUBST")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_PRODUTOS_SUBSTDataTable(ds.Tables("TAB_PRODUTOS_SUBST")))
            End If
            If (Not (ds.Tables("TAB_FORNECEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_FORNECEDORDataTable(ds.Tables("TAB_FORNECEDOR")))
            End If
            If (Not (ds.Tables("TAB_HAVER_REC")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_HAVER_RECDataTable(ds.Tables("TAB_HAVER_REC")))
            End If
            If (Not (ds.Tables("TAB_PAGAR")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_PAGARDataTable(ds.Tables("TAB_PAGAR")))
            End If
            If (Not (ds.Tables("TAB_VENDA_PAGAMENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDA_PAGAMENTOSDataTable(ds.Tables("TAB_VENDA_PAGAMENTOS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
