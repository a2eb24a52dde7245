Partial Public Class clsFuncoes

    ''' <summary>
    ''' Reads every row of parTabela in the order given by Order and adds the value at column
    ''' position parNivel to the repository combo's items. Items are appended, so a second call adds
    ''' them again. parNivel is a zero-based index into SELECT *, so it follows the table's column
    ''' order. True is returned in every path, including a failed open or read.
    ''' </summary>
    Public Shared Function PreencherOrdenado2(ByVal parTabela As String, ByVal parCombo As DevExpress.XtraEditors.Repository.RepositoryItemComboBox, ByVal parNivel As Integer, ByVal Order As String) As Boolean

        Dim vCon As Object = New SqlClient.SqlConnection(StringDeConexao)
        Try
            vCon.Open()
            ' Table name and ordering are joined as text, so Order must be a valid ORDER BY
            ' expression, such as "Nome" or "Nome desc".
            Dim vSQL As String = "SELECT * FROM " & parTabela & " order by " & Order
            Dim vcmd As New SqlClient.SqlCommand(vSQL, vCon)
            Dim vdr As SqlClient.SqlDataReader = vcmd.ExecuteReader

            While vdr.Read = True
                parCombo.Items.Add(vdr.Item(parNivel))
            End While


        Catch ex As Exception

        End Try

        ' This runs after the Try whether or not the query threw.
        vCon.Close()

        Return True

    End Function

    ''' <summary>
    ''' Computes the next NumDav as the largest existing value plus one. When parCodConfig is 0 the
    ''' maximum covers the whole table; otherwise it covers only rows with that CodConfig. Example:
    ''' stored values "7", "12" and "9" give max 12, so the result is "13". On an empty table MAX
    ''' yields NULL, ToString gives "", Val("") is 0, and the first code is "1". The Double from Val
    ''' + 1 is converted to the String return type.
    ''' </summary>
    Public Shared Function GerarCodigoDav(ByVal parTabela As String, ByVal parCodConfig As Integer) As String

        Dim vcon As New SqlClient.SqlConnection(StringDeConexao)

        Dim vsql, vUltimoCodigoDav As String
        vsql = ""
        vUltimoCodigoDav = ""

        Try


            If parCodConfig = 0 Then
                ' Converting to integer makes MAX numeric, so 12 beats 9; a text maximum would
                ' pick "9".
                vsql = "Select max(convert(integer,NumDav)) as NumDav From " & parTabela

            Else
                vsql = "Select max(convert(integer,NumDav)) as NumDav From " & parTabela & " where CodConfig =" & parCodConfig

            End If

            Dim vTabela As DataTable = CarregarDataTable(vsql)
            If vTabela.Rows.Count > 0 Then

                vUltimoCodigoDav = vTabela.Rows(0)("NumDav").ToString

            End If

            vcon.Close()

        Catch ex As Exception

        End Try


        ' If the query throws, vUltimoCodigoDav stays "" and the result is "1".
        Return Val(vUltimoCodigoDav) + 1

    End Function

    ''' <summary>
    ''' Runs any SQL text and returns the first column of the last row read, trimmed, as a string.
    ''' It suits single-row aggregates such as a SUM. A NULL aggregate, as from SUM over no rows,
    ''' reads as "" and becomes "0". On an error the message is shown, and the value held at that
    ''' moment is returned, starting from "0".
    ''' </summary>
    Public Shared Function Somar(ByVal parSql As String) As String

        Dim vCon As Object = New SqlClient.SqlConnection(StringDeConexao)
        Dim vCmd As SqlClient.SqlCommand
        Dim vDataReader As SqlClient.SqlDataReader

        ' The integer 0 is converted implicitly to the string "0", which is the result when no row
        ' is read.
        Dim vResultado As String = 0

        Try
            vCon.Open()
            vCmd = New SqlClient.SqlCommand(parSql, vCon)
            vDataReader = vCmd.ExecuteReader

            ' Each row overwrites the previous one, so only the last row's value remains.
            While vDataReader.Read()
                vResultado = vDataReader.Item(0).ToString.Trim
            End While

            If vResultado = "" Then
                vResultado = 0
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        vCon.Close()

        Return vResultado

    End Function

    ''' <summary>
    ''' Deletes the row whose column parChavPrimaria equals parId, then removes row parIndex from
    ''' the grid view so the screen matches the table. If TesteConexao gives False, Exit Function
    ''' returns the default False and nothing is deleted. Otherwise True is returned in both
    ''' branches, because a failure is only reported in a message box.
    ''' </summary>
    Public Shared Function Deletar(ByVal parTabela As String, _
                            ByVal parChavPrimaria As String, _
                            ByVal parId As String, ByVal nomeGrid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal parIndex As Integer) As Boolean

        If TesteConexao() = False Then
            Exit Function
        End If

        'Conecta ao banco e realiza delete 
        Dim vCon As Object = New SqlClient.SqlConnection(StringDeConexao)

        Try
            vCon.Open()
            Dim vSQL As String = "DELETE FROM " & parTabela & " WHERE " & parChavPrimaria & " = @Id"
            Dim vcmd As New SqlClient.SqlCommand(vSQL, vCon)
            ' The key value goes in as a parameter, and a Nothing parId is sent as an empty
            ' string. Table and column names cannot be parameters, so they are concatenated.
            vcmd.Parameters.AddWithValue("@Id", If(parId, ""))
            ' The grid row is removed only after this returns; if the delete throws, control jumps
            ' to the Catch and the grid keeps the row.
            vcmd.ExecuteNonQuery()
            'Apaga a linha da grid
            nomeGrid.DeleteRow(parIndex)

            vcmd.UpdatedRowSource = System.Data.UpdateRowSource.Both
            MsgBox("Exclusão concluída com sucesso!", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


        vCon.Close()

        Return True

    End Function

    ''' <summary>
    ''' Checks whether TotalEntradaNF already holds the note number typed in parCampo for supplier
    ''' parCodFor. On a match it warns, clears the field and refocuses it so another number can be
    ''' typed, then returns True. It returns False when no row matches or the query fails.
    ''' </summary>
    Public Shared Function PesquisarNF(ByVal parCampo As DevExpress.XtraEditors.TextEdit, ByVal parCodFor As Integer) As Boolean

        Dim jaExiste As Boolean = False

        Try
            Dim vCon As New SqlClient.SqlConnection(StringDeConexao)
            ' parCodFor is an Integer, so concatenating it inserts only digits; the trimmed note
            ' number is passed as a parameter.
            Dim vSQL As String = "Select Total From TotalEntradaNF Where NumeroNF = @NumeroNF and CodFor = " & parCodFor
            Dim vCmd As SqlClient.SqlCommand
            Dim vDataReader As SqlClient.SqlDataReader

            vCon.Open()
            vCmd = New SqlClient.SqlCommand(vSQL, vCon)
            vCmd.Parameters.AddWithValue("@NumeroNF", parCampo.Text.Trim)
            VDataReader = vCmd.ExecuteReader

            ' Only the presence of at least one row matters, so the loop stops after the first.
            While VDataReader.Read()
                jaExiste = True
                Exit While
            End While

            If jaExiste = True Then
                MsgBox("Já existe uma Nota cadastrada com esse número para esse fornecedor!", MsgBoxStyle.Information)
                parCampo.ResetText()
                parCampo.Focus()
            End If

            vCon.Close()

        Catch ex As Exception

        End Try

        If jaExiste = False Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Performs the same duplicate check on Funcionario by CPF: True means a match was found and
    ''' the field was cleared. vTemErro starts as the Boolean default False, so an exception before
    ''' it is assigned also returns False.
    ''' </summary>
    Public Shared Function PesquisarFuncionario(ByVal parCampo As DevExpress.XtraEditors.TextEdit) As Boolean

        Dim jaExiste As Boolean
        Dim vTemErro As Boolean

        Try
            Dim vCon As New SqlClient.SqlConnection(StringDeConexao)
            jaExiste = False
            Dim vSQL As String = "Select * From Funcionario Where CPF = @CPF"
            Dim vCmd As SqlClient.SqlCommand
            Dim vDataReader As SqlClient.SqlDataReader

            vCon.Open()
            vCmd = New SqlClient.SqlCommand(vSQL, vCon)
            vCmd.Parameters.AddWithValue("@CPF", parCampo.Text.Trim)
            vDataReader = vCmd.ExecuteReader

            While vDataReader.Read()
                jaExiste = True
                Exit While
            End While

            ' Closing here, before the message box, avoids holding the connection while the user
            ' reads the warning.
            vCon.Close()

            If jaExiste = True Then
                MsgBox("Já existe um Funcionário cadastrado com esse CPF!", MsgBoxStyle.Information)
                parCampo.ResetText()
                parCampo.Focus()
                vTemErro = True

            Else
                vTemErro = False

            End If

        Catch ex As Exception

        End Try

        Return vTemErro

    End Function

    ''' <summary>
    ''' Reports only whether a Representante with CPFFor equal to the trimmed text exists. Unlike
    ''' the other checks it shows no message and leaves the field untouched, so the caller decides
    ''' what to do. A failed query also returns False.
    ''' </summary>
    Public Shared Function PesquisarRepresentante(ByVal parCampo As DevExpress.XtraEditors.TextEdit) As Boolean

        Dim jaExiste As Boolean = False

        Try
            Dim vCon As New SqlClient.SqlConnection(StringDeConexao)
            Dim vSQL As String = "Select * From Representante Where CPFFor = @CPFFor"
            Dim vCmd As SqlClient.SqlCommand
            Dim vDataReader As SqlClient.SqlDataReader

            vCon.Open()
            vCmd = New SqlClient.SqlCommand(vSQL, vCon)
            vCmd.Parameters.AddWithValue("@CPFFor", parCampo.Text.Trim)
            vDataReader = vCmd.ExecuteReader

            While vDataReader.Read()
                jaExiste = True
                Exit While
            End While

            vCon.Close()

        Catch ex As Exception

        End Try

        Return jaExiste

    End Function

    ''' <summary>
    ''' Returns the matching Representante row's columns as strings, in column order, in an array of
    ''' eight slots (0 to 7). Slots beyond the column count stay Nothing, and if no row matches, all
    ''' eight stay Nothing. With several matches, later rows overwrite earlier ones. A ninth column
    ''' throws on vArray(8), and the Catch returns what was filled so far.
    ''' </summary>
    Public Shared Function RetornarRepresentante(ByVal parCPFFor As String) As Array

        Dim vArray(7) As String

        Try
            Dim vCon As New SqlClient.SqlConnection(StringDeConexao)
            Dim vSQL As String = "Select * From Representante Where CPFFor = @CPFFor"
            Dim vCmd As SqlClient.SqlCommand
            Dim vDataReader As SqlClient.SqlDataReader

            vCon.Open()
            vCmd = New SqlClient.SqlCommand(vSQL, vCon)
            vCmd.Parameters.AddWithValue("@CPFFor", If(parCPFFor, ""))
            vDataReader = vCmd.ExecuteReader

            While vDataReader.Read()
                For x As Integer = 0 To vDataReader.FieldCount - 1
                    ' ToString turns DBNull into "", so a NULL column gives "" while an unfilled
                    ' slot stays Nothing.
                    vArray(x) = vDataReader.Item(x).ToString
                Next
            End While

            vCon.Close()

        Catch ex As Exception

        End Try


        Return vArray

    End Function

    ''' <summary>
    ''' Checks Receita for a row whose column parColuna equals the trimmed text; because the column
    ''' name is concatenated, the caller picks which column to test. On a match it warns, clears the
    ''' field and refocuses it. The return is True in every path, so callers see the outcome only
    ''' through the cleared field.
    ''' </summary>
    Public Shared Function PesquisarReceita(ByVal parCampo As DevExpress.XtraEditors.TextEdit, ByVal parColuna As String) As Boolean

        Dim jaExiste As Boolean

        Try
            Dim vCon As New SqlClient.SqlConnection(StringDeConexao)
            jaExiste = False
            Dim vSQL As String = "Select * From Receita Where " & parColuna & " = @Valor"
            Dim vCmd As SqlClient.SqlCommand
            Dim vDataReader As SqlClient.SqlDataReader

            vCon.Open()
            vCmd = New SqlClient.SqlCommand(vSQL, vCon)
            vCmd.Parameters.AddWithValue("@Valor", parCampo.Text.Trim)
            vDataReader = vCmd.ExecuteReader

            While vDataReader.Read()
                jaExiste = True
                Exit While
            End While

            If jaExiste = True Then
                MsgBox("Código já cadastrado para outro Produto!", MsgBoxStyle.Information)
                parCampo.ResetText()
                parCampo.Focus()

            End If

            vCon.Close()

        Catch ex As Exception

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Lists base tables from INFORMATION_SCHEMA.TABLES, which excludes views, and compares each
    ''' TABLE_NAME with parTabela. The string = comparison is case-sensitive under the default
    ''' Option Compare Binary, so "produto" does not match "Produto". A query error shows a message
    ''' and returns False, the same result as a missing table.
    ''' </summary>
    Public Shared Function ExisteTabela(ByVal parTabela As String) As Boolean
        Dim dt As New DataTable
        Dim tabela As String

        tabela = "SELECT *" + _
                " FROM INFORMATION_SCHEMA.TABLES" + _
                " WHERE TABLE_TYPE = 'BASE TABLE'" + _
                " ORDER BY TABLE_TYPE"

        Try
            ' Given only a connection string, the adapter opens and closes its own connection
            ' inside Fill.
            Dim da As New SqlClient.SqlDataAdapter(tabela, StringDeConexao)
            da.Fill(dt)

            For Each linha As DataRow In dt.Rows

                If linha("TABLE_NAME").ToString = parTabela Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            MessageBox.Show("ERRO " & ex.Message, "Verifica tabela")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Behaves like PreencherOrdenado, but calls TesteConexao first and ignores its result, so the
    ''' fill is attempted either way. Returns True in every path.
    ''' </summary>
    Public Shared Function PreencherCombo(ByVal parTabela As String, ByVal parCombo As DevExpress.XtraEditors.ComboBoxEdit, ByVal parNivel As Integer, ByVal Ordem As String) As Boolean

        TesteConexao()

        Dim vCon As Object = New SqlClient.SqlConnection(StringDeConexao)

        Try
            vCon.Open()

            Dim vSQL As String = "SELECT * FROM " & parTabela & " order by " & Ordem

            Dim vcmd As New SqlClient.SqlCommand(vSQL, vCon)
            Dim vdr As SqlClient.SqlDataReader = vcmd.ExecuteReader


            While vdr.Read = True
                parCombo.Properties.Items.Add(vdr.Item(parNivel))
            End While

        Catch ex As Exception

        End Try

        'Fecha conexão com banco e Reader.
        vCon.Close()

        Return True

    End Function

    ''' <summary>
    ''' Performs the same fill as PreencherCombo, but uses OLE DB against the
    ''' My.Settings.MecanicaString connection. TesteConexao is still called and its result ignored.
    ''' </summary>
    Public Shared Function PreencherComboAccess(ByVal parTabela As String, ByVal parCombo As DevExpress.XtraEditors.ComboBoxEdit, ByVal parNivel As Integer, ByVal Ordem As String) As Boolean

        TesteConexao()

        Dim vCon As Object = New OleDb.OleDbConnection(My.Settings.MecanicaString)

        Try
            vCon.Open()

            Dim vSQL As String = "SELECT * FROM " & parTabela & " order by " & Ordem

            Dim vcmd As New OleDb.OleDbCommand(vSQL, vCon)
            Dim vdr As OleDb.OleDbDataReader = vcmd.ExecuteReader


            While vdr.Read = True
                parCombo.Properties.Items.Add(vdr.Item(parNivel))
            End While

        Catch ex As Exception

        End Try

        'Fecha conexão com banco e Reader.
        vCon.Close()

        Return True

    End Function

    ''' <summary>
    ''' A blank value passes; CPF validity is tried first, then CNPJ, each with its own clsValidar
    ''' instance. Only when both fail does it warn and return False. parCPF must not be Nothing,
    ''' because Trim is called on it.
    ''' </summary>
    Public Shared Function ValidaCPF(ByVal parCPF As String) As Boolean

        If parCPF.Trim = "" Then
            Return True
        End If

        'Verifica se é cpf
        Dim vCPF As New clsValidar
        vCPF.cpf = parCPF
        If vCPF.isCpfValido = True Then
            Return True
        End If

        'Verifica se é CNPJ
        Dim vCNPJ As New clsValidar
        vCNPJ.cnpj = parCPF
        If vCNPJ.isCnpjValido = True Then
            Return True
        End If

        MsgBox("CPF ou CNPJ Inválido!", MsgBoxStyle.Information)
        Return False

    End Function

    ''' <summary>
    ''' Performs the same fill as PreencherOrdenado2, but for a ComboBoxEdit, whose items sit under
    ''' Properties.
    ''' </summary>
    Public Shared Function PreencherOrdenado(ByVal parTabela As String, ByVal parCombo As DevExpress.XtraEditors.ComboBoxEdit, ByVal parNivel As Integer, ByVal Order As String) As Boolean

        Dim vCon As Object = New SqlClient.SqlConnection(StringDeConexao)
        Try
            vCon.Open()
            Dim vSQL As String = "SELECT * FROM " & parTabela & " order by " & Order
            Dim vcmd As New SqlClient.SqlCommand(vSQL, vCon)
            Dim vdr As SqlClient.SqlDataReader = vcmd.ExecuteReader

            While vdr.Read = True
                parCombo.Properties.Items.Add(vdr.Item(parNivel))
            End While


        Catch ex As Exception

        End Try

        vCon.Close()

        Return True

    End Function

    ''' <summary>
    ''' Performs the same fill as PreencherOrdenado, reading through OLE DB from the
    ''' My.Settings.MecanicaString connection.
    ''' </summary>
    Public Shared Function PreencherOrdenadoAccess(ByVal parTabela As String, ByVal parCombo As DevExpress.XtraEditors.ComboBoxEdit, ByVal parNivel As Integer, ByVal Order As String) As Boolean

        Dim vCon As New OleDb.OleDbConnection(My.Settings.MecanicaString)
        Try
            vCon.Open()
            Dim vSQL As String = "SELECT * FROM " & parTabela & " order by " & Order
            Dim vcmd As New OleDb.OleDbCommand(vSQL, vCon)
            Dim vdr As OleDb.OleDbDataReader = vcmd.ExecuteReader

            While vdr.Read = True
                parCombo.Properties.Items.Add(vdr.Item(parNivel))
            End While


        Catch ex As Exception

        End Try

        vCon.Close()

        Return True

    End Function

    ''' <summary>
    ''' Fills the combo with Grupo rows of the given Tipo, sorted by Nome, adding the value at
    ''' column index 1 of each row. Tipo is a parameter, and Nothing is sent as "".
    ''' </summary>
    Public Shared Function PreencherGrupoSetorCusto(ByVal parTipo As String, ByVal parCombo As DevExpress.XtraEditors.ComboBoxEdit) As Boolean

        Dim vCon As Object = New SqlClient.SqlConnection(StringDeConexao)
        Try
            vCon.Open()

            Dim vSQL As String = "SELECT * FROM Grupo where Tipo = @Tipo order by Nome"

            Dim vcmd As New SqlClient.SqlCommand(vSQL, vCon)
            vcmd.Parameters.AddWithValue("@Tipo", If(parTipo, ""))
            Dim vdr As SqlClient.SqlDataReader = vcmd.ExecuteReader


            While vdr.Read = True
                parCombo.Properties.Items.Add(vdr.Item(1))
            End While

        Catch ex As Exception

        End Try

        vCon.Close()

        Return True

    End Function

    Public Shared Function PreencherGrupoSetorCustoAccess(ByVal parTipo As String, ByVal parCombo As DevExpress.XtraEditors.ComboBoxEdit) As Boolean

        Dim vCon As New OleDb.OleDbConnection(My.Settings.MecanicaString)
        Try
            vCon.Open()

            ' OLE DB binds ? placeholders by position in the order parameters are added, so the
            ' name passed to AddWithValue does not matter here.
            Dim vSQL As String = "SELECT * FROM Grupo where Tipo = ? order by Nome"

            Dim vcmd As New OleDb.OleDbCommand(vSQL, vCon)
            vcmd.Parameters.AddWithValue("?", If(parTipo, ""))
            Dim vdr As OleDb.OleDbDataReader = vcmd.ExecuteReader


            While vdr.Read = True
                parCombo.Properties.Items.Add(vdr.Item(1))
            End While

        Catch ex As Exception

        End Try

        vCon.Close()

        Return True

    End Function

    ''' <summary>
    ''' Checks that a control's text is not blank. parComponente is Object, so text, tag and focus
    ''' are resolved at run time and must exist on the passed control. Tag supplies the field name:
    ''' Tag "Nome" yields "Campo Nome é obrigatório!". Whitespace-only text is cleared. If a
    ''' late-bound call throws, the function ends without Return and yields the default False.
    ''' </summary>
    Public Shared Function Validar(ByVal parComponente As Object) As Boolean

        Try

            If parComponente.text.trim = "" Then
                MsgBox("Campo " & parComponente.tag & " é obrigatório!", MsgBoxStyle.Information)
                parComponente.text = ""
                parComponente.focus()
                Return False

            End If

            Return True

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Runs a non-query statement on the main connection. If TesteConexao gives False it returns
    ''' the default False. On failure the message and the full SQL go to TelaErro; when that returns
    ''' True, the message is stored in MensagemDeErro and IniciaThread is called on a new instance.
    ''' The outcome then depends on the shared ComandoOK, which this method never sets.
    ''' </summary>
    Public Shared Function Atualizar(ByVal strSQL As String) As Boolean

        Try
            If TesteConexao() = False Then
                Exit Function
            End If

            ' SET DATEFORMAT dmy makes date literals read day before month. It is session-scoped
            ' and each call opens a new connection, so it is sent in the same batch as the
            ' statement every time.
            strSQL = "SET DATEFORMAT dmy " & strSQL

            Dim vCon As Object = New SqlClient.SqlConnection(StringDeConexao)

            vCon.Open()

            Dim vCommand As New SqlClient.SqlCommand(strSQL, vCon)
            vCommand.ExecuteNonQuery()
            vCommand.UpdatedRowSource = System.Data.UpdateRowSource.Both

            vCon.Close()

            Return True

        Catch ex As Exception

            If TelaErro(ex.Message, strSQL) = True Then
                MensagemDeErro = ex.Message
                Dim vFuncoes As New clsFuncoes
                vFuncoes.IniciaThread()
            End If

            If ComandoOK = True Then
                Return True
            Else
                Return False
            End If
        End Try

    End Function

    ''' <summary>
    ''' Follows the same flow and error handling as Atualizar, but through OLE DB, without the T-SQL
    ''' SET DATEFORMAT prefix.
    ''' </summary>
    Public Shared Function AtualizarAccess(ByVal strSQL As String) As Boolean

        Try
            If TesteConexao() = False Then
                Exit Function
            End If


            Dim vCon As Object = New OleDb.OleDbConnection(My.Settings.MecanicaString)

            vCon.Open()

            Dim vCommand As New OleDb.OleDbCommand(strSQL, vCon)
            vCommand.ExecuteNonQuery()
            vCommand.UpdatedRowSource = System.Data.UpdateRowSource.Both

            vCon.Close()

            Return True

        Catch ex As Exception

            If TelaErro(ex.Message, strSQL) = True Then
                MensagemDeErro = ex.Message
                Dim vFuncoes As New clsFuncoes
                vFuncoes.IniciaThread()
            End If

            If ComandoOK = True Then
                Return True
            Else
                Return False
            End If
        End Try

    End Function

    ''' <summary>
    ''' Runs the same steps as Atualizar, prefix and error path included.
    ''' </summary>
    Public Shared Function Excluir(ByVal strSQL As String) As Boolean

        Try

            If TesteConexao() = False Then
                Exit Function
            End If

            strSQL = "SET DATEFORMAT dmy " & strSQL

            Dim vCon As Object = New SqlClient.SqlConnection(StringDeConexao)

            vCon.Open()

            Dim vCommand As New SqlClient.SqlCommand(strSQL, vCon)
            vCommand.ExecuteNonQuery()
            vCommand.UpdatedRowSource = System.Data.UpdateRowSource.Both

            vCon.Close()

            Return True

        Catch ex As Exception

            If TelaErro(ex.Message, strSQL) = True Then
                MensagemDeErro = ex.Message
                Dim vFuncoes As New clsFuncoes
                vFuncoes.IniciaThread()
            End If

            If ComandoOK = True Then
                Return True
            Else
                Return False
            End If
        End Try

    End Function

    ''' <summary>
    ''' Exports a list's grid as in the product list: a cancelled dialog leaves the name empty and
    ''' nothing is exported; the extension is appended to the name typed.
    ''' </summary>
    Friend Shared Sub ExportarGrade(ByVal grade As DevExpress.XtraGrid.GridControl, ByVal salvar As SaveFileDialog, ByVal Extensao As String)
        ' Clearing the name lets a cancelled dialog show up as an empty FileName, since the dialog
        ' result itself is not read.
        salvar.FileName = ""
        salvar.ShowDialog()
        If salvar.FileName = "" Then Exit Sub
        ' Only these four exact strings write a file; for any other value no Case runs.
        Select Case Extensao
            Case ".rtf"
                ' Example: typing "vendas" with Extensao ".pdf" writes "vendas.pdf".
                grade.ExportToRtf(salvar.FileName & Extensao)
            Case ".xls"
                grade.ExportToXls(salvar.FileName & Extensao)
            Case ".pdf"
                grade.ExportToPdf(salvar.FileName & Extensao)
            Case ".html"
                grade.ExportToHtml(salvar.FileName & Extensao)
        End Select
        MsgBox("Exportação Concluída!", MsgBoxStyle.Information)
        If MsgBox("Deseja abrir o arquivo?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Process.Start on a file path opens it with the program the shell associates with its
            ' extension.
            Call System.Diagnostics.Process.Start(salvar.FileName & Extensao)
        End If
    End Sub

End Class
