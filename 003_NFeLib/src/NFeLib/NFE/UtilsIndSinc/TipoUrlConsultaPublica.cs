/*
 * Two consultation URL kinds, each with a Description attribute holding display text.
 */
using System.ComponentModel;

namespace NFeLib.NFE.UtilsIndSinc
{
	public enum TipoUrlConsultaPublica
	{
		[Description("Endereço para consulta da NFCe através do site")]
		UrlConsulta,
		[Description("Endereço para consulta da NFCe através do QR-Code")]
		UrlQrCode
	}
}
