/*
 * Asks the web service for its operating status. It builds consStatServ from the configured
 * version, environment and UF code and sends it to NFeStatusServico4. It stores the typed
 * retConsStatServ, the raw XML and the error text.
 */
using NFeLib.NFE.BaseNF.Servicos.StatusIndSinc;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.WebServicesIndSinc;
using System.Xml;

namespace NFeLib.NFE.ProcessosIndSinc
{
    public class NFeStatusServico : BaseEnvioSefaz<NFeLib.NFE.BaseNF.Servicos.StatusIndSinc.retConsStatServ>
    {
        public NFeStatusServico()
        {
            RetornoSefaz = null;
            GetErros = string.Empty;
        }

        public void EnviarSefaz()
        {
            //+++ Monta a solicitação do Status do serviço
            var consStatServ = new NFeLib.NFE.BaseNF.Servicos.StatusIndSinc.consStatServ();

            consStatServ.versao = ConfigServico.Versao;
            consStatServ.tpAmb = ConfigServico.TipoAmbiente;
            consStatServ.cUF = ConfigServico.CodigoUf;
            // This repeats the value the consStatServ constructor already set.
            consStatServ.xServ = "STATUS";

            System.Xml.XmlDocument xmlDoc = Funcoes1.Serializar1(consStatServ);

            //+++ Envia para SEFAZ
            IWebService objWs;
            objWs = new WebRequestWS
            (
                ConfigServico,
                CertificadoDigital, "NFeStatusServico4"
            );

            // A Timeout of 0 falls back to 60000; with no try/catch, any exception thrown while
            // serializing or calling reaches the caller.
            objWs.Timeout = (Timeout == 0 ? 60000 : Timeout);
            RetornoSefaz = objWs.NFeStatusServico(xmlDoc);
            XmlRetornoSefaz = objWs.XmlRetornoSefaz;
            GetErros = objWs.GetErros;
        }
    }
}
