/*
 * Defines a state code enumeration and the contract for a SEFAZ web service client. Each operation
 * takes a prepared XmlDocument and returns the matching reply type. XmlRetornoSefaz exposes the
 * raw reply, Timeout can only be set, and GetErros reports failures. NotasDestinadasEmpresa1 uses
 * it through WebRequestWS, setting Timeout before any call.
 */
using System.Xml;
using NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc;
using NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc;
using NFeLib.NFE.BaseNF.Servicos.ConsSitNFeIndSinc;
using NFeLib.NFE.BaseNF.Servicos.DistribuicaoDFeIndSinc;
using NFeLib.NFE.BaseNF.Servicos.DownloadNFeIndSinc;
using NFeLib.NFE.BaseNF.Servicos.InutilizacaoIndSinc;
using NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc;
using NFeLib.NFE.BaseNF.Servicos.StatusIndSinc;

namespace NFeLib.NFE.WebServicesIndSinc
{
    /// <summary>
    /// Member values are explicit and not sequential, so casting an int yields a named member only
    /// for a listed code; AN (91) is commented as the national environment.
    /// </summary>
    public enum Estado
    {
        AC = 12,
        AL = 27,
        AM = 13,
        AP = 16,
        BA = 29,
        CE = 23,
        DF = 53,
        ES = 32,
        GO = 52,
        MA = 21,
        MG = 31,
        MS = 50,
        MT = 51,
        PA = 15,
        PB = 25,
        PE = 26,
        PI = 22,
        PR = 41,
        RJ = 33,
        RN = 24,
        RO = 11,
        RR = 14,
        RS = 43,
        SC = 42,
        SE = 28,
        SP = 35,
        TO = 17,
        AN = 91	// Ambiente Nacional
    }

    public interface IWebService
    {
        retEnviNFe NFeAutorizacao(XmlDocument xmlDoc);

        retConsReciNFe NFeRetAutorizacao(XmlDocument xmlDoc);

        retConsSitNFe NFeConsultaProtocolo(XmlDocument xmlDoc);

        retEnvEvento RecepcaoEvento(XmlDocument xmlDoc);

        retConsStatServ NFeStatusServico(XmlDocument xmlDoc);

        retConsCad NFeConsultaCadastro(XmlDocument xmlDoc);

        retInutNFe NFeInutilizacao(XmlDocument xmlDoc);

        retDownloadNFe NFeDownloadNF(XmlDocument xmlDoc);

        retDistDFeInt NFeDistribuicaoDFe(XmlDocument xmlDoc);

        XmlDocument XmlRetornoSefaz { get; set; }

        int Timeout { set; }

        string GetErros {get; }
    }
}
