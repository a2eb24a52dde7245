' Cancelling an NF-e, the correction letter (CC-e) and voiding numbers, through frmCancelarNFe,
' frmEmissaoCce and frmInutilizacao against the SQL and SEFAZ stand-ins (stubs/services.sh), with an
' issuer of their own (a fresh CNPJ each run, so the SEFAZ stand-in's memory never gets in the way).
<Collection("Programa")>
Public Class EventoTests
    Implements IDisposable

    Private Const Ns As String = "http://www.portalfiscal.inf.br/nfe"
    Private Shared ReadOnly Sorteio As New Random()
    Private ReadOnly Pasta As String = Path.Combine(Path.GetTempPath(), "renletor-evento-" & Guid.NewGuid().ToString("N").Substring(0, 8))
    ''' <summary>
    ''' Eight random digits plus "000199" make a 14-digit CNPJ; xUnit builds a new instance for each
    ''' test, so each test gets its own issuer, keys and ConfigNfe row.
    ''' </summary>
    Private ReadOnly Cnpj As String = Sorteio.Next(10000000, 99999999).ToString() & "000199"
    ''' <summary>
    ''' The Cce counts in the cancellation and correction-letter tests filter on this per-instance
    ''' order code.
    ''' </summary>
    Private ReadOnly CodOrdem As Integer = Sorteio.Next(800000000, 999999999)
    ''' <summary>
    ''' Snapshot of every public field of modFuncoes taken before the constructor changes them;
    ''' Dispose writes each value back so the globals set here do not carry over to later tests in
    ''' the collection.
    ''' </summary>
    Private ReadOnly globais As Dictionary(Of Reflection.FieldInfo, Object) =
        GetType(RenleTor.modFuncoes).GetFields().ToDictionary(Function(f) f, Function(f) f.GetValue(Nothing))

    ' The issuer as the NF-e screen leaves it loaded (homologation, layout 3.10), in ConfigNfe.
    Public Sub New()
        RenleTor.modFuncoes.NanoBanco = "0"
        RenleTor.modFuncoes.CodConfig = 1
        Dim store As New System.Security.Cryptography.X509Certificates.X509Store("My", System.Security.Cryptography.X509Certificates.StoreLocation.CurrentUser)
        store.Open(System.Security.Cryptography.X509Certificates.OpenFlags.ReadOnly)
        ' First throws, failing the constructor, when no certificate with that subject is in the
        ' current user's personal store; its serial number goes both into ConfigNfe.SerialName and
        ' into CertificadoDigital.
        Dim serie = store.Certificates.Cast(Of System.Security.Cryptography.X509Certificates.X509Certificate2)().First(Function(c) c.Subject.Contains("Certificado de teste")).SerialNumber
        store.Close()
        Sql("INSERT INTO ConfigNfe (Razao, CNPJ, UF, CodUF, Mod, Serie, TipoAmb, VersaoXml, SerialName, TZDCce, CodConfig, Padrao) VALUES ('EMITENTE DE TESTE', @p0, 'SP', '35', '55', '1', '2', '3.10', @p1, '-03:00', 1, 'False')", Cnpj, serie)
        ' MAX(Codigo) for this CNPJ picks the row just inserted; CodEmitente is kept as a string,
        ' so every later query converts it back with CInt.
        RenleTor.modFuncoes.CodEmitente = Sql("SELECT MAX(Codigo) FROM ConfigNfe WHERE CNPJ = @p0", Cnpj).ToString()
        RenleTor.modFuncoes.VersaoXml = "3.10"
        RenleTor.modFuncoes.VersaoXmlAutorizacao = "3.10"
        RenleTor.modFuncoes.VersaoXmlConsulta = "3.10"
        RenleTor.modFuncoes.VersaoXmlEvento = "1.00"
        RenleTor.modFuncoes.StatusEmitente = "HOMOLOGAÇÃO"
        RenleTor.modFuncoes.PastaRemessas = Pasta & "/Remessas"
        RenleTor.modFuncoes.PastaAssinadas = Pasta & "/Homologação/Assinadas"
        RenleTor.modFuncoes.PastaAutorizadas = Pasta & "/Homologação/Autorizadas"
        RenleTor.modFuncoes.PastaWebServices = Pasta & "/WebServices"
        RenleTor.modFuncoes.CertificadoDigital = serie
        RenleTor.modFuncoes.certificate = Nothing
        Directory.CreateDirectory(RenleTor.modFuncoes.PastaRemessas)
        Directory.CreateDirectory(RenleTor.modFuncoes.PastaWebServices)
        ' The two WebServices files are copied from the test output folder into PastaWebServices,
        ' overwriting any copy, under Pasta so Dispose removes them.
        For Each nome In {"WebServices.xml", "WebServices_3.10.xml"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nome), Path.Combine(RenleTor.modFuncoes.PastaWebServices, nome), True)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' This issuer's rows in the three event and total tables are deleted before its ConfigNfe
        ' row.
        For Each tabela In {"Cce", "Inutilizacao", "TotalNfe"}
            Sql("DELETE FROM " & tabela & " WHERE CodEmitente = @p0", CInt(RenleTor.modFuncoes.CodEmitente))
        Next
        Sql("DELETE FROM ConfigNfe WHERE Codigo = @p0", CInt(RenleTor.modFuncoes.CodEmitente))
        For Each g In globais
            g.Key.SetValue(Nothing, g.Value)
        Next
        ' Removes the whole temporary tree, remittances and authorised files included.
        Directory.Delete(Pasta, True)
    End Sub

    ' An NF-e of this issuer authorised by SEFAZ through frmProcesNfe; returns its key.
    Private Function NotaAutorizada(Optional autorizar As Boolean = True) As String
        Dim numero = Sorteio.Next(1000, 999999999)
        ' 43 digits: "35", yyMM, the 14-digit CNPJ, model "55", series "001", a nine-digit number,
        ' emission type "1" and the eight-digit code "00012345".
        Dim corpo = "35" & Date.Now.ToString("yyMM") & Cnpj & "55" & "001" & numero.ToString("000000000") & "1" & "00012345"
        Dim soma = 0
        For i = 0 To 42
            ' Weights run from the right: digit 42 gets 2, digit 35 gets 9, digit 34 gets 2 again,
            ' so they cycle through 2 to 9.
            soma += Val(corpo(i)) * (2 + (42 - i) Mod 8)
        Next
        ' A remainder of 0 or 1 gives check digit 0; otherwise 11 minus it, e.g. soma 105 leaves 6
        ' and gives 5, soma 100 leaves 1 and gives 0.
        Dim chave = corpo & If(soma Mod 11 < 2, 0, 11 - soma Mod 11)
        ' With autorizar False only the key comes back: no XML is written and nothing is sent,
        ' which gives the key SEFAZ never authorised that the refusal cases need.
        If Not autorizar Then Return chave
        ' A minimal NF-e: the key as Id, its last digit as cDV, homologation tpAmb 2 and a fixed
        ' -03:00 offset on dhEmi.
        File.WriteAllText(RenleTor.modFuncoes.PastaRemessas & "/" & chave & ".xml",
            "<?xml version=""1.0"" encoding=""UTF-8""?><NFe xmlns=""" & Ns & """><infNFe versao=""3.10"" Id=""NFe" & chave & """><ide><cUF>35</cUF><cNF>00012345</cNF><mod>55</mod><serie>1</serie><nNF>" & numero &
            "</nNF><dhEmi>" & Date.Now.ToString("yyyy-MM-ddTHH:mm:ss") & "-03:00</dhEmi><tpEmis>1</tpEmis><cDV>" & chave.Substring(43) & "</cDV><tpAmb>2</tpAmb></ide><emit><CNPJ>" & Cnpj & "</CNPJ></emit></infNFe></NFe>")
        Dim f As RenleTor.frmProcesNfe = FormPadrao("frmProcesNfe")
        f.strStatus = ""
        f.strChaveAcesso = chave
        f.intCodNF = 1
        f.strUF = "SP"
        f.strTipoAmb = "2"
        f.strCaminhoNfe = RenleTor.modFuncoes.PastaRemessas & "\" & chave & ".xml"
        Using r As New Respondedor("Fechar", "OK")
            f.ShowDialog()
        End Using
        ' Authorisation is judged by the -procNfe.xml file in PastaAutorizadas, not by any message
        ' shown.
        Assert.True(File.Exists(RenleTor.modFuncoes.PastaAutorizadas & "/" & chave & "-procNfe.xml"))
        Return chave
    End Function

    Private Shared Function Processado(caminho As String) As Xml.XmlDocument
        Dim doc As New Xml.XmlDocument()
        ' Turns every "\" into "/" before loading, since callers build paths with either
        ' separator.
        doc.Load(caminho.Replace("\", "/"))
        Return doc
    End Function

    Private Shared Function Campo(doc As Xml.XmlDocument, nome As String) As String
        ' The first element of that local name in the NF-e namespace; none at all throws and so
        ' fails the test.
        Return doc.GetElementsByTagName(nome, Ns)(0).InnerText
    End Function

    <Fact>
    Public Sub CancelamentoDeNfeAutorizada()
        Sta(Sub()
                Dim chave = NotaAutorizada()
                Dim f As RenleTor.frmCancelarNFe = FormPadrao("frmCancelarNFe")
                f.strChave = chave : f.strCodOrdem = CodOrdem.ToString() : f.strNumNF = "1" : f.strUF = "SP"
                f.Show()
                Membro(f, "memJustificativa").Text = "Pedido desfeito"
                Using r As New Respondedor("OK")
                    Membro(f, "btnCancelarNfe").PerformClick()
                    Assert.Contains("NF-e cancelada!", r.Todas())
                End Using
                ' Cancellations are kept in Cce too, told apart by DescEvento.
                Assert.Equal("OK", Sql("SELECT Status FROM Cce WHERE CodOrdem = @p0 AND DescEvento = 'Cancelamento'", CodOrdem))
                ' The event file is named by the event type "110111", the key and the sequence
                ' "01".
                Dim proc = Processado(RenleTor.modFuncoes.PastaAutorizadas & "/Cancelamento/110111" & chave & "01-procEven.xml")
                Assert.Equal("procEventoNFe", proc.DocumentElement.Name)
                Assert.Equal("135", Campo(proc, "cStat"))
                Assert.Equal("Pedido desfeito", Campo(proc, "xJust"))
                ' A second try stops on the NF-e screen's check, which names the file just written.
                Using r As New Respondedor("OK")
                    ' VerificarCancelamento is non-public and shared on frmEmisaoNfe, so it is
                    ' reached by reflection; it returns True and warns that the NF-e is already
                    ' cancelled.
                    Assert.True(GetType(RenleTor.frmEmisaoNfe).GetMethod("VerificarCancelamento", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, {CodOrdem.ToString()}))
                    Dim aviso = r.Todas()
                    Assert.Contains("NF-e já cancelada!", aviso)
                    ' The warning text from the first occurrence of Pasta onward, trimmed, is
                    ' taken as the path of the file the cancellation wrote and must exist.
                    Assert.True(File.Exists(aviso.Substring(aviso.IndexOf(Pasta)).Trim().Replace("\", "/")))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub JustificativaCurtaRecusada()
        Sta(Sub()
                Dim f As RenleTor.frmCancelarNFe = FormPadrao("frmCancelarNFe")
                f.strChave = NotaAutorizada(False) : f.strCodOrdem = CodOrdem.ToString() : f.strNumNF = "1" : f.strUF = "SP"
                f.Show()
                ' 16 characters with the outer spaces but 14 without them, so the refusal shows
                ' the length is counted after trimming.
                Membro(f, "memJustificativa").Text = " Pedido desfeit "
                Using r As New Respondedor("OK")
                    Membro(f, "btnCancelarNfe").PerformClick()
                    Assert.Contains("de 15 a 255 caracteres", r.Todas())
                End Using
                ' No Cce row for this order: the refusal comes before anything is saved or sent.
                Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM Cce WHERE CodOrdem = @p0", CodOrdem)))
                f.Close()
            End Sub)
    End Sub

    ' Two letters for one NF-e take sequence 1 and 2; a letter for a key SEFAZ never authorised is
    ' refused and leaves no row.
    <Fact>
    Public Sub CartaDeCorrecao()
        Sta(Sub()
                Dim chave = NotaAutorizada()
                ' frmEmissaoCce is given only the order code; this TotalNfe row is what ties that
                ' order to the authorised key.
                Sql("INSERT INTO TotalNfe (CodOrdem, NumNF, Chave, CodConfig, CodEmitente, StatusEmitente) VALUES (@p0, '1', @p1, 1, @p2, 'HOMOLOGAÇÃO')", CodOrdem, chave, CInt(RenleTor.modFuncoes.CodEmitente))
                For seq = 1 To 2
                    Dim f As RenleTor.frmEmissaoCce = FormPadrao("frmEmissaoCce")
                    f.strCodOrdem = CodOrdem.ToString()
                    f.Show()
                    Membro(f, "memCorrecao").Text = "Onde se le CFOP 5102 leia-se CFOP 5405 (" & seq & ")"
                    Using r As New Respondedor("OK")
                        Membro(f, "btnEnviar").PerformClick()
                        Assert.Contains("Carta de correção nº " & seq & " registrada!", r.Todas())
                    End Using
                    ' The event file name is "110110", the key and the two-digit sequence, e.g.
                    ' "…02-procEven.xml" for the second letter.
                    Dim proc = Processado(RenleTor.modFuncoes.PastaAutorizadas & "/CCe/110110" & chave & seq.ToString("00") & "-procEven.xml")
                    Assert.Equal("135", Campo(proc, "cStat"))
                    Assert.Equal("Onde se le CFOP 5102 leia-se CFOP 5405 (" & seq & ")", Campo(proc, "xCorrecao"))
                    Assert.StartsWith("A Carta de Correcao e disciplinada", Campo(proc, "xCondUso"))
                Next
                ' The order now points at a fresh key that was never authorised, for the refused
                ' case.
                Sql("UPDATE TotalNfe SET Chave = @p0 WHERE CodOrdem = @p1", NotaAutorizada(False), CodOrdem)
                Dim g As RenleTor.frmEmissaoCce = FormPadrao("frmEmissaoCce")
                g.strCodOrdem = CodOrdem.ToString()
                g.Show()
                Membro(g, "memCorrecao").Text = "Onde se le CFOP 5102 leia-se CFOP 5405"
                Using r As New Respondedor("OK")
                    Membro(g, "btnEnviar").PerformClick()
                    Assert.Contains("494", r.Todas())
                End Using
                ' Still 2: the refused letter adds no row.
                Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM Cce WHERE CodOrdem = @p0", CodOrdem)))
                g.Close()
            End Sub)
    End Sub

    ' Numbers 5 to 7 of series 1 voided; the same range again is refused (256) and leaves no row.
    <Fact>
    Public Sub InutilizacaoDeNumeros()
        Sta(Sub()
                ' The same range twice: the first attempt voids it, the second must be refused.
                For tentativa = 1 To 2
                    Dim f As RenleTor.frmInutilizacao = FormPadrao("frmInutilizacao")
                    f.Show()
                    Membro(f, "txtSerie").Text = "1"
                    Membro(f, "txtNumInicial").Text = "5"
                    Membro(f, "txtNumFinal").Text = "7"
                    Membro(f, "memMotivo").Text = "Numeracao saltada por falha do sistema"
                    Using r As New Respondedor("OK")
                        Membro(f, "btnInutilizar").PerformClick()
                        Assert.Contains(If(tentativa = 1, "Números 5 a 7 da série 1 inutilizados!", "256"), r.Todas())
                    End Using
                    f.Close()
                Next
                ' Only the successful attempt left a row, with Status "OK".
                Dim chaveInut = CStr(Sql("SELECT Chave FROM Inutilizacao WHERE CodEmitente = @p0 AND Status = 'OK'", CInt(RenleTor.modFuncoes.CodEmitente)))
                Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM Inutilizacao WHERE CodEmitente = @p0", CInt(RenleTor.modFuncoes.CodEmitente))))
                ' "35", the two-digit year, the CNPJ, model "55", series "001", then the first and
                ' last numbers as nine digits each: 000000005 and 000000007.
                Assert.Equal("35" & Date.Today.ToString("yy") & Cnpj & "55001000000005000000007", chaveInut)
                Dim proc = Processado(RenleTor.modFuncoes.PastaAutorizadas & "/Inut/" & chaveInut & "-procInut.xml")
                Assert.Equal("102", Campo(proc, "cStat"))
                Assert.Equal("1", Campo(proc, "serie"))
            End Sub)
    End Sub

End Class
