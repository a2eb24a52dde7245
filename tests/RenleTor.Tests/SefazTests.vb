Imports System.Reflection
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Xml

' Signing and sending an NF-e (frmProcesNfe) and the access-key query (frmConsultaChave) against the
' SEFAZ stand-in that stubs/services.sh starts, with the test certificate it puts in the user's store.
Public Class SefazTests

    Private Shared ReadOnly Pasta As String = Path.Combine(Path.GetTempPath(), "renletor-sefaz-" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private Shared ReadOnly Sorteio As New Random()

    Private Shared Function Forms(nome As String) As Object
        Dim meu = GetType(RenleTor.frmProcesNfe).Assembly.GetType("RenleTor.My.MyProject")
        Dim f = meu.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        Return f.GetType().GetProperty(nome).GetValue(f)
    End Function

    ' The serial of the test certificate that stubs/services.sh put in the user's store.
    Private Shared Function SerieDoCertificado() As String
        Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
        store.Open(OpenFlags.ReadOnly)
        Try
            Return store.Certificates.Cast(Of X509Certificate2)().First(Function(c) c.Subject.Contains("Certificado de teste")).SerialNumber
        Finally
            store.Close()
        End Try
    End Function

    ' The issuer's globals as the NF-e screen leaves them (homologation, layout versao).
    Private Shared Sub Preparar(versao As String)
        RenleTor.modFuncoes.VersaoXml = versao
        RenleTor.modFuncoes.VersaoXmlAutorizacao = versao
        RenleTor.modFuncoes.VersaoXmlConsulta = If(versao = "2.00", "2.01", "3.10")
        RenleTor.modFuncoes.PastaRemessas = Pasta & "/Remessas"
        RenleTor.modFuncoes.PastaAssinadas = Pasta & "/Homologação/Assinadas"
        RenleTor.modFuncoes.PastaAutorizadas = Pasta & "/Homologação/Autorizadas"
        RenleTor.modFuncoes.PastaWebServices = Pasta & "/WebServices"
        RenleTor.modFuncoes.StatusEmitente = "HOMOLOGAÇÃO"
        Directory.CreateDirectory(RenleTor.modFuncoes.PastaRemessas)
        Directory.CreateDirectory(RenleTor.modFuncoes.PastaWebServices)
        For Each nome In {"WebServices.xml", "WebServices_3.10.xml"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nome), Path.Combine(RenleTor.modFuncoes.PastaWebServices, nome), True)
        Next
        RenleTor.modFuncoes.CertificadoDigital = SerieDoCertificado()
        RenleTor.modFuncoes.certificate = Nothing
    End Sub

    ' An NF-e of a fresh number as Exportacao writes it to PastaRemessas; returns its key.
    Private Shared Function NotaExportada() As String
        Dim numero = Sorteio.Next(1, 999999999)
        Dim corpo = "35" & Date.Now.ToString("yyMM") & "11222333000181" & "55" & "001" & numero.ToString("000000000") & "1" & "00012345"
        Dim soma = 0
        For i = 0 To 42
            soma += Val(corpo(i)) * (2 + (42 - i) Mod 8)
        Next
        Dim chave = corpo & If(soma Mod 11 < 2, 0, 11 - soma Mod 11)
        Dim xml = "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbCrLf & "<NFe xmlns=""http://www.portalfiscal.inf.br/nfe"">" & vbCrLf &
            "<infNFe versao=""" & RenleTor.modFuncoes.VersaoXml & """ Id=""NFe" & chave & """>" & vbCrLf &
            "<ide><cUF>35</cUF><cNF>00012345</cNF><natOp>VENDA</natOp><mod>55</mod><serie>1</serie><nNF>" & numero & "</nNF><dhEmi>" &
            Date.Now.ToString("yyyy-MM-ddTHH:mm:ss") & "-03:00</dhEmi><tpNF>1</tpNF><tpEmis>1</tpEmis><cDV>" & chave.Substring(43) & "</cDV><tpAmb>2</tpAmb></ide>" & vbCrLf &
            "<emit><CNPJ>11222333000181</CNPJ><xNome>EMPRESA TESTE LTDA</xNome></emit>" & vbCrLf & "<total><ICMSTot><vNF>100.00</vNF></ICMSTot></total>" & vbCrLf &
            "</infNFe>" & vbCrLf & "</NFe>" & vbCrLf
        File.WriteAllText(RenleTor.modFuncoes.PastaRemessas & "/" & chave & ".xml", xml)
        Return chave
    End Function

    ' frmProcesNfe as frmEmisaoNfe.SalvarNotaNFE opens it; returns frmEmisaoNfe.strArquivoProcessado.
    Private Shared Function Processar(chave As String, status As String, r As Respondedor) As String
        Dim f As RenleTor.frmProcesNfe = Forms("frmProcesNfe")
        f.strStatus = status
        f.strChaveAcesso = chave
        f.Tag = "NFe"
        f.intCodNF = 12345
        f.strUF = "SP"
        f.strTipoAmb = "2"
        f.strCaminhoNfe = RenleTor.modFuncoes.PastaRemessas & "\" & chave & ".xml"
        f.ShowDialog()
        Return CType(Forms("frmEmisaoNfe"), RenleTor.frmEmisaoNfe).strArquivoProcessado
    End Function

    <Fact>
    Public Sub EmissaoAteAAutorizacao()
        Sta(Sub()
                Preparar("3.10")
                Dim chave = NotaExportada()
                Using r As New Respondedor("Fechar", "OK")
                    Assert.Equal("OK", Processar(chave, "", r))
                End Using
                Dim proc As New XmlDocument()
                proc.PreserveWhitespace = True
                proc.Load(RenleTor.modFuncoes.PastaAutorizadas & "/" & chave & "-procNfe.xml")
                Dim ns As New XmlNamespaceManager(proc.NameTable)
                ns.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe")
                Assert.Equal("100", proc.SelectSingleNode("/n:nfeProc/n:protNFe/n:infProt/n:cStat", ns).InnerText)
                Assert.Equal(chave, proc.SelectSingleNode("/n:nfeProc/n:protNFe/n:infProt/n:chNFe", ns).InnerText)
                ' The stored NF-e keeps a valid signature of infNFe, made with the selected certificate.
                Dim nfe As New XmlDocument()
                nfe.PreserveWhitespace = True
                nfe.LoadXml(proc.SelectSingleNode("/n:nfeProc/n:NFe", ns).OuterXml)
                Dim sx As New SignedXml(nfe)
                sx.LoadXml(CType(nfe.GetElementsByTagName("Signature", SignedXml.XmlDsigNamespaceUrl)(0), XmlElement))
                Assert.True(sx.CheckSignature(RenleTor.modFuncoes.certificate, True))
                Assert.Equal("#NFe" & chave, CType(sx.SignedInfo.References(0), Reference).Uri)
            End Sub)
    End Sub

    ' A batch whose signed NF-e was altered after signing: SEFAZ refuses it (297) and the screen gets NOK.
    <Fact>
    Public Sub AssinaturaAlteradaERecusada()
        Sta(Sub()
                Preparar("2.00")
                Dim chave = NotaExportada()
                Dim assinatura As New RenleTor.AssinaturaDigital()
                Dim erro As String = ""
                assinatura.SelecionarCertificado(RenleTor.modFuncoes.CertificadoDigital, erro)
                Assert.Equal("", erro)
                Assert.Equal(0, assinatura.Assinar(File.ReadAllText(RenleTor.modFuncoes.PastaRemessas & "/" & chave & ".xml"), "infNFe", RenleTor.modFuncoes.certificate))
                Dim nfe = assinatura.XMLStringAssinado.Substring(assinatura.XMLStringAssinado.IndexOf("<NFe")).Replace("<vNF>100.00</vNF>", "<vNF>1.00</vNF>")
                Directory.CreateDirectory(RenleTor.modFuncoes.PastaAssinadas)
                File.WriteAllText(RenleTor.modFuncoes.PastaAssinadas & "/" & chave & ".xml",
                                  "<enviNFe xmlns=""http://www.portalfiscal.inf.br/nfe"" versao=""2.00""><idLote>1</idLote>" & nfe & "</enviNFe>")
                ' Sent before without an answer ("AGUARDANDO"): the stored batch is sent again.
                Using r As New Respondedor("Fechar", "OK")
                    Assert.Equal("NOK", Processar(chave, "AGUARDANDO", r))
                    Assert.Contains("297", r.Todas())
                End Using
                Assert.False(File.Exists(RenleTor.modFuncoes.PastaAutorizadas & "/" & chave & "-procNfe.xml"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ConsultaPelaChave()
        Sta(Sub()
                Preparar("3.10")
                Dim chave = NotaExportada()
                Using r As New Respondedor("Fechar", "OK")
                    Assert.Equal("OK", Processar(chave, "", r))
                End Using
                Dim f As Object = Forms("frmConsultaChave")
                f.Show()
                Membro(f, "txtChave").Text = chave
                Membro(f, "btnConsultar").PerformClick()
                Assert.Contains("100 - Autorizado o uso da NF-e", Membro(f, "lblSituacao").Text)
                Assert.Matches("Protocolo: 135\d{12}$", Membro(f, "lblProtocolo").Text)
                ' A key of the right form that SEFAZ never authorised.
                Dim outra = NotaExportada()
                Membro(f, "txtChave").Text = outra
                Membro(f, "btnConsultar").PerformClick()
                Assert.Contains("217", Membro(f, "lblSituacao").Text)
                f.Close()
            End Sub)
    End Sub

End Class
