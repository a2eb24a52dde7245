''' <summary>
''' Tax lookup: the NF-e tax data (Nfe and Tributos rows) of the registered products, searched by
''' product name or NCM. With Tag "PESQUISA" it only shows them; opened without a Tag (the product
''' screen's "Tributação padrão") the chosen row's taxes are written into the product screen's tax
''' fields, from where "Aplicar a todos" can give them to every listed product.
''' </summary>
Public Class frmPesquisaImp

    Private Sub frmPesquisaImp_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        btnSelecionar.Visible = CStr(Tag) <> "PESQUISA"
        Pesquisar()
        txtPesquisa.Focus()
    End Sub

    Private Sub Pesquisar()
        Dim strTexto As String = "%" & txtPesquisa.Text.Trim & "%"
        GridControl1.DataSource = clsSqlParametros.CarregarTabela("SELECT Produto.Codigo, Produto.Nome, Nfe.NCM, Nfe.Cest, Nfe.CFOP, Nfe.Regime, " & _
            "Nfe.CST, Nfe.Origem, Nfe.ModBC, Nfe.ICMS, Nfe.RedBC, Nfe.ModBCST, Nfe.RedBCST, Nfe.MVaST, Nfe.ICMSST, Nfe.CalculoCred, " & _
            "Nfe.EXTIPI, Nfe.PerICMSUF, Nfe.PerFCPUF, Tributos.CSTIPI, Tributos.PerIPI, Tributos.CodEnq, Tributos.CSTPIS, " & _
            "Tributos.PerPIS, Tributos.CSTCOFINS, Tributos.PerCOFINS FROM (Produto INNER JOIN Nfe ON Nfe.CodProd = Produto.Codigo) " & _
            "LEFT JOIN Tributos ON Tributos.CodProd = Produto.Codigo where Produto.Nome like @p0 or Nfe.NCM like @p1 " & _
            "order by Produto.Nome", strTexto, strTexto).DefaultView
    End Sub

    Private Sub btnPesquisar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPesquisar.Click
        Pesquisar()
    End Sub

    Private Sub txtPesquisa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPesquisa.KeyDown
        If e.KeyCode = Keys.Enter Then Pesquisar()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If btnSelecionar.Visible Then Selecionar()
    End Sub

    Private Sub btnSelecionar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelecionar.Click
        Selecionar()
    End Sub

    ''' <summary>
    ''' Fills the product screen's tax fields from the focused row, in the order its Alterar does:
    ''' the regime first (it rebuilds the CST list), then the CST (it clears the ICMS fields), then
    ''' the rest.
    ''' </summary>
    Private Sub Selecionar()
        If GridView1.FocusedRowHandle < 0 OrElse GridView1.RowCount = 0 Then Exit Sub
        Dim r As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)

        With frmCadProduto
            .cboRegime.Text = r("Regime").ToString
            .SelecionarCombo(.cboNfeCST, r("CST").ToString)
            .SelecionarCombo(.cboOrigem, r("Origem").ToString)
            .SelecionarCombo(.cboModBC, r("ModBC").ToString)
            .txtNfeICMS.Text = r("ICMS").ToString
            .txtRedBC.Text = r("RedBC").ToString
            .SelecionarCombo(.cboModBCST, r("ModBCST").ToString)
            .txtMVAST.Text = r("MVaST").ToString
            .txtICMSST.Text = r("ICMSST").ToString
            .txtCalcCred.Text = r("CalculoCred").ToString
            .lueCFOP.EditValue = r("CFOP").ToString
            .txtNfeNCM.Text = r("NCM").ToString
            .txtCest.Text = r("Cest").ToString
            .txtEXTIPI.Text = r("EXTIPI").ToString
            .txtPerICMSUF.Text = r("PerICMSUF").ToString
            .txtPerFCPUF.Text = r("PerFCPUF").ToString

            ' A product without a Tributos row leaves the IPI, PIS and COFINS fields as they are.
            If Not IsDBNull(r("CSTPIS")) Then
                .SelecionarCombo(.cboCSTIPI, r("CSTIPI").ToString)
                .txtCodEnq.Text = r("CodEnq").ToString
                .txtAliquotaIPI.Text = r("PerIPI").ToString
                .SelecionarCombo(.cboCSTPIS, r("CSTPIS").ToString)
                .txtAliquotaPIS.Text = r("PerPIS").ToString
                .SelecionarCombo(.cboCSTCOFINS, r("CSTCOFINS").ToString)
                .txtAliquotaCOFINS.Text = r("PerCOFINS").ToString
            End If
        End With

        Close()
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Close()
    End Sub

End Class
