' Users, password, backup, licence activation and the vendor's bills (frmUsuarios, frmSenha, frmBackUP,
' frmDigitaCnpj, frmConBol), each through its own code against the SQL Server stand-in, whose online
' catalogue (the licence server) always refuses.
<Collection("Programa")>
Public Class UsuariosTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh login per test instance, T followed by six digits, so tests never collide on Usuario
    ''' rows.
    ''' </summary>
    Private ReadOnly Usuario As String = "T" & New Random().Next(100000, 999999).ToString()
    ''' <summary>
    ''' Snapshot of every public field of modFuncoes taken at construction; Dispose writes each
    ''' back, so globals the program sets during a test (user, level, password, connection error)
    ''' don't reach the next one.
    ''' </summary>
    Private ReadOnly globais As Dictionary(Of Reflection.FieldInfo, Object) =
        GetType(RenleTor.modFuncoes).GetFields().ToDictionary(Function(f) f, Function(f) f.GetValue(Nothing))

    Public Sub New()
        RenleTor.modFuncoes.NanoBanco = "0"
        RenleTor.modFuncoes.CodConfig = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Removes any user this test created; tests that create none delete nothing.
        Sql("DELETE FROM Usuario WHERE Login = @p0", Usuario)
        For Each g In globais
            g.Key.SetValue(Nothing, g.Value)
        Next
    End Sub

    ' Shows the form, lets the body fill and press it, answering its message boxes with OK; returns their texts.
    Private Shared Function Usar(f As Form, corpo As Action(Of Form)) As String
        Dim textos As String = ""
        Sta(Sub()
                ' Dialogs are answered with the first of OK, Yes or Sim that the dialog offers.
                Using r As New Respondedor("OK", "Yes", "Sim")
                    f.Show()
                    Application.DoEvents()
                    corpo(f)
                    ' Texts are collected while the responder is still running, before Dispose
                    ' stops it.
                    textos = r.Todas()
                End Using
                f.Close()
            End Sub)
        Return textos
    End Function

    <Fact>
    Public Sub UsuarioCadastradoEntraELoginRepetidoEhRecusado()
        ' The same login is saved twice with different names; the second save must be refused.
        Dim textos = Usar(New RenleTor.frmUsuarios(), Sub(f)
                                                          For Each nome In {"FULANO DE TAL", "OUTRO"}
                                                              Membro(f, "btnNovo").PerformClick()
                                                              Membro(f, "txtLogin").Text = Usuario
                                                              Membro(f, "txtNome").Text = nome
                                                              Membro(f, "cboNivel").Text = "USUÁRIO"
                                                              Membro(f, "txtSenha").Text = "abc123"
                                                              Membro(f, "btnSalvar").PerformClick()
                                                          Next
                                                      End Sub)
        Assert.Contains("Login já cadastrado para outro Usuário!", textos)
        ' Only the first save may leave a row.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM Usuario WHERE Login = @p0", Usuario)))
        ' The login screen's own check.
        Assert.True(RenleTor.clsFuncoes.ValidarUsuario(New TextBox With {.Text = Usuario}, New TextBox With {.Text = "abc123"}))
        ' The asserts expect ValidarUsuario to leave the saved name and level in the globals.
        Assert.Equal("FULANO DE TAL", RenleTor.modFuncoes.UserNano)
        Assert.Equal("USUÁRIO", RenleTor.modFuncoes.Nivel)
    End Sub

    <Fact>
    Public Sub SenhaSoMudaComASenhaAtualCerta()
        ' Inserted directly with a known password, and CodUser pointed at it, so frmSenha works on
        ' this row.
        Sql("INSERT INTO Usuario (Login, Nome, Nivel, Senha, CodConfig) VALUES (@p0, 'SENHA', 'USUÁRIO', 'velha', 1)", Usuario)
        RenleTor.modFuncoes.CodUser = CInt(Sql("SELECT Codigo FROM Usuario WHERE Login = @p0", Usuario))
        Dim textos = Usar(New RenleTor.frmSenha(), Sub(f)
                                                       For Each atual In {"errada", "velha"}
                                                           Membro(f, "txtSenhaAtual").Text = atual
                                                           Membro(f, "txtNovaSenha").Text = "nova1"
                                                           Membro(f, "txtConfirmacao").Text = "nova1"
                                                           Membro(f, "btnAlterar").PerformClick()
                                                           ' Checked before the second attempt: a wrong current
                                                           ' password must leave the stored one unchanged.
                                                           If atual = "errada" Then Assert.Equal("velha", Sql("SELECT Senha FROM Usuario WHERE Login = @p0", Usuario))
                                                       Next
                                                   End Sub)
        Assert.Contains("Senha atual incorreta!", textos)
        Assert.Equal("nova1", Sql("SELECT Senha FROM Usuario WHERE Login = @p0", Usuario))
        Assert.Equal("nova1", RenleTor.modFuncoes.Senha)
    End Sub

    <Fact>
    Public Sub BackupGravaOArquivoNaPastaEscolhida()
        ' The random login keeps the folder name unique.
        Dim pasta = Path.Combine(Path.GetTempPath(), "renletor-backup-" & Usuario)
        Directory.CreateDirectory(pasta)
        Try
            Dim textos = Usar(New RenleTor.frmBackUP(), Sub(f)
                                                            Membro(f, "txtPasta").Text = pasta
                                                            Membro(f, "btnBackup").PerformClick()
                                                        End Sub)
            ' Single fails if the backup wrote no .bak or more than one.
            Dim arquivo = Directory.GetFiles(pasta, "*.bak").Single()
            ' The message shown must name the file's full path.
            Assert.Contains(arquivo, textos)
            Assert.Contains("CREATE TABLE", File.ReadAllText(arquivo), StringComparison.OrdinalIgnoreCase)
        Finally
            Directory.Delete(pasta, True)
        End Try
    End Sub

    <Fact>
    Public Sub AtivacaoRecusadaPeloServidorDeLicencasNaoGravaNada()
        ' The CNPJ of ConfigNfe row 1 before activation; it must be the same afterwards.
        Dim antes = Sql("SELECT CNPJ FROM ConfigNfe WHERE Codigo = 1")
        ' Kept outside Usar so bolOK can be read after the form closes.
        Dim f As New RenleTor.frmDigitaCnpj()
        Dim textos = Usar(f, Sub(x)
                                 Membro(x, "txtCnpj").Text = "11.222.333/0001-81"
                                 Membro(x, "btnAtivar").PerformClick()
                             End Sub)
        Assert.Contains("Não foi possível conectar ao servidor de licenças.", textos)
        Assert.False(f.bolOK)
        Assert.Equal(antes, Sql("SELECT CNPJ FROM ConfigNfe WHERE Codigo = 1"))
    End Sub

    <Fact>
    Public Sub BoletosSemConexaoMostramOAvisoDoPrograma()
        RenleTor.modFuncoes.CNPJEmpresa = "11222333000181"
        ' Starts at -1 so a body that never ran can't pass as an empty grid.
        Dim linhas As Integer = -1
        ' RowCount is read on the form's own thread, inside Usar.
        Dim textos = Usar(New RenleTor.frmConBol(), Sub(f) linhas = Membro(f, "GridView1").RowCount)
        Assert.Contains("Não foi possível conectar ao servidor de cobrança.", textos)
        ' The flag is put back by Dispose.
        Assert.True(RenleTor.modFuncoes.ErroConexaoOnline)
        Assert.Equal(0, linhas)
    End Sub

End Class
