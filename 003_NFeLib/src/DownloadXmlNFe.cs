/*
 * Fetches the full XML of one NF-e by its access key from the NFeDistribuicaoDFe web service. It
 * keeps the decompressed procNFe document in GetXmlProcNFe, or a message in GetErros. EnviarSefaz
 * serializes the query, sends it and scans the compressed documents that come back. If the first
 * attempt returns documents but none has a procNFe schema, it raises _tentativasEnvio and calls
 * ManifestarDestinatario. That method sends a CienciaOperacao event through EventosNFe and, on
 * status 135, calls EnviarSefaz again; EnviarSefaz then queries again itself as well. The attempt
 * counter keeps these later queries from manifesting again.
 */
using static NFeLib.ClassesIndSinc.Structs;
using NFeLib.NFE.BaseNF.Servicos.DistribuicaoDFeIndSinc;
using NFeLib.NFE.BaseNF.Servicos.DownloadNFeIndSinc;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.WebServicesIndSinc;
using System;
using System.Linq;
using System.Security.Cryptography.X509Certificates;
using System.Xml;

namespace NFeLib
{
    public class DownloadXmlNFe
    {
        private string _erros;
        private X509Certificate2 _certificateDigit;
        private ParametrosDownloadNFe _parametros;
        private XmlDocument _xmlProcEvento;
        private retDownloadNFe _retDownload;
        private XmlNode _xmlRetDownload;
        private XmlDocument _xmlProcNFe;
        private readonly string _urlManifDest;
        /// <summary>
        /// Attempt counter: it starts at 1 and is raised to 2 only just before the manifestation
        /// fallback, and it is never reset, so that fallback runs at most once for each instance.
        /// </summary>
        private short _tentativasEnvio;
        private readonly string _versaoManifDest;

        public DownloadXmlNFe(ParametrosDownloadNFe parametros, string versaoManifDest)
        {
            _erros = string.Empty;
            _certificateDigit = null;
            _xmlProcEvento = null;
            _retDownload = null;
            _xmlRetDownload = null;
            _xmlProcNFe = null;
            _urlManifDest = string.Empty;
            _tentativasEnvio = 1;

            _parametros = parametros;
            // The certificate is selected once by its serial and reused for every query this
            // instance sends.
            _certificateDigit = CertificadoDigital.SelecionarCertificado(parametros.SerieCertDigital);
            _versaoManifDest = versaoManifDest;
        }

        public string GetErros
        {
            get { return _erros; }
            set { _erros = value; }
        }

        public XmlDocument GetXmlProcNFe
        {
            get { return _xmlProcNFe; }
            set { _xmlProcNFe = value; }
        }

        public retDownloadNFe GetRetDownloadNFe
        {
            get { return _retDownload; }
            set { _retDownload = value; }
        }

        public void EnviarSefaz()
        {
            try
            {
                // Asks for one document by access key for the company CNPJ. The version comes from
                // the constructor argument, not from _parametros.
                var envDistDFeInt = new distDFeInt
                {
                    versao = _versaoManifDest,
                    tpAmb = _parametros.TipoAmbiente,
                    cUFAutor = _parametros.CodUF,
                    CNPJ = _parametros.CnpjEmpresa,
                    consChNFe = new consChNFe { chNFe = _parametros.ChaveNFe }
                };

                XmlDocument dados = Funcoes1.Serializar1(envDistDFeInt);

                XmlNamespaceManager nSpace = new XmlNamespaceManager(dados.NameTable);  //Add ao Namespace
                nSpace.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe");

                // The endpoint lookup uses fixed arguments and takes only the environment from
                // _parametros.
                var cfgServico = ConfigWsUrls.ConfigServico("1", "AN", _parametros.TipoAmbiente, "55", TipoServico.NFeDistribuicaoDFe);
                var wsTransmissao = new WebRequestWS(cfgServico, _certificateDigit, "NFeDistribuicaoDFe");
                wsTransmissao.Timeout = 200000;
                var retornoWS = wsTransmissao.NFeDistribuicaoDFe(dados);

                // A null reply ends the call and leaves _erros empty. An empty docZip list stores
                // the reply status as "cStat xMotivo".
                if (retornoWS == null)
                    return;
                else if (retornoWS.loteDistDFeInt.docZip.Count == 0)
                {
                    _erros = retornoWS.cStat + " " + retornoWS.xMotivo;
                    return;
                }

                // Only on the first attempt, and only when no returned item has a schema
                // containing procNFe, the recipient is manifested and the query is repeated. The
                // return stops this call from going on to process the old reply.
                if (_tentativasEnvio == 1 & (retornoWS.loteDistDFeInt.docZip.ToList().Where(x => x.schema.Contains("procNFe")).ToList()).Count == 0)
                {
                    _tentativasEnvio += 1;
                    ManifestarDestinatario();
                    EnviarSefaz();
                    return;
                }

                foreach (var item in retornoWS.loteDistDFeInt.docZip)
                {
                    XmlDocument doc = new XmlDocument();

                    // Each item is GZip-compressed. If the text fails to parse, every ampersand is
                    // removed and it is parsed once more; a second failure falls through to the
                    // outer catch.
                    try
                    {
                        doc.LoadXml(Funcoes1.DecompressGZip(item.Value));
                    }
                    catch
                    {
                        string xmlTmp = Funcoes1.DecompressGZip(item.Value).Replace("&", "");
                        doc.LoadXml(xmlTmp);
                    }
                    // Every attribute on the root element is removed before the document is kept.
                    doc.DocumentElement.RemoveAllAttributes();

                    // The first procNFe item is kept and ends the method. Each item before it
                    // writes the reply status into _erros, and that text is not cleared when the
                    // procNFe is found.
                    if (item.schema.Contains("procNFe"))
                    {
                        _xmlProcNFe = doc;
                        return;
                    }
                    _erros = retornoWS.cStat + " " + retornoWS.xMotivo;
                }

            }
            catch (Exception ex)
            {
                // Any exception turns into its message in _erros; nothing is rethrown to the
                // caller.
                _erros = ex.Message;
            }
        }

        /// <summary>
        /// Builds the event from _parametros with a fixed CodUF of "91" and sequence 1. The
        /// documents are queried again only when the event reply exists, GetErros is empty and the
        /// first result's cStat is 135.
        /// </summary>
        private void ManifestarDestinatario()
        {
            try
            {
                var eventosNFe = new EventosNFe(new ParametrosEventoNFe
                {
                    ChaveNFe = _parametros.ChaveNFe,
                    CnpjEmpresa = _parametros.CnpjEmpresa,
                    UF = _parametros.UF,
                    CodUF = "91",
                    TipoAmbiente = _parametros.TipoAmbiente,
                    VersaoDados = _parametros.VersaoDados,
                    SerieCertDigital = _parametros.SerieCertDigital,
                    Timeout = _parametros.Timeout,
                    TipoEvento = TipoEvento.CienciaOperacao,
                    SeqEvento = 1
                });

                eventosNFe.ManifestacaoDestinatario();

                if (eventosNFe.GetRetEnvioEvento != null & eventosNFe.GetErros.Length == 0)
                    if (eventosNFe.GetRetEnvioEvento.retEvento[0].infEvento.cStat == 135)
                        EnviarSefaz();
            }
            catch (Exception ex)
            {
                _erros = ex.Message;
            }
        }
    }
}
