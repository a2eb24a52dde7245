''' <summary>
''' Os boletos desta empresa em atraso com a fornecedora do sistema, lidos do servidor online como
''' MDI.Verificar os lê: Cliente pelo documento (CNPJEmpresa formatado) e as parcelas de
''' ContaReceber em boleto, não recebidas, vencidas há mais de três dias.
''' </summary>
Public Class frmConBol

    Private Sub frmConBol_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' As in Verificar: no document searches fourteen zeros; 11 digits are a CPF.
        Dim strDoc As String = If(CNPJEmpresa = "", "00000000000000", CNPJEmpresa)
        Dim dt As DataTable = DataTableOnline("Select Vencimento, ValorParcela from ContaReceber where CodCli in (Select Codigo from Cliente where CPF = @p0) and RecebidoOK = 'False' and Pagamento = 'BOLETO' and Vencimento < @p1 order by Vencimento",
                                              FormatarDocumentoString(strDoc, If(strDoc.Length = 11, "Cpf", "Cnpj")), Date.Today.AddDays(-3))
        If ErroConexaoOnline Then
            lblSituacao.Text = "Sem conexão com o servidor de cobrança."
            MsgBox("Não foi possível conectar ao servidor de cobrança." & vbNewLine & "Verifique sua conexão com a internet e tente novamente!", MsgBoxStyle.Information)
        End If
        GridControl1.DataSource = dt.DefaultView
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

End Class
