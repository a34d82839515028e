namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes
{
    /// <summary>I80: rastreabilidade de um lote do produto</summary>
    public class rastro
    {
        public string nLote { get; set; }
        public decimal qLote { get; set; }
        public string dFab { get; set; }
        public string dVal { get; set; }
    }
}
