/*
 * Holds the request body for the service status query, serialized as consStatServ with versao as
 * an attribute and tpAmb, cUF and xServ as child elements.
 */
using System.Xml.Serialization;
 
 
namespace NFeLib.NFE.BaseNF.Servicos.StatusIndSinc
{
	[System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "consStatServ", DataType = "string")]
	public class consStatServ
	{
		private string m_versao;
		private string m_tpAmb;
		private string m_cUF;
		private string m_xServ;
		
		/// <summary>
		/// A new instance already names the service as "STATUS"; NFeStatusServico assigns the same
		/// value again before serializing.
		/// </summary>
		public consStatServ()
		{
			xServ = "STATUS";
		}
		
		[System.Xml.Serialization.XmlAttributeAttribute()]
        public string versao
        {
            get { return m_versao; }
            set { m_versao = value; }
        }
	
		
        public string tpAmb
        {
            get { return m_tpAmb; }
            set { m_tpAmb = value; }
        }
 

 
        public string cUF
        {
            get { return m_cUF; }
            set { m_cUF = value; }
        }
	
      
        public string xServ
        {
            get { return m_xServ; }
            set { m_xServ = value; }
        }
	}
}
