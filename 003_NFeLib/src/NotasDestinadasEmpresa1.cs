/*
 * Fetches, batch by batch, the documents the distribution service holds for a company's CNPJ and
 * turns each into a resNFe summary. The constructor stores the query parameters and picks the
 * certificate. EnviarSefaz sends one request, and while the reply's cStat is 138 it moves the
 * request's ultNSU to the reply's ultNSU and asks again. Results accumulate in
 * GetRetNFeDestinadas, the last ultNSU reached in UltimoNSURetSefaz, and failures in GetErros.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Security.Cryptography.X509Certificates;
using System.Xml;
using System.Globalization;
using NFeLib.NFE.BaseNF.Servicos.DistribuicaoDFeIndSinc;
using NFeLib.NFE.WebServicesIndSinc;
using NFeLib.NFE.UtilsIndSinc;
using System.Windows.Forms;
namespace NFeLib
{
    public class NotasDestinadasEmpresa1
    {
        private string _erros;
        private string _ultimoNSUCons;
        private string _cnpjEmpresa;
        private string _codUFEmpresa;
        private string _tipoAmbiente;
        private string _versaoDados;
        private X509Certificate2 _certificateDigit;
        private List<resConsDest> _lstRetNFeDest;
        public NotasDestinadasEmpresa1(string ultimoNSUCons, string cnpjEmpresa, string codUFEmpresa,
            string tipoAmbiente, string versaoDados, string serieCertDig)
        {
            _erros = string.Empty;
            _ultimoNSUCons = "0";
            _cnpjEmpresa = string.Empty;
            _codUFEmpresa = string.Empty;
            _tipoAmbiente = string.Empty;
            _versaoDados = string.Empty;
            _certificateDigit = null;
            _lstRetNFeDest = null;
            _ultimoNSUCons = ultimoNSUCons;
            _cnpjEmpresa = cnpjEmpresa;
            _codUFEmpresa = codUFEmpresa;
            _tipoAmbiente = tipoAmbiente;
            _versaoDados = versaoDados;
            // Certificate selection runs outside any try block, so its exceptions escape the
            // constructor.
            _certificateDigit = CertificadoDigital1.SelecionarCertificado1(serieCertDig);
        }
        public string GetErros
        {
            get { return _erros; }
            set { _erros = value; }
        }
        /// <summary>
        /// Reset to "0" on each EnviarSefaz, then holds the ultNSU of the last reply with cStat
        /// 138, a value a later query can pass as ultimoNSUCons.
        /// </summary>
        private string m_UltimoNSURetSefaz = null;
        public  string UltimoNSURetSefaz
        {
            get { return m_UltimoNSURetSefaz; }
            set { m_UltimoNSURetSefaz = value; }
        }
        public List<resConsDest> GetRetNFeDestinadas
        {
            get { return _lstRetNFeDest; }
            set { _lstRetNFeDest = value; }
        }
        public void EnviarSefaz()
        {
            try
            {
                retDistDFeInt retDistDFe = null;
                // Starting at 138 makes the loop run at least once.
                string st_cStat = "138";
                string ms_MaxNSU = "9".PadLeft(15, '9');
                UltimoNSURetSefaz = "0";
                // The list is replaced on every call, dropping a previous call's results.
                _lstRetNFeDest = new List<resConsDest>();

                distDFeInt xmlNfeDistDFeInt = new distDFeInt();
                xmlNfeDistDFeInt.versao = _versaoDados;
                xmlNfeDistDFeInt.tpAmb = _tipoAmbiente;
                xmlNfeDistDFeInt.cUFAutor = _codUFEmpresa;
                xmlNfeDistDFeInt.CNPJ = _cnpjEmpresa;
                xmlNfeDistDFeInt.distNSU = new distNSU();
                // ultNSU is sent as 15 digits, e.g. "1234" becomes "000000000001234".
                xmlNfeDistDFeInt.distNSU.ultNSU = _ultimoNSUCons.PadLeft(15, '0');
                XmlDocument xmlSerializado = Funcoes1.Serialize1(xmlNfeDistDFeInt);
                // Prefix n is bound to the portalfiscal namespace the serialized elements live in;
                // unprefixed XPath would match nothing.
                XmlNamespaceManager ns = new XmlNamespaceManager(xmlSerializado.NameTable);
                ns.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe");
                // The distribution endpoint is looked up with UF "AN" rather than the company's
                // UF.
                var wsUrl = ConfigWsUrls.ConfigServico("1", "AN", _tipoAmbiente, "55", TipoServico.NFeDistribuicaoDFe);
                IWebService WS = new WebRequestWS(wsUrl, _certificateDigit, "NFeDistribuicaoDFe");
                WS.Timeout = 200000;
                Int32 contador = 0;
                while (st_cStat == "138")
                {
                    contador++;
                    // Pumps the Windows Forms message queue before each blocking request so the UI
                    // can process events during a long run.
                    Application.DoEvents();
                    retDistDFe = WS.NFeDistribuicaoDFe(xmlSerializado);
                    // A null reply sets the status to "0", ending the loop with no error text.
                    if (retDistDFe != null)
                    {
                        st_cStat = retDistDFe.cStat;
                        if (st_cStat != "656")
                            ms_MaxNSU = retDistDFe.maxNSU;
                        if (retDistDFe.cStat == "138")
                        {
                            UltimoNSURetSefaz = retDistDFe.ultNSU;
                            // The same serialized document is edited in place and resent, so the
                            // next iteration asks for documents after this batch; a missing node
                            // throws into the catch.
                            xmlSerializado.SelectSingleNode("n:distDFeInt/n:distNSU/n:ultNSU", ns).InnerText = UltimoNSURetSefaz.PadLeft(15, '0');
                            foreach (docZip doc in retDistDFe.loteDistDFeInt.docZip)
                            {
                                XmlDocument xmlDocInterno = new XmlDocument();
                                // Each docZip value is gzip-decompressed into XML, and every
                                // attribute on its root is removed before use.
                                xmlDocInterno.LoadXml(Funcoes1.DecompressGZip(doc.Value));

                                xmlDocInterno.DocumentElement.RemoveAllAttributes();
                                // Schemas are matched by substring, resNFe first; documents whose
                                // schema contains neither name are skipped.
                                if (doc.schema.Contains("resNFe"))
                                {
                                    resNFe resNFeTemp = Funcoes1.DeserializarNFe1<resNFe>(xmlDocInterno.OuterXml);
                                    resNFeTemp.NSU = doc.NSU;
                                    // Summaries get dEmi as the date part of dhRecbto, while full
                                    // documents below get the whole timestamp.
                                    resNFeTemp.dEmi = resNFeTemp.dhRecbto.Date;
                                    resNFeTemp.cSitConf = string.Empty;
                                    _lstRetNFeDest.Add(resNFeTemp);
                                }
                                else if (doc.schema.Contains("procNFe"))
                                {
                                    // Full documents are not deserialized; their fields are read
                                    // by XPath into a new resNFe, with cSitNFe fixed to "1".
                                    XmlNamespaceManager nsTemp = new XmlNamespaceManager(xmlDocInterno.NameTable);
                                    nsTemp.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe");
                                    resNFe resNFeTemp = new resNFe();
                                    resNFeTemp.chNFe = xmlDocInterno.SelectSingleNode("n:nfeProc/n:protNFe/n:infProt/n:chNFe", nsTemp).InnerText;
                                    resNFeTemp.CNPJ = xmlDocInterno.SelectSingleNode("n:nfeProc/n:NFe/n:infNFe/n:emit/n:CNPJ", nsTemp).InnerText;
                                    resNFeTemp.cSitConf = string.Empty;
                                    resNFeTemp.cSitNFe = "1";
                                    // Convert.ToDateTime uses the current culture, whereas vNF
                                    // uses InvariantCulture so "123.45" parses as 123.45 on any
                                    // machine.
                                    resNFeTemp.dEmi = Convert.ToDateTime(xmlDocInterno.SelectSingleNode("n:nfeProc/n:protNFe/n:infProt/n:dhRecbto", nsTemp).InnerText);
                                    resNFeTemp.dhRecbto = Convert.ToDateTime(xmlDocInterno.SelectSingleNode("n:nfeProc/n:protNFe/n:infProt/n:dhRecbto", nsTemp).InnerText);
                                    resNFeTemp.digVal = xmlDocInterno.SelectSingleNode("n:nfeProc/n:protNFe/n:infProt/n:digVal", nsTemp).InnerText;
                                    resNFeTemp.IE = xmlDocInterno.SelectSingleNode("n:nfeProc/n:NFe/n:infNFe/n:emit/n:IE", nsTemp).InnerText ?? string.Empty;
                                    resNFeTemp.NSU = doc.NSU;
                                    resNFeTemp.tpNF = xmlDocInterno.SelectSingleNode("n:nfeProc/n:NFe/n:infNFe/n:ide/n:tpNF", nsTemp).InnerText;
                                    resNFeTemp.vNF = Convert.ToDecimal(xmlDocInterno.SelectSingleNode("n:nfeProc/n:NFe/n:infNFe/n:total/n:ICMSTot/n:vNF", nsTemp).InnerText, CultureInfo.InvariantCulture);
                                    resNFeTemp.xNome = xmlDocInterno.SelectSingleNode("n:nfeProc/n:NFe/n:infNFe/n:emit/n:xNome", nsTemp).InnerText;
                                    _lstRetNFeDest.Add(resNFeTemp);
                                }

                            }
                        }
                        // Status 656 stores xMotivo as the error; every status other than 138 ends
                        // the loop.
                        if (st_cStat == "656")
                            _erros = retDistDFe.xMotivo;
                    }
                    else
                    {
                        st_cStat = "0";
                    }
                }
            }
            catch (Exception ex)
            {
                // An exception stops paging but keeps summaries already added and the last
                // UltimoNSURetSefaz.
                _erros = ex.Message;
            }
        }
    }
}
