Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_VENDATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillContigenciasMarcadas(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy8(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillDataCupom(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy12(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillDataMaisPC(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String) As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillDataMaisPCMaisForma(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String, ByVal pag As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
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
            If (pag Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(pag,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy11(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String, ByVal pag As String) As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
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
            If (pag Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(pag,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillDataMaisPCMaisUsuario(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String, ByVal usuario As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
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
            If (usuario Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(usuario,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy9(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String, ByVal usuario As String) As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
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
            If (usuario Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(usuario,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillDataMaisUsuario1000(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal usuario As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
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
            If (usuario Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(usuario,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy14(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal usuario As String) As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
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
            If (usuario Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(usuario,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillDataNaoEnviadas(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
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
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy13(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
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
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillDataTodasVendasConcluidas(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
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
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy5(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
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
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillDataUsuarioPCFormaPag(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String, ByVal usuario As String, ByVal pag As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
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
            If (usuario Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(usuario,String)
            End If
            If (pag Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(pag,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy10(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date), ByVal Computador As String, ByVal usuario As String, ByVal pag As String) As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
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
            If (usuario Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(usuario,String)
            End If
            If (pag Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(pag,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillDataVenda(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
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
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As _OBSATODataSet.TAB_VENDADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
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
            Dim dataTable As _OBSATODataSet.TAB_VENDADataTable = New _OBSATODataSet.TAB_VENDADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillEnviadasMarcadas(ByVal dataTable As _OBSATODataSet.TAB_VENDADataTable, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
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
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
