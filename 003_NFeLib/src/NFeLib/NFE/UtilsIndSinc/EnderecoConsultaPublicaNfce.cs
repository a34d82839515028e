using System.Collections.Generic;
using NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc;
using NFeLib.NFE.WebServicesIndSinc;

namespace NFeLib.NFE.UtilsIndSinc
{
    /// <summary>
    /// Public NFC-e lookup addresses of each state: the page for the key and the QR-Code's.
    /// Only the states whose addresses the program names are listed; both environments share them.
    /// </summary>
    public class EnderecoConsultaPublicaNfce
    {
        private static readonly Dictionary<Estado, string[]> Enderecos = new Dictionary<Estado, string[]>
        {
            // { UrlConsulta, UrlQrCode }
            { Estado.PA, new[] { "https://appnfc.sefa.pa.gov.br/portal/view/consultas/nfce/", "https://appnfc.sefa.pa.gov.br/portal/view/consultas/nfce/consultanfce.seam" } },
            { Estado.AM, new[] { "https://www.sefaz.am.gov.br/conaut/NFCEQRCodeChave.jsp", "https://www.sefaz.am.gov.br/conaut/consultaViaQRCODE.jsp" } },
            { Estado.RS, new[] { "https://www.sefaz.rs.gov.br/nfce/consulta", "https://www.sefaz.rs.gov.br/nfce/consulta" } },
        };

        public string ObterUrl(TipoAmbiente tipoAmbiente, Estado uf, TipoUrlConsultaPublica tipoUrl)
        {
            return Enderecos[uf][tipoUrl == TipoUrlConsultaPublica.UrlConsulta ? 0 : 1];
        }
    }
}
