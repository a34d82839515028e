namespace NFeLib.ClassesIndSinc
{
    public class Enus
    {
        /// <summary>
        /// Tipo de documentos para consulta do destinatário
        /// </summary>
        public enum TypeDoc
        {
            CNPJ,
            CPF,
            IE
        }
    }

}
