''' <summary>
''' Undoes NF-e issued in the test environment (homologação, no fiscal value): as the NF-e screen's
''' ExcluiDadosErrados does for a note that failed, the orders linked to the note get CodNfe 0 back
''' and the note's rows (Ordens, TotalNfe, ItensNfe, RefNfe, VolumeNfe, DuplicataNfe) are deleted,
''' so the orders can be invoiced again.
''' </summary>
Public Class frmDesfaturar

    Private Const Homologacao As String = "HOMOLOGAÇÃO"

    Private Sub frmDesfaturar_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Shown as the default instance, so the list is read again at each opening.
        If Not Visible Then Exit Sub
        CarregarLista()
    End Sub

    Private Sub CarregarLista()
        GridControl1.DataSource = clsSqlParametros.CarregarTabela("SELECT CodOrdem, CodEmitente, NumNF, DEmi, NomeDest, VNF, Status FROM TotalNfe where StatusEmitente = @p0 and CodConfig = @p1 order by CodEmitente, CodOrdem",
                                                                  Homologacao, CodConfig).DefaultView
    End Sub

    Private Sub Desfaturar(ByVal parCodOrdem As Integer, ByVal parCodEmitente As Integer)
        clsSqlParametros.Executar("UPDATE Total SET CodNFe = 0 where CodNfe = @p0 and CodConfig = @p1", parCodOrdem, CodConfig)
        clsSqlParametros.Executar("DELETE FROM Ordens where Cod = @p0 and Tabela = 'Nfe' and CodConfig = @p1 and CodEmitente = @p2 and StatusEmitente = @p3", parCodOrdem, CodConfig, parCodEmitente, Homologacao)
        For Each strTabela As String In New String() {"TotalNfe", "ItensNfe", "RefNfe", "VolumeNfe", "DuplicataNfe"}
            clsSqlParametros.Executar("DELETE FROM " & strTabela & " where CodOrdem = @p0 and CodConfig = @p1 and CodEmitente = @p2 and StatusEmitente = @p3", parCodOrdem, CodConfig, parCodEmitente, Homologacao)
        Next
    End Sub

    Private Sub Excluir(ByVal parLinhas As Integer())
        If parLinhas.Length = 0 Then
            MsgBox("Selecione a NF-e na lista!", MsgBoxStyle.Information)
            Exit Sub
        End If
        If MsgBox("Deseja realmente excluir " & parLinhas.Length & " NF-e de homologação e liberar os pedidos para um novo faturamento?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub
        For Each intLinha As Integer In parLinhas
            Desfaturar(CInt(GridView1.GetRowCellValue(intLinha, colCodOrdem)), CInt(GridView1.GetRowCellValue(intLinha, colCodEmitente)))
        Next
        MsgBox("NF-e de homologação excluída(s) com sucesso!", MsgBoxStyle.Information)
        CarregarLista()
    End Sub

    Private Sub btnExcluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcluir.Click
        If GridView1.FocusedRowHandle < 0 Or GridView1.RowCount = 0 Then
            Excluir(New Integer() {})
        Else
            Excluir(New Integer() {GridView1.FocusedRowHandle})
        End If
    End Sub

    Private Sub btnExcluirTodas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcluirTodas.Click
        Excluir(Enumerable.Range(0, GridView1.RowCount).ToArray())
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Close()
    End Sub

End Class
