''' <summary>
''' Eventos registrados no período: Tag "CCe" lista as cartas de correção, Tag "Cancelamento"
''' os cancelamentos (Cce.DescEvento como clsEventoNfe.GravarEvento grava), com o total no rodapé.
''' </summary>
Public Class frmConCce

    ''' <summary>
    ''' Filter value for the Cce.DescEvento column, set once in Load from Tag; any Tag other than
    ''' "Cancelamento", including none, selects the correction letters.
    ''' </summary>
    Private strDescEvento As String

    ''' <summary>
    ''' The filter and captions must be set before Pesquisar runs, because both the query and
    ''' ViewCaption read them.
    ''' </summary>
    Private Sub frmConCce_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Convert.ToString(Me.Tag) = "Cancelamento" Then
            strDescEvento = "Cancelamento"
            Me.Text = "Consulta de NF-e Canceladas"
            colCorrecao.Caption = "Justificativa"
        Else
            strDescEvento = "Carta de Correcao"
            Me.Text = "Consulta de Cartas de Correção"
            colCorrecao.Caption = "Correção"
        End If
        ' The default period runs from the first day of the current month to today, so on the 17th
        ' it covers days 1 to 17.
        dtInicial.DateTime = New Date(Date.Today.Year, Date.Today.Month, 1)
        dtFinal.DateTime = Date.Today
        Pesquisar()
    End Sub

    Private Sub btnPesquisar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPesquisar.Click
        Pesquisar()
    End Sub

    Private Sub Pesquisar()
        ' Both editors need a value, and a one-day period (start equal to end) is accepted; on
        ' rejection the grid keeps the previous result.
        If dtInicial.EditValue Is Nothing OrElse dtFinal.EditValue Is Nothing OrElse dtFinal.DateTime < dtInicial.DateTime Then
            MsgBox("Informe o período (a data final não pode ser anterior à inicial)!", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The end date counts whole: everything registered before the next day.
        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT DEmi, HEmi, NumSeqEvento, Chave, CNPJ, Correcao, Status FROM Cce " &
                                                              "WHERE DescEvento = @p0 AND DEmi >= @p1 AND DEmi < @p2 ORDER BY DEmi, HEmi",
                                                              strDescEvento, dtInicial.DateTime.Date, dtFinal.DateTime.Date.AddDays(1))
        ' The caption comes from the form title, so "Consulta de Cartas de Correção" becomes
        ' "Cartas de Correção de dd/MM/yyyy a dd/MM/yyyy"; print and export carry this heading.
        GridView1.ViewCaption = Me.Text.Replace("Consulta de ", "") & " de " & dtInicial.DateTime.ToString("dd/MM/yyyy") & " a " & dtFinal.DateTime.ToString("dd/MM/yyyy")
        ' Binding the new table's view replaces the previous search result entirely.
        GridControl1.DataSource = dt.DefaultView
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        ' The preview prints the grid as shown, with the caption set by Pesquisar.
        GridControl1.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' Every export button goes through here, passing the grid, salvar and the chosen extension to
    ''' clsFuncoes.ExportarGrade.
    ''' </summary>
    Private Sub ExportarDados(ByVal Extensao As String)
        clsFuncoes.ExportarGrade(GridControl1, salvar, Extensao)
    End Sub

    ''' <summary>
    ''' Each of the four buttons only fixes the extension: .rtf, .xls, .pdf or .html.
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
        ' Closing discards the loaded table; the next opening searches again from Load.
        Me.Close()
    End Sub

End Class
