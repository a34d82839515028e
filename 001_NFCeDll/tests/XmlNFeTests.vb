''' <summary>
''' Checks the NF-e/NFC-e builders and the helper functions in FuncoesNFe. It rebuilds the 43-digit
''' access key and its modulo-11 check digit by hand, and compares the result with both builders. It
''' also tests how the recipient's IE is reduced to digits, the element name PIS gets when taxed by
''' quantity, and error paths for a short key and an empty event. The modulo-10 digit is tested as
''' well.
''' </summary>
Public Class XmlNFeTests

    <Fact>
    Public Sub GerarNFe_MontaChaveComDigitoVerificador()
        Dim ide As New ide With {.cUF = "15", .mod = "65", .serie = "1", .nNF = "123", .cNF = "42", .tpEmis = "1", .tpAmb = "2", .finNFe = "1", .dhEmi = "2024-01-31T23:59:59-03:00"}
        Dim nfe = XmlNFe.GerarNFe(ide, Nothing, New emit With {.CNPJ = ConfigDat.CNPJ}, Nothing, New List(Of det) From {New det With {.nItem = "1"}},
                                  New total, New transp, New List(Of pag), New infAdic)

        ' Key fields in order: cUF 15, AAMM 2401 from dhEmi, CNPJ, model 65, series padded to 3
        ' digits, nNF padded to 9, tpEmis 1, cNF padded to 8. With a 14-digit CNPJ this gives 43
        ' digits.
        Dim chave = "15" & "2401" & ConfigDat.CNPJ & "65" & "001" & "000000123" & "1" & "00000042"
        ' Check digit of the layout: weights 2..9 from the right, 0 when the rest is 0 or 1.
        Dim soma = 0
        For i = 0 To 42
            ' Weights cycle 2,3,...,9 starting from the rightmost digit: i = 0 gives 2, i = 7
            ' gives 9 and i = 8 gives 2 again.
            soma += CInt(chave(42 - i).ToString()) * (2 + i Mod 8)
        Next
        ' For example, soma Mod 11 = 7 gives 11 - 7 = 4, while a remainder of 0 or 1 gives 0.
        Dim dv = If(soma Mod 11 < 2, 0, 11 - soma Mod 11)
        Assert.Equal("NFe" & chave & dv, nfe.infNFe.Id)
        Assert.Equal(dv.ToString(), nfe.infNFe.ide.cDV)
        ' GerarNFCe with the same ide and CNPJ must produce the same Id, so both builders share
        ' the key rule.
        Assert.Equal(nfe.infNFe.Id, NFeXml.GerarNFCe(IdeDeTeste(), Nothing, New emit With {.CNPJ = ConfigDat.CNPJ}, Nothing, New List(Of det), New total, New transp, New List(Of pag), New infAdic).infNFe.Id)
    End Sub

    <Fact>
    Public Sub Serializar_PisPorQuantidadeNoElementoPISQtde()
        Dim xml = FuncoesNFe.Serializar(New PIS With {.PISQtd = New PISQtde With {.CST = "03"}}, Nothing)
        ' A PIS filled through PISQtd must serialize as the element PISQtde.
        Assert.Equal("PISQtde", xml.DocumentElement.FirstChild.LocalName)
    End Sub

    Private Shared Function IdeDeTeste() As ide
        Return New ide With {.cUF = "15", .mod = "65", .serie = "1", .nNF = "123", .cNF = "42", .tpEmis = "1", .tpAmb = "2", .finNFe = "1", .dhEmi = "2024-01-31T23:59:59-03:00"}
    End Function

    <Theory>
    <InlineData("12.345.678-9", "123456789")>
    <InlineData("ISENTO", Nothing)>
    Public Sub GerarNFCeEGerarNFe_IEDoDestinatarioSoComDigitos(ie As String, esperado As String)
        Dim emit As New emit With {.CNPJ = ConfigDat.CNPJ}
        ' The IE keeps only its digits: "12.345.678-9" becomes "123456789", and "ISENTO" has none,
        ' so it becomes Nothing. Both builders must agree on this.
        Dim nfce = NFeXml.GerarNFCe(IdeDeTeste(), Nothing, emit, New dest With {.xNome = "CLIENTE", .IE = ie}, New List(Of det), New total, New transp, New List(Of pag), New infAdic)
        Assert.Equal(esperado, nfce.infNFe.dest.IE)
        Dim nfe = XmlNFe.GerarNFe(IdeDeTeste(), Nothing, emit, New dest With {.xNome = "CLIENTE", .IE = ie}, New List(Of det), New total, New transp, New List(Of pag), New infAdic)
        Assert.Equal(esperado, nfe.infNFe.dest.IE)
    End Sub

    <Fact>
    Public Sub Modulo11_ChaveSem43DigitosNaoDaDigito()
        ' Modulo11 runs on another thread because a four-digit key makes it show a message box
        ' that would block this thread.
        Dim calculo = Threading.Tasks.Task.Run(Function() FuncoesNFe.Modulo11("1234"))
        ' The message box (under Mono a form of its own) is closed as the user would.
        Dim caixa As Windows.Forms.Form = Nothing
        ' Polls up to 100 times, 100 ms apart, for a visible box with that title owned by the
        ' other thread; it stops early if the calculation has already ended.
        For i = 1 To 100
            caixa = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.InvokeRequired AndAlso f.Text = "Calculo Chave!")
            If caixa IsNot Nothing OrElse calculo.IsCompleted Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Close has to run on the box's own thread, hence Invoke; once the box is closed, Result
        ' must rethrow the calculation's exception.
        caixa?.Invoke(Sub() caixa.Close())
        Assert.ThrowsAny(Of Exception)(Function() calculo.Result)
    End Sub

    <Fact>
    Public Sub GeraXMLEventoNFe_EventoSemInfEventoLancaErro()
        Assert.ThrowsAny(Of Exception)(Function() FuncoesNFe.GeraXMLEventoNFe(New evento))
    End Sub

    <Fact>
    Public Sub DeserializeStringListT_TextoComAcentos()
        ' Accented characters must survive deserialization unchanged.
        Assert.Equal("Conceição", FuncoesNFe.DeserializeStringListT(Of String)("<ArrayOfString><string>Conceição</string></ArrayOfString>").Single())
    End Sub

    ' Modulo 10: weights 2,1 from the right, the digits of a product summed, 10 - total Mod 10 (0 for a multiple of ten).
    <Theory>
    <InlineData("261533", "4")>
    <InlineData("123", "0")>
    <InlineData("999999999999999999999", "1")>
    Public Sub CalculoDV10_DigitoModulo10(numero As String, dv As String)
        ' For "261533", from the right: 3×2=6, 3×1=3, 5×2=10→1, 1×1=1, 6×2=12→3, 2×1=2, a total of
        ' 16, so 10 − 6 = 4. For "123" the total is 6+2+2=10, a multiple of ten, so the digit is
        ' 0.
        Assert.Equal(dv, numero.CalculoDV10())
    End Sub
End Class
