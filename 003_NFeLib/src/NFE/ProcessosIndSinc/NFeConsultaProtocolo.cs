using NFeLib.NFE.BaseNF.Servicos.ConsSitNFeIndSinc;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.WebServicesIndSinc;

namespace NFeLib.NFE.ProcessosIndSinc 
{
	public class NFeConsultaProtocolo : BaseEnvioSefaz<NFeLib.NFE.BaseNF.Servicos.ConsSitNFeIndSinc.retConsSitNFe>
	{
		// Consulta a situação atual da NF-e a partir da sua chave de acesso.
		// Item 2.5 do Documento de Especificação_WS_Consulta_Situacao-Nfe-2009_006.doc
		
		private string _chaveNFe;
		 
		public NFeConsultaProtocolo(string chaveNFe)
		{
			_chaveNFe = string.Empty;
			_chaveNFe = chaveNFe;
			RetornoSefaz = null;
			GetErros = string.Empty;
		}
		 
		public NFeConsultaProtocolo()
		{
			_chaveNFe = string.Empty;
		}
		 
		public void EnviarSefaz() 
		{
			//+++ Monta a solicitação da consulta da situação da NF-e
            var consSitNFe = new NFeLib.NFE.BaseNF.Servicos.ConsSitNFeIndSinc.consSitNFe();

			consSitNFe.versao = ConfigServico.Versao;
			consSitNFe.tpAmb = ConfigServico.TipoAmbiente;
			consSitNFe.xServ = "CONSULTAR";
			consSitNFe.chNFe = _chaveNFe;

			System.Xml.XmlDocument xmlDoc = Funcoes1.Serializar1(consSitNFe);

			//+++ Envia para SEFAZ
			IWebService objWs;
			objWs = new WebRequestWS
			(
				ConfigServico, 
				CertificadoDigital, "NFeConsultaProtocolo4"
			);

			objWs.Timeout = (Timeout == 0?60000:Timeout);
			RetornoSefaz = objWs.NFeConsultaProtocolo(xmlDoc);
			XmlRetornoSefaz = objWs.XmlRetornoSefaz;
			GetErros = objWs.GetErros;
		}
	}
}
