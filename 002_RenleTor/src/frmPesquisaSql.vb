''' <summary>
''' SQL console of the Access mode: runs the statement typed in on the program's Access database and
''' lists the rows it returns (errors go to the program's error screen).
''' </summary>
Public Class frmPesquisaSql

    Private Sub btnExecutar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExecutar.Click
        If txtSql.Text.Trim = "" Then Exit Sub
        lblRegistros.Text = ""
        GridView1.Columns.Clear()
        GridControl1.DataSource = Nothing
        CarregarDadosAccess(txtSql.Text, GridControl1)
        GridView1.PopulateColumns()
        lblRegistros.Text = GridView1.RowCount & " registro(s)"
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Close()
    End Sub

End Class
