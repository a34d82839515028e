''' <summary>
''' Mono: the forms bind their boxes as the designer wrote them, and Mono's Binding does less than
''' .NET's: it ignores formattingEnabled (a check box bound by CheckState, a null in one bound by
''' Checked or in a date picker, or an empty box throws and stops the source's other boxes and grids), BindingSource.AddNew
''' leaves the current row where it was, and EndEdit does not take the text the code put in the boxes.
''' LigarNoMono, called first in a form's Load, makes the bindings do what .NET does; on .NET it
''' does nothing.
''' </summary>
Friend Module CaixaPDVMono

    Sub LigarNoMono(Tela As Control)
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        Dim Ligacoes = Ligadas(Tela).ToList()
        For Each Ligacao In Ligacoes
            AddHandler Ligacao.Format, AddressOf Formatar
            AddHandler Ligacao.Parse, AddressOf Ler
            Ligacao.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            ' Mono: Checked = False on an indeterminate box raises CheckedChanged, not CheckStateChanged.
            Dim Ligada = Ligacao
            If Ligacao.PropertyName = "CheckState" Then AddHandler CType(Ligacao.Control, CheckBox).CheckedChanged, Sub() Ligada.WriteValue()
        Next
        For Each Fonte In Ligacoes.Select(Function(l) l.DataSource).OfType(Of BindingSource)().Distinct()
            AddHandler Fonte.ListChanged, Sub(o, e) If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Fonte(e.NewIndex), DataRowView).IsNew Then Fonte.Position = e.NewIndex
        Next
    End Sub

    ''' <summary>
    ''' Mono: no form closes while a dialog is shown and the dialog disables Login, so a till
    ''' dialog's PDV.Close() and Login.Button1.PerformClick() do nothing; they are done again once
    ''' the dialog is gone (PDV's ShowDialog followed by Close disposes it).
    ''' </summary>
    Sub VoltarAoLoginNoMono(Dialogo As Form, Entrar As Boolean)
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        AddHandler Dialogo.Disposed, Sub()
                                         For Each Tela In Application.OpenForms.OfType(Of PDV)().ToList()
                                             Tela.Close()
                                         Next
                                         If Entrar Then Login.Button1.PerformClick()
                                     End Sub
    End Sub

    Private Iterator Function Ligadas(Pai As Control) As IEnumerable(Of Binding)
        For Each Caixa As Control In Pai.Controls
            For Each Ligacao As Binding In Caixa.DataBindings
                Yield Ligacao
            Next
            For Each Ligacao In Ligadas(Caixa)
                Yield Ligacao
            Next
        Next
    End Function

    Private Sub Formatar(sender As Object, e As ConvertEventArgs)
        If e.DesiredType Is GetType(CheckState) Then
            e.Value = If(IsDBNull(e.Value), CheckState.Indeterminate, If(CBool(e.Value), CheckState.Checked, CheckState.Unchecked))
        ElseIf e.DesiredType Is GetType(Boolean) AndAlso IsDBNull(e.Value) Then
            e.Value = False
        ElseIf e.DesiredType Is GetType(Date) AndAlso IsDBNull(e.Value) AndAlso TypeOf CType(sender, Binding).Control Is DateTimePicker Then
            ' An empty date leaves the picker as it is.
            e.Value = CType(CType(sender, Binding).Control, DateTimePicker).Value
        End If
    End Sub

    Private Sub Ler(sender As Object, e As ConvertEventArgs)
        If TypeOf e.Value Is CheckState Then
            e.Value = If(CType(e.Value, CheckState) = CheckState.Indeterminate, DBNull.Value, CType(e.Value, CheckState) = CheckState.Checked)
        ElseIf TypeOf e.Value Is String AndAlso CStr(e.Value) = "" Then
            e.Value = DBNull.Value
        End If
    End Sub
End Module
