/*
 * Sends a signed event to the event reception service and, when the event is accepted, builds the
 * processed event document. ConfigServico, CertificadoDigital and Timeout come from the base class
 * and must be set before EnviarSefaz. The constructor with a document must be used, because the
 * parameterless one leaves the signed event null. After the call, RetornoSefaz, XmlRetornoSefaz,
 * XmlEventoProcessado and GetErros hold the outcome.
 */
using System.Xml;
using NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc;
using NFeLib.NFE.ProcessosIndSinc;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.WebServicesIndSinc;

namespace NFeLib.NFE.ProcessosIndSinc
{
    public class NFeRecepcaoEvento : BaseEnvioSefaz<retEnvEvento>
    {
        #region Variaveis de Escopo

        XmlDocument _xmlDocAssinado;
        /// <summary>
        /// True means the document is already a complete batch and is sent unchanged; false means
        /// it is a single event that gets wrapped first.
        /// </summary>
        bool _loteXml;

        #endregion

        #region Propriedades

        public XmlDocument XmlEventoProcessado { get; set; }
        #endregion

        #region Construtores

        public NFeRecepcaoEvento()
        {
            _xmlDocAssinado = null;
            RetornoSefaz = null;
            GetErros = string.Empty;
        }

        //Ajustado para receber 2 parametros
        public NFeRecepcaoEvento(XmlDocument refXmlAssinado, bool refLoteXml = false)
        {
            _xmlDocAssinado = null;
            _xmlDocAssinado = refXmlAssinado;
            _loteXml = refLoteXml;

            RetornoSefaz = null;
            GetErros = string.Empty;
        }

        #endregion

        public void EnviarSefaz()
        {
            XmlDocument xmlDoc = new XmlDocument();

            if (!_loteXml)
                xmlDoc = Funcoes1.GerarLoteEventoNFe(_xmlDocAssinado, 1,ConfigServico.Versao);
            else
            {
                xmlDoc = _xmlDocAssinado;
            }

            // The name given here becomes the nfeDadosMsg namespace suffix, so it must match the
            // event service name.
            IWebService webService = new WebRequestWS(ConfigServico, CertificadoDigital, "NFeRecepcaoEvento4");
            // A Timeout of 0, the unset value, becomes 60000 ms.
            webService.Timeout = Timeout == 0 ? 60000 : Timeout;
            RetornoSefaz = webService.RecepcaoEvento(xmlDoc);
            XmlRetornoSefaz = webService.XmlRetornoSefaz;

            // A processed event is built only when a reply was parsed, no error text exists, at
            // least one retEvento came back and the first one has cStat 135; only the first
            // retEvento is checked, even for a batch.
            if (RetornoSefaz != null && webService.GetErros.Length == 0 && (RetornoSefaz?.retEvento?.Count > 0))
                if (RetornoSefaz?.retEvento[0]?.infEvento?.cStat == 135)
                    XmlEventoProcessado = FunctionNFe.XmlEventoProcessado(ConfigServico.Versao,
                                                                          _xmlDocAssinado, RetornoSefaz.retEvento[0]);

            // Errors are copied last so they reflect the web service call even when no processed
            // event was built.
            GetErros = webService.GetErros;
        }
    }
}
