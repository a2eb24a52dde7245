Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Reflection
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading
Imports System.Xml

' The issuer settings and tools as MDI opens them (default instances): frmConfigNfe (with frmLogo),
' frmOrdemNfe, frmGerarArquivo, frmPesquisaSqlServer and frmDesfaturar. Each test works on a store
' and an issuer of its own.
<Collection("Programa")>
Public Class ConfigTests

    Private Shared ReadOnly Sorteio As New Random()
    ''' <summary>
    ''' One generator shared by every instance, so the markers and product codes drawn by tests in
    ''' the same run come from a single sequence.
    ''' </summary>
    Private ReadOnly Marca As String = "CFG" & Sorteio.Next(100000, 999999)
    ''' <summary>
    ''' Each instance gets its own folder, named with the first eight hex digits of a new GUID. It
    ''' holds the shipment folder and the logo file, and Rodar's Finally deletes it.
    ''' </summary>
    Private ReadOnly Pasta As String = Path.Combine(Path.GetTempPath(), "renletor-cfg-" & Guid.NewGuid().ToString("N").Substring(0, 8))
    ''' <summary>
    ''' Keys of the Config and ConfigNfe rows that Rodar inserts. They are set before the body runs
    ''' and are used by the assertions and by the cleanup.
    ''' </summary>
    Private CodConfig, CodEmitente As Integer

    ' The first row's values joined with "|".
    Private Shared Function Linha(comando As String, ParamArray valores() As Object) As String
        ' Values are bound by position as @p0, @p1, …, so the placeholders in comando must follow
        ' the order of valores.
        Using cn As New SqlConnection(RenleTor.modFuncoes.StringDeConexao), cmd As New SqlCommand(comando, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            Using dr = cmd.ExecuteReader()
                ' Only the first row is used. For example, Serie 7, TipoAmb 1, UF RJ, CodUF 33 and
                ' a set bit column give "7|1|RJ|33|True", because a bit column's ToString is True
                ' or False.
                dr.Read()
                Return String.Join("|", Enumerable.Range(0, dr.FieldCount).Select(Function(i) dr(i).ToString()))
            End Using
        End Using
    End Function

    Private Shared Function Abrir(nome As String) As Form
        ' FormPadrao gives the default instance, so a later Abrir with the same name reaches the
        ' same form until it is closed or disposed.
        Dim f As Form = FormPadrao(nome)
        ' The tag is set before Show, so the NF-e screen's load code already sees "CADASTRA" when
        ' it runs.
        If nome = "frmEmisaoNfe" Then f.Tag = "CADASTRA"
        f.Show()
        ' Pumps the message queue, so work posted while the form was being shown finishes before
        ' the test reads its controls.
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub Clicar(f As Form, botao As String)
        ' PerformClick runs the button's Click handler synchronously, as a user click would. CType
        ' throws if the named member is not a Button.
        CType(Membro(f, botao), Button).PerformClick()
    End Sub

    ' A store (shipment folder in a temporary directory) whose default issuer is a new homologation
    ' issuer, with the globals the login and MDI leave set; the body runs on an STA thread.
    Private Sub Rodar(corpo As Action)
        ' The folder must exist before any screen writes into it. The Remessas subfolder is not
        ' created here.
        Directory.CreateDirectory(Pasta)
        ' The store's Descricao is Marca, which is how the next line finds its generated Codigo.
        ' Its note folder is the same Pasta/Remessas path that PastaRemessas gets below.
        Sql("INSERT INTO Config (Empresa, Descricao, CaminhoPastaNotaNfe, Mensalista, EstoqueSomado, ValorAproximado) VALUES ('EMPRESA TESTE', @p0, @p1, 0, 0, 0)", Marca, Pasta & "/Remessas")
        CodConfig = CInt(Sql("SELECT Codigo FROM Config WHERE Descricao = @p0", Marca))
        ' The issuer is created in homologation (TipoAmb '2') with series 1, Padrao 0 and Razao =
        ' Marca, and is tied to the store through CodConfig. These are the values the second test
        ' expects a new issuer to inherit.
        Sql("INSERT INTO ConfigNfe (Razao, Fantasia, CNPJ, IE, Endereco, Bairro, Numero, Cidade, CodMun, Cep, UF, CodUF, Pais, CodPais, CRT, Telefone, NatOp, Mod, Serie, " &
            "TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, TZDCce, SerialName, CodConfig, Padrao, VersaoXml, IndFinal, IndPres, IdDest, PastaBackup, Email) " &
            "VALUES (@p0, 'TESTE', '11.222.333/0001-81', '123.456.789.110', 'RUA UM', 'CENTRO', '10', 'INDAIATUBA', '3520509', '13330-000', 'SP', '35', 'BRASIL', '1058', '1', " &
            "'1933330000', 'VENDA', '55', '1', '1', '1', '1', '2', '1', '0', '2.0.5', '9', '-03:00', '', @p1, 0, '3.10', '1', '1', '1', '', 0)", Marca, CodConfig)
        CodEmitente = CInt(Sql("SELECT Codigo FROM ConfigNfe WHERE Razao = @p0", Marca))
        ' EmitentePadrao is written as text, the same form as the CodEmitente global set below.
        Sql("UPDATE Config SET EmitentePadrao = @p0 WHERE Codigo = @p1", CStr(CodEmitente), CodConfig)
        ' These globals are set to match the rows above: StatusEmitente "HOMOLOGAÇÃO" matches
        ' TipoAmb 2, and PastaRemessas equals the store's CaminhoPastaNotaNfe.
        RenleTor.modFuncoes.NanoBanco = "0"
        RenleTor.modFuncoes.NanoSegmento = "0"
        RenleTor.modFuncoes.Mensalista = False
        RenleTor.modFuncoes.CodConfig = CodConfig
        RenleTor.modFuncoes.CodEmitente = CStr(CodEmitente)
        RenleTor.modFuncoes.StatusEmitente = "HOMOLOGAÇÃO"
        RenleTor.modFuncoes.VersaoXml = "3.10"
        RenleTor.modFuncoes.PorValorAproximado = ""
        RenleTor.modFuncoes.PastaRemessas = Pasta & "/Remessas"
        ' A snapshot of every issuer currently flagged as default, in any store, taken before the
        ' body runs, since saving with chkPadrao can change other rows' flag.
        Dim padroes = New List(Of Integer)
        Using cn As New SqlConnection(RenleTor.modFuncoes.StringDeConexao), cmd As New SqlCommand("SELECT Codigo FROM ConfigNfe WHERE Padrao = 1", cn)
            cn.Open()
            Using dr = cmd.ExecuteReader()
                While dr.Read() : padroes.Add(dr.GetInt32(0)) : End While
            End Using
        End Using
        ' The working directory is saved because the body can change it. It is restored first in
        ' the Finally, before the relative logo path is used.
        Dim trabalho = Environment.CurrentDirectory
        Try
            Sta(corpo)
        Finally
            Environment.CurrentDirectory = trabalho
            ' Child tables are emptied by CodConfig before Total, ConfigNfe and Config. This
            ' catches every row the test's store produced, including Ordens rows the tests insert.
            For Each t In {"TotalNfe", "ItensNfe", "RefNfe", "VolumeNfe", "DuplicataNfe", "Ordens"}
                Sql("DELETE FROM " & t & " WHERE CodConfig = @p0", CodConfig)
            Next
            Sql("DELETE FROM Total WHERE CodConfig = @p0", CodConfig)
            Sql("DELETE FROM ConfigNfe WHERE CodConfig = @p0", CodConfig)
            ' The store row goes last, since the rows deleted above point at it through CodConfig.
            Sql("DELETE FROM Config WHERE Codigo = @p0", CodConfig)
            ' The default flag is shared by every store's issuers: put it back as it was.
            For Each c In padroes
                ' This only sets flags back to 1. Rows outside the snapshot are not touched here.
                Sql("UPDATE ConfigNfe SET Padrao = 1 WHERE Codigo = @p0", c)
            Next
            ' Errors are swallowed, so a leftover or locked file never replaces the test's own
            ' result.
            Try
                ' The logo test's file, named relative to the folder (see there).
                Environment.CurrentDirectory = Pasta
                ' File.Delete does not throw when the file is absent, so tests that never saved a
                ' logo pass through here.
                File.Delete("Arquivos\logo.jpg")
                ' The code leaves Pasta before deleting it, because Windows cannot remove a folder
                ' that is a process's current directory.
                Environment.CurrentDirectory = trabalho
                Directory.Delete(Pasta, True)
            Catch
            End Try
        End Try
    End Sub

    ' The administrator changes the issuer's series, environment and UF and makes it the default;
    ' the NF-e screen then opens with them (series 7, production numbering).
    <Fact>
    Public Sub ConfigNfe_SerieEAmbienteChegamATelaDaNfe()
        Rodar(Sub()
                  Using r As New Respondedor("OK")
                      Dim f = Abrir("frmConfigNfe")
                      Assert.Equal(Marca, Membro(f, "txtRazao").Text)
                      Membro(f, "txtSerie").Text = "7"
                      ' Index 0 is production: the saved row shows TipoAmb 1 and the NF-e screen
                      ' shows "1 - Produção".
                      Membro(f, "cboTipoAmb").SelectedIndex = 0
                      ' Only the UF text is typed. The saved CodUF 33 shows that the save derives
                      ' the UF code from the state.
                      Membro(f, "cboUF").Text = "RJ"
                      Membro(f, "chkPadrao").Checked = True
                      Clicar(f, "btnSalvar")
                      Assert.Contains("Configurações do emitente salvas com sucesso!", r.Todas())
                      f.Close()
                      Assert.Equal("7|1|RJ|33|True", Linha("SELECT Serie, TipoAmb, UF, CodUF, Padrao FROM ConfigNfe WHERE Codigo = @p0", CodEmitente))
                      ' Opening the NF-e screen re-reads the saved default issuer, which also
                      ' moves the StatusEmitente global from homologation to production.
                      Dim nfe = Abrir("frmEmisaoNfe")
                      Assert.Equal("7", Membro(nfe, "txtSerie").Text)
                      Assert.Equal("1 - Produção", Membro(nfe, "cboTipoAmb").Text)
                      Assert.Equal("PRODUÇÃO", RenleTor.modFuncoes.StatusEmitente)
                      nfe.Dispose()
                  End Using
              End Sub)
    End Sub

    ' "Novo emitente" saves a second issuer that keeps the NF-e settings of the one shown before
    ' (the indicators and numbering fields the NF-e screen reads) with the identification typed in.
    <Fact>
    Public Sub ConfigNfe_NovoEmitenteHerdaAsConfiguracoes()
        Rodar(Sub()
                  Using r As New Respondedor("OK")
                      Dim f = Abrir("frmConfigNfe")
                      ' btnNovo empties the identification fields (Razao becomes blank) but keeps
                      ' the NF-e settings that were shown.
                      Clicar(f, "btnNovo")
                      Assert.Equal("", Membro(f, "txtRazao").Text)
                      Membro(f, "txtRazao").Text = Marca & " FILIAL"
                      Membro(f, "txtCNPJ").Text = "11.222.333/0002-62"
                      Membro(f, "txtIE").Text = "123.456.789.111"
                      Membro(f, "txtCidade").Text = "INDAIATUBA"
                      Clicar(f, "btnSalvar")
                      f.Close()
                  End Using
                  ' From the seeded issuer the new one keeps IndFinal, IndPres and IdDest 1,
                  ' VersaoXml 3.10, ModFrete 9, ProcEmi 0 and TipoAmb 2. Padrao stays False
                  ' because chkPadrao was not touched, and CodConfig is this store's, so Rodar's
                  ' cleanup removes the row.
                  Assert.Equal("11.222.333/0002-62|1|1|1|3.10|9|0|2|False|" & CodConfig,
                               Linha("SELECT CNPJ, IndFinal, IndPres, IdDest, VersaoXml, ModFrete, ProcEmi, TipoAmb, Padrao, CodConfig FROM ConfigNfe WHERE Razao = @p0", Marca & " FILIAL"))
              End Sub)
    End Sub

    ''' <summary>
    ''' Two homologation orders, 24 and 25, exist for the issuer. The screen shows the highest one;
    ''' correcting the last number to 19 makes 20 the next number for GerarCodigoOrdens and for the
    ''' NF-e screen.
    ''' </summary>
    <Fact>
    Public Sub OrdemNfe_CorrigeAProximaNota()
        Rodar(Sub()
                  For Each n In {24, 25}
                      Sql("INSERT INTO Ordens (Cod, Tabela, CodConfig, CodEmitente, StatusEmitente) VALUES (@p0, 'Nfe', @p1, @p2, 'HOMOLOGAÇÃO')", n, CodConfig, CodEmitente)
                  Next
                  Using r As New Respondedor("Yes", "Sim", "OK")
                      Dim f = Abrir("frmOrdemNfe")
                      Assert.Equal("25", Membro(f, "txtUltima").Text)
                      Membro(f, "txtUltima").Text = "19"
                      ' The label follows the typed value: 19 + 1 = 20, zero-padded to nine
                      ' digits.
                      Assert.Equal("Próxima NF-e: 000000020", Membro(f, "lblProxima").Text)
                      Clicar(f, "btnSalvar")
                      Assert.Contains("Numeração corrigida!", r.Todas())
                      f.Close()
                      ' GerarCodigoOrdens returns the unpadded number for table "Nfe" and this
                      ' issuer, while the NF-e screen shows it padded.
                      Assert.Equal("20", RenleTor.clsFuncoes.GerarCodigoOrdens("Nfe", CStr(CodEmitente)))
                      Dim nfe = Abrir("frmEmisaoNfe")
                      Assert.Equal("000000020", Membro(nfe, "txtNumNF").Text)
                      nfe.Dispose()
                  End Using
              End Sub)
    End Sub

    ' A draft NF-e saved by the NF-e screen has no XML yet; "Gerar XML" writes PastaRemessas\<key>.xml.
    <Fact>
    Public Sub GerarArquivo_GeraOXmlDaNotaEscolhida()
        Rodar(Sub()
                  ' The screen signs nothing on Salvar but asks for the issuer's certificate: the test one.
                  Dim loja As New X509Store(StoreName.My, StoreLocation.CurrentUser)
                  loja.Open(OpenFlags.ReadOnly)
                  Sql("UPDATE ConfigNfe SET SerialName = @p0 WHERE Codigo = @p1", loja.Certificates.Cast(Of X509Certificate2)().First(Function(x) x.Subject.Contains("Certificado de teste")).SerialNumber, CodEmitente)
                  loja.Close()
                  ' Upper bound 999999999 is below Int32.MaxValue, so the CInt calls that key
                  ' Tributos and Nfe by this code cannot overflow.
                  Dim aut = CStr(Sorteio.Next(900000000, 999999999))
                  ' CodigoPeca is Marca, so typing Marca into txtCodPro finds this product.
                  Sql("INSERT INTO Produto (Nome, UnidadeMedida, Valor, ValorCusto, CodigoBarra, Desconto, Tipo, TipoProduto, CodConfig, CodigoPeca, CodigoAut, Inativo) " &
                      "VALUES ('ARRUELA LISA', 'UN', 2.5, 0, '', 0, 'REVENDA', @p0, @p1, @p2, @p3, 0)", RenleTor.clsFuncoes.TipoDoProduto(), CodConfig, Marca, aut)
                  Sql("INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS) VALUES (@p0, '', '', '', '07', '', '07', '')", CInt(aut))
                  Sql("INSERT INTO Nfe (CodProd, EXTIPI, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, ICMSST, NCM, CFOP, Cest, CalculoCred) " &
                      "VALUES (@p0, '', '102', '0', '3', '0', '', '4', '', '', '', '73182200', '5102', '', '')", CInt(aut))
                  ' Rodar's cleanup does not touch Produto, Tributos or Nfe, so this Finally
                  ' removes them even when an assertion fails.
                  Try
                      Using r As New Respondedor("OK")
                          Dim nfe = Abrir("frmEmisaoNfe")
                          For Each campo In {"txtNomeCli=JOAO DA SILVA", "txtCPF=529.982.247-25", "txtEndCli=RUA DOS TESTES", "txtNumCli=1", "txtBairroCli=CENTRO", "txtCepCli=13.330-250",
                                             "cboUFCli=SP", "cboCidadeCli=INDAIATUBA", "txtCodMunCli=3520509", "cboPaisCli=BRASIL", "txtCodPaisCli=1058", "txtCodPro=" & Marca}
                              ' Each entry splits into control name and value at "="; none of the
                              ' values contains one.
                              Membro(nfe, campo.Split("="c)(0)).Text = campo.Split("="c)(1)
                          Next
                          Membro(nfe, "cboIndIEDest").SelectedIndex = 2
                          ' Private handlers are invoked through reflection with null sender and
                          ' args. The order matters: the product lookup must fill the item before
                          ' it is added, and the item must be added before the note is saved.
                          nfe.GetType().GetMethod("txtCodPro_Leave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(nfe, {Nothing, Nothing})
                          Membro(nfe, "txtQtd").Text = "4"
                          nfe.GetType().GetMethod("btnAdd_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(nfe, {Nothing, Nothing})
                          nfe.GetType().GetMethod("btnSalvar_ItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(nfe, {Nothing, Nothing})
                          Assert.Contains("Nota salva com sucesso!", r.Todas())
                          nfe.Dispose()
                          ' The issuer is new, so the only TotalNfe row under it is the draft just
                          ' saved.
                          Dim chave = CStr(Sql("SELECT Chave FROM TotalNfe WHERE CodEmitente = @p0", CodEmitente))
                          Dim arquivo = RenleTor.modFuncoes.PastaRemessas & "\" & chave & ".xml"
                          Assert.False(File.Exists(arquivo))

                          Dim f = Abrir("frmGerarArquivo")
                          ' The grid lists this store's one note that has no XML yet.
                          Assert.Equal(1, CType(Membro(f, "GridView1"), Object).RowCount)
                          Clicar(f, "btnGerar")
                          Assert.Contains("Arquivo gerado com sucesso!", r.Todas())
                          f.Close()
                          Dim xml As New XmlDocument()
                          xml.Load(arquivo)
                          Dim ns As New XmlNamespaceManager(xml.NameTable)
                          ns.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe")
                          ' The Id attribute is "NFe" followed by the same key that names the
                          ' file, which links the file to the saved row.
                          Assert.Equal("NFe" & chave, xml.SelectSingleNode("/n:NFe/n:infNFe/@Id", ns).Value)
                          Assert.Equal("ARRUELA LISA", xml.SelectSingleNode("//n:det/n:prod/n:xProd", ns).InnerText)
                      End Using
                  Finally
                      Sql("DELETE FROM Tributos WHERE CodProd = @p0", CInt(aut))
                      Sql("DELETE FROM Nfe WHERE CodProd = @p0", CInt(aut))
                      Sql("DELETE FROM Produto WHERE CodigoAut = @p0", aut)
                  End Try
              End Sub)
    End Sub

    ' "select count(*) from CFOP" shows one row with the count; a wrong statement only shows the
    ' server's message.
    <Fact>
    Public Sub PesquisaSqlServer_MostraAsLinhasDaConsulta()
        Rodar(Sub()
                  Using r As New Respondedor("OK")
                      Dim f = Abrir("frmPesquisaSqlServer")
                      ' The same grid object is checked after both statements.
                      Dim grade = Membro(f, "GridView1")
                      Membro(f, "txtSql").Text = "select count(*) from CFOP"
                      Clicar(f, "btnExecutar")
                      Assert.Equal(1, grade.RowCount)
                      ' The shown count is compared with the same query run directly, whatever
                      ' size the CFOP table has.
                      Assert.Equal(CInt(Sql("select count(*) from CFOP")), CInt(grade.GetRowCellValue(0, grade.Columns(0))))
                      Assert.Equal("1 registro(s)", Membro(f, "lblRegistros").Text)
                      Membro(f, "txtSql").Text = "select Nada from TabelaQueNaoExiste"
                      Clicar(f, "btnExecutar")
                      ' The server's error text names the missing table; it is matched ignoring
                      ' case.
                      Assert.Contains("TabelaQueNaoExiste", r.Todas(), StringComparison.OrdinalIgnoreCase)
                      ' A failed statement clears the record label, so the earlier "1 registro(s)"
                      ' does not remain.
                      Assert.Equal("", Membro(f, "lblRegistros").Text)
                      f.Close()
                  End Using
              End Sub)
    End Sub

    ' "Excluir todas" undoes the store's homologation NF-e (its order is free again, its rows gone);
    ' the production note with the same order number stays.
    <Fact>
    Public Sub Desfaturar_ExcluiAsNotasDeHomologacao()
        Rodar(Sub()
                  ' Total row 901 points at order 5 through CodNFe; the test expects it reset to 0
                  ' afterwards.
                  Sql("INSERT INTO Total (Cod, CodConfig, CodNFe) VALUES (901, @p0, 5)", CodConfig)
                  ' Order 5 exists in both environments, with rows that differ only in
                  ' StatusEmitente.
                  For Each amb In {"HOMOLOGAÇÃO", "PRODUÇÃO"}
                      Sql("INSERT INTO TotalNfe (CodOrdem, NumNF, CodConfig, CodEmitente, StatusEmitente, Status) VALUES (5, '000000005', @p0, @p1, @p2, 'OK')", CodConfig, CodEmitente, amb)
                      Sql("INSERT INTO ItensNfe (CodOrdem, CodConfig, CodEmitente, StatusEmitente) VALUES (5, @p0, @p1, @p2)", CodConfig, CodEmitente, amb)
                      Sql("INSERT INTO Ordens (Cod, Tabela, CodConfig, CodEmitente, StatusEmitente) VALUES (5, 'Nfe', @p0, @p1, @p2)", CodConfig, CodEmitente, amb)
                  Next
                  Using r As New Respondedor("Yes", "Sim", "OK")
                      Dim f = Abrir("frmDesfaturar")
                      ' Only the homologation note is listed, although TotalNfe holds two rows.
                      Assert.Equal(1, CType(Membro(f, "GridView1"), Object).RowCount)
                      Clicar(f, "btnExcluirTodas")
                      Assert.Contains("NF-e de homologação excluída(s) com sucesso!", r.Todas())
                      Assert.Equal(0, CType(Membro(f, "GridView1"), Object).RowCount)
                      f.Close()
                  End Using
                  Assert.Equal(0, CInt(Sql("SELECT CodNFe FROM Total WHERE CodConfig = @p0", CodConfig)))
                  For Each t In {"TotalNfe", "ItensNfe", "Ordens"}
                      ' Each table keeps exactly one row for the store, the production one.
                      Assert.Equal("PRODUÇÃO", Sql("SELECT StatusEmitente FROM " & t & " WHERE CodConfig = @p0", CodConfig))
                      Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM " & t & " WHERE CodConfig = @p0", CodConfig)))
                  Next
              End Sub)
    End Sub

End Class
