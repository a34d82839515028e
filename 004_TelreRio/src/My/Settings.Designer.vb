Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.11.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "Funcionalidade de Salvamento Automático de Minhas Configurações"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property DigitosLeituraCodigoBalanca() As String
            Get
                Return CType(Me("DigitosLeituraCodigoBalanca"),String)
            End Get
            Set
                Me("DigitosLeituraCodigoBalanca") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property DistanciaTextoCabecalho() As String
            Get
                Return CType(Me("DistanciaTextoCabecalho"),String)
            End Get
            Set
                Me("DistanciaTextoCabecalho") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property DistanciaTextoY() As String
            Get
                Return CType(Me("DistanciaTextoY"),String)
            End Get
            Set
                Me("DistanciaTextoY") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property LocalTextoCabecalho() As String
            Get
                Return CType(Me("LocalTextoCabecalho"),String)
            End Get
            Set
                Me("LocalTextoCabecalho") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CabecalhoImpresso() As Boolean
            Get
                Return CType(Me("CabecalhoImpresso"),Boolean)
            End Get
            Set
                Me("CabecalhoImpresso") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ImpressãoBalaPDV() As Boolean
            Get
                Return CType(Me("ImpressãoBalaPDV"),Boolean)
            End Get
            Set
                Me("ImpressãoBalaPDV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NumNFCe() As String
            Get
                Return CType(Me("NumNFCe"),String)
            End Get
            Set
                Me("NumNFCe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SerieNFCe() As String
            Get
                Return CType(Me("SerieNFCe"),String)
            End Get
            Set
                Me("SerieNFCe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property AmbienteNFCe() As String
            Get
                Return CType(Me("AmbienteNFCe"),String)
            End Get
            Set
                Me("AmbienteNFCe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property TipoEmissao() As String
            Get
                Return CType(Me("TipoEmissao"),String)
            End Get
            Set
                Me("TipoEmissao") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://nfce.svrs.rs.gov.br/ws/NfeAutorizacao/NFeAutorizacao4.asmx")>  _
        Public Property AutorizacaoNFCe() As String
            Get
                Return CType(Me("AutorizacaoNFCe"),String)
            End Get
            Set
                Me("AutorizacaoNFCe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://nfce.svrs.rs.gov.br/ws/NfeRetAutorizacao/NFeRetAutorizacao4.asm"& _ 
            "x")>  _
        Public Property RetAutorizacaoNFCe() As String
            Get
                Return CType(Me("RetAutorizacaoNFCe"),String)
            End Get
            Set
                Me("RetAutorizacaoNFCe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CertificadoInstalado() As String
            Get
                Return CType(Me("CertificadoInstalado"),String)
            End Get
            Set
                Me("CertificadoInstalado") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ContigenciaNFCe() As Boolean
            Get
                Return CType(Me("ContigenciaNFCe"),Boolean)
            End Get
            Set
                Me("ContigenciaNFCe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Admin")>  _
        Public Property UltimoUsuario() As String
            Get
                Return CType(Me("UltimoUsuario"),String)
            End Get
            Set
                Me("UltimoUsuario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://appnfc.sefa.pa.gov.br/portal/view/consultas/nfce/consultanfce.seam")>  _
        Public Property URLConsultaConfigNFce() As String
            Get
                Return CType(Me("URLConsultaConfigNFce"),String)
            End Get
            Set
                Me("URLConsultaConfigNFce") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0123456789")>  _
        Public Property CSCEmpresaConfNFCe() As String
            Get
                Return CType(Me("CSCEmpresaConfNFCe"),String)
            End Get
            Set
                Me("CSCEmpresaConfNFCe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SenhaCertificado() As String
            Get
                Return CType(Me("SenhaCertificado"),String)
            End Get
            Set
                Me("SenhaCertificado") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0000000000000000")>  _
        Public Property SerialNumberCertificado() As String
            Get
                Return CType(Me("SerialNumberCertificado"),String)
            End Get
            Set
                Me("SerialNumberCertificado") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1507953")>  _
        Public Property UF_FG_NFe() As String
            Get
                Return CType(Me("UF_FG_NFe"),String)
            End Get
            Set
                Me("UF_FG_NFe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("65")>  _
        Public Property ModNFCe() As String
            Get
                Return CType(Me("ModNFCe"),String)
            End Get
            Set
                Me("ModNFCe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property BaixaAutoEstoque() As Boolean
            Get
                Return CType(Me("BaixaAutoEstoque"),Boolean)
            End Get
            Set
                Me("BaixaAutoEstoque") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VendaPendente() As Boolean
            Get
                Return CType(Me("VendaPendente"),Boolean)
            End Get
            Set
                Me("VendaPendente") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PerguntaTipoVenda() As Boolean
            Get
                Return CType(Me("PerguntaTipoVenda"),Boolean)
            End Get
            Set
                Me("PerguntaTipoVenda") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ParcelasAutomaticas() As Boolean
            Get
                Return CType(Me("ParcelasAutomaticas"),Boolean)
            End Get
            Set
                Me("ParcelasAutomaticas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AbilitaAlteracaoQtdPreco() As Boolean
            Get
                Return CType(Me("AbilitaAlteracaoQtdPreco"),Boolean)
            End Get
            Set
                Me("AbilitaAlteracaoQtdPreco") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("F10")>  _
        Public Property TeclaFinalizar() As String
            Get
                Return CType(Me("TeclaFinalizar"),String)
            End Get
            Set
                Me("TeclaFinalizar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FiltrarItensConsulta() As Boolean
            Get
                Return CType(Me("FiltrarItensConsulta"),Boolean)
            End Get
            Set
                Me("FiltrarItensConsulta") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property GravarVendaQuedaEnergia() As Boolean
            Get
                Return CType(Me("GravarVendaQuedaEnergia"),Boolean)
            End Get
            Set
                Me("GravarVendaQuedaEnergia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property NaoImprimirVenda() As Boolean
            Get
                Return CType(Me("NaoImprimirVenda"),Boolean)
            End Get
            Set
                Me("NaoImprimirVenda") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ImpressaoMode() As Boolean
            Get
                Return CType(Me("ImpressaoMode"),Boolean)
            End Get
            Set
                Me("ImpressaoMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PedirVendedorNaFinalizacao() As Boolean
            Get
                Return CType(Me("PedirVendedorNaFinalizacao"),Boolean)
            End Get
            Set
                Me("PedirVendedorNaFinalizacao") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("VENDA")>  _
        Public Property TipodePedido() As String
            Get
                Return CType(Me("TipodePedido"),String)
            End Get
            Set
                Me("TipodePedido") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("NORMAL")>  _
        Public Property TipoLeitora() As String
            Get
                Return CType(Me("TipoLeitora"),String)
            End Get
            Set
                Me("TipoLeitora") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VenderControleEstPDV() As Boolean
            Get
                Return CType(Me("VenderControleEstPDV"),Boolean)
            End Get
            Set
                Me("VenderControleEstPDV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("NAO")>  _
        Public Property ContratoRenovado() As String
            Get
                Return CType(Me("ContratoRenovado"),String)
            End Get
            Set
                Me("ContratoRenovado") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PRETO")>  _
        Public Property TemaPDV() As String
            Get
                Return CType(Me("TemaPDV"),String)
            End Get
            Set
                Me("TemaPDV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MelhoraPesquisaPDV() As Boolean
            Get
                Return CType(Me("MelhoraPesquisaPDV"),Boolean)
            End Get
            Set
                Me("MelhoraPesquisaPDV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ImprimeCupom() As Boolean
            Get
                Return CType(Me("ImprimeCupom"),Boolean)
            End Get
            Set
                Me("ImprimeCupom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ContigenciaAutoSemMSG() As Boolean
            Get
                Return CType(Me("ContigenciaAutoSemMSG"),Boolean)
            End Get
            Set
                Me("ContigenciaAutoSemMSG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SalvarNumeroDaContigencia() As Boolean
            Get
                Return CType(Me("SalvarNumeroDaContigencia"),Boolean)
            End Get
            Set
                Me("SalvarNumeroDaContigencia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("999")>  _
        Public Property SerieContigencia() As String
            Get
                Return CType(Me("SerieContigencia"),String)
            End Get
            Set
                Me("SerieContigencia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("NÃO")>  _
        Public Property TemaPadrao() As String
            Get
                Return CType(Me("TemaPadrao"),String)
            End Get
            Set
                Me("TemaPadrao") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UsuPDV() As Boolean
            Get
                Return CType(Me("UsuPDV"),Boolean)
            End Get
            Set
                Me("UsuPDV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property EspacoLinas() As String
            Get
                Return CType(Me("EspacoLinas"),String)
            End Get
            Set
                Me("EspacoLinas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PesquisaAvancReceber() As Boolean
            Get
                Return CType(Me("PesquisaAvancReceber"),Boolean)
            End Get
            Set
                Me("PesquisaAvancReceber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CalcularPercVendaNosItens() As Boolean
            Get
                Return CType(Me("CalcularPercVendaNosItens"),Boolean)
            End Get
            Set
                Me("CalcularPercVendaNosItens") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ImpressaoGenerica() As Boolean
            Get
                Return CType(Me("ImpressaoGenerica"),Boolean)
            End Get
            Set
                Me("ImpressaoGenerica") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ContinuaImpressao40() As Boolean
            Get
                Return CType(Me("ContinuaImpressao40"),Boolean)
            End Get
            Set
                Me("ContinuaImpressao40") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PesquisaAvancada() As Boolean
            Get
                Return CType(Me("PesquisaAvancada"),Boolean)
            End Get
            Set
                Me("PesquisaAvancada") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrecoAtacado() As Boolean
            Get
                Return CType(Me("PrecoAtacado"),Boolean)
            End Get
            Set
                Me("PrecoAtacado") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VerificaCodigoBalancaM() As Boolean
            Get
                Return CType(Me("VerificaCodigoBalancaM"),Boolean)
            End Get
            Set
                Me("VerificaCodigoBalancaM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5,2")>  _
        Public Property DescontoMaxVendedor() As String
            Get
                Return CType(Me("DescontoMaxVendedor"),String)
            End Get
            Set
                Me("DescontoMaxVendedor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HabilitaCuponsAutomaticos() As Boolean
            Get
                Return CType(Me("HabilitaCuponsAutomaticos"),Boolean)
            End Get
            Set
                Me("HabilitaCuponsAutomaticos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Bloqueiaregistros() As Boolean
            Get
                Return CType(Me("Bloqueiaregistros"),Boolean)
            End Get
            Set
                Me("Bloqueiaregistros") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("64, 64, 64")>  _
        Public Property CorFundoPanelVendaAndamento() As Global.System.Drawing.Color
            Get
                Return CType(Me("CorFundoPanelVendaAndamento"),Global.System.Drawing.Color)
            End Get
            Set
                Me("CorFundoPanelVendaAndamento") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("224, 224, 224")>  _
        Public Property CorFundoPanelVendaConcluida() As Global.System.Drawing.Color
            Get
                Return CType(Me("CorFundoPanelVendaConcluida"),Global.System.Drawing.Color)
            End Get
            Set
                Me("CorFundoPanelVendaConcluida") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("224, 224, 224")>  _
        Public Property CorFontePanelVendaAndamento() As Global.System.Drawing.Color
            Get
                Return CType(Me("CorFontePanelVendaAndamento"),Global.System.Drawing.Color)
            End Get
            Set
                Me("CorFontePanelVendaAndamento") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("64, 64, 64")>  _
        Public Property CorFontePanelVendaConcluida() As Global.System.Drawing.Color
            Get
                Return CType(Me("CorFontePanelVendaConcluida"),Global.System.Drawing.Color)
            End Get
            Set
                Me("CorFontePanelVendaConcluida") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ImpressaoPersonalizada() As Boolean
            Get
                Return CType(Me("ImpressaoPersonalizada"),Boolean)
            End Get
            Set
                Me("ImpressaoPersonalizada") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PEsquisaCodigo() As Boolean
            Get
                Return CType(Me("PEsquisaCodigo"),Boolean)
            End Get
            Set
                Me("PEsquisaCodigo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PesquisaControle() As Boolean
            Get
                Return CType(Me("PesquisaControle"),Boolean)
            End Get
            Set
                Me("PesquisaControle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PesquisaDescricao() As Boolean
            Get
                Return CType(Me("PesquisaDescricao"),Boolean)
            End Get
            Set
                Me("PesquisaDescricao") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AbilitaGaveta() As Boolean
            Get
                Return CType(Me("AbilitaGaveta"),Boolean)
            End Get
            Set
                Me("AbilitaGaveta") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SomarCaixaTodasFormas() As Boolean
            Get
                Return CType(Me("SomarCaixaTodasFormas"),Boolean)
            End Get
            Set
                Me("SomarCaixaTodasFormas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CalculardiferencaDinheiro() As Boolean
            Get
                Return CType(Me("CalculardiferencaDinheiro"),Boolean)
            End Get
            Set
                Me("CalculardiferencaDinheiro") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SomarDaTabelaPag() As Boolean
            Get
                Return CType(Me("SomarDaTabelaPag"),Boolean)
            End Get
            Set
                Me("SomarDaTabelaPag") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Impressaodetalhada() As Boolean
            Get
                Return CType(Me("Impressaodetalhada"),Boolean)
            End Get
            Set
                Me("Impressaodetalhada") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ConsultaDuplicidade() As Boolean
            Get
                Return CType(Me("ConsultaDuplicidade"),Boolean)
            End Get
            Set
                Me("ConsultaDuplicidade") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DiasVenc() As Boolean
            Get
                Return CType(Me("DiasVenc"),Boolean)
            End Get
            Set
                Me("DiasVenc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property FolhaImpressaoPrazo() As String
            Get
                Return CType(Me("FolhaImpressaoPrazo"),String)
            End Get
            Set
                Me("FolhaImpressaoPrazo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CupomSemRetorno() As Boolean
            Get
                Return CType(Me("CupomSemRetorno"),Boolean)
            End Get
            Set
                Me("CupomSemRetorno") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property RecarregarCupom() As Boolean
            Get
                Return CType(Me("RecarregarCupom"),Boolean)
            End Get
            Set
                Me("RecarregarCupom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FixaFormaPag() As Boolean
            Get
                Return CType(Me("FixaFormaPag"),Boolean)
            End Get
            Set
                Me("FixaFormaPag") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DINHEIRO")>  _
        Public Property PagamentoSelecionado() As String
            Get
                Return CType(Me("PagamentoSelecionado"),String)
            End Get
            Set
                Me("PagamentoSelecionado") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property BaixaEstoquePeloSqlServer() As Boolean
            Get
                Return CType(Me("BaixaEstoquePeloSqlServer"),Boolean)
            End Get
            Set
                Me("BaixaEstoquePeloSqlServer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Não é documento Fiscal")>  _
        Public Property FimDoc() As String
            Get
                Return CType(Me("FimDoc"),String)
            End Get
            Set
                Me("FimDoc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property HabilitaDiversos() As Boolean
            Get
                Return CType(Me("HabilitaDiversos"),Boolean)
            End Get
            Set
                Me("HabilitaDiversos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DesabilitaLeituraBalanca() As Boolean
            Get
                Return CType(Me("DesabilitaLeituraBalanca"),Boolean)
            End Get
            Set
                Me("DesabilitaLeituraBalanca") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property GravarVendasFim() As Boolean
            Get
                Return CType(Me("GravarVendasFim"),Boolean)
            End Get
            Set
                Me("GravarVendasFim") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NaoPerguntarAcumulaItemVenda() As Boolean
            Get
                Return CType(Me("NaoPerguntarAcumulaItemVenda"),Boolean)
            End Get
            Set
                Me("NaoPerguntarAcumulaItemVenda") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property BloqueiaiTemSemEstoque() As Boolean
            Get
                Return CType(Me("BloqueiaiTemSemEstoque"),Boolean)
            End Get
            Set
                Me("BloqueiaiTemSemEstoque") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NumeroNFe() As Integer
            Get
                Return CType(Me("NumeroNFe"),Integer)
            End Get
            Set
                Me("NumeroNFe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property BloqueiaFiltro() As Boolean
            Get
                Return CType(Me("BloqueiaFiltro"),Boolean)
            End Get
            Set
                Me("BloqueiaFiltro") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LembrarCredencial() As Boolean
            Get
                Return CType(Me("LembrarCredencial"),Boolean)
            End Get
            Set
                Me("LembrarCredencial") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SenhaUlt() As String
            Get
                Return CType(Me("SenhaUlt"),String)
            End Get
            Set
                Me("SenhaUlt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://nfe.svrs.rs.gov.br/ws/NfeAutorizacao/NFeAutorizacao4.asmx")>  _
        Public Property AutorizaNotaFiscal() As String
            Get
                Return CType(Me("AutorizaNotaFiscal"),String)
            End Get
            Set
                Me("AutorizaNotaFiscal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://nfe.svrs.rs.gov.br/ws/NfeRetAutorizacao/NFeRetAutorizacao4.asmx")>  _
        Public Property RetAutorizaNotaFiscal() As String
            Get
                Return CType(Me("RetAutorizaNotaFiscal"),String)
            End Get
            Set
                Me("RetAutorizaNotaFiscal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PDV03")>  _
        Public Property MaquinaRede() As String
            Get
                Return CType(Me("MaquinaRede"),String)
            End Get
            Set
                Me("MaquinaRede") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VenderSemEstoque() As Boolean
            Get
                Return CType(Me("VenderSemEstoque"),Boolean)
            End Get
            Set
                Me("VenderSemEstoque") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial Narrow, 8.25pt, style=Bold")>  _
        Public Property FonteEmitenteImpressao() As Global.System.Drawing.Font
            Get
                Return CType(Me("FonteEmitenteImpressao"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FonteEmitenteImpressao") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FiltroOpcionalRede() As Boolean
            Get
                Return CType(Me("FiltroOpcionalRede"),Boolean)
            End Get
            Set
                Me("FiltroOpcionalRede") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VendaFiscal() As Boolean
            Get
                Return CType(Me("VendaFiscal"),Boolean)
            End Get
            Set
                Me("VendaFiscal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("><infProt")>  _
        Public Property xmlnsProtvazio() As String
            Get
                Return CType(Me("xmlnsProtvazio"),String)
            End Get
            Set
                Me("xmlnsProtvazio") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""http://www.portalfiscal.inf.br/nfe""")>  _
        Public Property xmlnsProtComp() As String
            Get
                Return CType(Me("xmlnsProtComp"),String)
            End Get
            Set
                Me("xmlnsProtComp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""4.00""")>  _
        Public Property VersaoFiscal() As String
            Get
                Return CType(Me("VersaoFiscal"),String)
            End Get
            Set
                Me("VersaoFiscal") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=SERVIDOR;Initial Catalog=_ObsaTo;Persist Security Info=True;" & _ 
            "User ID=sa;Password=SENHA_AQUI;Encrypt=False")>  _
        Public ReadOnly Property _OBSATOConnectionString() As String
            Get
                Return CType(Me("_OBSATOConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property habilitaTrocaTurno() As Boolean
            Get
                Return CType(Me("habilitaTrocaTurno"),Boolean)
            End Get
            Set
                Me("habilitaTrocaTurno") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ABERTO")>  _
        Public Property StatusCaixa() As String
            Get
                Return CType(Me("StatusCaixa"),String)
            End Get
            Set
                Me("StatusCaixa") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ModoMercado() As Boolean
            Get
                Return CType(Me("ModoMercado"),Boolean)
            End Get
            Set
                Me("ModoMercado") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TaxaCartao() As String
            Get
                Return CType(Me("TaxaCartao"),String)
            End Get
            Set
                Me("TaxaCartao") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TaxaCrediario() As String
            Get
                Return CType(Me("TaxaCrediario"),String)
            End Get
            Set
                Me("TaxaCrediario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AcusarVendaSemAbertura() As Boolean
            Get
                Return CType(Me("AcusarVendaSemAbertura"),Boolean)
            End Get
            Set
                Me("AcusarVendaSemAbertura") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AtualizaControleReceber() As Boolean
            Get
                Return CType(Me("AtualizaControleReceber"),Boolean)
            End Get
            Set
                Me("AtualizaControleReceber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TaxaOutros() As String
            Get
                Return CType(Me("TaxaOutros"),String)
            End Get
            Set
                Me("TaxaOutros") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RepararDadosNoIncializar() As Boolean
            Get
                Return CType(Me("RepararDadosNoIncializar"),Boolean)
            End Get
            Set
                Me("RepararDadosNoIncializar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Coloque aqui")>  _
        Public Property PixDevAplicationKey() As String
            Get
                Return CType(Me("PixDevAplicationKey"),String)
            End Get
            Set
                Me("PixDevAplicationKey") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Coloque aqui")>  _
        Public Property PixClienteIdCredencOAuth() As String
            Get
                Return CType(Me("PixClienteIdCredencOAuth"),String)
            End Get
            Set
                Me("PixClienteIdCredencOAuth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Coloque aqui")>  _
        Public Property PixClienteSecret() As String
            Get
                Return CType(Me("PixClienteSecret"),String)
            End Get
            Set
                Me("PixClienteSecret") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PixStatico() As Boolean
            Get
                Return CType(Me("PixStatico"),Boolean)
            End Get
            Set
                Me("PixStatico") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PixDinamico() As Boolean
            Get
                Return CType(Me("PixDinamico"),Boolean)
            End Get
            Set
                Me("PixDinamico") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property BloquearValorPix() As Boolean
            Get
                Return CType(Me("BloquearValorPix"),Boolean)
            End Get
            Set
                Me("BloquearValorPix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Certificado.pfx")>  _
        Public Property PixCaminhoCerficadoPfx() As String
            Get
                Return CType(Me("PixCaminhoCerficadoPfx"),String)
            End Get
            Set
                Me("PixCaminhoCerficadoPfx") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1234")>  _
        Public Property PixSenhaCertificadoPfx() As String
            Get
                Return CType(Me("PixSenhaCertificadoPfx"),String)
            End Get
            Set
                Me("PixSenhaCertificadoPfx") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://api-pix.sicredi.com.br")>  _
        Public Property PixUrlBaseSicredi() As String
            Get
                Return CType(Me("PixUrlBaseSicredi"),String)
            End Get
            Set
                Me("PixUrlBaseSicredi") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TokenPix() As String
            Get
                Return CType(Me("TokenPix"),String)
            End Get
            Set
                Me("TokenPix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StatusPix() As String
            Get
                Return CType(Me("StatusPix"),String)
            End Get
            Set
                Me("StatusPix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TxIdPix() As String
            Get
                Return CType(Me("TxIdPix"),String)
            End Get
            Set
                Me("TxIdPix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CopiaColaPix() As String
            Get
                Return CType(Me("CopiaColaPix"),String)
            End Get
            Set
                Me("CopiaColaPix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property BloquearAtacado() As Boolean
            Get
                Return CType(Me("BloquearAtacado"),Boolean)
            End Get
            Set
                Me("BloquearAtacado") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8081")>  _
        Public Property Porta() As String
            Get
                Return CType(Me("Porta"),String)
            End Get
            Set
                Me("Porta") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("203.0.113.10")>  _
        Public Property ServidorIP() As String
            Get
                Return CType(Me("ServidorIP"),String)
            End Get
            Set
                Me("ServidorIP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PermitirRemoto() As Boolean
            Get
                Return CType(Me("PermitirRemoto"),Boolean)
            End Get
            Set
                Me("PermitirRemoto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property BancoSicrediPix() As Boolean
            Get
                Return CType(Me("BancoSicrediPix"),Boolean)
            End Get
            Set
                Me("BancoSicrediPix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BancoBrasilPix() As Boolean
            Get
                Return CType(Me("BancoBrasilPix"),Boolean)
            End Get
            Set
                Me("BancoBrasilPix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CobrancaCriada() As String
            Get
                Return CType(Me("CobrancaCriada"),String)
            End Get
            Set
                Me("CobrancaCriada") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ConsultaCobrancaCriada() As String
            Get
                Return CType(Me("ConsultaCobrancaCriada"),String)
            End Get
            Set
                Me("ConsultaCobrancaCriada") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5000")>  _
        Public Property SegundosPix() As String
            Get
                Return CType(Me("SegundosPix"),String)
            End Get
            Set
                Me("SegundosPix") = value
            End Set
        End Property
    End Class
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
