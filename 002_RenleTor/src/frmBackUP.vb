''' <summary>
''' Backup do banco de dados (NomeDoBancoSql) para a pasta escolhida, por BackupSql, num arquivo
''' com a data e a hora no nome; diz onde o gravou.
''' </summary>
Public Class frmBackUP

    Private Sub btnProcurar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnProcurar.Click
        If fbdPasta.ShowDialog() = DialogResult.OK Then txtPasta.Text = fbdPasta.SelectedPath
    End Sub

    Private Sub btnBackup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        If txtPasta.Text.Trim = "" Then
            MsgBox("Escolha a pasta do backup!", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim strArquivo As String = IO.Path.Combine(txtPasta.Text.Trim, NomeDoBancoSql & "_" & Date.Now.ToString("yyyyMMdd_HHmmss") & ".bak")
        Me.Cursor = Cursors.WaitCursor
        ' BackupSql tells of a failure itself.
        Dim bolOk As Boolean = BackupSql("BACKUP DATABASE [" & NomeDoBancoSql & "] TO DISK = @p0", True, strArquivo)
        Me.Cursor = Cursors.Default
        If bolOk Then
            lblArquivo.Text = "Último backup: " & strArquivo
            MsgBox("Backup concluído!" & vbCrLf & "Arquivo: " & strArquivo, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

End Class
