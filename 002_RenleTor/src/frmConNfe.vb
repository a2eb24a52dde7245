''' <summary>
''' NF-e picker of the NF-e screen in consultation: the issuer's NF-e of this store and
''' environment; the choice's order code (TotalNfe.CodOrdem) goes back in ConsultaNFE.
''' </summary>
Public Class frmConNfe

    Private Sub frmConNfe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT CodOrdem, NumNF, Serie, DEmi, NomeDest, VNF, Status, Chave FROM TotalNfe where CodConfig = @p0 and CodEmitente = @p1 and StatusEmitente = @p2 order by CodOrdem desc", CodConfig, CInt(Val(CodEmitente)), StatusEmitente)
        GridControl1.DataSource = dt.DefaultView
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
        If GridView1.FocusedRowHandle < 0 Or GridView1.RowCount = 0 Then Exit Sub
        ConsultaNFE = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colCodOrdem).ToString
        Close()
    End Sub

End Class
