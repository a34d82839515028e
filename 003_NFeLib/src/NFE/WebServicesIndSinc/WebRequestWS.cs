/*
 * Posts NFe service requests over HTTPS with a client certificate and turns SOAP replies into
 * typed results. Each public method delegates to the generic EnviarSefaz<T>, which wraps the
 * payload in a SOAP 1.2 envelope, posts it through the untyped EnviarSefaz, extracts the first
 * element named after T and deserializes it. The distribution call builds its own envelope with an
 * extra wrapper and tells the generic method not to wrap again. Failures at each step store a
 * message in _erros and yield null, so callers check for a null result and then read GetErros.
 */
using System;
using System.Text;
using System.Xml;
using System.Net;
using System.IO;
using System.Security.Cryptography.X509Certificates;
using System.Net.Security;
using NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc;
using NFeLib.NFE.BaseNF.Servicos.ConsSitNFeIndSinc;
using NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc;
using NFeLib.NFE.BaseNF.Servicos.StatusIndSinc;
using NFeLib.NFE.BaseNF.Servicos.DownloadNFeIndSinc;
using NFeLib.NFE.BaseNF.Servicos.DistribuicaoDFeIndSinc;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc;
using NFeLib.NFE.BaseNF.Servicos.InutilizacaoIndSinc;

namespace NFeLib.NFE.WebServicesIndSinc
{
    public class WebRequestWS : IWebService
    {

        ConfigWsUrls _nfeConfig;
        X509Certificate2 _certificadoDigital;
        /// <summary>
        /// Milliseconds; 30000 means 30 seconds unless Timeout is set, and it is applied as the
        /// HttpWebRequest timeout.
        /// </summary>
        int m_timeout = 30000;
        string _erros = string.Empty;
        /// <summary>
        /// Becomes the last segment of the nfeDadosMsg namespace in SoapXmlNFe, so it must match
        /// the service name, for example "NFeRecepcaoEvento4".
        /// </summary>
        string _nomeClasse = string.Empty;

        public WebRequestWS(ConfigWsUrls nfeConfig, X509Certificate2 certDigital, string nomeClasse)
        {
            _nfeConfig = nfeConfig;
            _certificadoDigital = certDigital;
            _nomeClasse = nomeClasse;
        }


        /// <summary>
        /// Cleared at the start of each generic send, then set to the extracted reply element, or
        /// null when nothing came back or extraction failed.
        /// </summary>
        public XmlDocument XmlRetornoSefaz { get; set; }

        #region RetornoSefaz

        public int Timeout
        {
            set { m_timeout = value; }
        }

        public string GetErros
        {
            get { return _erros; }
        }


        public retEnviNFe NFeAutorizacao(XmlDocument xmlDoc)
        {
            return EnviarSefaz<retEnviNFe>(xmlDoc);
        }


        public retConsReciNFe NFeRetAutorizacao(XmlDocument xmlDoc)
        {
            return EnviarSefaz<retConsReciNFe>(xmlDoc);
        }

        public retConsSitNFe NFeConsultaProtocolo(XmlDocument xmlDoc)
        {
            return EnviarSefaz<retConsSitNFe>(xmlDoc);
        }

        public retEnvEvento RecepcaoEvento(XmlDocument xmlDoc)
        {
            return EnviarSefaz<retEnvEvento>(xmlDoc);
        }


        public retConsStatServ NFeStatusServico(XmlDocument xmlDoc)
        {
            return EnviarSefaz<retConsStatServ>(xmlDoc);
        }


        public retInutNFe NFeInutilizacao(XmlDocument xmlDoc)
        {
            return EnviarSefaz<retInutNFe>(xmlDoc);
        }

        public retDownloadNFe NFeDownloadNF(XmlDocument xmlDoc)
        {
            return EnviarSefaz<retDownloadNFe>(xmlDoc);
        }

        /// <summary>
        /// The envelope is built here with the nfeDistDFeInteresse wrapper, so criarSoap is false
        /// to avoid wrapping it a second time.
        /// </summary>
        public retDistDFeInt NFeDistribuicaoDFe(XmlDocument xmlDoc)
        {
            var soapEnvio = SoapNFeDistribuicaoDFe(xmlDoc);

            return EnviarSefaz<retDistDFeInt>(soapEnvio, true, false, false);
        }

        #endregion

        public retConsCad NFeConsultaCadastro(XmlDocument xmlDoc)
        {
            return EnviarSefaz<retConsCad>(xmlDoc);
        }
        #region Metodos privados

        /// <summary>
        /// T's class name must equal the reply element name, e.g. retConsSitNFe, because it is used
        /// as the tag to extract. With deserializar false the extracted document is cast to T,
        /// which only succeeds when T is XmlDocument or a base of it.
        /// </summary>
        private T EnviarSefaz<T>(XmlDocument xmlDoc, bool deserializar = true, bool cabecMsg = true, bool criarSoap = true) where T : class, new()
        {
            XmlRetornoSefaz = null;
            T retorno;
            var xmlEnviado = new XmlDocument();

            if (criarSoap)
                xmlEnviado = SoapXmlNFe(xmlDoc);
            else
                xmlEnviado = xmlDoc;
            var xmlRetorno = EnviarSefaz(xmlEnviado);
            var xmlRetornoExtraido = new XmlDocument();

            if (xmlRetorno != null)
            {
                // Extraction uses only the type name, so it is independent of how the SOAP
                // envelope around the reply is prefixed.
                xmlRetornoExtraido = ExtractNodesXmlSoap(xmlRetorno, typeof(T).Name);
                XmlRetornoSefaz = xmlRetornoExtraido;
                // A failed extraction has already written its message into _erros, and null
                // propagates to the caller.
                if (xmlRetornoExtraido == null)
                    retorno = null;
                else if (deserializar)
                    retorno = Funcoes1.DeserializarNFe1<T>(xmlRetornoExtraido.OuterXml);
                else
                    retorno = (T)(object)xmlRetornoExtraido;
            }
            else          
                retorno = null;

            return retorno;
        }

        /// <summary>
        /// Enviar mensagem soap para servidor da sefaz
        /// </summary>
        /// <param name="xmlDoc"></param>
        /// <returns></returns>
        XmlDocument EnviarSefaz(XmlDocument xmlDoc)
        {
            try
            {
                //Autenticar no servidor
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12;

                //Envio em bytes
                string msg = xmlDoc.InnerXml;

                //Retorno do servidor
                XmlDocument doc = new XmlDocument();

                HttpWebRequest webRequest = (HttpWebRequest)HttpWebRequest.Create(_nfeConfig.Url);

                //Converter soap para bytes
                byte[] bytes;
                // ContentLength below is the UTF-8 byte count, not the character count; for
                // example "ç" is one character but two bytes.
                bytes = Encoding.UTF8.GetBytes(msg);

                webRequest.PreAuthenticate = true;

                // Disabling Expect: 100-continue sends the body at once instead of first waiting
                // for an interim response from the server.
                webRequest.ServicePoint.Expect100Continue = false;

                webRequest.CookieContainer = new CookieContainer();

                webRequest.Timeout = m_timeout;

                webRequest.Headers.Add("SOAP:Action");
                //Sefaz está exigindo este content type
                webRequest.ContentType = "application/soap+xml;charset=utf-8";

                webRequest.Method = "POST";

                webRequest.Accept = "text/xml";

                webRequest.KeepAlive = false;

                // The certificate is offered as the client credential during the TLS handshake,
                // which the service uses to identify the sender.
                webRequest.ClientCertificates.Add(_certificadoDigital);

                //Tamanho do cabeçalho
                webRequest.ContentLength = bytes.Length;

                //Enviar solicitação ao server
                webRequest.Proxy = WebRequest.GetSystemWebProxy();
                Stream reqStream = webRequest.GetRequestStream();
                reqStream.Write(bytes, 0, bytes.Length);

                //Retorno da solicitação
                WebResponse resp = webRequest.GetResponse();
                reqStream = resp.GetResponseStream();

                // The reply body is parsed as XML; an XmlException from a non-XML body is not a
                // WebException, so it is not caught here and reaches the caller.
                doc.Load(reqStream);

                reqStream.Close();
                resp.Close();

                return doc;
            }
            catch (WebException ex)
            {
                // With no response (timeout, name or TLS failure) only the message is kept;
                // otherwise the server body is read, its text content is used if it parses as XML,
                // and the raw body is kept if it does not.
                if (ex.Response == null)
                    _erros = ex.Message;
                else
                {
                    var resp = new StreamReader(ex.Response.GetResponseStream()).ReadToEnd();
                    var docErro = new XmlDocument();
                    try
                    {
                        docErro.LoadXml(resp);
                        _erros = docErro.InnerText;
                    }
                    catch (XmlException)
                    {
                        _erros = resp;
                    }
                }
                // Null tells EnviarSefaz<T> that nothing came back, and it then returns null as
                // well.
                return null;
            }
        }

        /// <summary>
        /// Converter xml document para xml soap
        /// </summary>
        /// <param name="xmlLotesNFe"></param>
        /// <returns></returns>
        XmlDocument SoapXmlNFe(XmlDocument xmlLotesNFe)
        {
            try
            {
                //Remover elemento inicial do xml (caso exista)
                if (xmlLotesNFe.FirstChild is XmlDeclaration)
                    xmlLotesNFe.RemoveChild(xmlLotesNFe.FirstChild);

                string namespace12 = "http://www.w3.org/2003/05/soap-envelope";
                string namespacenfeDadosMs = "http://www.portalfiscal.inf.br/nfe/wsdl/" + _nomeClasse;

                XmlDocument soap = new XmlDocument();
                soap.AppendChild(soap.CreateXmlDeclaration("1.0", "UTF-8", null));

                // The "soap12" prefix in the qualified name is bound to the SOAP 1.2 namespace
                // passed alongside it.
                XmlElement pai = soap.CreateElement("soap12:Envelope", namespace12);
                pai.SetAttribute("xmlns:xsi", "http://www.w3.org/2001/XMLSchema-instance");
                pai.SetAttribute("xmlns:xsd", "http://www.w3.org/2001/XMLSchema");

                XmlNode body = soap.CreateElement("soap12", "Body", namespace12);


                XmlNode nfeDadosMsg = soap.CreateElement("nfeDadosMsg", namespacenfeDadosMs);
                // The payload is copied as markup and re-parsed into the envelope document, so the
                // caller's nodes themselves are not moved.
                nfeDadosMsg.InnerXml = xmlLotesNFe.InnerXml;

                body.AppendChild(nfeDadosMsg);
                pai.AppendChild(body);

                soap.AppendChild(pai);

                return soap;
            }
            catch (Exception ex)
            {
                _erros = ex.Message;
                return null;
            }
        }

        XmlDocument ExtractNodesXmlSoap(XmlDocument xmlDoc, string tag)
        {
            try
            {
                XmlNodeList retorno = xmlDoc.GetElementsByTagName(tag);

                XmlDocument nfeRetorno = new XmlDocument();
                // An empty node list makes the indexer return null, so OuterXml throws and the
                // catch turns it into an error message and a null result.
                nfeRetorno.LoadXml(retorno[0].OuterXml);


                return nfeRetorno;
            }
            catch (Exception ex)
            {
                _erros = ex.Message;
                return null;
            }
        }

        /// <summary>
        /// Same layout as SoapXmlNFe, but nfeDadosMsg sits inside nfeDistDFeInteresse and both use
        /// a fixed distribution namespace instead of _nomeClasse.
        /// </summary>
        XmlDocument SoapNFeDistribuicaoDFe(XmlDocument xmlLotesNFe)
        {
            try
            {
                //Remover elemento inicial do xml (caso exista)
                if (xmlLotesNFe.FirstChild is XmlDeclaration)
                    xmlLotesNFe.RemoveChild(xmlLotesNFe.FirstChild);

                string namespace12 = "http://www.w3.org/2003/05/soap-envelope";

                XmlDocument soap = new XmlDocument();
                soap.AppendChild(soap.CreateXmlDeclaration("1.0", "UTF-8", null));

                XmlElement pai = soap.CreateElement("soap12:Envelope", namespace12);
                pai.SetAttribute("xmlns:xsd", "http://www.w3.org/2001/XMLSchema");
                pai.SetAttribute("xmlns:xsi", "http://www.w3.org/2001/XMLSchema-instance");

                XmlNode body = soap.CreateElement("soap12", "Body", namespace12);

                XmlNode nfeDistDFeInteresse = soap.CreateElement("nfeDistDFeInteresse", "http://www.portalfiscal.inf.br/nfe/wsdl/NFeDistribuicaoDFe");

                XmlNode nfeDadosMsg = soap.CreateElement("nfeDadosMsg", "http://www.portalfiscal.inf.br/nfe/wsdl/NFeDistribuicaoDFe");
                nfeDadosMsg.InnerXml = xmlLotesNFe.InnerXml;

                nfeDistDFeInteresse.AppendChild(nfeDadosMsg);
                body.AppendChild(nfeDistDFeInteresse);
                pai.AppendChild(body);

                soap.AppendChild(pai);

                return soap;
            }
            catch (Exception ex)
            {
                _erros = ex.Message;
                return null;
            }
        }

        #endregion
    }
}
