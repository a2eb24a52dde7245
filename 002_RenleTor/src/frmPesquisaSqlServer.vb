''' <summary>
''' SQL console of the SQL Server mode: runs the statement typed in on the program's database and
''' lists the rows it returns.
''' </summary>
Public Class frmPesquisaSqlServer

    Private Sub btnExecutar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExecutar.Click
        If txtSql.Text.Trim = "" Then Exit Sub
        lblRegistros.Text = ""
        GridView1.Columns.Clear()
        Try
            CarregarDadosPesquisa(txtSql.Text, GridControl1, True)
        Catch ex As Exception
            GridControl1.DataSource = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Information)
            Exit Sub
        End Try
        GridView1.PopulateColumns()
        lblRegistros.Text = GridView1.RowCount & " registro(s)"
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Close()
    End Sub

End Class
