/*
 * Integration tests that run every job against the server named by UrlServidorSefaz, in
 * homologation for PA, whose code is 15. The helpers build a fresh key and number, sign with the
 * certificate looked up by Serie, and authorise. Tests that cancel, correct, manifest, download or
 * list documents first call Autorizada to get an authorised key. The only state shared between
 * tests is the counter numero, which is advanced with Interlocked so that every document or voided
 * range gets numbers no other test has taken.
 */
using System;
using System.Globalization;
using System.Linq;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using System.Xml;
using NFeLib.ClassesIndSinc;
using NFeLib.NFE.ProcessosIndSinc;
using NFeLib.NFE.Servicos;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.WebServicesIndSinc;
using Xunit;
using static NFeLib.ClassesIndSinc.Structs;

namespace NFeLib.Tests
{
    /// <summary>
    /// Each job of the library against the tax-authority stand-in (stubs/SefazServer on
    /// 127.0.0.1:5080, reached through the UrlServidorSefaz setting of App.config), signed with the
    /// test certificate of stubs/certs.sh. Run under xvfb-run: the tests close any message box that
    /// a job shows.
    /// </summary>
    public class NFeLibTests
    {
        /// <summary>
        /// Trimmed and searched in the current user's My store; if no certificate matches, an
        /// exception is thrown.
        /// </summary>
        const string Serie = "54524F0000000001";     // the test certificate
        const string Cnpj = "11222333000181";        // its company
        const string Outro = "44555666000190";       // a supplier whose documents are addressed to Cnpj
        /// <summary>
        /// Ticks count 100 ns steps, so Ticks / 100000 counts 10 ms steps. Taking % 800000000 and
        /// adding 1 gives a start from 1 to 800000000. That start fits the nine digits of nNF and
        /// differs from run to run, so a new run does not reuse numbers an earlier run already
        /// sent.
        /// </summary>
        static long numero = DateTime.Now.Ticks / 100000 % 800000000 + 1;

        public NFeLibTests()
        {
            // xUnit builds a new instance for each test, so every test starts in pt-BR, where the
            // comma is the decimal separator. The library must still write and read the layout's
            // decimal points; the en-US test changes the culture only for its own run.
            Thread.CurrentThread.CurrentCulture = new CultureInfo("pt-BR");
        }

        /// <summary>
        /// Expression-bodied, so the store is searched again on each read.
        /// </summary>
        static X509Certificate2 Cert => CertificadoDigital1.SelecionarCertificado1(Serie);

        /// <summary>
        /// Emission type 1, state PA, environment 2 and model 65 unless one is given. With
        /// UrlServidorSefaz set, ConfigServico returns that server's address followed by the
        /// service name and .asmx.
        /// </summary>
        static ConfigWsUrls Config(TipoServico servico, string mod = "65") => ConfigWsUrls.ConfigServico("1", "PA", "2", mod, servico);

        /// <summary>A signed NF-e/NFC-e of emit (to dest, when given) with a new number of series 1.</summary>
        static XmlDocument NotaAssinada(string mod, string emit, string dest, out string chave)
        {
            long nNF = Interlocked.Increment(ref numero);
            // The key's parts have 2+4+14+2+3+9+1+8 = 43 digits. For example, nNF 1234 becomes
            // 000001234. The "15", series 001 and "12345678" repeat the cUF, serie and cNF written
            // below.
            string chave43 = "15" + DateTime.Now.ToString("yyMM") + emit + mod + "001" + nNF.ToString("D9") + "1" + "12345678";
            // The mod-11 check digit makes a 44-character key; chave[43] below is that digit,
            // written as cDV.
            chave = chave43 + Funcoes1.CalculaDVModulo11(chave43);
            var xml = new XmlDocument();
            // Id is "NFe" plus the key, because Assinar builds its reference as "#" plus this Id.
            xml.LoadXml("<NFe xmlns=\"http://www.portalfiscal.inf.br/nfe\"><infNFe versao=\"4.00\" Id=\"NFe" + chave + "\">" +
                "<ide><cUF>15</cUF><cNF>12345678</cNF><natOp>VENDA</natOp><mod>" + mod + "</mod><serie>1</serie><nNF>" + nNF + "</nNF>" +
                "<dhEmi>" + DateTime.Now.ToString("yyyy-MM-ddTHH:mm:sszzz") + "</dhEmi><tpNF>1</tpNF><idDest>1</idDest><cMunFG>1501402</cMunFG>" +
                "<tpImp>4</tpImp><tpEmis>1</tpEmis><cDV>" + chave[43] + "</cDV><tpAmb>2</tpAmb><finNFe>1</finNFe><indFinal>1</indFinal>" +
                "<indPres>1</indPres><procEmi>0</procEmi><verProc>1.0</verProc></ide>" +
                "<emit><CNPJ>" + emit + "</CNPJ><xNome>EMPRESA TESTE LTDA</xNome><enderEmit><xLgr>RUA A</xLgr><nro>1</nro><xBairro>CENTRO</xBairro>" +
                "<cMun>1501402</cMun><xMun>BELEM</xMun><UF>PA</UF><CEP>66000000</CEP></enderEmit><IE>151234567</IE><CRT>1</CRT></emit>" +
                (dest == null ? "" : "<dest><CNPJ>" + dest + "</CNPJ><xNome>CLIENTE</xNome><indIEDest>9</indIEDest></dest>") +
                "<total><ICMSTot><vICMS>0.00</vICMS><vNF>10.00</vNF></ICMSTot></total></infNFe></NFe>");
            // Assinar returns a new document with Signature appended after infNFe inside NFe.
            return CertificadoDigital1.Assinar(xml, "infNFe", Cert);
        }

        static NFeAutorizacaoIndSic Autorizar(string indSinc, XmlDocument nota, string mod = "65")
        {
            // indSinc "1" asks for synchronous processing, with the protocol in the first answer;
            // "0" returns a receipt number to query later, as Autorizacao_PorRecibo does.
            var aut = new NFeAutorizacaoIndSic(indSinc)
            {
                CertificadoDigital = Cert,
                ConfigServico = ConfigWsUrls.ConfigServico("1", "PA", "2", mod, TipoServico.Autorizacao),
                XmlDocAssinado = nota,
                Timeout = 60000
            };
            aut.EnviarSefaz();
            return aut;
        }

        /// <summary>Authorises a new document and returns its protocol number.</summary>
        static string Autorizada(string mod, string emit, string dest, out string chave)
        {
            var aut = Autorizar("1", NotaAssinada(mod, emit, dest, out chave), mod);
            // Fails at once unless the document was authorised, so the callers' cancel, correction
            // and query steps always start from an authorised key.
            Assert.Equal(100, aut.RetornoSefaz.protNFe.infProt.cStat);
            return aut.RetornoSefaz.protNFe.infProt.nProt;
        }

        /// <summary>Runs a job that shows message boxes, closing each as it opens.</summary>
        static void FechandoCaixas(Action job)
        {
            // A Windows Forms timer raises Tick on the creating thread only while that thread
            // pumps messages, as a modal dialog's loop does.
            var timer = new System.Windows.Forms.Timer { Interval = 50 };
            // ToArray copies the list first, because closing a form removes it from
            // Application.OpenForms during the loop.
            timer.Tick += (s, e) => { foreach (Form f in Application.OpenForms.Cast<Form>().ToArray()) f.Close(); };
            timer.Start();
            // The finally block stops the timer even when the job throws, so it does not keep
            // closing forms in later tests.
            try { job(); }
            finally { timer.Stop(); timer.Dispose(); }
        }

        /// <summary>
        /// SeqEvento 1 is enough because each test's key is new, so this is the first event for it.
        /// cnpj is the event's author: the issuer for a cancellation, the recipient Cnpj for a
        /// manifestation.
        /// </summary>
        static ParametrosEventoNFe Evento(TipoEvento tipo, string chave, string cnpj) => new ParametrosEventoNFe
        {
            SeqEvento = 1, ChaveNFe = chave, UF = "PA", CodUF = "15", CnpjEmpresa = cnpj, TipoAmbiente = "2",
            VersaoDados = "1.00", TipoEvento = tipo, SerieCertDigital = Serie
        };

        /// <summary>
        /// Series 2 of the current two-digit year. The justification is long enough for the schema,
        /// unlike the short xJust in Evento_ForaDoSchema_NaoEnvia.
        /// </summary>
        static ParametrosInutilizacaoNFe Faixa(long ini, long fim) => new ParametrosInutilizacaoNFe
        {
            UF = "PA", CodUF = "15", TipoAmbiente = "2", CnpjEmpresa = Cnpj, Ano = DateTime.Now.ToString("yy"), SerieNF = "2",
            NumNFIni = ini.ToString(), NumNFFin = fim.ToString(), Justificativa = "Numeracao pulada por falha do sistema",
            VersaoDados = "4.00", SerieCertDigital = Serie
        };

        [Fact]
        public void StatusServico_EmOperacao()
        {
            var status = new NFeStatusServico { CertificadoDigital = Cert, ConfigServico = Config(TipoServico.NfeStatusServico) };
            status.EnviarSefaz();
            // 107 is the answer the test requires for a service in operation.
            Assert.Equal(107, status.RetornoSefaz.cStat);
            Assert.Equal("15", status.RetornoSefaz.cUF);
        }

        [Fact]
        public void Autorizacao_Sincrona_DaNfeProc()
        {
            var aut = Autorizar("1", NotaAssinada("65", Cnpj, null, out var chave));
            // 104 is the batch status for a processed batch; the document's own status is checked
            // on the next line.
            Assert.Equal(104, aut.RetornoSefaz.cStat);
            Assert.Equal(100, aut.RetornoSefaz.protNFe.infProt.cStat);
            var proc = aut.XmlNFeProcessada.DocumentElement;
            Assert.Equal("nfeProc", proc.LocalName);
            // nfeProc must hold exactly the signed NFe and then its protNFe, in that order.
            Assert.Equal(new[] { "NFe", "protNFe" }, proc.ChildNodes.Cast<XmlNode>().Select(n => n.LocalName));
            Assert.Equal(chave, proc["protNFe"]["infProt"]["chNFe"].InnerText);
        }

        [Fact]
        public void Autorizacao_PorRecibo()
        {
            var aut = Autorizar("0", NotaAssinada("55", Cnpj, null, out var chave), "55");
            // With indSinc "0", the first answer carries only the receipt in infRec, which the
            // second request uses.
            Assert.Equal(103, aut.RetornoSefaz.cStat);
            var ret = new NFeRetAutorizacao(aut.RetornoSefaz.infRec.nRec)
            {
                CertificadoDigital = Cert, ConfigServico = Config(TipoServico.NFeRetAutorizacao, "55")
            };
            ret.EnviarSefaz();
            Assert.Equal(104, ret.RetornoSefaz.cStat);
            // Single() also asserts that the receipt's answer holds exactly one protNFe.
            Assert.Equal(chave, ret.RetornoSefaz.protNFe.Single().infProt.chNFe);
            Assert.Equal(100, ret.RetornoSefaz.protNFe.Single().infProt.cStat);
        }

        [Fact]
        public void ConsultaProtocolo()
        {
            string nProt = Autorizada("65", Cnpj, null, out var chave);
            var consulta = new ProtocoloNFe1(Serie, "2", chave, "15", "PA");
            consulta.EnviarSefaz();
            // GetErros is empty on success, so the job's errors appear in the assertion message
            // when it fails.
            Assert.Equal("", consulta.GetErros);
            Assert.Equal(100, consulta.GetRetConsSitNFe.cStat);
            Assert.Equal(nProt, consulta.GetXmlProtocoloNFe.DocumentElement["infProt"]["nProt"].InnerText);
        }

        [Fact]
        public void ConsultaCadastro()
        {
            // An NF-e of Cnpj is authorised first; the query then expects status 111 with infCad
            // carrying the same CNPJ.
            Autorizada("55", Cnpj, null, out _);
            var cad = new NFeConsultaCadastro("PA", Cnpj, Enus.TypeDoc.CNPJ)
            {
                CertificadoDigital = Cert, ConfigServico = Config(TipoServico.NfeConsultaCadastro, "55")
            };
            cad.EnviarSefaz();
            Assert.Equal(111, cad.RetornoSefaz.infCons.cStat);
            Assert.Equal(Cnpj, cad.RetornoSefaz.infCons.infCad.CNPJ);
        }

        [Fact]
        public void Inutilizacao_NFe()
        {
            // Add returns the counter after it has grown by 2, so the range is both new numbers.
            // For example, 500 becomes 502, ini is 501 and the range is 501 to 502.
            long ini = Interlocked.Add(ref numero, 2) - 1;
            var inut = new InutilizacaoNFe(Faixa(ini, ini + 1));
            FechandoCaixas(inut.EnviarSefaz);
            Assert.Equal("", inut.GetErros);
            Assert.Equal(102, inut.GetRetInutNFe.infInut.cStat);
            Assert.Equal("ProcInutNFe", inut.GetXmlProcInut.DocumentElement.LocalName);

            // Voiding the same range again must fail, and the server's message reaches GetErros.
            var outraVez = new InutilizacaoNFe(Faixa(ini, ini + 1));
            outraVez.EnviarSefaz();
            Assert.Contains("já está inutilizada", outraVez.GetErros);
        }

        [Fact]
        public void Inutilizacao_NFCe()
        {
            long ini = Interlocked.Increment(ref numero);
            // Voids a single new number of model 65, confirmed by mod in the answer.
            var inut = new InutilizacaoNFCe1(Faixa(ini, ini));
            FechandoCaixas(inut.EnviarSefaz);
            Assert.Equal("", inut.GetErros);
            Assert.Equal(102, inut.GetRetInutNFe.infInut.cStat);
            Assert.Equal("65", inut.GetRetInutNFe.infInut.mod);

            var outraVez = new InutilizacaoNFCe1(Faixa(ini, ini));
            outraVez.EnviarSefaz();
            Assert.Contains("já está inutilizada", outraVez.GetErros);
        }

        [Fact]
        public void Evento_Cancelamento()
        {
            string nProt = Autorizada("55", Cnpj, null, out var chave);
            var p = Evento(TipoEvento.CancelamentoNFe, chave, Cnpj);
            p.DescricaoEvento = "Cancelamento";
            // A cancellation needs the authorisation protocol that Autorizada returned.
            p.NumProtAutNFe = nProt;
            p.MotivoCancNFe = "Venda desfeita pelo cliente";
            var eventos = new EventosNFe(p);
            eventos.CancelamentoNFe();
            Assert.Equal("", eventos.GetErros);
            // 135 is the event status the test requires, read from the first retEvento of the
            // batch answer.
            Assert.Equal(135, eventos.GetRetEnvioEvento.retEvento[0].infEvento.cStat);
            Assert.Equal("procEventoNFe", eventos.GetXmlProcEvento.DocumentElement.LocalName);
        }

        [Fact]
        public void Evento_ForaDoSchema_NaoEnvia()
        {
            string nProt = Autorizada("55", Cnpj, null, out var chave);
            var p = Evento(TipoEvento.CancelamentoNFe, chave, Cnpj);
            p.DescricaoEvento = "Cancelamento";
            p.NumProtAutNFe = nProt;
            // "Desistiu" is shorter than the schema accepts for xJust. Validation therefore fails,
            // the error names xJust, and nothing is sent, so GetRetEnvioEvento stays null.
            p.MotivoCancNFe = "Desistiu";
            var eventos = new EventosNFe(p);
            eventos.CancelamentoNFe();
            Assert.Contains("xJust", eventos.GetErros);
            Assert.Null(eventos.GetRetEnvioEvento);
        }

        [Fact]
        public void Evento_CartaCorrecao()
        {
            Autorizada("55", Cnpj, null, out var chave);
            var p = Evento(TipoEvento.CartaCorrecao, chave, Cnpj);
            p.DescricaoEvento = "Carta de Correcao";
            p.TextoCorrecaoCCe = "Endereco de entrega: Rua B, 2";
            var eventos = new EventosNFe(p);
            eventos.CCeNFe();
            Assert.Equal("", eventos.GetErros);
            Assert.Equal(135, eventos.GetRetEnvioEvento.retEvento[0].infEvento.cStat);
        }

        [Fact]
        public void Evento_ManifestacaoDestinatario()
        {
            // Issued by Outro to Cnpj, so that Cnpj, as the recipient, can author the
            // manifestation.
            Autorizada("55", Outro, Cnpj, out var chave);
            var eventos = new EventosNFe(Evento(TipoEvento.ConfirmacaoOperacao, chave, Cnpj));
            eventos.ManifestacaoDestinatario();
            Assert.Equal("", eventos.GetErros);
            Assert.Equal(135, eventos.GetRetEnvioEvento.retEvento[0].infEvento.cStat);
            Assert.Equal("Confirmação da Operação", eventos.GetRetEnvioEvento.retEvento[0].infEvento.xEvento);
        }

        [Fact]
        public void DownloadXmlNFe_DepoisDaCiencia()
        {
            // A document addressed to Cnpj, which the download job then asks for by its key.
            Autorizada("55", Outro, Cnpj, out var chave);
            var download = new DownloadXmlNFe(new ParametrosDownloadNFe
            {
                ChaveNFe = chave, UF = "PA", CodUF = "15", CnpjEmpresa = Cnpj, TipoAmbiente = "2", VersaoDados = "1.00", SerieCertDigital = Serie
            }, "1.01");
            download.EnviarSefaz();
            Assert.Equal("", download.GetErros);
            Assert.Equal("nfeProc", download.GetXmlProcNFe.DocumentElement.LocalName);
            Assert.Contains(chave, download.GetXmlProcNFe.OuterXml);
        }

        [Fact]
        public void NotasDestinadas_ListaAsNotasDaEmpresa()
        {
            Autorizada("55", Outro, Cnpj, out var chave);
            var notas = new NotasDestinadasEmpresa1("0", Cnpj, "15", "2", "1.01", Serie);
            FechandoCaixas(notas.EnviarSefaz);
            Assert.Equal("", notas.GetErros);
            // Single with the key also asserts that the list holds exactly one entry for this
            // document.
            var nota = notas.GetRetNFeDestinadas.Single(n => n.chNFe == chave);
            Assert.Equal(Outro, nota.CNPJ);
            Assert.Equal(10.00m, nota.vNF);
        }

        [Fact]
        public void NotasDestinadas_EmCulturaDeMesPrimeiroEPontoDecimal()
        {
            Autorizada("55", Outro, Cnpj, out var chave);
            // The ciência event comes first, so the listing returns a second entry for this key.
            new EventosNFe(Evento(TipoEvento.CienciaOperacao, chave, Cnpj)).ManifestacaoDestinatario();
            // Month-first dates and a decimal point: reading the answer with this culture would
            // swap day and month or misread 10.00, which the assertions below would catch.
            Thread.CurrentThread.CurrentCulture = new CultureInfo("en-US");
            var notas = new NotasDestinadasEmpresa1("0", Cnpj, "15", "2", "1.01", Serie);
            notas.EnviarSefaz();
            Assert.Equal("", notas.GetErros);
            var daNota = notas.GetRetNFeDestinadas.Where(n => n.chNFe == chave).ToList();
            Assert.Equal(2, daNota.Count);   // its summary and, after the ciência, the whole document
            Assert.All(daNota, n => Assert.Equal(10.00m, n.vNF));
            // Both dates of an entry must fall on the same day, since the document and its receipt
            // are from the same run.
            Assert.All(daNota, n => Assert.Equal(n.dhRecbto.Date, n.dEmi.Date));
        }

        [Fact]
        public void QRCode_AcrescentaInfNFeSupl()
        {
            var nota = NotaAssinada("65", Cnpj, null, out var chave);
            // Changes nota in place, adding infNFeSupl to the signed document.
            new QRCode().GerarQRCodeXml("CSC0123456789", "000001", nota);

            // infNFeSupl goes between infNFe and Signature, not after Signature.
            Assert.Equal(new[] { "infNFe", "infNFeSupl", "Signature" }, nota.DocumentElement.ChildNodes.Cast<XmlNode>().Select(n => n.LocalName));
            string p = chave + "|2|2|1";
            // The expected hash is SHA-1 of the parameter string with the CSC appended, written as
            // uppercase hex.
            string hash = string.Concat(SHA1.Create().ComputeHash(Encoding.ASCII.GetBytes(p + "CSC0123456789")).Select(b => b.ToString("X2")));
            var supl = nota.DocumentElement["infNFeSupl"];
            // PA's QR-Code address from EnderecoConsultaPublicaNfce, followed by ?p= and the
            // parameters joined to the hash by "|".
            Assert.Equal("https://appnfc.sefa.pa.gov.br/portal/view/consultas/nfce/consultanfce.seam?p=" + p + "|" + hash, supl["qrCode"].InnerText);
            Assert.Equal("https://appnfc.sefa.pa.gov.br/portal/view/consultas/nfce/", supl["urlChave"].InnerText);
        }
    }
}
