''' <summary>
''' Faixas de numeração inutilizadas no período, com a quantidade de faixas e de números no
''' rodapé da grade.
''' </summary>
Public Class frmConInut

    ''' <summary>
    ''' The grid fills on opening with the default period, so no click is needed.
    ''' </summary>
    Private Sub frmConInut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Default period: from the first day of the current month to today.
        dtInicial.DateTime = New Date(Date.Today.Year, Date.Today.Month, 1)
        dtFinal.DateTime = Date.Today
        Pesquisar()
    End Sub

    Private Sub btnPesquisar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPesquisar.Click
        Pesquisar()
    End Sub

    Private Sub Pesquisar()
        ' The period needs both dates, and the end may equal the start; when rejected, the grid
        ' keeps whatever it showed before.
        If dtInicial.EditValue Is Nothing OrElse dtFinal.EditValue Is Nothing OrElse dtFinal.DateTime < dtInicial.DateTime Then
            MsgBox("Informe o período (a data final não pode ser anterior à inicial)!", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Qtd: how many numbers the range voids; the end date counts whole.
        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT Data, Serie, NumInicial, NumFinal, NumFinal - NumInicial + 1 AS Qtd, Motivo, Status FROM Inutilizacao " &
                                                              "WHERE Data >= @p0 AND Data < @p1 ORDER BY Data, Serie, NumInicial",
                                                              dtInicial.DateTime.Date, dtFinal.DateTime.Date.AddDays(1))
        ' Qtd counts both ends of a range, so NumInicial 10 and NumFinal 14 give 5 numbers; the
        ' caption states the period on prints and exports.
        GridView1.ViewCaption = "Numerações inutilizadas de " & dtInicial.DateTime.ToString("dd/MM/yyyy") & " a " & dtFinal.DateTime.ToString("dd/MM/yyyy")
        ' Each search replaces the grid's source with the new table's view.
        GridControl1.DataSource = dt.DefaultView
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        ' The preview shows the grid with its current caption and footer.
        GridControl1.ShowPrintPreview()
    End Sub

    Private Sub ExportarDados(ByVal Extensao As String)
        ' Shared by all export buttons: it hands the grid, salvar and the extension to
        ' clsFuncoes.ExportarGrade.
        clsFuncoes.ExportarGrade(GridControl1, salvar, Extensao)
    End Sub

    ''' <summary>
    ''' The four export buttons differ only in the extension passed.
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
        ' Nothing is saved here; closing just ends the consultation.
        Me.Close()
    End Sub

End Class
