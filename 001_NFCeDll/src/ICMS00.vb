Imports System.Xml.Serialization
Imports System.Web.Services.Protocols

#Region "PIS-ST"
''' <summary>
''' Classe do Tratamento tributário do PIS SUBSTITUIÇÃO
''' </summary>
''' <remarks>Camada de negócio da NF-e</remarks>
Public Class PISST

#Region "Propriedades"

    ''' <summary>
    ''' T02: Valor da Base de Cálculo do PIS
    ''' </summary>
    Public Property vBC As String

    ''' <summary>
    ''' R02: Alíquota do PIS (em percentual)
    ''' </summary>
    Public Property pPIS As Decimal

    ''' <summary>
    ''' T03: Quantidade Vendida
    ''' </summary>
    Public Property qBCProd As Decimal

    ''' <summary>
    ''' R03: Alíquota do PIS (em valor)
    ''' </summary>
    Public Property vAliqProd As Decimal

    ''' <summary>
    ''' T04: Valor do PIS
    ''' </summary>
    Public Property vPIS As Decimal

#End Region

End Class
#End Region

#Region "PIS"
''' <summary>
''' Classe do Tratamento tributário do PIS
''' </summary>
''' <remarks>Camada de negócio da NF-e</remarks>
Public Class PIS

#Region "Classes"

    ''' <summary>
    ''' Classe Q02: Tributação PIS por Alíquota (PISAliq)
    ''' </summary>
    Public Property PISAliq As PISAliq

    ''' <summary>
    ''' Classe Q03: Tributação PIS por Quantidade (PISQtde)
    ''' </summary>
    <XmlElement("PISQtde")> Public Property PISQtd As PISQtde

    ''' <summary>
    ''' Classe Q04: Tributação PIS Não Tributável (PISNT)
    ''' </summary>
    Public Property PISNT As PISNT

    ''' <summary>
    ''' Classe Q05: Tributação PIS Outras (PISOutr)
    ''' </summary>
    Public Property PISOutr As PISOutr

#End Region

End Class
#End Region

#Region "PIS-Aliq"
''' <summary>
''' Classe da Tributação do PIS por Alíquota
''' </summary>
''' <remarks>Camada de negócio da NF-e</remarks>
Public Class PISAliq

#Region "Propriedades"

    ''' <summary>
    ''' Código de Situação Tributária do PIS
    ''' </summary>
    Public Property CST As String

    ''' <summary>
    ''' Valor da Base de Cálculo do PIS
    ''' </summary>
    Public Property vBC As Decimal

    ''' <summary>
    ''' Alíquota do PIS (em percentual)
    ''' </summary>
    Public Property pPIS As Decimal

    ''' <summary>
    ''' Valor do PIS
    ''' </summary>
    Public Property vPIS As Decimal

#End Region

End Class
#End Region

#Region "PIS-NT"
''' <summary>
''' Classe da Tributação do PIS Não Tributável
''' </summary>
''' <remarks>Camada de negócio da NF-e</remarks>
Public Class PISNT

#Region "Propriedades"

    ''' <summary>
    ''' Código de Situação Tributária do PIS
    ''' </summary>
    Public Property CST As String

#End Region

End Class
#End Region

#Region "PIS-Outr"
''' <summary>
''' Classe da Tributação do PIS Outras Operações
''' </summary>
''' <remarks>Camada de negócio da NF-e</remarks>
Public Class PISOutr

#Region "Propriedades"

    ''' <summary>
    ''' Código de Situação Tributária do PIS
    ''' </summary>
    Public Property CST As String

    ''' <summary>
    ''' Valor da Base de Cálculo do PIS
    ''' </summary>
    Public Property vBC As Decimal

    ''' <summary>
    ''' Alíquota do PIS (em percentual)
    ''' </summary>
    Public Property pPIS As Decimal

    ''' <summary>
    ''' Valor do PIS
    ''' </summary>
    Public Property vPIS As Decimal

#End Region

End Class
#End Region

#Region "PIS-Qtde"
''' <summary>
''' Classe da Tributação do PIS por Quantidade
''' </summary>
''' <remarks>Camada de negócio da NF-e</remarks>
Public Class PISQtde

#Region "Propriedades"

    ''' <summary>
    ''' Código de Situação Tributária do PIS
    ''' </summary>
    Public Property CST As String

    ''' <summary>
    ''' Quantidade Vendida
    ''' </summary>
    Public Property qBCProd As Decimal

    ''' <summary>
    ''' Alíquota do PIS (em valor)
    ''' </summary>
    Public Property vAliqProd As Decimal

    ''' <summary>
    ''' Valor do PIS
    ''' </summary>
    Public Property vPIS As Decimal

#End Region

End Class
#End Region
