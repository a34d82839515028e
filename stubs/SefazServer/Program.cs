// Stand-in for the tax authority's NF-e/NFC-e SOAP web services (SEFAZ), for tests and local runs only.
// Listens on http://127.0.0.1:5080/ (plain HTTP); any path works, the callers use /ws/<Servico>.asmx
// (NFeStatusServico4, NFeAutorizacao4, NFeRetAutorizacao4, NFeConsultaProtocolo4, NFeInutilizacao4,
// NFeRecepcaoEvento4, CadConsultaCadastro4, NFeDistribuicaoDFe, NFeDownloadNF).
// Usage: dotnet SefazServer.dll [port=5080] [batch processing time in ms=0]
//
// The request is read from the SOAP 1.2 (or 1.1) body: the first element in the NF-e namespace is the
// message, whatever wraps it (nfeDadosMsg, or an element named after the operation). The answer is put
// in <nfeResultMsg> when the body held <nfeDadosMsg>, else in <{op}Response><{op}Result> for a body
// element {op}; both in the namespace of the request's body element.
//
// It does the work from the request and keeps, in memory while it runs, the documents it authorised,
// their events, the voided ranges, the batches by receipt and a distribution (NSU) list. It checks the
// access key (check digit and its fields) and the XML signature (SignedXml over the element with the Id).
// cStat answered: 107 in operation; 100 authorised, 101 cancelled; 103 batch received, 104 processed,
// 105 in processing, 106 not found; 102 range voided; 128 event batch processed, 135 event registered;
// 111 registry found; 138/137 documents found/none; 139/140 download; rejections: 204/539 duplicate,
// 206 number voided, 217 not found, 218 already cancelled, 222 protocol differs, 225 schema,
// 236/253 check digit, 241 number used, 256 range already voided, 259 not registered, 290/291 certificate,
// 297 signature differs, 298 signature missing or not over the Id, 452 synchronous batch of many,
// 491 event type, 502 key/Id not matching its fields, 573 duplicate event, 574 event author,
// 633 no recipient's response, 641 not available to the requester, 653 cancelled.
using System.IO.Compression;
using System.Net;
using System.Security.Cryptography.X509Certificates;
using System.Security.Cryptography.Xml;
using System.Text;
using System.Xml;
using System.Xml.Linq;

namespace SefazServer;

static class Program
{
    static void Main(string[] args)
    {
        int porta = args.Length > 0 ? int.Parse(args[0]) : 5080;
        var sefaz = new Sefaz { Demora = TimeSpan.FromMilliseconds(args.Length > 1 ? int.Parse(args[1]) : 0) };
        var http = new HttpListener();
        http.Prefixes.Add($"http://127.0.0.1:{porta}/");
        http.Start();
        Console.WriteLine($"SefazServer on http://127.0.0.1:{porta}/ws/<Servico>.asmx");
        while (true)
        {
            var ctx = http.GetContext();
            try { Atender(ctx, sefaz); }
            catch (Exception ex) { Console.WriteLine(ex); }
            finally { ctx.Response.Close(); }
        }
    }

    static void Atender(HttpListenerContext ctx, Sefaz sefaz)
    {
        string soapNs = "http://www.w3.org/2003/05/soap-envelope";
        int status = 200;
        XElement corpo;
        try
        {
            if (ctx.Request.HttpMethod != "POST") throw new Falha("Use POST with a SOAP envelope");
            var doc = new XmlDocument { PreserveWhitespace = true };
            using (var sr = new StreamReader(ctx.Request.InputStream, Encoding.UTF8)) doc.LoadXml(sr.ReadToEnd());
            var env = doc.DocumentElement;
            if (env.LocalName != "Envelope") throw new Falha("No SOAP envelope");
            soapNs = env.NamespaceURI;
            var body = env.ChildNodes.OfType<XmlElement>().FirstOrDefault(e => e.LocalName == "Body") ?? throw new Falha("No SOAP body");
            var topo = body.ChildNodes.OfType<XmlElement>().FirstOrDefault() ?? throw new Falha("Empty SOAP body");
            var msg = (topo.NamespaceURI == Sefaz.NS ? topo : topo.GetElementsByTagName("*").OfType<XmlElement>().FirstOrDefault(e => e.NamespaceURI == Sefaz.NS))
                ?? throw new Falha("No element of the NF-e namespace in the SOAP body");
            Console.WriteLine($"{DateTime.Now:HH:mm:ss} {ctx.Request.Url.AbsolutePath} {msg.LocalName}");
            XElement ret;
            lock (sefaz) ret = sefaz.Processar(msg);
            XNamespace wsdl = topo.NamespaceURI == Sefaz.NS ? ("http://www.portalfiscal.inf.br/nfe/wsdl/" + Path.GetFileNameWithoutExtension(ctx.Request.Url.AbsolutePath)) : topo.NamespaceURI;
            corpo = topo.LocalName == "nfeDadosMsg" || topo.NamespaceURI == Sefaz.NS
                ? new XElement(wsdl + "nfeResultMsg", ret)
                : new XElement(wsdl + (topo.LocalName + "Response"), new XElement(wsdl + (topo.LocalName + "Result"), ret));
        }
        catch (Exception ex)
        {
            status = 500;
            if (ex is not (Falha or XmlException)) Console.WriteLine(ex);
            XNamespace s = soapNs;
            corpo = soapNs == "http://schemas.xmlsoap.org/soap/envelope/"
                ? new XElement(s + "Fault", new XElement("faultcode", "soap:Client"), new XElement("faultstring", ex.Message))
                : new XElement(s + "Fault", new XElement(s + "Code", new XElement(s + "Value", ex is Falha or XmlException ? "soap:Sender" : "soap:Receiver")), new XElement(s + "Reason", new XElement(s + "Text", new XAttribute(XNamespace.Xml + "lang", "en"), ex.Message)));
        }
        XNamespace sn = soapNs;
        var resposta = new XElement(sn + "Envelope", new XAttribute(XNamespace.Xmlns + "soap", soapNs),
            new XAttribute(XNamespace.Xmlns + "xsi", "http://www.w3.org/2001/XMLSchema-instance"),
            new XAttribute(XNamespace.Xmlns + "xsd", "http://www.w3.org/2001/XMLSchema"),
            new XElement(sn + "Body", corpo));
        var bytes = Encoding.UTF8.GetBytes("<?xml version=\"1.0\" encoding=\"utf-8\"?>" + resposta.ToString(SaveOptions.DisableFormatting));
        ctx.Response.StatusCode = status;
        ctx.Response.ContentType = (soapNs == "http://schemas.xmlsoap.org/soap/envelope/" ? "text/xml" : "application/soap+xml") + "; charset=utf-8";
        ctx.Response.ContentLength64 = bytes.Length;
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
    }
}

/// <summary>A request that is no SOAP message of this service: answered with a SOAP fault.</summary>
class Falha(string msg) : Exception(msg);

class Nota
{
    public string Chave, Xml, Emit, Dest, Mod, NProt, DigVal, DhRecbto, TpAmb;
    public long Serie, NNF;
    public XElement Prot, InfNFe;
    public bool Cancelada;
    public List<Evento> Eventos = new();
}

class Evento
{
    public string TpEvento, NSeq, Autor, Xml;
    public XElement Ret;
}

class Lote
{
    public string CUF, TpAmb;
    public DateTime Pronto;
    public List<XElement> Prots;
}

record Inut(string Cnpj, string Mod, long Serie, long Ini, long Fim);

/// <summary>One entry of the distribution list: a summary, a full document or an event, for one party.</summary>
record ItemDFe(long Nsu, string Interessado, Nota Nota, string Tipo, Evento Evento);

class Sefaz
{
    public const string NS = "http://www.portalfiscal.inf.br/nfe";
    static readonly XNamespace N = NS;
    const string VerAplic = "SefazServer_1.0";
    public TimeSpan Demora;
    readonly Dictionary<string, Nota> notas = new();
    readonly Dictionary<string, Lote> lotes = new();
    readonly List<Inut> inutilizadas = new();
    readonly List<ItemDFe> dfe = new();
    long seqProt, seqRec, seqNsu;

    static readonly Dictionary<int, string> Motivos = new()
    {
        [290] = "Rejeição: Certificado Assinatura inválido",
        [291] = "Rejeição: Certificado Assinatura Data Validade",
        [297] = "Rejeição: Assinatura difere do calculado",
        [298] = "Rejeição: Assinatura difere do padrão do Sistema",
    };

    public XElement Processar(XmlElement msg) => msg.LocalName switch
    {
        "consStatServ" => Status(X(msg)),
        "enviNFe" => Autorizacao(msg),
        "consReciNFe" => RetAutorizacao(X(msg)),
        "consSitNFe" => ConsultaProtocolo(X(msg)),
        "inutNFe" => Inutilizacao(msg),
        "envEvento" => RecepcaoEvento(msg),
        "ConsCad" => ConsultaCadastro(X(msg)),
        "distDFeInt" => Distribuicao(X(msg)),
        "downloadNFe" => Download(X(msg)),
        _ => throw new Falha("Message not served: " + msg.LocalName),
    };

    // ---- helpers
    static XElement X(XmlElement e) => XElement.Parse(e.OuterXml);
    static XElement E(string nome, object valor) => valor == null ? null : new XElement(N + nome, valor);
    static string V(XElement e, string nome) => e?.Element(N + nome)?.Value;
    static string D(XElement e, string nome) => e?.Descendants(N + nome).FirstOrDefault()?.Value;
    static long L(string s) => long.TryParse(s, out var v) ? v : -1;
    static string Agora() => DateTimeOffset.Now.ToString("yyyy-MM-ddTHH:mm:sszzz");
    string NovoProt(string cUF) => $"1{(cUF ?? "91").PadLeft(2, '0')}{DateTime.Now:yy}{++seqProt:D10}";

    /// <summary>Modulo 11 over the first 43 digits, weights 2..9 from the right; 10 and 11 give 0.</summary>
    public static bool ChaveValida(string k)
    {
        if (k == null || k.Length != 44 || !k.All(char.IsAsciiDigit)) return false;
        int soma = 0, peso = 2;
        for (int i = 42; i >= 0; i--) { soma += (k[i] - '0') * peso; peso = peso == 9 ? 2 : peso + 1; }
        int dv = 11 - soma % 11;
        return (dv >= 10 ? 0 : dv) == k[43] - '0';
    }

    /// <summary>
    /// Checks the enveloped signature whose sibling holds the element with this Id: one reference to
    /// "#Id", the X509 certificate in KeyInfo, SignedXml.CheckSignature, the certificate's dates.
    /// Tried on the element alone and then within the message (the signer may have signed it there).
    /// Returns 0 or the rejection cStat; digVal gets the reference's DigestValue.
    /// </summary>
    static int Assinatura(string id, out string digVal, params XmlElement[] contextos)
    {
        digVal = null;
        int res = 298;
        foreach (var contexto in contextos)
        {
            var doc = new XmlDocument { PreserveWhitespace = true };
            doc.LoadXml(contexto.OuterXml);
            var sig = doc.GetElementsByTagName("Signature", SignedXml.XmlDsigNamespaceUrl).OfType<XmlElement>()
                .FirstOrDefault(s => s.ParentNode.ChildNodes.OfType<XmlElement>().Any(c => c.GetAttribute("Id") == id));
            if (sig == null) continue;
            var sx = new SignedXml(doc);
            try { sx.LoadXml(sig); } catch { continue; }
            if (sx.SignedInfo.References.Count != 1 || ((Reference)sx.SignedInfo.References[0]).Uri != "#" + id) continue;
            var cert = sx.KeyInfo.OfType<KeyInfoX509Data>().SelectMany(d => d.Certificates.Cast<X509Certificate2>()).FirstOrDefault();
            if (cert == null) { res = 290; continue; }
            bool ok;
            try { ok = sx.CheckSignature(cert, true); } catch { ok = false; }
            if (!ok) { res = 297; continue; }
            if (DateTime.Now < cert.NotBefore || DateTime.Now > cert.NotAfter) return 291;
            digVal = Convert.ToBase64String(((Reference)sx.SignedInfo.References[0]).DigestValue);
            return 0;
        }
        return res;
    }

    // ---- NFeStatusServico4
    XElement Status(XElement x) => new(N + "retConsStatServ", new XAttribute("versao", (string)x.Attribute("versao") ?? "4.00"),
        E("tpAmb", V(x, "tpAmb")), E("verAplic", VerAplic), E("cStat", "107"), E("xMotivo", "Serviço em Operação"),
        E("cUF", V(x, "cUF")), E("dhRecbto", Agora()), E("tMed", "1"));

    // ---- NFeAutorizacao4
    XElement Autorizacao(XmlElement msg)
    {
        var x = X(msg);
        string versao = (string)x.Attribute("versao") ?? "4.00", indSinc = V(x, "indSinc") ?? "0";
        var nfes = msg.ChildNodes.OfType<XmlElement>().Where(e => e.LocalName == "NFe" && e.NamespaceURI == NS).ToList();
        var ide = nfes.Count > 0 ? X(nfes[0]).Descendants(N + "ide").FirstOrDefault() : null;
        string cUF = V(ide, "cUF"), tpAmb = V(ide, "tpAmb");
        XElement Ret(string cStat, string xMotivo, params object[] resto) => new(N + "retEnviNFe", new XAttribute("versao", versao),
            E("tpAmb", tpAmb), E("verAplic", VerAplic), E("cStat", cStat), E("xMotivo", xMotivo), E("cUF", cUF), E("dhRecbto", Agora()), resto);
        if (nfes.Count == 0 || nfes.Count > 50 || V(x, "idLote") == null)
            return Ret("225", "Rejeição: Falha no Schema XML do lote de NFe");
        if (indSinc == "1" && nfes.Count > 1)
            return Ret("452", "Rejeição: Solicitada resposta síncrona para Lote com mais de uma NF-e (indSinc=1)");
        var prots = nfes.Select(n => Autorizar(n, msg, versao)).ToList();
        if (indSinc == "1") return Ret("104", "Lote processado", prots);
        string nRec = $"{(cUF ?? "91").PadLeft(2, '0')}{DateTime.Now:yy}0{++seqRec:D10}";
        lotes[nRec] = new Lote { CUF = cUF, TpAmb = tpAmb, Prots = prots, Pronto = DateTime.Now + Demora };
        return Ret("103", "Lote recebido com sucesso", new XElement(N + "infRec", E("nRec", nRec), E("tMed", Math.Max(1, (int)Demora.TotalSeconds))));
    }

    XElement Autorizar(XmlElement nfe, XmlElement lote, string versao)
    {
        var inf = X(nfe).Element(N + "infNFe");
        var ide = inf?.Element(N + "ide");
        var emit = inf?.Element(N + "emit");
        string id = (string)inf?.Attribute("Id") ?? "", chave = id.StartsWith("NFe") ? id[3..] : id, tpAmb = V(ide, "tpAmb");
        XElement Prot(string cStat, string xMotivo, string nProt = null, string digVal = null) => new(N + "protNFe", new XAttribute("versao", versao),
            new XElement(N + "infProt", nProt == null ? null : new XAttribute("Id", "ID" + nProt), E("tpAmb", tpAmb), E("verAplic", VerAplic),
                E("chNFe", chave), E("dhRecbto", Agora()), E("nProt", nProt), E("digVal", digVal), E("cStat", cStat), E("xMotivo", xMotivo)));
        if (ide == null || emit == null) return Prot("225", "Rejeição: Falha no Schema XML da NFe");
        if (!ChaveValida(chave)) return Prot("253", "Rejeição: Digito Verificador da chave de acesso composta inválida");
        string cnpj = V(emit, "CNPJ") ?? V(emit, "CPF"), mod = V(ide, "mod");
        long serie = L(V(ide, "serie")), nNF = L(V(ide, "nNF"));
        string composta = V(ide, "cUF") + chave.Substring(2, 4) + cnpj?.PadLeft(14, '0') + mod + serie.ToString("D3") + nNF.ToString("D9")
            + V(ide, "tpEmis") + V(ide, "cNF")?.PadLeft(8, '0') + V(ide, "cDV");
        if (composta != chave)
            return Prot("502", "Rejeição: Erro na Chave de Acesso - Campo Id não corresponde à concatenação dos campos correspondentes");
        int sig = Assinatura(id, out var digVal, nfe, lote);
        if (sig != 0) return Prot(sig.ToString(), Motivos[sig]);
        if (notas.TryGetValue(chave, out var existente))
            return Prot("204", $"Rejeição: Duplicidade de NF-e [nProt:{existente.NProt}][dhAut:{existente.DhRecbto}]");
        if (notas.Values.Any(n => n.Emit == cnpj && n.Mod == mod && n.Serie == serie && n.NNF == nNF))
            return Prot("539", "Rejeição: Duplicidade de NF-e, com diferença na Chave de Acesso");
        if (inutilizadas.Any(i => i.Cnpj == cnpj && i.Mod == mod && i.Serie == serie && nNF >= i.Ini && nNF <= i.Fim))
            return Prot("206", "Rejeição: NF-e já está inutilizada na Base de dados da SEFAZ");
        string nProt = NovoProt(V(ide, "cUF"));
        var prot = Prot("100", "Autorizado o uso da NF-e", nProt, digVal);
        var dest = inf.Element(N + "dest");
        var nota = new Nota
        {
            Chave = chave, Xml = nfe.OuterXml, Emit = cnpj, Dest = V(dest, "CNPJ") ?? V(dest, "CPF"), Mod = mod, Serie = serie, NNF = nNF,
            NProt = nProt, DigVal = digVal, DhRecbto = prot.Descendants(N + "dhRecbto").First().Value, TpAmb = tpAmb, Prot = prot, InfNFe = inf,
        };
        notas[chave] = nota;
        if (nota.Dest != null) dfe.Add(new ItemDFe(++seqNsu, nota.Dest, nota, "resNFe", null));
        return prot;
    }

    // ---- NFeRetAutorizacao4
    XElement RetAutorizacao(XElement x)
    {
        string nRec = V(x, "nRec");
        lotes.TryGetValue(nRec ?? "", out var lote);
        var (cStat, xMotivo) = lote == null ? ("106", "Rejeição: Lote não localizado")
            : DateTime.Now < lote.Pronto ? ("105", "Lote em processamento") : ("104", "Lote processado");
        return new XElement(N + "retConsReciNFe", new XAttribute("versao", (string)x.Attribute("versao") ?? "4.00"),
            E("tpAmb", V(x, "tpAmb")), E("verAplic", VerAplic), E("nRec", nRec), E("cStat", cStat), E("xMotivo", xMotivo),
            E("cUF", lote?.CUF ?? nRec?.PadRight(2)[..2]), E("dhRecbto", Agora()), cStat == "104" ? lote.Prots : null);
    }

    // ---- NFeConsultaProtocolo4
    XElement ConsultaProtocolo(XElement x)
    {
        string chave = V(x, "chNFe");
        notas.TryGetValue(chave ?? "", out var nota);
        var (cStat, xMotivo) = !ChaveValida(chave) ? ("236", "Rejeição: Chave de Acesso inválida (Dígito Verificador inválido)")
            : nota == null ? ("217", "Rejeição: NF-e não consta na base de dados da SEFAZ")
            : nota.Cancelada ? ("101", "Cancelamento de NF-e homologado") : ("100", "Autorizado o uso da NF-e");
        return new XElement(N + "retConsSitNFe", new XAttribute("versao", (string)x.Attribute("versao") ?? "4.00"),
            E("tpAmb", V(x, "tpAmb")), E("verAplic", VerAplic), E("cStat", cStat), E("xMotivo", xMotivo), E("cUF", chave?.PadRight(2)[..2]),
            E("dhRecbto", Agora()), E("chNFe", chave), nota?.Prot, nota?.Eventos.Select(ProcEvento));
    }

    static XElement ProcEvento(Evento ev) => new(N + "procEventoNFe", new XAttribute("versao", "1.00"), XElement.Parse(ev.Xml), ev.Ret);

    // ---- NFeInutilizacao4
    XElement Inutilizacao(XmlElement msg)
    {
        var x = X(msg);
        var inf = x.Element(N + "infInut");
        string id = (string)inf?.Attribute("Id") ?? "", cUF = V(inf, "cUF"), ano = V(inf, "ano"), cnpj = V(inf, "CNPJ"), mod = V(inf, "mod");
        long serie = L(V(inf, "serie")), ini = L(V(inf, "nNFIni")), fim = L(V(inf, "nNFFin"));
        XElement Ret(string cStat, string xMotivo, string nProt = null) => new(N + "retInutNFe", new XAttribute("versao", (string)x.Attribute("versao") ?? "4.00"),
            new XElement(N + "infInut", nProt == null ? null : new XAttribute("Id", "ID" + nProt), E("tpAmb", V(inf, "tpAmb")), E("verAplic", VerAplic),
                E("cStat", cStat), E("xMotivo", xMotivo), E("cUF", cUF), E("ano", ano), E("CNPJ", cnpj), E("mod", mod), E("serie", V(inf, "serie")),
                E("nNFIni", V(inf, "nNFIni")), E("nNFFin", V(inf, "nNFFin")), E("dhRecbto", Agora()), E("nProt", nProt)));
        if (inf == null || cnpj == null || serie < 0 || ini < 1 || fim < ini)
            return Ret("225", "Rejeição: Falha no Schema XML (faixa de numeração inválida)");
        if (id != $"ID{cUF}{ano}{cnpj}{mod}{serie:D3}{ini:D9}{fim:D9}")
            return Ret("502", "Rejeição: Campo Id não corresponde à concatenação dos campos da inutilização");
        int sig = Assinatura(id, out _, msg);
        if (sig != 0) return Ret(sig.ToString(), Motivos[sig]);
        if (notas.Values.Any(n => n.Emit == cnpj && n.Mod == mod && n.Serie == serie && n.NNF >= ini && n.NNF <= fim))
            return Ret("241", "Rejeição: Um número da faixa já foi utilizado");
        if (inutilizadas.Any(i => i.Cnpj == cnpj && i.Mod == mod && i.Serie == serie && ini <= i.Fim && fim >= i.Ini))
            return Ret("256", "Rejeição: Uma NF-e da faixa já está inutilizada na Base de dados da SEFAZ");
        inutilizadas.Add(new Inut(cnpj, mod, serie, ini, fim));
        return Ret("102", "Inutilização de número homologado", NovoProt(cUF));
    }

    // ---- NFeRecepcaoEvento4
    XElement RecepcaoEvento(XmlElement msg)
    {
        var x = X(msg);
        var eventos = msg.ChildNodes.OfType<XmlElement>().Where(e => e.LocalName == "evento" && e.NamespaceURI == NS).ToList();
        var primeiro = eventos.Count > 0 ? X(eventos[0]).Element(N + "infEvento") : null;
        var rets = eventos.Select(e => Registrar(e, msg)).ToList();
        bool ok = eventos.Count is > 0 and <= 20 && V(x, "idLote") != null;
        return new XElement(N + "retEnvEvento", new XAttribute("versao", (string)x.Attribute("versao") ?? "1.00"),
            E("idLote", V(x, "idLote")), E("tpAmb", V(primeiro, "tpAmb")), E("verAplic", VerAplic), E("cOrgao", V(primeiro, "cOrgao")),
            E("cStat", ok ? "128" : "225"), E("xMotivo", ok ? "Lote de Evento Processado" : "Rejeição: Falha no Schema XML do lote de eventos"),
            ok ? rets : null);
    }

    XElement Registrar(XmlElement evento, XmlElement lote)
    {
        var ex = X(evento);
        var inf = ex.Element(N + "infEvento");
        string id = (string)inf?.Attribute("Id") ?? "", chave = V(inf, "chNFe"), tp = V(inf, "tpEvento"), seq = V(inf, "nSeqEvento");
        string autor = V(inf, "CNPJ") ?? V(inf, "CPF");
        string xEvento = tp switch
        {
            "110110" => "Carta de Correção", "110111" => "Cancelamento", "210200" => "Confirmação da Operação",
            "210210" => "Ciência da Operação", "210220" => "Desconhecimento da Operação", "210240" => "Operação não Realizada", _ => null,
        };
        notas.TryGetValue(chave ?? "", out var nota);
        XElement Ret(string cStat, string xMotivo, string nProt = null) => new(N + "retEvento", new XAttribute("versao", (string)ex.Attribute("versao") ?? "1.00"),
            new XElement(N + "infEvento", nProt == null ? null : new XAttribute("Id", "ID" + nProt), E("tpAmb", V(inf, "tpAmb")), E("verAplic", VerAplic),
                E("cOrgao", V(inf, "cOrgao")), E("cStat", cStat), E("xMotivo", xMotivo), E("chNFe", chave), E("tpEvento", tp), E("xEvento", xEvento),
                E("nSeqEvento", seq), nProt != null && tp is "110111" or "110110" && nota?.Dest != null ? E(nota.Dest.Length == 11 ? "CPFDest" : "CNPJDest", nota.Dest) : null,
                E("dhRegEvento", Agora()), E("nProt", nProt)));
        if (inf == null || autor == null || tp == null || L(seq) < 1) return Ret("225", "Rejeição: Falha no Schema XML do evento");
        if (xEvento == null) return Ret("491", "Rejeição: O tpEvento informado inválido");
        if (!ChaveValida(chave)) return Ret("236", "Rejeição: Chave de Acesso inválida (Dígito Verificador inválido)");
        if (id != $"ID{tp}{chave}{L(seq):D2}")
            return Ret("502", "Rejeição: Campo Id não corresponde à concatenação dos campos do evento");
        int sig = Assinatura(id, out _, evento, lote);
        if (sig != 0) return Ret(sig.ToString(), Motivos[sig]);
        if (nota == null) return Ret("217", "Rejeição: NF-e não consta na base de dados da SEFAZ");
        if (nota.Eventos.Any(e => e.TpEvento == tp && e.NSeq == L(seq).ToString()))
            return Ret("573", "Rejeição: Duplicidade de Evento");
        bool manifestacao = tp.StartsWith("2102");
        if (manifestacao ? autor != nota.Dest : autor != nota.Emit)
            return Ret("574", manifestacao ? "Rejeição: O autor do evento diverge do destinatário da NF-e" : "Rejeição: O autor do evento diverge do emissor da NF-e");
        if (nota.Cancelada) return Ret("218", "Rejeição: NF-e já está cancelada na base de dados da SEFAZ");
        if (tp == "110111" && D(inf, "nProt") != nota.NProt)
            return Ret("222", "Rejeição: Protocolo de Autorização de Uso difere do cadastrado");
        var ret = Ret("135", "Evento registrado e vinculado a NF-e", NovoProt(V(inf, "cOrgao")));
        var ev = new Evento { TpEvento = tp, NSeq = L(seq).ToString(), Autor = autor, Xml = evento.OuterXml, Ret = ret };
        nota.Eventos.Add(ev);
        if (tp == "110111") nota.Cancelada = true;
        if (nota.Dest != null)
        {
            dfe.Add(new ItemDFe(++seqNsu, nota.Dest, nota, "procEventoNFe", ev));
            if (tp is "210200" or "210210") dfe.Add(new ItemDFe(++seqNsu, nota.Dest, nota, "procNFe", null));
        }
        return ret;
    }

    static bool Manifestada(Nota n) => n.Eventos.Any(e => e.TpEvento is "210200" or "210210");

    static XElement NfeProc(Nota n) => new(N + "nfeProc", new XAttribute("versao", "4.00"), XElement.Parse(n.Xml), n.Prot);

    // ---- CadConsultaCadastro4: the registry holds the emitters of the documents authorised here.
    XElement ConsultaCadastro(XElement x)
    {
        var cons = x.Element(N + "infCons");
        string uf = V(cons, "UF"), cnpj = V(cons, "CNPJ"), cpf = V(cons, "CPF"), ie = V(cons, "IE");
        var emit = notas.Values.Select(n => n.InfNFe.Element(N + "emit")).LastOrDefault(e =>
            (cnpj != null && V(e, "CNPJ") == cnpj || cpf != null && V(e, "CPF") == cpf || ie != null && V(e, "IE") == ie)
            && D(e, "UF") == uf);
        var end = emit?.Element(N + "enderEmit");
        return new XElement(N + "retConsCad", new XAttribute("versao", (string)x.Attribute("versao") ?? "2.00"),
            new XElement(N + "infCons", E("verAplic", VerAplic), E("cStat", emit != null ? "111" : "259"),
                E("xMotivo", emit != null ? "Consulta cadastro com uma ocorrência" : "Rejeição: CNPJ da consulta não cadastrado como contribuinte na UF"),
                E("UF", uf), E("IE", ie), E("CNPJ", cnpj), E("CPF", cpf), E("dhCons", Agora()), E("cUF", notas.Values.FirstOrDefault(n => n.InfNFe.Element(N + "emit") == emit)?.Chave[..2]),
                emit == null ? null : new XElement(N + "infCad", E("IE", V(emit, "IE")), E("CNPJ", V(emit, "CNPJ")), E("CPF", V(emit, "CPF")), E("UF", uf),
                    E("cSit", "1"), E("indCredNFe", "1"), E("indCredCTe", "4"), E("xNome", V(emit, "xNome")), E("xFant", V(emit, "xFant")),
                    E("xRegApur", V(emit, "CRT") is "1" or "2" ? "SIMPLES NACIONAL" : "NORMAL"),
                    new XElement(N + "ender", E("xLgr", V(end, "xLgr")), E("nro", V(end, "nro")), E("xCpl", V(end, "xCpl")), E("xBairro", V(end, "xBairro")),
                        E("cMun", V(end, "cMun")), E("xMun", V(end, "xMun")), E("CEP", V(end, "CEP"))))));
    }

    // ---- NFeDistribuicaoDFe: documents addressed to the interested party, by NSU or by key.
    XElement Distribuicao(XElement x)
    {
        string parte = V(x, "CNPJ") ?? V(x, "CPF"), ultNSU = D(x, "ultNSU"), nsu = D(x, "NSU"), chave = D(x, "chNFe");
        var itens = dfe.Where(i => i.Interessado == parte).ToList();
        long max = itens.Count == 0 ? 0 : itens.Max(i => i.Nsu);
        List<ItemDFe> lista;
        string cStat = null, xMotivo = null;
        if (chave != null)
        {
            notas.TryGetValue(chave, out var nota);
            if (!ChaveValida(chave)) (cStat, xMotivo) = ("236", "Rejeição: Chave de Acesso inválida (Dígito Verificador inválido)");
            else if (nota == null) (cStat, xMotivo) = ("217", "Rejeição: NF-e não consta na base de dados da SEFAZ");
            else if (nota.Dest != parte) (cStat, xMotivo) = ("641", "Rejeição: NF-e indisponível para o emitente ou solicitante");
            lista = nota == null || cStat != null ? new() : itens.Where(i => i.Nota == nota && i.Evento == null).TakeLast(1).ToList();
        }
        else if (nsu != null) lista = itens.Where(i => i.Nsu == L(nsu)).ToList();
        else lista = itens.Where(i => i.Nsu > L(ultNSU ?? "0")).Take(50).ToList();
        if (cStat == null) (cStat, xMotivo) = lista.Count > 0 ? ("138", "Documento localizado") : ("137", "Nenhum documento localizado");
        long ult = chave == null && nsu == null ? (lista.Count > 0 ? lista[^1].Nsu : Math.Max(L(ultNSU ?? "0"), 0)) : max;
        return new XElement(N + "retDistDFeInt", new XAttribute("versao", (string)x.Attribute("versao") ?? "1.01"),
            E("tpAmb", V(x, "tpAmb")), E("verAplic", VerAplic), E("cStat", cStat), E("xMotivo", xMotivo), E("dhResp", Agora()),
            E("ultNSU", ult.ToString("D15")), E("maxNSU", max.ToString("D15")),
            lista.Count == 0 ? null : new XElement(N + "loteDistDFeInt", lista.Select(DocZip)));
    }

    static XElement DocZip(ItemDFe i)
    {
        var n = i.Nota;
        var (doc, schema) = i.Tipo switch
        {
            "procEventoNFe" => (ProcEvento(i.Evento), "procEventoNFe_v1.00.xsd"),
            "procNFe" => (NfeProc(n), "procNFe_v4.00.xsd"),
            _ => (new XElement(N + "resNFe", new XAttribute("versao", "1.01"), E("chNFe", n.Chave), E("CNPJ", n.Emit),
                E("xNome", D(n.InfNFe.Element(N + "emit"), "xNome")), E("IE", D(n.InfNFe.Element(N + "emit"), "IE")), E("dhEmi", D(n.InfNFe, "dhEmi")),
                E("tpNF", D(n.InfNFe, "tpNF")), E("vNF", D(n.InfNFe, "vNF")), E("digVal", n.DigVal), E("dhRecbto", n.DhRecbto), E("nProt", n.NProt),
                E("cSitNFe", n.Cancelada ? "3" : "1")), "resNFe_v1.01.xsd"),
        };
        using var ms = new MemoryStream();
        using (var gz = new GZipStream(ms, CompressionMode.Compress))
        {
            var b = Encoding.UTF8.GetBytes(doc.ToString(SaveOptions.DisableFormatting));
            gz.Write(b, 0, b.Length);
        }
        return new XElement(N + "docZip", new XAttribute("NSU", i.Nsu.ToString("D15")), new XAttribute("schema", schema), Convert.ToBase64String(ms.ToArray()));
    }

    // ---- NFeDownloadNF: the full document, for its recipient after the recipient's response.
    XElement Download(XElement x)
    {
        string cnpj = V(x, "CNPJ"), chave = V(x, "chNFe");
        notas.TryGetValue(chave ?? "", out var nota);
        var (cStat, xMotivo) = !ChaveValida(chave) ? ("236", "Rejeição: Chave de Acesso inválida (Dígito Verificador inválido)")
            : nota == null ? ("217", "Rejeição: NF-e não consta na base de dados da SEFAZ")
            : nota.Dest != cnpj ? ("641", "Rejeição: NF-e indisponível para o emitente ou solicitante")
            : nota.Cancelada ? ("653", "Rejeição: NF-e cancelada, arquivo indisponível para download")
            : !Manifestada(nota) ? ("633", "Rejeição: NF-e indisponível para download devido a ausência de Manifestação do Destinatário")
            : ("140", "Download disponibilizado");
        return new XElement(N + "retDownloadNFe", new XAttribute("versao", (string)x.Attribute("versao") ?? "1.00"),
            E("tpAmb", V(x, "tpAmb")), E("verAplic", VerAplic), E("cStat", "139"), E("xMotivo", "Pedido de Download processado"), E("dhResp", Agora()),
            new XElement(N + "retNFe", E("chNFe", chave), E("cStat", cStat), E("xMotivo", xMotivo),
                cStat == "140" ? new XElement(N + "procNFe", new XAttribute("schema", "procNFe_v4.00.xsd"), NfeProc(nota)) : null));
    }
}
