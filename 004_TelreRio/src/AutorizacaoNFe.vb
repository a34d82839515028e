' Sends a signed NFC-e XML to the SEFAZ authorisation web service and logs each step, with a
' percentage, in the EnviaCupomNFCe form passed to EnviaLote. The key in
' PDV.ID_ChaveNFeVendaTextBox picks the signed file, the certificate comes from the serial held in
' the module, and the returned status decides what follows. On status 100 the signed NFe and the
' returned protNFe are joined into an nfeProc document, saved in the month folders made by
' CriarPastasEmpresa, optionally printed, and the sale is recorded in PDV. On status 204 a
' contingency resend may be started instead.
Imports System.Xml
Imports NFeLib
Imports NFeLib.NFE.WebServicesIndSinc
Imports NFeLib.NFE
Imports ZXing
Imports ZXing.QrCode
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Xml.XPath
Imports NFeLib.NFE.WebServicesIndSinc.ConfigWsUrls
Imports System.Security.Cryptography.X509Certificates

Module AutorizacaoNFe
    Private FrmImpressao As EnviaCupomNFCe
    ''' <summary>
    ''' Module fields are set when the module is first used, so the certificate serial is read from
    ''' the PDV label only once and later changes to that label are not seen.
    ''' </summary>
    Private _serieCertDig As String = PDV.LabelNumeroSerial.Text
    Private _tipoAmbiente As String = "1"
    Private _xmlProtocoloNFe As XmlDocument = Nothing
    Public Sub EnviaLote(ByVal form As EnviaCupomNFCe)
        ' Strips the "NFe" prefix so the key matches the signed file's name; for example "NFe"
        ' followed by 44 digits becomes just the 44 digits.
        PDV.ID_ChaveNFeVendaTextBox.Text = PDV.ID_ChaveNFeVendaTextBox.Text.Replace("NFe", "")
        FrmImpressao = form
        ' Each step appends a log line, sets the bar and Label6 to the same percentage and calls
        ' Refresh so the form repaints while the blocking work runs on the UI thread.
        FrmImpressao.TextBoxRetorno.Text += "---------------------Localizando Xml na Pasta----------------------------------"
        FrmImpressao.ProgressBar1.Value = 73
        FrmImpressao.Label6.Text = FrmImpressao.ProgressBar1.Value & "%"
        FrmImpressao.Refresh()
        Dim xmlNfe As XmlDocument = New XmlDocument()
        ' Load throws if no signed file exists for the key, and nothing here catches it, so the
        ' exception reaches the caller before anything is sent.
        xmlNfe.Load(My.Application.Info.DirectoryPath & "\" & PDV.CnpjEmitenteTextBox.Text & "\Xml\3 - Gerados Assinados e Validados\" & PDV.ID_ChaveNFeVendaTextBox.Text & ".Xml")
        FrmImpressao.TextBoxRetorno.Text += "---------------------Xml Localizado-----------------------81%-----------"
        FrmImpressao.ProgressBar1.Value = 81
        FrmImpressao.Label6.Text = FrmImpressao.ProgressBar1.Value & "%"
        FrmImpressao.Refresh()
        FrmImpressao.TextBoxRetorno.Text += "---------------------Buscando Serie do certificado-----------------------84%-----------"
        FrmImpressao.ProgressBar1.Value = 84
        FrmImpressao.Label6.Text = FrmImpressao.ProgressBar1.Value & "%"
        FrmImpressao.Refresh()
        Dim cert As X509Certificate2 = CertificadoDigital1.SelecionarCertificado1(_serieCertDig)
        FrmImpressao.TextBoxRetorno.Text += "---------------------Sucesso na localização da série-----------------------87%-----------"
        FrmImpressao.ProgressBar1.Value = 87
        FrmImpressao.Label6.Text = FrmImpressao.ProgressBar1.Value & "%"
        FrmImpressao.Refresh()
        FrmImpressao.TextBoxRetorno.Text += "---------------------Acessando as configurações de autorização-----------------------88%-----------"
        FrmImpressao.ProgressBar1.Value = 88
        FrmImpressao.Label6.Text = FrmImpressao.ProgressBar1.Value & "%"
        FrmImpressao.Refresh()
        Dim cfg As ConfigWsUrls = ConfigWsUrls.ConfigServico("1", "PA", "1", "65", UtilsIndSinc.TipoServico.NFeAutorizacao)
        ' The NFC-e authorisation address is the one chosen in FrmConfigNFe (AutorizacaoNFCe).
        cfg.Url = My.Settings.AutorizacaoNFCe

        FrmImpressao.TextBoxRetorno.Text += "---------------------Configuração ok-----------------------92%-----------"
        FrmImpressao.ProgressBar1.Value = 92
        FrmImpressao.Label6.Text = FrmImpressao.ProgressBar1.Value & "%"
        FrmImpressao.Refresh()
        FrmImpressao.TextBoxRetorno.Text += "---------------------Acessando Novo processo do WebService-----------------------94%-----------"
        FrmImpressao.ProgressBar1.Value = 94
        FrmImpressao.Label6.Text = FrmImpressao.ProgressBar1.Value & "%"
        FrmImpressao.Refresh()
        ' Timeout is 60000, and the "1" given to the constructor is the value the log reports as
        ' Ind Sinc.
        Dim aut = New ProcessosIndSinc.NFeAutorizacaoIndSic("1") With {
                .CertificadoDigital = cert,
                .ConfigServico = cfg,
                .XmlDocAssinado = xmlNfe,
                .Timeout = 60000
            }
        FrmImpressao.TextBoxRetorno.Text += "---------------------Ind Sinc = 1 -----------------------95%-----------"
        FrmImpressao.ProgressBar1.Value = 95
        FrmImpressao.Label6.Text = FrmImpressao.ProgressBar1.Value & "%"
        FrmImpressao.Refresh()
        FrmImpressao.TextBoxRetorno.Text += "---------------------Enviando-----------------------96%-----------"
        FrmImpressao.ProgressBar1.Value = 96
        FrmImpressao.Label6.Text = FrmImpressao.ProgressBar1.Value & "%"
        FrmImpressao.Refresh()
        ' The form stays hidden while the blocking EnviarSefaz call runs and is shown again right
        ' after it.
        FrmImpressao.Hide()
        aut.EnviarSefaz()
        FrmImpressao.Show()
        FrmImpressao.TextBoxRetorno.Text += "---------------------RetornoSefaz-----------------------97%-----------"
        FrmImpressao.ProgressBar1.Value = 97
        FrmImpressao.Label6.Text = FrmImpressao.ProgressBar1.Value & "%"
        FrmImpressao.Refresh()
        ' Each read of the return has its own Try, so a missing part such as a Nothing protNFe
        ' only adds the exception message to the log instead of stopping the method.
        Try
            FrmImpressao.TextBoxRetorno.Text += aut.RetornoSefaz.cStat & aut.RetornoSefaz.xMotivo
        Catch ex As Exception
            FrmImpressao.TextBoxRetorno.Text += ex.Message & " Retorno Log1"
        End Try

        Try
            FrmImpressao.TextBoxRetorno.Text += aut.RetornoSefaz.protNFe.infProt.cStat & aut.RetornoSefaz.protNFe.infProt.xMotivo
        Catch ex As Exception
            FrmImpressao.TextBoxRetorno.Text += ex.Message & " Retorno Log2"
        End Try
        ' With no parsed return there is nothing to save or check, so the method ends after the
        ' logged errors.
        If aut.RetornoSefaz Is Nothing Then
            Return
        End If

        FrmImpressao.TextBoxRetorno.Text += aut.RetornoSefaz.cStat & aut.RetornoSefaz.xMotivo
        Dim proc As XmlDocument = New XmlDocument()
        ' Failures while saving the raw return are swallowed, so the status checks below still
        ' run.
        Try
            proc.LoadXml(aut.XmlRetornoSefaz.OuterXml)
            proc.Save(My.Application.Info.DirectoryPath & "\" & "4-nfe lote Retorno.xml")
            proc.Save(My.Application.Info.DirectoryPath & "\" & PDV.CnpjEmitenteTextBox.Text & "\Xml\4 - Enviados\" & PDV.ID_ChaveNFeVendaTextBox.Text & ".Xml")
        Catch dd As Exception

        End Try

        FrmImpressao.Show()
        Try
            ' Uses "=" rather than "+=", so the receipt number, or the error message, replaces all
            ' the progress text logged so far.
            FrmImpressao.TextBoxRetorno.Text = aut.RetornoSefaz.infRec.nRec
        Catch ex As Exception
            FrmImpressao.TextBoxRetorno.Text = ex.Message
        End Try
        Try
            FrmImpressao.TextBoxRetorno.Text += aut.RetornoSefaz.protNFe.infProt.cStat & aut.RetornoSefaz.protNFe.infProt.xMotivo
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Log3")
        End Try
        ' Any exception in either status branch is caught here and shown in a message box.
        Try
            If aut.RetornoSefaz.protNFe.infProt.cStat = "100" Then
                FrmImpressao.TextBoxRetorno.Text += "---------------------BrasaTix NFCe Autorizada Com Sucesso-----------------------100%-----------"
                FrmImpressao.ProgressBar1.Value = 100
                FrmImpressao.Label6.Text = FrmImpressao.ProgressBar1.Value & "%"
                FrmImpressao.Refresh()
                ' Builds an nfeProc version 4.00 whose root holds the signed NFe and then protNFe,
                ' in that order.
                Dim pp As nfeProc = New nfeProc With {
                        .versao = "4.00"
                    }


                Dim Xmlprocess As XmlDocument = xmlNfe

                frmProcess.Refresh()

                Xmlprocess = FuncoesNFe.Serializar(pp, Nothing)
                ' The signed file's first child is taken as the NFe element, so the file is
                ' expected to begin with that element and not with an XML declaration.
                Xmlprocess.DocumentElement.AppendChild(Xmlprocess.ImportNode(xmlNfe.FirstChild, True))

                Dim protOuter As XmlNode = FuncoesNFe.Serializar(aut.RetornoSefaz.protNFe, Nothing)
                ' Removes the declaration added by serialisation, so FirstChild on the next line
                ' is the protNFe element itself.
                If TypeOf protOuter.FirstChild Is XmlDeclaration Then
                    protOuter.RemoveChild(protOuter.FirstChild)
                End If
                Xmlprocess.DocumentElement.AppendChild(Xmlprocess.ImportNode(protOuter.FirstChild, True))
                frmProcess.Refresh()

                Dim mesDoAno As String = Date.Now.ToString("MM")
                Dim ano As String = Date.Now.ToString("yyyy")
                Dim mes As String = mesDoAno & "-" & ano
                ' Both folders are named "Mês MM-yyyy" and are relative to the current directory,
                ' unlike the signed file, which is read from under the application folder.
                Dim MesPasta As String = PDV.CnpjEmitenteTextBox.Text + "\Xml\4 - Enviados\" & "Mês " & mes
                Dim MesPasta2 As String = PDV.CnpjEmitenteTextBox.Text + "\Xml\5 - Autorizadas\" & "Mês " & mes

                ' Creates the month folders before the two saves below, which would fail if they
                ' were missing.
                CriarPastasEmpresa(PDV.CnpjEmitenteTextBox.Text)
                Xmlprocess.Save(MesPasta + "\" + "NFe" + aut.RetornoSefaz.protNFe.infProt.chNFe + ".Xml")

                ' The file name in the authorised folder includes the NFC-e number from the form
                ' as well as the access key.
                RetornoProtocoloXMLvb.SalvarXml(Xmlprocess, MesPasta2, "RM_PDV_NFC-e_N°" + FrmImpressao.TextBoxNumNFCe.Text + "__" + aut.RetornoSefaz.protNFe.infProt.chNFe + ".Xml")
                frmProcess.Refresh()
                frmProcess.ProgressBar1.Value = 96
                frmProcess.Label1.Text = frmProcess.ProgressBar1.Value & "%"

                If FrmImpressao.CheckBoxImprime.Checked = True Then
                    PDV.PrintDocumentNFCe.Print()
                End If

                ' The authorised key, series, environment, model 65 and protocol number are put
                ' into PDV before GravarVEnda is called.
                PDV.ID_ChaveNFeVendaTextBox.Text = aut.RetornoSefaz.protNFe.infProt.chNFe
                PDV.SerieNFeVendaTextBox.Text = My.Settings.SerieNFCe
                PDV.TipoAmbNFeVendaTextBox.Text = My.Settings.AmbienteNFCe
                PDV.ModNFeVendaTextBox1.Text = 65
                My.Settings.NumNFCe = FrmImpressao.TextBoxNumNFCe.Text
                PDV.NProtNFeVendaTextBox.Text = aut.RetornoSefaz.protNFe.infProt.nProt
                PDV.TipoVendaTextBox.Text = "VENDA ELETRÔNICA"
                PDV.GravarVEnda()

                PDV.LabelInfoNFCE.Text = "Cupom NFCe Autorizado Protocolo de Autorização.: " & aut.RetornoSefaz.protNFe.infProt.nProt & " " & aut.RetornoSefaz.protNFe.infProt.dhRecbto
                frmProcess.Refresh()
                frmProcess.ProgressBar1.Value = 100
                frmProcess.Label1.Text = frmProcess.ProgressBar1.Value & "%"
                frmProcess.Close()

                PDV.Adicionar_NovaVenda_AUTOMATICA()

                ' After the sale is recorded, the pending-receipt flag is cleared, and Save
                ' followed by Reload writes the settings and reads them back.
                Registros.TentativaCupomVendaTextBox.Text = "OK"
                My.Settings.CupomSemRetorno = False
                My.Settings.Save()
                My.Settings.Reload()

                If My.Settings.RecarregarCupom = True Then


                    Registros.LOADpdv()

                    Registros.Focus()
                End If

                FrmImpressao.Close()
            ElseIf aut.RetornoSefaz.protNFe.infProt.cStat = "204" Then 'Duplicidade de Sequecial

                If EnviaCupomNFCe.CheckBoxConsultaDuplicidade.Checked = True Then
                    EnviaCupomNFCe.GerarEnviarNFeContigenciaSemValidar()
                End If

            End If

        Catch exx As Exception
            MessageBox.Show(exx.Message & " Erro do retorno 100")
        End Try

    End Sub

    ''' <summary>
    ''' Cria, quando faltam, as pastas de XML e PDF da empresa (pastaEmpresa: "&lt;CNPJ&gt;", relativa
    ''' à pasta atual, ou o caminho completo), com as pastas do mês atual ("Mês MM-yyyy").
    ''' </summary>
    Public Sub CriarPastasEmpresa(ByVal pastaEmpresa As String)
        Dim mes As String = "Mês " & Date.Now.ToString("MM") & "-" & Date.Now.ToString("yyyy")
        ' Directory.CreateDirectory also makes missing parent folders and leaves existing ones in
        ' place, so calling this for every authorised receipt is harmless.
        For Each pasta As String In {"Xml\1 - Gerados", "Xml\2 - Gerados e Assinados", "Xml\3 - Gerados Assinados e Validados",
                "Xml\4 - Enviados\" & mes, "Xml\5 - Autorizadas\" & mes, "Xml\5 - Autorizadas\NFe\" & mes, "Xml\6 - Rejeitadas\" & mes,
                "PDF\NFe\" & mes, "Pdf"}
            IO.Directory.CreateDirectory(pastaEmpresa & "\" & pasta)
        Next
    End Sub
End Module
