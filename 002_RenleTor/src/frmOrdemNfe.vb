''' <summary>
''' The last NF-e number of each issuer and environment, as table Ordens keeps it (Tabela 'Nfe');
''' the NF-e screen numbers the next note with that number plus 1 (GerarCodigoOrdens). Saving a
''' number drops the higher counters of that issuer and environment and records the number typed.
''' </summary>
Public Class frmOrdemNfe

    Private Sub frmOrdemNfe_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Shown as the default instance, so the numbers are read again at each opening.
        If Not Visible Then Exit Sub
        CarregarLista()
    End Sub

    Private Sub CarregarLista()
        Dim dtLista As New DataTable
        dtLista.Columns.Add("CodEmitente", GetType(Integer))
        dtLista.Columns.Add("Razao", GetType(String))
        dtLista.Columns.Add("StatusEmitente", GetType(String))
        dtLista.Columns.Add("Ultima", GetType(Integer))
        For Each oEmitente As DataRow In clsSqlParametros.CarregarTabela("SELECT Codigo, Razao FROM ConfigNfe order by Codigo").Rows
            For Each strStatus As String In New String() {"PRODUÇÃO", "HOMOLOGAÇÃO"}
                dtLista.Rows.Add(oEmitente("Codigo"), oEmitente("Razao").ToString, strStatus, UltimaNota(CInt(oEmitente("Codigo")), strStatus))
            Next
        Next
        GridControl1.DataSource = dtLista.DefaultView
        ' The issuer and environment the NF-e screen is using come first into focus.
        For i As Integer = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellValue(i, colCodEmitente).ToString = CodEmitente And GridView1.GetRowCellValue(i, colStatusEmitente).ToString = StatusEmitente Then GridView1.FocusedRowHandle = i
        Next
        MostrarLinha()
    End Sub

    ''' <summary>The highest Ordens number of the issuer in the environment; 0 when it has none.</summary>
    Private Shared Function UltimaNota(ByVal parCodEmitente As Integer, ByVal parStatus As String) As Integer
        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT MAX(Cod) AS Cod FROM Ordens where Tabela = 'Nfe' and CodEmitente = @p0 and StatusEmitente = @p1", parCodEmitente, parStatus)
        If dt.Rows.Count = 0 Then Return 0
        Return CInt(Val(dt.Rows(0)("Cod").ToString))
    End Function

    Private Sub MostrarLinha()
        If GridView1.FocusedRowHandle < 0 Or GridView1.RowCount = 0 Then Exit Sub
        txtUltima.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colUltima).ToString
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        MostrarLinha()
    End Sub

    Private Sub txtUltima_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUltima.TextChanged
        Dim intUltima As Integer
        If Integer.TryParse(txtUltima.Text.Trim, intUltima) AndAlso intUltima >= 0 Then
            lblProxima.Text = "Próxima NF-e: " & Format(intUltima + 1, "000000000")
        Else
            lblProxima.Text = ""
        End If
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        If GridView1.FocusedRowHandle < 0 Or GridView1.RowCount = 0 Then Exit Sub
        Dim intUltima As Integer
        If Not Integer.TryParse(txtUltima.Text.Trim, intUltima) OrElse intUltima < 0 Then
            MsgBox("Informe o número da última NF-e emitida!", MsgBoxStyle.Information)
            txtUltima.Focus()
            Exit Sub
        End If
        Dim intEmitente As Integer = CInt(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colCodEmitente))
        Dim strStatus As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colStatusEmitente).ToString
        If MsgBox("A próxima NF-e do emitente " & intEmitente & " em " & strStatus & " será a de número " & (intUltima + 1) & ". Confirma?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub

        clsSqlParametros.Executar("DELETE FROM Ordens where Tabela = 'Nfe' and CodEmitente = @p0 and StatusEmitente = @p1 and Cod > @p2", intEmitente, strStatus, intUltima)
        If intUltima > 0 And UltimaNota(intEmitente, strStatus) <> intUltima Then
            clsSqlParametros.Executar("INSERT INTO Ordens (Cod, Tabela, CodConfig, CodEmitente, StatusEmitente) VALUES (@p0, 'Nfe', @p1, @p2, @p3)", intUltima, CodConfig, intEmitente, strStatus)
        End If
        MsgBox("Numeração corrigida!", MsgBoxStyle.Information)
        CarregarLista()
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Close()
    End Sub

End Class
