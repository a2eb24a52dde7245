Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Threading

' The product register (frmCadProduto) driven through its own buttons: save (from the NF-e screen, Tag
' VENDA), edit, delete behind the administrator's password, the NF-e validation, the form's key handler
' and a tax set (picked with "Tributação padrão") applied to every listed product.
<Collection("Programa")>
Public Class ProdutoTests

    ''' <summary>
    ''' Every row a test creates carries this mark in its name, so cleanup can find all of them with
    ''' LIKE Marca%. It is an instance field, and xUnit builds a new class instance for each test,
    ''' so no two tests share a mark. It is "ZZPROD" plus six upper-case hex characters taken from a
    ''' new Guid.
    ''' </summary>
    Private ReadOnly Marca As String = "ZZPROD" & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()

    Private Shared Function Contar(resto As String, ParamArray valores() As Object) As Integer
        Return CInt(Sql("SELECT COUNT(*) FROM " & resto, valores))
    End Function

    ''' <summary>
    ''' The name is "Marca sufixo", with a space, and CodigoInterno is Marca &amp; sufixo, without
    ''' one. The new Codigo is read back by that unique CodigoInterno.
    ''' </summary>
    Private Function NovoProduto(sufixo As String) As Integer
        Sql("INSERT INTO Produto (Nome, UnidadeMedida, Valor, ValorCusto, CodigoInterno, CodigoBarra, Grupo, Setor, Tipo, Inativo) " &
                 "VALUES (@p0, 'UNIDADE', 15, 10, @p1, '', 'GERAL', '', 'VENDA', 'False')", Marca & " " & sufixo, Marca & sufixo)
        Return CInt(Sql("SELECT Codigo FROM Produto WHERE CodigoInterno = @p0", Marca & sufixo))
    End Function

    ' Runs the body on the register as the program opens it (default instance, shown), then removes
    ' whatever the test left under its mark.
    Private Sub Rodar(tag As String, corpo As Action(Of Form))
        ' These globals are set before the form is built, because the register reads them while it
        ' loads. EmiteNFE = True is what makes NCM a required field in
        ' Salvar_SemNCMQuandoEmiteNFe_AvisaENaoGrava.
        RenleTor.modFuncoes.NanoBanco = "0"
        RenleTor.modFuncoes.CodConfig = 1
        RenleTor.modFuncoes.CodUser = 1
        RenleTor.modFuncoes.EmiteNFE = True
        Try
            Sta(Sub()
                    Dim f As Form = FormPadrao("frmCadProduto")
                    f.Tag = tag
                    f.Show()
                    ' This lets the handlers queued by Show run, so the grid and combos are filled
                    ' before the body touches them.
                    Application.DoEvents()
                    Try
                        corpo(f)
                    Finally
                        ' The form is disposed even when an assertion in the body throws, so one
                        ' failed test leaves no open register behind.
                        f.Dispose()
                    End Try
                End Sub)
        Finally
            ' Nfe and Tributos rows are reached only through a subquery on Produto, so they must
            ' be deleted before the Produto rows. In the other order they could no longer be
            ' found.
            For Each t In {"Nfe", "Tributos"}
                Sql("DELETE FROM " & t & " WHERE CodProd IN (SELECT Codigo FROM Produto WHERE Nome LIKE @p0)", Marca & "%")
            Next
            Sql("DELETE FROM Produto WHERE Nome LIKE @p0", Marca & "%")
            ' Log rows are matched on the mark anywhere in Antigo or Novo, because different log
            ' kinds put the name in different columns.
            Sql("DELETE FROM Log WHERE Antigo LIKE @p0 OR Novo LIKE @p0", "%" & Marca & "%")
        End Try
    End Sub

    ' Answers every modal window that opens while it runs with the given action, posted to the window's
    ' thread (an action may open another modal window, which gets answered in turn).
    Private Class Usuario
        Implements IDisposable
        ''' <summary>
        ''' The watcher thread and the window's thread both write to this list, so every access
        ''' takes its lock.
        ''' </summary>
        Public ReadOnly Textos As New List(Of String)
        ''' <summary>
        ''' A dialog stays in this set from the moment its action is queued until the action
        ''' finishes. This stops later polls from queuing the same dialog twice. The entry is
        ''' removed in a Finally, so a dialog that is still open after its action is answered again
        ''' on a later poll, which the password test relies on.
        ''' </summary>
        Private ReadOnly ocupados As New HashSet(Of Form)
        Private parar As Boolean
        Private ReadOnly th As Thread
        Public Sub New(acao As Action(Of Form))
            th = New Thread(Sub()
                                ' The thread polls every 150 ms until Dispose sets parar.
                                Do Until parar
                                    Thread.Sleep(150)
                                    ' ToArray takes a snapshot, because OpenForms changes while
                                    ' dialogs open and close.
                                    For Each d In Application.OpenForms.Cast(Of Form)().ToArray()
                                        Try
                                            If Not d.Visible OrElse Not d.Modal Then Continue For
                                            SyncLock ocupados
                                                If Not ocupados.Add(d) Then Continue For
                                            End SyncLock
                                            ' BeginInvoke posts the action without waiting for it.
                                            ' The watcher therefore keeps polling while an action
                                            ' blocks inside a nested modal window, and it can
                                            ' answer that window too.
                                            d.BeginInvoke(Sub()
                                                              Try
                                                                  ' The dialog may have closed between the poll and
                                                                  ' the moment the posted action runs.
                                                                  If d.IsDisposed OrElse Not d.Visible Then Exit Sub
                                                                  ' The text is read through reflection from the
                                                                  ' private field msgbox_text. Windows without that
                                                                  ' field add nothing to Textos but still get the
                                                                  ' action.
                                                                  Dim campo = d.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                                                  If campo IsNot Nothing Then SyncLock Textos : Textos.Add(CStr(campo.GetValue(d))) : End SyncLock
                                                                  acao(d)
                                                              Finally
                                                                  SyncLock ocupados : ocupados.Remove(d) : End SyncLock
                                                              End Try
                                                          End Sub)
                                        Catch
                                        End Try
                                    Next
                                Loop
                            End Sub) With {.IsBackground = True}
            th.Start()
        End Sub
        Public Function Todos() As String
            SyncLock Textos
                Return String.Join(vbLf, Textos)
            End SyncLock
        End Function
        Public Sub Dispose() Implements IDisposable.Dispose
            parar = True
            ' The thread is a background thread, so a Join that times out after 2 s does not keep
            ' the test process alive.
            th.Join(2000)
        End Sub
    End Class

    ' Presses the first button of the window whose caption is one of the given ones.
    Private Shared Function Apertar(c As Control, ParamArray nomes() As String) As Boolean
        ' The search goes depth first through nested containers and stops at the first match.
        ' Removing "&" lets a mnemonic caption such as "&Sim" match "Sim".
        For Each filho As Control In c.Controls
            If TypeOf filho Is Button AndAlso nomes.Contains(filho.Text.Replace("&", "")) Then DirectCast(filho, Button).PerformClick() : Return True
            If Apertar(filho, nomes) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Yes, Sim and OK are all accepted, so the same answer works for English and Portuguese boxes.
    ''' </summary>
    Private Shared Sub Sim(d As Form)
        Apertar(d, "Yes", "Sim", "OK")
    End Sub

    ' The fields a new product needs when the program issues NF-e (Simples Nacional, CSOSN 102).
    Private Sub Preencher(f As Form, ncm As String)
        Membro(f, "txtNome").Text = Marca & " NOVO"
        Membro(f, "cboUniMed").Text = "UNIDADE"
        Membro(f, "cboGrp").Text = "GERAL"
        Membro(f, "txtValCus").Text = "10,00"
        Membro(f, "txtVal").Text = "15,00"
        Membro(f, "cboRegime").SelectedIndex = 1
        ' SelecionarCombo is a method of the form, called late-bound. It picks the combo entry by
        ' its code, not by its index.
        CallByName(f, "SelecionarCombo", CallType.Method, Membro(f, "cboNfeCST"), "102")
        CallByName(f, "SelecionarCombo", CallType.Method, Membro(f, "cboOrigem"), "0")
        Membro(f, "txtNfeNCM").Text = ncm
        Membro(f, "lueCFOP").EditValue = "5102"
        CallByName(f, "SelecionarCombo", CallType.Method, Membro(f, "cboCSTPIS"), "07")
        CallByName(f, "SelecionarCombo", CallType.Method, Membro(f, "cboCSTCOFINS"), "07")
    End Sub

    <Fact>
    Public Sub Salvar_DaTelaDaNFe_GravaProdutoComImpostosEDevolveOCodigo()
        Using u As New Usuario(AddressOf Sim)
            Rodar("VENDA", Sub(f)
                               Preencher(f, "84713012")
                               Membro(f, "txtObs").Text = "CAIXA D'AGUA"
                               ' The global is preset to -1, so the later equality with the new
                               ' Codigo proves that saving wrote the value back.
                               RenleTor.modFuncoes.CodigoDoProduto = -1
                               ' Ordens is counted before the save, so the test can check that
                               ' exactly one Produto row was added.
                               Dim ordens = Contar("Ordens WHERE Tabela = 'Produto'")
                               Membro(f, "btnSalvar").PerformClick()
                               Assert.Contains("Produto " & Marca & " NOVO cadastrado com sucesso!", u.Todos())
                               Dim cod = CInt(Sql("SELECT Codigo FROM Produto WHERE Nome = @p0", Marca & " NOVO"))
                               Dim interno = CStr(Sql("SELECT CodigoInterno FROM Produto WHERE Codigo = @p0", cod))
                               Assert.Equal(cod, RenleTor.modFuncoes.CodigoDoProduto)
                               Assert.Equal("CAIXA D'AGUA", Sql("SELECT Obs FROM Produto WHERE Codigo = @p0", cod))
                               ' Saved with Tag VENDA, the register closes and disposes itself
                               ' after saving.
                               Assert.True(f.IsDisposed)
                               Assert.Equal(1, Contar("Nfe WHERE CodProd = @p0 AND NCM = '84713012' AND CST = '102' AND Origem = '0' AND CFOP = '5102' AND Regime = 'Simples Nacional'", cod))
                               Assert.Equal(1, Contar("Tributos WHERE CodProd = @p0 AND CSTPIS = '07' AND CSTCOFINS = '07'", cod))
                               Assert.Equal(ordens + 1, Contar("Ordens WHERE Tabela = 'Produto'"))
                               Assert.True(Contar("Ordens WHERE Tabela = 'Produto' AND Cod = @p0", CInt(interno)) > 0)
                               ' The log's Novo value has the form "CodigoInterno - Nome".
                               Assert.Equal(1, Contar("Log WHERE Motivo = 'CADASTRO' AND Novo = @p0", interno & " - " & Marca & " NOVO"))
                               ' Rodar's cleanup does not touch Ordens, so the newest row this
                               ' save added is removed here.
                               Sql("DELETE FROM Ordens WHERE Codigo = @p0", Sql("SELECT MAX(Codigo) FROM Ordens WHERE Tabela = 'Produto' AND Cod = @p0", CInt(interno)))
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Salvar_SemNCMQuandoEmiteNFe_AvisaENaoGrava()
        Using u As New Usuario(AddressOf Sim)
            Rodar(Nothing, Sub(f)
                               Preencher(f, "")
                               Membro(f, "btnSalvar").PerformClick()
                               Assert.Contains("Campo NCM é obrigatório!", u.Todos())
                               ' After the NCM message, no product with the test's name exists.
                               Assert.Equal(0, Contar("Produto WHERE Nome = @p0", Marca & " NOVO"))
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Alterar_MudandoSoOPreco_GravaUmLogPorCampoMudado()
        Using u As New Usuario(AddressOf Sim)
            Dim cod = NovoProduto("A")
            Sql("INSERT INTO Nfe (CodProd, CST, Origem, NCM, CFOP, Regime) VALUES (@p0, '102', '0', '84713012', '5102', 'Simples Nacional')", cod)
            Sql("INSERT INTO Tributos (CodProd, CSTIPI, CSTPIS, CSTCOFINS) VALUES (@p0, '', '07', '07')", cod)
            Rodar(Nothing, Sub(f)
                               ' The row is focused by its Codigo before Alterar, because Alterar
                               ' loads the focused row into the fields.
                               Membro(f, "grd1").FocusedRowHandle = Membro(f, "grd1").LocateByValue("Codigo", cod)
                               Membro(f, "btnAlterar").PerformClick()
                               Assert.Equal(Marca & " A", CStr(Membro(f, "txtNome").Text))
                               Membro(f, "txtVal").Text = "18,00"
                               Membro(f, "txtCest").Text = "280010'"    ' a tax field: saved as typed, logged by no row
                               Membro(f, "btnSalvar").PerformClick()
                               Assert.Contains("Produto " & Marca & " A alterado com sucesso!", u.Todos())
                               Assert.Equal(18D, CDec(Sql("SELECT Valor FROM Produto WHERE Codigo = @p0", cod)))
                               Assert.Equal("280010'", CStr(Sql("SELECT Cest FROM Nfe WHERE CodProd = @p0", cod)))
                               ' Only the price change produces an ALTERAÇÃO row. The Cest edit
                               ' adds none.
                               Assert.Equal(1, Contar("Log WHERE Motivo = 'ALTERAÇÃO' AND (Antigo LIKE @p0 OR Novo LIKE @p0)", "%" & Marca & " A%"))
                               ' Antigo holds the old price with a comma decimal, followed by " -
                               ' " and the product name, for example "15,00 - ZZPROD… A".
                               Assert.Equal(1, Contar("Log WHERE Motivo = 'ALTERAÇÃO' AND Coluna = 'VALOR VENDA' AND Antigo = @p0", "15,00 - " & Marca & " A"))
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Excluir_PedeSenhaDoAdministrador_RecusaErradaEApagaComACerta()
        ' The handler captures this variable. Changing it later makes the same handler type the
        ' other password on the second deletion.
        Dim senha As String = "ERRADA"
        Dim vistos As New HashSet(Of Form)
        Using u As New Usuario(Sub(d)
                                   If TypeOf d Is RenleTor.frmSenhaExcluir Then
                                       ' A wrong password leaves the dialog open (emptied after the message): then it is cancelled.
                                       If vistos.Contains(d) Then
                                           ' Cancelar is pressed only once the dialog has emptied
                                           ' the field after the error. Until then the handler
                                           ' returns, and the dialog is answered again on a later
                                           ' poll.
                                           If CStr(Membro(d, "txtSenha").Text) = "" Then Apertar(d, "Cancelar")
                                           Exit Sub
                                       End If
                                       vistos.Add(d)
                                       Membro(d, "txtSenha").Text = senha
                                       Apertar(d, "OK")
                                   Else
                                       Sim(d)
                                   End If
                               End Sub)
            Dim cod = NovoProduto("X")
            Rodar(Nothing, Sub(f)
                               Membro(f, "grd1").FocusedRowHandle = Membro(f, "grd1").LocateByValue("Codigo", cod)
                               Membro(f, "btnExcluir").PerformClick()
                               Assert.Contains("Senha inválida!", u.Todos())
                               Assert.Equal(1, Contar("Produto WHERE Codigo = @p0", cod))

                               ' The row is focused again, because the first attempt may have
                               ' moved the focus.
                               senha = "SPFC"
                               Membro(f, "grd1").FocusedRowHandle = Membro(f, "grd1").LocateByValue("Codigo", cod)
                               Membro(f, "btnExcluir").PerformClick()
                               Assert.Equal(0, Contar("Produto WHERE Codigo = @p0", cod))
                               Assert.Equal(1, Contar("Log WHERE Motivo = 'EXCLUSÃO' AND Antigo = @p0", Marca & " X"))
                               ' A negative handle means that no grid row has this Codigo any
                               ' more.
                               Assert.True(CInt(Membro(f, "grd1").LocateByValue("Codigo", cod)) < 0)
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TeclaAltComALetraDoBotao_AcionaOBotao()
        Using u As New Usuario(AddressOf Sim)
            Rodar(Nothing, Sub(f)
                               ' KeyPreview sends the key to the form before the focused text box,
                               ' which the Alt shortcut needs.
                               Assert.True(f.KeyPreview)
                               Membro(f, "txtNome").Text = "ALGO"
                               Membro(f, "txtNome").Focus()
                               ' Alt+L: "&Limpar" asks and clears the fields.
                               GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {New KeyEventArgs(Keys.Alt Or Keys.L)})
                               Assert.Contains("Deseja realmente limpar todos os campos?", u.Todos())
                               Assert.Equal("", CStr(Membro(f, "txtNome").Text))
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TributacaoPadrao_AplicadaATodosOsListados()
        ' The model product carries a full Tributação Normal tax set that the two other products
        ' should receive.
        Dim origem = NovoProduto("MODELO")
        Sql("INSERT INTO Nfe (CodProd, CST, Origem, ModBC, ICMS, CFOP, NCM, Regime) VALUES (@p0, '00', '0', '3', '18', '5102', '22021000', 'Tributação Normal')", origem)
        Sql("INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS) VALUES (@p0, '', '', '', '01', '1,65', '01', '7,60')", origem)
        ' This product already has an Nfe row with different values. The later count of exactly
        ' one row shows that its row is replaced, not duplicated.
        Dim comNfe = NovoProduto("TODOS 1")
        Sql("INSERT INTO Nfe (CodProd, CST, NCM, Regime) VALUES (@p0, '102', '11111111', 'Simples Nacional')", comNfe)
        ' This product has no tax rows, so applying the set must insert them.
        Dim semNfe = NovoProduto("TODOS 2")
        Using u As New Usuario(Sub(d)
                                   ' The search dialog is answered by searching for the model,
                                   ' focusing the first result and selecting it. Every other
                                   ' dialog is accepted.
                                   If TypeOf d Is RenleTor.frmPesquisaImp Then
                                       Membro(d, "txtPesquisa").Text = Marca & " MODELO"
                                       Membro(d, "btnPesquisar").PerformClick()
                                       Membro(d, "GridView1").FocusedRowHandle = 0
                                       Membro(d, "btnSelecionar").PerformClick()
                                   Else
                                       Sim(d)
                                   End If
                               End Sub)
            Rodar(Nothing, Sub(f)
                               Membro(f, "tabProd").SelectedTabPageIndex = 1
                               Membro(f, "btnTribPadrao").PerformClick()
                               ' The model's NCM is now in the form, which shows that the chosen
                               ' set was loaded.
                               Assert.Equal("22021000", CStr(Membro(f, "txtNfeNCM").Text))
                               ' Only the listed rows take the set: the auto-filter row (handle -999997) keeps this test's two.
                               Membro(f, "grd1").SetRowCellValue(-999997, Membro(f, "colNome"), Marca & " TODOS")
                               Assert.Equal(2, CInt(Membro(f, "grd1").RowCount))
                               Membro(f, "btnInsNfeTodos").PerformClick()
                               Assert.Contains("Dados inseridos com sucesso!", u.Todos())
                               For Each cod In {comNfe, semNfe}
                                   Assert.Equal(1, Contar("Nfe WHERE CodProd = @p0 AND CST = '00' AND ICMS = '18' AND NCM = '22021000' AND CFOP = '5102' AND Regime = 'Tributação Normal'", cod))
                                   Assert.Equal(1, Contar("Tributos WHERE CodProd = @p0 AND CSTPIS = '01' AND PerPIS = '1,65' AND CSTCOFINS = '01' AND PerCOFINS = '7,60'", cod))
                               Next
                           End Sub)
        End Using
    End Sub

End Class
