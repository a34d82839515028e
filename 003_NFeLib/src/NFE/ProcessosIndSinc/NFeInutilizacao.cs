/*
 * Sends an already signed number-voiding request to the NFeInutilizacao4 operation without
 * changing it. It stores the typed retInutNFe reply, the raw XML and the error text on the base
 * class.
 */
using NFeLib.NFE.BaseNF.Servicos.InutilizacaoIndSinc;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.WebServicesIndSinc;
using System;
using System.Xml;

namespace NFeLib.NFE.ProcessosIndSinc 
{
	public class NFeInutilizacao : BaseEnvioSefaz<NFeLib.NFE.BaseNF.Servicos.InutilizacaoIndSinc.retInutNFe>
	{
		// O XML de inutilização chega já assinado; este processo apenas o envia.
		
		private XmlDocument _xmlAssinado;
		
		public NFeInutilizacao(System.Xml.XmlDocument xmlAssinado) 
		{
			_xmlAssinado = xmlAssinado;
			RetornoSefaz = null;
			GetErros = string.Empty;
		}
		
		/// <summary>
		/// With this constructor the document stays null and GetErros is not reset to empty.
		/// </summary>
		public NFeInutilizacao() 
		{
			// Do nothing
		}
		 
		public void EnviarSefaz() 
		{
			//+++ Envia para SEFAZ
			try 
			{
				IWebService objWs;
				objWs = new WebRequestWS
				(
    				ConfigServico,
                    CertificadoDigital, "NFeInutilizacao4"
				);
				
				// When Timeout is 0 the default here is 20000, shorter than the 60000 used by the
				// other processes.
				objWs.Timeout = (Timeout == 0? 20000 : Timeout);

				RetornoSefaz = objWs.NFeInutilizacao(_xmlAssinado);
				XmlRetornoSefaz = objWs.XmlRetornoSefaz;
				XmlRetornoSefaz = objWs.XmlRetornoSefaz;
				GetErros = objWs.GetErros;
			}
			catch (Exception ex) 
			{
				GetErros = ex.Message;
			}
		}
	} 
}
