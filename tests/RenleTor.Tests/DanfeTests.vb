Imports System.Data.SqlClient
Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine
Imports RenleTor

' The DANFE and event documents that GerarDanfe fills from an authorised XML (read through the SQL
' Server stand-in's OPENXML), exports to PDF and shows in frmDanfe, and frmDanfe's e-mail.
<Collection("Programa")>
Public Class DanfeTests

    ''' <summary>
    ''' The 44-character key used as the prefix of every file name and inside the XML. The DANFE
    ''' shows it as eleven groups of four.
    ''' </summary>
    Friend Const Chave As String = "35240111222333000181550010000001231000001230"

    ' A work tree like the one CarregarEmitente makes: Autorizadas, Notas and Backup folders.
    Friend Class Pastas
        Implements IDisposable
        ''' <summary>
        ''' A full GUID makes each instance's root unique.
        ''' </summary>
        Public ReadOnly Raiz As String = Path.Combine(Path.GetTempPath(), "danfe_" & Guid.NewGuid().ToString("N"))
        ''' <summary>
        ''' Field initializers run before the constructor body, so this captures the globals as they
        ''' were before New overwrites them.
        ''' </summary>
        Private ReadOnly antes() As String = {modFuncoes.PastaAutorizadas, modFuncoes.PastaNotas, modFuncoes.PastaBackup, modFuncoes.PastaArquivos}

        Public Sub New()
            ' CreateDirectory also creates Raiz for the first subfolder.
            For Each p In {"Autorizadas", "Notas", "Backup", "Arquivos"}
                Directory.CreateDirectory(Path.Combine(Raiz, p))
            Next
            modFuncoes.PastaAutorizadas = Path.Combine(Raiz, "Autorizadas")
            modFuncoes.PastaNotas = Path.Combine(Raiz, "Notas")
            modFuncoes.PastaBackup = Path.Combine(Raiz, "Backup")
            modFuncoes.PastaArquivos = Path.Combine(Raiz, "Arquivos")
        End Sub

        ''' <summary>
        ''' Only builds the path; it creates nothing.
        ''' </summary>
        Public Function Arquivo(pasta As String, nome As String) As String
            Return Path.Combine(Raiz, pasta, nome)
        End Function

        ''' <summary>
        ''' Always writes into Autorizadas, overwriting any file of that name, and returns the full
        ''' path.
        ''' </summary>
        Public Function Gravar(nome As String, texto As String) As String
            Dim caminho = Arquivo("Autorizadas", nome)
            File.WriteAllText(caminho, texto)
            Return caminho
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' The globals are restored before the tree is deleted, so they never point at removed
            ' folders.
            modFuncoes.PastaAutorizadas = antes(0) : modFuncoes.PastaNotas = antes(1) : modFuncoes.PastaBackup = antes(2) : modFuncoes.PastaArquivos = antes(3)
            Directory.Delete(Raiz, True)
        End Sub
    End Class

    ''' <summary>
    ''' The ipi argument is inserted verbatim, so passing an empty string gives an item with no IPI
    ''' element. vTotTrib is fixed at 2.00, so two items add up to the 4.00 total.
    ''' </summary>
    Private Shared Function Item(n As Integer, prod As String, qCom As String, vUnCom As String, vProd As String, icms As String, ipi As String) As String
        Return $"<det nItem=""{n}""><prod><cProd>P{n}</cProd><cEAN></cEAN><xProd>{prod}</xProd><NCM>73181500</NCM><CFOP>5102</CFOP><uCom>UN</uCom>" &
               $"<qCom>{qCom}</qCom><vUnCom>{vUnCom}</vUnCom><vProd>{vProd}</vProd></prod><imposto><vTotTrib>2.00</vTotTrib><ICMS>{icms}</ICMS>{ipi}</imposto></det>"
    End Function

    ' An authorised NF-e 3.10 (nfeProc) with two items, one with ICMS00 and IPI, one Simples Nacional.
    Friend Shared Function NfeXml() As String
        ' The totals add up: 10 × 1.50 = 15.00 and 2.5 × 43.38 = 108.45, so vProd is 123.45;
        ' adding vIPI 1.50 gives vNF 124.95, which is also the single instalment.
        Return "<?xml version=""1.0"" encoding=""UTF-8""?><nfeProc xmlns=""http://www.portalfiscal.inf.br/nfe"" versao=""3.10""><NFe xmlns=""http://www.portalfiscal.inf.br/nfe"">" &
            $"<infNFe Id=""NFe{Chave}"" versao=""3.10""><ide><cUF>35</cUF><natOp>Venda de mercadoria</natOp><indPag>1</indPag><mod>55</mod><serie>1</serie><nNF>123</nNF>" &
            "<dhEmi>2024-01-15T10:00:00-03:00</dhEmi><dhSaiEnt>2024-01-15T11:30:00-03:00</dhSaiEnt><tpNF>1</tpNF><tpAmb>2</tpAmb></ide>" &
            "<emit><CNPJ>11222333000181</CNPJ><xNome>EMPRESA TESTE LTDA</xNome><xFant>LOJA TESTE</xFant><enderEmit><xLgr>Rua A</xLgr><nro>10</nro><xBairro>Centro</xBairro>" &
            "<xMun>Sao Paulo</xMun><UF>SP</UF><CEP>01001000</CEP><fone>1133334444</fone></enderEmit><IE>111222333444</IE></emit>" &
            "<dest><CNPJ>99888777000166</CNPJ><xNome>CLIENTE DESTINO SA</xNome><enderDest><xLgr>Av B</xLgr><nro>200</nro><xBairro>Jardim</xBairro><xMun>Campinas</xMun>" &
            "<UF>SP</UF><CEP>13010000</CEP><fone>1932321111</fone></enderDest><IE>244555666777</IE><email>cliente@teste.com.br</email></dest>" &
            Item(1, "Parafuso sextavado", "10.0000", "1.5000", "15.00", "<ICMS00><orig>0</orig><CST>00</CST><vBC>15.00</vBC><pICMS>18.00</pICMS><vICMS>2.70</vICMS></ICMS00>",
                 "<IPI><cEnq>999</cEnq><IPITrib><CST>50</CST><vBC>15.00</vBC><pIPI>10.00</pIPI><vIPI>1.50</vIPI></IPITrib></IPI>") &
            Item(2, "Porca", "2.5000", "43.3800", "108.45", "<ICMSSN102><orig>0</orig><CSOSN>102</CSOSN></ICMSSN102>", "") &
            "<total><ICMSTot><vBC>15.00</vBC><vICMS>2.70</vICMS><vBCST>0.00</vBCST><vST>0.00</vST><vProd>123.45</vProd><vFrete>0.00</vFrete><vSeg>0.00</vSeg><vDesc>0.00</vDesc>" &
            "<vIPI>1.50</vIPI><vOutro>0.00</vOutro><vNF>124.95</vNF><vTotTrib>4.00</vTotTrib></ICMSTot></total><transp><modFrete>9</modFrete></transp>" &
            "<cobr><dup><nDup>001</nDup><dVenc>2024-02-15</dVenc><vDup>124.95</vDup></dup></cobr><infAdic><infCpl>Pedido 42</infCpl></infAdic></infNFe></NFe>" &
            $"<protNFe versao=""3.10""><infProt><tpAmb>2</tpAmb><chNFe>{Chave}</chNFe><dhRecbto>2024-01-15T10:05:00-03:00</dhRecbto><nProt>135240000012345</nProt>" &
            "<cStat>100</cStat></infProt></protNFe></nfeProc>"
    End Function

    ' The default frmDanfe of the running thread, as GerarDanfe reaches it.
    Private Shared Function FrmDanfe() As Object
        Return FormPadrao("frmDanfe")
    End Function

    Private Shared Function Texto(relatorio As ReportDocument, nome As String) As String
        ' DirectCast throws when the named report object is not a TextObject.
        Return DirectCast(relatorio.ReportDefinition.ReportObjects(nome), TextObject).Text
    End Function

    ''' <summary>
    ''' GerarDanfe with parLogo True returns True without any dialog, fills CrystalReport1 from the
    ''' XML, exports the PDF to Notas and copies the PDF and XML into Backup.
    ''' </summary>
    <Fact>
    Public Sub GerarDanfe_NfeAutorizada_PreencheRelatorioExportaPdfEFazBackup()
        Using pastas As New Pastas()
            Dim xml = pastas.Gravar(Chave & "-procNfe.xml", NfeXml())
            Sta(Sub()
                    Using r As New Respondedor("OK")
                        Assert.True(GerarDanfe.GerarDanfe(xml, True))
                        Assert.Equal("", r.Todas())
                    End Using
                    Dim frm = FrmDanfe()
                    ' ReportSource is late-bound, so assigning it to CrystalReport1 fails if
                    ' another report was loaded.
                    Dim rel As CrystalReport1 = Membro(frm, "CrystalReportViewer1").ReportSource
                    Assert.Equal("EMPRESA TESTE LTDA", Texto(rel, "txtRazaoEmitente"))
                    Assert.Equal("11.222.333/0001-81", Texto(rel, "txtCNPJEmitente"))
                    Assert.Equal("CLIENTE DESTINO SA", Texto(rel, "txtRazaoDest"))
                    ' Emission keeps only the date, departure keeps only the time, and amounts use
                    ' a decimal comma (124.95 becomes "124,95").
                    Assert.Equal("15/01/2024", Texto(rel, "txtDataEmissao"))
                    Assert.Equal("11:30:00", Texto(rel, "txtHoraSaiEnt"))
                    Assert.Equal("124,95", Texto(rel, "txtValNF"))
                    ' The protocol number is followed by the receipt date and time.
                    Assert.Equal("135240000012345 15/01/2024 10:05:00", Texto(rel, "txtProtocolo"))
                    ' The key is cut into 11 × 4 = 44 characters joined by spaces.
                    Assert.Equal(String.Join(" ", Enumerable.Range(0, 11).Select(Function(i) Chave.Substring(i * 4, 4))), Texto(rel, "txtChave"))
                    Assert.Contains("15/02/2024", Texto(rel, "txtParcela1"))
                    ' modFrete 9 is shown with its description.
                    Assert.Equal("9 - Sem Frete", Texto(rel, "txtFrete"))
                    ' This header is shown on the DANFE; the event test expects it suppressed.
                    Assert.False(rel.PageHeaderSection1.SectionFormat.EnableSuppress)
                    Dim itens = rel.DataSource.Tables("ItensNfe")
                    Assert.Equal({"Parafuso sextavado", "Porca"}, itens.Rows.Cast(Of DataRow).Select(Function(l) l("Produto").ToString()).ToArray())
                    ' CSTICMS joins origin and code: orig 0 with CST 00 gives "000", and orig 0
                    ' with CSOSN 102 gives "0102".
                    Assert.Equal({"000", "0102"}, itens.Rows.Cast(Of DataRow).Select(Function(l) l("CSTICMS").ToString()).ToArray())
                    ' For the first item, the quantity keeps four decimals and the amounts keep
                    ' two, each with a decimal comma.
                    Assert.Equal({"10,0000", "15,00", "2,70", "1,50", "10,00"}, {"qCom", "VBCICMS", "ValICMS", "ValIPI", "PerIPI"}.Select(Function(c) CStr(itens.Rows(0)(c))).ToArray())
                    ' An item with no IPI element leaves ValIPI empty rather than zero.
                    Assert.Equal("", itens.Rows(1)("ValIPI").ToString())
                    ' The customer's e-mail comes from dest/email. A page count of 1 means both
                    ' items fit on one page.
                    Assert.Equal("cliente@teste.com.br", frm.strEmailCliente)
                    Assert.Equal(1, frm.intPageFinal)
                    Assert.Contains("Porca", Membro(frm, "CrystalReportViewer1").GetCurrentPageText())
                    frm.Dispose()
                End Sub)
            Dim pdf = pastas.Arquivo("Notas", Chave & "-procNfe.pdf")
            ' "%PDF" is the header every PDF file starts with.
            Assert.Equal("%PDF", File.ReadAllText(pdf).Substring(0, 4))
            Assert.True(File.Exists(pastas.Arquivo("Backup", Chave & "-procNfe.pdf")))
            Assert.True(File.Exists(pastas.Arquivo("Backup", Chave & "-procNfe.xml")))
        End Using
    End Sub

    ''' <summary>
    ''' A cancellation event is shown in CrystalReport2, with the note's number and parties read
    ''' from the authorised note in Autorizadas, which is why that note is written first.
    ''' </summary>
    <Fact>
    Public Sub GerarEvento_Cancelamento_MostraDadosDoEventoEDaNota()
        Using pastas As New Pastas()
            pastas.Gravar(Chave & "-procNfe.xml", NfeXml())
            ' The file name is event type, then key, then sequence "01"; txtChave shows the same
            ' composite.
            Dim evento = pastas.Gravar("110111" & Chave & "01-procEventoNFe.xml",
                "<procEventoNFe xmlns=""http://www.portalfiscal.inf.br/nfe"" versao=""1.00""><evento versao=""1.00"">" &
                $"<infEvento Id=""ID110111{Chave}01""><chNFe>{Chave}</chNFe><tpEvento>110111</tpEvento><nSeqEvento>1</nSeqEvento>" &
                "<detEvento versao=""1.00""><descEvento>Cancelamento</descEvento><nProt>135240000012345</nProt><xJust>Pedido cancelado pelo cliente</xJust></detEvento>" &
                $"</infEvento></evento><retEvento versao=""1.00""><infEvento><cStat>135</cStat><chNFe>{Chave}</chNFe><nSeqEvento>1</nSeqEvento>" &
                "<dhRegEvento>2024-01-16T09:00:00-03:00</dhRegEvento><nProt>135240000099999</nProt></infEvento></retEvento></procEventoNFe>")
            Sta(Sub()
                    Using r As New Respondedor("OK")
                        GerarDanfe.GerarEvento(evento, True, "Cancelamento")
                        Assert.Equal("", r.Todas())
                    End Using
                    Dim frm = FrmDanfe()
                    Dim rel As CrystalReport2 = Membro(frm, "CrystalReportViewer1").ReportSource
                    Assert.Equal("Cancelamento de NF-e", Texto(rel, "txtTitulo"))
                    Assert.Equal("Pedido cancelado pelo cliente", Texto(rel, "txtJustificativa"))
                    Assert.Equal("110111" & Chave & "01", Texto(rel, "txtChave"))
                    Assert.Equal("16/01/2024 09:00:00", Texto(rel, "txtEmissao"))
                    ' nNF 123 is shown zero-padded to six digits.
                    Assert.Equal("000123", Texto(rel, "txtNumero"))
                    Assert.Equal("CLIENTE DESTINO SA", Texto(rel, "txtDestinatario"))
                    Assert.Equal("EMPRESA TESTE LTDA", Texto(rel, "txtRazaoEmitente"))
                    ' For a cancellation, header sections 1 and 3 are hidden and section 4 is
                    ' shown.
                    Assert.True(rel.PageHeaderSection1.SectionFormat.EnableSuppress AndAlso rel.PageHeaderSection3.SectionFormat.EnableSuppress)
                    Assert.False(rel.PageHeaderSection4.SectionFormat.EnableSuppress)
                    frm.Dispose()
                End Sub)
            ' The event PDF goes to Notas under the XML's base name.
            Assert.True(File.Exists(pastas.Arquivo("Notas", "110111" & Chave & "01-procEventoNFe.pdf")))
        End Using
    End Sub

    ' A voiding as the program saves it (procInut, in the NF-e namespace) read through the Access
    ' method; the issuer comes from the authorised note in PastaAutorizadas.
    <Fact>
    Public Sub GerarInutilizacaoAccess_MostraAFaixaInutilizada()
        Using pastas As New Pastas()
            pastas.Gravar(Chave & "-procNfe.xml", NfeXml())
            ' The voiding file sits in Arquivos, named after its Id without the "ID" prefix.
            Dim inut = pastas.Arquivo("Arquivos", "35241122233300018155001000000015000000020-procInut.xml")
            File.WriteAllText(inut, "<?xml version=""1.0"" encoding=""UTF-8""?><procInut xmlns=""http://www.portalfiscal.inf.br/nfe"" versao=""3.10"">" &
                "<inutNFe versao=""3.10""><infInut Id=""ID35241122233300018155001000000015000000020""><tpAmb>2</tpAmb><xServ>INUTILIZAR</xServ><cUF>35</cUF><ano>24</ano>" &
                "<CNPJ>11222333000181</CNPJ><mod>55</mod><serie>1</serie><nNFIni>15</nNFIni><nNFFin>20</nNFFin><xJust>Numeracao pulada por falha no sistema</xJust></infInut></inutNFe>" &
                "<retInutNFe versao=""3.10""><infInut><tpAmb>2</tpAmb><cStat>102</cStat><xMotivo>Inutilizacao de numero homologado</xMotivo><cUF>35</cUF>" &
                "<dhRecbto>2024-01-20T08:30:00-03:00</dhRecbto><nProt>135240000077777</nProt></infInut></retInutNFe></procInut>")
            Sta(Sub()
                    Using r As New Respondedor("OK")
                        GerarDanfe.GerarInutilizacaoAccess(inut, False)
                        Assert.Equal("", r.Todas())
                    End Using
                    Dim frm = FrmDanfe()
                    Dim rel As CrystalReport2 = Membro(frm, "CrystalReportViewer1").ReportSource
                    Assert.Equal("Inutilização de Numeração", Texto(rel, "txtTitulo"))
                    ' txtChave shows the Id with its "ID" prefix removed.
                    Assert.Equal("35241122233300018155001000000015000000020", Texto(rel, "txtChave"))
                    Assert.Equal("20/01/2024 08:30:00", Texto(rel, "txtEmissao"))
                    Assert.Equal("Numeracao pulada por falha no sistema", Texto(rel, "txtJustificativa"))
                    Assert.Equal("EMPRESA TESTE LTDA", Texto(rel, "txtRazaoEmitente"))
                    frm.Dispose()
                End Sub)
        End Using
    End Sub

    ' The local SMTP sink (Python's smtpd DebuggingServer) on a free port; it prints each message.
    Private Class SinkSmtp
        Implements IDisposable
        ''' <summary>
        ''' The port is found by binding a listener to port 0, letting the OS choose, and releasing
        ''' it before Python binds it.
        ''' </summary>
        Public ReadOnly Porta As Integer
        Private ReadOnly proc As Process
        Private ReadOnly saida As New Text.StringBuilder

        Public Sub New()
            Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
            l.Start() : Porta = CType(l.LocalEndpoint, Net.IPEndPoint).Port : l.Stop()
            ' python3 must be on the PATH. -u turns off output buffering, so each printed line
            ' reaches the handler as it is written.
            proc = Process.Start(New ProcessStartInfo("python3", $"-W ignore -u -m smtpd -n -c DebuggingServer 127.0.0.1:{Porta}") With {
                                 .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            ' Output arrives on another thread, so appends and Mensagens' reads share one lock. At
            ' end of stream e.Data is Nothing and adds an empty line.
            AddHandler proc.OutputDataReceived, Sub(s, e)
                                                    SyncLock saida
                                                        saida.AppendLine(e.Data)
                                                    End SyncLock
                                                End Sub
            proc.BeginOutputReadLine()
            ' Tries to connect up to 50 times at 100 ms intervals, about 5 s. If the server never
            ' answers, the constructor still returns and the send fails later.
            For i = 1 To 50
                Try
                    Using c As New Net.Sockets.TcpClient("127.0.0.1", Porta)
                    End Using
                    Exit For
                Catch
                    Threading.Thread.Sleep(100)
                End Try
            Next
        End Sub

        Public Function Mensagens() As String
            ' Waits up to 100 × 100 ms, about 10 s, for "END MESSAGE", which DebuggingServer
            ' prints after each message. Otherwise it returns whatever output was collected.
            For i = 1 To 100
                SyncLock saida
                    If saida.ToString().Contains("END MESSAGE") Then Return saida.ToString()
                End SyncLock
                Threading.Thread.Sleep(100)
            Next
            Return saida.ToString()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Kill is skipped for a process that has already exited.
            If Not proc.HasExited Then proc.Kill()
        End Sub
    End Class

    ' As from MDI's "DANFE" button (parLogo False: nothing exported yet), then "Enviar" on the
    ' e-mail panel: the customer gets the XML and a PDF of the document.
    <Fact>
    Public Sub FrmDanfe_Enviar_MandaXmlEPdfAoEmailDoCliente()
        Using pastas As New Pastas(), sink As New SinkSmtp()
            Dim xml = pastas.Gravar(Chave & "-procNfe.xml", NfeXml())
            ' Servidor holds host and port, so the form sends to the sink. The Finally deletes the
            ' row.
            Sql("INSERT INTO Email (Servidor, Email, Senha) VALUES (@p0, @p1, @p2)", "127.0.0.1:" & sink.Porta, "emitente@teste.com.br", "segredo")
            Try
                Sta(Sub()
                        ' With parLogo False, the e-mail panel is shown.
                        GerarDanfe.GerarDanfe(xml, False)
                        Dim frm = FrmDanfe()
                        Assert.True(Membro(frm, "pnlEmail").Visible)
                        Using r As New Respondedor("OK")
                            Membro(frm, "btnEnviarEmail").PerformClick()
                            Assert.Equal("Mensagem enviada com sucesso!", r.Todas())
                        End Using
                        frm.Dispose()
                    End Sub)
                ' Read after Sta returns, giving the sink time to print the received message.
                Dim msg = sink.Mensagens()
                Assert.Contains("To: cliente@teste.com.br", msg)
                Assert.Contains("From: ""emitente@teste.com.br""", msg)
                ' Both attachments are named after the key: the authorised XML and the PDF made
                ' for sending.
                Assert.Contains($"filename={Chave}-procNfe.xml", msg)
                Assert.Contains($"filename={Chave}-procNfe.pdf", msg)
            Finally
                Sql("DELETE FROM Email WHERE Email = @p0", "emitente@teste.com.br")
            End Try
        End Using
    End Sub

End Class
