/*
 * Defines the XML reply to an event submission, rooted at retEvento in the portalfiscal nfe
 * namespace. It carries a versao attribute, the infEvento result block and an optional Signature.
 */
namespace NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc
{
	[System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "retEvento", DataType = "string")]
	public class retEvento
	{
		private string m_versao;
		private NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc.infEventoRet m_infEvento;
		private NFeLib.NFE.BaseNF.AssinaturaDigIndSinc.Signature m_Signature;
		[System.Xml.Serialization.XmlAttributeAttribute()]
		public string versao
		{
			get { return m_versao; }
			set { m_versao = value; }
		}
		public NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc.infEventoRet infEvento
		{
			get { return m_infEvento; }
			set { m_infEvento = value; }
		}
		public NFeLib.NFE.BaseNF.AssinaturaDigIndSinc.Signature Signature
		{
			get { return m_Signature; }
			set { m_Signature = value; }
		}
		/// <summary>
		/// XmlSerializer looks for this ShouldSerialize method by name, so the Signature element is
		/// written only when one has been set.
		/// </summary>
		private bool ShouldSerializeSignature()
		{
			return Signature != null;
		}
		
		/// <summary>
		/// infEvento starts non-null so callers can fill its fields at once; if the element is
		/// absent when deserializing, this empty instance is what remains.
		/// </summary>
		public retEvento() : base()
		{
			NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc.infEventoRet l_infEventoRet;
			l_infEventoRet = new NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc.infEventoRet();
			infEvento = l_infEventoRet;
		}
	}
}
