Imports System.IO
Imports System.Xml
Imports System.Xml.Schema

Public Class ValidaXML
    ''' <summary>
    ''' Shared by every call: Validar clears it at the start and ValidationCallBack appends to it
    ''' while the document is read.
    ''' </summary>
    Private Shared erro As String
    Private Shared Resultado As String
    Private Shared ReadOnly pathShemaNFe As String = String.Concat(Directory.GetCurrentDirectory(), "\Xsd310\nfe_v3.10.xsd")
    Private Shared ReadOnly pathShemaNFe40 As String = String.Concat(Directory.GetCurrentDirectory(), "\Xsd310\nfe_v4.00.xsd")

    ''' <summary>
    ''' Validates a document against the schema file under the NFe namespace. Returns an empty
    ''' string when valid; otherwise it returns a message for a missing schema file, a Nothing
    ''' document, or the collected validation errors.
    ''' </summary>
    Public Shared Function Validar(documento As XmlDocument, pathSchema As String) As String
        Dim retorno As String = String.Empty

        Dim streamDocumento As Stream = New MemoryStream
        If documento IsNot Nothing Then
            documento.Save(streamDocumento)
        End If
        streamDocumento.Flush()
        streamDocumento.Position = 0
        erro = String.Empty

        If Not File.Exists(pathSchema) Then
            retorno = "Arquivo Schema não foi encontrado."
        ElseIf documento IsNot Nothing Then
            Dim sr As New StreamReader(streamDocumento)
            Dim reader = New XmlTextReader(sr)
            reader.XmlResolver = Nothing

            Dim settings = New XmlReaderSettings()
            settings.ValidationType = ValidationType.Schema
            settings.Schemas.Add("http://www.portalfiscal.inf.br/nfe", pathSchema)

            AddHandler settings.ValidationEventHandler, AddressOf ValidationCallBack

            Dim objvalidador As XmlReader = XmlReader.Create(reader, settings)
            Try
                ' Reading the whole document triggers schema validation. Errors go to
                ' ValidationCallBack, while an exception such as malformed XML replaces the
                ' accumulated text with its own message.
                While (objvalidador.Read())
                End While
            Catch ex As Exception
                erro = ex.Message
            End Try

            objvalidador.Close()

            ' Verifica se houve erro no arquivo XML
            If Not String.IsNullOrEmpty(erro) Then
                retorno += erro
            End If
        Else
            retorno = "Documento XML inválido."
        End If
        Return retorno
    End Function

    Private Shared Sub ValidationCallBack(sender As Object, e As ValidationEventArgs)
        ' Messages are appended with no separator, e.g. two errors give "msg1Linha 3msg2Linha 7".
        erro &= e.Exception.Message
        erro = erro & "Linha " & e.Exception.LineNumber
    End Sub
End Class
