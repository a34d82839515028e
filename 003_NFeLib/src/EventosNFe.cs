/*
 * Builds, signs and sends NF-e events for one parameter set: cancellation, the CCeNFe correction
 * text and recipient manifestation. Each public method generates the event with
 * Funcoes1.GerarEventoNFe, fills in its own fields, signs the infEvento element with the
 * constructor's certificate, and hands the result to the private EnviarSefaz. Cancellation and CCe
 * are first checked against XSD files under the application directory; manifestation is sent
 * without that check. After a call, callers read GetRetEnvioEvento, GetXmlProcEvento and GetErros.
 * GetErros stays an empty string while nothing has failed.
 */
using Microsoft.VisualBasic.ApplicationServices;
using static NFeLib.ClassesIndSinc.Structs;
using NFeLib.NFE.BaseNF.Servicos;
using NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.WebServicesIndSinc;
using NFeLib.NFE.ProcessosIndSinc;
using System;
using System.Security.Cryptography.X509Certificates;
using System.Xml;

namespace NFeLib
{
    public class EventosNFe
    {
        /// <summary>
        /// Info.DirectoryPath gives the running application's directory. The XSD paths below are
        /// built from it, so the EventoCanc and CCe folders must sit there.
        /// </summary>
        private static readonly ApplicationBase Application = new ApplicationBase();

        private string _erros;
        private XmlDocument _xmlProcEvento;
        private retEnvEvento _retEnvioEvento;
        private XmlNode _xmlRetEvento;
        private X509Certificate2 _certificateDigit;
        private ParametrosEventoNFe _parametroEvento;

        public EventosNFe(ParametrosEventoNFe parametros)
        {
            _erros = string.Empty;
            _xmlProcEvento = null;
            _retEnvioEvento = null;
            _xmlRetEvento = null;
            _certificateDigit = null;

            // Selected once and used both for signing and for the web service call.
            _certificateDigit = CertificadoDigital.SelecionarCertificado(parametros.SerieCertDigital);
            _parametroEvento = parametros;
        }

        public string GetErros
        {
            get { return _erros; }
            set { _erros = value; }
        }

        public XmlDocument GetXmlProcEvento
        {
            get { return _xmlProcEvento; }
            set { _xmlProcEvento = value; }
        }

        public retEnvEvento GetRetEnvioEvento
        {
            get { return _retEnvioEvento; }
            set { _retEnvioEvento = value; }
        }

        public XmlNode GetXmlRetEvento
        {
            get { return _xmlRetEvento; }
            set { _xmlRetEvento = value; }
        }

        public void CancelamentoNFe()
        {
            try
            {
                var envEvento = new evento();

                // The empty evento is replaced by the one GerarEventoNFe builds from the
                // parameters; only the cancellation fields are added on top of it.
                envEvento = Funcoes1.GerarEventoNFe(_parametroEvento);

                //xml cancelamento
                envEvento.infEvento.detEvento.nProt = _parametroEvento.NumProtAutNFe;
                envEvento.infEvento.detEvento.xJust = _parametroEvento.MotivoCancNFe;

                XmlDocument dadosEnv = Funcoes1.Serialize1(envEvento);
                // The signature covers infEvento, so any field changed after this line would not
                // be covered. Validation runs on the signed document.
                XmlDocument docXMLAssinado = CertificadoDigital.Assinar(dadosEnv, "infEvento", _certificateDigit);

                var erroValidacao = ValidaXML.ValidarXML(docXMLAssinado, Application.Info.DirectoryPath + "\\EventoCanc\\eventoCancNFe_v1.00.xsd");
                // ValidarXML returns an empty string when the document matches the schema.
                // Otherwise its text becomes _erros and nothing is sent.
                if (erroValidacao.Length == 0)
                    EnviarSefaz(docXMLAssinado);
                else
                {
                    _erros = erroValidacao;
                }
            }
            catch (Exception ex)
            {
                _erros = ex.Message;
            }
        }

        public void CCeNFe()
        {
            try
            {
                var envEvento = new evento();
                envEvento = Funcoes1.GerarEventoNFe(_parametroEvento);

                //xml CCe
                envEvento.infEvento.detEvento.xCorrecao = _parametroEvento.TextoCorrecaoCCe;
                // Fixed text that is placed in every correction event before signing, whatever the
                // correction says.
                envEvento.infEvento.detEvento.xCondUso = "A Carta de Correção é disciplinada pelo § 1º-A do art. 7º do Convênio S/N, de 15 de dezembro de 1970 e pode ser utilizada para regularização de erro ocorrido na emissão de documento fiscal, desde que o erro não esteja relacionado com: I - as variáveis que determinam o valor do imposto tais como: base de cálculo, alíquota, diferença de preço, quantidade, valor da operação ou da prestação; II - a correção de dados cadastrais que implique mudança do remetente ou do destinatário; III - a data de emissão ou de saída.";
                XmlDocument dadosEnv = Funcoes1.Serialize1(envEvento);
                XmlDocument docXMLAssinado = CertificadoDigital.Assinar(dadosEnv, "infEvento", _certificateDigit);

                var erroValidacao = ValidaXML.ValidarXML(docXMLAssinado, Application.Info.DirectoryPath + "\\CCe\\CCe_v1.00.xsd");
                if (erroValidacao.Length == 0)
                    EnviarSefaz(docXMLAssinado);
                else
                {
                    _erros = erroValidacao;
                }
            }
            catch (Exception ex)
            {
                _erros = ex.Message;
            }
        }

        public void ManifestacaoDestinatario()
        {
            string nomeEvento = string.Empty;
            // Maps the manifestation type to its description. Any other TipoEvento leaves the
            // description empty.
            switch (_parametroEvento.TipoEvento)
            {
                case global::NFeLib.NFE.UtilsIndSinc.TipoEvento.ConfirmacaoOperacao:
                    nomeEvento = "Confirmacao da Operacao";
                    break;
                case global::NFeLib.NFE.UtilsIndSinc.TipoEvento.CienciaOperacao:
                    nomeEvento = "Ciencia da Operacao";
                    break;
                case global::NFeLib.NFE.UtilsIndSinc.TipoEvento.DesconhecimentoOperacao:
                    nomeEvento = "Desconhecimento da Operacao";
                    break;
                case global::NFeLib.NFE.UtilsIndSinc.TipoEvento.OperacaoNaoRealizada:
                    nomeEvento = "Operacao nao Realizada";
                    break;
            }

            evento envEvento = new evento();
            // The description is written into the shared parameter object, so it stays set on
            // _parametroEvento for any later call.
            _parametroEvento.DescricaoEvento = nomeEvento;
            envEvento = Funcoes1.GerarEventoNFe(_parametroEvento);

            // Here generation and signing sit outside a try block, so their exceptions reach the
            // caller; only the sending step in EnviarSefaz catches them.
            XmlDocument dadosEnv = Funcoes1.Serialize1(envEvento);
            XmlDocument docXMLAssinado = CertificadoDigital.Assinar(dadosEnv, "infEvento", _certificateDigit);

            EnviarSefaz(docXMLAssinado);
        }

        private void EnviarSefaz(XmlDocument xmlAssinado)
        {
            try
            {
                // Wraps the signed event in a lot with id 1 and the parameters' data version.
                var dadosEventoNFe = Funcoes1.GerarLoteEventoNFe(xmlAssinado, 1, _parametroEvento.VersaoDados);

                // The reception endpoint is looked up by the parameters' UF and environment.
                var cfgServico = ConfigWsUrls.ConfigServico("1", _parametroEvento.UF, _parametroEvento.TipoAmbiente, "55", TipoServico.RecepcaoEvento);

                var sefazNFEEventosDanfe = new NFeRecepcaoEvento(dadosEventoNFe, true);
                sefazNFEEventosDanfe.CertificadoDigital = _certificateDigit;
                sefazNFEEventosDanfe.ConfigServico = cfgServico;
                sefazNFEEventosDanfe.EnviarSefaz();

                // A null raw reply counts as a communication failure. A parsed reply is stored
                // even when it is a rejection, so callers must check GetRetEnvioEvento as well as
                // GetErros.
                if (sefazNFEEventosDanfe.XmlRetornoSefaz != null)
                {
                    _retEnvioEvento = sefazNFEEventosDanfe.RetornoSefaz;

                    // Only the first result is checked. Only cStat 135 produces GetXmlProcEvento;
                    // any other status leaves it and _erros as they were.
                    if (_retEnvioEvento?.retEvento[0]?.infEvento?.cStat == 135)
                        GerarXmlEventoProc(_parametroEvento.VersaoDados, xmlAssinado, _retEnvioEvento.retEvento[0]);
                }
                else
                {
                    _erros = "FALHA DE COMUNICAÇÃO COM SEFAZ!!! TENTE MAIS TARDE.";
                }
            }
            catch(Exception ex)
            {
                _erros = ex.Message;
            }
        }

        /// <summary>
        /// Starts from a procEventoNFe that carries only versao, then appends the signed evento
        /// element followed by the retEvento element. XML declarations are stripped first so that
        /// FirstChild is the root element that gets imported. This also removes the declaration
        /// from the caller's signed document.
        /// </summary>
        private void GerarXmlEventoProc(string versao, XmlDocument xmlEventoAssinado, retEvento retEventoNFe)
        {
            var envEvento = new procEventoNFe();
            envEvento.versao = versao;

            XmlDocument doc = Funcoes1.Serialize1(envEvento);
            if (xmlEventoAssinado.FirstChild is XmlDeclaration)
                xmlEventoAssinado.RemoveChild(xmlEventoAssinado.FirstChild);

            doc.DocumentElement.AppendChild(doc.ImportNode(xmlEventoAssinado.FirstChild, true));
            XmlDocument retEvento = Funcoes1.Serialize1(retEventoNFe);
            if (retEvento.FirstChild is XmlDeclaration)
                retEvento.RemoveChild(retEvento.FirstChild);

            doc.DocumentElement.AppendChild(doc.ImportNode(retEvento.FirstChild, true));

            GetXmlProcEvento = doc;
        }
    }
}
