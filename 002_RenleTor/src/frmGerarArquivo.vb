''' <summary>
''' Writes again the XML file of an NF-e of the issuer and environment in use, from what is saved in
''' TotalNfe/ItensNfe, as the emission does (Exportacao.ExportarNotas, into the shipment folder
''' under the note's key).
''' </summary>
Public Class frmGerarArquivo

    Private Sub frmGerarArquivo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Shown as the default instance, so the list is read again at each opening.
        If Not Visible Then Exit Sub
        CarregarLista()
    End Sub

    Private Sub CarregarLista()
        GridControl1.DataSource = clsSqlParametros.CarregarTabela("SELECT CodOrdem, NumNF, DEmi, NomeDest, VNF, Status, Chave FROM TotalNfe where CodEmitente = @p0 and StatusEmitente = @p1 order by CodOrdem desc",
                                                                  CInt(Val(CodEmitente)), StatusEmitente).DefaultView
    End Sub

    Private Sub btnGerar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGerar.Click
        If GridView1.FocusedRowHandle < 0 Or GridView1.RowCount = 0 Then
            MsgBox("Selecione a NF-e na lista!", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim strCodOrdem As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colCodOrdem).ToString
        Dim strArquivo As String = PastaRemessas & "\" & GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colChave).ToString & ".xml"
        ' ExportarNotas shows its own message when the note cannot be written.
        If Exportacao.ExportarNotas(strCodOrdem) And System.IO.File.Exists(strArquivo) Then
            MsgBox("Arquivo gerado com sucesso!" & vbCrLf & strArquivo, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        btnGerar.PerformClick()
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Close()
    End Sub

End Class
