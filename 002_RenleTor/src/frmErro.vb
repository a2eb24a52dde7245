''' <summary>
''' Janela de erro de banco de dados aberta por clsFuncoes.TelaErro: mostra a mensagem,
''' o comando SQL em "Detalhes" e permite enviar o erro ao suporte (bolMail).
''' </summary>
Public Class frmErro

    ''' <summary>True quando o usuário pede o envio do erro ao suporte.</summary>
    Public bolMail As Boolean = False

    Private Sub frmErro_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        ' Um comando corrigido de um erro anterior não vale para este.
        NovoComandoSQL = Nothing
        Me.Height = If(grpTetalhe.Visible, 380, 220)
    End Sub

    Private Sub btnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click
        grpTetalhe.Visible = Not grpTetalhe.Visible
        Me.Height = If(grpTetalhe.Visible, 380, 220)
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        bolMail = True
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        bolMail = False
        Me.Close()
    End Sub

End Class
