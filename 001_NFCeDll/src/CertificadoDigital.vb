Imports System.Security.Cryptography.X509Certificates
Imports DSig = System.Security.Cryptography.Xml
Imports System.Xml

''' <summary>
''' The digital certificate's jobs: list the certificates of the user's store and sign an element
''' of an NF-e document (enveloped XML-DSig, RSA-SHA1, referenced by the element's Id).
''' </summary>
Public Class CertificadoDigital

    ''' <summary>
    ''' Certificates of the current user's personal store ("My").
    ''' </summary>
    Public Shared Function ListaCertificado() As List(Of X509Certificate2)
        Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
        store.Open(OpenFlags.ReadOnly Or OpenFlags.OpenExistingOnly)
        Try
            Return store.Certificates.Cast(Of X509Certificate2).ToList()
        Finally
            store.Close()
        End Try
    End Function

    ''' <summary>
    ''' Signs the first element named tag, referenced as "#" + its Id, and appends the Signature
    ''' after it in the same parent. Returns the signed document; assinatura gets the Signature
    ''' element.
    ''' </summary>
    Public Function Assinar(doc As XmlDocument, tag As String, cert As X509Certificate2, ByRef assinatura As XmlElement) As XmlDocument
        Dim elemento As XmlElement = CType(doc.GetElementsByTagName(tag).Item(0), XmlElement)
        If elemento Is Nothing Then Throw New ArgumentException("Tag " & tag & " não encontrada no XML.")

        Dim signedXml As New DSig.SignedXml(doc) With {.SigningKey = cert.PrivateKey}
        signedXml.SignedInfo.CanonicalizationMethod = DSig.SignedXml.XmlDsigC14NTransformUrl
        signedXml.SignedInfo.SignatureMethod = DSig.SignedXml.XmlDsigRSASHA1Url

        Dim referencia As New DSig.Reference("#" & elemento.GetAttribute("Id")) With {.DigestMethod = DSig.SignedXml.XmlDsigSHA1Url}
        referencia.AddTransform(New DSig.XmlDsigEnvelopedSignatureTransform())
        referencia.AddTransform(New DSig.XmlDsigC14NTransform())
        signedXml.AddReference(referencia)

        Dim keyInfo As New DSig.KeyInfo()
        keyInfo.AddClause(New DSig.KeyInfoX509Data(cert))
        signedXml.KeyInfo = keyInfo

        signedXml.ComputeSignature()
        assinatura = signedXml.GetXml()
        elemento.ParentNode.AppendChild(doc.ImportNode(assinatura, True))
        Return doc
    End Function

End Class
