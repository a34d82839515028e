' Builds an NFe object for an NFC-e from sections the caller has already filled, deriving the
' access key and check digit along the way. IdeNFe is attached first because the key is built from
' its fields plus the emitter CNPJ, and FuncoesNFe.Modulo11 then gives the digit written to
' ide.cDV and infNFe.Id. The remaining sections are assigned as passed, and Destinatario.IE is
' rewritten on the caller's own object.
Imports System.Xml.Serialization

Public Class NFeXml

    Public Shared Function GerarNFCe( _
            ByVal IdeNFe As ide, _
            ByVal nfRef As NFref, _
            ByVal Emitente As emit, _
            ByVal Destinatario As dest, _
            ByVal ListItemNF As List(Of det), _
            ByVal Totais As total, _
            ByVal Transp As transp, _
            ByVal listPag As List(Of pag), _
            ByVal infoAdicinal As infAdic _
        ) As NFe

        Dim cUF As String = String.Empty
        Dim AAMM As String = String.Empty
        Dim CNPJ As String = String.Empty
        Dim modelo As String = String.Empty
        Dim serie As String = String.Empty
        Dim cNF As String = String.Empty
        Dim nNF As String = String.Empty
        Dim chave As String = String.Empty
        Dim cDV As Integer = 0

        Dim nfcEletr As New NFe
        nfcEletr.infNFe.versao = "4.00"
        ' The CNPJ goes on the default emit now because the key below reads it before Emitente is
        ' attached.
        nfcEletr.infNFe.emit.CNPJ = Emitente.CNPJ

        nfcEletr.infNFe.ide = New ide
        nfcEletr.infNFe.ide = IdeNFe
        cUF = nfcEletr.infNFe.ide.cUF
        ' The year and month come from the emission date in ide.dhEmi.
        AAMM = nfcEletr.infNFe.ide.dhEmi.Substring(2, 2) & nfcEletr.infNFe.ide.dhEmi.Substring(5, 2)
        CNPJ = nfcEletr.infNFe.emit.CNPJ
        modelo = nfcEletr.infNFe.ide.[mod]
        ' Zero-padded to fixed widths: serie "1" gives "001", nNF "123" gives "000000123", and cNF
        ' is padded to eight digits; Integer.Parse throws on empty or non-numeric text.
        serie = String.Format("{0:000}", Integer.Parse(nfcEletr.infNFe.ide.serie))
        nNF = String.Format("{0:000000000}", Integer.Parse(nfcEletr.infNFe.ide.nNF))
        cNF = String.Format("{0:00000000}", Integer.Parse(nfcEletr.infNFe.ide.cNF))
        ' cUF, CNPJ, modelo and tpEmis go in unpadded, so their widths must already be right for
        ' the key.
        chave = cUF & AAMM & CNPJ & modelo & serie & nNF & nfcEletr.infNFe.ide.tpEmis & cNF
        cDV = FuncoesNFe.Modulo11(chave)
        nfcEletr.infNFe.ide.cDV = cDV.ToString
        nfcEletr.infNFe.Id = "NFe" & chave & cDV.ToString()

        ' A supplied reference is ignored for any other finNFe, which leaves ide.NFref as IdeNFe
        ' carried it.
        If nfRef IsNot Nothing Then
            ' Se Finalidade de emissão da NFe = 2, 3 ou 4, preenche NFref...
            If IdeNFe.finNFe = "2" OrElse IdeNFe.finNFe = "3" OrElse IdeNFe.finNFe = "4" Then
                nfcEletr.infNFe.ide.NFref = New NFref
                nfcEletr.infNFe.ide.NFref = nfRef
            End If

        End If

        nfcEletr.infNFe.emit = New emit
        nfcEletr.infNFe.emit = Emitente
        If Destinatario Is Nothing Then
            nfcEletr.infNFe.dest = Nothing
        Else
            Dim IE As String = String.Empty
            ' A Nothing IE also matches here, because VB treats Nothing as equal to an empty
            ' string.
            If Destinatario.IE = "0" OrElse Destinatario.IE = String.Empty OrElse Destinatario.IE = "ISENTO" Then
                IE = Nothing
            Else
                IE = Extension.ValuesNumeric(Destinatario.IE)
            End If
            Destinatario.IE = IE

            ' An empty or Nothing xNome leaves dest unset, even though IE has already been
            ' rewritten.
            If Destinatario.xNome = "" Then
            Else
                nfcEletr.infNFe.dest = New dest
                nfcEletr.infNFe.dest = Destinatario
            End If

        End If
        ' Each New on these paired lines is overwritten at once, so every section ends up as the
        ' argument itself, Nothing included.
        nfcEletr.infNFe.det = New System.Collections.Generic.List(Of det)
        nfcEletr.infNFe.det = ListItemNF

        nfcEletr.infNFe.total = New total
        nfcEletr.infNFe.total = Totais

        nfcEletr.infNFe.transp = New transp
        nfcEletr.infNFe.transp = Transp

        nfcEletr.infNFe.pag = listPag

        nfcEletr.infNFe.infAdic = New infAdic
        nfcEletr.infNFe.infAdic = infoAdicinal

        Return nfcEletr

    End Function

End Class
