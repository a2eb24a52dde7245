Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Threading

' Customers, suppliers and carriers (frmCadCliente, frmCadFornecedor): registered in their forms and
' picked from the NF-e screen, which reads the chosen row back through CodigoDoCliente/CodigoDoFornecedor.
<Collection("Programa")>
Public Class CadastroTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own mark, "CAD" plus eight
    ''' upper-case hex characters. Names end with it, which lets Apagar find this test's rows with
    ''' LIKE '%' &amp; Marca.
    ''' </summary>
    Private ReadOnly Marca As String = "CAD" & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper
    ''' <summary>
    ''' These documents are fixed and shared by every run, so Apagar also deletes by them. That
    ''' clears rows left by an earlier run that stopped before Dispose.
    ''' </summary>
    Private Const Cpf As String = "418.726.390-03"
    Private Const Cnpj As String = "27.865.757/0001-02"

    Public Sub New()
        ' These are module-level settings that every test shares. The Programa collection keeps
        ' xUnit from running these test classes in parallel, so one test cannot change them under
        ' another.
        RenleTor.modFuncoes.NanoBanco = "0"
        RenleTor.modFuncoes.NanoSegmento = "1"
        ' CEP validation stays off for the whole test, and Dispose turns it back on.
        RenleTor.modFuncoes.ValidarCep = False
        ' Cleaning first means the lookup by name and CPF, and the carrier search by mark, meet
        ' only rows this test makes.
        Apagar()
        ' A city of the test's own, so the municipality code is looked up from it.
        Sql("INSERT INTO Cidade (Nome, UF, CodIBGE) VALUES (@p0, 'SP', '3599999')", "CIDADE " & Marca)
    End Sub

    Private Sub Apagar()
        Sql("DELETE FROM Cliente WHERE Nome LIKE @p0 OR CPF = @p1", "%" & Marca, Cpf)
        ' Fornecedor keeps the CNPJ in its CPF column, and the name suffix matches both the
        ' "FORNECEDOR" and the "TRANSPORTADORA" rows.
        Sql("DELETE FROM Fornecedor WHERE Nome LIKE @p0 OR CPF = @p1", "%" & Marca, Cnpj)
        Sql("DELETE FROM Cidade WHERE Nome = @p0", "CIDADE " & Marca)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Apagar()
        RenleTor.modFuncoes.ValidarCep = True
    End Sub

    ' The NF-e screen as the program reaches it: the default instance on this (STA) thread.
    Private Shared Function Tela() As Object
        Return FormPadrao("frmEmisaoNfe")
    End Function


    ''' <summary>
    ''' Fills the same fields on either register form. The city is the one the constructor inserted,
    ''' so its code 3599999 is what the NF-e screen must show once the row is picked.
    ''' </summary>
    Private Sub Preencher(f As Form, nome As String, documento As String)
        Membro(f, "txtNome").Text = nome
        Membro(f, "txtCPF").Text = documento
        Membro(f, "txtEndereco").Text = "RUA DO TESTE"
        Membro(f, "txtNumero").Text = "12"
        Membro(f, "txtBairro").Text = "CENTRO"
        Membro(f, "cboUF").Text = "SP"
        Membro(f, "cboCidade").Text = "CIDADE " & Marca
        Membro(f, "txtEmail").Text = "teste@example.com"
    End Sub

    <Fact>
    Public Sub Cliente_CadastradoNaPesquisaDaNfeViraDestinatario()
        Sta(Sub()
                Dim f = Tela()
                Try
                    Membro(f, "rdgDestinatario").SelectedIndex = 0
                    ' In the picker the user registers a new customer, typing the CPF's digits bare.
                    Dim u = Usuario(Of RenleTor.frmCadCliente)(Sub(c)
                                                                   ' The digits are typed bare, but the later query
                                                                   ' looks the row up by the formatted Cpf. So the save
                                                                   ' must store it formatted, and the screen must show
                                                                   ' it formatted too.
                                                                   Preencher(c, "CLIENTE " & Marca, Cpf.Replace(".", "").Replace("-", ""))
                                                                   Membro(c, "btnSalvar").PerformClick()
                                                               End Sub)
                    ' The button event opens the customer form that the action given to Usuario
                    ' works on. Nothing is read back until u.Join returns.
                    Evento(f, "txtNomeCli_ButtonClick")
                    u.Join()

                    Dim cod = CInt(Sql("SELECT Codigo FROM Cliente WHERE Nome = @p0 AND CPF = @p1", "CLIENTE " & Marca, Cpf))
                    Assert.Equal(cod, CInt(RenleTor.modFuncoes.CodigoDoCliente))
                    Assert.Equal("CLIENTE " & Marca, Membro(f, "txtNomeCli").Text)
                    Assert.Equal(Cpf, Membro(f, "txtCPF").Text)
                    Assert.Equal("RUA DO TESTE", Membro(f, "txtEndCli").Text)
                    Assert.Equal("CIDADE " & Marca, Membro(f, "cboCidadeCli").Text)
                    Assert.Equal("3599999", Membro(f, "txtCodMunCli").Text)
                    Assert.Equal("teste@example.com", Membro(f, "txtEmailCli").Text)

                    ' Picked again from the list, the same customer comes back.
                    RenleTor.modFuncoes.CodigoDoCliente = Nothing
                    u = Usuario(Of RenleTor.frmCadCliente)(Sub(c)
                                                               ' The random mark alone matches only this test's
                                                               ' customer.
                                                               Membro(c, "txtPesquisa").Text = Marca
                                                               Membro(c, "btnSelecionar").PerformClick()
                                                           End Sub)
                    Evento(f, "txtNomeCli_ButtonClick")
                    u.Join()
                    Assert.Equal(cod, CInt(RenleTor.modFuncoes.CodigoDoCliente))
                Finally
                    f.Dispose()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Transportadora_CadastradaNoModoTransportadoraEEscolhidaNoFrete()
        ' A supplier of the same mark, which the carrier list must leave out.
        Sql("INSERT INTO Fornecedor (Nome, CPF, Tipo) VALUES (@p0, '', 'F')", "FORNECEDOR " & Marca)
        Sta(Sub()
                Dim cad As New RenleTor.frmCadFornecedor
                ' The Tag puts the form in carrier mode, and the Tipo query below confirms the row
                ' was saved as 'T'.
                cad.Tag = "Transportadora"
                Using r As New Respondedor("OK")
                    cad.Show()
                    Preencher(cad, "TRANSPORTADORA " & Marca, Cnpj)
                    Membro(cad, "txtIE").Text = "ISENTO"
                    Membro(cad, "btnSalvar").PerformClick()
                    ' The success word must appear in the text the Respondedor gathered while it
                    ' was in scope.
                    Assert.Contains("sucesso", r.Todas())
                End Using
                cad.Close()
                Assert.Equal("T", Sql("SELECT Tipo FROM Fornecedor WHERE CPF = @p0", Cnpj))

                Dim f = Tela()
                Try
                    Dim linhas As Integer = -1
                    Dim u = Usuario(Of RenleTor.frmCadFornecedor)(Sub(c)
                                                                      Membro(c, "txtPesquisa").Text = Marca
                                                                      ' The row count is taken before selecting. A value
                                                                      ' of 1 means the type 'F' supplier was left out even
                                                                      ' though its name matches the search.
                                                                      linhas = Membro(c, "GridView1").RowCount
                                                                      Membro(c, "btnSelecionar").PerformClick()
                                                                  End Sub)
                    Evento(f, "txtNomeTrans_ButtonClick")
                    u.Join()
                    ' linhas starts at -1, so this also fails if the picker action never ran.
                    Assert.Equal(1, linhas)
                    Assert.Equal("TRANSPORTADORA " & Marca, Membro(f, "txtNomeTrans").Text)
                    Assert.Equal(Cnpj, Membro(f, "txtCNPJTrans").Text)
                    Assert.Equal("ISENTO", Membro(f, "txtIETrans").Text)
                    Assert.Equal("SP", Membro(f, "cboUFTrans").Text)
                Finally
                    f.Dispose()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub DocumentoInvalido_RecusadoSemGravar()
        Sta(Sub()
                Dim cad As New RenleTor.frmCadCliente
                Using r As New Respondedor("OK")
                    cad.Show()
                    ' This differs from Cpf only in its last digit, so the document check must
                    ' refuse it.
                    Preencher(cad, "CLIENTE " & Marca, "418.726.390-04")
                    Membro(cad, "btnSalvar").PerformClick()
                    Assert.Contains("CPF ou CNPJ Inválido!", r.Todas())
                End Using
                ' After the refusal, the document field is painted Salmon.
                Assert.Equal(System.Drawing.Color.Salmon, Membro(cad, "txtCPF").Properties.Appearance.BackColor)
                cad.Close()
            End Sub)
        ' Runs after the STA work has finished and checks that nothing was stored under this
        ' test's name.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM Cliente WHERE Nome = @p0", "CLIENTE " & Marca)))
    End Sub

    ' A representative looked up by CPF (clsFuncoes.RetornarRepresentante) comes back whole though
    ' some of its columns are empty.
    <Fact>
    Public Sub Representante_PeloCpf_VoltaComAsColunasVazias()
        ' Only Nome, Tel1 and CPFFor are set. The other columns are empty and are expected back as
        ' "" at positions 1, 4 and 5.
        Sql("INSERT INTO Representante (Nome, Tel1, CPFFor) VALUES (@p0, '(19) 3333-4444', @p1)", "REP " & Marca, Cpf)
        Try
            Dim linha = RenleTor.clsFuncoes.RetornarRepresentante(Cpf)
            Assert.Equal({"", "REP " & Marca, "(19) 3333-4444", "", "", Cpf}, {linha(1), linha(2), linha(3), linha(4), linha(5), linha(6)})
        Finally
            Sql("DELETE FROM Representante WHERE Nome = @p0", "REP " & Marca)
        End Try
    End Sub

End Class
