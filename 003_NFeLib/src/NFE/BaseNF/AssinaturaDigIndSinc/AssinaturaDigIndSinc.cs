namespace NFeLib.NFE.BaseNF.AssinaturaDigIndSinc {
    /// <summary>
    /// Representa o método de canonicalização do XML
    /// como o método para converter os dados em uma 
    /// forma canônica
    /// </summary>
    public class CanonicalizationMethod {
        /// <summary>
        /// The Algorithm string is written as an attribute of the CanonicalizationMethod element,
        /// so its exact text becomes part of the signed XML. Nothing here checks the value. A null
        /// value leaves the attribute out altogether.
        /// </summary>
        private string m_Algorithm;

        /// <summary>
        /// Obtém ou define o valor da propriedade 'Algorithm'
        /// como um atributo 'Algorithm' do XML
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'Algorithm'</returns>
        [System.Xml.Serialization.XmlAttribute()]
        public string Algorithm {
            get { return this.m_Algorithm; }
            set { this.m_Algorithm = value; }
        }
    }
    /// <summary>
    /// Representa o Método de Digest do XML
    /// como o método usado para cálcula o digest do 
    /// objeto identificado pela URI
    /// </summary>
    public class DigestMethod {
        /// <summary>
        /// The Algorithm string is written as an attribute of the DigestMethod element inside
        /// Reference. Whatever computes DigestValue has to use the same algorithm this string
        /// names, because the class does not tie the two together.
        /// </summary>
        private string m_Algorithm;
        public DigestMethod () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'Algorithm'
        /// como um atributo 'Algorithm' do XML
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'Algorithm'</returns>
        [System.Xml.Serialization.XmlAttribute()]
        public string Algorithm {
            get { return this.m_Algorithm; }
            set { this.m_Algorithm = value; }
        }
    }
    /// <summary>
    /// Representa KeyInfo do XML
    /// como informação da chave do XML
    /// </summary>
    public class KeyInfo {
        private X509Data m_X509Data;

        /// <summary>
        /// X509Data is created up front so callers can set KeyInfo.X509Data.X509Certificate without
        /// a null check. Because of this, an X509Data element is emitted even when no certificate
        /// has been assigned.
        /// </summary>
        public KeyInfo () {
            this.X509Data = new X509Data ();
        }

        /// <summary>
        /// Obtém ou define o objeto embutido da propriedade 'X509Data'
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'X509Data'</returns>
        public X509Data X509Data {
            get { return this.m_X509Data; }
            set { this.m_X509Data = value; }
        }
    }
    /// <summary>
    /// Representa o Elemento Reference do XML
    /// como Referência e espeficia o tipo e 
    /// localização dos dados assinados
    /// </summary>
    public class Reference {
        /// <summary>
        /// A Reference points, through URI, at the signed content and carries that content's
        /// digest. Transforms, DigestMethod and DigestValue start out null, and a null member is
        /// simply left out when the object is serialized.
        /// </summary>
        private string m_URI;
        /// <summary>
        /// The list is serialized as a wrapping Transforms element with one Transform child per
        /// item. A null list leaves the whole Transforms element out. The order of the items is the
        /// order the transforms appear in.
        /// </summary>
        private System.Collections.Generic.List<Transform> m_Transforms;
        private DigestMethod m_DigestMethod;
        private string m_DigestValue;
        public Reference () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'URI'
        /// como um atributo 'URI' do XML
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'URI'</returns>
        [System.Xml.Serialization.XmlAttribute()]
        public string URI {
            // URI normally names the Id attribute of the signed element. Changing the Id after
            // signing makes the reference point at nothing.
            get { return m_URI; }
            set { m_URI = value; }
        }
        /// <summary>
        /// Obtém ou define o objeto embutido da propriedade 'Transforms'
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'Transforms'</returns>
        public System.Collections.Generic.List<Transform> Transforms {
            get { return m_Transforms; }
            set { m_Transforms = value; }
        }
        /// <summary>
        /// Obtém ou define o objeto embutido da propriedade 'DigestMethod'
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'DigestMethod'</returns>
        public DigestMethod DigestMethod {
            get { return m_DigestMethod; }
            set { m_DigestMethod = value; }
        }
        /// <summary>
        /// Obtém ou define o objeto embutido da propriedade 'DigestValue'
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'DigestValue'</returns>
        public string DigestValue {
            // DigestValue is stored as text, not bytes. It must be filled in with the digest
            // already encoded, because the serializer writes the string exactly as given.
            get { return m_DigestValue; }
            set { m_DigestValue = value; }
        }
    }
    /// <summary>
    /// Representa a Assinatura do XML
    /// que obtém ou define todo o conteúdo da assinatura
    /// no padrão de assinatura definido no <a href="http://www.w3.org/TR/2002/REC-xmldsig-core-20020212/">Core XML Signature</a>
    /// </summary>
    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.w3.org/2000/09/xmldsig#", ElementName = "Signature", DataType = "string")]
    public class Signature {
        /// <summary>
        /// Only this class carries XmlRoot, which puts the Signature element and everything nested
        /// in it into the XML signature namespace. The nested classes have no namespace attributes
        /// of their own and inherit this one when serialized from here.
        /// </summary>
        private SignedInfo m_SignedInfo;
        /// <summary>
        /// SignatureValue is also a preencoded string. It has to be computed over SignedInfo after
        /// SignedInfo is complete, so changing SignedInfo afterwards leaves this value stale.
        /// </summary>
        private string m_SignatureValue;
        private KeyInfo m_KeyInfo;

        public Signature () {
        }

        /// <summary>
        /// Obtém ou define o valor da propriedade 'SignedInfo'
        /// como um atributo inline do Objeto SignedInfo
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'SignedInfo'</returns>
        public SignedInfo SignedInfo {
            get { return this.m_SignedInfo; }
            set { this.m_SignedInfo = value; }
        }

        /// <summary>
        /// Obtém ou define o valor da propriedade 'SignatureValue'
        /// como um atributo inline
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'SignatureValue'</returns>
        public string SignatureValue {
            get { return this.m_SignatureValue; }
            set { this.m_SignatureValue = value; }
        }

        /// <summary>
        /// Obtém ou define o valor da propriedade 'KeyInfo'
        /// como um atributo inline do Objeto KeyInfo
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'KeyInfo'</returns>
        public KeyInfo KeyInfo {
            get { return this.m_KeyInfo; }
            set { this.m_KeyInfo = value; }
        }
    }
    /// <summary>
    /// Classe que representa o método de assinatura do Objeto XML
    /// que especifica o agoritmo de assinatura
    /// </summary>
    public class SignatureMethod {
        private string m_Algorithm;
        public SignatureMethod () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'Algorithm'
        /// como um atributo 'Algorithm' do XML
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'Algorithm'</returns>
        [System.Xml.Serialization.XmlAttribute()]
        public string Algorithm {
            get { return m_Algorithm; }
            set { m_Algorithm = value; }
        }
    }
    /// <summary>
    /// Classe que representa as Informações Assinadas do Objeto XML
    /// que representa a fórmula que será feita a assinatura
    /// </summary>
    public class SignedInfo {
        /// <summary>
        /// The order of these three fields fixes the element order inside SignedInfo:
        /// CanonicalizationMethod, SignatureMethod, then Reference. Reordering the properties
        /// changes the serialized order and the bytes that get signed.
        /// </summary>
        private CanonicalizationMethod m_CanonicalizationMethod;
        private SignatureMethod m_SignatureMethod;
        /// <summary>
        /// This holds a single Reference, so a SignedInfo built from this class can never carry
        /// more than one reference.
        /// </summary>
        private Reference m_Reference;

        public SignedInfo () {
        }

        /// <summary>
        /// Obtém ou define o valor da propriedade 'CanonicalizationMethod'
        /// como um atributo inline do Objeto CanonicalizationMethod
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'CanonicalizationMethod'</returns>
        public CanonicalizationMethod CanonicalizationMethod {
            get { return this.m_CanonicalizationMethod; }
            set { this.m_CanonicalizationMethod = value; }
        }

        /// <summary>
        /// Obtém ou define o valor da propriedade 'SignatureMethod'
        /// como um atributo inline do Objeto SignatureMethod
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'SignatureMethod'</returns>
        public SignatureMethod SignatureMethod {
            get { return this.m_SignatureMethod; }
            set { this.m_SignatureMethod = value; }
        }

        /// <summary>
        /// Obtém ou define a propriedade 'Reference'
        /// que representa um objeto assinado
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'Reference'</returns>
        public Reference Reference {
            get { return this.m_Reference; }
            set { this.m_Reference = value; }
        }
    }
    /// <summary>
    /// Representa o Método de Transformação do XML onde faz a conversão dos dados canonicalizados
    /// </summary>
    public class Transform {
        private string m_Algorithm;
        public Transform () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'Algorithm'
        /// como um atributo 'Algorithm' do XML
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'Algorithm'</returns>
        [System.Xml.Serialization.XmlAttribute()]
        public string Algorithm {
            get { return this.m_Algorithm; }
            set { this.m_Algorithm = value; }
        }
    }
    /// <summary>
    /// Representa o Método de Transformação do XML que armazena uma lista de Objetos 'Transform'
    /// </summary>
    public class Transforms {
        /// <summary>
        /// The XmlElement attribute makes each item a direct Transform child with no extra wrapper.
        /// Reference.Transforms does not use this class; it serializes its List directly.
        /// </summary>
        private System.Collections.Generic.List<Transform> m_Transform;
        public Transforms () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'Transform'
        /// como uma lista de elementos 'Transform' do XML
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'Transform'</returns>
        [System.Xml.Serialization.XmlElement()]
        public System.Collections.Generic.List<Transform> Transform {
            get { return this.m_Transform; }
            set { this.m_Transform = value; }
        }
    }
    /// <summary>
    /// Representa o elemento X509Data do XML
    /// como informações X509Data
    /// </summary>
    public class X509Data {
        /// <summary>
        /// X509Certificate is a plain string written as element text, so the certificate has to be
        /// supplied already encoded.
        /// </summary>
        private string m_X509Certificate;
        public X509Data () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'X509Certificate'
        /// que armazena a inforção do certificado de chave pública embutido dentro da assinatura
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'X509Certificate'</returns>
        public string X509Certificate {
            get { return this.m_X509Certificate; }
            set { this.m_X509Certificate = value; }
        }
    }
}
