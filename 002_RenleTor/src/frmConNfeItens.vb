''' <summary>
''' Relatório dos itens das NF-e: os itens das NF-e autorizadas (Status 'OK') do emitente em uso
''' (CodEmitente no ambiente StatusEmitente) com emissão no período, e os totais no rodapé da grade.
''' </summary>
Public Class frmConNfeItens

    ''' <summary>
    ''' The label is filled before Pesquisar because the caption built there appends the label's
    ''' text.
    ''' </summary>
    Private Sub frmConNfeItens_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default period runs from the first day of the current month to today.
        dtInicial.DateTime = New Date(Date.Today.Year, Date.Today.Month, 1)
        dtFinal.DateTime = Date.Today
        ' CodEmitente is text; Val then CInt turns "12" into 12, and non-numeric text into 0,
        ' which matches no row.
        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT Razao FROM ConfigNfe WHERE Codigo = @p0", CInt(Val(CodEmitente)))
        ' When no ConfigNfe row is found, the label shows the raw CodEmitente text instead of the
        ' company name, followed by the environment in StatusEmitente.
        lblEmitente.Text = "Emitente: " & If(dt.Rows.Count > 0, dt.Rows(0)("Razao").ToString, CodEmitente) & " - " & StatusEmitente
        Pesquisar()
    End Sub

    Private Sub btnPesquisar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPesquisar.Click
        Pesquisar()
    End Sub

    Private Sub Pesquisar()
        ' Both dates are required and a single-day period is allowed; a rejected period leaves the
        ' last result in the grid.
        If dtInicial.EditValue Is Nothing OrElse dtFinal.EditValue Is Nothing OrElse dtFinal.DateTime < dtInicial.DateTime Then
            MsgBox("Informe o período (a data final não pode ser anterior à inicial)!", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' An item belongs to the NF-e of the same order, issuer and environment; drafts and NF-e still
        ' waiting for SEFAZ are left out; the end date counts whole.
        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT TotalNfe.NumNF, TotalNfe.DEmi, ItensNfe.CodInterno, ItensNfe.Produto, ItensNfe.NCM, ItensNfe.CFOP, ItensNfe.UCom, ItensNfe.QCom, ItensNfe.VUnCom, ItensNfe.VProd " &
                                                              "FROM ItensNfe INNER JOIN TotalNfe ON (ItensNfe.CodOrdem = TotalNfe.CodOrdem AND ItensNfe.CodEmitente = TotalNfe.CodEmitente AND ItensNfe.StatusEmitente = TotalNfe.StatusEmitente) " &
                                                              "WHERE TotalNfe.Status = 'OK' AND TotalNfe.CodEmitente = @p0 AND TotalNfe.StatusEmitente = @p1 AND TotalNfe.DEmi >= @p2 AND TotalNfe.DEmi < @p3 ORDER BY TotalNfe.DEmi, TotalNfe.CodOrdem, ItensNfe.Codigo",
                                                              CInt(Val(CodEmitente)), StatusEmitente, dtInicial.DateTime.Date, dtFinal.DateTime.Date.AddDays(1))
        ' The caption includes the issuer label, so prints and exports state the period, issuer
        ' and environment.
        GridView1.ViewCaption = "Itens das NF-e emitidas de " & dtInicial.DateTime.ToString("dd/MM/yyyy") & " a " & dtFinal.DateTime.ToString("dd/MM/yyyy") & " - " & lblEmitente.Text
        ' Rows come ordered by emission date, then order, then item code, so each NF-e's items
        ' stay together.
        GridControl1.DataSource = dt.DefaultView
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        ' The preview uses the grid as shown, footer totals included.
        GridControl1.ShowPrintPreview()
    End Sub

    Private Sub ExportarDados(ByVal Extensao As String)
        ' All export buttons pass the grid, salvar and the extension to clsFuncoes.ExportarGrade.
        clsFuncoes.ExportarGrade(GridControl1, salvar, Extensao)
    End Sub

    ''' <summary>
    ''' The four export buttons differ only in the extension: .rtf, .xls, .pdf, .html.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ExportarDados(".rtf")
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ExportarDados(".xls")
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ExportarDados(".pdf")
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ExportarDados(".html")
    End Sub

    Private Sub btnFechar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFechar.ItemClick
        ' Closing drops the result; the next opening loads the default period again.
        Me.Close()
    End Sub

End Class
