using System.Diagnostics;
using Microsoft.Win32;
using System.Security.Principal;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace NFeLib.ClassesIndSinc
{
    public class Structs
    {
        //Parametros
        /// <summary>
        /// Estrutura que guarda os dados para o Enviar Evento para NFe
        /// </summary>
        public struct ParametrosEventoNFe
        {
            /// <summary>
            /// Sequencia do Evento
            /// </summary>
            int m_SeqEvento;
            /// <summary>
            /// seta chave da nfe
            /// </summary>
            /// <remarks>
            /// Chave da NF.
            /// ATENÇÃO:
            /// Esta propriedade será usada somente para os eventos: Cancelamento, cancelamento por substituição e manifestação do destinatário.
            /// Para demais eventos essa propriedade será ignorada, essas informações deverão contar no arquivo XML da NF
            /// </remarks>
            [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
            private string _ChaveNFe;
            /// <summary>
            /// Código do Estado;
            /// </summary>
            [DebuggerBrowsable(DebuggerBrowsableState.Never)]
            private string _UF;
            /// <summary>
            /// CNPJ da Empresa
            /// </summary>
            /// <remarks>
            /// ATENÇÃO:
            /// Valor a ser definido na consulta. 
            /// </remarks>
            string m_CnpjEmpresa;
            /// <summary>
            /// Numero protocolo autorização da NF
            /// </summary>
            string m_NumProtAutNFe;
            /// <summary>
            /// Descrição do motivo do cancelamento
            /// </summary>
            string m_MotivoCancNFe;
            /// <summary>
            /// Versão
            /// </summary>
            /// <remarks>
            /// [1.01, 1.00, 2.00]
            /// </remarks>
            string m_VersaoDados;
            /// <summary>
            /// Tipo Ambiente
            /// </summary>
            /// <remarks>
            /// [1-producao, 2-homologação]
            /// </remarks>
            string m_TipoAmbiente;
            /// <summary>
            /// Código da UF
            /// </summary>
            /// <remarks>
            /// ATENÇÃO:
            /// Mas atenção este campo não é respeitado sempre nos metodos.
            /// Assim para consultar NFs emitidas pelo Rio Grande do Sul deve colocar codUF = 43. 
            /// As NF-e emitidas pelo Rio Grande do Sul são consultadas na SEFAZ-RS e não na SVRS.
            /// </remarks>
            string m_CodUF;
            /// <summary>
            /// URL/EndPoint Webservice
            /// </summary>
            string m_Url;
            /// <summary>
            /// Guarda o texto da CCE
            /// </summary>
            string texto_Correcao;
            /// <summary>
            /// Descricao do Tipo do Evento
            /// </summary>
            string descricao_Evento;
            /// <summary>
            /// Tipo do Evento
            /// </summary>
            global::NFeLib.NFE.UtilsIndSinc.TipoEvento tipo_Evento;
            /// <summary>
            /// Serie Certificado Digital
            /// </summary>
            string Serie_CertDigital;
            /// <summary>
            /// TimeOut for Connecting Webservice (Seconds)
            /// </summary>
            private string _timeout;

            /// <summary>
            /// Guarda o SeqEvento do documento
            /// </summary>
            public int SeqEvento
            {
                get { return m_SeqEvento; }
                set { m_SeqEvento = value; }
            }
            /// <summary>
            /// Guarda Chave da NFE
            /// </summary>
            public string ChaveNFe
            {
                get
                {
                    return _ChaveNFe;
                }

                set
                {
                    _ChaveNFe = value;
                }
            }

            /// <summary>
            /// Guarda a Sigla da UF
            /// </summary>
            public string UF
            {
                get
                {
                    return _UF;
                }

                set
                {
                    _UF = value;
                }
            }

            /// <summary>
            /// Guarda o CnpjEmpresa do documento
            /// </summary>
            public string CnpjEmpresa
            {
                get { return m_CnpjEmpresa; }
                set { m_CnpjEmpresa = value; }
            }

            /// <summary>
            /// Guarda o codigo de autorizacao da nfe
            /// </summary>
            public string NumProtAutNFe
            {
                get
                {
                    return m_NumProtAutNFe;
                }
                set
                {
                    m_NumProtAutNFe = value;
                }
            }

            /// <summary>
            /// Guarda o MotivoCancNFe do documento
            /// </summary>
            public string MotivoCancNFe
            {
                get
                {
                    return m_MotivoCancNFe;
                }
                set
                {
                    m_MotivoCancNFe = value;
                }
            }

            /// <summary>
            /// Guarda Versao dos Dados
            /// </summary>
            public string VersaoDados
            {
                get { return m_VersaoDados; }
                set { m_VersaoDados = value; }
            }
            /// <summary>
            /// Guarda Tipo de ambiente
            /// </summary>
            public string TipoAmbiente
            {
                get { return m_TipoAmbiente; }
                set { m_TipoAmbiente = value; }
            }
            /// <summary>
            /// Guarda CodUF
            /// </summary>
            public string CodUF
            {
                get { return m_CodUF; }
                set { m_CodUF = value; }
            }
            /// <summary>
            /// Guarda URL/EndPoint Webservice
            /// </summary>
            public string Url
            {
                get { return m_Url; }
                set { m_Url = value; }
            }

            /// <summary>
            /// Guarda o texto de correcao do produto
            /// </summary>
            public string TextoCorrecaoCCe
            {
                get
                {
                    return texto_Correcao;
                }
                set
                {
                    texto_Correcao = value;
                }
            }

            /// <summary>
            /// Guarda a descricao do evento
            /// </summary>
            public string DescricaoEvento
            {
                get
                {
                    return descricao_Evento;
                }
                set
                {
                    descricao_Evento = value;
                }
            }
            /// <summary>
            /// Guarda o tipo do evento
            /// </summary>
            public global::NFeLib.NFE.UtilsIndSinc.TipoEvento TipoEvento
            {
                get
                {
                    return tipo_Evento;
                }
                set
                {
                    tipo_Evento = value;
                }
            }

            /// <summary>
            /// Guarda TimeOut
            /// </summary>
            public int Timeout
            {
                get
                {
                    return Conversions.ToInteger(_timeout);
                }

                set
                {
                    _timeout = value.ToString();
                }
            }

            /// <summary>
            /// Guarda Serie_CertDigital
            /// </summary>
            public string SerieCertDigital
            {
                get { return Serie_CertDigital; }
                set { Serie_CertDigital = value; }
            }
        }
        /// <summary>
        /// Estrutura que guarda as informações e parametros para o Download da Nota Fiscal
        /// </summary>
        public struct ParametrosDownloadNFe
        {
            /// <summary>
            /// seta chave da nfe
            /// </summary>
            /// <remarks>
            /// TAG:chNFe
            /// Número da chave da NF Eletronica
            /// </remarks>
            [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
            private string _ChaveNFe;
            /// <summary>
            /// Sigla do Estado
            /// </summary>
            /// <remarks>
            /// ATENCAO: Tem que ter a Sigla (por exemplo SP) não usar Código Numerico.
            /// O campo cUF da TAG chNFe que possui o código númerico do Estado.
            /// </remarks>
            [DebuggerBrowsable(DebuggerBrowsableState.Never)]
            private string _UF;
            /// <summary>
            /// Atribua aqui o CNPJ numérico do Emitente
            /// </summary>
            /// <remarks>
            /// ATENCAO:É o CNPJ do emitente
            /// </remarks>
            string m_CnpjEmpresa;
            /// <summary>
            /// Versão
            /// </summary>
            /// <remarks>
            /// [1.01, 1.00, 2.00]
            /// </remarks>
            string m_VersaoDados;
            /// <summary>
            /// Tipo Ambiente
            /// </summary>
            /// <remarks>
            /// [1-producao, 2-homologação]
            /// </remarks>
            string m_TipoAmbiente;
            /// <summary>
            /// Código do Estado
            /// </summary>
            /// <remarks>
            /// Código do estado numérico, exemplo o Código do estado de SP é 35;
            /// </remarks>
            string m_CodUF;
            /// <summary>
            /// URL/EndPoint Webservice
            /// </summary>
            /// <remarks>
            /// Url para acessar WebService
            /// </remarks>
            string m_Url;
            /// <summary>
            /// Serie Certificado Digital
            /// </summary>
            /// <remarks>
            /// Numero do Serial do Certificado
            /// </remarks>
            string Serie_CertDigital;

            /// <summary>
            /// TimeOut for Connecting Webservice (Seconds)
            /// </summary>
            private string _timeout;

            /// <summary>
            /// Guarda ChaveNFe
            /// </summary>
            public string ChaveNFe
            {
                get
                {
                    return _ChaveNFe;
                }

                set
                {
                    _ChaveNFe = value;
                }
            }

            /// <summary>
            /// Guarda a UF
            /// </summary>
            public string UF
            {
                get
                {
                    return _UF;
                }

                set
                {
                    _UF = value;
                }
            }



            /// <summary>
            /// Guarda o CnpjEmpresa do documento
            /// </summary>
            public string CnpjEmpresa
            {
                get { return m_CnpjEmpresa; }
                set { m_CnpjEmpresa = value; }
            }
            /// <summary>
            /// Guarda Versao dos Dados
            /// </summary>
            public string VersaoDados
            {
                get { return m_VersaoDados; }
                set { m_VersaoDados = value; }
            }
            /// <summary>
            /// Guarda Tipo de ambiente
            /// </summary>
            public string TipoAmbiente
            {
                get { return m_TipoAmbiente; }
                set { m_TipoAmbiente = value; }
            }
            /// <summary>
            /// Guarda CodUF
            /// </summary>
            public string CodUF
            {
                get { return m_CodUF; }
                set { m_CodUF = value; }
            }
            /// <summary>
            /// Guarda URL/EndPoint Webservice
            /// </summary>
            public string Url
            {
                get { return m_Url; }
                set { m_Url = value; }
            }

            /// <summary>
            /// Guarda TimeOut
            /// </summary>
            public int Timeout
            {
                get
                {
                    return Conversions.ToInteger(_timeout);
                }

                set
                {
                    _timeout = value.ToString();
                }
            }

            /// <summary>
            /// Guarda Serie_CertDigital
            /// </summary>
            public string SerieCertDigital
            {
                get { return Serie_CertDigital; }
                set { Serie_CertDigital = value; }
            }

        }
        /// <summary>
        /// Estrutura que guarda as informações e parametros para a Inutilização de NFe
        /// </summary>
        public struct ParametrosInutilizacaoNFe
        {
            /// <summary>
            /// Guarda Serie_CertDigital
            /// </summary>
            [DebuggerBrowsable(DebuggerBrowsableState.Never)]
            private string _SerieCertDigital;
            /// <summary>
            /// Guarda a UF
            /// </summary>
            [DebuggerBrowsable(DebuggerBrowsableState.Never)]
            private string _UF;
            /// <summary>
            /// UF DO EMITENTE NFE/NFCE
            /// </summary>
            /// <remarks>
            /// cUF
            /// </remarks>
            string m_CodUF;
            /// <summary>
            /// Ambiente 1 = PRoducao | 2 = homologacao
            /// </summary>
            /// <remarks>
            /// tpAmb
            /// </remarks>
            string m_TipoAmbiente;
            /// <summary>
            /// CNPJ DA EMPRESA
            /// </summary>
            /// <remarks>
            /// CNPJ
            /// </remarks>
            string m_CnpjEmpresa;
            /// <summary>
            /// Guarda string com ano da Inutilizção
            /// </summary>
            /// <remarks>
            /// ano
            /// </remarks>
            private string _ano;
            /// <summary>
            /// Guarda string com série da NF
            /// </summary>
            /// <remarks>
            /// segNF
            /// </remarks>
            private string _serienf;
            /// <summary>
            /// Guarda string com número Inicial da inutilização
            /// </summary>
            /// <remarks>
            /// numNFIni
            /// </remarks>
            string Num_NF_Ini;
            /// <summary>
            /// Guarda string com número final da inutilização
            /// </summary>
            /// <remarks>
            /// numNFFin
            /// </remarks>
            string Num_NF_Fin;
            /// <summary>
            /// Guarda string com justificativa da inutilização
            /// </summary>
            /// <remarks>
            /// xJust
            /// </remarks>
            string _Justificativa;
            /// <summary>
            /// Guarda o webservice da UF utilizado
            /// </summary>
            private string _url;
            /// <summary>
            /// versão do XML
            /// </summary>
            /// <remarks>
            /// versao
            /// </remarks>
            string m_VersaoDados;

            /// <summary>
            /// Guarda Serie_CertDigital
            /// </summary>
            public string SerieCertDigital
            {
                get
                {
                    return _SerieCertDigital;
                }

                set
                {
                    _SerieCertDigital = value;
                }
            }

            /// <summary>
            /// Guarda a Sigla da UF
            /// </summary>
            public string UF
            {
                get
                {
                    return _UF;
                }

                set
                {
                    _UF = value;
                }
            }

            /// <summary>
            /// Guarda CodUF
            /// </summary>
            public string CodUF
            {
                get { return m_CodUF; }
                set { m_CodUF = value; }
            }
            /// <summary>
            /// Guarda Tipo de ambiente
            /// </summary>
            public string TipoAmbiente
            {
                get { return m_TipoAmbiente; }
                set { m_TipoAmbiente = value; }
            }
            /// <summary>
            /// Guarda o CnpjEmpresa do documento
            /// </summary>
            public string CnpjEmpresa
            {
                get { return m_CnpjEmpresa; }
                set { m_CnpjEmpresa = value; }
            }



            /// <summary>
            /// Guarda o ano da inutilizaçao
            /// </summary>
            public string Ano
            {
                get
                {
                    return _ano;
                }
                set
                {
                    _ano = value;
                }
            }
            /// <summary>
            /// Guarda a série da NFe
            /// </summary>
            public string SerieNF
            {
                get
                {
                    return _serienf;
                }
                set
                {
                    _serienf = value;
                }
            }
            /// <summary>
            /// Guarda o Número inicial da inutilização
            /// </summary>
            public string NumNFIni
            {
                get
                {
                    return Num_NF_Ini;
                }
                set
                {
                    Num_NF_Ini = value;
                }
            }
            /// <summary>
            /// Guarda o número final da inutilização
            /// </summary>
            public string NumNFFin
            {
                get
                {
                    return Num_NF_Fin;
                }
                set
                {
                    Num_NF_Fin = value;
                }
            }
            /// <summary>
            /// Guarda a justificativa da inutilização
            /// </summary>
            public string Justificativa
            {
                get
                {
                    return _Justificativa;
                }
                set
                {
                    _Justificativa = value;
                }
            }
            /// <summary>
            /// Guarda URL/EndPoint Webservice
            /// </summary>
            public string Url
            {
                get { return _url; }
                set { _url = value; }
            }

            /// <summary>
            /// Guarda Versao dos Dados
            /// </summary>
            public string VersaoDados
            {
                get { return m_VersaoDados; }
                set { m_VersaoDados = value; }
            }
        }
    }
}
