namespace NFeLib.NFE.BaseNF.XS
{
    // Grupos de tributação do ICMS (N02 a N10h) do leiaute 4.00 que a classe ICMS carrega.

    /// <summary>Tributada integralmente</summary>
    public class ICMS00
    {
        public string orig { get; set; }
        public string CST { get; set; }
        public string modBC { get; set; }
        public decimal vBC { get; set; }
        public decimal pICMS { get; set; }
        public decimal vICMS { get; set; }
    }

    /// <summary>Tributada e com cobrança do ICMS por substituição tributária</summary>
    public class ICMS10
    {
        public string orig { get; set; }
        public string CST { get; set; }
        public string modBC { get; set; }
        public decimal vBC { get; set; }
        public decimal pICMS { get; set; }
        public decimal vICMS { get; set; }
        public string modBCST { get; set; }
        public decimal vBCST { get; set; }
        public decimal pICMSST { get; set; }
        public decimal vICMSST { get; set; }
    }

    /// <summary>Com redução de base de cálculo</summary>
    public class ICMS20
    {
        public string orig { get; set; }
        public string CST { get; set; }
        public string modBC { get; set; }
        public decimal pRedBC { get; set; }
        public decimal vBC { get; set; }
        public decimal pICMS { get; set; }
        public decimal vICMS { get; set; }
    }

    /// <summary>Isenta ou não tributada e com cobrança do ICMS por substituição tributária</summary>
    public class ICMS30
    {
        public string orig { get; set; }
        public string CST { get; set; }
        public string modBCST { get; set; }
        public decimal vBCST { get; set; }
        public decimal pICMSST { get; set; }
        public decimal vICMSST { get; set; }
    }

    /// <summary>Isenta (40), não tributada (41) ou suspensão (50)</summary>
    public class ICMS40
    {
        public string orig { get; set; }
        public string CST { get; set; }
    }

    /// <summary>Diferimento</summary>
    public class ICMS51
    {
        public string orig { get; set; }
        public string CST { get; set; }
        public string modBC { get; set; }
        public decimal vBC { get; set; }
        public decimal pICMS { get; set; }
        public decimal vICMS { get; set; }
    }

    /// <summary>ICMS cobrado anteriormente por substituição tributária</summary>
    public class ICMS60
    {
        public string orig { get; set; }
        public string CST { get; set; }
    }

    /// <summary>Com redução de base de cálculo e cobrança do ICMS por substituição tributária</summary>
    public class ICMS70
    {
        public string orig { get; set; }
        public string CST { get; set; }
        public string modBC { get; set; }
        public decimal pRedBC { get; set; }
        public decimal vBC { get; set; }
        public decimal pICMS { get; set; }
        public decimal vICMS { get; set; }
        public string modBCST { get; set; }
        public decimal vBCST { get; set; }
        public decimal pICMSST { get; set; }
        public decimal vICMSST { get; set; }
    }

    /// <summary>Outros</summary>
    public class ICMS90
    {
        public string orig { get; set; }
        public string CST { get; set; }
        public string modBC { get; set; }
        public decimal vBC { get; set; }
        public decimal pICMS { get; set; }
        public decimal vICMS { get; set; }
        public string modBCST { get; set; }
        public decimal vBCST { get; set; }
        public decimal pICMSST { get; set; }
        public decimal vICMSST { get; set; }
    }

    /// <summary>Simples Nacional: tributada com permissão de crédito</summary>
    public class ICMSSN101
    {
        public string orig { get; set; }
        public string CSOSN { get; set; }
        public decimal pCredSN { get; set; }
        public decimal vCredICMSSN { get; set; }
    }

    /// <summary>Simples Nacional: com permissão de crédito e cobrança do ICMS por substituição tributária</summary>
    public class ICMSSN201
    {
        public string orig { get; set; }
        public string CSOSN { get; set; }
        public string modBCST { get; set; }
        public decimal vBCST { get; set; }
        public decimal pICMSST { get; set; }
        public decimal vICMSST { get; set; }
        public decimal pCredSN { get; set; }
        public decimal vCredICMSSN { get; set; }
    }

    /// <summary>Simples Nacional: ICMS cobrado anteriormente por substituição tributária ou por antecipação</summary>
    public class ICMSSN500
    {
        public string orig { get; set; }
        public string CSOSN { get; set; }
    }
}
