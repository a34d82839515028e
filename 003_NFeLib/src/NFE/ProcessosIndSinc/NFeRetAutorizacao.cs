/*
 * Polls the result of a batch sent for authorization. EnviarSefaz builds consReciNFe from the
 * receipt number plus the configured environment and version, and sends it to NFeRetAutorizacao4
 * with the certificate. It stores the typed retConsReciNFe, the raw reply and the errors.
 */
using NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.WebServicesIndSinc;

namespace NFeLib.NFE.ProcessosIndSinc
{
    public class NFeRetAutorizacao : BaseEnvioSefaz<NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc.retConsReciNFe>
    {
        private string _numRecRetEnviNFe;

        public NFeRetAutorizacao(string numeroRecibo)
        {
            // The "0" is replaced on the next line, so the receipt number is whatever the caller
            // passes.
            _numRecRetEnviNFe = "0";

            _numRecRetEnviNFe = numeroRecibo;
            RetornoSefaz = null;
            GetErros = string.Empty;
        }

        /// <summary>
        /// There is no try/catch here: an exception, for example from a null ConfigServico, reaches
        /// the caller and GetErros is not updated.
        /// </summary>
        public void EnviarSefaz()
        {
            //+++ Monta a solicitação do Status do lote de envio
            var consReciNFe = new NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc.consReciNFe();

            consReciNFe.nRec = _numRecRetEnviNFe;
            consReciNFe.tpAmb = ConfigServico.TipoAmbiente;
            consReciNFe.versao = ConfigServico.Versao;

            System.Xml.XmlDocument xmlDoc = Funcoes1.Serializar1(consReciNFe);

            //+++ Envia para SEFAZ
            IWebService objWs;
            objWs = new WebRequestWS
            (
                ConfigServico,
                CertificadoDigital, "NFeRetAutorizacao4"
            );

            objWs.Timeout = (Timeout == 0 ? 60000 : Timeout);
            RetornoSefaz = objWs.NFeRetAutorizacao(xmlDoc);
            XmlRetornoSefaz = objWs.XmlRetornoSefaz;

            GetErros = objWs.GetErros;
        }
    }
}
