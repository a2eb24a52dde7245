Imports System.IO
Imports System.Xml

''' <summary>
''' Signs the NF-e exported by frmEmisaoNfe (PastaAssinadas\chave.xml holds the signed batch), sends
''' it to SEFAZ with the services of the layout in use (2.00: NfeRecepcao2/NfeRetRecepcao2, 3.10:
''' NfeAutorizacao/NfeRetAutorizacao), polls the receipt and writes PastaAutorizadas\chave-procNfe.xml.
''' frmEmisaoNfe.strArquivoProcessado receives "OK", "NOK" or "AGUARDANDO" (sent, no final answer).
''' </summary>
Public Class frmProcesNfe

    ''' <summary>
    ''' "AGUARDANDO" marks a note that was sent earlier without a final answer. It makes
    ''' ProcessarNfe query the key first and reuse the signed file already on disk.
    ''' </summary>
    Public strStatus As String = ""
    ''' <summary>
    ''' The access key names the files in PastaRemessas, PastaAssinadas and PastaAutorizadas, and it
    ''' picks this note's protNFe out of batch answers.
    ''' </summary>
    Public strChaveAcesso As String = ""
    ''' <summary>
    ''' This number becomes the idLote of the batch that is sent.
    ''' </summary>
    Public intCodNF As Integer
    Public strUF As String = ""
    ''' <summary>
    ''' Only the first character is sent as tpAmb: "1" selects the production services, and any
    ''' other value selects homologation.
    ''' </summary>
    Public strTipoAmb As String = ""
    ''' <summary>
    ''' This is the unsigned XML. When it is empty or missing, PastaRemessas\chave.xml is used
    ''' instead.
    ''' </summary>
    Public strCaminhoNfe As String = ""

    Private Const NsNfe As String = "http://www.portalfiscal.inf.br/nfe"

    ''' <summary>
    ''' Each time the window is shown, the log and the bar are cleared and Fechar is locked. The
    ''' work then starts from the timer, so it runs after the window has appeared.
    ''' </summary>
    Private Sub frmProcesNfe_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            memLog.Text = ""
            pbcProgresso.Position = 0
            btnFechar.Enabled = False
            tmrIniciar.Start()
        End If
    End Sub

    ''' <summary>
    ''' Runs once the window shows. Authorised: closes by itself (and shows the DANFE). Otherwise the
    ''' reason stays on screen until the user presses Fechar.
    ''' </summary>
    Private Sub tmrIniciar_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrIniciar.Tick
        ' The timer is stopped first because the DoEvents calls in Registrar and Esperar would
        ' otherwise let it tick again and restart the whole process inside itself.
        tmrIniciar.Stop()
        Dim strMensagem As String = ""
        ' "NOK" stays the result when ProcessarNfe throws, and the exception text becomes the
        ' message shown.
        Dim strResultado As String = "NOK"
        Try
            strResultado = ProcessarNfe(strMensagem)
        Catch ex As Exception
            strMensagem = ex.Message
        End Try
        ' The result reaches frmEmisaoNfe before any branch, so the caller sees it whether or not
        ' the window closes by itself.
        frmEmisaoNfe.strArquivoProcessado = strResultado
        If strResultado <> "OK" Then
            lblStatus.Text = If(strResultado = "AGUARDANDO", "NF-e aguardando o retorno da SEFAZ.", "NF-e não autorizada.")
            Registrar(strMensagem)
            btnFechar.Enabled = True
            btnFechar.Focus()
            Exit Sub
        End If
        ' Errors while generating the DANFE are ignored here, so the note is still reported as
        ' "OK" to frmEmisaoNfe.
        Me.Close()
        Try
            ' NanoBanco "0" is the SQL Server mode; any other value uses the Access version of the
            ' DANFE.
            If NanoBanco = "0" Then
                GerarDanfe.GerarDanfe(PastaAutorizadas & "\" & strChaveAcesso & "-procNfe.xml", True)
            Else
                GerarDanfe.GerarDanfeAccess(PastaAutorizadas & "\" & strChaveAcesso & "-procNfe.xml", True)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Function ProcessarNfe(ByRef strMensagem As String) As String
        Dim strAmb As String = Strings.Left(strTipoAmb, 1)
        Dim strUrlEnvio, strUrlRecibo As String
        ' "2.00" selects the old reception services; any other VersaoXml uses the 3.10
        ' authorisation services.
        If VersaoXml = "2.00" Then
            strUrlEnvio = WebService(strUF, If(strAmb = "1", "NFERECEPCAO", "NFERECEPCAOHOMOLOGA"))
            strUrlRecibo = WebService(strUF, If(strAmb = "1", "NFERETRECEPCAO", "NFERETRECEPCAOHOMOLOGA"))
        Else
            strUrlEnvio = WebService(strUF, If(strAmb = "1", "NFEAUTORIZACAO", "NFEAUTORIZACAOHOMOLOGA"))
            strUrlRecibo = WebService(strUF, If(strAmb = "1", "NFERETAUTORIZACAO", "NFERETAUTORIZACAOHOMOLOGA"))
        End If
        ' Missing addresses stop the process before the certificate, the signing or any network
        ' call.
        If strUrlEnvio = "" OrElse strUrlRecibo = "" Then
            strMensagem = "Endereços dos serviços da SEFAZ (" & strUF & ") não encontrados em " & PastaWebServices & "!"
            Return "NOK"
        End If

        Etapa(5, "Verificando o certificado digital...")
        ' A certificate is chosen only when none is held yet; a failure is reported through a
        ' non-empty strErro.
        If modFuncoes.certificate Is Nothing Then
            Dim strErro As String = ""
            Dim oCertificado As New AssinaturaDigital()
            oCertificado.SelecionarCertificado(CertificadoDigital, strErro)
            If strErro <> "" Then
                strMensagem = strErro
                Return "NOK"
            End If
        End If
        VerificarPasta(PastaAssinadas)
        VerificarPasta(PastaAutorizadas)
        ' This file is both the batch that is sent and the source from which GravarAutorizada
        ' builds nfeProc.
        Dim strAssinada As String = PastaAssinadas & "\" & strChaveAcesso & ".xml"

        ' Sent before without a final answer: SEFAZ may already have authorised it.
        If strStatus = "AGUARDANDO" Then
            Etapa(10, "Consultando a situação da NF-e " & strChaveAcesso & "...")
            Dim oSituacao As XmlElement
            Try
                ' A failed query keeps the note in "AGUARDANDO", so the next attempt queries again
                ' instead of resending blindly.
                oSituacao = C_WebService.ConsultarSituacao(strChaveAcesso, strUF, strAmb)
            Catch ex As Exception
                strMensagem = "Sem retorno da SEFAZ: " & ex.Message
                Return "AGUARDANDO"
            End Try
            Registrar(C_WebService.Campo(oSituacao, "cStat") & " - " & C_WebService.Campo(oSituacao, "xMotivo"))
            Select Case C_WebService.Campo(oSituacao, "cStat")
                ' 100 and 150 are the authorised statuses; the protocol is taken from the query
                ' answer and nothing is sent.
                Case "100", "150"
                    Return GravarAutorizada(strAssinada, No(oSituacao, "protNFe"))
                ' 217 (the note is not in SEFAZ's base) leaves the Select and falls through to
                ' signing and sending.
                Case "217"
                Case Else
                    strMensagem = C_WebService.Campo(oSituacao, "cStat") & " - " & C_WebService.Campo(oSituacao, "xMotivo")
                    Return "NOK"
            End Select
        End If

        ' A waiting note whose signed batch exists is resent from that file unchanged. It is
        ' signed again only when there is no such file.
        If Not (strStatus = "AGUARDANDO" AndAlso File.Exists(strAssinada)) Then
            Etapa(20, "Assinando a NF-e " & strChaveAcesso & "...")
            Dim strOrigem As String = strCaminhoNfe
            If strOrigem = "" OrElse Not File.Exists(strOrigem) Then strOrigem = PastaRemessas & "\" & strChaveAcesso & ".xml"
            If Not File.Exists(strOrigem) Then
                strMensagem = "Arquivo " & strOrigem & " não encontrado!"
                Return "NOK"
            End If
            Dim oAssinatura As New AssinaturaDigital()
            ' Assinar returns 0 on success; any other value comes with a reason in
            ' mensagemResultado.
            If oAssinatura.Assinar(File.ReadAllText(strOrigem), "infNFe", modFuncoes.certificate) <> 0 Then
                strMensagem = oAssinatura.mensagemResultado
                Return "NOK"
            End If
            Dim strNfe As String = oAssinatura.XMLStringAssinado
            ' Everything before "<NFe" is cut so the signed note can sit inside enviNFe without
            ' its own XML declaration.
            strNfe = strNfe.Substring(strNfe.IndexOf("<NFe"))
            Dim strLote As String = "<?xml version=""1.0"" encoding=""UTF-8""?><enviNFe xmlns=""" & NsNfe & """ versao=""" & VersaoXml & """><idLote>" & intCodNF & "</idLote>"
            ' indSinc 0 asks for asynchronous processing and is written only in the 3.10 layout.
            If VersaoXml <> "2.00" Then strLote &= "<indSinc>0</indSinc>"
            File.WriteAllText(strAssinada, strLote & strNfe & "</enviNFe>")
        End If

        Etapa(40, "Transmitindo a NF-e para a SEFAZ...")
        Dim oLote As New XmlDocument()
        ' Whitespace is preserved so the signed text reaches SEFAZ exactly as it was signed.
        oLote.PreserveWhitespace = True
        oLote.Load(strAssinada)
        Dim oRetorno As XmlNode
        Try
            ' A failed transmission returns "AGUARDANDO" because the batch may still have reached
            ' SEFAZ.
            oRetorno = EnviarLote(oLote, strUrlEnvio)
        Catch ex As Exception
            strMensagem = "Sem retorno da SEFAZ na transmissão: " & ex.Message
            Return "AGUARDANDO"
        End Try
        Registrar(C_WebService.Campo(oRetorno, "cStat") & " - " & C_WebService.Campo(oRetorno, "xMotivo"))

        Dim oProtocolo As XmlElement = Nothing
        Select Case C_WebService.Campo(oRetorno, "cStat")
            ' 103 means the batch was received. The receipt is polled up to 5 times, waiting tMed
            ' seconds each time and never less than 1 second, so an empty tMed waits 1 second. The
            ' bar moves 55, 60, … 75.
            Case "103"
                Dim strRecibo As String = C_WebService.Campo(No(oRetorno, "infRec"), "nRec")
                Dim intEspera As Integer = Val(C_WebService.Campo(No(oRetorno, "infRec"), "tMed"))
                For intTentativa As Integer = 1 To 5
                    Etapa(50 + intTentativa * 5, "Consultando o recibo " & strRecibo & " (" & intTentativa & ")...")
                    Esperar(Math.Max(1, intEspera))
                    Dim oRecibo As XmlNode
                    Try
                        oRecibo = ConsultarRecibo(strRecibo, strAmb, strUrlRecibo)
                    Catch ex As Exception
                        strMensagem = "Sem retorno da SEFAZ na consulta do recibo " & strRecibo & ": " & ex.Message
                        Return "AGUARDANDO"
                    End Try
                    Registrar(C_WebService.Campo(oRecibo, "cStat") & " - " & C_WebService.Campo(oRecibo, "xMotivo"))
                    Select Case C_WebService.Campo(oRecibo, "cStat")
                        ' 104 means the batch was processed, and this note's protocol is taken
                        ' from the answer. 105 means it is still processing, so the loop polls
                        ' again. Any other status ends in NOK.
                        Case "104"
                            oProtocolo = ProtocoloDaChave(oRecibo)
                            Exit For
                        Case "105"
                        Case Else
                            strMensagem = C_WebService.Campo(oRecibo, "cStat") & " - " & C_WebService.Campo(oRecibo, "xMotivo")
                            Return "NOK"
                    End Select
                Next
                ' After five answers of 105 the note stays waiting, and its signed file is kept
                ' for the next attempt.
                If oProtocolo Is Nothing Then
                    strMensagem = "A SEFAZ ainda não processou o lote " & strRecibo & ". A NF-e ficará aguardando."
                    Return "AGUARDANDO"
                End If
            ' A 104 in the send answer itself means the batch was processed at once, with no
            ' receipt to poll.
            Case "104"
                oProtocolo = ProtocoloDaChave(oRetorno)
            Case Else
                strMensagem = C_WebService.Campo(oRetorno, "cStat") & " - " & C_WebService.Campo(oRetorno, "xMotivo")
                Return "NOK"
        End Select
        ' This happens when the answer carried no protNFe with this access key.
        If oProtocolo Is Nothing Then
            strMensagem = "A SEFAZ não devolveu o protocolo da NF-e " & strChaveAcesso & "!"
            Return "NOK"
        End If

        ' The note's own status lives in infProt, apart from the batch status checked above.
        Dim oInfProt As XmlElement = No(oProtocolo, "infProt")
        Dim strCStat As String = C_WebService.Campo(oInfProt, "cStat")
        Registrar("NF-e: " & strCStat & " - " & C_WebService.Campo(oInfProt, "xMotivo"))
        Select Case strCStat
            Case "100", "150"
                Return GravarAutorizada(strAssinada, oProtocolo)
            ' This query has no Try of its own, so a failure reaches tmrIniciar_Tick's Catch and
            ' ends as NOK.
            Case "204"
                ' Already authorised (an earlier answer was lost): the protocol comes from the key query.
                Dim oSituacao As XmlElement = C_WebService.ConsultarSituacao(strChaveAcesso, strUF, strAmb)
                If C_WebService.Campo(oSituacao, "cStat") = "100" OrElse C_WebService.Campo(oSituacao, "cStat") = "150" Then
                    Return GravarAutorizada(strAssinada, No(oSituacao, "protNFe"))
                End If
        End Select
        ' Every infProt status other than an authorisation, and a 204 whose query did not confirm
        ' one, ends here as NOK.
        strMensagem = strCStat & " - " & C_WebService.Campo(oInfProt, "xMotivo")
        Return "NOK"
    End Function

    ''' <summary>Writes nfeProc (the signed NFe and SEFAZ's protNFe) to PastaAutorizadas.</summary>
    Private Function GravarAutorizada(ByVal strAssinada As String, ByVal oProtocolo As XmlElement) As String
        ' Takes the first NFe of the signed batch and its infNFe versao, and wraps them with the
        ' protocol in nfeProc under the same version. It returns "OK" unless the file work throws.
        Etapa(90, "Gravando o XML autorizado...")
        Dim oLote As New XmlDocument()
        oLote.PreserveWhitespace = True
        oLote.Load(strAssinada)
        Dim oNfe As XmlElement = CType(oLote.GetElementsByTagName("NFe", NsNfe)(0), XmlElement)
        Dim strVersao As String = CType(oNfe.GetElementsByTagName("infNFe", NsNfe)(0), XmlElement).GetAttribute("versao")
        File.WriteAllText(PastaAutorizadas & "\" & strChaveAcesso & "-procNfe.xml", "<?xml version=""1.0"" encoding=""UTF-8""?><nfeProc xmlns=""" & NsNfe & """ versao=""" & strVersao & """>" & oNfe.OuterXml & oProtocolo.OuterXml & "</nfeProc>")
        Etapa(100, "NF-e autorizada. Protocolo: " & C_WebService.Campo(No(oProtocolo, "infProt"), "nProt"))
        Return "OK"
    End Function

    ''' <summary>
    ''' Both branches send with a 100-second timeout and the issuer certificate, and put the UF code
    ''' and VersaoXmlAutorizacao in the header. The 2.00 client gets its URL through Url and is
    ''' switched to SOAP 1.2, while the 3.10 client receives the URL in its constructor.
    ''' </summary>
    Private Function EnviarLote(ByVal oLote As XmlDocument, ByVal strUrl As String) As XmlNode
        If VersaoXml = "2.00" Then
            Dim oCab As New Recepcao.nfeCabecMsg
            oCab.cUF = SelecionarCodigoUF(strUF)
            oCab.versaoDados = VersaoXmlAutorizacao
            Dim oWs As New Recepcao.NfeRecepcao2
            oWs.Url = strUrl
            oWs.nfeCabecMsgValue = oCab
            oWs.Timeout = 100000
            oWs.ClientCertificates.Add(modFuncoes.certificate)
            oWs.SoapVersion = System.Web.Services.Protocols.SoapProtocolVersion.Soap12
            Return oWs.nfeRecepcaoLote2(oLote)
        Else
            Dim oCab As New wsNFeAutorizacao.nfeCabecMsg
            oCab.cUF = SelecionarCodigoUF(strUF)
            oCab.versaoDados = VersaoXmlAutorizacao
            Dim oWs As New wsNFeAutorizacao.NfeAutorizacao(strUrl)
            oWs.nfeCabecMsgValue = oCab
            oWs.Timeout = 100000
            oWs.ClientCertificates.Add(modFuncoes.certificate)
            Return oWs.nfeAutorizacaoLote(oLote)
        End If
    End Function

    Private Function ConsultarRecibo(ByVal strRecibo As String, ByVal strAmb As String, ByVal strUrl As String) As XmlNode
        Dim oDoc As New XmlDocument()
        ' The query carries VersaoXml as versao, along with the environment digit and the receipt
        ' number from the 103 answer.
        oDoc.LoadXml("<consReciNFe xmlns=""" & NsNfe & """ versao=""" & VersaoXml & """><tpAmb>" & strAmb & "</tpAmb><nRec>" & strRecibo & "</nRec></consReciNFe>")
        If VersaoXml = "2.00" Then
            Dim oCab As New retRecepcao.nfeCabecMsg
            oCab.cUF = SelecionarCodigoUF(strUF)
            oCab.versaoDados = VersaoXmlAutorizacao
            Dim oWs As New retRecepcao.NfeRetRecepcao2
            oWs.Url = strUrl
            oWs.nfeCabecMsgValue = oCab
            oWs.Timeout = 100000
            oWs.ClientCertificates.Add(modFuncoes.certificate)
            oWs.SoapVersion = System.Web.Services.Protocols.SoapProtocolVersion.Soap12
            Return oWs.nfeRetRecepcao2(oDoc)
        Else
            Dim oCab As New wsNFeRetAutorizacao.nfeCabecMsg
            oCab.cUF = SelecionarCodigoUF(strUF)
            oCab.versaoDados = VersaoXmlAutorizacao
            Dim oWs As New wsNFeRetAutorizacao.NfeRetAutorizacao(strUrl)
            oWs.nfeCabecMsgValue = oCab
            oWs.Timeout = 100000
            oWs.ClientCertificates.Add(modFuncoes.certificate)
            Return oWs.nfeRetAutorizacaoLote(oDoc)
        End If
    End Function

    ''' <summary>The protNFe of this access key in a batch answer.</summary>
    Private Function ProtocoloDaChave(ByVal oRetorno As XmlNode) As XmlElement
        ' Only direct children are checked, and only the protNFe whose chNFe equals this key is
        ' returned, so other notes in the same answer are skipped.
        For Each oNo As XmlNode In oRetorno.ChildNodes
            If oNo.LocalName = "protNFe" AndAlso C_WebService.Campo(No(oNo, "infProt"), "chNFe") = strChaveAcesso Then Return CType(oNo, XmlElement)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the first direct child with the given local name, whatever its namespace. A Nothing
    ''' parent gives Nothing, so nested calls do not fail at this point.
    ''' </summary>
    Private Shared Function No(ByVal oPai As XmlNode, ByVal strNome As String) As XmlElement
        If oPai Is Nothing Then Return Nothing
        For Each oNo As XmlNode In oPai.ChildNodes
            If oNo.LocalName = strNome Then Return CType(oNo, XmlElement)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Each step updates the status label, the bar position and the log at once.
    ''' </summary>
    Private Sub Etapa(ByVal intPosicao As Integer, ByVal strTexto As String)
        lblStatus.Text = strTexto
        pbcProgresso.Position = intPosicao
        Registrar(strTexto)
    End Sub

    Private Sub Registrar(ByVal strTexto As String)
        ' DoEvents repaints the log while the blocking SEFAZ calls run on the UI thread; Fechar
        ' stays disabled during that time.
        memLog.Text = memLog.Text & strTexto & vbCrLf
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The wait is split into 50 ms sleeps with DoEvents between them, so the window stays
    ''' responsive; 3 seconds is about 60 slices.
    ''' </summary>
    Private Sub Esperar(ByVal intSegundos As Integer)
        Dim dtFim As Date = Date.Now.AddSeconds(intSegundos)
        Do While Date.Now < dtFim
            Threading.Thread.Sleep(50)
            Application.DoEvents()
        Loop
    End Sub

End Class
