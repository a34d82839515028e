using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Xml;
using System.Diagnostics;
using System.Security.Cryptography;
namespace NFeLib.NFE.UtilsIndSinc
{
    /// <summary>
    /// Classe usada para montar em uma string o QRCode de uma Xml
    /// link exemplo: https://www.sefaz.rs.gov.br/nfce/consulta?p=chave|2|1|1|hash
    /// </summary>
    public class QRCode
    {
        /// <summary>
        /// Propriedade que retorna o cnpj de quem fez a venda, SE HOUVER
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _CNPJ;
        /// <summary>
        /// Propriedade que retorna o cpf de quem fez a venda, SE HOUVER
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _CPF;
        /// <summary>
        /// Propriedade que retorna o ID do estrangeiro, SE HOUVER
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _IdEstrangeiro;
        /// <summary>
        /// Propriedade que retorna a chave de 44 digitos da NFCe
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _ChaveAcesso;
        /// <summary>
        /// Propriedade que retorna o ambiente da nota, 1 = producao, 2 = homologação
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _TipoAmbiente;
        /// <summary>
        /// Propriedade que retorna a data da emissao, dd/mm/yyyy
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _DataHoraEmissao;
        /// <summary>
        /// Propriedade que retorna o total da nota fiscal
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _ValorNota;
        /// <summary>
        /// Propriedade que retorna o total do ICMS cobrado na venda
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _ValorIcms;
        /// <summary>
        /// Propriedade que retorna o DigestValue da nota, para que possamos extrair o hash(sha1) da NFCe
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _DigestValue;
        /// <summary>
        /// Propriedade que retorna o identificador do CSC, SE FOR EMISSÃO ONLINE(EMISSÃO NORMAL)
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _IdentificadorCSC;
        /// <summary>
        /// Propriedade que retorna o token do CSC, SE FOR EMISSÃO ONLINE(EMISSÃO NORMAL)
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _TokenCSC;
        /// <summary>
        /// Propriedade que retorna a url de consulta da chave(somente 44 digitos)
        /// ex: https://www.sefaz.am.gov.br/conaut/NFCEQRCodeChave.jsp
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _UrlConsultaChave;
        /// <summary>
        /// Propriedade que retorna a url de consulta da nota, com o link pra impressão
        /// ex: https://www.sefaz.am.gov.br/conaut/consultaViaQRCODE.jsp
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _UrlConsultaQrcode;
        /// <summary>
        /// Tipo de emissao = 1(NORMAL), != 1 (Contigencia)
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _TipoEmissao;



        private XmlDocument _xmlDocAssinado;
        private XmlNamespaceManager _ns;
        private string _nsUrlNFe;
        private System.Text.StringBuilder _parametrosQrCode;
        private string _hashQrCode;
        private string _parametrosLinkConsulta;


        private readonly string _versaoQrCode;

        public QRCode()
        {
            _xmlDocAssinado = null;
            _ns = null;
            _nsUrlNFe = "http://www.portalfiscal.inf.br/nfe";
            _parametrosQrCode = null;
            _hashQrCode = string.Empty;
            _parametrosLinkConsulta = string.Empty;
            _versaoQrCode = "2"; // Versão do QRCode
        }

        /// <summary>
        /// Propriedade que retorna o cnpj de quem fez a venda, SE HOUVER
        /// </summary>
        public string CNPJ
        {
            get
            {
                return _CNPJ;
            }

            set
            {
                _CNPJ = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna o cpf de quem fez a venda, SE HOUVER
        /// </summary>
        public string CPF
        {
            get
            {
                return _CPF;
            }

            set
            {
                _CPF = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna o ID do estrangeiro, SE HOUVER
        /// </summary>
        public string IdEstrangeiro
        {
            get
            {
                return _IdEstrangeiro;
            }

            set
            {
                _IdEstrangeiro = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna a chave de 44 digitos da NFCe
        /// </summary>
        public string ChaveAcesso
        {
            get
            {
                return _ChaveAcesso;
            }

            set
            {
                _ChaveAcesso = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna o ambiente da nota, 1 = producao, 2 = homologação
        /// </summary>
        public string TipoAmbiente
        {
            get
            {
                return _TipoAmbiente;
            }

            set
            {
                _TipoAmbiente = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna a data da emissao, dd/mm/yyyy
        /// </summary>
        public string DataHoraEmissao
        {
            get
            {
                return _DataHoraEmissao;
            }

            set
            {
                _DataHoraEmissao = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna o total da nota fiscal
        /// </summary>
        public string ValorNota
        {
            get
            {
                return _ValorNota;
            }

            set
            {
                _ValorNota = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna o total do ICMS cobrado na venda
        /// </summary>
        public string ValorIcms
        {
            get
            {
                return _ValorIcms;
            }

            set
            {
                _ValorIcms = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna o DigestValue da nota, para que possamos extrair o hash(sha1) da NFCe
        /// </summary>
        public string DigestValue
        {
            get
            {
                return _DigestValue;
            }

            set
            {
                _DigestValue = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna o identificador do CSC, SE FOR EMISSÃO ONLINE(EMISSÃO NORMAL)
        /// </summary>
        public string IdentificadorCSC
        {
            get
            {
                return _IdentificadorCSC;
            }

            set
            {
                _IdentificadorCSC = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna o token do CSC, SE FOR EMISSÃO ONLINE(EMISSÃO NORMAL)
        /// </summary>
        public string TokenCSC
        {
            get
            {
                return _TokenCSC;
            }

            set
            {
                _TokenCSC = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna a url de consulta da chave(somente 44 digitos)
        /// ex: https://www.sefaz.am.gov.br/conaut/NFCEQRCodeChave.jsp
        /// </summary>
        public string UrlConsultaChave
        {
            get
            {
                return _UrlConsultaChave;
            }

            set
            {
                _UrlConsultaChave = value;
            }
        }

        /// <summary>
        /// Propriedade que retorna a url de consulta da nota, com o link pra impressão
        /// ex: https://www.sefaz.am.gov.br/conaut/consultaViaQRCODE.jsp
        /// </summary>
        public string UrlConsultaQrcode
        {
            get
            {
                return _UrlConsultaQrcode;
            }

            set
            {
                _UrlConsultaQrcode = value;
            }
        }

        /// <summary>
        /// Tipo de emissao = 1(NORMAL), != 1 (Contigencia)
        /// </summary>
        public string TipoEmissao
        {
            get
            {
                return _TipoEmissao;
            }

            set
            {
                _TipoEmissao = value;
            }

        }

        /// <summary>
        /// Funcao que adiciona o link de consulta no xml da NFCe
        /// </summary>
        /// <param name="identificadorCSC">Identificador do CSC</param>
        /// <param name="tokenCSC">Token do CSC</param>
        /// <param name="XmlDocAssinado">Xml assinado aguardando o qrcode</param>
        public void GerarQRCodeXml(string identificadorCSC, string tokenCSC, XmlDocument XmlDocAssinado)
        {
            _xmlDocAssinado = XmlDocAssinado;

            _ns = new XmlNamespaceManager(this._xmlDocAssinado.NameTable);
            _ns.AddNamespace("n", _nsUrlNFe);
            _ns.AddNamespace("s", "http://www.w3.org/2000/09/xmldsig#");

            // Pega o codigo do estado
            string cEstado = this.GetValueXML("n:NFe/n:infNFe/n:ide/n:cUF", "");

            // Guarda o ambiente em um varchar (1 = Prd,  2 = Hom)
            string ambiente = this.GetValueXML("n:NFe/n:infNFe/n:ide/n:tpAmb", "");

            // Pega o tipo da emissao
            TipoEmissao = GetValueXML("n:NFe/n:infNFe/n:ide/n:tpEmis", "");

            // Guarda o ambiente da consulta
            global::NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc.TipoAmbiente tipo = (global::NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc.TipoAmbiente)Convert.ToInt32(Enum.Parse(typeof(global::NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc.TipoAmbiente), ambiente));

            // Guarda a UF
            global::NFeLib.NFE.WebServicesIndSinc.Estado uf = (global::NFeLib.NFE.WebServicesIndSinc.Estado)Convert.ToInt32(Enum.Parse(typeof(global::NFeLib.NFE.WebServicesIndSinc.Estado), cEstado));

            // Obtem o link de Qrcode
            var urlQr = new EnderecoConsultaPublicaNfce().ObterUrl(tipo, uf, TipoUrlConsultaPublica.UrlQrCode);

            // Obtem o link de consulta chave
            var urlChave = new EnderecoConsultaPublicaNfce().ObterUrl(tipo, uf, TipoUrlConsultaPublica.UrlConsulta);

            // Insere o Url do QRCode(varia de acordo com o estado)
            UrlConsultaQrcode = urlQr;
            UrlConsultaChave = urlChave;

            // Guarda o identificador e o token do CSC
            IdentificadorCSC = identificadorCSC.Trim();
            TokenCSC = tokenCSC.Trim();

            // Guarda os campos necessarios no QRCode
            Populate();

            // Gera o link pro Qrcode
            GerarLinkConsulta();
            AddLinkQRCode();
        }

        /// <summary>
        /// Funçao que gera o link de consulta(QRcode)
        /// </summary>
        /// <param name="qrcode">Objeto QrCode da nota</param>
        /// <returns>Link de consulta gerado</returns>
        public string GerarQRCodeTexto(QRCode qrcode)
        {
            CNPJ = qrcode.CNPJ;
            CPF = qrcode.CPF;
            IdEstrangeiro = qrcode.IdEstrangeiro;
            ChaveAcesso = qrcode.ChaveAcesso;
            TipoAmbiente = qrcode.TipoAmbiente;
            DataHoraEmissao = qrcode.DataHoraEmissao;
            ValorNota = qrcode.ValorNota;
            ValorIcms = qrcode.ValorIcms;
            DigestValue = qrcode.DigestValue;
            IdentificadorCSC = qrcode.IdentificadorCSC;
            TokenCSC = qrcode.TokenCSC;
            UrlConsultaChave = qrcode.UrlConsultaChave;
            UrlConsultaQrcode = qrcode.UrlConsultaQrcode;
            TipoEmissao = qrcode.TipoEmissao;

            // Gera o link pro Qrcode
            GerarLinkConsulta();

            return _parametrosLinkConsulta;
        }

        /// <summary>
        /// Funcao privada que pega os campos necessarios do Xml e guarda nas propriedades
        /// </summary>
        private void Populate()
        {
            // Extrai o CNPJ SE FIZER A VENDA PRA UMA PESSOA COM CNPJ
            CNPJ = GetValueXML("n:NFe/n:infNFe/n:dest/n:CNPJ", "");

            // Extrai o CPF SE FIZER A VENDA PRA UMA PESSOA COM CPF
            CPF = GetValueXML("n:NFe/n:infNFe/n:dest/n:CPF", "");

            // Extrai o ID DO ESTRANGEIRO SE FIZER A VENDA PRA UMA PESSOA ESTRANGEIRA

            IdEstrangeiro = GetValueXML("n:NFe/n:infNFe/n:dest/n:idEstrangeiro", "");

            // Pega a chave de acesso
            ChaveAcesso = ValuesNumeric(GetValueXML("n:NFe/n:infNFe", "Id"));

            // Pega o tipo de ambiente, 1 = Prd, 2 = Homolog
            TipoAmbiente = GetValueXML("n:NFe/n:infNFe/n:ide/n:tpAmb", "");

            // Pega a data de emissao, YYYY-MM-DDTHH:MM:SS-03:00
            DataHoraEmissao = GetValueXML("n:NFe/n:infNFe/n:ide/n:dhEmi", "");

            // Pega o valor da nota
            ValorNota = GetValueXML("n:NFe/n:infNFe/n:total/n:ICMSTot/n:vNF", "");

            // Pega o valor do ICMS
            ValorIcms = GetValueXML("n:NFe/n:infNFe/n:total/n:ICMSTot/n:vICMS", "");

            // Pega o DigestValue(usado no link da consulta em contigencia)
            DigestValue = GetValueXML("n:NFe/s:Signature/s:SignedInfo/s:Reference/s:DigestValue", "");

        }

        public static string ValuesNumeric(string value)
        {
            if (string.IsNullOrEmpty(value))
                return value;

            return System.Text.RegularExpressions.Regex.Replace(value, "[^0-9]", "");
        }


        /// <summary>
        /// Pega os campos da NFe/NFCe e gera o link do QRCode
        /// </summary>
        private void GerarLinkConsulta()
        {
            if (TipoEmissao == "1")
                LinkConsultaEmissaoNormal();
            else
            {
                LinkConsultaEmissaoContigencia();

            }
        }

        /// <summary>
        /// Funcao que gera o link para emissao em modo normal(online)
        /// </summary>
        private void LinkConsultaEmissaoNormal()
        {
            // Cria um novo StringBuilder para os parametros
            _parametrosQrCode = new StringBuilder();

            _parametrosQrCode.Append(ChaveAcesso).Append("|");      // Adiciona chave de acesso
            _parametrosQrCode.Append(_versaoQrCode).Append("|");     // Adiciona a versão do qrcode
            _parametrosQrCode.Append(TipoAmbiente).Append("|");     // Adiciona o tipo de ambiente da nota
            _parametrosQrCode.Append(Convert.ToInt32(TokenCSC));      // Adiciona o token do csc ao string builder

            _hashQrCode = GetSHA1HashData($"{_parametrosQrCode.ToString()}{IdentificadorCSC}", true); // Gera o Hash do qrcode atual + o identificador do CSC

            // Gera o link de consulta(qrcode)
            _parametrosLinkConsulta = $"{UrlConsultaQrcode}?p={_parametrosQrCode.ToString().Trim()}|{_hashQrCode.Trim()}";
        }

        /// <summary>
        /// Funcao que gera o link para emissao em modo Contigencia offline
        /// </summary>
        private void LinkConsultaEmissaoContigencia()
        {
            // Cria um novo StringBuilder para os parametros
            _parametrosQrCode = new StringBuilder();

            _parametrosQrCode.Append(ChaveAcesso).Append("|");      // Adiciona chave de acesso
            _parametrosQrCode.Append(_versaoQrCode).Append("|");     // Adiciona a versão do qrcode
            _parametrosQrCode.Append(TipoAmbiente).Append("|");     // Adiciona o tipo de ambiente da nota
            _parametrosQrCode.Append(Convert.ToDateTime(DataHoraEmissao).Day.ToString("00")).Append("|");     // Adiciona o dia da emissão
            _parametrosQrCode.Append(ValorNota).Append("|");     // Adiciona o valor total da nota
            _parametrosQrCode.Append(ComputeHexadecimal(DigestValue)).Append("|");     // Adiciona o digestvalue em hexadecimal
            _parametrosQrCode.Append(Convert.ToInt32(TokenCSC));      // Adiciona o token do csc ao string builder

            _hashQrCode = GetSHA1HashData($"{_parametrosQrCode.ToString()}{IdentificadorCSC}", true); // Gera o Hash do qrcode atual + o identificador do CSC

            // Gera o link de consulta(qrcode)
            _parametrosLinkConsulta = $"{UrlConsultaQrcode}?p={_parametrosQrCode.ToString().Trim()}|{_hashQrCode.Trim()}";
        }

        public void AddLinkQRCode()
        {

            XmlDocument xmlAux = new XmlDocument();

            // Cria o elemento infNfeSupl, que é necessario para o novo QRCode, dentro do elemento NFe
            XmlElement elementInf = xmlAux.CreateElement("infNFeSupl", _nsUrlNFe);

            // Cria o elemento que vai guardar o qrcode(Texto)
            XmlElement elementQr = xmlAux.CreateElement("qrCode", _nsUrlNFe);

            // Coloca o link do qrcode como cdata, dentro do element qrcode
            elementQr.InnerXml = $"<![CDATA[{_parametrosLinkConsulta.Trim()}]]>";

            // Insere o elemento filho qr, dentro do pai(infNFeSupl)
            elementInf.AppendChild(elementQr);

            // Cria o elemento UrlChave que será inserido dentro do infNFe supl
            XmlElement elementUrlChave = xmlAux.CreateElement("urlChave", _nsUrlNFe);
            elementUrlChave.InnerXml = UrlConsultaChave;

            // Insere o elemento filho urlChave, dentro do pai(infNFeSupl)
            elementInf.AppendChild(elementUrlChave);

            xmlAux.AppendChild(elementInf);

            // Importa o infNFeSupl para o Xml assinado(com o link)
            XmlNode node = _xmlDocAssinado.ImportNode(xmlAux.DocumentElement, true);

            // Pega o infnfe atual no xml
            var n = _xmlDocAssinado.SelectSingleNode("n:NFe/n:infNFe", _ns);

            // Insere o infNFeSupl na posicao depois do infNFe
            _xmlDocAssinado.DocumentElement.InsertAfter(node, n);
        }

        /// <summary>
        /// Funcao que da parse no xml e guarda o que foi encontrado
        /// </summary>
        /// <param name="path">Path pra buscar a tag em questão</param>
        /// <param name="attribute">atributo que vc quer, SE FOR necessario(ele da parse tb)</param>
        /// <returns>o texto do node buscado</returns>
        private string GetValueXML(string path, string attribute = "")
        {
            string ret = "";

            // Guarda o que foi parseado de acordo com o path
            XmlNode node = null;


            if (attribute.Length == 0)// SE NAO FOR INFORMADO ATRIBUTO
                node = this._xmlDocAssinado.SelectSingleNode(path, this._ns); // PEGA A PROPRIA TAG
            else // SE ELE TIVER QUE PEGAR UMA TAG QUE TEM , LISTA DE ATRAIBUTOS, EX: <KEY ID="VALOR1" SIGN=VALOR2" IDENTIFICADOR=VALOR3">VALORTAG</KEY>
            {
                // Extrai o NODE de atributos
                List<XmlAttribute> list = ((XmlNode)this._xmlDocAssinado.SelectSingleNode(path, this._ns)).Attributes.OfType<XmlAttribute>().ToList();

                // Encontra o atributo correto
                node = list.Find(l => l.Name == attribute);
            }

            
            // Se o node não for nulo(existe), transforma o que foi encontrado em string(inner text do node)
            if (node != null)
                ret = node.InnerText;

            return ret;
        }

        /// <summary>
        /// Converte todo o conteudo String para representação hexadecimal
        /// </summary>
        /// <param name="input">String que deseja converter</param>
        /// <returns>string no formato hexadecimal</returns>
        private string ComputeHexadecimal(string input)
        {
            string s = "";
            foreach (char c in input.ToCharArray())
            {
                int n = Convert.ToInt32(c);
                s += string.Format("{0:x}", n);
            }
            return s;
        }

        /// <summary>
        /// Calcula o Hash SHA1 de uma string
        /// fonte: https://docs.microsoft.com/en-us/dotnet/api/system.security.cryptography.sha1?view=netframework-4.7.2#System_Security_Cryptography_SHA1_Create
        /// </summary>
        /// <param name="data">String que deseja calcular o hash</param>
        /// <returns>Hash SHA1 do stirng enviada como párametro</returns>
        private string GetSHA1HashData(string data, bool toUpper)
        {
            //Cria um objeto de hash chamado sha1CryptoService
            HashAlgorithm sha1CryptoService = new SHA1CryptoServiceProvider();

            //Computa o valor hash da string enviada
            byte[] data_sha1 = sha1CryptoService.ComputeHash(System.Text.Encoding.ASCII.GetBytes(data));

            // Cria um StringBuilder para coletar os bytes e gerar um hash
            StringBuilder strReturn = new StringBuilder(data_sha1.Length);

            // Converte cada byte do array de hash em uma representação hexadecimal
            foreach (byte b in data_sha1)
            {
                if (toUpper == true)
                    strReturn.Append(b.ToString("X2"));
                else
                    strReturn.Append(b.ToString("x2"));
            }

            // Retorna a string hexadecimal
            return strReturn.ToString();
        }
    }
    
}
