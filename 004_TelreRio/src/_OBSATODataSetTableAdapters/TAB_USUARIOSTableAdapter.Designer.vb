Namespace _OBSATODataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TAB_USUARIOSTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As System.Data.SqlClient.SqlConnection
        
        Private _transaction As System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TAB_USUARIOS"
            tableMapping.ColumnMappings.Add("ControleUsuario", "ControleUsuario")
            tableMapping.ColumnMappings.Add("Nivel", "Nivel")
            tableMapping.ColumnMappings.Add("Usuario", "Usuario")
            tableMapping.ColumnMappings.Add("Senha", "Senha")
            tableMapping.ColumnMappings.Add("Imagem", "Imagem")
            tableMapping.ColumnMappings.Add("DataAcessoUlt", "DataAcessoUlt")
            tableMapping.ColumnMappings.Add("HoraAcessoUlt", "HoraAcessoUlt")
            tableMapping.ColumnMappings.Add("AcessoEmpresa", "AcessoEmpresa")
            tableMapping.ColumnMappings.Add("AcessoFornecedor", "AcessoFornecedor")
            tableMapping.ColumnMappings.Add("AcessoClientes", "AcessoClientes")
            tableMapping.ColumnMappings.Add("AcessoCompras", "AcessoCompras")
            tableMapping.ColumnMappings.Add("AcessoEstoque", "AcessoEstoque")
            tableMapping.ColumnMappings.Add("AcessoVendas", "AcessoVendas")
            tableMapping.ColumnMappings.Add("AcessoReceber", "AcessoReceber")
            tableMapping.ColumnMappings.Add("AcessoPagar", "AcessoPagar")
            tableMapping.ColumnMappings.Add("AcessoConfig", "AcessoConfig")
            tableMapping.ColumnMappings.Add("AcessoLogin", "AcessoLogin")
            tableMapping.ColumnMappings.Add("AcessoCaixa", "AcessoCaixa")
            tableMapping.ColumnMappings.Add("AcessoWeb", "AcessoWeb")
            tableMapping.ColumnMappings.Add("AcessoAjuda", "AcessoAjuda")
            tableMapping.ColumnMappings.Add("AcessoSair", "AcessoSair")
            tableMapping.ColumnMappings.Add("AcessoAtualizarSistema", "AcessoAtualizarSistema")
            tableMapping.ColumnMappings.Add("AcessoLogAcessos", "AcessoLogAcessos")
            tableMapping.ColumnMappings.Add("AcessoCadVendedores", "AcessoCadVendedores")
            tableMapping.ColumnMappings.Add("MarcarTodos", "MarcarTodos")
            tableMapping.ColumnMappings.Add("DesmarcarTodos", "DesmarcarTodos")
            tableMapping.ColumnMappings.Add("CaixaUsuario", "CaixaUsuario")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TAB_USUARIOS] WHERE (([ControleUsuario] = @Original_ControleUsuario)"& _ 
                " AND ((@IsNull_Nivel = 1 AND [Nivel] IS NULL) OR ([Nivel] = @Original_Nivel)) AN"& _ 
                "D ((@IsNull_Usuario = 1 AND [Usuario] IS NULL) OR ([Usuario] = @Original_Usuario"& _ 
                ")) AND ((@IsNull_Senha = 1 AND [Senha] IS NULL) OR ([Senha] = @Original_Senha)) "& _ 
                "AND ((@IsNull_DataAcessoUlt = 1 AND [DataAcessoUlt] IS NULL) OR ([DataAcessoUlt"& _ 
                "] = @Original_DataAcessoUlt)) AND ((@IsNull_HoraAcessoUlt = 1 AND [HoraAcessoUlt"& _ 
                "] IS NULL) OR ([HoraAcessoUlt] = @Original_HoraAcessoUlt)) AND ((@IsNull_AcessoE"& _ 
                "mpresa = 1 AND [AcessoEmpresa] IS NULL) OR ([AcessoEmpresa] = @Original_AcessoEm"& _ 
                "presa)) AND ((@IsNull_AcessoFornecedor = 1 AND [AcessoFornecedor] IS NULL) OR (["& _ 
                "AcessoFornecedor] = @Original_AcessoFornecedor)) AND ((@IsNull_AcessoClientes = "& _ 
                "1 AND [AcessoClientes] IS NULL) OR ([AcessoClientes] = @Original_AcessoClientes)"& _ 
                ") AND ((@IsNull_AcessoCompras = 1 AND [AcessoCompras] IS NULL) OR ([AcessoCompra"& _ 
                "s] = @Original_AcessoCompras)) AND ((@IsNull_AcessoEstoque = 1 AND [AcessoEstoqu"& _ 
                "e] IS NULL) OR ([AcessoEstoque] = @Original_AcessoEstoque)) AND ((@IsNull_Acesso"& _ 
                "Vendas = 1 AND [AcessoVendas] IS NULL) OR ([AcessoVendas] = @Original_AcessoVend"& _ 
                "as)) AND ((@IsNull_AcessoReceber = 1 AND [AcessoReceber] IS NULL) OR ([AcessoRec"& _ 
                "eber] = @Original_AcessoReceber)) AND ((@IsNull_AcessoPagar = 1 AND [AcessoPagar"& _ 
                "] IS NULL) OR ([AcessoPagar] = @Original_AcessoPagar)) AND ((@IsNull_AcessoConfi"& _ 
                "g = 1 AND [AcessoConfig] IS NULL) OR ([AcessoConfig] = @Original_AcessoConfig)) A"& _ 
                "ND ((@IsNull_AcessoLogin = 1 AND [AcessoLogin] IS NULL) OR ([AcessoLogin] = @Orig"& _ 
                "inal_AcessoLogin)) AND ((@IsNull_AcessoCaixa = 1 AND [AcessoCaixa] IS NULL) OR (["& _ 
                "AcessoCaixa] = @Original_AcessoCaixa)) AND ((@IsNull_AcessoWeb = 1 AND [AcessoWe"& _ 
                "b] IS NULL) OR ([AcessoWeb] = @Original_AcessoWeb)) AND ((@IsNull_AcessoAjuda = 1"& _ 
                " AND [AcessoAjuda] IS NULL) OR ([AcessoAjuda] = @Original_AcessoAjuda)) AND ((@Is"& _ 
                "Null_AcessoSair = 1 AND [AcessoSair] IS NULL) OR ([AcessoSair] = @Original_Acesso"& _ 
                "Sair)) AND ((@IsNull_AcessoAtualizarSistema = 1 AND [AcessoAtualizarSistema] IS N"& _ 
                "ULL) OR ([AcessoAtualizarSistema] = @Original_AcessoAtualizarSistema)) AND ((@IsN"& _ 
                "ull_AcessoLogAcessos = 1 AND [AcessoLogAcessos] IS NULL) OR ([AcessoLogAcessos] ="& _ 
                " @Original_AcessoLogAcessos)) AND ((@IsNull_AcessoCadVendedores = 1 AND [AcessoC"& _ 
                "adVendedores] IS NULL) OR ([AcessoCadVendedores] = @Original_AcessoCadVendedores"& _ 
                ")) AND ((@IsNull_MarcarTodos = 1 AND [MarcarTodos] IS NULL) OR ([MarcarTodos] = "& _ 
                "@Original_MarcarTodos)) AND ((@IsNull_DesmarcarTodos = 1 AND [DesmarcarTodos] IS"& _ 
                " NULL) OR ([DesmarcarTodos] = @Original_DesmarcarTodos)) AND ((@IsNull_CaixaUsua"& _ 
                "rio = 1 AND [CaixaUsuario] IS NULL) OR ([CaixaUsuario] = @Original_CaixaUsuario)"& _ 
                "))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ControleUsuario", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ControleUsuario", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Nivel", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Nivel", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Nivel", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Nivel", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Usuario", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Usuario", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Usuario", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Usuario", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Senha", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Senha", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Senha", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Senha", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_DataAcessoUlt", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DataAcessoUlt", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DataAcessoUlt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "DataAcessoUlt", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_HoraAcessoUlt", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "HoraAcessoUlt", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_HoraAcessoUlt", System.Data.SqlDbType.Time, 0, System.Data.ParameterDirection.Input, 0, 0, "HoraAcessoUlt", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoEmpresa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEmpresa", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoEmpresa", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEmpresa", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoFornecedor", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoFornecedor", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoFornecedor", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoFornecedor", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoClientes", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoClientes", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoClientes", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoClientes", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoCompras", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCompras", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoCompras", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCompras", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoEstoque", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEstoque", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoEstoque", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEstoque", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoVendas", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoVendas", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoVendas", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoVendas", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoReceber", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoReceber", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoReceber", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoReceber", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoPagar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoPagar", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoPagar", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoPagar", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoConfig", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoConfig", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoConfig", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoConfig", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoLogin", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogin", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoLogin", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogin", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoCaixa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCaixa", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoCaixa", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCaixa", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoWeb", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoWeb", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoWeb", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoWeb", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoAjuda", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAjuda", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoAjuda", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAjuda", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoSair", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoSair", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoSair", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoSair", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoAtualizarSistema", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAtualizarSistema", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoAtualizarSistema", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAtualizarSistema", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoLogAcessos", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogAcessos", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoLogAcessos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogAcessos", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoCadVendedores", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCadVendedores", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoCadVendedores", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCadVendedores", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MarcarTodos", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MarcarTodos", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MarcarTodos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "MarcarTodos", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_DesmarcarTodos", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DesmarcarTodos", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DesmarcarTodos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "DesmarcarTodos", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CaixaUsuario", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CaixaUsuario", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CaixaUsuario", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CaixaUsuario", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [TAB_USUARIOS] ([Nivel], [Usuario], [Senha], [Imagem], [DataAcessoUlt"& _ 
                "], [HoraAcessoUlt], [AcessoEmpresa], [AcessoFornecedor], [AcessoClientes], [Acess"& _ 
                "oCompras], [AcessoEstoque], [AcessoVendas], [AcessoReceber], [AcessoPagar], [Ace"& _ 
                "ssoConfig], [AcessoLogin], [AcessoCaixa], [AcessoWeb], [AcessoAjuda], [AcessoSai"& _ 
                "r], [AcessoAtualizarSistema], [AcessoLogAcessos], [AcessoCadVendedores], [MarcarT"& _ 
                "odos], [DesmarcarTodos], [CaixaUsuario]) VALUES (@Nivel, @Usuario, @Senha, @Imagem"& _ 
                ", @DataAcessoUlt, @HoraAcessoUlt, @AcessoEmpresa, @AcessoFornecedor, @AcessoClien"& _ 
                "tes, @AcessoCompras, @AcessoEstoque, @AcessoVendas, @AcessoReceber, @AcessoPagar"& _ 
                ", @AcessoConfig, @AcessoLogin, @AcessoCaixa, @AcessoWeb, @AcessoAjuda, @AcessoSai"& _ 
                "r, @AcessoAtualizarSistema, @AcessoLogAcessos, @AcessoCadVendedores, @MarcarTodo"& _ 
                "s, @DesmarcarTodos, @CaixaUsuario);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ControleUsu"& _ 
                "ario, Nivel, Usuario, Senha, Imagem, DataAcessoUlt, HoraAcessoUlt, AcessoEmpresa"& _ 
                ", AcessoFornecedor, AcessoClientes, AcessoCompras, AcessoEstoque, AcessoVendas, A"& _ 
                "cessoReceber, AcessoPagar, AcessoConfig, AcessoLogin, AcessoCaixa, AcessoWeb, Ace"& _ 
                "ssoAjuda, AcessoSair, AcessoAtualizarSistema, AcessoLogAcessos, AcessoCadVendedor"& _ 
                "es, MarcarTodos, DesmarcarTodos, CaixaUsuario FROM TAB_USUARIOS WHERE (ControleU"& _ 
                "suario = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Nivel", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Nivel", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Usuario", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Usuario", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Senha", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Senha", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Imagem", System.Data.SqlDbType.Image, 0, System.Data.ParameterDirection.Input, 0, 0, "Imagem", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DataAcessoUlt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "DataAcessoUlt", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@HoraAcessoUlt", System.Data.SqlDbType.Time, 0, System.Data.ParameterDirection.Input, 0, 0, "HoraAcessoUlt", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoEmpresa", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEmpresa", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoFornecedor", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoFornecedor", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoClientes", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoClientes", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoCompras", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCompras", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoEstoque", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEstoque", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoVendas", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoVendas", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoReceber", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoReceber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoPagar", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoPagar", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoConfig", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoConfig", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoLogin", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogin", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoCaixa", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCaixa", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoWeb", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoWeb", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoAjuda", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAjuda", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoSair", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoSair", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoAtualizarSistema", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAtualizarSistema", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoLogAcessos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogAcessos", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoCadVendedores", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCadVendedores", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MarcarTodos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "MarcarTodos", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DesmarcarTodos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "DesmarcarTodos", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CaixaUsuario", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CaixaUsuario", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [TAB_USUARIOS] SET [Nivel] = @Nivel, [Usuario] = @Usuario, [Senha] = @Senh"& _ 
                "a, [Imagem] = @Imagem, [DataAcessoUlt] = @DataAcessoUlt, [HoraAcessoUlt] = @HoraA"& _ 
                "cessoUlt, [AcessoEmpresa] = @AcessoEmpresa, [AcessoFornecedor] = @AcessoFornecedo"& _ 
                "r, [AcessoClientes] = @AcessoClientes, [AcessoCompras] = @AcessoCompras, [AcessoE"& _ 
                "stoque] = @AcessoEstoque, [AcessoVendas] = @AcessoVendas, [AcessoReceber] = @Aces"& _ 
                "soReceber, [AcessoPagar] = @AcessoPagar, [AcessoConfig] = @AcessoConfig, [AcessoL"& _ 
                "ogin] = @AcessoLogin, [AcessoCaixa] = @AcessoCaixa, [AcessoWeb] = @AcessoWeb, [Ac"& _ 
                "essoAjuda] = @AcessoAjuda, [AcessoSair] = @AcessoSair, [AcessoAtualizarSistema] ="& _ 
                " @AcessoAtualizarSistema, [AcessoLogAcessos] = @AcessoLogAcessos, [AcessoCadVende"& _ 
                "dores] = @AcessoCadVendedores, [MarcarTodos] = @MarcarTodos, [DesmarcarTodos] = @"& _ 
                "DesmarcarTodos, [CaixaUsuario] = @CaixaUsuario WHERE (([ControleUsuario] = @Orig"& _ 
                "inal_ControleUsuario) AND ((@IsNull_Nivel = 1 AND [Nivel] IS NULL) OR ([Nivel] ="& _ 
                " @Original_Nivel)) AND ((@IsNull_Usuario = 1 AND [Usuario] IS NULL) OR ([Usuario"& _ 
                "] = @Original_Usuario)) AND ((@IsNull_Senha = 1 AND [Senha] IS NULL) OR ([Senha]"& _ 
                " = @Original_Senha)) AND ((@IsNull_DataAcessoUlt = 1 AND [DataAcessoUlt] IS NULL"& _ 
                ") OR ([DataAcessoUlt] = @Original_DataAcessoUlt)) AND ((@IsNull_HoraAcessoUlt = "& _ 
                "1 AND [HoraAcessoUlt] IS NULL) OR ([HoraAcessoUlt] = @Original_HoraAcessoUlt)) A"& _ 
                "ND ((@IsNull_AcessoEmpresa = 1 AND [AcessoEmpresa] IS NULL) OR ([AcessoEmpresa] "& _ 
                "= @Original_AcessoEmpresa)) AND ((@IsNull_AcessoFornecedor = 1 AND [AcessoForneced"& _ 
                "or] IS NULL) OR ([AcessoFornecedor] = @Original_AcessoFornecedor)) AND ((@IsNull_"& _ 
                "AcessoClientes = 1 AND [AcessoClientes] IS NULL) OR ([AcessoClientes] = @Original"& _ 
                "_AcessoClientes)) AND ((@IsNull_AcessoCompras = 1 AND [AcessoCompras] IS NULL) OR"& _ 
                " ([AcessoCompras] = @Original_AcessoCompras)) AND ((@IsNull_AcessoEstoque = 1 AND"& _ 
                " [AcessoEstoque] IS NULL) OR ([AcessoEstoque] = @Original_AcessoEstoque)) AND ((@"& _ 
                "IsNull_AcessoVendas = 1 AND [AcessoVendas] IS NULL) OR ([AcessoVendas] = @Origin"& _ 
                "al_AcessoVendas)) AND ((@IsNull_AcessoReceber = 1 AND [AcessoReceber] IS NULL) O"& _ 
                "R ([AcessoReceber] = @Original_AcessoReceber)) AND ((@IsNull_AcessoPagar = 1 AND"& _ 
                " [AcessoPagar] IS NULL) OR ([AcessoPagar] = @Original_AcessoPagar)) AND ((@IsNul"& _ 
                "l_AcessoConfig = 1 AND [AcessoConfig] IS NULL) OR ([AcessoConfig] = @Original_Ac"& _ 
                "essoConfig)) AND ((@IsNull_AcessoLogin = 1 AND [AcessoLogin] IS NULL) OR ([Acesso"& _ 
                "Login] = @Original_AcessoLogin)) AND ((@IsNull_AcessoCaixa = 1 AND [AcessoCaixa]"& _ 
                " IS NULL) OR ([AcessoCaixa] = @Original_AcessoCaixa)) AND ((@IsNull_AcessoWeb = "& _ 
                "1 AND [AcessoWeb] IS NULL) OR ([AcessoWeb] = @Original_AcessoWeb)) AND ((@IsNull"& _ 
                "_AcessoAjuda = 1 AND [AcessoAjuda] IS NULL) OR ([AcessoAjuda] = @Original_AcessoA"& _ 
                "juda)) AND ((@IsNull_AcessoSair = 1 AND [AcessoSair] IS NULL) OR ([AcessoSair] ="& _ 
                " @Original_AcessoSair)) AND ((@IsNull_AcessoAtualizarSistema = 1 AND [AcessoAtual"& _ 
                "izarSistema] IS NULL) OR ([AcessoAtualizarSistema] = @Original_AcessoAtualizarSis"& _ 
                "tema)) AND ((@IsNull_AcessoLogAcessos = 1 AND [AcessoLogAcessos] IS NULL) OR ([Ac"& _ 
                "essoLogAcessos] = @Original_AcessoLogAcessos)) AND ((@IsNull_AcessoCadVendedores "& _ 
                "= 1 AND [AcessoCadVendedores] IS NULL) OR ([AcessoCadVendedores] = @Original_Aces"& _ 
                "soCadVendedores)) AND ((@IsNull_MarcarTodos = 1 AND [MarcarTodos] IS NULL) OR (["& _ 
                "MarcarTodos] = @Original_MarcarTodos)) AND ((@IsNull_DesmarcarTodos = 1 AND [Desm"& _ 
                "arcarTodos] IS NULL) OR ([DesmarcarTodos] = @Original_DesmarcarTodos)) AND ((@Is"& _ 
                "Null_CaixaUsuario = 1 AND [CaixaUsuario] IS NULL) OR ([CaixaUsuario] = @Original"& _ 
                "_CaixaUsuario)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ControleUsuario, Nivel, Usuario, Sen"& _ 
                "ha, Imagem, DataAcessoUlt, HoraAcessoUlt, AcessoEmpresa, AcessoFornecedor, AcessoC"& _ 
                "lientes, AcessoCompras, AcessoEstoque, AcessoVendas, AcessoReceber, AcessoPagar, "& _ 
                "AcessoConfig, AcessoLogin, AcessoCaixa, AcessoWeb, AcessoAjuda, AcessoSair, Acess"& _ 
                "oAtualizarSistema, AcessoLogAcessos, AcessoCadVendedores, MarcarTodos, DesmarcarT"& _ 
                "odos, CaixaUsuario FROM TAB_USUARIOS WHERE (ControleUsuario = @ControleUsuario)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Nivel", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Nivel", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Usuario", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Usuario", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Senha", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Senha", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Imagem", System.Data.SqlDbType.Image, 0, System.Data.ParameterDirection.Input, 0, 0, "Imagem", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DataAcessoUlt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "DataAcessoUlt", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@HoraAcessoUlt", System.Data.SqlDbType.Time, 0, System.Data.ParameterDirection.Input, 0, 0, "HoraAcessoUlt", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoEmpresa", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEmpresa", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoFornecedor", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoFornecedor", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoClientes", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoClientes", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoCompras", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCompras", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoEstoque", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEstoque", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoVendas", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoVendas", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoReceber", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoReceber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoPagar", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoPagar", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoConfig", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoConfig", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoLogin", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogin", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoCaixa", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCaixa", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoWeb", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoWeb", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoAjuda", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAjuda", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoSair", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoSair", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoAtualizarSistema", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAtualizarSistema", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoLogAcessos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogAcessos", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AcessoCadVendedores", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCadVendedores", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MarcarTodos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "MarcarTodos", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DesmarcarTodos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "DesmarcarTodos", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CaixaUsuario", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CaixaUsuario", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ControleUsuario", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ControleUsuario", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Nivel", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Nivel", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Nivel", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Nivel", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Usuario", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Usuario", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Usuario", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Usuario", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Senha", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Senha", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Senha", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Senha", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_DataAcessoUlt", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DataAcessoUlt", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DataAcessoUlt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "DataAcessoUlt", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_HoraAcessoUlt", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "HoraAcessoUlt", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_HoraAcessoUlt", System.Data.SqlDbType.Time, 0, System.Data.ParameterDirection.Input, 0, 0, "HoraAcessoUlt", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoEmpresa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEmpresa", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoEmpresa", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEmpresa", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoFornecedor", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoFornecedor", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoFornecedor", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoFornecedor", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoClientes", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoClientes", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoClientes", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoClientes", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoCompras", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCompras", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoCompras", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCompras", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoEstoque", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEstoque", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoEstoque", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoEstoque", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoVendas", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoVendas", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoVendas", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoVendas", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoReceber", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoReceber", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoReceber", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoReceber", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoPagar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoPagar", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoPagar", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoPagar", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoConfig", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoConfig", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoConfig", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoConfig", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoLogin", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogin", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoLogin", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogin", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoCaixa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCaixa", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoCaixa", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCaixa", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoWeb", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoWeb", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoWeb", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoWeb", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoAjuda", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAjuda", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoAjuda", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAjuda", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoSair", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoSair", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoSair", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoSair", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoAtualizarSistema", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAtualizarSistema", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoAtualizarSistema", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoAtualizarSistema", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoLogAcessos", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogAcessos", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoLogAcessos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoLogAcessos", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AcessoCadVendedores", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCadVendedores", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AcessoCadVendedores", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "AcessoCadVendedores", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MarcarTodos", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MarcarTodos", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MarcarTodos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "MarcarTodos", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_DesmarcarTodos", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DesmarcarTodos", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DesmarcarTodos", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "DesmarcarTodos", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CaixaUsuario", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CaixaUsuario", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CaixaUsuario", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CaixaUsuario", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ControleUsuario", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "ControleUsuario", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default._OBSATOConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ControleUsuario, Nivel, Usuario, Senha, Imagem, DataAcessoUlt, HoraA"& _ 
                "cessoUlt, AcessoEmpresa, AcessoFornecedor, AcessoClientes, AcessoCompras, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "AcessoEstoque, AcessoVendas, AcessoReceber, AcessoPagar, AcessoConfig, "& _ 
                "AcessoLogin, AcessoCaixa, AcessoWeb, AcessoAjuda, AcessoSair, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "AcessoAtualizarSistema, AcessoLogAcessos, AcessoCadVendedores, Marc"& _ 
                "arTodos, DesmarcarTodos, CaixaUsuario"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            TAB_USUARIOS"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        ControleUsuario, Nivel, Usuario, Senha, Imagem, DataAcessoUlt, HoraA"& _ 
                "cessoUlt, AcessoEmpresa, AcessoFornecedor, AcessoClientes, AcessoCompras, AcessoE"& _ 
                "stoque, AcessoVendas, AcessoReceber, AcessoPagar, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "AcessoConfig, AcessoLogin, AcessoCaixa, AcessoWeb, AcessoAjuda, AcessoSair, Acess"& _ 
                "oAtualizarSistema, AcessoLogAcessos, AcessoCadVendedores, MarcarTodos, DesmarcarT"& _ 
                "odos, CaixaUsuario"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            TAB_USUARIOS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        "& _ 
                "(Senha = @senha)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@senha", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "Senha", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AcessoAjuda, AcessoAtualizarSistema, AcessoCadVendedores, AcessoCaixa, Ace"& _ 
                "ssoClientes, AcessoCompras, AcessoConfig, AcessoEmpresa, AcessoEstoque, AcessoFor"& _ 
                "necedor, AcessoLogAcessos, AcessoLogin, AcessoPagar, AcessoReceber, AcessoSair, A"& _ 
                "cessoVendas, AcessoWeb, CaixaUsuario, ControleUsuario, DataAcessoUlt, DesmarcarTo"& _ 
                "dos, HoraAcessoUlt, Imagem, MarcarTodos, Nivel, Senha, Usuario FROM TAB_USUARIOS"& _ 
                " WHERE (Usuario = @Usuario)"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Usuario", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "Usuario", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As _OBSATODataSet.TAB_USUARIOSDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As _OBSATODataSet.TAB_USUARIOSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As _OBSATODataSet.TAB_USUARIOSDataTable = New _OBSATODataSet.TAB_USUARIOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillSenha(ByVal dataTable As _OBSATODataSet.TAB_USUARIOSDataTable, ByVal senha As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (senha Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(senha,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1(ByVal senha As String) As _OBSATODataSet.TAB_USUARIOSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (senha Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(senha,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_USUARIOSDataTable = New _OBSATODataSet.TAB_USUARIOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillUsuario(ByVal dataTable As _OBSATODataSet.TAB_USUARIOSDataTable, ByVal Usuario As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Usuario Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Usuario,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal Usuario As String) As _OBSATODataSet.TAB_USUARIOSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Usuario Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Usuario,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_USUARIOSDataTable = New _OBSATODataSet.TAB_USUARIOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As _OBSATODataSet.TAB_USUARIOSDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As _OBSATODataSet) As Integer
            Return Me.Adapter.Update(dataSet, "TAB_USUARIOS")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ControleUsuario As Integer, ByVal Original_Nivel As System.Nullable(Of Integer), ByVal Original_Usuario As String, ByVal Original_Senha As String, ByVal Original_DataAcessoUlt As System.Nullable(Of Date), ByVal Original_HoraAcessoUlt As System.Nullable(Of System.TimeSpan), ByVal Original_AcessoEmpresa As System.Nullable(Of Boolean), ByVal Original_AcessoFornecedor As System.Nullable(Of Boolean), ByVal Original_AcessoClientes As System.Nullable(Of Boolean), ByVal Original_AcessoCompras As System.Nullable(Of Boolean), ByVal Original_AcessoEstoque As System.Nullable(Of Boolean), ByVal Original_AcessoVendas As System.Nullable(Of Boolean), ByVal Original_AcessoReceber As System.Nullable(Of Boolean), ByVal Original_AcessoPagar As System.Nullable(Of Boolean), ByVal Original_AcessoConfig As System.Nullable(Of Boolean), ByVal Original_AcessoLogin As System.Nullable(Of Boolean), ByVal Original_AcessoCaixa As System.Nullable(Of Boolean), ByVal Original_AcessoWeb As System.Nullable(Of Boolean), ByVal Original_AcessoAjuda As System.Nullable(Of Boolean), ByVal Original_AcessoSair As System.Nullable(Of Boolean), ByVal Original_AcessoAtualizarSistema As System.Nullable(Of Boolean), ByVal Original_AcessoLogAcessos As System.Nullable(Of Boolean), ByVal Original_AcessoCadVendedores As System.Nullable(Of Boolean), ByVal Original_MarcarTodos As System.Nullable(Of Boolean), ByVal Original_DesmarcarTodos As System.Nullable(Of Boolean), ByVal Original_CaixaUsuario As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ControleUsuario,Integer)
            If (Original_Nivel.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Nivel.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (Original_Usuario Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Usuario,String)
            End If
            If (Original_Senha Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Senha,String)
            End If
            If (Original_DataAcessoUlt.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DataAcessoUlt.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Original_HoraAcessoUlt.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_HoraAcessoUlt.Value,System.TimeSpan)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (Original_AcessoEmpresa.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_AcessoEmpresa.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (Original_AcessoFornecedor.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_AcessoFornecedor.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (Original_AcessoClientes.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_AcessoClientes.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (Original_AcessoCompras.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_AcessoCompras.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (Original_AcessoEstoque.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_AcessoEstoque.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (Original_AcessoVendas.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_AcessoVendas.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (Original_AcessoReceber.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_AcessoReceber.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (Original_AcessoPagar.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_AcessoPagar.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (Original_AcessoConfig.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_AcessoConfig.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = System.DBNull.Value
            End If
            If (Original_AcessoLogin.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_AcessoLogin.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = System.DBNull.Value
            End If
            If (Original_AcessoCaixa.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_AcessoCaixa.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = System.DBNull.Value
            End If
            If (Original_AcessoWeb.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_AcessoWeb.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = System.DBNull.Value
            End If
            If (Original_AcessoAjuda.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_AcessoAjuda.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = System.DBNull.Value
            End If
            If (Original_AcessoSair.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_AcessoSair.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = System.DBNull.Value
            End If
            If (Original_AcessoAtualizarSistema.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_AcessoAtualizarSistema.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = System.DBNull.Value
            End If
            If (Original_AcessoLogAcessos.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_AcessoLogAcessos.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = System.DBNull.Value
            End If
            If (Original_AcessoCadVendedores.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_AcessoCadVendedores.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = System.DBNull.Value
            End If
            If (Original_MarcarTodos.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_MarcarTodos.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = System.DBNull.Value
            End If
            If (Original_DesmarcarTodos.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_DesmarcarTodos.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = System.DBNull.Value
            End If
            If (Original_CaixaUsuario Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_CaixaUsuario,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Nivel As System.Nullable(Of Integer), ByVal Usuario As String, ByVal Senha As String, ByVal Imagem() As Byte, ByVal DataAcessoUlt As System.Nullable(Of Date), ByVal HoraAcessoUlt As System.Nullable(Of System.TimeSpan), ByVal AcessoEmpresa As System.Nullable(Of Boolean), ByVal AcessoFornecedor As System.Nullable(Of Boolean), ByVal AcessoClientes As System.Nullable(Of Boolean), ByVal AcessoCompras As System.Nullable(Of Boolean), ByVal AcessoEstoque As System.Nullable(Of Boolean), ByVal AcessoVendas As System.Nullable(Of Boolean), ByVal AcessoReceber As System.Nullable(Of Boolean), ByVal AcessoPagar As System.Nullable(Of Boolean), ByVal AcessoConfig As System.Nullable(Of Boolean), ByVal AcessoLogin As System.Nullable(Of Boolean), ByVal AcessoCaixa As System.Nullable(Of Boolean), ByVal AcessoWeb As System.Nullable(Of Boolean), ByVal AcessoAjuda As System.Nullable(Of Boolean), ByVal AcessoSair As System.Nullable(Of Boolean), ByVal AcessoAtualizarSistema As System.Nullable(Of Boolean), ByVal AcessoLogAcessos As System.Nullable(Of Boolean), ByVal AcessoCadVendedores As System.Nullable(Of Boolean), ByVal MarcarTodos As System.Nullable(Of Boolean), ByVal DesmarcarTodos As System.Nullable(Of Boolean), ByVal CaixaUsuario As String) As Integer
            If (Nivel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Nivel.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Usuario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Usuario,String)
            End If
            If (Senha Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Senha,String)
            End If
            If (Imagem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Imagem,Byte())
            End If
            If (DataAcessoUlt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DataAcessoUlt.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (HoraAcessoUlt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(HoraAcessoUlt.Value,System.TimeSpan)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (AcessoEmpresa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AcessoEmpresa.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (AcessoFornecedor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(AcessoFornecedor.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (AcessoClientes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AcessoClientes.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (AcessoCompras.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AcessoCompras.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (AcessoEstoque.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(AcessoEstoque.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (AcessoVendas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(AcessoVendas.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (AcessoReceber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(AcessoReceber.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (AcessoPagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(AcessoPagar.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (AcessoConfig.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(AcessoConfig.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (AcessoLogin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(AcessoLogin.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            End If
            If (AcessoCaixa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(AcessoCaixa.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (AcessoWeb.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(AcessoWeb.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (AcessoAjuda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(AcessoAjuda.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (AcessoSair.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AcessoSair.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (AcessoAtualizarSistema.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(AcessoAtualizarSistema.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (AcessoLogAcessos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AcessoLogAcessos.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (AcessoCadVendedores.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(AcessoCadVendedores.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (MarcarTodos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MarcarTodos.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = System.DBNull.Value
            End If
            If (DesmarcarTodos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DesmarcarTodos.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (CaixaUsuario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CaixaUsuario,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Nivel As System.Nullable(Of Integer), ByVal Usuario As String, ByVal Senha As String, ByVal Imagem() As Byte, ByVal DataAcessoUlt As System.Nullable(Of Date), ByVal HoraAcessoUlt As System.Nullable(Of System.TimeSpan), ByVal AcessoEmpresa As System.Nullable(Of Boolean), ByVal AcessoFornecedor As System.Nullable(Of Boolean), ByVal AcessoClientes As System.Nullable(Of Boolean), ByVal AcessoCompras As System.Nullable(Of Boolean), ByVal AcessoEstoque As System.Nullable(Of Boolean), ByVal AcessoVendas As System.Nullable(Of Boolean), ByVal AcessoReceber As System.Nullable(Of Boolean), ByVal AcessoPagar As System.Nullable(Of Boolean), ByVal AcessoConfig As System.Nullable(Of Boolean), ByVal AcessoLogin As System.Nullable(Of Boolean), ByVal AcessoCaixa As System.Nullable(Of Boolean), ByVal AcessoWeb As System.Nullable(Of Boolean), ByVal AcessoAjuda As System.Nullable(Of Boolean), ByVal AcessoSair As System.Nullable(Of Boolean), ByVal AcessoAtualizarSistema As System.Nullable(Of Boolean), ByVal AcessoLogAcessos As System.Nullable(Of Boolean), ByVal AcessoCadVendedores As System.Nullable(Of Boolean), ByVal MarcarTodos As System.Nullable(Of Boolean), ByVal DesmarcarTodos As System.Nullable(Of Boolean), ByVal CaixaUsuario As String, ByVal Original_ControleUsuario As Integer, ByVal Original_Nivel As System.Nullable(Of Integer), ByVal Original_Usuario As String, ByVal Original_Senha As String, ByVal Original_DataAcessoUlt As System.Nullable(Of Date), ByVal Original_HoraAcessoUlt As System.Nullable(Of System.TimeSpan), ByVal Original_AcessoEmpresa As System.Nullable(Of Boolean), ByVal Original_AcessoFornecedor As System.Nullable(Of Boolean), ByVal Original_AcessoClientes As System.Nullable(Of Boolean), ByVal Original_AcessoCompras As System.Nullable(Of Boolean), ByVal Original_AcessoEstoque As System.Nullable(Of Boolean), ByVal Original_AcessoVendas As System.Nullable(Of Boolean), ByVal Original_AcessoReceber As System.Nullable(Of Boolean), ByVal Original_AcessoPagar As System.Nullable(Of Boolean), ByVal Original_AcessoConfig As System.Nullable(Of Boolean), ByVal Original_AcessoLogin As System.Nullable(Of Boolean), ByVal Original_AcessoCaixa As System.Nullable(Of Boolean), ByVal Original_AcessoWeb As System.Nullable(Of Boolean), ByVal Original_AcessoAjuda As System.Nullable(Of Boolean), ByVal Original_AcessoSair As System.Nullable(Of Boolean), ByVal Original_AcessoAtualizarSistema As System.Nullable(Of Boolean), ByVal Original_AcessoLogAcessos As System.Nullable(Of Boolean), ByVal Original_AcessoCadVendedores As System.Nullable(Of Boolean), ByVal Original_MarcarTodos As System.Nullable(Of Boolean), ByVal Original_DesmarcarTodos As System.Nullable(Of Boolean), ByVal Original_CaixaUsuario As String, ByVal ControleUsuario As Integer) As Integer
            If (Nivel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Nivel.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Usuario,String)
            End If
            If (Senha Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Senha,String)
            End If
            If (Imagem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Imagem,Byte())
            End If
            If (DataAcessoUlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DataAcessoUlt.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (HoraAcessoUlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(HoraAcessoUlt.Value,System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (AcessoEmpresa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AcessoEmpresa.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (AcessoFornecedor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AcessoFornecedor.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (AcessoClientes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AcessoClientes.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (AcessoCompras.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AcessoCompras.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (AcessoEstoque.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AcessoEstoque.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (AcessoVendas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(AcessoVendas.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (AcessoReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(AcessoReceber.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (AcessoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(AcessoPagar.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (AcessoConfig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(AcessoConfig.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (AcessoLogin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(AcessoLogin.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            End If
            If (AcessoCaixa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(AcessoCaixa.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (AcessoWeb.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(AcessoWeb.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (AcessoAjuda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(AcessoAjuda.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (AcessoSair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(AcessoSair.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (AcessoAtualizarSistema.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(AcessoAtualizarSistema.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (AcessoLogAcessos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(AcessoLogAcessos.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (AcessoCadVendedores.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(AcessoCadVendedores.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (MarcarTodos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(MarcarTodos.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            End If
            If (DesmarcarTodos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DesmarcarTodos.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (CaixaUsuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(CaixaUsuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_ControleUsuario,Integer)
            If (Original_Nivel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Nivel.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = System.DBNull.Value
            End If
            If (Original_Usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Usuario,String)
            End If
            If (Original_Senha Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Senha,String)
            End If
            If (Original_DataAcessoUlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_DataAcessoUlt.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = System.DBNull.Value
            End If
            If (Original_HoraAcessoUlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_HoraAcessoUlt.Value,System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = System.DBNull.Value
            End If
            If (Original_AcessoEmpresa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_AcessoEmpresa.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = System.DBNull.Value
            End If
            If (Original_AcessoFornecedor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_AcessoFornecedor.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = System.DBNull.Value
            End If
            If (Original_AcessoClientes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_AcessoClientes.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = System.DBNull.Value
            End If
            If (Original_AcessoCompras.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_AcessoCompras.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = System.DBNull.Value
            End If
            If (Original_AcessoEstoque.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_AcessoEstoque.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = System.DBNull.Value
            End If
            If (Original_AcessoVendas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_AcessoVendas.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = System.DBNull.Value
            End If
            If (Original_AcessoReceber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_AcessoReceber.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = System.DBNull.Value
            End If
            If (Original_AcessoPagar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_AcessoPagar.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = System.DBNull.Value
            End If
            If (Original_AcessoConfig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_AcessoConfig.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = System.DBNull.Value
            End If
            If (Original_AcessoLogin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_AcessoLogin.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = System.DBNull.Value
            End If
            If (Original_AcessoCaixa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_AcessoCaixa.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = System.DBNull.Value
            End If
            If (Original_AcessoWeb.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_AcessoWeb.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = System.DBNull.Value
            End If
            If (Original_AcessoAjuda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_AcessoAjuda.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = System.DBNull.Value
            End If
            If (Original_AcessoSair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_AcessoSair.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = System.DBNull.Value
            End If
            If (Original_AcessoAtualizarSistema.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_AcessoAtualizarSistema.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = System.DBNull.Value
            End If
            If (Original_AcessoLogAcessos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_AcessoLogAcessos.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = System.DBNull.Value
            End If
            If (Original_AcessoCadVendedores.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_AcessoCadVendedores.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = System.DBNull.Value
            End If
            If (Original_MarcarTodos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_MarcarTodos.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = System.DBNull.Value
            End If
            If (Original_DesmarcarTodos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_DesmarcarTodos.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = System.DBNull.Value
            End If
            If (Original_CaixaUsuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_CaixaUsuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(ControleUsuario,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Nivel As System.Nullable(Of Integer), ByVal Usuario As String, ByVal Senha As String, ByVal Imagem() As Byte, ByVal DataAcessoUlt As System.Nullable(Of Date), ByVal HoraAcessoUlt As System.Nullable(Of System.TimeSpan), ByVal AcessoEmpresa As System.Nullable(Of Boolean), ByVal AcessoFornecedor As System.Nullable(Of Boolean), ByVal AcessoClientes As System.Nullable(Of Boolean), ByVal AcessoCompras As System.Nullable(Of Boolean), ByVal AcessoEstoque As System.Nullable(Of Boolean), ByVal AcessoVendas As System.Nullable(Of Boolean), ByVal AcessoReceber As System.Nullable(Of Boolean), ByVal AcessoPagar As System.Nullable(Of Boolean), ByVal AcessoConfig As System.Nullable(Of Boolean), ByVal AcessoLogin As System.Nullable(Of Boolean), ByVal AcessoCaixa As System.Nullable(Of Boolean), ByVal AcessoWeb As System.Nullable(Of Boolean), ByVal AcessoAjuda As System.Nullable(Of Boolean), ByVal AcessoSair As System.Nullable(Of Boolean), ByVal AcessoAtualizarSistema As System.Nullable(Of Boolean), ByVal AcessoLogAcessos As System.Nullable(Of Boolean), ByVal AcessoCadVendedores As System.Nullable(Of Boolean), ByVal MarcarTodos As System.Nullable(Of Boolean), ByVal DesmarcarTodos As System.Nullable(Of Boolean), ByVal CaixaUsuario As String, ByVal Original_ControleUsuario As Integer, ByVal Original_Nivel As System.Nullable(Of Integer), ByVal Original_Usuario As String, ByVal Original_Senha As String, ByVal Original_DataAcessoUlt As System.Nullable(Of Date), ByVal Original_HoraAcessoUlt As System.Nullable(Of System.TimeSpan), ByVal Original_AcessoEmpresa As System.Nullable(Of Boolean), ByVal Original_AcessoFornecedor As System.Nullable(Of Boolean), ByVal Original_AcessoClientes As System.Nullable(Of Boolean), ByVal Original_AcessoCompras As System.Nullable(Of Boolean), ByVal Original_AcessoEstoque As System.Nullable(Of Boolean), ByVal Original_AcessoVendas As System.Nullable(Of Boolean), ByVal Original_AcessoReceber As System.Nullable(Of Boolean), ByVal Original_AcessoPagar As System.Nullable(Of Boolean), ByVal Original_AcessoConfig As System.Nullable(Of Boolean), ByVal Original_AcessoLogin As System.Nullable(Of Boolean), ByVal Original_AcessoCaixa As System.Nullable(Of Boolean), ByVal Original_AcessoWeb As System.Nullable(Of Boolean), ByVal Original_AcessoAjuda As System.Nullable(Of Boolean), ByVal Original_AcessoSair As System.Nullable(Of Boolean), ByVal Original_AcessoAtualizarSistema As System.Nullable(Of Boolean), ByVal Original_AcessoLogAcessos As System.Nullable(Of Boolean), ByVal Original_AcessoCadVendedores As System.Nullable(Of Boolean), ByVal Original_MarcarTodos As System.Nullable(Of Boolean), ByVal Original_DesmarcarTodos As System.Nullable(Of Boolean), ByVal Original_CaixaUsuario As String) As Integer
            Return Me.Update(Nivel, Usuario, Senha, Imagem, DataAcessoUlt, HoraAcessoUlt, AcessoEmpresa, AcessoFornecedor, AcessoClientes, AcessoCompras, AcessoEstoque, AcessoVendas, AcessoReceber, AcessoPagar, AcessoConfig, AcessoLogin, AcessoCaixa, AcessoWeb, AcessoAjuda, AcessoSair, AcessoAtualizarSistema, AcessoLogAcessos, AcessoCadVendedores, MarcarTodos, DesmarcarTodos, CaixaUsuario, Original_ControleUsuario, Original_Nivel, Original_Usuario, Original_Senha, Original_DataAcessoUlt, Original_HoraAcessoUlt, Original_AcessoEmpresa, Original_AcessoFornecedor, Original_AcessoClientes, Original_AcessoCompras, Original_AcessoEstoque, Original_AcessoVendas, Original_AcessoReceber, Original_AcessoPagar, Original_AcessoConfig, Original_AcessoLogin, Original_AcessoCaixa, Original_AcessoWeb, Original_AcessoAjuda, Original_AcessoSair, Original_AcessoAtualizarSistema, Original_AcessoLogAcessos, Original_AcessoCadVendedores, Original_MarcarTodos, Original_DesmarcarTodos, Original_CaixaUsuario, Original_ControleUsuario)
        End Function
    End Class
    
End Namespace
