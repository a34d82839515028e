namespace NFeLib.NFE.BaseNF.InformacoesIndSinc {
    /// <summary>
    /// Classe genérica que representa o elemento Documento de Arrecadação Estadual - "DAR" do XML NFE
    /// </summary>
    /// <remarks>Essa tag será preenchida apenas quando a emissora da NF-e for órgão Público e derivados.</remarks>
    public class avulsa {
        /// <summary>
        /// Every field is a string, so dates and amounts such as dEmi, vDAR and dPag are written
        /// exactly as given. Any formatting has to be done before they are assigned. A null field
        /// leaves its element out.
        /// </summary>
        private string m_CNPJ;
        private string m_xOrgao;
        private string m_matr;
        private string m_xAgente;
        private string m_fone;
        private string m_UF;
        private string m_nDAR;
        private string m_dEmi;
        private string m_vDAR;
        private string m_repEmi;
        private string m_dPag;
        public avulsa () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'CNPJ'
        /// </summary>
        public string CNPJ {
            get { return m_CNPJ; }
            set { m_CNPJ = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xOrgao'
        /// </summary>
        public string xOrgao {
            get { return m_xOrgao; }
            set { m_xOrgao = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'matr'
        /// </summary>
        public string matr {
            get { return m_matr; }
            set { m_matr = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xAgente'
        /// </summary>
        public string xAgente {
            get { return m_xAgente; }
            set { m_xAgente = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'fone'
        /// </summary>
        /// <remarks>Usar somente números, sem máscara</remarks>
        public string fone {
            get { return m_fone; }
            set { m_fone = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'UF'
        /// </summary>
        public string UF {
            get { return m_UF; }
            set { m_UF = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nDAR'
        /// </summary>
        public string nDAR {
            get { return m_nDAR; }
            set { m_nDAR = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'dEmi'
        /// </summary>
        public string dEmi {
            get { return m_dEmi; }
            set { m_dEmi = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'vDAR'
        /// </summary>
        public string vDAR {
            get { return m_vDAR; }
            set { m_vDAR = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'repEmi'
        /// </summary>
        public string repEmi {
            get { return m_repEmi; }
            set { m_repEmi = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'dPag'
        /// </summary>
        public string dPag {
            get { return m_dPag; }
            set { m_dPag = value; }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento Grupo de Informação de Compras do XML NFE
    /// </summary>
    public class compra {
        /// <summary>
        /// Every field is optional text, and a null value drops its element. Whenever the
        /// containing object is serialized, this group itself is written only when its reference is
        /// not null.
        /// </summary>
        private string m_xNEmp;
        private string m_xPed;
        private string m_xCont;
        public compra () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xNEmp'
        /// </summary>
        public string xNEmp {
            get { return m_xNEmp; }
            set { m_xNEmp = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xPed'
        /// </summary>
        public string xPed {
            get { return m_xPed; }
            set { m_xPed = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xCont'
        /// </summary>
        public string xCont {
            get { return m_xCont; }
            set { m_xCont = value; }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento Entrega do XML NFE
    /// </summary>
    public class entrega {
        /// <summary>
        /// The declaration order sets the XML element order: identity, then street, number,
        /// complement, district, city code, city name and state. Keeping this order is what keeps
        /// the output valid.
        /// </summary>
        private string m_CNPJ;
        /// <summary>
        /// CNPJ and CPF are both plain properties, so setting both emits both elements. Nothing
        /// here enforces that only one of them is filled.
        /// </summary>
        private string m_CPF;
        private string m_xLgr;
        private string m_nro;
        private string m_xCpl;
        private string m_xBairro;
        private string m_cMun;
        private string m_xMun;
        private string m_UF;
        public entrega () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'CNPJ'
        /// </summary>
        public string CNPJ {
            get { return m_CNPJ; }
            set { m_CNPJ = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'CPF'
        /// </summary>
        public string CPF {
            get { return m_CPF; }
            set { m_CPF = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xLgr'
        /// </summary>
        public string xLgr {
            get { return m_xLgr; }
            set { m_xLgr = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nro'
        /// </summary>
        public string nro {
            get { return m_nro; }
            set { m_nro = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xCpl'
        /// </summary>
        public string xCpl {
            get { return m_xCpl; }
            set { m_xCpl = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xBairro'
        /// </summary>
        public string xBairro {
            get { return m_xBairro; }
            set { m_xBairro = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'cMun'
        /// </summary>
        public string cMun {
            get { return m_cMun; }
            set { m_cMun = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xMun'
        /// </summary>
        public string xMun {
            get { return m_xMun; }
            set { m_xMun = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'UF'
        /// </summary>
        public string UF {
            get { return m_UF; }
            set { m_UF = value; }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento Grupo de Informações de Compra do XML NFE, onde as informações para exportação da NF-e.
    /// </summary>
    public class exporta {
        /// <summary>
        /// Both fields are plain strings. A null exporta reference on the parent leaves the group
        /// out entirely.
        /// </summary>
        private string m_UFEmbarq;
        private string m_xLocEmbarq;
        public exporta () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'UFEmbarq'
        /// </summary>
        public string UFEmbarq {
            get { return m_UFEmbarq; }
            set { m_UFEmbarq = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xLocEmbarq'
        /// </summary>
        public string xLocEmbarq {
            get { return m_xLocEmbarq; }
            set { m_xLocEmbarq = value; }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento principal infNFe do XML NFE
    /// </summary>
    public class infNFe {
        /// <summary>
        /// Id and versao are attributes of infNFe. A Reference URI in the signature usually points
        /// at Id, so Id must be final before signing.
        /// </summary>
        private string m_Id;
        private string m_versao;
        private NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc.ide m_ide;
        private NFeLib.NFE.BaseNF.Informacoes.EmitenteIndSinc.emit m_emit;
        private avulsa m_avulsa;
        private NFeLib.NFE.BaseNF.Informacoes.DestinatarioIndSinc.dest m_dest;
        private retirada m_retirada;
        private entrega m_entrega;
        /// <summary>
        /// The field order here sets the element order of infNFe. ide comes before emit, dest comes
        /// before det, and infAdic comes last. Reordering the properties reorders the XML.
        /// </summary>
        private System.Collections.Generic.List<NFeLib.NFE.BaseNF.Informacoes.Detalhes.det> m_det;
        private NFeLib.NFE.BaseNF.Informacoes.TotaisIndSinc.total m_total;
        private NFeLib.NFE.BaseNF.Informacoes.TranspVolumes.transp m_transp;
        private NFeLib.NFE.BaseNF.Informacoes.PagCobrancaIndSinc.cobr m_cobr;
        private NFeLib.NFE.BaseNF.Informacoes.PagCobrancaIndSinc.pag m_pag;
        private NFeLib.NFE.BaseNF.Informacoes.ObservacoesIndSinc.infAdic m_infAdic;
        /// <summary>
        /// ide, emit, dest and the det list are created up front, so those elements always exist
        /// and callers can fill them without null checks. avulsa, retirada, entrega, total, transp,
        /// cobr, pag and infAdic start out null and are written only once assigned.
        /// </summary>
        public infNFe () {
            NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc.ide _ide = new NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc.ide();
            this.ide = _ide;
            NFeLib.NFE.BaseNF.Informacoes.EmitenteIndSinc.emit _emit = new NFeLib.NFE.BaseNF.Informacoes.EmitenteIndSinc.emit();
            this.emit = _emit;
            NFeLib.NFE.BaseNF.Informacoes.DestinatarioIndSinc.dest _dest = new NFeLib.NFE.BaseNF.Informacoes.DestinatarioIndSinc.dest();
            this.dest = _dest;
            // A new invoice therefore begins with zero det items. Each added item becomes its own
            // det element.
            System.Collections.Generic.List<NFeLib.NFE.BaseNF.Informacoes.Detalhes.det> _det = new System.Collections.Generic.List<NFeLib.NFE.BaseNF.Informacoes.Detalhes.det>();
            this.det = _det;
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'Id'
        /// </summary>
        [System.Xml.Serialization.XmlAttribute()]
        public string Id {
            get { return m_Id; }
            set { m_Id = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'versao'
        /// </summary>
        [System.Xml.Serialization.XmlAttribute()]
        public string versao {
            get { return m_versao; }
            set { m_versao = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'ide'
        /// </summary>
        public NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc.ide ide {
            get { return m_ide; }
            set { m_ide = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'emit'
        /// </summary>
        public NFeLib.NFE.BaseNF.Informacoes.EmitenteIndSinc.emit emit {
            get { return m_emit; }
            set { m_emit = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'avulsa'
        /// </summary>
        public avulsa avulsa {
            get { return m_avulsa; }
            set { m_avulsa = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'dest'
        /// </summary>
        public NFeLib.NFE.BaseNF.Informacoes.DestinatarioIndSinc.dest dest {
            get { return m_dest; }
            set { m_dest = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'retirada'
        /// </summary>
        public retirada retirada {
            get { return m_retirada; }
            set { m_retirada = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'entrega'
        /// </summary>
        public entrega entrega {
            get { return m_entrega; }
            set { m_entrega = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'det'
        /// </summary>
        [System.Xml.Serialization.XmlElement()]
        public System.Collections.Generic.List<NFeLib.NFE.BaseNF.Informacoes.Detalhes.det> det {
            get { return m_det; }
            set { m_det = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'total'
        /// </summary>
        public NFeLib.NFE.BaseNF.Informacoes.TotaisIndSinc.total total {
            get { return m_total; }
            set { m_total = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'transp'
        /// </summary>
        public NFeLib.NFE.BaseNF.Informacoes.TranspVolumes.transp transp {
            get { return m_transp; }
            set { m_transp = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'cobr'
        /// </summary>
        public NFeLib.NFE.BaseNF.Informacoes.PagCobrancaIndSinc.cobr cobr {
            get { return m_cobr; }
            set { m_cobr = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'pag'
        /// </summary>
        [System.Xml.Serialization.XmlElement()]
        public NFeLib.NFE.BaseNF.Informacoes.PagCobrancaIndSinc.pag pag {
            get { return m_pag; }
            set { m_pag = value; }
        }
        /// <summary>
        /// pag is serialized only when it has been assigned. XmlSerializer calls this method by
        /// name, so the name must stay tied to the property name.
        /// </summary>
        public bool ShouldSerializepag() {
            return !object.ReferenceEquals(pag, null);
        }

        /// <summary>
        /// Obtém ou define o valor da propriedade 'infAdic'
        /// </summary>
        public NFeLib.NFE.BaseNF.Informacoes.ObservacoesIndSinc.infAdic infAdic {
            get { return m_infAdic; }
            set { m_infAdic = value; }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento de informação de Local de Retirada do XML NF-e
    /// </summary>
    public class retirada {
        /// <summary>
        /// This class mirrors entrega field for field. The two are kept as separate types so each
        /// serializes under its own element name.
        /// </summary>
        private string m_CNPJ;
        private string m_CPF;
        private string m_xLgr;
        private string m_nro;
        private string m_xCpl;
        private string m_xBairro;
        private string m_cMun;
        private string m_xMun;
        private string m_UF;
        public retirada () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'CNPJ'
        /// </summary>
        public string CNPJ {
            get { return m_CNPJ; }
            set { m_CNPJ = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'CPF'
        /// </summary>
        public string CPF {
            get { return m_CPF; }
            set { m_CPF = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xLgr'
        /// </summary>
        public string xLgr {
            get { return m_xLgr; }
            set { m_xLgr = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nro'
        /// </summary>
        public string nro {
            get { return m_nro; }
            set { m_nro = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xCpl'
        /// </summary>
        public string xCpl {
            get { return m_xCpl; }
            set { m_xCpl = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xBairro'
        /// </summary>
        public string xBairro {
            get { return m_xBairro; }
            set { m_xBairro = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'cMun'
        /// </summary>
        public string cMun {
            get { return m_cMun; }
            set { m_cMun = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xMun'
        /// </summary>
        public string xMun {
            get { return m_xMun; }
            set { m_xMun = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'UF'
        /// </summary>
        public string UF {
            get { return m_UF; }
            set { m_UF = value; }
        }
    }
}
