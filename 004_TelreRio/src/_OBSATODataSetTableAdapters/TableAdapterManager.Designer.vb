Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _tAB_VENDATableAdapter As TAB_VENDATableAdapter
        
        Private _tAB_RECEBERTableAdapter As TAB_RECEBERTableAdapter
        
        Private _tAB_CAIXA4TableAdapter As TAB_CAIXA4TableAdapter
        
        Private _tAB_CLIENTETableAdapter As TAB_CLIENTETableAdapter
        
        Private _tAB_ESTOQUETableAdapter As TAB_ESTOQUETableAdapter
        
        Private _tAB_VENDA_PRODUTOSTableAdapter As TAB_VENDA_PRODUTOSTableAdapter
        
        Private _tAB_USUARIOSTableAdapter As TAB_USUARIOSTableAdapter
        
        Private _tAB_EMPRESATableAdapter As TAB_EMPRESATableAdapter
        
        Private _tAB_CAIXA1TableAdapter As TAB_CAIXA1TableAdapter
        
        Private _iBPTAX_NFeTableAdapter As IBPTAX_NFeTableAdapter
        
        Private _tAB_FORMA_PAG_RECTableAdapter As TAB_FORMA_PAG_RECTableAdapter
        
        Private _tAB_VENDEDORTableAdapter As TAB_VENDEDORTableAdapter
        
        Private _tAB_PRODUTOS_SUBSTTableAdapter As TAB_PRODUTOS_SUBSTTableAdapter
        
        Private _tAB_FORNECEDORTableAdapter As TAB_FORNECEDORTableAdapter
        
        Private _tAB_HAVER_RECTableAdapter As TAB_HAVER_RECTableAdapter
        
        Private _tAB_PAGARTableAdapter As TAB_PAGARTableAdapter
        
        Private _tAB_VENDA_PAGAMENTOSTableAdapter As TAB_VENDA_PAGAMENTOSTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_VENDATableAdapter() As TAB_VENDATableAdapter
            Get
                Return Me._tAB_VENDATableAdapter
            End Get
            Set
                Me._tAB_VENDATableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_RECEBERTableAdapter() As TAB_RECEBERTableAdapter
            Get
                Return Me._tAB_RECEBERTableAdapter
            End Get
            Set
                Me._tAB_RECEBERTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_CAIXA4TableAdapter() As TAB_CAIXA4TableAdapter
            Get
                Return Me._tAB_CAIXA4TableAdapter
            End Get
            Set
                Me._tAB_CAIXA4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_CLIENTETableAdapter() As TAB_CLIENTETableAdapter
            Get
                Return Me._tAB_CLIENTETableAdapter
            End Get
            Set
                Me._tAB_CLIENTETableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_ESTOQUETableAdapter() As TAB_ESTOQUETableAdapter
            Get
                Return Me._tAB_ESTOQUETableAdapter
            End Get
            Set
                Me._tAB_ESTOQUETableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_VENDA_PRODUTOSTableAdapter() As TAB_VENDA_PRODUTOSTableAdapter
            Get
                Return Me._tAB_VENDA_PRODUTOSTableAdapter
            End Get
            Set
                Me._tAB_VENDA_PRODUTOSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_USUARIOSTableAdapter() As TAB_USUARIOSTableAdapter
            Get
                Return Me._tAB_USUARIOSTableAdapter
            End Get
            Set
                Me._tAB_USUARIOSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_EMPRESATableAdapter() As TAB_EMPRESATableAdapter
            Get
                Return Me._tAB_EMPRESATableAdapter
            End Get
            Set
                Me._tAB_EMPRESATableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_CAIXA1TableAdapter() As TAB_CAIXA1TableAdapter
            Get
                Return Me._tAB_CAIXA1TableAdapter
            End Get
            Set
                Me._tAB_CAIXA1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property IBPTAX_NFeTableAdapter() As IBPTAX_NFeTableAdapter
            Get
                Return Me._iBPTAX_NFeTableAdapter
            End Get
            Set
                Me._iBPTAX_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_FORMA_PAG_RECTableAdapter() As TAB_FORMA_PAG_RECTableAdapter
            Get
                Return Me._tAB_FORMA_PAG_RECTableAdapter
            End Get
            Set
                Me._tAB_FORMA_PAG_RECTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_VENDEDORTableAdapter() As TAB_VENDEDORTableAdapter
            Get
                Return Me._tAB_VENDEDORTableAdapter
            End Get
            Set
                Me._tAB_VENDEDORTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_PRODUTOS_SUBSTTableAdapter() As TAB_PRODUTOS_SUBSTTableAdapter
            Get
                Return Me._tAB_PRODUTOS_SUBSTTableAdapter
            End Get
            Set
                Me._tAB_PRODUTOS_SUBSTTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_FORNECEDORTableAdapter() As TAB_FORNECEDORTableAdapter
            Get
                Return Me._tAB_FORNECEDORTableAdapter
            End Get
            Set
                Me._tAB_FORNECEDORTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_HAVER_RECTableAdapter() As TAB_HAVER_RECTableAdapter
            Get
                Return Me._tAB_HAVER_RECTableAdapter
            End Get
            Set
                Me._tAB_HAVER_RECTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_PAGARTableAdapter() As TAB_PAGARTableAdapter
            Get
                Return Me._tAB_PAGARTableAdapter
            End Get
            Set
                Me._tAB_PAGARTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_VENDA_PAGAMENTOSTableAdapter() As TAB_VENDA_PAGAMENTOSTableAdapter
            Get
                Return Me._tAB_VENDA_PAGAMENTOSTableAdapter
            End Get
            Set
                Me._tAB_VENDA_PAGAMENTOSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._tAB_VENDATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_VENDATableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_VENDATableAdapter.Connection
                End If
                If ((Not (Me._tAB_RECEBERTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_RECEBERTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_RECEBERTableAdapter.Connection
                End If
                If ((Not (Me._tAB_CAIXA4TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_CAIXA4TableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_CAIXA4TableAdapter.Connection
                End If
                If ((Not (Me._tAB_CLIENTETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_CLIENTETableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_CLIENTETableAdapter.Connection
                End If
                If ((Not (Me._tAB_ESTOQUETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_ESTOQUETableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_ESTOQUETableAdapter.Connection
                End If
                If ((Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_VENDA_PRODUTOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_VENDA_PRODUTOSTableAdapter.Connection
                End If
                If ((Not (Me._tAB_USUARIOSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_USUARIOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_USUARIOSTableAdapter.Connection
                End If
                If ((Not (Me._tAB_EMPRESATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_EMPRESATableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_EMPRESATableAdapter.Connection
                End If
                If ((Not (Me._tAB_CAIXA1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_CAIXA1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_CAIXA1TableAdapter.Connection
                End If
                If ((Not (Me._iBPTAX_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._iBPTAX_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._iBPTAX_NFeTableAdapter.Connection
                End If
                If ((Not (Me._tAB_FORMA_PAG_RECTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_FORMA_PAG_RECTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_FORMA_PAG_RECTableAdapter.Connection
                End If
                If ((Not (Me._tAB_VENDEDORTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_VENDEDORTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_VENDEDORTableAdapter.Connection
                End If
                If ((Not (Me._tAB_PRODUTOS_SUBSTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_PRODUTOS_SUBSTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_PRODUTOS_SUBSTTableAdapter.Connection
                End If
                If ((Not (Me._tAB_FORNECEDORTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_FORNECEDORTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_FORNECEDORTableAdapter.Connection
                End If
                If ((Not (Me._tAB_HAVER_RECTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_HAVER_RECTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_HAVER_RECTableAdapter.Connection
                End If
                If ((Not (Me._tAB_PAGARTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_PAGARTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_PAGARTableAdapter.Connection
                End If
                If ((Not (Me._tAB_VENDA_PAGAMENTOSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_VENDA_PAGAMENTOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_VENDA_PAGAMENTOSTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As _OBSATODataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tAB_VENDATableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_VENDATableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_RECEBERTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_RECEBER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_RECEBERTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_CAIXA4TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_CAIXA4.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_CAIXA4TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_CLIENTETableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_CLIENTE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_CLIENTETableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_ESTOQUETableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_ESTOQUE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_ESTOQUETableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA_PRODUTOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_VENDA_PRODUTOSTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_USUARIOSTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_USUARIOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_USUARIOSTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_EMPRESATableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_EMPRESA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_EMPRESATableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_CAIXA1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_CAIXA1.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_CAIXA1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._iBPTAX_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.IBPTAX_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._iBPTAX_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_FORMA_PAG_RECTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_FORMA_PAG_REC.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_FORMA_PAG_RECTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_VENDEDORTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDEDOR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_VENDEDORTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_PRODUTOS_SUBSTTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_PRODUTOS_SUBST.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_PRODUTOS_SUBSTTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_FORNECEDORTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_FORNECEDOR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_FORNECEDORTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_HAVER_RECTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_HAVER_REC.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_HAVER_RECTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_PAGARTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_PAGAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_PAGARTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_VENDA_PAGAMENTOSTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA_PAGAMENTOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_VENDA_PAGAMENTOSTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As _OBSATODataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tAB_VENDATableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_VENDATableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_RECEBERTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_RECEBER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_RECEBERTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_CAIXA4TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_CAIXA4.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_CAIXA4TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_CLIENTETableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_CLIENTE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_CLIENTETableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_ESTOQUETableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_ESTOQUE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_ESTOQUETableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA_PRODUTOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_VENDA_PRODUTOSTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_USUARIOSTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_USUARIOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_USUARIOSTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_EMPRESATableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_EMPRESA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_EMPRESATableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_CAIXA1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_CAIXA1.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_CAIXA1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._iBPTAX_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.IBPTAX_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._iBPTAX_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_FORMA_PAG_RECTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_FORMA_PAG_REC.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_FORMA_PAG_RECTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_VENDEDORTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDEDOR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_VENDEDORTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_PRODUTOS_SUBSTTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_PRODUTOS_SUBST.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_PRODUTOS_SUBSTTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_FORNECEDORTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_FORNECEDOR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_FORNECEDORTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_HAVER_RECTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_HAVER_REC.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_HAVER_RECTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_PAGARTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_PAGAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_PAGARTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_VENDA_PAGAMENTOSTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA_PAGAMENTOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_VENDA_PAGAMENTOSTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As _OBSATODataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tAB_VENDA_PAGAMENTOSTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA_PAGAMENTOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_VENDA_PAGAMENTOSTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_PAGARTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_PAGAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_PAGARTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_HAVER_RECTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_HAVER_REC.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_HAVER_RECTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_FORNECEDORTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_FORNECEDOR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_FORNECEDORTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_PRODUTOS_SUBSTTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_PRODUTOS_SUBST.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_PRODUTOS_SUBSTTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_VENDEDORTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDEDOR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_VENDEDORTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_FORMA_PAG_RECTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_FORMA_PAG_REC.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_FORMA_PAG_RECTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._iBPTAX_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.IBPTAX_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._iBPTAX_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_CAIXA1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_CAIXA1.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_CAIXA1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_EMPRESATableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_EMPRESA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_EMPRESATableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_USUARIOSTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_USUARIOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_USUARIOSTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA_PRODUTOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_VENDA_PRODUTOSTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_ESTOQUETableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_ESTOQUE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_ESTOQUETableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_CLIENTETableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_CLIENTE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_CLIENTETableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_CAIXA4TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_CAIXA4.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_CAIXA4TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_RECEBERTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_RECEBER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_RECEBERTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_VENDATableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_VENDATableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) First
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As _OBSATODataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._tAB_VENDATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_VENDATableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_RECEBERTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_RECEBERTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_CAIXA4TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_CAIXA4TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_CLIENTETableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_CLIENTETableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_ESTOQUETableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_ESTOQUETableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_VENDA_PRODUTOSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_USUARIOSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_USUARIOSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_EMPRESATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_EMPRESATableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_CAIXA1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_CAIXA1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._iBPTAX_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._iBPTAX_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_FORMA_PAG_RECTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_FORMA_PAG_RECTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_VENDEDORTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_VENDEDORTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_PRODUTOS_SUBSTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_PRODUTOS_SUBSTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_FORNECEDORTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_FORNECEDORTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_HAVER_RECTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_HAVER_RECTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_PAGARTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_PAGARTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_VENDA_PAGAMENTOSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_VENDA_PAGAMENTOSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._tAB_VENDATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_VENDATableAdapter, Me._tAB_VENDATableAdapter.Connection)
                    Me._tAB_VENDATableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDATableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_VENDATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_VENDATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_VENDATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_RECEBERTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_RECEBERTableAdapter, Me._tAB_RECEBERTableAdapter.Connection)
                    Me._tAB_RECEBERTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_RECEBERTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_RECEBERTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_RECEBERTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_RECEBERTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_CAIXA4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_CAIXA4TableAdapter, Me._tAB_CAIXA4TableAdapter.Connection)
                    Me._tAB_CAIXA4TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_CAIXA4TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_CAIXA4TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_CAIXA4TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_CAIXA4TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_CLIENTETableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_CLIENTETableAdapter, Me._tAB_CLIENTETableAdapter.Connection)
                    Me._tAB_CLIENTETableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_CLIENTETableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_CLIENTETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_CLIENTETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_CLIENTETableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_ESTOQUETableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_ESTOQUETableAdapter, Me._tAB_ESTOQUETableAdapter.Connection)
                    Me._tAB_ESTOQUETableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_ESTOQUETableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_ESTOQUETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_ESTOQUETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_ESTOQUETableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_VENDA_PRODUTOSTableAdapter, Me._tAB_VENDA_PRODUTOSTableAdapter.Connection)
                    Me._tAB_VENDA_PRODUTOSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDA_PRODUTOSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_VENDA_PRODUTOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_VENDA_PRODUTOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_VENDA_PRODUTOSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_USUARIOSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_USUARIOSTableAdapter, Me._tAB_USUARIOSTableAdapter.Connection)
                    Me._tAB_USUARIOSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_USUARIOSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_USUARIOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_USUARIOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_USUARIOSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_EMPRESATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_EMPRESATableAdapter, Me._tAB_EMPRESATableAdapter.Connection)
                    Me._tAB_EMPRESATableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_EMPRESATableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_EMPRESATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_EMPRESATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_EMPRESATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_CAIXA1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_CAIXA1TableAdapter, Me._tAB_CAIXA1TableAdapter.Connection)
                    Me._tAB_CAIXA1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_CAIXA1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_CAIXA1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_CAIXA1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_CAIXA1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._iBPTAX_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._iBPTAX_NFeTableAdapter, Me._iBPTAX_NFeTableAdapter.Connection)
                    Me._iBPTAX_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._iBPTAX_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._iBPTAX_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._iBPTAX_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._iBPTAX_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_FORMA_PAG_RECTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_FORMA_PAG_RECTableAdapter, Me._tAB_FORMA_PAG_RECTableAdapter.Connection)
                    Me._tAB_FORMA_PAG_RECTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_FORMA_PAG_RECTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_FORMA_PAG_RECTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_FORMA_PAG_RECTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_FORMA_PAG_RECTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_VENDEDORTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_VENDEDORTableAdapter, Me._tAB_VENDEDORTableAdapter.Connection)
                    Me._tAB_VENDEDORTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDEDORTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_VENDEDORTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_VENDEDORTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_VENDEDORTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_PRODUTOS_SUBSTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_PRODUTOS_SUBSTTableAdapter, Me._tAB_PRODUTOS_SUBSTTableAdapter.Connection)
                    Me._tAB_PRODUTOS_SUBSTTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_PRODUTOS_SUBSTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_PRODUTOS_SUBSTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_PRODUTOS_SUBSTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_PRODUTOS_SUBSTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_FORNECEDORTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_FORNECEDORTableAdapter, Me._tAB_FORNECEDORTableAdapter.Connection)
                    Me._tAB_FORNECEDORTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_FORNECEDORTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_FORNECEDORTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_FORNECEDORTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_FORNECEDORTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_HAVER_RECTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_HAVER_RECTableAdapter, Me._tAB_HAVER_RECTableAdapter.Connection)
                    Me._tAB_HAVER_RECTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_HAVER_RECTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_HAVER_RECTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_HAVER_RECTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_HAVER_RECTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_PAGARTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_PAGARTableAdapter, Me._tAB_PAGARTableAdapter.Connection)
                    Me._tAB_PAGARTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_PAGARTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_PAGARTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_PAGARTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_PAGARTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_VENDA_PAGAMENTOSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_VENDA_PAGAMENTOSTableAdapter, Me._tAB_VENDA_PAGAMENTOSTableAdapter.Connection)
                    Me._tAB_VENDA_PAGAMENTOSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDA_PAGAMENTOSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_VENDA_PAGAMENTOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_VENDA_PAGAMENTOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_VENDA_PAGAMENTOSTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._tAB_VENDATableAdapter) Is Nothing) Then
                    Me._tAB_VENDATableAdapter.Connection = CType(revertConnections(Me._tAB_VENDATableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_RECEBERTableAdapter) Is Nothing) Then
                    Me._tAB_RECEBERTableAdapter.Connection = CType(revertConnections(Me._tAB_RECEBERTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_RECEBERTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_CAIXA4TableAdapter) Is Nothing) Then
                    Me._tAB_CAIXA4TableAdapter.Connection = CType(revertConnections(Me._tAB_CAIXA4TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_CAIXA4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_CLIENTETableAdapter) Is Nothing) Then
                    Me._tAB_CLIENTETableAdapter.Connection = CType(revertConnections(Me._tAB_CLIENTETableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_CLIENTETableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_ESTOQUETableAdapter) Is Nothing) Then
                    Me._tAB_ESTOQUETableAdapter.Connection = CType(revertConnections(Me._tAB_ESTOQUETableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_ESTOQUETableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing) Then
                    Me._tAB_VENDA_PRODUTOSTableAdapter.Connection = CType(revertConnections(Me._tAB_VENDA_PRODUTOSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDA_PRODUTOSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_USUARIOSTableAdapter) Is Nothing) Then
                    Me._tAB_USUARIOSTableAdapter.Connection = CType(revertConnections(Me._tAB_USUARIOSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_USUARIOSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_EMPRESATableAdapter) Is Nothing) Then
                    Me._tAB_EMPRESATableAdapter.Connection = CType(revertConnections(Me._tAB_EMPRESATableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_EMPRESATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_CAIXA1TableAdapter) Is Nothing) Then
                    Me._tAB_CAIXA1TableAdapter.Connection = CType(revertConnections(Me._tAB_CAIXA1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_CAIXA1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._iBPTAX_NFeTableAdapter) Is Nothing) Then
                    Me._iBPTAX_NFeTableAdapter.Connection = CType(revertConnections(Me._iBPTAX_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._iBPTAX_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_FORMA_PAG_RECTableAdapter) Is Nothing) Then
                    Me._tAB_FORMA_PAG_RECTableAdapter.Connection = CType(revertConnections(Me._tAB_FORMA_PAG_RECTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_FORMA_PAG_RECTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_VENDEDORTableAdapter) Is Nothing) Then
                    Me._tAB_VENDEDORTableAdapter.Connection = CType(revertConnections(Me._tAB_VENDEDORTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDEDORTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_PRODUTOS_SUBSTTableAdapter) Is Nothing) Then
                    Me._tAB_PRODUTOS_SUBSTTableAdapter.Connection = CType(revertConnections(Me._tAB_PRODUTOS_SUBSTTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_PRODUTOS_SUBSTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_FORNECEDORTableAdapter) Is Nothing) Then
                    Me._tAB_FORNECEDORTableAdapter.Connection = CType(revertConnections(Me._tAB_FORNECEDORTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_FORNECEDORTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_HAVER_RECTableAdapter) Is Nothing) Then
                    Me._tAB_HAVER_RECTableAdapter.Connection = CType(revertConnections(Me._tAB_HAVER_RECTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_HAVER_RECTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_PAGARTableAdapter) Is Nothing) Then
                    Me._tAB_PAGARTableAdapter.Connection = CType(revertConnections(Me._tAB_PAGARTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_PAGARTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_VENDA_PAGAMENTOSTableAdapter) Is Nothing) Then
                    Me._tAB_VENDA_PAGAMENTOSTableAdapter.Connection = CType(revertConnections(Me._tAB_VENDA_PAGAMENTOSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDA_PAGAMENTOSTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
