/*
 * Helpers for NF-e XML and payloads: they serialize objects into XmlDocument with the portal
 * fiscal namespace as the default, deserialize XML back into typed objects, compute the modulo-11
 * check digit of a 43-digit key, build event and event-batch documents, wrap a signed document
 * with its protocol in a processed envelope, strip namespace attributes, and convert text to and
 * from gzip. GerarLoteEventoNFe builds on Serialize1, and every gzip method drains its stream
 * through ToByteArray. No state is shared; each call creates its own serializer and streams.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc;
using System;
using System.Collections.Generic;
using System.IO;
using System.IO.Compression;
using System.Security.Cryptography;
using System.Xml;
using System.Xml.Serialization;

namespace NFeLib
{
    [StandardModule]
    public sealed class Funcoes1
    {
		public static XmlDocument Serializar1(object xsdPropriedades)
		{
			XmlSerializerNamespaces xmlSerializerNamespaces = new XmlSerializerNamespaces();
			// Passing an explicit namespace set with an empty prefix makes the root use this
			// namespace as its default, and keeps XmlSerializer from adding its usual xsi and xsd
			// declarations.
			xmlSerializerNamespaces.Add("", "http://www.portalfiscal.inf.br/nfe");
			XmlSerializer xmlSerializer = new XmlSerializer(xsdPropriedades.GetType());
			// Writing to a StringWriter makes the declaration say utf-16, unlike Serialize1, whose
			// XmlWriter over a byte stream produces UTF-8.
			StringWriter stringWriter = new StringWriter();
			xmlSerializer.Serialize(stringWriter, xsdPropriedades, xmlSerializerNamespaces);
			XmlDocument xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(stringWriter.ToString());
			return xmlDocument;
		}

		public static XmlDocument Serialize1(object objectToSerialize)
		{
			XmlSerializerNamespaces xmlSerializerNamespaces = new XmlSerializerNamespaces();
			xmlSerializerNamespaces.Add("", "http://www.portalfiscal.inf.br/nfe");
			Stream stream = new MemoryStream();
			XmlDocument xmlDocument = new XmlDocument();
			XmlWriter xmlWriter = XmlWriter.Create(stream);
			XmlSerializer xmlSerializer = new XmlSerializer(objectToSerialize.GetType());
			xmlSerializer.Serialize(xmlWriter, objectToSerialize, xmlSerializerNamespaces);
			// Flushing and rewinding to position zero are both needed; otherwise Load starts
			// reading at the end of the stream, finds no content and throws.
			xmlWriter.Flush();
			stream.Flush();
			stream.Position = 0L;
			xmlDocument.Load(stream);
			return xmlDocument;
		}

		public static object Deserializar1(object xsdPropriedades, string xml)
		{
			StringReader input = new StringReader(xml);
			// Only the runtime type of xsdPropriedades is used to choose the target type; its
			// property values are ignored, and a null argument fails on GetType.
			XmlSerializer xmlSerializer = new XmlSerializer(xsdPropriedades.GetType());
			return xmlSerializer.Deserialize(input);
		}
        public static T DeserializarNFe1<T>(string xml) where T : class, new()
        {
			XmlSerializer xmlSerializer = null;
			T result;
            try
            {
                StringReader stringReader = new StringReader(xml);
                xmlSerializer = new XmlSerializer(typeof(T));
                result = (T)xmlSerializer.Deserialize(stringReader);
            }
            catch (Exception ex)
            {
                // The error is recorded in the Visual Basic project data and then rethrown with
                // throw, so callers still receive the original exception and stack trace.
                ProjectData.SetProjectError(ex);
                throw;
            }
            return result;
        }
        public static int RandomNumber(int MaxNumber, int MinNumber = 0)
		{
			// Swapping reversed bounds lets callers pass them in either order; equal bounds return
			// at once without touching the generator.
			if (MinNumber > MaxNumber)
			{
				int minNumber = MinNumber;
				MinNumber = MaxNumber;
				MaxNumber = minNumber;
			}
			if (MinNumber == MaxNumber)
			{
				return MinNumber;
			}
			byte[] buffer = new byte[4];
			using (RandomNumberGenerator random = RandomNumberGenerator.Create())
			{
				random.GetBytes(buffer);
			}
			// The range is taken as long so that extreme bounds do not overflow: with MinNumber
			// int.MinValue and MaxNumber int.MaxValue it is 4294967295. The result lies in
			// [MinNumber, MaxNumber), so MaxNumber itself is never returned; for example, 0 and 10
			// give 0 through 9.
			long range = (long)MaxNumber - MinNumber;
			return (int)(MinNumber + BitConverter.ToUInt32(buffer, 0) % range);
		}

		public static int CalculaDVModulo11(string chaveNFE)
		{
			if (chaveNFE.Length != 43)
			{
				throw new Exception("Chave inválida, não é possível calcular o digito verificador");
			}
			// Each weight lines up with the key digit at the same position, counting from the
			// left. A non-digit character in the key makes Convert.ToInt32 throw.
			string pesos = "4329876543298765432987654329876543298765432";
			int soma = 0;
			checked
			{
				for (int i = 0; i <= chaveNFE.Length - 1; i++)
				{
					int digito = Convert.ToInt32(chaveNFE[i].ToString());
					int peso = Convert.ToInt32(pesos[i].ToString());
					soma += peso * digito;
				}
				int resto = soma % 11;
				// Remainders 0 and 1 give 11 and 10, which both become 0; for example, a sum of
				// 105 leaves a remainder of 6 and a check digit of 5.
				int dv = 11 - resto;
				if (dv == 0 || dv > 9)
				{
					return 0;
				}
				return dv;
			}
		}
		public static evento GerarEventoNFe(ClassesIndSinc.Structs.ParametrosEventoNFe parametrosEventoNFe)
		{
			string tpEvento = ((int)parametrosEventoNFe.TipoEvento).ToString();
			evento evento = new evento();
			evento.infEvento = new infEventoEnv();
			evento.infEvento.nSeqEvento = Conversions.ToString(parametrosEventoNFe.SeqEvento);
			evento.versao = parametrosEventoNFe.VersaoDados;
			// The Id joins "ID", the numeric event type, the key, and a sequence number padded to
			// two digits; type 110110 with sequence 1 yields "ID110110" followed by the key and
			// "01".
			evento.infEvento.Id = "ID" + tpEvento + parametrosEventoNFe.ChaveNFe + evento.infEvento.nSeqEvento.ToString().PadLeft(2, '0');
			evento.infEvento.cOrgao = parametrosEventoNFe.CodUF;
			evento.infEvento.tpAmb = parametrosEventoNFe.TipoAmbiente;
			evento.infEvento.CNPJ = parametrosEventoNFe.CnpjEmpresa;
			evento.infEvento.chNFe = parametrosEventoNFe.ChaveNFe;
			// The local time is written with its UTC offset, as in 2024-05-01T10:00:00-03:00.
			evento.infEvento.dhEvento = DateTime.Now.ToString("yyyy-MM-ddTHH:mm:sszzz");
			evento.infEvento.tpEvento = tpEvento;
			evento.infEvento.verEvento = parametrosEventoNFe.VersaoDados;
			evento.infEvento.detEvento.versao = parametrosEventoNFe.VersaoDados;
			evento.infEvento.detEvento.descEvento = parametrosEventoNFe.DescricaoEvento;
			evento.infEvento.detEvento.xCorrecao = null;
			evento.infEvento.detEvento.xCondUso = null;
			evento.infEvento.detEvento.nProt = null;
			evento.infEvento.detEvento.xJust = null;
			evento.infEvento.detEvento.xCorrecao = null;
			evento.infEvento.detEvento.xCondUso = null;
			return evento;
		}

		public static XmlDocument GerarLoteEventoNFe(XmlDocument xmlEventos, int numLote, string versaoDados)
		{
			envEvento envEvento = new envEvento();
			// The format pads the batch number to 15 digits, so 42 becomes "000000000000042".
			envEvento.idLote = numLote.ToString("000000000000000");
			envEvento.versao = versaoDados;
			// The event list is left null so the serialized envelope holds no event; the signed
			// event is then copied in from xmlEventos instead.
			envEvento.evento = null;
			XmlDocument xmlDocument = Serialize1(envEvento);
			// A node must be imported before it can be appended to a different document. Only
			// xmlEventos.FirstChild is taken, so that document must start with the event element
			// itself rather than an XML declaration.
			XmlNode xmlNode = xmlDocument.ImportNode(xmlEventos.FirstChild, true);
			xmlDocument.DocumentElement.AppendChild(xmlNode);
			return xmlDocument;
		}

		public static XmlDocument GeraXmlNFeProc(string versao, XmlDocument xmlAssinado, XmlDocument xmlProtocolo)
		{
			// The declarations are removed from the caller's own documents, since declarations
			// cannot appear inside the envelope built by concatenating the two documents.
			if (xmlAssinado.FirstChild is XmlDeclaration)
			{
				xmlAssinado.RemoveChild(xmlAssinado.FirstChild);
			}
			if (xmlProtocolo.FirstChild is XmlDeclaration)
			{
				xmlProtocolo.RemoveChild(xmlProtocolo.FirstChild);
			}
			string value = xmlAssinado.OuterXml + xmlProtocolo.OuterXml;
			System.Text.StringBuilder stringBuilder = new System.Text.StringBuilder();
			stringBuilder.Append("<?xml version=\"1.0\" encoding=\"UTF-8\"?>");
			stringBuilder.Append("<nfeProc versao =\"" + versao + "\" xmlns=\"http://www.portalfiscal.inf.br/nfe\">");
			stringBuilder.Append(value);
			stringBuilder.Append("</nfeProc>");
			XmlDocument xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(stringBuilder.ToString());
			// The ds and xsi prefixes are declared on the root after parsing; the inutilization
			// envelope below does not add them.
			xmlDocument.DocumentElement.SetAttribute("xmlns:ds", "http://www.w3.org/2000/09/xmldsig#");
			xmlDocument.DocumentElement.SetAttribute("xmlns:xsi", "http://www.w3.org/2001/XMLSchema-instance");
			return xmlDocument;
		}

		public static XmlDocument GeraXmlInutNFeProc(string versao, XmlDocument xmlAssinado, XmlDocument xmlProtocolo)
		{
			if (xmlAssinado.FirstChild is XmlDeclaration)
			{
				xmlAssinado.RemoveChild(xmlAssinado.FirstChild);
			}
			if (xmlProtocolo.FirstChild is XmlDeclaration)
			{
				xmlProtocolo.RemoveChild(xmlProtocolo.FirstChild);
			}
			string value = xmlAssinado.OuterXml + xmlProtocolo.OuterXml;
			System.Text.StringBuilder stringBuilder = new System.Text.StringBuilder();
			stringBuilder.Append("<?xml version=\"1.0\" encoding=\"UTF-8\"?>");
			stringBuilder.Append("<ProcInutNFe  versao =\"" + versao + "\" xmlns=\"http://www.portalfiscal.inf.br/nfe\">");
			stringBuilder.Append(value);
			stringBuilder.Append("</ProcInutNFe>");
			XmlDocument xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(stringBuilder.ToString());
			return xmlDocument;
		}

		public static string RemoveNamespaces(string xml)
		{
			// The pattern matches default and prefixed xmlns attributes and xsi-prefixed
			// attributes such as xsi:schemaLocation, and only those with double-quoted values. The
			// whitespace before each match remains, so <a xmlns="u" b="1"> becomes <a  b="1">.
			string pattern = "xmlns(:\\w+)?=\"([^\"]+)\"|xsi(:\\w+)?=\"([^\"]+)\"";
			string result = System.Text.RegularExpressions.Regex.Replace(xml, pattern, "");
			return result;
		}

		public static string DecompressGZip(string textBase64)
		{
			byte[] bytes = Convert.FromBase64String(textBase64);
			byte[] descompactados;
			using (MemoryStream memoryStream = new MemoryStream())
			{
				memoryStream.Write(bytes, 0, bytes.Length);
				// With leaveOpen set to true, disposing the gzip stream does not close
				// memoryStream; the stream is rewound so that decompression reads from its first
				// byte.
				using (GZipStream gZipStream = new GZipStream(memoryStream, CompressionMode.Decompress, true))
				{
					memoryStream.Position = 0L;
					descompactados = ToByteArray(gZipStream);
				}
			}
			return System.Text.Encoding.UTF8.GetString(descompactados);
		}
		public static string DecompressGZip(byte[] bytes)
        {
            byte[] descompactados;
            using (MemoryStream memoryStream = new MemoryStream())
            {
                memoryStream.Write(bytes, 0, bytes.Length);
                using (GZipStream gZipStream = new GZipStream(memoryStream, CompressionMode.Decompress, true))
                {
                    memoryStream.Position = 0L;
                    descompactados = ToByteArray(gZipStream);
                }
            }
            return System.Text.Encoding.UTF8.GetString(descompactados);
        }
		public static string CompresGZip(string texto)
        {
            byte[] bytes = System.Text.Encoding.UTF8.GetBytes(texto);
			byte[] compactados;
			using (MemoryStream memoryStream = new MemoryStream())
			{
				// The gzip stream has to be disposed before memoryStream is read, because that is
				// when the remaining compressed data and the gzip trailer are written; leaveOpen
				// keeps memoryStream usable afterward.
				using (GZipStream gZipStream = new GZipStream(memoryStream, CompressionMode.Compress, true))
				{
					gZipStream.Write(bytes, 0, bytes.Length);
				}
				memoryStream.Position = 0L;
				compactados = ToByteArray(memoryStream);
			}
			return Convert.ToBase64String(compactados);
		}

		public static byte[] ToByteArray(Stream stream)
		{
			checked
			{
				List<byte> list = new List<byte>();
				byte[] buffer = new byte[131072];
				int lidos;
				// The loop reads from the stream's current position in 128 KiB chunks until Read
				// returns 0, so an empty stream gives an empty array.
				while ((lidos = stream.Read(buffer, 0, buffer.Length)) > 0)
				{
					for (int i = 0; i < lidos; i++)
					{
						list.Add(buffer[i]);
					}
				}
				return list.ToArray();
			}
		}

	}
}
