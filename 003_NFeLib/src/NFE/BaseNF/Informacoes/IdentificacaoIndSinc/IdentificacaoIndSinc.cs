/*
 * Enumerations whose XmlEnum attributes set the text XmlSerializer writes and reads for each
 * member, so the XML carries numeric codes rather than member names. ConsumidorFinal and
 * TipoAmbiente also carry Description attributes with display text. Changing an XmlEnum value
 * changes the XML produced; renaming a member does not.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc
{
	#region Enumerações 
	/// <summary>
	/// No explicit values, so members number from 0 and equal their XmlEnum codes; the same holds
	/// for TipoImpressao, ProcessoEmissao and TipoNFe.
	/// </summary>
	public enum IndicadorPagamento
	{
		[System.Xml.Serialization.XmlEnum("0")]
		ipVista,
		[System.Xml.Serialization.XmlEnum("1")]
		ipPrazo,
		[System.Xml.Serialization.XmlEnum("2")]
		ipOutras
	}

	public enum ConsumidorFinal
	{
        [System.ComponentModel.Description("Normal")]
		[System.Xml.Serialization.XmlEnum("0")]
		cfNao,
        [System.ComponentModel.Description("Consumidor final")]
		[System.Xml.Serialization.XmlEnum("1")]
		cfConsumidorFinal
	}

	/// <summary>
	/// Numbering starts at 1, so default(FinalidadeNFe) is 0, which has no member and no XmlEnum
	/// text.
	/// </summary>
	public enum FinalidadeNFe
	{
		[System.Xml.Serialization.XmlEnum("1")]
		fnNormal = 1,
		[System.Xml.Serialization.XmlEnum("2")]
		fnComplementar = 2,
		[System.Xml.Serialization.XmlEnum("3")]
		fnAjuste = 3,
		[System.Xml.Serialization.XmlEnum("4")]
		fnDevolucao = 4
	}

	public enum DestinoOperacao
	{
		[System.Xml.Serialization.XmlEnum("1")]
		doInterna = 1,
		[System.Xml.Serialization.XmlEnum("2")]
		doInterestadual = 2,
		[System.Xml.Serialization.XmlEnum("3")]
		doExterior = 3
	}

	public enum PresencaComprador
	{
		[System.Xml.Serialization.XmlEnum("0")]
		pcNao = 0,
		[System.Xml.Serialization.XmlEnum("1")]
		pcPresencial = 1,
		[System.Xml.Serialization.XmlEnum("2")]
		pcInternet = 2,
		[System.Xml.Serialization.XmlEnum("3")]
		pcTeleatendimento = 3,
		[System.Xml.Serialization.XmlEnum("4")]
		pcEntregaDomicilio = 4,
		/// <summary>
		/// Codes jump from 4 to 9; each member's value equals its code, so casting 9 yields
		/// pcOutros.
		/// </summary>
		[System.Xml.Serialization.XmlEnum("9")]
		pcOutros = 9
	}

	public enum TipoImpressao
	{
		[System.Xml.Serialization.XmlEnum("0")]
		tiSemGeracao,
		[System.Xml.Serialization.XmlEnum("1")]
		tiRetrato,
		[System.Xml.Serialization.XmlEnum("2")]
		tiPaisagem,
		[System.Xml.Serialization.XmlEnum("3")]
		tiSimplificado,
		[System.Xml.Serialization.XmlEnum("4")]
		tiNFCe,
		[System.Xml.Serialization.XmlEnum("5")]
		tiMsgEletronica
	}

	public enum ProcessoEmissao
	{
		[System.Xml.Serialization.XmlEnum("0")]
		peAplicativoContribuinte,
		[System.Xml.Serialization.XmlEnum("1")]
		peAvulsaFisco,
		[System.Xml.Serialization.XmlEnum("2")]
		peAvulsaContribuinte,
		[System.Xml.Serialization.XmlEnum("3")]
		peContribuinteAplicativoFisco
	}

	public enum TipoNFe
	{
		[System.Xml.Serialization.XmlEnum("0")]
		tnEntrada,
		[System.Xml.Serialization.XmlEnum("1")]
		tnSaida
	}

    public enum TipoAmbiente
    {
        [System.Xml.Serialization.XmlEnum("1")]
        [System.ComponentModel.Description("Produção")]
        Producao = 1,

        [System.Xml.Serialization.XmlEnum("2")]
        [System.ComponentModel.Description("Homologação")]
        Homologacao = 2
    }

    //Tipo de Operação da CSC 
    public enum IdentificadorOperacaoCsc 
    {
        /// <summary>
        /// Values start at 1, and each XmlEnum text matches its numeric value.
        /// </summary>
        [System.Xml.Serialization.XmlEnum("1")]
        ioConsultaCscAtivos = 1,

        [System.Xml.Serialization.XmlEnum("2")]
        ioSolicitaNovoCsc = 2,
        
        [System.Xml.Serialization.XmlEnum("3")]
        ioRevogaCscAtivo = 3
    };
	#endregion
}
