''' <summary>
''' Troca da senha do usuário logado (CodUser): confere a senha atual no banco antes de gravar a
''' nova.
''' </summary>
Public Class frmSenha

    Private Sub frmSenha_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtSenhaAtual.Text = ""
        txtNovaSenha.Text = ""
        txtConfirmacao.Text = ""
        txtSenhaAtual.Focus()
    End Sub

    Private Sub btnAlterar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAlterar.Click
        If clsSqlParametros.CarregarTabela("SELECT Codigo FROM Usuario WHERE Codigo = @p0 AND Senha = @p1", CodUser, txtSenhaAtual.Text.Trim).Rows.Count = 0 Then
            MsgBox("Senha atual incorreta!", MsgBoxStyle.Information)
            txtSenhaAtual.Text = ""
            txtSenhaAtual.Focus()
            Exit Sub
        End If
        If txtNovaSenha.Text.Trim = "" Then
            MsgBox("Informe a nova senha!", MsgBoxStyle.Information)
            txtNovaSenha.Focus()
            Exit Sub
        End If
        If txtNovaSenha.Text.Trim <> txtConfirmacao.Text.Trim Then
            MsgBox("A confirmação não confere com a nova senha!", MsgBoxStyle.Information)
            txtConfirmacao.Text = ""
            txtConfirmacao.Focus()
            Exit Sub
        End If
        If Not clsSqlParametros.Executar("UPDATE Usuario SET Senha = @p0 WHERE Codigo = @p1", txtNovaSenha.Text.Trim, CodUser) Then Exit Sub
        ' The skin choice finds the user's row by login and password.
        Senha = txtNovaSenha.Text.Trim
        MsgBox("Senha alterada com sucesso!", MsgBoxStyle.Information)
        Me.Close()
    End Sub

End Class
