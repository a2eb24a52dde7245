''' <summary>
''' Product picker of the NF-e screen (Tag "VENDA"): lists the products the item field accepts and
''' returns the chosen one's key in CodigoDoProduto (left at -1 when nothing is chosen).
''' </summary>
Public Class frmProduto

    ''' <summary>
    ''' Holds the products loaded once in Load. The grid shows this view and the search box filters
    ''' it in place, so searching never queries the database again. It stays Nothing until Load
    ''' runs, which is why TextChanged checks it first.
    ''' </summary>
    Private dvProdutos As DataView

    Private Sub frmProduto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As DataTable
        ' The same products and keys as InserirProduto looks up by CodigoDoProduto.
        If NanoSegmento = "0" Then
            ' In the Automotivo segment the columns are aliased (CodigoAut as Codigo, CodigoPeca
            ' as CodigoInterno), so both segments give the grid, colCodigo and the search filter
            ' the same column names.
            Const strCampos As String = "SELECT CodigoAut as Codigo, CodigoPeca as CodigoInterno, Nome, UnidadeMedida, Valor, CodigoBarra FROM Produto"
            ' The cases are checked in order. A matching company name lists every product.
            ' EstoqueSomado filters only by product type. Otherwise the list is also limited to
            ' the current store, CodConfig.
            If NomeEmpresa.Contains(EmpresaBeltetor) Then
                dt = clsSqlParametros.CarregarTabela(strCampos & " order by Nome")
            ElseIf EstoqueSomado Then
                dt = clsSqlParametros.CarregarTabela(strCampos & " where TipoProduto = @p0 order by Nome", clsFuncoes.TipoDoProduto())
            Else
                dt = clsSqlParametros.CarregarTabela(strCampos & " where CodConfig = @p0 and TipoProduto = @p1 order by Nome", CodConfig, clsFuncoes.TipoDoProduto())
            End If
        Else
            ' The other segment lists every product except those of type CONSUMO or SERVIÇO.
            dt = clsSqlParametros.CarregarTabela("SELECT Codigo, CodigoInterno, Nome, UnidadeMedida, Valor, CodigoBarra FROM Produto where Tipo <> @p0 and Tipo <> @p1 order by Nome", "CONSUMO", "SERVIÇO")
        End If
        dvProdutos = dt.DefaultView
        GridControl1.DataSource = dvProdutos
        txtPesquisa.Focus()
    End Sub

    Private Sub txtPesquisa_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPesquisa.TextChanged
        If dvProdutos Is Nothing Then Exit Sub
        Dim strTexto As String = txtPesquisa.Text.Trim
        If strTexto = "" Then
            dvProdutos.RowFilter = ""
        Else
            strTexto = TextoFiltro(strTexto)
            ' The search looks for the text anywhere in any of the three columns. For example,
            ' typing 50% becomes 50[%], so only rows that contain the literal text 50% match.
            dvProdutos.RowFilter = "Nome LIKE '%" & strTexto & "%' OR CodigoInterno LIKE '%" & strTexto & "%' OR CodigoBarra LIKE '%" & strTexto & "%'"
        End If
    End Sub

    Private Sub txtPesquisa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPesquisa.KeyDown
        If e.KeyCode = Keys.Enter Then Selecionar()
    End Sub

    Private Sub btnSelecionar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelecionar.Click
        Selecionar()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Selecionar()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Close()
    End Sub

    Private Sub Selecionar()
        ' Nothing happens when no row is focused, for example after a filter empties the grid.
        ' CodigoDoProduto keeps its value and the form stays open.
        If GridView1.FocusedRowHandle < 0 Or GridView1.RowCount = 0 Then Exit Sub
        ' Val reads the leading number from the cell text, and CInt turns it into the key.
        CodigoDoProduto = CInt(Val(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colCodigo).ToString))
        Close()
    End Sub

    ''' <summary>
    ''' Makes typed text literal inside a DataView LIKE filter.
    ''' </summary>
    Friend Shared Function TextoFiltro(ByVal parTexto As String) As String
        ' Each character is copied one by one. A quote is doubled so it cannot end the filter's
        ' string literal, and brackets and wildcards are wrapped in brackets so they match
        ' themselves. For example, O'Neil* becomes O''Neil[*].
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In parTexto
            Select Case c
                Case "'"c
                    sb.Append("''")
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString
    End Function

End Class
