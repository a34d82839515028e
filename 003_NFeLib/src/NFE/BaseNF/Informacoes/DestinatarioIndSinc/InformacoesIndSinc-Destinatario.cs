namespace NFeLib.NFE.BaseNF.Informacoes.DestinatarioIndSinc {
    /// <summary>
    /// Classe genérica que representa o elemento Destinatário do XML NFE
    /// </summary>
    public class dest {
        /// <summary>
        /// Optional strings here are handled in two ways. CNPJ and CPF are dropped only when null,
        /// so an empty string still produces an empty element. idEstrangeiro, indIEDest, IE and
        /// email are dropped when null or empty.
        /// </summary>
        private string m_CNPJ;
        private string m_CPF;
        private string m_idEstrangeiro;
        private string m_xNome;
        private string m_ISUF;
        private enderDest m_enderDest;
        private string m_indIEDest;
        private string m_IE;
        private string m_email;
        public dest () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'CNPJ'
        /// </summary>
        public string CNPJ {
            get { return m_CNPJ; }
            set { m_CNPJ = value; }
        }
        /// <summary>
        /// Determina se esta propiedade deve ser serializada 
        /// </summary>
        public bool ShouldSerializeCNPJ() {
            return !string.Equals(this.CNPJ, null);
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'CPF'
        /// </summary>
        public string CPF {
            get { return m_CPF; }
            set { m_CPF = value; }
        }
        /// <summary>
        /// Determina se esta propiedade deve ser serializada 
        /// </summary>
        public bool ShouldSerializeCPF() {
            return !string.Equals(this.CPF, null);
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'idEstrangeiro'
        /// </summary>
        public string idEstrangeiro {
            get { return m_idEstrangeiro; }
            set { m_idEstrangeiro = value; }
        }
        /// <summary>
        /// Determina se esta propiedade deve ser serializada 
        /// </summary>
        public bool ShouldSerializeidEstrangeiro() {
            return !string.IsNullOrEmpty(this.idEstrangeiro);
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xNome'
        /// </summary>
        public string xNome {
            get { return m_xNome; }
            set { m_xNome = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'ISUF'
        /// </summary>
        public string ISUF {
            get { return m_ISUF; }
            set { m_ISUF = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'enderDest'
        /// </summary>
        public enderDest enderDest {
            get { return m_enderDest; }
            set { m_enderDest = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'indIEDest'
        /// </summary>
        public string indIEDest {
            get { return m_indIEDest; }
            set { m_indIEDest = value; }
        }
        /// <summary>
        /// Determina se esta propiedade deve ser serializada 
        /// </summary>
        public bool ShouldSerializeindIEDest() {
            return !string.Equals(this.indIEDest, null) && this.indIEDest != string.Empty;
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'IE'
        /// </summary>
        public string IE {
            get { return m_IE; }
            set { m_IE = value; }
        }
        public bool ShouldSerializeIE() {
            return !string.Equals(this.IE, null) && this.IE != string.Empty;
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'email'
        /// </summary>
        public string email {
            get { return m_email; }
            set { m_email = value; }
        }
        public bool ShouldSerializeemail() {
            return !string.Equals(this.email, null) && this.email != string.Empty;
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento Tag enderDest do elemento Dest do XML NFE
    /// </summary>
    public class enderDest {
        /// <summary>
        /// enderDest has no ShouldSerialize method for most of its fields, so those elements are
        /// written whenever their values are not null.
        /// </summary>
        private string m_xLgr;
        private string m_nro;
        private string m_xCpl;
        private string m_xBairro;
        private string m_cMun;
        private string m_xMun;
        private string m_UF;
        private string m_CEP;
        private string m_cPais;
        private string m_xPais;
        private string m_fone;
        /// <summary>
        /// fone starts as an empty string, not null. With that value, the fone rule below keeps the
        /// element out until a number is assigned.
        /// </summary>
        public enderDest () {
            this.fone = string.Empty;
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
        /// Determina se esta propiedade deve ser serializada 
        /// </summary>
        private bool ShouldSerializexCpl() {
            return m_xCpl != null;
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
        /// <summary>
        /// Obtém ou define o valor da propriedade 'CEP'
        /// </summary>
        public string CEP {
            get { return m_CEP; }
            set { m_CEP = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'cPais'
        /// </summary>
        public string cPais {
            get { return m_cPais; }
            set { m_cPais = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xPais'
        /// </summary>
        public string xPais {
            get { return m_xPais; }
            set { m_xPais = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'fone'
        /// </summary>
        public string fone {
            get { return m_fone; }
            set { m_fone = value; }
        }
        /// <summary>
        /// Determina se esta propiedade deve ser serializada 
        /// </summary>
        public bool ShouldSerializefone() {
            return (m_fone != null) && (this.m_fone != string.Empty) && (m_fone.Length >= 8);
        }
    }
}
