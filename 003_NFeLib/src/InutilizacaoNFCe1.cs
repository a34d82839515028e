/*
 * Builds, signs, validates and sends a request to mark a range of document numbers as unused
 * (xServ INUTILIZAR), then keeps the reply. The constructor picks the certificate and stores the
 * parameters. EnviarSefaz does the whole exchange in one call and reports through properties
 * rather than a return value: GetErros holds failure text, GetRetInutNFe the parsed reply, and
 * GetXmlProcInut the combined request-and-reply document, which is set only when cStat is 102.
 */
using System;
using System.Linq;
using System.Text;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.ProcessosIndSinc;
using NFeLib.NFE.BaseNF.Servicos.InutilizacaoIndSinc;
using static NFeLib.ClassesIndSinc.Structs;
using System.Security.Cryptography.X509Certificates;
using System.Xml;
using System.Windows.Forms;
using NFeLib.NFE.WebServicesIndSinc;

namespace NFeLib
{
    public class InutilizacaoNFCe1
    {
        private string _erros;
        private ParametrosInutilizacaoNFe _parametrosInutNFe;
        private X509Certificate2 _certificateDigit;
        private inutNFe _envInutNFe;
        private XmlDocument _xmlRetInutilizacaoNFe;
        private retInutNFe _retInutilizacaoNFe;
        private XmlDocument _xmlProcInut;
        public InutilizacaoNFCe1(ParametrosInutilizacaoNFe parametros)
        {
            _erros = string.Empty;
            _certificateDigit = null;
            _envInutNFe = null;
            _xmlRetInutilizacaoNFe = null;
            _retInutilizacaoNFe = null;
            _xmlProcInut = null;
            // Certificate lookup runs outside any try block, so its exceptions escape the
            // constructor instead of reaching GetErros.
            _certificateDigit = CertificadoDigital1.SelecionarCertificado1(parametros.SerieCertDigital);
            _parametrosInutNFe = parametros;
        }
        public string GetErros
        {
            get { return _erros; }
            set { _erros = value; }
        }
        public retInutNFe GetRetInutNFe
        {
            get { return _retInutilizacaoNFe; }
            set { _retInutilizacaoNFe = value; }
        }
        public XmlDocument GetXmlProcInut
        {
            get { return _xmlProcInut; }
            set { _xmlProcInut = value; }
        }
        public void EnviarSefaz()
        {
            try
            {
                // The Id is ID, then UF code, year, CNPJ, the literal 65, the series padded to 3
                // digits and the start and end numbers padded to 9. For example, CodUF 35, Ano 24,
                // SerieNF 1, NumNFIni 10 and NumNFFin 20 give ID3524, the CNPJ, then
                // 65001000000010000000020. Padding never truncates, and a non-numeric series or
                // number makes Convert throw into the catch.
                StringBuilder id = new StringBuilder();
                id.Append("ID");
                id.Append(_parametrosInutNFe.CodUF);
                id.Append(_parametrosInutNFe.Ano);
                id.Append(_parametrosInutNFe.CnpjEmpresa);
                id.Append("65");
                id.Append(string.Format("{0:000}", Convert.ToInt32(_parametrosInutNFe.SerieNF)));
                id.Append(string.Format("{0:000000000}", Convert.ToInt64(_parametrosInutNFe.NumNFIni)));
                id.Append(string.Format("{0:000000000}", Convert.ToInt64(_parametrosInutNFe.NumNFFin)));
                _envInutNFe = new inutNFe();
                _envInutNFe.versao = _parametrosInutNFe.VersaoDados;
                _envInutNFe.infInut = new infInutEnv();
                _envInutNFe.infInut.Id = id.ToString();
                _envInutNFe.infInut.tpAmb = _parametrosInutNFe.TipoAmbiente;
                _envInutNFe.infInut.xServ = "INUTILIZAR";
                _envInutNFe.infInut.cUF = _parametrosInutNFe.CodUF;
                _envInutNFe.infInut.ano = _parametrosInutNFe.Ano;
                _envInutNFe.infInut.CNPJ = _parametrosInutNFe.CnpjEmpresa;
                _envInutNFe.infInut.mod = "65";
                _envInutNFe.infInut.serie = _parametrosInutNFe.SerieNF;
                _envInutNFe.infInut.nNFIni = _parametrosInutNFe.NumNFIni;
                _envInutNFe.infInut.nNFFin = _parametrosInutNFe.NumNFFin;
                _envInutNFe.infInut.xJust = _parametrosInutNFe.Justificativa;
                // Order matters: serialize, sign the infInut element, then validate that signed
                // document, which is also the one sent.
                XmlDocument xmlEnvTemp = Funcoes1.Serialize1(_envInutNFe);
                XmlDocument xmlDoc = CertificadoDigital1.Assinar(xmlEnvTemp, "infInut", _certificateDigit);
                // An empty string from ValidarXML means the document passed; any other text
                // becomes the error and nothing is sent. The schema is read from the Xsd folder
                // beside the application.
                string erro = ValidaXML.ValidarXML(xmlDoc, My.MyProject.Application.Info.DirectoryPath + "\\Xsd\\inutNFe_v4.00.xsd");
                if (erro.Length == 0)
                {
                    // The endpoint is chosen by the configured UF, environment and the same 65
                    // literal used in the Id and mod; the call waits up to 60000 ms.
                    var configServico = ConfigWsUrls.ConfigServico("1", _parametrosInutNFe.UF, _parametrosInutNFe.TipoAmbiente, "65", TipoServico.NfeInutilizacao);
                    var nfeInutilizacao = new NFeInutilizacao(xmlDoc);
                    nfeInutilizacao.CertificadoDigital = _certificateDigit;
                    nfeInutilizacao.ConfigServico = configServico;
                    nfeInutilizacao.Timeout = 60000;
                    nfeInutilizacao.EnviarSefaz();
                    XmlNode auxNode = nfeInutilizacao.XmlRetornoSefaz;
                    // A null raw reply is treated as a communication failure before RetornoSefaz
                    // is read.
                    if (auxNode != null)
                    {
                        _retInutilizacaoNFe = nfeInutilizacao.RetornoSefaz;
                        // Any status other than 102 copies xMotivo into both the shared
                        // ValidaXML.Erro and _erros and leaves GetXmlProcInut untouched.
                        if (_retInutilizacaoNFe.infInut.cStat == 102)
                        {
                            string declaration = auxNode.OuterXml;
                            // Namespaces are stripped from the reply before it is loaded and
                            // merged with the signed request.
                            declaration = Funcoes1.RemoveNamespaces(declaration);
                            XmlDocument xmlAutorizado = new XmlDocument();
                            xmlAutorizado.LoadXml(declaration);
                            _xmlProcInut = new XmlDocument();
                            _xmlProcInut = Funcoes1.GeraXmlInutNFeProc(_parametrosInutNFe.VersaoDados, xmlDoc, xmlAutorizado);
                        }
                        else
                        {
                            ValidaXML.Erro = _retInutilizacaoNFe.infInut.xMotivo;
                            _erros = _retInutilizacaoNFe.infInut.xMotivo;
                        }
                    }
                    else
                    {
                        _erros = "FALHA DE COMUNICAÇÃO COM SEFAZ!!! TENTE MAIS TARDE.";
                    }
                }
                else
                {
                    _erros = erro;
                }
            }
            catch (Exception ex)
            {
                // Exceptions from any step end here, with the message stored in both
                // ValidaXML.Erro and _erros.
                ValidaXML.Erro = ex.Message;
                _erros = ex.Message;
            }
        }
    }
}
