Imports System.Data.SqlClient
Imports System.Xml

' The NF-e screen (frmEmisaoNfe) as the issue screen opens it: a recipient and two items typed in,
' then Salvar (draft "PENDENTE", resumed on the next opening) or Emitir (rows saved, the XML written
' to PastaRemessas by Exportacao). Each test works on an issuer and a store of its own.
<Collection("Programa")>
Public Class EmissaoNfeTests

    Private Shared ReadOnly Sorteio As New Random()
    Private Shared ReadOnly Pasta As String = Path.Combine(Path.GetTempPath(), "renletor-nfe-" & Guid.NewGuid().ToString("N").Substring(0, 8))

    Private Class Cenario
        Public CodConfig As Integer
        Public CodEmitente As Integer
        Public Serie As Integer = Sorteio.Next(100, 900)    ' a series of its own: SEFAZ knows no key of it yet
        Public Produtos As New List(Of String)      ' codes typed in txtCodPro
        Public CodigosAut As New List(Of String)
    End Class

    ' A store whose default issuer is a new ConfigNfe row (homologation, layout 3.10, the test
    ' certificate), two products with their tax rows, and the globals the login and MDI leave set.
    Private Shared Sub Preparar(c As Cenario)
        Dim marca = "NFT" & Sorteio.Next(100000, 999999)
        c.CodConfig = LojaDeTeste(marca, c.Serie, Pasta, c.CodEmitente)
        For Each p In {New With {.Nome = "PARAFUSO SEXTAVADO 10MM", .Valor = 2.5D, .NCM = "73181500"},
                       New With {.Nome = "Conexão galvanizada", .Valor = 0.8D, .NCM = "73079900"}}
            Dim aut = CStr(Sorteio.Next(900000000, 999999999))
            Dim codigo = marca & "-" & c.Produtos.Count
            ProdutoDeTeste(p.Nome, p.Valor, "", c.CodConfig, codigo, aut, p.NCM)
            c.Produtos.Add(codigo)
            c.CodigosAut.Add(aut)
        Next
        RenleTor.modFuncoes.Mensalista = False
        RenleTor.modFuncoes.ValidarCep = False
    End Sub

    Private Shared Sub Apagar(c As Cenario)
        If c.CodEmitente <> 0 Then ApagarEmitente(c.CodEmitente)
        For Each aut In c.CodigosAut
            Sql("DELETE FROM Tributos WHERE CodProd = @p0", CInt(aut))
            Sql("DELETE FROM Nfe WHERE CodProd = @p0", CInt(aut))
            Sql("DELETE FROM Produto WHERE CodigoAut = @p0", aut)
        Next
        If c.CodConfig <> 0 Then Sql("DELETE FROM Config WHERE Codigo = @p0", c.CodConfig)
    End Sub

    ' Exportacao.ExportarNotas (a module of the program), as the emission and frmGerarArquivo call it.
    Private Shared Function Exportar(ordem As String) As Boolean
        Return CBool(GetType(RenleTor.frmEmisaoNfe).Assembly.GetType("RenleTor.Exportacao").GetMethod("ExportarNotas").Invoke(Nothing, {ordem, ""}))
    End Function

    ' A recipient typed in on the Destinatário tab and two items added on the Produtos tab, the
    ' first one's description retyped when one is given.
    Private Shared Sub Preencher(f As RenleTor.frmEmisaoNfe, c As Cenario, Optional nome As String = "JOAO DA SILVA", Optional descricao As String = "")
        Membro(f, "txtNomeCli").Text = nome
        Membro(f, "txtCPF").Text = "529.982.247-25"
        Membro(f, "txtEndCli").Text = "RUA DOS TESTES"
        Membro(f, "txtNumCli").Text = "123"
        Membro(f, "txtBairroCli").Text = "JARDIM AMERICA"
        Membro(f, "txtCepCli").Text = "13.330-250"
        Membro(f, "cboUFCli").Text = "SP"
        Membro(f, "cboCidadeCli").Text = "INDAIATUBA"
        Membro(f, "txtCodMunCli").Text = "3520509"
        Membro(f, "cboPaisCli").Text = "BRASIL"
        Membro(f, "txtCodPaisCli").Text = "1058"
        Membro(f, "cboIndIEDest").SelectedIndex = 2
        For i = 0 To c.Produtos.Count - 1
            Membro(f, "txtCodPro").Text = c.Produtos(i)
            Evento(f, "txtCodPro_Leave")
            If i = 0 AndAlso descricao <> "" Then Membro(f, "txtNomePro").Text = descricao
            Membro(f, "txtQtd").Text = If(i = 0, "4", "10")
            Evento(f, "btnAdd_Click")
        Next
    End Sub

    ' Salvar keeps the NF-e as PENDENTE with its items and number; the next opening of the screen
    ' brings the draft back, and saving it again keeps it (a typed-in recipient has no CodCli).
    ' Apostrophes in the recipient's name and an item's description are saved as typed.
    <Fact>
    Public Sub RascunhoSalvoERetomado()
        Sta(Sub()
                Dim c As New Cenario
                Try
                    Preparar(c)
                    Using r As New Respondedor("OK")
                        Dim f = TelaDeEmissao()
                        Preencher(f, c, "JOAO D'AVILA", "PARAFUSO 1/4' SEXTAVADO")
                        Assert.Equal(2, CType(Membro(f, "tbItens"), DataTable).Rows.Count)
                        Dim numero = Membro(f, "txtNumNF").Text
                        Evento(f, "btnSalvar_ItemClick")
                        Assert.Contains("Nota salva com sucesso!", r.Todas())
                        Assert.Equal("PENDENTE", Sql("SELECT Status FROM TotalNfe WHERE CodEmitente = @p0", c.CodEmitente))
                        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM ItensNfe WHERE CodEmitente = @p0", c.CodEmitente)))
                        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM Ordens WHERE Tabela = 'Nfe' AND CodEmitente = @p0", c.CodEmitente)))
                        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM ItensNfe WHERE Produto = 'PARAFUSO 1/4'' SEXTAVADO' AND CodEmitente = @p0", c.CodEmitente)))

                        Dim g = TelaDeEmissao()
                        Assert.NotSame(f, g)
                        Assert.Equal("JOAO D'AVILA", Membro(g, "txtNomeCli").Text)
                        Assert.Equal(numero, Membro(g, "txtNumNF").Text)
                        Assert.Equal(2, CType(Membro(g, "tbItens"), DataTable).Rows.Count)
                        Assert.Equal(18.0, CDbl(Membro(g, "txtTotalNota").Text))
                        r.Mensagens.Clear()
                        Evento(g, "btnSalvar_ItemClick")
                        Assert.Contains("Nota salva com sucesso!", r.Todas())
                        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM TotalNfe WHERE Status = 'PENDENTE' AND CodEmitente = @p0", c.CodEmitente)))
                    End Using
                Finally
                    Apagar(c)
                End Try
            End Sub)
    End Sub

    ' Emitir saves the NF-e and Exportacao writes PastaRemessas\<chave>.xml, read back here; the
    ' transmission window that follows is closed from outside whatever it answers.
    <Fact>
    Public Sub EmissaoAteOXml()
        Sta(Sub()
                Dim c As New Cenario
                Try
                    Preparar(c)
                    Dim arquivo As String
                    Using r As New Respondedor("Fechar", "OK")
                        Dim f = TelaDeEmissao()
                        Preencher(f, c)
                        Evento(f, "btnEmitir_ItemClick")
                        arquivo = f.strCaminhoDaNfe
                    End Using
                    ' PastaRemessas\<chave>.xml, the key made of UF, year/month, CNPJ, model, series,
                    ' number, emission type, code and its modulo-11 check digit.
                    Assert.StartsWith(RenleTor.modFuncoes.PastaRemessas & "\", arquivo)
                    Dim chave = arquivo.Substring(arquivo.Length - 48, 44)
                    Assert.Equal("35" & Date.Today.ToString("yyMM") & "11222333000181" & "55" & c.Serie.ToString("000"), chave.Substring(0, 25))
                    Dim soma = 0
                    For i = 0 To 42
                        soma += Val(chave(i)) * (2 + (42 - i) Mod 8)
                    Next
                    Assert.Equal(If(soma Mod 11 < 2, 0, 11 - soma Mod 11), CInt(Val(chave(43))))
                    Dim xml As New XmlDocument()
                    Using conteudo = File.OpenRead(arquivo)
                        xml.Load(conteudo)
                    End Using
                    Dim ns As New XmlNamespaceManager(xml.NameTable)
                    ns.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe")
                    Assert.Equal("NFe" & chave, xml.SelectSingleNode("/n:NFe/n:infNFe/@Id", ns).Value)
                    Dim itens = xml.SelectNodes("/n:NFe/n:infNFe/n:det", ns)
                    Assert.Equal(2, itens.Count)
                    Assert.Equal("Conexão galvanizada", itens(1).SelectSingleNode("n:prod/n:xProd", ns).InnerText)
                    Assert.Equal("10.00", itens(0).SelectSingleNode("n:prod/n:vProd", ns).InnerText)
                    Assert.Equal("18.00", xml.SelectSingleNode("/n:NFe/n:infNFe/n:total/n:ICMSTot/n:vProd", ns).InnerText)
                    Assert.Equal("18.00", xml.SelectSingleNode("/n:NFe/n:infNFe/n:total/n:ICMSTot/n:vNF", ns).InnerText)
                    Assert.Equal("52998224725", xml.SelectSingleNode("/n:NFe/n:infNFe/n:dest/n:CPF", ns).InnerText)

                    ' Written again from the saved rows with a base for the destination state's ICMS
                    ' on the first item only: the second item carries no ICMSUFDest group. An order
                    ' with no saved NF-e writes nothing and says so.
                    Dim primeiro = Sql("SELECT MIN(Codigo) FROM ItensNfe WHERE CodEmitente = @p0", c.CodEmitente)
                    Sql("UPDATE ItensNfe SET ValBCUFDest = '10,00', PerFCPUFDest = '2,00', PerICMSUFDest = '18,00', PerICMSInter = '12,00', PerICMSInterPart = '100,00', " &
                        "ValFCPUFDest = '0,20', ValICMSUFDest = '0,60', ValICMSUFRemet = '0,00' WHERE Codigo = @p0", primeiro)
                    Dim ordem = CStr(Sql("SELECT CodOrdem FROM TotalNfe WHERE CodEmitente = @p0", c.CodEmitente))
                    Assert.True(Exportar(ordem))
                    Using conteudo = File.OpenRead(arquivo)
                        xml.Load(conteudo)
                    End Using
                    itens = xml.SelectNodes("/n:NFe/n:infNFe/n:det", ns)
                    Assert.Equal(1, itens(0).SelectNodes(".//n:ICMSUFDest", ns).Count)
                    Assert.Equal(0, itens(1).SelectNodes(".//n:ICMSUFDest", ns).Count)
                    Assert.False(Exportar(CStr(CLng(ordem) + 1)))
                Finally
                    Apagar(c)
                End Try
            End Sub)
    End Sub

    ' Leaving the CEP field fills the address from the look-up; a CEP of another state than the
    ' one selected changes the state and keeps the city it brought, with its IBGE code.
    <Fact>
    Public Sub CepDeOutroEstadoPreencheEnderecoECidade()
        Sta(Sub()
                Dim c As New Cenario
                Try
                    Preparar(c)
                    Sql("INSERT INTO Cidade (Nome, UF, CodIBGE) VALUES ('RIO DE JANEIRO', 'RJ', '3304557')")
                    RenleTor.modFuncoes.ValidarCep = True
                    ' The look-up service (stubs/WebServices), as the program's app.config names it.
                    Dim ajustes = CType(GetType(RenleTor.dsJalteTor).Assembly.GetType("RenleTor.My.MySettings").GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
                    ajustes("UrlBuscaCep") = "http://127.0.0.1:18085/cep/xml/"
                    Dim f = TelaDeEmissao()
                    Membro(f, "cboUFCli").Text = "SP"
                    Membro(f, "txtCepCli").Text = "20040-020"
                    Using r As New Respondedor("OK")
                        Evento(f, "txtCepCli_Leave")
                        Assert.Equal("", r.Todas())
                    End Using
                    Assert.Equal("AVENIDA RIO BRANCO", Membro(f, "txtEndCli").Text)
                    Assert.Equal("RJ", Membro(f, "cboUFCli").Text)
                    Assert.Equal("RIO DE JANEIRO", Membro(f, "cboCidadeCli").Text)
                    Assert.Equal("3304557", Membro(f, "txtCodMunCli").Text)
                    f.Dispose()
                Finally
                    RenleTor.modFuncoes.ValidarCep = False
                    Sql("DELETE FROM Cidade WHERE Nome = 'RIO DE JANEIRO' AND CodIBGE = '3304557'")
                    Apagar(c)
                End Try
            End Sub)
    End Sub

    ' Emitir with no recipient stops at the screen's own check and saves nothing.
    <Fact>
    Public Sub EmitirSemDestinatario()
        Sta(Sub()
                Dim c As New Cenario
                Try
                    Preparar(c)
                    Using r As New Respondedor("OK")
                        Dim f = TelaDeEmissao()
                        Preencher(f, c)
                        Membro(f, "txtNomeCli").Text = ""
                        Evento(f, "btnEmitir_ItemClick")
                        Assert.Contains("Campo Nome do destinatário é obrigatório!", r.Todas())
                    End Using
                    Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM TotalNfe WHERE CodEmitente = @p0", c.CodEmitente)))
                Finally
                    Apagar(c)
                End Try
            End Sub)
    End Sub

End Class
