''' <summary>
''' Asks for an administrator's password before a protected step (clsFuncoes.SenhaEstaOK). The
''' password of any user of level MASTER sets bolSenhaOK and closes; a wrong one is refused and may
''' be typed again; Cancelar closes with bolSenhaOK still False.
''' </summary>
Public Class frmSenhaExcluir

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not clsFuncoes.Validar(txtSenha) Then Exit Sub

        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT Codigo FROM Usuario where Senha = @p0 and Nivel = @p1", txtSenha.Text.Trim, "MASTER")
        If dt.Rows.Count = 0 Then
            MsgBox("Senha inválida!", MsgBoxStyle.Information)
            txtSenha.ResetText()
            txtSenha.Focus()
            Exit Sub
        End If

        bolSenhaOK = True
        Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Close()
    End Sub

End Class
