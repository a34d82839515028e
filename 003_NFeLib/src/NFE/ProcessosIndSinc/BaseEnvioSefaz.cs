/*
 * Holds the state shared by each web service request process. Subclasses read Timeout,
 * ConfigServico and CertificadoDigital before the call. They then store the typed reply in
 * RetornoSefaz, the raw reply in XmlRetornoSefaz and any error text in GetErros. T is the reply
 * type deserialized for that service.
 */
using NFeLib.NFE.WebServicesIndSinc;
using System.Security.Cryptography.X509Certificates;
using System.Xml;
using System.Xml.Serialization;

namespace NFeLib.NFE.ProcessosIndSinc 
{

	public class BaseEnvioSefaz<T> 
	{
        /// <summary>
        /// If left at 0, the subclasses use their own default before the call: 60000 for most
        /// processes and 20000 for inutilização.
        /// </summary>
        private int m_Timeout;
		/// <summary>
		/// Empty means no error was reported; subclasses fill it from the web service result or
		/// from an exception message.
		/// </summary>
		private string m_GetErros;
		private ConfigWsUrls m_ConfigServico;
		private X509Certificate2 m_CertificadoDigital;
		private XmlElement m_XmlAssinaturaDigital;
		private T m_RetornoSefaz;
        private XmlDocument m_XmlRetornoSefaz;

        public BaseEnvioSefaz() : base()
		{
		}

		public int Timeout 
		{
			get { return m_Timeout; }
			set { m_Timeout = value; }
		}

		public string GetErros 
		{
			get { return m_GetErros; }
			set { m_GetErros = value; }
		}
		
		[XmlIgnore()]
		public ConfigWsUrls ConfigServico 
		{
			get { return m_ConfigServico; }
			set { m_ConfigServico = value; }
		}
		
		[XmlIgnore()]
		public X509Certificate2 CertificadoDigital
		{
			get { return m_CertificadoDigital; }
			set { m_CertificadoDigital = value; }
		}

		
		public XmlElement XmlAssinaturaDigital 
		{
			get { return m_XmlAssinaturaDigital; }
			set { m_XmlAssinaturaDigital = value; }
		}

		public T RetornoSefaz 
		{
			get { return m_RetornoSefaz; }
			set { m_RetornoSefaz = value; }
		}

        public XmlDocument XmlRetornoSefaz
        {
            get { return m_XmlRetornoSefaz; }
            set { m_XmlRetornoSefaz = value; }
        }
	}
}
