''' <summary>
''' Cadastro dos usuários (tabela Usuario): login, nome, nível, senha e loja. Um duplo clique na
''' grade traz o usuário para alteração; um login já usado por outro é recusado por
''' PesquisarUsuario.
''' </summary>
Public Class frmUsuarios

    ' Codigo of the user being edited (0 = new) and the login it had when loaded.
    Private intCodigo As Integer = 0
    ''' <summary>
    ''' btnSalvar compares the typed login with this value, so saving an unchanged login skips the
    ''' duplicate check.
    ''' </summary>
    Private strLoginAnterior As String = ""

    Private Sub frmUsuarios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On SQL Server (NanoBanco "0") the store list comes from Config. The other database has
        ' no store choice.
        If NanoBanco = "0" Then
            lueLoja.Properties.DataSource = CarregarDataTable("SELECT Codigo, Descricao FROM Config ORDER BY Codigo")
        Else
            ' Access: one store, the one every user gets.
            lueLoja.Enabled = False
        End If
        AtualizarGrid()
        ' Limpar runs after the grid loads, so the form opens ready for a new user with the
        ' current store selected.
        Limpar()
    End Sub

    Private Sub AtualizarGrid()
        If NanoBanco = "0" Then
            CarregarDados("SELECT Usuario.Codigo, Usuario.Login, Usuario.Nome, Usuario.Nivel, Usuario.Senha, Usuario.CodConfig, Config.Descricao AS Loja FROM Usuario LEFT JOIN Config ON Usuario.CodConfig = Config.Codigo ORDER BY Usuario.Login", GridControl1)
        Else
            ' Without a Config table to join, every row shows MATRIZ as its store.
            CarregarDadosAccess("SELECT Codigo, Login, Nome, Nivel, Senha, CodConfig, 'MATRIZ' AS Loja FROM Usuario ORDER BY Login", GridControl1)
        End If
    End Sub

    Private Sub Limpar()
        ' Resetting intCodigo to 0 is what makes the next save an INSERT instead of an UPDATE.
        intCodigo = 0
        strLoginAnterior = ""
        txtLogin.Text = ""
        txtNome.Text = ""
        cboNivel.SelectedIndex = -1
        txtSenha.Text = ""
        lueLoja.EditValue = CodConfig
        txtLogin.Focus()
    End Sub

    Private Sub btnNovo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovo.Click
        Limpar()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim h As Integer = GridView1.FocusedRowHandle
        ' Loading Codigo and the old login from the focused row makes the next save update this
        ' row and lets it keep its own login.
        intCodigo = CInt(GridView1.GetRowCellValue(h, "Codigo"))
        strLoginAnterior = GridView1.GetRowCellValue(h, "Login").ToString
        txtLogin.Text = strLoginAnterior
        txtNome.Text = GridView1.GetRowCellValue(h, "Nome").ToString
        cboNivel.Text = GridView1.GetRowCellValue(h, "Nivel").ToString
        txtSenha.Text = GridView1.GetRowCellValue(h, "Senha").ToString
        lueLoja.EditValue = GridView1.GetRowCellValue(h, "CodConfig")
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        ' All four fields are required. The level is checked untrimmed because it comes from the
        ' combo.
        If txtLogin.Text.Trim = "" Or txtNome.Text.Trim = "" Or cboNivel.Text = "" Or txtSenha.Text.Trim = "" Then
            MsgBox("Informe o login, o nome, o nível e a senha do usuário!", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' A login may stay with its own user; any other user holding it refuses the save.
        If txtLogin.Text.Trim <> strLoginAnterior AndAlso PesquisarUsuario(txtLogin) Then Exit Sub
        ' On SQL Server the store comes from the lookup, unless the lookup holds DBNull. In every
        ' other case CodConfig is used. For example, on the other database with CodConfig 1,
        ' intLoja is 1.
        Dim intLoja As Integer = If(NanoBanco = "0" AndAlso Not IsDBNull(lueLoja.EditValue), CInt(lueLoja.EditValue), CodConfig)

        Dim bolOk As Boolean
        ' intCodigo tells the two cases apart: 0 inserts a new row, and any other value updates
        ' the row loaded by the double click.
        If intCodigo = 0 Then
            bolOk = clsSqlParametros.Executar("INSERT INTO Usuario (Login, Nome, Nivel, Senha, CodConfig) VALUES (@p0, @p1, @p2, @p3, @p4)",
                                              txtLogin.Text.Trim, txtNome.Text.Trim, cboNivel.Text, txtSenha.Text.Trim, intLoja)
        Else
            bolOk = clsSqlParametros.Executar("UPDATE Usuario SET Login = @p0, Nome = @p1, Nivel = @p2, Senha = @p3, CodConfig = @p4 WHERE Codigo = @p5",
                                              txtLogin.Text.Trim, txtNome.Text.Trim, cboNivel.Text, txtSenha.Text.Trim, intLoja, intCodigo)
            ' The logged-in user's own row: the skin choice finds it by login and password.
            If bolOk AndAlso intCodigo = CodUser Then
                Login = txtLogin.Text.Trim
                Senha = txtSenha.Text.Trim
            End If
        End If
        ' When the command fails the typed values stay on screen, and the grid is not reloaded, so
        ' the save can be tried again.
        If Not bolOk Then Exit Sub
        MsgBox("Usuário " & txtLogin.Text.Trim & " salvo com sucesso!", MsgBoxStyle.Information)
        ' The grid is reloaded before Limpar so the saved change shows and the form returns to the
        ' new-user state.
        AtualizarGrid()
        Limpar()
    End Sub

    Private Sub btnExcluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcluir.Click
        ' The delete acts on the grid's focused row, not on the user loaded for editing in
        ' intCodigo.
        If GridView1.FocusedRowHandle < 0 Then
            MsgBox("Selecione o usuário na lista!", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim strLogin As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Login").ToString
        If MsgBox("Deseja realmente excluir o usuário " & strLogin & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        ' The key comes from the Codigo column of the focused row. The grid and the form are
        ' refreshed only when the delete succeeds.
        If clsSqlParametros.Executar("DELETE FROM Usuario WHERE Codigo = @p0", CInt(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Codigo"))) Then
            AtualizarGrid()
            Limpar()
        End If
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

End Class
