Imports System.Data.OleDb
Imports System.Data.SqlClient

''' <summary>
''' Runs SQL whose values travel as parameters, on SQL Server (NanoBanco "0") or Access. The SQL
''' names the values @p0, @p1... in the order of valores; Access receives them by position.
''' Errors go to the same error screen as clsFuncoes.
''' </summary>
Friend NotInheritable Class clsSqlParametros

    ''' <summary>
    ''' Private constructor: the class is only a set of shared helpers and is never instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Never returns Nothing. If the connection test fails or the query throws, the caller gets an
    ''' empty table, so Rows.Count can be read straight away.
    ''' </summary>
    Friend Shared Function CarregarTabela(ByVal parSql As String, ByVal ParamArray valores() As Object) As DataTable
        Dim dt As New DataTable
        If Not clsFuncoes.TesteConexao() Then Return dt
        Try
            If NanoBanco = "0" Then
                ' Prefixing SET DATEFORMAT dmy in the same batch makes SQL Server read date text
                ' as day-month-year for this query.
                Using cn As New SqlConnection(StringDeConexao), cmd As New SqlCommand("SET DATEFORMAT dmy " & parSql, cn)
                    AdicionarSql(cmd, valores)
                    Using adp As New SqlDataAdapter(cmd)
                        ' Fill opens and closes the connection itself, which is why there is no
                        ' Open call here as there is in Executar.
                        adp.Fill(dt)
                    End Using
                End Using
            Else
                ' Access gets the text with every @pN turned into "?". The values then go in the
                ' same order as valores, so each @pN must appear in the SQL in index order.
                Using cn As New OleDbConnection(My.Settings.MecanicaString), cmd As New OleDbCommand(SqlAccess(parSql, valores), cn)
                    AdicionarAccess(cmd, valores)
                    Using adp As New OleDbDataAdapter(cmd)
                        adp.Fill(dt)
                    End Using
                End Using
            End If
        Catch ex As Exception
            Erro(ex, parSql)
        End Try
        Return dt
    End Function

    Friend Shared Function Executar(ByVal parSql As String, ByVal ParamArray valores() As Object) As Boolean
        If Not clsFuncoes.TesteConexao() Then Return False
        Try
            If NanoBanco = "0" Then
                Using cn As New SqlConnection(StringDeConexao), cmd As New SqlCommand("SET DATEFORMAT dmy " & parSql, cn)
                    AdicionarSql(cmd, valores)
                    cn.Open()
                    cmd.ExecuteNonQuery()
                End Using
            Else
                Using cn As New OleDbConnection(My.Settings.MecanicaString), cmd As New OleDbCommand(SqlAccess(parSql, valores), cn)
                    AdicionarAccess(cmd, valores)
                    cn.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End If
            ' True means only that ExecuteNonQuery did not throw; the number of rows affected is
            ' not checked.
            Return True
        Catch ex As Exception
            Erro(ex, parSql)
            Return False
        End Try
    End Function

    Private Shared Sub AdicionarSql(ByVal cmd As SqlCommand, ByVal valores() As Object)
        For i As Integer = 0 To valores.Length - 1
            ' Nothing becomes DBNull.Value, so a missing value is stored as NULL rather than left
            ' unsupplied.
            cmd.Parameters.AddWithValue("@p" & i, If(valores(i), DBNull.Value))
        Next
    End Sub

    Private Shared Sub AdicionarAccess(ByVal cmd As OleDbCommand, ByVal valores() As Object)
        For i As Integer = 0 To valores.Length - 1
            ' OleDb binds by position, so every parameter is named "?" and the index order is the
            ' only link to the markers.
            cmd.Parameters.AddWithValue("?", If(valores(i), DBNull.Value))
        Next
    End Sub

    ''' <summary>
    ''' Access takes "?" in place of each named value, highest numbers first so @p1 does not eat
    ''' the start of @p10.
    ''' </summary>
    Private Shared Function SqlAccess(ByVal parSql As String, ByVal valores() As Object) As String
        ' Example with 11 values: @p10 is replaced before @p1. In ascending order, "@p10" would
        ' first become "?0".
        For i As Integer = valores.Length - 1 To 0 Step -1
            parSql = parSql.Replace("@p" & i, "?")
        Next
        Return parSql
    End Function

    Private Shared Sub Erro(ByVal ex As Exception, ByVal parSql As String)
        ' The screen and the message thread appear only when TelaErro returns True. The message is
        ' first kept in MensagemDeErro for the thread to use.
        If clsFuncoes.TelaErro(ex.Message, parSql) Then
            MensagemDeErro = ex.Message
            Dim vFuncoes As New clsFuncoes
            vFuncoes.IniciaThread()
        End If
    End Sub

End Class
