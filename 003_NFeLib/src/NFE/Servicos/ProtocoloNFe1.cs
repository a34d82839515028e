/*
 * Queries the status of one electronic invoice by its access key and keeps the reply in three
 * forms. The constructor only resolves the certificate by serial and stores the environment, key,
 * state code and state; no request is made until EnviarSefaz runs. EnviarSefaz builds the service
 * configuration, runs NFeConsultaProtocolo, and stores the raw reply, its deserialized object and
 * a standalone protNFe document. Failures are not thrown: their text ends up in GetErros, and the
 * Get properties stay null until a reply arrives.
 */
using System;
using System.Linq;
using System.Xml;
using NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc;
using NFeLib.NFE.BaseNF.Servicos.ConsSitNFeIndSinc;
using NFeLib.NFE.ProcessosIndSinc;
using NFeLib.NFE.WebServicesIndSinc;
using System.Security.Cryptography.X509Certificates;
using NFeLib.NFE.UtilsIndSinc;

namespace NFeLib.NFE.Servicos
{
    public class ProtocoloNFe1
    {
        private string _erros;
        private XmlDocument _xmlProtocoloNFe;
        private XmlDocument _xmlRetConsSitNFe;
        private retConsSitNFe _retConsSituacaoNFe;
        private X509Certificate2 _certificateDigit;
        string _tipoAmbiente;
        string _chaveNFe;
        string _codUf;
        string _uf;


        public ProtocoloNFe1(string serieCertDig, string tipoAmbiente, string chaveNFe,string codUF, string uf)
        {
            _erros = string.Empty;
            _xmlProtocoloNFe = null;
            _xmlRetConsSitNFe = null;
            _retConsSituacaoNFe = null;
            _certificateDigit = null;
            // The certificate is resolved once here and reused by every later EnviarSefaz call on
            // this instance.
            _certificateDigit = CertificadoDigital1.SelecionarCertificado1(serieCertDig);
            _chaveNFe = chaveNFe;
            _tipoAmbiente = tipoAmbiente;
            _codUf = codUF;
            _uf = uf;
        }


        public string GetErros
        {
            get { return _erros; }
            set { _erros = value; }
        }

        public retConsSitNFe GetRetConsSitNFe
        {
            get { return _retConsSituacaoNFe; }
            set { _retConsSituacaoNFe = value; }
        }

        public XmlDocument GetXmlRetConsSitNFe
        {
            get { return _xmlRetConsSitNFe; }
            set { _xmlRetConsSitNFe = value; }
        }

        public XmlDocument GetXmlProtocoloNFe
        {
            get { return _xmlProtocoloNFe; }
            set { _xmlProtocoloNFe = value; }
        }

        public void EnviarSefaz()
        {

            try
            {

                var configServico = ConfigWsUrls.ConfigServico("1", _uf, _tipoAmbiente,
                                                              "65", TipoServico.NfeConsultaProtocolo);

                var consultarNFe = new NFeConsultaProtocolo(_chaveNFe);
                consultarNFe.CertificadoDigital = _certificateDigit;
                consultarNFe.ConfigServico = configServico;
                // 60000 ms, so the query waits up to 60 seconds for the service.
                consultarNFe.Timeout = 60000;
                consultarNFe.EnviarSefaz();

                // A null XML reply means the send or the reply extraction failed, so the
                // consultation object's error text is copied instead.
                if (consultarNFe.XmlRetornoSefaz != null)
                {
                    _xmlRetConsSitNFe = consultarNFe.XmlRetornoSefaz;
                    _retConsSituacaoNFe = consultarNFe.RetornoSefaz;

                    // Namespaces are stripped so the unprefixed XPath below can match; with the
                    // default namespace still in place, SelectSingleNode without a namespace
                    // manager would find nothing.
                    var strXml = Funcoes1.RemoveNamespaces(_xmlRetConsSitNFe.OuterXml);
                    var xmlRetSit1 = new XmlDocument();
                    xmlRetSit1.LoadXml(strXml);

                    _xmlProtocoloNFe = new XmlDocument();
                    // If the reply has no protNFe element, SelectSingleNode returns null and
                    // OuterXml throws; the catch below then sets _erros while the raw and
                    // deserialized replies stay set.
                    _xmlProtocoloNFe.LoadXml(xmlRetSit1.SelectSingleNode("retConsSitNFe/protNFe").OuterXml);

                    var numProt = _xmlProtocoloNFe.SelectSingleNode("protNFe/infProt/nProt").InnerText;

                    // Because the namespace was stripped above, it is written back as a plain
                    // xmlns attribute on protNFe so the extracted protocol carries it again when
                    // serialized.
                    var at = _xmlProtocoloNFe.CreateAttribute("xmlns");
                    at.Value = "http://www.portalfiscal.inf.br/nfe";
                    _xmlProtocoloNFe.SelectSingleNode("protNFe").Attributes.Append(at);
                }
                else
                {
                    _erros = consultarNFe.GetErros;
                }
            }
            catch (Exception ex)
            {
                // Any exception, including one from the XPath steps above, replaces the error text
                // with its message.
                _erros = ex.Message;
            }
        }
    }
}
