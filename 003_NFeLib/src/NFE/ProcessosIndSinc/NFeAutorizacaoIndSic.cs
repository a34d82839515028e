using global::NFeLib.NFE.WebServicesIndSinc;
using Microsoft.VisualBasic;
using System;
using System.Xml.Serialization;

namespace NFeLib.NFE.ProcessosIndSinc
{
	public class NFeAutorizacaoIndSic : BaseEnvioSefaz<global::NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc.retEnviNFe>
	{
		private string _indSinc;
		
		///<remarks>XML antes do envio</remarks>
		private System.Xml.XmlDocument m_XmlDocAssinado;

		///<remarks>XML Retorno do processo com a NFeProc</remarks>
		private System.Xml.XmlDocument m_XmlNFeProcessada;

		public System.Xml.XmlDocument XmlDocAssinado 
		{
			get { return m_XmlDocAssinado; }
			set { m_XmlDocAssinado = value; }
		}

		public System.Xml.XmlDocument XmlNFeProcessada 
		{
			get { return m_XmlNFeProcessada; }
			set { m_XmlNFeProcessada = value; }
		}
		
		 
		public NFeAutorizacaoIndSic(string indSinc)
		{
			_indSinc =  indSinc;
			RetornoSefaz = null;
			GetErros = string.Empty;
		}
		 
		public void EnviarSefaz() 
		{
			try 
			{
				//+++ Gera XML do lote, conforme Nota Técnica #2009.005  6.	Recepção do Lote de NF-e (Item 6.4)
				var enviNFe = new global::NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc.enviNFe();
				enviNFe.versao = ConfigServico.Versao;
				enviNFe.idLote = "000000000000001";
				enviNFe.indSinc  = _indSinc;

				System.Xml.XmlDocument xmlLoteNFe = NFeLib.Funcoes1.Serializar1(enviNFe);

				if (XmlDocAssinado.FirstChild is System.Xml.XmlDeclaration) {
					XmlDocAssinado.RemoveChild(XmlDocAssinado.FirstChild);
				}
				
				xmlLoteNFe.DocumentElement.AppendChild(xmlLoteNFe.ImportNode(XmlDocAssinado.FirstChild, true));
				 
				//+++ Envia para SEFAZ
				IWebService objWs;
				objWs = new WebRequestWS
				(
      				ConfigServico,
                    CertificadoDigital, "NFeAutorizacao4"
				);
				
				objWs.Timeout = (Timeout==0?60000:Timeout);
				RetornoSefaz = objWs.NFeAutorizacao(xmlLoteNFe);
				XmlRetornoSefaz = objWs.XmlRetornoSefaz;
				
				if ((RetornoSefaz != null)) {
					if ((objWs.GetErros.Length == 0)) {
						//'Gera o XML processado somente quando a NF-e foi autorizada.
						if (RetornoSefaz.protNFe.infProt.cStat == 100) {
							GerarXmlProcessado();
						}
					}
				}
				
				GetErros = objWs.GetErros;
			}
			catch (Exception ex) 
			{
				GetErros = ex.Message;
				Interaction.MsgBox(ex.Message + " Erro no retorno", MsgBoxStyle.OkOnly);
			}
		}

		/// <remarks>
		/// Preenche xmlNFeProcessada com o retorno de EnviarSEFAZ, 
		/// Montar o retorno conforme documento Especificacao_WS_NFe_2009_008.doc, item 5.4. XML do Documento destinado à Autorização (NF-e, CT-e) 
		/// "concatenação do XML passado como mensagem e os dados retornados pelo Web Service na estrutura de protocolo e retorno.
		/// </remarks>
		private void GerarXmlProcessado() 
		{
			try 
			{
				//+++ Processa o resultado do XML de retorno
				NFeLib.NFE.BaseNF.ProtocoloIndSinc.protNFe protNFe = RetornoSefaz.protNFe;
				protNFe.infProt.Id = "ID" + protNFe.infProt.nProt;
				System.Xml.XmlDocument xmlProtNFe = NFeLib.Funcoes1.Serializar1(protNFe);
				
				//+++ Monta a NFe processada
				System.Xml.XmlDocument xmlNFeProcessada = new System.Xml.XmlDocument();
				xmlNFeProcessada = NFeLib.Funcoes1.GeraXmlNFeProc(ConfigServico.Versao, XmlDocAssinado, xmlProtNFe);
				
				XmlNFeProcessada = xmlNFeProcessada;
			}
			catch (Exception ex) 
			{
				GetErros = ex.Message;
			}
		}
	}
}
