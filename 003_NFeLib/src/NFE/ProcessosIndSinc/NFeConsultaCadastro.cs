/*
 * Queries a taxpayer's registration by state plus CNPJ, CPF or IE. EnviarSefaz builds infConsEnv
 * inside ConsCad, serializes it and sends it with the certificate to the CadConsultaCadastro4
 * operation. It keeps the typed reply, the raw XML and the error text on the base class.
 * ConfigServico and CertificadoDigital must be set before the call.
 */
using NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc;
using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.WebServicesIndSinc;
using System;

namespace NFeLib.NFE.ProcessosIndSinc
{
    public class NFeConsultaCadastro : BaseEnvioSefaz<NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc.retConsCad>
    {
        //+++ Implementação da versão 4.00 do layout
        // Consulta Cadastro de Contribuinte informando UF+CPF ou UF+CNPJ ou UF+IE

        private string UF;
        private string numDoc;
        private global::NFeLib.ClassesIndSinc.Enus.TypeDoc tipoDoc;

        /// <summary>
        /// The defaults assigned first are overwritten at once by the arguments, so the stored
        /// values are exactly what the caller passed, null included.
        /// </summary>
        public NFeConsultaCadastro(string UF, string numDoc, global::NFeLib.ClassesIndSinc.Enus.TypeDoc tipoDoc)
        {
            this.UF = string.Empty;
            this.numDoc = string.Empty;
            this.tipoDoc = global::NFeLib.ClassesIndSinc.Enus.TypeDoc.CNPJ;

            this.UF = UF;
            this.numDoc = numDoc;
            this.tipoDoc = tipoDoc;

            this.RetornoSefaz = null;
            this.GetErros = string.Empty;
        }

        public void EnviarSefaz()
        {
            try
            {
                //+++ Monta a solicitação do Consulta Cadastro Contribuinte
                var infCons = new NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc.infConsEnv();

                infCons.xServ = "CONS-CAD";
                infCons.UF = UF;

                // Exactly one document field is filled: CNPJ or CPF when tipoDoc says so, and IE
                // for any other TypeDoc value.
                if (tipoDoc == global::NFeLib.ClassesIndSinc.Enus.TypeDoc.CNPJ) infCons.CNPJ = numDoc;
                else if (tipoDoc == global::NFeLib.ClassesIndSinc.Enus.TypeDoc.CPF) infCons.CPF = numDoc;
                else infCons.IE = numDoc;

                var consCad = new NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc.ConsCad();

                consCad.versao = ConfigServico.Versao;
                consCad.infCons = infCons;

                System.Xml.XmlDocument xmlDoc = Funcoes1.Serializar1(consCad);

                //+++ Envia para SEFAZ
                IWebService objWs;
                objWs = new WebRequestWS
                (
                    ConfigServico,
                    CertificadoDigital, "CadConsultaCadastro4"
                );
                // A Timeout of 0 becomes 60000; any other value, including a negative one, is
                // passed through unchanged.
                objWs.Timeout = (Timeout == 0 ? 60000 : Timeout);
                RetornoSefaz = objWs.NFeConsultaCadastro(xmlDoc);
                XmlRetornoSefaz = objWs.XmlRetornoSefaz;

                //+++ Retorna do objeto XMLDocument o XML retornado pelo Web Service
                if ((RetornoSefaz != null))
                {
                    if ((objWs.GetErros.Length == 0)) XmlRetornoSefaz = objWs.XmlRetornoSefaz;
                }

                GetErros = objWs.GetErros;
            }
            catch (Exception ex)
            {
                // Any exception, for example from a null ConfigServico, ends here with only its
                // message kept in GetErros, and RetornoSefaz keeps whatever it held before.
                GetErros = ex.Message;
            }
        }
    }
}
