''' <summary>
''' Ativação da licença: o CNPJ (ou CPF) digitado é procurado no servidor de licenças como
''' MDI.Verificar o procura (Cliente pelo documento formatado). Só um cliente encontrado e ativo
''' grava o documento e a condição de mensalista em ConfigNFe e deixa bolOK = True; sem conexão,
''' documento não cadastrado ou cliente inativo, nada é gravado e bolOK fica False.
''' </summary>
Public Class frmDigitaCnpj

    Public bolOK As Boolean = False

    Private Sub frmDigitaCnpj_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The default instance is shown again on every prompt; an earlier activation counts no more.
        If Me.Visible Then
            bolOK = False
            txtCnpj.Text = ""
        End If
    End Sub

    Private Sub btnAtivar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAtivar.Click
        Dim strDoc As String = txtCnpj.Text.Replace(".", "").Replace("/", "").Replace("-", "").Trim
        If strDoc.Length <> 11 And strDoc.Length <> 14 Then
            MsgBox("Digite o CNPJ (14 dígitos) ou o CPF (11 dígitos)!", MsgBoxStyle.Information)
            txtCnpj.Focus()
            Exit Sub
        End If
        If Not ValidaCPF(strDoc) Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        Dim dtCliente As DataTable = DataTableOnline("Select Codigo, Mensalista, Inativo from Cliente where CPF = @p0", FormatarDocumentoString(strDoc, If(strDoc.Length = 11, "Cpf", "Cnpj")))
        Me.Cursor = Cursors.Default
        If ErroConexaoOnline Then
            MsgBox("Não foi possível conectar ao servidor de licenças." & vbNewLine & "Verifique sua conexão com a internet e tente novamente!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If dtCliente.Rows.Count = 0 OrElse dtCliente.Rows(0)("Inativo").ToString = "True" Then
            MsgBox("Licença não encontrada ou inativa para este documento!" & vbNewLine & "Favor entrar em contato pelo e-mail contato@empresa.example!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim bolMensalista As Boolean = dtCliente.Rows(0)("Mensalista").ToString = "True"
        If Not clsSqlParametros.Executar("UPDATE ConfigNFe SET CNPJ = @p0, Mensalista = @p1 WHERE Codigo = 1", strDoc, bolMensalista) Then Exit Sub
        CNPJEmpresa = strDoc
        Mensalista = bolMensalista
        bolOK = True
        MsgBox("Licença ativada com sucesso!", MsgBoxStyle.Information)
        Me.Close()
    End Sub

End Class
