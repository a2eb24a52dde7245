''' <summary>
''' The issuer's standing text for the NF-e's additional information of interest to the taxpayer
''' (ConfigNfe.ObsCont, which the NF-e screen loads into memContribuinte for that issuer).
''' </summary>
Public Class frmDadosAdicionais

    Private Sub frmDadosAdicionais_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Shown as the default instance, so the issuer's text is read at each opening.
        If Not Visible Then Exit Sub
        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT ObsCont FROM ConfigNfe where Codigo = @p0", CInt(Val(CodEmitente)))
        If dt.Rows.Count > 0 Then
            memObsCont.Text = dt.Rows(0)("ObsCont").ToString
        Else
            memObsCont.ResetText()
        End If
        memObsCont.Focus()
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        If Not clsSqlParametros.Executar("UPDATE ConfigNfe SET ObsCont = @p0 where Codigo = @p1", memObsCont.Text, CInt(Val(CodEmitente))) Then Exit Sub
        ' An NF-e being written takes the new text as it would on loading the issuer.
        If frmEmisaoNfe.memContribuinte.Enabled Then frmEmisaoNfe.memContribuinte.Text = memObsCont.Text
        Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Close()
    End Sub

End Class
