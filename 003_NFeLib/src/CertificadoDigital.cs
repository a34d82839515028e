using System;
using System.Security.Cryptography.X509Certificates;
using System.Security.Cryptography.Xml;
using System.Xml;

namespace NFeLib
{
    /// <summary>
    /// The company's digital certificate: found by serial number in the user's personal store
    /// ("My"), and used to sign an element of a document (enveloped XML-DSig, RSA-SHA1, C14N,
    /// referenced by the element's Id).
    /// </summary>
    public class CertificadoDigital
    {
        public static X509Certificate2 SelecionarCertificado(string serie)
        {
            X509Store store = new X509Store(StoreName.My, StoreLocation.CurrentUser);
            store.Open(OpenFlags.ReadOnly | OpenFlags.OpenExistingOnly);
            try
            {
                X509Certificate2Collection encontrados = store.Certificates.Find(X509FindType.FindBySerialNumber, (serie ?? "").Trim(), false);
                if (encontrados.Count == 0)
                    throw new Exception("Certificado digital de série " + serie + " não encontrado.");
                return encontrados[0];
            }
            finally
            {
                store.Close();
            }
        }

        /// <summary>
        /// Returns a new document, without XML declaration, in which the first element named tag
        /// is followed in its parent by its Signature.
        /// </summary>
        public static XmlDocument Assinar(XmlDocument xml, string tag, X509Certificate2 certificado)
        {
            XmlDocument doc = new XmlDocument();
            doc.LoadXml(xml.DocumentElement.OuterXml);
            XmlElement elemento = (XmlElement)doc.GetElementsByTagName(tag)[0];
            if (elemento == null)
                throw new Exception("Tag " + tag + " não encontrada no XML.");

            SignedXml signedXml = new SignedXml(doc) { SigningKey = certificado.PrivateKey };
            signedXml.SignedInfo.CanonicalizationMethod = SignedXml.XmlDsigC14NTransformUrl;
            signedXml.SignedInfo.SignatureMethod = SignedXml.XmlDsigRSASHA1Url;

            Reference referencia = new Reference("#" + elemento.GetAttribute("Id")) { DigestMethod = SignedXml.XmlDsigSHA1Url };
            referencia.AddTransform(new XmlDsigEnvelopedSignatureTransform());
            referencia.AddTransform(new XmlDsigC14NTransform());
            signedXml.AddReference(referencia);

            KeyInfo keyInfo = new KeyInfo();
            keyInfo.AddClause(new KeyInfoX509Data(certificado));
            signedXml.KeyInfo = keyInfo;

            signedXml.ComputeSignature();
            elemento.ParentNode.AppendChild(doc.ImportNode(signedXml.GetXml(), true));
            return doc;
        }
    }

    /// <summary>
    /// The same certificate jobs under the names the "1" classes and the program call.
    /// </summary>
    public class CertificadoDigital1 : CertificadoDigital
    {
        public static X509Certificate2 SelecionarCertificado1(string serie)
        {
            return SelecionarCertificado(serie);
        }
    }
}
