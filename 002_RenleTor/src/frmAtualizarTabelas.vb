Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.OleDb

''' <summary>
''' Atualiza as tabelas de referência nomeadas na Tag, separadas por "-":
''' Cfop e Pais com as cargas de clsAtualizarTabelas; Cidade e TabelaIBPT lidas do
''' servidor MySQL (My.Settings.StringMySQL). Cada tabela é esvaziada antes da carga.
''' </summary>
Public Class frmAtualizarTabelas

    Private Sub frmAtualizarTabelas_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The loop runs on the UI thread, so the form and labels are repainted by hand; otherwise
        ' nothing would show until all tables finish.
        Me.Refresh()
        ' Appending "" turns a Nothing Tag into an empty string. Split then yields one empty name,
        ' which is listed as an unknown table.
        Dim strTabelas() As String = Split(Me.Tag & "", "-")
        ' One progress step per name in the Tag.
        pbrProgresso.Maximum = strTabelas.Length
        pbrProgresso.Value = 0
        lstStatus.Items.Clear()
        For Each strTabela As String In strTabelas
            lblStatus.Text = "Atualizando " & strTabela & "..."
            lblStatus.Refresh()
            ' The name is trimmed before matching, so "Cfop - Pais" works; the listed label keeps
            ' the untrimmed name.
            lstStatus.Items.Add(strTabela & ": " & AtualizarTabela(strTabela.Trim))
            pbrProgresso.Value += 1
            lstStatus.Refresh()
        Next
        lblStatus.Text = "Atualização concluída."
        ' Fecha depois que a janela modal já estiver em execução.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
    End Sub

    Private Function AtualizarTabela(ByVal parTabela As String) As String
        ' Matching ignores case, so "cidade" and "Cidade" both reach the MySQL copy.
        Select Case parTabela.ToUpper
            Case "CFOP"
                ' The delete and the batch inserts are separate calls with no shared transaction.
                ' The count afterwards reports whatever rows the batches left.
                ExecutarComando("DELETE FROM CFOP")
                ' Batch keys are passed as strings; each backend has its own insert routine.
                For Each strLote As String In New String() {"1", "2", "3"}
                    If NanoBanco = "0" Then
                        clsAtualizarTabelas.InserirCFOP(strLote)
                    Else
                        clsAtualizarTabelas.InserirCFOPAccess(strLote)
                    End If
                Next
                ' The result is the table's row count read back after loading, not a count of
                ' inserts.
                Return ContarLinhas("CFOP") & " registros"
            Case "PAIS"
                ExecutarComando("DELETE FROM PAIS")
                For Each strLote As String In New String() {"1", "2"}
                    If NanoBanco = "0" Then
                        clsAtualizarTabelas.InserirPais(strLote)
                    Else
                        clsAtualizarTabelas.InserirPaisAccess(strLote)
                    End If
                Next
                Return ContarLinhas("PAIS") & " registros"
            Case "CIDADE"
                Return CopiarDoMySQL("Cidade", New String() {"Nome", "UF", "CodIBGE"})
            Case "TABELAIBPT"
                Return CopiarDoMySQL("TabelaIBPT", New String() {"NCM", "Ex", "Tipo", "AliqNac", "AliqImp"})
        End Select
        Return "tabela desconhecida"
    End Function

    ''' <summary>Lê a tabela no servidor MySQL e regrava as linhas na tabela local de mesmo nome.</summary>
    Private Function CopiarDoMySQL(ByVal parTabela As String, ByVal parColunas() As String) As String
        ' Só as colunas que a tabela local já tem (TabelaIBPT.Tipo chega na versão 1.3.7).
        Dim dtLocal As DataTable
        If NanoBanco = "0" Then
            ' WHERE 1 = 0 returns no rows but the full column set, which is used only to filter
            ' the column list.
            dtLocal = clsFuncoes.CarregarDataTable("SELECT * FROM " & parTabela & " WHERE 1 = 0")
        Else
            dtLocal = clsFuncoes.CarregarDataTableAccess("SELECT * FROM " & parTabela & " WHERE 1 = 0")
        End If
        ' Without the local schema nothing is read from the server and the local table is left as
        ' it is.
        If dtLocal Is Nothing Then Return "erro"
        ' Example: if the local TabelaIBPT has no Tipo column, the list becomes NCM, Ex, AliqNac,
        ' AliqImp. FindAll keeps that order for both the SELECT and the INSERT.
        parColunas = Array.FindAll(parColunas, Function(c) dtLocal.Columns.Contains(c))

        Dim dtOrigem As DataTable
        Try
            ' A server failure is caught before anything local is deleted, so the old rows stay.
            dtOrigem = clsFuncoes.CarregarDataTableMySQL("SELECT " & Join(parColunas, ", ") & " FROM " & parTabela)
        Catch ex As Exception
            MsgBox("Não foi possível ler a tabela " & parTabela & " do servidor:" & vbCrLf & ex.Message, MsgBoxStyle.Information)
            Return "servidor indisponível"
        End Try
        ' An empty server table also returns before the delete, leaving local data intact.
        If dtOrigem.Rows.Count = 0 Then Return "nenhum registro no servidor"

        ' The provider base types let one code path serve both SQL Server and Access.
        Dim cn As DbConnection
        If NanoBanco = "0" Then
            cn = New SqlConnection(StringDeConexao)
        Else
            cn = New OleDbConnection(My.Settings.MecanicaString)
        End If
        Dim tr As DbTransaction = Nothing
        Try
            cn.Open()
            ' The delete and every insert share one transaction, so a failure anywhere rolls back
            ' to the old rows.
            tr = cn.BeginTransaction()
            Dim cmdApagar As DbCommand = cn.CreateCommand()
            cmdApagar.Transaction = tr
            cmdApagar.CommandText = "DELETE FROM " & parTabela
            cmdApagar.ExecuteNonQuery()

            Dim cmd As DbCommand = cn.CreateCommand()
            cmd.Transaction = tr
            ' SqlClient needs named @pN markers and OleDb positional "?". Parameters are named @pN
            ' in both cases, since OleDb ignores the names.
            Dim strMarcas(parColunas.Length - 1) As String
            For i As Integer = 0 To parColunas.Length - 1
                strMarcas(i) = If(NanoBanco = "0", "@p" & i, "?")
                Dim par As DbParameter = cmd.CreateParameter()
                par.ParameterName = "@p" & i
                cmd.Parameters.Add(par)
            Next
            cmd.CommandText = "INSERT INTO " & parTabela & " (" & Join(parColunas, ", ") & ") VALUES (" & Join(strMarcas, ", ") & ")"
            For Each dr As DataRow In dtOrigem.Rows
                For i As Integer = 0 To parColunas.Length - 1
                    ' dr(i) is read by position. It matches parColunas(i) because the SELECT
                    ' listed the columns in the same order. No DbType is set, so the provider
                    ' infers each type from the value.
                    cmd.Parameters(i).Value = dr(i)
                Next
                cmd.ExecuteNonQuery()
            Next
            tr.Commit()
            ' Every source row was inserted before the commit, so the source count is the stored
            ' count.
            Return dtOrigem.Rows.Count & " registros"
        Catch ex As Exception
            ' tr is still Nothing if Open or BeginTransaction threw, so there is nothing to roll
            ' back.
            If tr IsNot Nothing Then tr.Rollback()
            MsgBox("Erro ao atualizar a tabela " & parTabela & ":" & vbCrLf & ex.Message, MsgBoxStyle.Information)
            Return "erro"
        Finally
            ' Finally closes the connection after both the success and the error return.
            cn.Close()
        End Try
    End Function

    Private Sub ExecutarComando(ByVal parSQL As String)
        If NanoBanco = "0" Then
            ' Excluir and ExcluirAccess are used here only to run the DELETE statements.
            clsFuncoes.Excluir(parSQL)
        Else
            clsFuncoes.ExcluirAccess(parSQL)
        End If
    End Sub

    Private Function ContarLinhas(ByVal parTabela As String) As String
        Dim dt As DataTable
        If NanoBanco = "0" Then
            dt = clsFuncoes.CarregarDataTable("SELECT COUNT(*) FROM " & parTabela)
        Else
            dt = clsFuncoes.CarregarDataTableAccess("SELECT COUNT(*) FROM " & parTabela)
        End If
        ' Nothing or an empty result counts as "0".
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return "0"
        Return dt.Rows(0)(0).ToString
    End Function

End Class
