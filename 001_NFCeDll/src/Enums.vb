''' <summary>
''' Enumerations for the send mode, status-service variants, event type codes, web service kinds and
''' document identifier kinds. The event type values are numeric codes, and the other enums number
''' their members from zero.
''' </summary>
Public Enum ProcEnvNFe
    Assincrono = 0
    Sincrono = 1
End Enum
Public Enum StatusServicoSefaz
    nfeStatusServicoNF = 0
    nfeStatusServicoNF2 = 1
    nfeStatusServicoNF3 = 2
End Enum
Public Enum TipoEvento
    CartaCorrecao = 110110
    CancelamentoNFe = 110111
    ''' <summary>
    ''' Has the same value, 110111, as CancelamentoNFe, so the two compare equal, and a value of
    ''' 110111 cannot tell them apart.
    ''' </summary>
    CancelamentoNFCe = 110111
    ConfirmacaoOperacao = 210200
    CienciaOperacao = 210210
    DesconhecimentoOperacao = 210220
    OperacaoNaoRealizada = 210240
End Enum
Public Enum TipoServico
    NfeInutilizacao = 0
    NfeConsultaProtocolo = 1
    NfeStatusServico = 2
    NFeCancelamento = 3
    RecepcaoEvento = 4
    NFeAutorizacao = 5
    NFeRetAutorizacao = 6
    NfeConsultaCadastro = 7
    NFeDistribuicaoDFe = 8
    NfeDownloadNF = 9
End Enum

Public Enum TypeDoc
    CNPJ
    CPF
    IE
End Enum
