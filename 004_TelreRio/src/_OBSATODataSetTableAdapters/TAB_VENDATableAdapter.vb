' Wraps a data adapter for the TAB_VENDA table of _OBSATODataSet: each query method picks a
' prepared command from CommandCollection by index, binds its positional parameters, and runs
' Adapter.Fill. Commands 12 through 16 each serve one pair of methods, a Fill method that loads a
' table supplied by the caller and returns a row count, and a GetData method that returns a new
' table, so both members of a pair run the same query. Every query method overwrites
' Adapter.SelectCommand and leaves it pointing at the last command used, and the parameter values
' stay on that command until the next call. The Update overloads send pending row changes back
' through the same adapter.
Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_VENDATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Runs command 11 with an optional date range and returns a new TAB_VENDADataTable, so any
        ''' rows the caller already holds are never touched; the DataObjectMethod attribute only
        ''' exposes it to data-binding designers as a Select method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy7(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As _OBSATODataSet.TAB_VENDADataTable
            ' The adapter's SelectCommand is reassigned on each call because one adapter serves
            ' all of these queries; reading Adapter.SelectCommand afterwards yields this command,
            ' not a default one.
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            ' Parameters are bound by position, so index 0 must stay the start date and index 1
            ' the end date. A missing value is sent as DBNull rather than skipped. For example,
            ' GetDataBy7(Nothing, someDate) binds DBNull to parameter 0 and someDate to parameter
            ' 1.
            If (DataIni.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DataIni.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DataFim.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DataFim.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' A new table is created on every call, so ClearBeforeFill plays no part here and the
            ' returned table holds only this query's rows; the row count from Fill is discarded.
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Loads the rows of command 12 for one order number into the caller's table. The return
        ''' value is what Adapter.Fill reports, the number of rows added or refreshed, so 0 means
        ''' the query matched nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillPedido(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal Pedido As Integer) As Integer
            ' Command 12 is shared with GetDataBy4; changing its parameter list affects both
            ' methods.
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Pedido,Integer)
            ' With ClearBeforeFill off, earlier rows stay: if the table has a primary key,
            ' matching rows are refreshed in place, otherwise the new rows are appended beside the
            ' old ones.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens the connection itself when it is closed and closes it again afterwards,
            ' so no caller needs to manage the connection around this call.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Same query and binding as FillPedido, but the result goes into a fresh table instead of
        ''' the caller's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy4(ByVal Pedido As Integer) As _OBSATODataSet.TAB_VENDADataTable
            ' Pedido is a non-nullable Integer, so this parameter can never be DBNull; the CType
            ' to Integer leaves the value unchanged.
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Pedido,Integer)
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Runs command 13 for one order number into the caller's table and returns the row count
        ''' Fill reports.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillPEDIDOVENDAPRODUTO(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal PEDIDO As Integer) As Integer
            ' Command 13 is shared with GetDataBy15, so the two always see the same SQL and
            ' parameter layout.
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PEDIDO,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Fresh-table counterpart of FillPEDIDOVENDAPRODUTO: identical command and single
        ''' parameter, but the rows the caller already holds are unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy15(ByVal PEDIDO As Integer) As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PEDIDO,Integer)
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Runs command 14 with an optional date range and a computer name, loading into the
        ''' caller's table and returning the count from Fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillUltimaAndamentoPorTerminal(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String) As Integer
            ' Command 14 expects three positional parameters in the order start date, end date,
            ' computer name; GetDataBy3 binds the same three.
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (DataIni.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DataIni.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DataFim.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DataFim.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' A Nothing computer name is sent as DBNull, whereas any other string, empty included,
            ' is passed through unchanged, so the two cases reach the query differently.
            If (Computador Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Computador,String)
            End If
            ' Clearing happens only after all parameters are bound, so a table is not emptied
            ' before the command has its values.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Fresh-table counterpart of FillUltimaAndamentoPorTerminal, binding the same three
        ''' parameters to command 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy3(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String) As _OBSATODataSet.TAB_VENDADataTable
            ' Any change to parameter order in command 14 must be mirrored here and in
            ' FillUltimaAndamentoPorTerminal, since both bind by index.
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (DataIni.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DataIni.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DataFim.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DataFim.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Computador Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Computador,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Runs command 15 with the same date-range and computer-name parameters as command 14,
        ''' loading into the caller's table and returning the row count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillUltimaVendaConcluida(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String) As Integer
            ' Command 15 is shared with GetDataBy2; the null handling below matches it parameter
            ' for parameter.
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (DataIni.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DataIni.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DataFim.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DataFim.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Computador Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Computador,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new table filled by command 15, with nullable dates and a Nothing computer
        ''' name each mapped to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String) As _OBSATODataSet.TAB_VENDADataTable
            ' Uses the same command object as FillUltimaVendaConcluida, so parameter values set
            ' here stay on it until either method runs again.
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (DataIni.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DataIni.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DataFim.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DataFim.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Computador Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Computador,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Runs command 16, which takes no parameters, into the caller's table and returns the
        ''' count Fill reports.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillVendasMarcadas(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable) As Integer
            ' No parameters are bound, so any values left on this command from an earlier call are
            ' not reset here.
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Parameterless fresh-table counterpart of FillVendasMarcadas, sharing command 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy6() As _OBSATODataSet.TAB_VENDADataTable
            ' Only the command is swapped; nothing else on the adapter changes between this and
            ' the Fill variant.
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends every added, modified or deleted row of the table to the database and returns the
        ''' number of rows the adapter reports as updated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable) As Integer
            ' DataAdapter.Update chooses the insert, update or delete command from each row's
            ' RowState; a row whose command affects zero rows raises DBConcurrencyException unless
            ' ContinueUpdateOnError is set.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Updates the dataset's TAB_VENDA table through the adapter's table mapping; other tables
        ''' in the dataset are left alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As _OBSATODataSet) As Integer
            ' The name "TAB_VENDA" must match the adapter's source-table mapping, or Update cannot
            ' locate the table to save.
            Return Me.Adapter.Update(dataSet, "TAB_VENDA")
        End Function
        
        ''' <summary>
        ''' Saves a single row by routing it through the row-array overload of the adapter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wrapping the row in a one-element array keeps one code path for single rows; a row
            ' in the Unchanged state causes no database command, and the result is then 0.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Saves only the given rows, leaving other pending changes in their table for a later
        ''' Update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' The returned count covers only the rows passed in, in array order; an empty array
            ' sends nothing and returns 0.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
