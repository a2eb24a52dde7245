''' <summary>
''' Register of the natures of operation (table NatOpe) offered by the NF-e screen's combo.
''' A double-click on a row brings it up for change or deletion; Novo starts a new one.
''' </summary>
Public Class frmCadNatOpe

    ' Codigo of the row being changed; 0 for a new one.
    Private intCodigo As Integer

    Private Sub frmCadNatOpe_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Shown as the default instance, so the list is reloaded at each opening.
        If Not Visible Then Exit Sub
        Novo()
        CarregarLista()
    End Sub

    Private Sub CarregarLista()
        GridControl1.DataSource = clsSqlParametros.CarregarTabela("SELECT Codigo, Descricao FROM NatOpe order by Descricao").DefaultView
    End Sub

    Private Sub Novo()
        intCodigo = 0
        txtDescricao.ResetText()
        txtDescricao.Focus()
    End Sub

    Private Sub btnNovo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovo.Click
        Novo()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridView1.FocusedRowHandle < 0 Or GridView1.RowCount = 0 Then Exit Sub
        intCodigo = CInt(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colCodigo))
        txtDescricao.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colDescricao).ToString
        txtDescricao.Focus()
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        If Not clsFuncoes.Validar(txtDescricao) Then Exit Sub
        Dim strDescricao As String = txtDescricao.Text.Trim
        Dim bolOk As Boolean
        If intCodigo = 0 Then
            bolOk = clsSqlParametros.Executar("INSERT INTO NatOpe (Descricao) VALUES (@p0)", strDescricao)
        Else
            bolOk = clsSqlParametros.Executar("UPDATE NatOpe SET Descricao = @p0 where Codigo = @p1", strDescricao, intCodigo)
        End If
        If bolOk Then
            Novo()
            CarregarLista()
        End If
    End Sub

    Private Sub btnExcluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcluir.Click
        If intCodigo = 0 Then
            MsgBox("Selecione a natureza da operação na lista!", MsgBoxStyle.Information)
            Exit Sub
        End If
        If MsgBox("Deseja realmente excluir esta natureza da operação?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            If clsSqlParametros.Executar("DELETE FROM NatOpe where Codigo = @p0", intCodigo) Then
                Novo()
                CarregarLista()
            End If
        End If
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Close()
    End Sub

End Class
