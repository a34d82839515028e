Imports System.Xml
Imports System.IO
Imports System.Xml.Serialization
Imports System.Text
Imports System.IO.Compression
Imports System.Runtime.InteropServices

Public Class FuncoesNFe

    ''' <summary>
    ''' Shared pt-BR culture used by GetIcms so the "N" format gives dot thousands separators and a
    ''' comma decimal with two places, e.g. 1234.5 becomes "1.234,50", whatever the machine's
    ''' culture is.
    ''' </summary>
    Public Shared ptBR As New Globalization.CultureInfo("pt-BR")

#Region "Métodos Que Serializam as classes para a criação do XML"
    ''' <summary>
    ''' Serializes an object into an XmlDocument through an in-memory stream. The given URL, or the
    ''' NFe portal namespace when none is passed, is bound to the empty prefix so elements come out
    ''' unprefixed. The serializer is built from the runtime type, so a Nothing argument throws
    ''' NullReferenceException.
    ''' </summary>
    Public Shared Function Serializar(Of T)(ByVal objectToSerialize As T, Optional ByVal strUrl As String = Nothing) As XmlDocument
        Dim namespaces As New XmlSerializerNamespaces()

        If strUrl Is Nothing Then
            strUrl = "http://www.portalfiscal.inf.br/nfe"
        End If

        namespaces.Add("", strUrl)
        Dim ms As Stream = New MemoryStream
        Dim doc As New XmlDocument
        Dim xmlWrite As XmlWriter = XmlWriter.Create(ms)
        Dim serializer As New XmlSerializer(objectToSerialize.GetType)
        serializer.Serialize(xmlWrite, objectToSerialize, namespaces)
        xmlWrite.Flush()
        ms.Flush()
        ' Both flushes and the rewind to position 0 are needed before Load; otherwise Load starts
        ' reading at the end of the stream and finds no root element.
        ms.Position = 0
        doc.Load(ms)

        Return doc
    End Function

    ''' <summary>
    ''' Runs the same steps as Serializar but takes Object, so callers without a compile-time type
    ''' get identical output.
    ''' </summary>
    Public Shared Function SerializarXmlNode(ByVal objectToSerialize As Object, Optional ByVal strUrl As String = Nothing) As XmlDocument
        Dim namespaces As New XmlSerializerNamespaces()

        If strUrl Is Nothing Then
            strUrl = "http://www.portalfiscal.inf.br/nfe"
        End If


        namespaces.Add("", strUrl)

        Dim ms As Stream = New MemoryStream
        Dim doc As New XmlDocument
        Dim xmlWrite As XmlWriter = XmlWriter.Create(ms)
        Dim serializer As New XmlSerializer(objectToSerialize.GetType)
        serializer.Serialize(xmlWrite, objectToSerialize, namespaces)
        xmlWrite.Flush()
        ms.Flush()
        ms.Position = 0
        doc.Load(ms)

        Return doc
    End Function

#End Region

#Region "deserializar genérico de strring Xml para a class"
    ''' <summary>
    ''' Deserializes an XML string into T. The temporary instance only supplies the runtime type for
    ''' the serializer, and any parse failure is rethrown unchanged to the caller.
    ''' </summary>
    Public Shared Function DeserializarNFe(Of T As {Class, New})(ByVal xml As String) As T
        Dim serializer As XmlSerializer = Nothing
        Dim doc As New XmlDocument
        Dim obj As T = Nothing
        Try
            obj = Activator.CreateInstance(Of T)
            Dim sr As New StringReader(xml)
            serializer = New XmlSerializer(obj.GetType)
            obj = CType(serializer.Deserialize(sr), T)
            Return obj
        Catch ex As Exception
            Throw
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Turns an XML string holding a serialized List(Of T) into the list. Input of zero or one
    ''' character skips parsing and yields a new empty list, while a Nothing string throws at
    ''' GetBytes.
    ''' </summary>
    Public Shared Function DeserializeStringListT(Of T)(ByVal strTexto As String) As List(Of T)
        Dim arr() As Byte = System.Text.Encoding.UTF8.GetBytes(strTexto)
        Dim xp As XmlSerializer
        Dim dados As List(Of T)
        Using ms As New MemoryStream(arr)
            ms.Position = 1
            ' The Seek back to the start overrides the earlier Position = 1, so deserialization
            ' reads from the first byte.
            ms.Seek(0, SeekOrigin.Begin)
            xp = New XmlSerializer(GetType(List(Of T)))

            If strTexto.Length > 1 Then
                dados = CType(xp.Deserialize(ms), List(Of T))
            Else
                dados = New List(Of T)
            End If
        End Using
        Return dados
    End Function

#Region "Geração Xml eventos de cancelamento e correção"
    ''' <summary>
    ''' Builds the event document by hand with XmlWriter rather than XmlSerializer, which fixes the
    ''' element order and writes each optional detEvento child only when it is not Nothing. The
    ''' result is the input that GerarLoteEventoNFe(XmlDocument, Integer) wraps into a lot.
    ''' </summary>
    Public Shared Function GeraXMLEventoNFe(eventoRef As evento) As XmlDocument
        Try
            Dim xmlsettings As New XmlWriterSettings()
            xmlsettings.Indent = True
            xmlsettings.IndentChars = ""
            xmlsettings.NewLineOnAttributes = False
            xmlsettings.OmitXmlDeclaration = False
            xmlsettings.Encoding = System.Text.Encoding.UTF8

            Dim ms As Stream = New MemoryStream
            Dim xmlWrite As XmlWriter = XmlWriter.Create(ms, xmlsettings)

            xmlWrite.WriteStartDocument()
            ' The root carries version 1.00 of the event schema, independent of the lot version,
            ' plus an explicit xmlns attribute matching the element namespace so the declaration
            ' appears on the element.
            xmlWrite.WriteStartElement("evento", "http://www.portalfiscal.inf.br/nfe") ' VERSAO ESQUEMA de eventos e não da Lote da NFe
            xmlWrite.WriteAttributeString("versao", "1.00")
            xmlWrite.WriteAttributeString("xmlns", "http://www.portalfiscal.inf.br/nfe")
            xmlWrite.WriteStartElement("infEvento")
            xmlWrite.WriteAttributeString("Id", eventoRef.infEvento.Id)
            xmlWrite.WriteElementString("cOrgao", eventoRef.infEvento.cOrgao)
            xmlWrite.WriteElementString("tpAmb", eventoRef.infEvento.tpAmb)
            ' CNPJ must not be Nothing because its Length is read. An empty CNPJ selects CPF
            ' instead, so exactly one of the two is written.
            If eventoRef.infEvento.CNPJ.Length > 0 Then
                xmlWrite.WriteElementString("CNPJ", eventoRef.infEvento.CNPJ)
            Else
                xmlWrite.WriteElementString("CPF", eventoRef.infEvento.CPF)
            End If
            xmlWrite.WriteElementString("chNFe", eventoRef.infEvento.chNFe)
            xmlWrite.WriteElementString("dhEvento", eventoRef.infEvento.dhEvento)
            xmlWrite.WriteElementString("tpEvento", eventoRef.infEvento.tpEvento)
            xmlWrite.WriteElementString("nSeqEvento", eventoRef.infEvento.nSeqEvento)
            xmlWrite.WriteElementString("verEvento", eventoRef.infEvento.verEvento)

            ' Detalhes do evento
            xmlWrite.WriteStartElement("detEvento")
            xmlWrite.WriteAttributeString("versao", eventoRef.infEvento.detEvento.versao)
            xmlWrite.WriteElementString("descEvento", eventoRef.infEvento.detEvento.descEvento)

            ' These four optional fields are emitted in this fixed order. Leaving one as Nothing
            ' omits the element entirely, while an empty string still writes an empty element.
            If Not eventoRef.infEvento.detEvento.xCorrecao Is Nothing Then
                xmlWrite.WriteElementString("xCorrecao", eventoRef.infEvento.detEvento.xCorrecao)
            End If

            If Not eventoRef.infEvento.detEvento.xCondUso Is Nothing Then
                xmlWrite.WriteElementString("xCondUso", eventoRef.infEvento.detEvento.xCondUso)
            End If

            If Not eventoRef.infEvento.detEvento.nProt Is Nothing Then
                xmlWrite.WriteElementString("nProt", eventoRef.infEvento.detEvento.nProt)
            End If

            If Not eventoRef.infEvento.detEvento.xJust Is Nothing Then
                xmlWrite.WriteElementString("xJust", eventoRef.infEvento.detEvento.xJust)
            End If

            xmlWrite.WriteEndElement() ' detEvento
            xmlWrite.WriteEndElement() ' infEvento
            xmlWrite.WriteEndElement() ' evento

            xmlWrite.Flush()
            ms.Flush()

            ' Rewinds after flushing so Load parses from the start; the writer is closed only
            ' after the document has been loaded.
            ms.Position = 0

            Dim XmlDocEvento As New XmlDocument
            XmlDocEvento.Load(ms)

            xmlWrite.Close()

            Return XmlDocEvento

        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Wraps an already built event into an envEvento lot. idLote is padded to 15 digits, e.g. 42
    ''' becomes "000000000000042". Only the event's DocumentElement is appended, so its XML
    ''' declaration does not end up inside the lot.
    ''' </summary>
    Public Shared Function GerarLoteEventoNFe(xmlEventos As XmlDocument, numLote As Integer) As XmlDocument

        Dim loteWriter As New StringBuilder()

        loteWriter.Append("<?xml version=""1.0"" encoding=""utf-8""?>")
        loteWriter.Append("<envEvento versao =""1.00"" xmlns=""http://www.portalfiscal.inf.br/nfe"">")

        loteWriter.AppendFormat("<idLote>{0}</idLote>", numLote.ToString("000000000000000"))

        loteWriter.Append(xmlEventos.DocumentElement.OuterXml)

        loteWriter.Append("</envEvento>")

        Dim xmlLote As New XmlDocument()

        xmlLote.LoadXml(loteWriter.ToString())

        Return xmlLote
    End Function

    ''' <summary>
    ''' Produces the same envEvento root with idLote but no events, leaving the caller to append
    ''' event nodes afterwards.
    ''' </summary>
    Public Shared Function GerarLoteEventoNFe(numLote As Integer) As XmlDocument

        Dim loteWriter As New StringBuilder()

        loteWriter.Append("<?xml version=""1.0"" encoding=""utf-8""?>")
        loteWriter.Append("<envEvento versao =""1.00"" xmlns=""http://www.portalfiscal.inf.br/nfe"">")

        loteWriter.AppendFormat("<idLote>{0}</idLote>", numLote.ToString("000000000000000"))

        loteWriter.Append("</envEvento>")

        Dim xmlLote As New XmlDocument()

        xmlLote.LoadXml(loteWriter.ToString())

        Return xmlLote
    End Function

#End Region

    ''' <summary>
    ''' Returns an nfeProc root with no children, carrying the namespace declarations and the versao
    ''' attribute, so processed content can be imported into it.
    ''' </summary>
    Public Shared Function GerarTagNFeProc(versao As String) As XmlDocument

        Dim doc As New StringBuilder()
        doc.Append("<?xml version=""1.0"" encoding=""utf-8""?>")
        doc.Append("<nfeProc xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" ")
        doc.Append("xmlns:ds=""http://www.w3.org/2001/XMLSchema-instance"" ")
        doc.AppendFormat("xmlns=""http://www.portalfiscal.inf.br/nfe"" versao=""{0}"">", versao)
        doc.Append("</nfeProc>")

        Dim xml = doc.ToString()

        Dim docXml As New XmlDocument()

        docXml.LoadXml(doc.ToString())

        Return docXml
    End Function

    ''' <summary>
    ''' Builds an enviNFe lot with the 15-digit idLote and indSinc fixed at 0. No NFe elements are
    ''' included, so the caller appends them after these two.
    ''' </summary>
    Public Shared Function GerarLoteEnvioNFe(numLote As Integer, versao As String) As XmlDocument

        Dim loteBuilder As New StringBuilder()
        loteBuilder.Append("<?xml version=""1.0"" encoding=""utf-8""?>")
        loteBuilder.AppendFormat("<enviNFe versao =""{0}"" xmlns=""http://www.portalfiscal.inf.br/nfe"">", versao)
        loteBuilder.AppendFormat("<idLote>{0}</idLote>", numLote.ToString("000000000000000"))
        loteBuilder.Append("<indSinc>0</indSinc>")
        loteBuilder.Append("</enviNFe>")

        Dim xmlLote As New XmlDocument
        xmlLote.LoadXml(loteBuilder.ToString())

        Return xmlLote
    End Function

    ''' <summary>
    ''' Fills an envEvento object and serializes it through Serializar, so element layout follows
    ''' envEvento's serialization rather than the hand-written order of GeraXMLEventoNFe.
    ''' </summary>
    Public Shared Function GeraLoteEventoNFe(evento As evento, numLote As Integer, versao As String) As XmlDocument
        Dim envEvt As New envEvento()
        envEvt.evento = evento
        envEvt.idLote = numLote.ToString("000000000000000")
        envEvt.versao = versao

        Dim xmlEvento As XmlDocument = Serializar(envEvt)

        ' Sets an explicit xmlns on the first child named evento. If the serialized lot has no
        ' such child, Item returns Nothing and this line throws.
        xmlEvento.DocumentElement.Item("evento").SetAttribute("xmlns", "http://www.portalfiscal.inf.br/nfe")
        Return xmlEvento
    End Function

    ''' <summary>
    ''' Builds an evento object with the common fields for the given event type and clears every
    ''' optional detEvento field. CPF is not set, so the issuer is identified only by CNPJ.
    ''' </summary>
    Public Shared Function GerarEventoNFe(versao As String, tipoAmbiente As String, seqEvento As String, chaveNFe As String,
                               codigoUF As String, cnpjEmpresa As String, descricaoEvento As String, tipoEvento As TipoEvento) As evento
        Dim codigoTipoEvento = CType(tipoEvento, Int32).ToString()

        Dim evt As New evento()
        evt.infEvento = New infEventoEnv()
        evt.infEvento.nSeqEvento = seqEvento
        evt.versao = versao
        ' Id joins "ID", the numeric value of the TipoEvento enum, the access key and the sequence
        ' left-padded to two digits. For an enum value of 123 and seqEvento "1", it is "ID123"
        ' plus the key plus "01"; a sequence longer than two characters is kept whole.
        evt.infEvento.Id = "ID" + codigoTipoEvento + chaveNFe + evt.infEvento.nSeqEvento.PadLeft(2, "0"c)
        evt.infEvento.cOrgao = codigoUF
        evt.infEvento.tpAmb = tipoAmbiente
        evt.infEvento.CNPJ = cnpjEmpresa
        evt.infEvento.chNFe = chaveNFe
        ' Uses local time with its UTC offset, such as -03:00. The T is copied literally because
        ' it is not a format specifier.
        evt.infEvento.dhEvento = DateTime.Now().ToString("yyyy-MM-ddTHH:mm:sszzz")
        evt.infEvento.tpEvento = codigoTipoEvento
        evt.infEvento.verEvento = versao
        ' detEvento is not created here, so a new infEventoEnv must already hold one or this line
        ' throws.
        evt.infEvento.detEvento.versao = versao
        evt.infEvento.detEvento.descEvento = descricaoEvento
        evt.infEvento.detEvento.xCorrecao = Nothing
        evt.infEvento.detEvento.xCondUso = Nothing
        evt.infEvento.detEvento.nProt = Nothing
        evt.infEvento.detEvento.xJust = Nothing
        evt.infEvento.detEvento.xCorrecao = Nothing
        evt.infEvento.detEvento.xCondUso = Nothing

        Return evt
    End Function

    ''' <summary>
    ''' Computes the check digit of a 43-digit access key with weighted modulo 11. Weights run 4, 3,
    ''' 2 and then 9 down to 2 repeatedly from the left, and each digit times its weight is added to
    ''' the sum.
    ''' </summary>
    Public Shared Function Modulo11(ByVal chaveNFe As String) As Integer
        ' A key that is not exactly 43 characters shows an error message box and then rethrows, so
        ' the caller still receives the exception. A non-digit character later raises
        ' FormatException in Convert.ToInt32.
        If Not chaveNFe.Length = 43 Then
            Try
                Throw New Exception("Chave inválida, não é possível calcular o digito verificador")
            Catch ex As Exception
                MessageBox.Show("Chave inválida, não é possível calcular o digito verificador", "Calculo Chave!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Throw
            End Try
        End If

        Dim multiplicadores As String = "4329876543298765432987654329876543298765432"
        Dim soma As Integer = 0
        For indice As Integer = 0 To chaveNFe.Length - 1
            Dim chaveN As Integer = Convert.ToInt32(chaveNFe.Chars(indice).ToString())
            Dim mult As Integer = Convert.ToInt32(multiplicadores.Chars(indice).ToString())
            soma += mult * chaveN
        Next
        ' dv is 11 minus the remainder, so remainders 0 and 1 give 11 and 10, which become 0. For
        ' example, a sum of 105 leaves 6 and yields 5, while 100 leaves 1 and yields 0.
        Dim resto As Integer = soma Mod 11
        Dim dv As Integer = 11 - resto

        If (dv = 0 OrElse dv > 9) Then
            Return 0
        Else
            Return dv
        End If
    End Function

    ''' <summary>
    ''' Looks for nfe_v3.10.xsd under SchemaNFe in the current working directory, not the
    ''' executable's folder. Returns True with a message when the file is absent, and False with an
    ''' empty message when it exists.
    ''' </summary>
    Public Shared Function ValidarPathSchemaNFe(<Out> ByRef outMsg As String) As Boolean
        Dim curDir As String = Directory.GetCurrentDirectory()
        Const nomeArquivoXsd As String = "nfe_v3.10.xsd"
        If (Not File.Exists(curDir & "\SchemaNFe\" & nomeArquivoXsd)) Then
            outMsg = "Arquivo de configuração da NFe nfe_v3.10.xsd inexistente !!! Comunicar ao responsável técnico."
            Return True
        Else
            outMsg = String.Empty
            Return False
        End If
    End Function


    ''' <summary>
    ''' Extracts display values from an item's ICMS group. For crt "1", only cst is set, from the
    ''' first non-Nothing ICMSSN group as orig followed by CSOSN, and the other ByRef values keep
    ''' what the caller passed in. Otherwise, the first non-Nothing group from 00 to 90 sets cst as
    ''' orig plus CST, e.g. "0" and "00" give "000", and fills only the amounts that group carries.
    ''' </summary>
    Public Shared Sub GetIcms(crt As String, detItem As det, ByRef cst As String, ByRef baseIcms As String, ByRef valorIcms As String, ByRef aliquotaIcms As String,
                              ByRef baseIcmsSt As String, ByRef valorIcmsSt As String)
        Dim icmsItem As ICMS = detItem.imposto.ICMS
        If (crt = "1") Then
            If (Not icmsItem.ICMSSN101 Is Nothing) Then
                cst = icmsItem.ICMSSN101.orig & icmsItem.ICMSSN101.CSOSN
            ElseIf (Not icmsItem.ICMSSN102 Is Nothing) Then
                cst = icmsItem.ICMSSN102.orig & icmsItem.ICMSSN102.CSOSN
            ElseIf (Not icmsItem.ICMSSN201 Is Nothing) Then
                cst = icmsItem.ICMSSN201.orig & icmsItem.ICMSSN201.CSOSN
            ElseIf (Not icmsItem.ICMSSN202 Is Nothing) Then
                cst = icmsItem.ICMSSN202.orig & icmsItem.ICMSSN202.CSOSN
            ElseIf (Not icmsItem.ICMSSN500 Is Nothing) Then
                cst = icmsItem.ICMSSN500.orig & icmsItem.ICMSSN500.CSOSN
            ElseIf (Not icmsItem.ICMSSN900 Is Nothing) Then
                cst = icmsItem.ICMSSN900.orig & icmsItem.ICMSSN900.CSOSN
            End If
        Else
            If (Not icmsItem.ICMS00 Is Nothing) Then
                cst = icmsItem.ICMS00.orig & icmsItem.ICMS00.CST
                baseIcms = icmsItem.ICMS00.vBC.ToString("N", ptBR)
                valorIcms = icmsItem.ICMS00.vICMS.ToString("N", ptBR)
                aliquotaIcms = icmsItem.ICMS00.pICMS.ToString("N", ptBR)
            ElseIf (Not icmsItem.ICMS10 Is Nothing) Then
                cst = icmsItem.ICMS10.orig & icmsItem.ICMS10.CST
                baseIcms = icmsItem.ICMS10.vBC.ToString("N", ptBR)
                valorIcms = icmsItem.ICMS10.vICMS.ToString("N", ptBR)
                aliquotaIcms = icmsItem.ICMS10.pICMS.ToString("N", ptBR)
                baseIcmsSt = icmsItem.ICMS10.vBCST.ToString("N", ptBR)
                valorIcmsSt = icmsItem.ICMS10.vICMSST.ToString("N", ptBR)
            ElseIf (Not icmsItem.ICMS20 Is Nothing) Then
                cst = icmsItem.ICMS20.orig & icmsItem.ICMS20.CST
                baseIcms = icmsItem.ICMS20.vBC.ToString("N", ptBR)
                valorIcms = icmsItem.ICMS20.vICMS.ToString("N", ptBR)
                aliquotaIcms = icmsItem.ICMS20.pICMS.ToString("N", ptBR)
            ElseIf (Not icmsItem.ICMS30 Is Nothing) Then
                Dim icmsNfce As ICMS30 = icmsItem.ICMS30
                cst = icmsItem.ICMS30.orig & icmsItem.ICMS30.CST
                baseIcmsSt = icmsItem.ICMS30.vBCST.ToString("N", ptBR)
                valorIcmsSt = icmsItem.ICMS30.vICMSST.ToString("N", ptBR)
            ElseIf (Not icmsItem.ICMS40 Is Nothing) Then
                ' Groups 40 and 60 set only cst, so base, value and rate stay as the caller passed
                ' them.
                cst = icmsItem.ICMS40.orig & icmsItem.ICMS40.CST
            ElseIf (Not icmsItem.ICMS51 Is Nothing) Then
                cst = icmsItem.ICMS51.orig & icmsItem.ICMS51.CST
                baseIcms = icmsItem.ICMS51.vBC.ToString("N", ptBR)
                valorIcms = icmsItem.ICMS51.vICMS.ToString("N", ptBR)
                aliquotaIcms = icmsItem.ICMS51.pICMS.ToString("N", ptBR)
            ElseIf (Not icmsItem.ICMS60 Is Nothing) Then
                cst = icmsItem.ICMS60.orig & icmsItem.ICMS60.CST
            ElseIf (Not icmsItem.ICMS70 Is Nothing) Then
                cst = icmsItem.ICMS70.orig & icmsItem.ICMS70.CST
                baseIcms = icmsItem.ICMS70.vBC.ToString("N", ptBR)
                valorIcms = icmsItem.ICMS70.vICMS.ToString("N", ptBR)
                aliquotaIcms = icmsItem.ICMS70.pICMS.ToString("N", ptBR)
                baseIcmsSt = icmsItem.ICMS70.vBCST.ToString("N", ptBR)
                valorIcmsSt = icmsItem.ICMS70.vICMSST.ToString("N", ptBR)
            ElseIf (Not icmsItem.ICMS90 Is Nothing) Then
                cst = icmsItem.ICMS90.orig & icmsItem.ICMS90.CST
                baseIcms = icmsItem.ICMS90.vBC.ToString("N", ptBR)
                valorIcms = icmsItem.ICMS90.vICMS.ToString("N", ptBR)
                aliquotaIcms = icmsItem.ICMS90.pICMS.ToString("N", ptBR)
                baseIcmsSt = icmsItem.ICMS90.vBCST.ToString("N", ptBR)
                valorIcmsSt = icmsItem.ICMS90.vICMSST.ToString("N", ptBR)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Wraps text at spaces and counts only word characters, not spaces, against tamanhoLinha. A
    ''' word that brings the count exactly to the limit ends the line after it. A word that exceeds
    ''' the limit starts a new line and resets the counter to empty, so that word is not counted
    ''' toward the new line. For "ab cd ef" with 4, the result is "ab cd ", a line break, then "ef
    ''' ".
    ''' </summary>
    Public Shared Function QuebrarString(strTexto As String, tamanhoLinha As Integer) As String
        Dim lista As List(Of String) = strTexto.Split(" "c).ToList()
        Dim resultado As String = String.Empty
        Dim strAuxiliar As String = String.Empty
        For Each item As String In lista
            strAuxiliar += item
            If (strAuxiliar.Length < tamanhoLinha) Then
                resultado += item & " "
            ElseIf (strAuxiliar.Length = tamanhoLinha) Then
                resultado += item & " " & Environment.NewLine
                strAuxiliar = String.Empty
            ElseIf (strAuxiliar.Length > tamanhoLinha) Then
                resultado += Environment.NewLine & item.Trim() & " "
                strAuxiliar = String.Empty
            End If
        Next

        Return resultado
    End Function

#Region "Compactar e Descompactar GZip"
    ''' <summary>
    ''' Decodes Base64, gunzips the bytes and returns them as UTF-8 text; invalid Base64 throws
    ''' FormatException.
    ''' </summary>
    Public Shared Function DecompressGZip(textBase64 As String) As String
        Dim buffer() As Byte = Convert.FromBase64String(textBase64)
        Dim resultBytes() As Byte
        Using ms As New MemoryStream()
            ms.Write(buffer, 0, buffer.Length)
            ' leaveOpen True leaves disposal of the memory stream to the outer Using. The position
            ' is reset to 0 after writing so decompression reads from the first byte.
            Using gzip As New GZipStream(ms, CompressionMode.Decompress, True)
                ms.Position = 0
                resultBytes = ToByteArray(gzip)
            End Using
        End Using
        Return UTF8Encoding.UTF8.GetString(resultBytes)
    End Function

    ''' <summary>
    ''' Performs the same decompression starting from raw gzip bytes instead of Base64 text.
    ''' </summary>
    Public Shared Function DecompressGZip(bytes() As Byte) As String

        Dim resultBytes() As Byte
        Using ms As New MemoryStream()
            ms.Write(bytes, 0, bytes.Length)
            Using gzip As New GZipStream(ms, CompressionMode.Decompress, True)
                ms.Position = 0
                resultBytes = ToByteArray(gzip)
            End Using
        End Using
        Return UTF8Encoding.UTF8.GetString(resultBytes)
    End Function

    ''' <summary>
    ''' Gzips the UTF-8 bytes of the text and returns them Base64-encoded, the inverse of
    ''' DecompressGZip(String).
    ''' </summary>
    Public Shared Function CompresGZip(texto As String) As String
        Dim bytesTexto() As Byte = UTF8Encoding.UTF8.GetBytes(texto)
        Dim resultBytes() As Byte
        Using ms As New MemoryStream
            ' The GZipStream must be disposed before reading so the compressed trailer is flushed
            ' into ms; leaveOpen True keeps ms usable after that.
            Using gz As New GZipStream(ms, CompressionMode.Compress, True)
                gz.Write(bytesTexto, 0, bytesTexto.Length)
            End Using
            ms.Position = 0
            resultBytes = ToByteArray(ms)
        End Using
        Return Convert.ToBase64String(resultBytes)
    End Function

    ''' <summary>
    ''' Reads the stream to its end in 128 KiB chunks until Read returns 0. Only the bytes actually
    ''' read in each chunk are copied, so a short final read adds no stale buffer contents.
    ''' </summary>
    Private Shared Function ToByteArray(stream As Stream) As Byte()
        Dim SizeTotal As Integer = 0
        Dim bytes As New List(Of Byte)
        Dim data(1024 * 128 - 1) As Byte
        Dim size As Integer = 0
        size = stream.Read(data, 0, 1024 * 128)
        While size > 0
            SizeTotal += size
            For index As Integer = 0 To size - 1
                bytes.Add(data(index))
            Next
            size = stream.Read(data, 0, 1024 * 128)
        End While

        Return bytes.ToArray()
    End Function
#End Region


End Class
