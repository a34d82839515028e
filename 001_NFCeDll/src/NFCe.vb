#Region "refECF"
''' <summary>
''' Classe de Documentos Referenciados por Cupom Fiscal
''' </summary>
''' <remarks>Utilizado para nota modelo 2</remarks>
Public Class refECF
    ''' <summary>
    ''' Campo B20b: Modelo do documento fiscal
    ''' </summary>
    Public Property [mod] As String

    ''' <summary>
    ''' Campo B20d: Número de ordem sequencial do ECF
    ''' </summary>
    Public Property nECF As String

    ''' <summary>
    ''' Campo B20e: Número do Contador de Ordem de Operação
    ''' </summary>
    Public Property nCOO As String
End Class
#End Region

#Region "obsFisco"
''' <summary>
''' Classe de Observações de uso livre do Fisco
''' </summary>
Public Class obsFisco
    ''' <summary>
    ''' Identificação do campo
    ''' </summary>
    Public Property xCampo As String

    ''' <summary>
    ''' Conteúdo do campo
    ''' </summary>
    Public Property xTexto As String
End Class
#End Region

#Region "procRef"
''' <summary>
''' Classe de Processos Referenciados
''' </summary>
Public Class procRef
    ''' <summary>
    ''' Identificador do processo ou ato concessório
    ''' </summary>
    Public Property nProc As String

    ''' <summary>
    ''' Indicador da origem do processo
    ''' </summary>
    Public Property indProc As String
End Class
#End Region
