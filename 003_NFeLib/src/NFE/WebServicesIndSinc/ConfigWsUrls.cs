using System;
using System.Configuration;
using NFeLib.NFE.UtilsIndSinc;

namespace NFeLib.NFE.WebServicesIndSinc
{
    /// <summary>
    /// Address and layout version of one SEFAZ web service for a state, environment and model.
    /// The official addresses are those of the virtual authority SVRS (the one the program's own
    /// settings name) and, for "AN" and the distribution service, of the national environment.
    /// When the program's .config has the appSettings key UrlServidorSefaz (e.g.
    /// http://127.0.0.1:5080/ws), every service is sent to &lt;UrlServidorSefaz&gt;/&lt;Servico&gt;.asmx
    /// instead (a local server for tests and runs).
    /// </summary>
    public class ConfigWsUrls
    {
        public string Url { get; set; }
        public string Versao { get; set; }
        public string TipoAmbiente { get; set; }
        public string CodigoUf { get; set; }

        /// <param name="tpEmis">Tipo de emissão: "1" normal, the only one with addresses here.</param>
        /// <param name="uf">State abbreviation (PA, RS...) or "AN" for the national environment.</param>
        /// <param name="tpAmb">"1" production, "2" homologation.</param>
        /// <param name="mod">"55" NF-e, "65" NFC-e.</param>
        public static ConfigWsUrls ConfigServico(string tpEmis, string uf, string tpAmb, string mod, TipoServico servico)
        {
            string nomeServico;
            string caminhoSvrs;
            string versao = "4.00";
            switch (servico)
            {
                case TipoServico.NFeAutorizacao: nomeServico = "NFeAutorizacao4"; caminhoSvrs = "NfeAutorizacao/NFeAutorizacao4.asmx"; break;
                case TipoServico.NFeRetAutorizacao: nomeServico = "NFeRetAutorizacao4"; caminhoSvrs = "NfeRetAutorizacao/NFeRetAutorizacao4.asmx"; break;
                case TipoServico.NfeConsultaProtocolo: nomeServico = "NFeConsultaProtocolo4"; caminhoSvrs = "NfeConsulta/NfeConsulta4.asmx"; break;
                case TipoServico.NfeStatusServico: nomeServico = "NFeStatusServico4"; caminhoSvrs = "NfeStatusServico/NfeStatusServico4.asmx"; break;
                case TipoServico.NfeInutilizacao: nomeServico = "NFeInutilizacao4"; caminhoSvrs = "nfeinutilizacao/nfeinutilizacao4.asmx"; break;
                case TipoServico.RecepcaoEvento: nomeServico = "NFeRecepcaoEvento4"; caminhoSvrs = "recepcaoevento/recepcaoevento4.asmx"; versao = "1.00"; break;
                case TipoServico.NfeConsultaCadastro: nomeServico = "CadConsultaCadastro4"; caminhoSvrs = "cadconsultacadastro/cadconsultacadastro4.asmx"; versao = "2.00"; break;
                case TipoServico.NFeDistribuicaoDFe: nomeServico = "NFeDistribuicaoDFe"; caminhoSvrs = null; versao = "1.01"; break;
                default: nomeServico = "NFeDownloadNF"; caminhoSvrs = null; versao = "1.00"; break;
            }

            bool producao = tpAmb == "1";
            string url;
            string servidor = ConfigurationManager.AppSettings["UrlServidorSefaz"];
            if (!string.IsNullOrEmpty(servidor))
                url = servidor.TrimEnd('/') + "/" + nomeServico + ".asmx";
            else if (caminhoSvrs == null || uf == "AN")
                url = "https://" + (!producao ? "hom1" : servico == TipoServico.NFeDistribuicaoDFe ? "www1" : "www") + ".nfe.fazenda.gov.br/" + nomeServico + "/" + nomeServico + ".asmx";
            else
            {
                string host = servico == TipoServico.NfeConsultaCadastro ? "cad" : mod == "65" ? "nfce" : "nfe";
                url = "https://" + host + (producao ? "" : "-homologacao") + ".svrs.rs.gov.br/ws/" + caminhoSvrs;
            }

            return new ConfigWsUrls
            {
                Url = url,
                Versao = versao,
                TipoAmbiente = tpAmb,
                CodigoUf = ((int)(Estado)Enum.Parse(typeof(Estado), uf, true)).ToString()
            };
        }
    }
}
