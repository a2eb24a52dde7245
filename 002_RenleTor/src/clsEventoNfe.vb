''' <summary>
''' What the cancellation, CC-e and number-voiding screens share: the Cce row of an event, the
''' signing and sending of the XML that Exportacao writes to PastaRemessas (RecepcaoEvento /
''' NfeInutilizacao2 of the UF in WebServices.xml), the processed XML kept in PastaAutorizadas
''' (procEventoNFe in \Cancelamento or \CCe, procInut in \Inut, named as GerarDanfe and the NF-e
''' screen read them) and the row's Status from SEFAZ's answer.
''' </summary>
Friend NotInheritable Class clsEventoNfe

    Private Const NsNfe As String = "http://www.portalfiscal.inf.br/nfe"

    ' xCondUso of the CC-e as the NF-e layout fixes it (used when ConfigNfe.CondUsoCce is empty).
    Private Const CondUsoPadrao As String = "A Carta de Correcao e disciplinada pelo paragrafo 1o-A do art. 7o do Convenio S/N, de 15 de dezembro de 1970 e pode ser utilizada para regularizacao de erro ocorrido na emissao de documento fiscal, desde que o erro nao esteja relacionado com: I - as variaveis que determinam o valor do imposto tais como: base de calculo, aliquota, diferenca de preco, quantidade, valor da operacao ou da prestacao; II - a correcao de dados cadastrais que implique mudanca do remetente ou do destinatario; III - a data de emissao ou de saida."

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Saves the Cce row ExportarEvento reads (issuer data from ConfigNfe, cOrgao from the key) and
    ''' returns its Codigo; parTipoAmb receives the issuer's environment.
    ''' </summary>
    Friend Shared Function GravarEvento(ByVal parCodOrdem As String, ByVal parChave As String, ByVal parTpEvento As String, ByVal parNumSeq As String, ByVal parDescEvento As String, ByVal parTexto As String, ByRef parTipoAmb As String) As String
        Dim dtConfig As DataTable = clsSqlParametros.CarregarTabela("SELECT CNPJ, TipoAmb, VersaoCce, TZDCce, CondUsoCce FROM ConfigNfe WHERE Codigo = @p0", CInt(CodEmitente))
        If dtConfig.Rows.Count = 0 Then Throw New Exception("Emitente " & CodEmitente & " não encontrado em ConfigNfe!")
        Dim oConfig As DataRow = dtConfig.Rows(0)
        parTipoAmb = oConfig("TipoAmb").ToString
        Dim strVersao As String = If(oConfig("VersaoCce").ToString <> "", oConfig("VersaoCce").ToString, "1.00")
        Dim strTZD As String = If(oConfig("TZDCce").ToString <> "", oConfig("TZDCce").ToString, "-03:00")
        Dim strCondUso As String = ""
        If parTpEvento = "110110" Then strCondUso = If(oConfig("CondUsoCce").ToString <> "", oConfig("CondUsoCce").ToString, CondUsoPadrao)
        If Not clsSqlParametros.Executar("INSERT INTO Cce (CodOrdem, Versao, Id, CUF, TipoAmb, Chave, DEmi, HEmi, TZD, TipoEvento, NumSeqEvento, CNPJ, DescEvento, Correcao, CondUso, CodConfig, CodEmitente, Status, StatusEmitente) " &
                                  "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18)",
                                  CInt(parCodOrdem), strVersao, "ID" & parTpEvento & parChave & CInt(parNumSeq).ToString("00"), parChave.Substring(0, 2), parTipoAmb, parChave,
                                  Date.Today, Date.Now.ToString("HH:mm:ss"), strTZD, parTpEvento, parNumSeq, oConfig("CNPJ").ToString, parDescEvento, parTexto, strCondUso,
                                  CodConfig, CInt(CodEmitente), "PENDENTE", StatusEmitente) Then Throw New Exception("Evento não gravado!")
        ' The new row holds the issuer's highest Codigo.
        Return CStr(Val(GerarCodigoCce(CInt(CodEmitente))) - 1)
    End Function

    ''' <summary>
    ''' Signs the event file, sends it in an envEvento batch and, when SEFAZ registers it, writes
    ''' PastaAutorizadas\parPasta\{tpEvento}{chave}{seq}-procEven.xml. Returns retEvento/infEvento.
    ''' </summary>
    Friend Shared Function EnviarEvento(ByVal parArquivo As String, ByVal parUF As String, ByVal parTipoAmb As String, ByVal parPasta As String) As System.Xml.XmlElement
        Dim strUrl As String = WebService(parUF, If(parTipoAmb = "1", "RECEPCAOEVENTO", "RECEPCAOEVENTOHOMOLOGA"))
        If strUrl = "" Then Throw New Exception("Endereço do serviço de eventos da SEFAZ (" & parUF & ") não encontrado em " & PastaWebServices & "!")
        Dim oEvento As System.Xml.XmlDocument = Assinar(parArquivo, "infEvento")
        Dim strVersao As String = oEvento.DocumentElement.GetAttribute("versao")
        Dim oLote As New System.Xml.XmlDocument()
        oLote.PreserveWhitespace = True
        oLote.LoadXml("<envEvento xmlns=""" & NsNfe & """ versao=""" & strVersao & """><idLote>" & Date.Now.ToString("yyMMddHHmmss") & "</idLote>" & oEvento.DocumentElement.OuterXml & "</envEvento>")
        Dim oCab As New RecepcaoEvento.nfeCabecMsg
        oCab.cUF = SelecionarCodigoUF(parUF)
        oCab.versaoDados = strVersao
        Dim oWs As New RecepcaoEvento.RecepcaoEvento
        oWs.Url = strUrl
        oWs.nfeCabecMsgValue = oCab
        oWs.Timeout = 100000
        oWs.ClientCertificates.Add(modFuncoes.certificate)
        oWs.SoapVersion = System.Web.Services.Protocols.SoapProtocolVersion.Soap12
        Dim oRetorno As System.Xml.XmlElement = Elemento(oWs.nfeRecepcaoEvento(oLote), "retEnvEvento")
        Dim oRetEvento As System.Xml.XmlElement = Elemento(oRetorno, "retEvento")
        ' A batch refused as a whole carries its reason in retEnvEvento itself.
        If oRetEvento Is Nothing Then Return oRetorno
        Dim oInfEvento As System.Xml.XmlElement = Elemento(oRetEvento, "infEvento")
        Select Case C_WebService.Campo(oInfEvento, "cStat")
            Case "135", "136", "155"
                Arquivos.SalvarArquivo("<?xml version=""1.0"" encoding=""UTF-8""?><procEventoNFe xmlns=""" & NsNfe & """ versao=""" & strVersao & """>" & oEvento.DocumentElement.OuterXml & oRetEvento.OuterXml & "</procEventoNFe>",
                                       PastaAutorizadas & "\" & parPasta & "\" & IO.Path.GetFileNameWithoutExtension(parArquivo.Replace("\"c, "/"c)) & "-procEven.xml", False)
        End Select
        Return oInfEvento
    End Function

    ''' <summary>
    ''' Signs the voiding file, sends it and, when SEFAZ grants it (102), writes
    ''' PastaAutorizadas\Inut\{chave}-procInut.xml. Returns retInutNFe/infInut.
    ''' </summary>
    Friend Shared Function EnviarInutilizacao(ByVal parArquivo As String, ByVal parUF As String, ByVal parTipoAmb As String) As System.Xml.XmlElement
        Dim strUrl As String = WebService(parUF, If(parTipoAmb = "1", "NFEINUTILIZACAO", "NFEINUTILIZACAOHOMOLOGA"))
        If strUrl = "" Then Throw New Exception("Endereço do serviço de inutilização da SEFAZ (" & parUF & ") não encontrado em " & PastaWebServices & "!")
        Dim oInut As System.Xml.XmlDocument = Assinar(parArquivo, "infInut")
        Dim strVersao As String = oInut.DocumentElement.GetAttribute("versao")
        Dim oCab As New Inutilizacao2.nfeCabecMsg
        oCab.cUF = SelecionarCodigoUF(parUF)
        oCab.versaoDados = strVersao
        Dim oWs As New Inutilizacao2.NfeInutilizacao2
        oWs.Url = strUrl
        oWs.nfeCabecMsgValue = oCab
        oWs.Timeout = 100000
        oWs.ClientCertificates.Add(modFuncoes.certificate)
        oWs.SoapVersion = System.Web.Services.Protocols.SoapProtocolVersion.Soap12
        Dim oRetorno As System.Xml.XmlElement = Elemento(oWs.nfeInutilizacaoNF2(oInut), "retInutNFe")
        Dim oInfInut As System.Xml.XmlElement = Elemento(oRetorno, "infInut")
        If C_WebService.Campo(oInfInut, "cStat") = "102" Then
            Arquivos.SalvarArquivo("<?xml version=""1.0"" encoding=""UTF-8""?><procInut xmlns=""" & NsNfe & """ versao=""" & strVersao & """>" & oInut.DocumentElement.OuterXml & oRetorno.OuterXml & "</procInut>",
                                   PastaAutorizadas & "\Inut\" & IO.Path.GetFileNameWithoutExtension(parArquivo.Replace("\"c, "/"c)) & "-procInut.xml", False)
        End If
        Return oInfInut
    End Function

    ''' <summary>
    ''' Status 'OK' on the row (Cce or Inutilizacao) when SEFAZ's cStat is one of parAceitos.
    ''' Otherwise nothing was registered: the row goes and the reason is shown. Returns True when OK.
    ''' </summary>
    Friend Shared Function Concluir(ByVal parTabela As String, ByVal parCodigo As String, ByVal oRetorno As System.Xml.XmlElement, ByVal parErro As String, ByVal ParamArray parAceitos() As String) As Boolean
        Dim strCStat As String = C_WebService.Campo(oRetorno, "cStat")
        If parErro = "" AndAlso Array.IndexOf(parAceitos, strCStat) >= 0 Then
            clsSqlParametros.Executar("UPDATE " & parTabela & " SET Status = 'OK' WHERE Codigo = @p0", CInt(parCodigo))
            Return True
        End If
        clsSqlParametros.Executar("DELETE FROM " & parTabela & " WHERE Codigo = @p0", CInt(parCodigo))
        If parErro = "" Then parErro = strCStat & " - " & C_WebService.Campo(oRetorno, "xMotivo")
        MsgBox("Não registrado pela SEFAZ!" & vbCrLf & parErro, MsgBoxStyle.Information)
        Return False
    End Function

    ''' <summary>The issuer's certificate (ConfigNfe.SerialName) in modFuncoes.certificate, once.</summary>
    Friend Shared Sub SelecionarCertificado()
        If modFuncoes.certificate IsNot Nothing Then Exit Sub
        Dim strErro As String = ""
        Dim oCertificado As New AssinaturaDigital()
        oCertificado.SelecionarCertificado(CertificadoDigital, strErro)
        If strErro <> "" Then Throw New Exception("Verificar certificado digital!" & vbCrLf & strErro)
    End Sub

    ' The file signed (Id element parTag) with the issuer's certificate.
    Private Shared Function Assinar(ByVal parArquivo As String, ByVal parTag As String) As System.Xml.XmlDocument
        SelecionarCertificado()
        Dim oAssinatura As New AssinaturaDigital()
        If oAssinatura.Assinar(IO.File.ReadAllText(parArquivo.Replace("\"c, IO.Path.DirectorySeparatorChar)), parTag, modFuncoes.certificate) <> 0 Then Throw New Exception(oAssinatura.mensagemResultado)
        Dim oDoc As New System.Xml.XmlDocument()
        oDoc.PreserveWhitespace = True
        oDoc.LoadXml(oAssinatura.XMLStringAssinado)
        Return oDoc
    End Function

    ' The element itself when it has this name, else its first descendant of that name.
    Private Shared Function Elemento(ByVal oNo As System.Xml.XmlNode, ByVal strNome As String) As System.Xml.XmlElement
        If oNo Is Nothing Then Return Nothing
        If oNo.LocalName = strNome Then Return CType(oNo, System.Xml.XmlElement)
        Dim oLista As System.Xml.XmlNodeList = CType(oNo, System.Xml.XmlElement).GetElementsByTagName(strNome, NsNfe)
        If oLista.Count = 0 Then Return Nothing
        Return CType(oLista(0), System.Xml.XmlElement)
    End Function

End Class
