/*
 * Enumerations that select service operations and event, document and processing kinds; values are
 * plain integers with no XML mapping.
 */
namespace NFeLib.NFE.UtilsIndSinc
{
    public enum TipoServico
    {
        NfeInutilizacao = 0,
        NfeConsultaProtocolo = 1,
        NfeStatusServico = 2,
        RecepcaoEvento = 3,
        NFeAutorizacao = 4,
        /// <summary>
        /// Autorizacao is an alias sharing value 4 with NFeAutorizacao, so both names denote one
        /// service and cannot both be case labels in one switch.
        /// </summary>
        Autorizacao = NFeAutorizacao,
        NFeRetAutorizacao = 5,
        NfeConsultaCadastro = 6,
        NFeDistribuicaoDFe = 7,
        NfeDownloadNF = 8,
    }
    public enum TipoEvento
    {
        CartaCorrecao = 110110,
        CancelamentoNFe = 110111,
        ConfirmacaoOperacao = 210200,
        CienciaOperacao = 210210,
        DesconhecimentoOperacao = 210220,
        OperacaoNaoRealizada = 210240
    }
    public enum TypeDoc
    {
        CNPJ = 0,
        CPF = 1,
        IE = 2

    }

    public enum StatusServicoSefaz
    {
        nfeStatusServicoNF = 0,
        nfeStatusServicoNF2 = 1,
        nfeStatusServicoNF3 = 2
        
    }

    public enum ProcEnvNFe
    {
        Assincrono = 0,
        Sincrono = 1
    }
}
