''' <summary>
''' Register of the product groups and sectors offered by the product screen's combos. Both live in
''' table Grupo: Tag "GRUPO" works on the rows of Tipo "G", Tag "SETOR" on those of Tipo "S".
''' </summary>
Public Class frmGrupo

    Private strTipo As String = "G"

    Private Sub frmGrupo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Opened as the default instance with a new Tag each time, so the list follows the Tag at
        ' every opening.
        If Not Visible Then Exit Sub
        If CStr(Tag) = "SETOR" Then
            strTipo = "S"
            Text = "Cadastro de Setores"
        Else
            strTipo = "G"
            Text = "Cadastro de Grupos"
        End If
        txtNome.ResetText()
        CarregarLista()
        txtNome.Focus()
    End Sub

    Private Sub CarregarLista()
        GridControl1.DataSource = clsSqlParametros.CarregarTabela("SELECT Nome FROM Grupo where Tipo = @p0 order by Nome", strTipo).DefaultView
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        If Not clsFuncoes.Validar(txtNome) Then Exit Sub
        Dim strNome As String = txtNome.Text.Trim

        If clsSqlParametros.CarregarTabela("SELECT Nome FROM Grupo where Nome = @p0", strNome).Rows.Count > 0 Then
            MsgBox(strNome & " já está cadastrado!", MsgBoxStyle.Information)
            txtNome.Focus()
            Exit Sub
        End If

        If clsSqlParametros.Executar("INSERT INTO Grupo (Nome, Tipo) VALUES (@p0, @p1)", strNome, strTipo) Then
            txtNome.ResetText()
            CarregarLista()
            txtNome.Focus()
        End If
    End Sub

    Private Sub btnExcluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcluir.Click
        If GridView1.RowCount = 0 OrElse GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim strNome As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colNome).ToString

        If MsgBox("Deseja realmente excluir " & strNome & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            If clsSqlParametros.Executar("DELETE FROM Grupo where Nome = @p0 and Tipo = @p1", strNome, strTipo) Then
                CarregarLista()
            End If
        End If
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Close()
    End Sub

End Class
