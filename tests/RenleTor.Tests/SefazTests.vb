Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Xml

' Issuing from the NF-e screen up to SEFAZ's authorisation, a signature SEFAZ refuses, and the
' access-key query, against the SEFAZ stand-in of stubs/services.sh and its test certificate.
<Collection("Programa")>
Public Class SefazTests

    Private Shared ReadOnly Pasta As String = Path.Combine(Path.GetTempPath(), "renletor-sefaz-" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private Shared ReadOnly Sorteio As New Random()

    ' Check digit of the key (weights 2..9 from the right) and of the CNPJ (the same rule).
    Private Shared Function Digito(s As String) As Integer
        ' Each digit is multiplied by a weight that cycles 2..9 from the right, and the check
        ' digit is 11 minus the sum mod 11, or 0 when the remainder is below 2. For "12": 1·3 +
        ' 2·2 = 7, 7 mod 11 = 7, so the digit is 4.
        Dim soma = 0
        For i = 0 To s.Length - 1
            soma += Val(s(i)) * (2 + (s.Length - 1 - i) Mod 8)
        Next
        Return If(soma Mod 11 < 2, 0, 11 - soma Mod 11)
    End Function

    Private Shared Function NovaChave() As String
        ' The 43 digits follow the access-key layout: UF 35, year and month, the issuer's CNPJ,
        ' model 55, series 001, a random nine-digit number, emission type 1 and an eight-digit
        ' code. The check digit makes 44.
        Dim corpo = "35" & Date.Now.ToString("yyMM") & "11222333000181" & "55" & "001" & Sorteio.Next(1, 999999999).ToString("000000000") & "1" & "00012345"
        Return corpo & Digito(corpo)
    End Function

    ' The issuer's globals as the NF-e screen leaves them (homologation, layout versao).
    Private Shared Sub Preparar(versao As String)
        RenleTor.modFuncoes.NanoBanco = "0"
        RenleTor.modFuncoes.VersaoXml = versao
        RenleTor.modFuncoes.VersaoXmlAutorizacao = versao
        ' The query layout is 2.01 for layout 2.00 and 3.10 for anything else.
        RenleTor.modFuncoes.VersaoXmlConsulta = If(versao = "2.00", "2.01", "3.10")
        RenleTor.modFuncoes.PastaRemessas = Pasta & "/Remessas"
        RenleTor.modFuncoes.PastaAssinadas = Pasta & "/Homologação/Assinadas"
        RenleTor.modFuncoes.PastaAutorizadas = Pasta & "/Homologação/Autorizadas"
        RenleTor.modFuncoes.PastaWebServices = Pasta & "/WebServices"
        RenleTor.modFuncoes.StatusEmitente = "HOMOLOGAÇÃO"
        Directory.CreateDirectory(RenleTor.modFuncoes.PastaRemessas)
        Directory.CreateDirectory(RenleTor.modFuncoes.PastaWebServices)
        ' The service address files are copied from the test's output folder and overwrite earlier
        ' copies.
        For Each nome In {"WebServices.xml", "WebServices_3.10.xml"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nome), Path.Combine(RenleTor.modFuncoes.PastaWebServices, nome), True)
        Next
        RenleTor.modFuncoes.CertificadoDigital = SerieDoCertificado()
        ' This is reset on every call, so a test never starts with a certificate object from an
        ' earlier one.
        RenleTor.modFuncoes.certificate = Nothing
    End Sub

    ' An NF-e with this key as Exportacao writes it to PastaRemessas; returns the key.
    Private Shared Function NotaExportada(chave As String) As String
        ' Every ide and emit field is cut from the key itself: the CNPJ from position 6 (14
        ' digits), the series from 22, nNF from 25, cNF from 35 and cDV from 43. The XML therefore
        ' always agrees with its Id. The series and number go through CInt and CLng to drop
        ' leading zeros.
        Dim xml = "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbCrLf & "<NFe xmlns=""http://www.portalfiscal.inf.br/nfe"">" & vbCrLf &
            "<infNFe versao=""" & RenleTor.modFuncoes.VersaoXml & """ Id=""NFe" & chave & """>" & vbCrLf &
            "<ide><cUF>35</cUF><cNF>" & chave.Substring(35, 8) & "</cNF><natOp>VENDA</natOp><mod>55</mod><serie>" & CInt(chave.Substring(22, 3)) & "</serie><nNF>" &
            CLng(chave.Substring(25, 9)) & "</nNF><dhEmi>" & Date.Now.ToString("yyyy-MM-ddTHH:mm:ss") & "-03:00</dhEmi><tpNF>1</tpNF><tpEmis>1</tpEmis><cDV>" &
            chave.Substring(43) & "</cDV><tpAmb>2</tpAmb></ide>" & vbCrLf & "<emit><CNPJ>" & chave.Substring(6, 14) & "</CNPJ><xNome>EMPRESA TESTE LTDA</xNome></emit>" & vbCrLf &
            "<total><ICMSTot><vNF>100.00</vNF></ICMSTot></total>" & vbCrLf & "</infNFe>" & vbCrLf & "</NFe>" & vbCrLf
        File.WriteAllText(RenleTor.modFuncoes.PastaRemessas & "/" & chave & ".xml", xml)
        Return chave
    End Function

    ' frmProcesNfe as frmEmisaoNfe.SalvarNotaNFE opens it; returns frmEmisaoNfe.strArquivoProcessado.
    Private Shared Function Processar(chave As String, status As String) As String
        ' The processing window is set up with the key, its stored path, state SP and environment
        ' 2, then shown modally.
        Dim f As RenleTor.frmProcesNfe = FormPadrao("frmProcesNfe")
        f.strStatus = status
        f.strChaveAcesso = chave
        f.Tag = "NFe"
        f.intCodNF = 12345
        f.strUF = "SP"
        f.strTipoAmb = "2"
        f.strCaminhoNfe = RenleTor.modFuncoes.PastaRemessas & "\" & chave & ".xml"
        ' ShowDialog returns only after the window closes, so the result is read afterwards.
        f.ShowDialog()
        Return CType(FormPadrao("frmEmisaoNfe"), RenleTor.frmEmisaoNfe).strArquivoProcessado
    End Function


    ' An issuer of its own (default of the store while the test runs) issues one item to a consumer.
    ' The number the screen offers is already authorised at SEFAZ, so SalvarNotaNFE moves to the next one.
    <Fact>
    Public Sub EmissaoPelaTelaAteAAutorizacao()
        RenleTor.modFuncoes.NanoSegmento = "1"
        RenleTor.modFuncoes.CodConfig = 1
        Preparar("3.10")
        ' A 12-digit CNPJ base ending in branch 0001 gets two check digits from Digito, the second
        ' computed over the first, which gives 14 digits.
        Dim raiz = "4" & Sorteio.Next(1000000, 9999999) & "0001"
        Dim cnpj = raiz & Digito(raiz)
        cnpj &= Digito(cnpj)
        ' The issuer is tied to the test certificate's serial and to environment 2, the same
        ' homologation setting that Preparar gives the globals.
        Sql("INSERT INTO ConfigNfe (Razao, Fantasia, CNPJ, IE, Endereco, Bairro, Numero, Cidade, CodMun, Cep, UF, CodUF, Pais, CodPais, CRT, Telefone, NatOp, Mod, Serie, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, ObsCont, TZDCce, Padrao, CodConfig, Email, SerialName, PastaBackup, IndFinal, IndPres, IdDest, VersaoXml, AutXml) " &
                 "VALUES ('EMPRESA TESTE LTDA','TESTE',@p0,'111111111111','RUA A','CENTRO','1','SAO PAULO','3550308','01310100','SP','35','BRASIL','1058','3','1133334444','VENDA','55','1','1','1','1','2','1','0','2.0.5','9','','-03:00','False',1,0,@p1,@p2,'1','1','1','3.10','')",
                 cnpj, SerieDoCertificado(), Pasta & "/Backup")
        Dim emitente = CInt(Sql("SELECT Codigo FROM ConfigNfe WHERE CNPJ = @p0", cnpj))
        ' The store's current default issuer is kept and restored in the Finally. A missing value
        ' is written back as NULL.
        Dim padrao = Sql("SELECT EmitentePadrao FROM Config WHERE Codigo = 1")
        Sql("UPDATE Config SET EmitentePadrao = @p0 WHERE Codigo = 1", emitente.ToString())
        ' A random internal code lets the product be found again and typed into the screen.
        Dim codInterno = "NFE" & Sorteio.Next(1000000)
        Sql("INSERT INTO Produto (Nome, UnidadeMedida, Valor, CodigoInterno, CodigoBarra, Tipo, CodConfig) VALUES ('Produto de teste', 'UN', 100, @p0, '', 'VENDA', 1)", codInterno)
        Dim produto = CInt(Sql("SELECT Codigo FROM Produto WHERE CodigoInterno = @p0", codInterno))
        ' The Tributos and Nfe rows give the item the tax data it needs when it is added to the
        ' note.
        Sql("INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS) VALUES (@p0,'53','0','999','07','0','07','0')", produto)
        Sql("INSERT INTO Nfe (CodProd, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, CFOP, ICMSST, NCM, Cest, PerFCPUF, PerICMSUF) VALUES (@p0,'00','0','3','18','','4','','','5102','','84713012','','','')", produto)
        Try
            Sta(Sub()
                    Dim f = FormPadrao("frmEmisaoNfe")
                    f.Tag = "CADASTRA"
                    Dim usada As String = "", numero As String = ""
                    Using r As New Respondedor("Fechar", "OK")
                        f.Show()
                        ' The key and number are read as the screen offers them on opening, before
                        ' anything is typed.
                        usada = Membro(f, "txtChaveDeAcesso").Text
                        numero = Membro(f, "txtNumNF").Text
                        ' An empty status sends that key as a new note, so it is authorised before
                        ' the screen emits its own note.
                        Assert.Equal("OK", Processar(NotaExportada(usada), ""))
                        For Each campo In {"txtNomeCli=CLIENTE TESTE", "txtCPF=123.456.789-09", "txtCepCli=01310-100", "txtEndCli=AVENIDA PAULISTA", "txtNumCli=1000",
                                           "txtBairroCli=BELA VISTA", "cboUFCli=SP", "cboCidadeCli=SAO PAULO", "txtCodMunCli=3550308", "txtCodPaisCli=1058", "cboPaisCli=BRASIL"}
                            ' Each entry is "control name=text" and is split at the "=".
                            Membro(f, campo.Split("="c)(0)).Text = campo.Split("="c)(1)
                        Next
                        Membro(f, "cboIndIEDest").SelectedIndex = 2
                        Membro(f, "txtCodPro").Text = codInterno
                        Evento(f, "txtCodPro_Leave")
                        Membro(f, "txtQtd").Text = "1"
                        Evento(f, "btnAdd_Click")
                        Evento(f, "btnEmitir_ItemClick")
                    End Using
                    Dim nota = RenleTor.clsFuncoes.CarregarDataTable("SELECT NumNF, Chave, Status FROM TotalNfe WHERE CodEmitente = " & emitente)
                    Assert.Equal(1, nota.Rows.Count)
                    Assert.Equal("OK", nota.Rows(0)("Status").ToString())
                    ' The stored number is one past the offered one, because the offered number
                    ' was already used.
                    Assert.Equal(CLng(numero) + 1, CLng(nota.Rows(0)("NumNF")))
                    Dim proc As New XmlDocument()
                    ' Backslashes are replaced, so the path is built with forward slashes.
                    proc.Load(RenleTor.modFuncoes.PastaAutorizadas.Replace("\", "/") & "/" & nota.Rows(0)("Chave").ToString() & "-procNfe.xml")
                    Assert.Equal("100", proc.GetElementsByTagName("cStat")(0).InnerText)
                End Sub)
        Finally
            ' Every note table is cleared by the issuer's code, so only this test's rows go.
            For Each tabela In {"TotalNfe", "ItensNfe", "RefNfe", "VolumeNfe", "DuplicataNfe", "Ordens"}
                Sql("DELETE FROM " & tabela & " WHERE CodEmitente = @p0", emitente)
            Next
            Sql("DELETE FROM Tributos WHERE CodProd = @p0", produto)
            Sql("DELETE FROM Nfe WHERE CodProd = @p0", produto)
            Sql("DELETE FROM Produto WHERE Codigo = @p0", produto)
            Sql("DELETE FROM ConfigNfe WHERE Codigo = @p0", emitente)
            ' The default issuer saved earlier is restored, or set to NULL if there was none.
            Sql("UPDATE Config SET EmitentePadrao = @p0 WHERE Codigo = 1", If(padrao, DBNull.Value))
        End Try
    End Sub

    ' A batch whose signed NF-e was altered after signing: SEFAZ refuses it (297) and the screen gets NOK.
    <Fact>
    Public Sub AssinaturaAlteradaERecusada()
        Sta(Sub()
                Preparar("2.00")
                Dim chave = NotaExportada(NovaChave())
                Dim assinatura As New RenleTor.AssinaturaDigital()
                Dim erro As String = ""
                assinatura.SelecionarCertificado(RenleTor.modFuncoes.CertificadoDigital, erro)
                Assert.Equal("", erro)
                ' Assinar returns 0 when signing succeeded, and erro stays empty when the
                ' certificate was found.
                Assert.Equal(0, assinatura.Assinar(File.ReadAllText(RenleTor.modFuncoes.PastaRemessas & "/" & chave & ".xml"), "infNFe", RenleTor.modFuncoes.certificate))
                ' The document is taken from "<NFe" on, which drops the XML declaration so the
                ' note can sit inside enviNFe. Then vNF is changed from 100.00 to 1.00, so the
                ' signed digest no longer matches the content.
                Dim nfe = assinatura.XMLStringAssinado.Substring(assinatura.XMLStringAssinado.IndexOf("<NFe")).Replace("<vNF>100.00</vNF>", "<vNF>1.00</vNF>")
                Directory.CreateDirectory(RenleTor.modFuncoes.PastaAssinadas)
                ' The batch is stored under the key in PastaAssinadas, where the resend path reads
                ' it.
                File.WriteAllText(RenleTor.modFuncoes.PastaAssinadas & "/" & chave & ".xml",
                                  "<enviNFe xmlns=""http://www.portalfiscal.inf.br/nfe"" versao=""2.00""><idLote>1</idLote>" & nfe & "</enviNFe>")
                ' Sent before without an answer ("AGUARDANDO"): the stored batch is sent again.
                Using r As New Respondedor("Fechar", "OK")
                    Assert.Equal("NOK", Processar(chave, "AGUARDANDO"))
                    Assert.Contains("297", r.Todas())
                End Using
                ' No -procNfe.xml is written for a refused note.
                Assert.False(File.Exists(RenleTor.modFuncoes.PastaAutorizadas & "/" & chave & "-procNfe.xml"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ConsultaPelaChave()
        Sta(Sub()
                Preparar("3.10")
                Dim chave = NotaExportada(NovaChave())
                Using r As New Respondedor("Fechar", "OK")
                    ' The key is authorised first, so the query has a note to find.
                    Assert.Equal("OK", Processar(chave, ""))
                End Using
                Dim f As Object = FormPadrao("frmConsultaChave")
                f.Show()
                Membro(f, "txtChave").Text = chave
                Membro(f, "btnConsultar").PerformClick()
                Assert.Contains("100 - Autorizado o uso da NF-e", Membro(f, "lblSituacao").Text)
                ' The protocol must end the label as 135 followed by twelve digits.
                Assert.Matches("Protocolo: 135\d{12}$", Membro(f, "lblProtocolo").Text)
                ' A key of the right form that SEFAZ never authorised.
                Membro(f, "txtChave").Text = NovaChave()
                Membro(f, "btnConsultar").PerformClick()
                Assert.Contains("217", Membro(f, "lblSituacao").Text)
                ' The query window was opened with Show, not as a dialog, so it is closed here.
                f.Close()
            End Sub)
    End Sub

End Class
