/*
 * Sends an INUTILIZAR request for the NF-e numbers NumNFIni to NumNFFin of one series. EnviarSefaz
 * runs every step in order: it builds the Id and the inutNFe body from the parameters, signs
 * infInut, checks the result against the inutNFe schema and sends it. On cStat 102 it merges the
 * signed request with the reply into GetXmlProcInut. Failures come back as text in GetErros, and
 * nothing is thrown out of EnviarSefaz.
 */
using Microsoft.VisualBasic.ApplicationServices;
using static NFeLib.ClassesIndSinc.Structs;
using NFeLib.NFE.BaseNF.Servicos;
using NFeLib.NFE.BaseNF.Servicos.InutilizacaoIndSinc;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.WebServicesIndSinc;
using NFeLib.NFE.ProcessosIndSinc;
using System;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using System.Xml;

namespace NFeLib
{
    public class InutilizacaoNFe
    {
        private static readonly ApplicationBase Application = new ApplicationBase();

        private string _erros;
        private ParametrosInutilizacaoNFe _parametrosInutNFe;
        private X509Certificate2 _certificateDigit;
        /// <summary>
        /// The request body from the last EnviarSefaz call; it is built again on every call.
        /// </summary>
        private inutNFe _envInutNFe;
        private XmlDocument _xmlRetInutilizacaoNFe;
        private retInutNFe _retInutilizacaoNFe;
        private XmlDocument _xmlProcInut;

        public InutilizacaoNFe(ParametrosInutilizacaoNFe parametros)
        {
            _erros = string.Empty;
            _certificateDigit = null;
            _envInutNFe = null;
            _xmlRetInutilizacaoNFe = null;
            _retInutilizacaoNFe = null;
            _xmlProcInut = null;

            // Selected once and used both for signing and for the web service call.
            _certificateDigit = CertificadoDigital.SelecionarCertificado(parametros.SerieCertDigital);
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
                // Id layout: "ID" + UF code + year + CNPJ + model 55 + series padded to 3 digits +
                // first and last numbers padded to 9 digits. For example, series 1 and numbers 10
                // to 12 become "001", "000000010" and "000000012". A series or number that is not
                // numeric throws and ends up in GetErros.
                var sb = new StringBuilder();
                sb.Append("ID");
                sb.Append(_parametrosInutNFe.CodUF);
                // CodUF and Ano are appended as given, without padding, so the width they are
                // stored with sets the Id's length.
                sb.Append(_parametrosInutNFe.Ano);
                sb.Append(_parametrosInutNFe.CnpjEmpresa);
                sb.Append("55");
                sb.Append(string.Format("{0:000}", System.Convert.ToInt32(_parametrosInutNFe.SerieNF)));
                sb.Append(string.Format("{0:000000000}", System.Convert.ToInt64(_parametrosInutNFe.NumNFIni)));
                sb.Append(string.Format("{0:000000000}", System.Convert.ToInt64(_parametrosInutNFe.NumNFFin)));

                _envInutNFe = new inutNFe();
                _envInutNFe.versao = _parametrosInutNFe.VersaoDados;

                _envInutNFe.infInut = new infInutEnv();
                // The padded forms appear only in the Id, while serie, nNFIni and nNFFin below are
                // sent as given.
                _envInutNFe.infInut.Id = sb.ToString();
                _envInutNFe.infInut.tpAmb = _parametrosInutNFe.TipoAmbiente;
                _envInutNFe.infInut.xServ = "INUTILIZAR";
                _envInutNFe.infInut.cUF = _parametrosInutNFe.CodUF;
                _envInutNFe.infInut.ano = _parametrosInutNFe.Ano;
                _envInutNFe.infInut.CNPJ = _parametrosInutNFe.CnpjEmpresa;
                _envInutNFe.infInut.mod = "55";
                _envInutNFe.infInut.serie = _parametrosInutNFe.SerieNF;
                _envInutNFe.infInut.nNFIni = _parametrosInutNFe.NumNFIni;
                _envInutNFe.infInut.nNFFin = _parametrosInutNFe.NumNFFin;
                _envInutNFe.infInut.xJust = _parametrosInutNFe.Justificativa;

                XmlDocument dados = Funcoes1.Serialize1(_envInutNFe);
                // The signature covers infInut, so every field must be set before this call.
                XmlDocument docAssinado = CertificadoDigital.Assinar(dados, "infInut", _certificateDigit);

                // The schema path is resolved under the application directory, so the Xsd folder
                // must be there.
                var erroValidacao = ValidaXML.ValidarXML(docAssinado, Application.Info.DirectoryPath + "\\Xsd\\inutNFe_v4.00.xsd");
                if (erroValidacao.Length == 0)
                {
                    var cfgServico = ConfigWsUrls.ConfigServico("1", _parametrosInutNFe.UF, _parametrosInutNFe.TipoAmbiente, "55", TipoServico.NfeInutilizacao);

                    var sefazInut = new NFeInutilizacao(docAssinado);
                    sefazInut.CertificadoDigital = _certificateDigit;
                    sefazInut.ConfigServico = cfgServico;
                    sefazInut.Timeout = 60000;
                    sefazInut.EnviarSefaz();

                    XmlNode RetorNFeTmp = sefazInut.XmlRetornoSefaz;
                    // A null raw reply means no answer came back, and it is reported as a
                    // communication failure.
                    if (RetorNFeTmp != null)
                    {
                        _retInutilizacaoNFe = sefazInut.RetornoSefaz;
                        // Only cStat 102 builds the proc document. Any other status copies xMotivo
                        // both into the static ValidaXML.Erro and into _erros.
                        if (_retInutilizacaoNFe.infInut.cStat == 102)
                        {
                            // Namespaces are stripped from the reply, which is then reloaded as
                            // its own document and passed with the signed request to
                            // GeraXmlInutNFeProc.
                            string xmlTemp = Funcoes1.RemoveNamespaces(RetorNFeTmp.OuterXml);
                            XmlDocument RetInfInut = new XmlDocument();
                            RetInfInut.LoadXml(xmlTemp);

                            _xmlProcInut = new XmlDocument();
                            _xmlProcInut = Funcoes1.GeraXmlInutNFeProc(_parametrosInutNFe.VersaoDados, docAssinado, RetInfInut);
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
                    // Schema errors go only to _erros, not to ValidaXML.Erro.
                    _erros = erroValidacao;
                }
            }
            catch (Exception ex)
            {
                // Exceptions are also copied to the static ValidaXML.Erro, a single field that
                // every ValidaXML user reads.
                ValidaXML.Erro = ex.Message;
                _erros = ex.Message;
            }
        }
    }
}
