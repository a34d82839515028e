/*
 * Holds the status reply from the web service, deserialized from retConsStatServ. versao is read
 * from an attribute and the other members from child elements of the same name.
 */
namespace NFeLib.NFE.BaseNF.Servicos.StatusIndSinc
{
	
	[System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "retConsStatServ", DataType = "string")]
	public class retConsStatServ
	{
		private string m_versao;
		private string m_tpAmb;
		private string m_verAplic;
		/// <summary>
		/// cStat is an int, so its XML text must parse as an integer or deserialization fails; when
		/// the element is missing it stays 0.
		/// </summary>
		private int m_cStat;
		private string m_xMotivo;
		private string m_cUF;
		
		public retConsStatServ() : base()
		{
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
 
            public string verAplic
            {
                get { return m_verAplic; } 
                set { m_verAplic = value; }
            }

            public int cStat
            {
                get { return m_cStat; }
                set { m_cStat = value; }
            }
 
            public string xMotivo
            {
                get { return m_xMotivo; }
                set { m_xMotivo = value; }
            }
 
            /// <summary>
            /// Unlike cStat, cUF is kept as text, so it is stored exactly as received.
            /// </summary>
            public string cUF
            {
                get { return m_cUF; }
                set { m_cUF = value; }
            }
	} 
}
