''' <summary>
''' Order picker of the NF-e screen. Tag "CONSULTANFE" lists sales orders (Total), Tag
''' "CONSULTANFEPEDIDO" consignment orders (TotalConsig, Commerce segment), each not yet in an
''' NF-e unless its code is among strCodPed (the orders of the pending NF-e). The choice goes back
''' in ConsultaPedido, after the codes of strCodPed, comma-separated as the screen reads them.
''' </summary>
Public Class frmConPed

    Public strCodPed As String = ""

    Private Sub frmConPed_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As DataTable
        If NanoSegmento = "1" And CStr(Me.Tag) = "CONSULTANFEPEDIDO" Then
            dt = clsSqlParametros.CarregarTabela("SELECT TotalConsig.CodOrdens as Codigo, TotalConsig.Data, Cliente.Nome as Cliente, TotalConsig.Total, TotalConsig.CodNfe as CodNFe FROM TotalConsig left join Cliente on TotalConsig.CodCli = Cliente.Codigo where TotalConsig.CodConfig = @p0 order by TotalConsig.CodOrdens desc", CodConfig)
        ElseIf NanoSegmento = "1" Then
            dt = clsSqlParametros.CarregarTabela("SELECT Total.CodOrdem as Codigo, Total.Data, Cliente.Nome as Cliente, Total.Total, Total.CodNFe FROM Total left join Cliente on Total.CodCli = Cliente.Codigo where Total.CodConfig = @p0 order by Total.CodOrdem desc", CodConfig)
        Else
            ' Automotive segment: only invoiced orders can go into an NF-e.
            Dim strCodigo As String = "Total.Codigo"
            If NomeEmpresa.Contains(EmpresaBeltetor) Then strCodigo = "Total.CodigoPedido"
            dt = clsSqlParametros.CarregarTabela("SELECT " & strCodigo & " as Codigo, Total.Data, Cliente.Nome as Cliente, Total.Total, Total.CodNFe FROM Total left join Cliente on Total.CPF = Cliente.CPF where Total.CodConfig = @p0 and Total.Status = @p1 order by Total.Data desc", CodConfig, "Faturado")
        End If

        Dim lstPendentes As New List(Of String)(Split(strCodPed, ","))
        For i As Integer = dt.Rows.Count - 1 To 0 Step -1
            Dim strNfe As String = dt.Rows(i)("CodNFe").ToString
            If strNfe <> "" And strNfe <> "0" And Not lstPendentes.Contains(dt.Rows(i)("Codigo").ToString) Then dt.Rows.RemoveAt(i)
        Next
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
        Dim strCodigo As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colCodigo).ToString
        Dim lstCodigos As New List(Of String)
        For Each strPendente As String In Split(strCodPed, ",")
            If strPendente.Trim <> "" Then lstCodigos.Add(strPendente.Trim)
        Next
        If Not lstCodigos.Contains(strCodigo) Then lstCodigos.Add(strCodigo)
        ConsultaPedido = String.Join(",", lstCodigos.ToArray)
        Close()
    End Sub

End Class
