Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports RenleTor

' The program's start: frmLogin (ConfigBanco.txt mode, ValidarUsuario, GerenciaTabelas with
' frmAtualizarTabelas on a new database), the main window's settings load and exit, and the
' CPF/CNPJ check the screens call.
<Collection("Programa")>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' "S" plus 7 hex digits, 8 characters in all. Marca.Substring(0, 8) below is therefore the
    ''' whole tag, used as a unique NCM.
    ''' </summary>
    Private Shared ReadOnly Marca As String = "S" & Guid.NewGuid().ToString("N").Substring(0, 7)

    ''' <summary>
    ''' The same reflection path to the program's settings, found through frmLogin's assembly.
    ''' </summary>
    Private Shared Function Ajustes() As System.Configuration.ApplicationSettingsBase
        Return CType(GetType(frmLogin).Assembly.GetType("RenleTor.My.MySettings").GetProperty("Default").GetValue(Nothing),
                     System.Configuration.ApplicationSettingsBase)
    End Function

    ' The session globals a login sets, put back after each test for the other test classes.
    Private ReadOnly globais As Dictionary(Of Reflection.FieldInfo, Object) =
        GetType(modFuncoes).GetFields().ToDictionary(Function(f) f, Function(f) f.GetValue(Nothing))

    ''' <summary>
    ''' The globais field initializer runs before the constructor body, so the snapshot holds each
    ''' public modFuncoes field as it was before this test. xUnit builds a new instance per test and
    ''' calls Dispose after it, so every field the constructor or a login changed is written back.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each g In globais
            g.Key.SetValue(Nothing, g.Value)
        Next
    End Sub

    ' Addresses the program reads from its settings, pointed at this machine's stand-ins.
    Public Sub New()
        ' The constructor runs before every test and points the program's MySQL connection and
        ' banner images at local servers.
        Ajustes()("StringMySQL") = "server=127.0.0.1;port=3306;User Id=app_user;Password=YOUR_PASSWORD;database=renletor_mysql"
        Ajustes()("AvisoImagem1") = "http://127.0.0.1:18080/imagens/aviso.png"
        Ajustes()("AvisoImagem2") = "http://127.0.0.1:18080/imagens/plano_plus.png"
        ' Reset each time because earlier tests, in this class or another, may have changed them.
        modFuncoes.NanoBanco = "0"
        modFuncoes.NanoSegmento = "0"
        modFuncoes.SistemaBloqueado = False
    End Sub

    ' A store (Config) and a user of it; returns the store's code.
    Private Shared Function CriarLojaEUsuario(mensalista As Boolean) As Integer
        ' The values after the SQL text fill @p0, @p1 and @p2 in order. Mensalista comes from the
        ' argument, so each test decides whether the store is a subscriber.
        Sql("INSERT INTO Config (Empresa, Descricao, CaminhoPastaNfe, CaminhoPastaNotaNfe, ImpostoPorItem, ValorAproximado, PorValorAproximado, EstoqueSomado, Mensalista) " &
                 "VALUES (@p0, @p1, 'NFe\CliProdEmissor', 'NFe\Remessas', 'True', 'False', '', 'False', @p2)", "EMPRESA " & Marca, "LOJA " & Marca, mensalista)
        ' The INSERT does not return the new code, so it is read back through the description,
        ' which is unique because it carries Marca.
        Dim codigo = CInt(Sql("SELECT MAX(Codigo) FROM Config WHERE Descricao = @p0", "LOJA " & Marca))
        ' Every test logs in with this login, Marca, and this password, 'segredo'.
        Sql("INSERT INTO Usuario (Login, Nome, Nivel, Senha, CodConfig) VALUES (@p0, @p1, 'MASTER', 'segredo', @p2)", Marca, "USUARIO " & Marca, codigo)
        Return codigo
    End Function

    Private Shared Sub ApagarLojaEUsuario()
        ' The user goes first because its row refers to the store through CodConfig.
        Sql("DELETE FROM Usuario WHERE Login = @p0", Marca)
        Sql("DELETE FROM Config WHERE Descricao = @p0", "LOJA " & Marca)
    End Sub

    ' Types login and password into frmLogin and presses Entrar, as the user does.
    Private Shared Function Entrar(login As String, senha As String) As frmLogin
        Dim frm As New frmLogin()
        ' Show plus DoEvents lets the form's load handling run before the fields are filled.
        frm.Show()
        Application.DoEvents()
        CType(Membro(frm, "txtLogin"), TextBox).Text = login
        CType(Membro(frm, "txtSenha"), TextBox).Text = senha
        ' PerformClick runs the click handler synchronously; the DoEvents after it handles what
        ' the handler posted, such as showing the main window.
        CType(Membro(frm, "btnEntrar"), Button).PerformClick()
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Function Principal() As MDI
        ' Returns Nothing when no login has opened the main window.
        Return Application.OpenForms.OfType(Of MDI)().FirstOrDefault()
    End Function

    Private Shared Sub Sair()
        Dim m = Principal()
        If m Is Nothing Then Exit Sub
        ' The "Yes"/"Sim" answer covers the exit question. Afterwards, every remaining form is
        ' disposed from a snapshot, so the next test starts with no open forms.
        Using New Respondedor("Yes", "Sim", "OK")
            m.Close()
        End Using
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub Login_SenhaErrada_AvisaEFicaNoLogin()
        CriarLojaEUsuario(False)
        Try
            Sta(Sub()
                    Using r As New Respondedor("OK")
                        Dim frm = Entrar(Marca, "errada")
                        ' Todas is read as one text, and the assert looks for the message inside
                        ' it.
                        Assert.Contains("Usuário ou Senha Inválido!", r.Todas())
                        Assert.True(frm.Visible)
                        ' A failed login clears the password, keeps the login window shown and
                        ' opens no main window.
                        Assert.Equal("", CType(Membro(frm, "txtSenha"), TextBox).Text)
                        Assert.Null(Principal())
                        frm.Close()
                    End Using
                End Sub)
        Finally
            ApagarLojaEUsuario()
        End Try
    End Sub

    <Fact>
    Public Sub Login_SenhaCerta_PreencheSessaoEAbreMDIComFaixa()
        Dim loja = CriarLojaEUsuario(False)
        Try
            Sta(Sub()
                    Using New Respondedor("OK")
                        Dim frm = Entrar(Marca, "segredo")
                        Try
                            Dim m = Principal()
                            Assert.NotNull(m)
                            Assert.True(m.Visible)
                            Assert.False(frm.Visible)
                            ' The session globals come from the user and store rows: the user's
                            ' Nome and the store's code.
                            Assert.Equal("USUARIO " & Marca, modFuncoes.UserNano)
                            Assert.Equal(loja, modFuncoes.CodConfig)
                            ' The login also brings ConfigNfe to version 2.0.5.
                            Assert.Equal("2.0.5", Sql("SELECT VerProc FROM ConfigNfe"))
                            Dim faixa = Membro(m, "RibbonControl")
                            ' Membro's results are used late-bound, so Pages, Visible and Caption
                            ' are resolved when the test runs.
                            Assert.Equal(5, faixa.Pages.Count)
                            Assert.True(Membro(m, "RibbonPage1").Visible)
                            Assert.False(Membro(m, "RibbonPage5").Visible)   ' mode "0": registers hidden
                            Assert.Equal("Emitir NF-e", Membro(m, "btnEmitir").Caption)
                        Finally
                            ' In a Finally so the main window closes even after a failed assert,
                            ' before the rows it uses are deleted.
                            Sair()
                        End Try
                    End Using
                End Sub)
        Finally
            ApagarLojaEUsuario()
        End Try
    End Sub

    <Fact>
    Public Sub CarregaConfiguracoes_PreencheBarraDeStatusComAConfigDaLoja()
        CriarLojaEUsuario(False)
        Try
            Sta(Sub()
                    Using New Respondedor("OK")
                        Entrar(Marca, "segredo")
                        Try
                            Dim m = Principal()
                            Assert.Equal("LOJA " & Marca, Membro(m, "lblLoja").Caption)
                            ' The status bar shows Descricao, the program's version and the user.
                            ' lblUser carries padding, so it is trimmed before the comparison.
                            Assert.Equal("Versão " & modFuncoes.VersaoDoSistemaProjeto & " - Automotivo", Membro(m, "lblVersao").Caption)
                            Assert.Equal("USUARIO " & Marca, CStr(Membro(m, "lblUser").Caption).Trim())
                            Assert.Equal("EMPRESA " & Marca, modFuncoes.NomeEmpresa)
                            ' NomeEmpresa is filled from Empresa and PastaRemessas from
                            ' CaminhoPastaNotaNfe.
                            Assert.Equal("NFe\Remessas", modFuncoes.PastaRemessas)
                            Assert.True(Membro(m, "Timer1").Enabled)
                            Assert.True(Membro(m, "Timer2").Enabled)         ' not a subscriber: banners
                        Finally
                            Sair()
                        End Try
                    End Using
                End Sub)
        Finally
            ApagarLojaEUsuario()
        End Try
    End Sub

    <Fact>
    Public Sub Sair_PerguntaEFechaOProgramaSoComSim()
        CriarLojaEUsuario(False)
        Try
            Sta(Sub()
                    Dim frm As frmLogin
                    ' This responder is disposed before the exit button is pressed, so its "OK"
                    ' cannot answer the exit question.
                    Using New Respondedor("OK")
                        frm = Entrar(Marca, "segredo")
                    End Using
                    Dim m = Principal()
                    Using r As New Respondedor("No", "Não")
                        ' Answering No must leave the main window shown.
                        Membro(m, "BarButtonItem20").PerformClick()
                        Assert.Contains("Deseja realmente sair do sistema?", r.Todas())
                    End Using
                    Assert.True(m.Visible)
                    Using r As New Respondedor("Yes", "Sim")
                        Membro(m, "BarButtonItem20").PerformClick()
                        Assert.Contains("Deseja realmente sair do sistema?", r.Todas())
                    End Using
                    ' After Yes, DoEvents lets the closing finish; the login window and every
                    ' other form must be disposed, so Sair is not called.
                    Application.DoEvents()
                    Assert.True(m.IsDisposed)
                    Assert.True(frm.IsDisposed)
                    Assert.Empty(Application.OpenForms.Cast(Of Form)())
                End Sub)
        Finally
            ApagarLojaEUsuario()
        End Try
    End Sub

    ' A DANFE shown inside the main window, then the main window closed: No keeps both open, Yes
    ' closes every form. Bounded, so a form that refuses its closing fails the test instead of hanging.
    <Fact>
    Public Sub Sair_ComDanfeAberto_FechaTodasAsTelasComSim()
        CriarLojaEUsuario(False)
        Try
            Using pastas As New DanfeTests.Pastas()
                Dim xml = pastas.Gravar(DanfeTests.Chave & "-procNfe.xml", DanfeTests.NfeXml())
                Sta(Sub()
                        Using New Respondedor("OK")
                            Entrar(Marca, "segredo")
                        End Using
                        Dim m = Principal()
                        ' Returns True and opens a frmDanfe that is a child of the main window.
                        Assert.True(GerarDanfe.GerarDanfe(xml, False))
                        Dim danfe = Application.OpenForms.OfType(Of frmDanfe)().Single()
                        Assert.Same(m, danfe.MdiParent)
                        ' Fechar, a screen opened later, then the next DANFE comes in front of it.
                        Membro(danfe, "btnFechar").PerformClick()
                        Membro(m, "btnConsultar").PerformClick()
                        Assert.True(GerarDanfe.GerarDanfe(xml, False))
                        Application.DoEvents()
                        ' NaPilha reads danfe.Handle, so the form found before Fechar must be the
                        ' one the second GerarDanfe shows again. Its frame must be the highest of
                        ' the visible children.
                        Assert.Equal(m.MdiChildren.Where(Function(f) f.Visible).Max(Function(f) NaPilha(f)), NaPilha(danfe))
                        Using New Respondedor("No", "Não")
                            m.Close()
                        End Using
                        Assert.True(m.Visible AndAlso danfe.Visible)
                        Using New Respondedor("Yes", "Sim")
                            m.Close()
                        End Using
                        Application.DoEvents()
                        Assert.True(m.IsDisposed AndAlso danfe.IsDisposed)
                        Assert.Empty(Application.OpenForms.Cast(Of Form)())
                    End Sub, 60)
            End Using
        Finally
            ApagarLojaEUsuario()
        End Try
    End Sub

    ''' <summary>
    ''' Xlib calls: XOpenDisplay with a null name opens the display given by the DISPLAY variable.
    ''' </summary>
    <Runtime.InteropServices.DllImport("libX11")>
    Private Shared Function XOpenDisplay(nome As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' XQueryTree returns a window's root, its parent, and its children listed bottom to top.
    ''' </summary>
    <Runtime.InteropServices.DllImport("libX11")>
    Private Shared Function XQueryTree(tela As IntPtr, janela As IntPtr, ByRef raiz As IntPtr, ByRef pai As IntPtr, ByRef filhos As IntPtr, ByRef n As Integer) As Integer
    End Function

    ' Where a form's frame stands among its siblings on the screen, counted from the bottom (X11 stacking).
    Private Shared Function NaPilha(f As Form) As Integer
        Dim tela = XOpenDisplay(IntPtr.Zero), raiz, moldura, area, acima, filhos As IntPtr, n As Integer
        ' The parent of the form's window is taken as its frame, and the frame's parent as the
        ' area that holds the frames. The third query lists that area's children in stacking
        ' order.
        XQueryTree(tela, f.Handle, raiz, moldura, filhos, n)
        XQueryTree(tela, moldura, raiz, area, filhos, n)
        XQueryTree(tela, area, raiz, acima, filhos, n)
        ' With n = 0 this is an empty array, and IndexOf returns -1.
        Dim pilha(n - 1) As IntPtr
        Runtime.InteropServices.Marshal.Copy(filhos, pilha, 0, n)
        Return Array.IndexOf(pilha, moldura)
    End Function

    ' A subscriber's online check at the 10th second: the licence server refuses, so nothing local changes.
    <Fact>
    Public Sub Verificar_ServidorDeLicencaRecusa_AssinanteContinua()
        CriarLojaEUsuario(True)
        Try
            Sta(Sub()
                    Using New Respondedor("OK")
                        Entrar(Marca, "segredo")
                        Try
                            Dim m = Principal()
                            Assert.True(modFuncoes.Mensalista)
                            ' A subscriber's window leaves Timer2 off, unlike the non-subscriber
                            ' case above.
                            Assert.False(Membro(m, "Timer2").Enabled)
                            modFuncoes.ErroConexaoOnline = False
                            ' Polls for up to 20 seconds, pumping messages so the window's timers
                            ' fire, and stops as soon as a failed online login sets the flag.
                            Dim fim = Date.Now.AddSeconds(20)
                            Do Until modFuncoes.ErroConexaoOnline OrElse Date.Now > fim
                                Application.DoEvents()
                                Threading.Thread.Sleep(50)
                            Loop
                            Assert.True(modFuncoes.ErroConexaoOnline)
                            ' The refusal leaves the subscriber flag set, does not lock the
                            ' program, and keeps the window open.
                            Assert.True(modFuncoes.Mensalista)
                            Assert.False(modFuncoes.SistemaBloqueado)
                            Assert.True(m.Visible)
                        Finally
                            Sair()
                        End Try
                    End Using
                End Sub)
        Finally
            ApagarLojaEUsuario()
        End Try
    End Sub

    ' First login on a database made from Schema.sql: ConfigNfe is empty, so every block runs up to
    ' 2.0.5 and frmAtualizarTabelas fills CFOP and Pais, and Cidade/TabelaIBPT from the MySQL server.
    <Fact>
    Public Sub Login_PrimeiroAcessoDeBancoNovo_AtualizaAte205ECarregaTabelas()
        Dim banco = "RenleTorIni" & Marca
        Dim conexao0 = modFuncoes.StringDeConexao, nome0 = modFuncoes.NomeDoBancoSql
        Dim mysql = CStr(Ajustes()("StringMySQL"))
        ' Seeds one city and one tax row tagged with Marca. The asserts below prove the login
        ' copied them from MySQL into the new database.
        Using cn As New MySqlConnection(mysql), cmd As New MySqlCommand("INSERT INTO Cidade (Nome, UF, CodIBGE) VALUES (@n, 'SP', '3520509'); " &
                                                                       "INSERT INTO TabelaIBPT (NCM, Ex, Tipo, AliqNac, AliqImp) VALUES (@ncm, '', '0', 13.45, 15.45)", cn)
            cmd.Parameters.AddWithValue("@n", "CIDADE " & Marca)
            cmd.Parameters.AddWithValue("@ncm", Marca.Substring(0, 8))
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        Assert.True(clsFuncoes.CriarBancoSQL("CREATE DATABASE " & banco))
        Try
            ' The globals are switched before the schema runs, so the helper's batch lands in the
            ' new database.
            modFuncoes.StringDeConexao = conexao0.Replace("Catalog=" & nome0, "Catalog=" & banco)
            modFuncoes.NomeDoBancoSql = banco
            Sql(File.ReadAllText(Path.Combine(Repo(), "002_RenleTor", "src", "Schema.sql")))
            Sta(Sub()
                    Dim mensagens As String
                    Using r As New Respondedor("OK")
                        ' The database is new, so this login can only come from the rows
                        ' Schema.sql inserts.
                        Entrar("ADM", "SPFC")
                        ' Read before the responder is disposed, then checked after the window has
                        ' opened.
                        mensagens = r.Todas()
                    End Using
                    Try
                        Assert.NotNull(Principal())
                        Assert.Contains("Atualização de Tabelas", mensagens)
                        Assert.Equal("2.0.5", Sql("SELECT VerProc FROM ConfigNfe"))
                        ' Exact row counts that the table update must insert into CFOP and Pais.
                        Assert.Equal(549, CInt(Sql("SELECT COUNT(*) FROM CFOP")))
                        Assert.Equal(244, CInt(Sql("SELECT COUNT(*) FROM Pais")))
                        Assert.Equal("3520509", Sql("SELECT CodIBGE FROM Cidade WHERE Nome = @p0", "CIDADE " & Marca))
                        ' The values must arrive intact: a decimal aliquot, and Tipo still the
                        ' text "0".
                        Assert.Equal(13.45D, CDec(Sql("SELECT AliqNac FROM TabelaIBPT WHERE NCM = @p0", Marca.Substring(0, 8))))
                        Assert.Equal("0", Sql("SELECT Tipo FROM TabelaIBPT WHERE NCM = @p0", Marca.Substring(0, 8)))
                    Finally
                        Sair()
                    End Try
                End Sub)
        Finally
            ' Restored before the DROP, so the helper connects to the original database and not to
            ' the one being dropped.
            modFuncoes.StringDeConexao = conexao0
            modFuncoes.NomeDoBancoSql = nome0
            Sql("DROP DATABASE " & banco)
            ' Removes the seeded MySQL rows by the same tag, even when the test failed.
            Using cn As New MySqlConnection(mysql), cmd As New MySqlCommand("DELETE FROM Cidade WHERE Nome = @n; DELETE FROM TabelaIBPT WHERE NCM = @ncm", cn)
                cmd.Parameters.AddWithValue("@n", "CIDADE " & Marca)
                cmd.Parameters.AddWithValue("@ncm", Marca.Substring(0, 8))
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Try
    End Sub

    Private Shared Function Repo() As String
        Dim d = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(d.FullName, "stubs", "services.sh"))
            d = d.Parent
        Loop
        Return d.FullName
    End Function

    <Fact>
    Public Sub ValidaCPF_AceitaCpfECnpjComDigitosCertos()
        ' The same function accepts an 11-digit CPF and a 14-digit CNPJ, punctuation included.
        Assert.True(clsFuncoes.ValidaCPF("529.982.247-25"))
        Assert.True(clsFuncoes.ValidaCPF("11.222.333/0001-81"))
    End Sub

    <Fact>
    Public Sub ValidaCPF_DigitoErrado_AvisaERecusa()
        Sta(Sub()
                Using r As New Respondedor("OK")
                    ' Changing only the last check digit must be rejected. Each rejection shows
                    ' one box, so exactly two identical messages arrive in order.
                    Assert.False(clsFuncoes.ValidaCPF("529.982.247-24"))
                    Assert.False(clsFuncoes.ValidaCPF("11.222.333/0001-82"))
                    Assert.Equal({"CPF ou CNPJ Inválido!", "CPF ou CNPJ Inválido!"}, r.Mensagens.ToArray())
                End Using
            End Sub)
    End Sub

End Class
