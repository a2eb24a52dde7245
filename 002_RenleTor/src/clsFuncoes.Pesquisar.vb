Imports System.IO
Imports System.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Services
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports System.Net.Mail
Imports Nano
Imports CrystalDecisions
Imports System.Threading
Partial Public Class clsFuncoes

    Public Shared Function ExcluirAccess(ByVal strSQL As String) As Boolean
        ' Runs a statement against the OLE DB database. When TesteConexao fails, Exit Function
        ' returns the default False.
        Try
            If Not TesteConexao() Then Exit Function
            Using conn As New OleDb.OleDbConnection(My.Settings.MecanicaString)
                conn.open()
                Dim comando As New OleDb.OleDbCommand(strSQL, conn)
                comando.ExecuteNonQuery()
                comando.UpdatedRowSource = UpdateRowSource.Both
                conn.Close()
            End Using
            Return True
        Catch ex As Exception
            ' Errors go through TelaErro. If it returns True, the message is stored in
            ' MensagemDeErro and EnviarEmail is started on its own thread. The result is then
            ' taken from the shared ComandoOK.
            If TelaErro(ex.Message, strSQL) Then
                MensagemDeErro = ex.Message
                Dim Erro As New clsFuncoes
                Erro.IniciaThread()
            End If
            If ComandoOK Then
                Return True
            End If
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Callers create a separate clsFuncoes just to call this. The thread is not joined, so the
    ''' caller continues at once; a new Thread is a foreground thread by default, so it keeps the
    ''' process alive until it ends.
    ''' </summary>
    Sub IniciaThread()
        Dim Thread As New System.Threading.Thread(AddressOf EnviarEmail)
        Thread.Start()
    End Sub

    Public Shared Function Inserir(ByVal strSQL As String) As Boolean
        Try
            If Not TesteConexao() Then Exit Function
            ' Same date prefix as InserirImagem; the prefixed text is what TelaErro receives on
            ' failure.
            strSQL = "SET DATEFORMAT dmy " & strSQL

            Using conn As New SqlClient.SqlConnection(StringDeConexao)
                conn.open()
                Dim comando As New SqlCommand(strSQL, conn)
                comando.ExecuteNonQuery()
                comando.UpdatedRowSource = UpdateRowSource.Both
                conn.Close()
            End Using
            Return True
        Catch ex As Exception
            If TelaErro(ex.Message, strSQL) Then
                MensagemDeErro = ex.Message
                Dim Erro As New clsFuncoes
                Erro.IniciaThread()
            End If
            If ComandoOK Then
                Return True
            End If
            Return False
        End Try
    End Function
    Public Shared Function InserirAccess(ByVal strSQL As String) As Boolean
        Try
            ' The OLE DB version adds no date prefix to the statement.
            If Not TesteConexao() Then Exit Function

            Using conn As New OleDb.OleDbConnection(My.Settings.MecanicaString)
                conn.open()
                Dim comando As New OleDb.OleDbCommand(strSQL, conn)
                comando.ExecuteNonQuery()
                comando.UpdatedRowSource = UpdateRowSource.Both
                conn.Close()
            End Using
            Return True
        Catch ex As Exception
            If TelaErro(ex.Message, strSQL) Then
                MensagemDeErro = ex.Message
                Dim Erro As New clsFuncoes
                Erro.IniciaThread()
            End If
            If ComandoOK Then
                Return True
            End If
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns False when a client with the trimmed CPF/CNPJ already exists (after a warning and
    ''' clearing the field) and also on any error. It returns True only when the lookup finds no
    ''' match.
    ''' </summary>
    Public Shared Function PesquisarCliente(ByVal parCampo As DevExpress.XtraEditors.TextEdit) As Boolean

        Dim cn As SqlConnection
        Dim cmd As SqlCommand
        Dim dr As SqlDataReader
        Try
            cn = New SqlConnection(StringDeConexao)
            Dim comExistente As Boolean = False
            Dim CmdSql As String

            CmdSql = "Select * From Cliente Where CPF = @CPF"

            cn.Open()
            cmd = New SqlCommand(CmdSql, cn)
            cmd.Parameters.AddWithValue("@CPF", parCampo.Text.Trim)
            dr = cmd.ExecuteReader
            While dr.Read
                comExistente = True
                Exit While
            End While
            If comExistente = True Then
                MsgBox("Já existe um Cliente cadastrado com esse CPF/CNPJ!", MsgBoxStyle.Information)
                parCampo.ResetText()
                Return False
            End If
        Catch ex As Exception
            Return False
        Finally
            ' Finally closes the connection on every path, including the early Return False.
            If cn IsNot Nothing Then cn.Close()
        End Try

        Return True

    End Function
    Public Shared Function PesquisarClienteAccess(ByVal parCampo As DevExpress.XtraEditors.TextEdit) As Boolean
        Try
            ' Quotes in the typed value are doubled so it stays inside the literal; for example,
            ' a'b becomes a''b.
            Dim Dt As DataTable = CarregarDataTable("SELECT Codigo FROM Cliente where CPF = '" & parCampo.Text.Trim.Replace("'", "''") & "'")
            Dim comExistente As Boolean
            If Dt.Rows.Count > 0 Then
                comExistente = True
            End If
            If comExistente = True Then
                MsgBox("Já existe um Cliente cadastrado com esse CPF/CNPJ!", MsgBoxStyle.Information)
                parCampo.ResetText()
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' An empty field passes without a query. NanoBanco "0" selects SQL Server, and any other value
    ''' the OLE DB database. Both paths return True even on a duplicate or an error, so a duplicate
    ''' shows only as the message, the cleared field and the focus.
    ''' </summary>
    Public Shared Function PesquisarFornecedor(ByVal parCampo As DevExpress.XtraEditors.TextEdit) As Boolean
        If parCampo.Text.Trim = "" Then

            Return True
        End If
        If NanoBanco = "0" Then
            Dim cn As SqlConnection
            Dim cmd As SqlCommand
            Dim dr As SqlDataReader
            Try
                cn = New SqlConnection(StringDeConexao)
                Dim comExistente As Boolean = False
                Dim CmdSql As String

                CmdSql = "Select * From Fornecedor Where CPF = @CPF"

                cn.Open()
                cmd = New SqlCommand(CmdSql, cn)
                cmd.Parameters.AddWithValue("@CPF", parCampo.Text.Trim)
                dr = cmd.ExecuteReader
                While dr.Read
                    comExistente = True
                    Exit While
                End While
                If comExistente = True Then
                    MsgBox("Já existe um Fornecedor cadastrado com esse CPF/CNPJ!", MsgBoxStyle.Information)
                    parCampo.ResetText()
                    parCampo.Focus()
                End If
                cn.Close()
            Catch ex As Exception

            End Try

            Return True
        Else
            Dim cn As System.Data.OleDb.OleDbConnection
            Dim cmd As System.Data.OleDb.OleDbCommand
            Dim dr As System.Data.OleDb.OleDbDataReader
            Try
                cn = New System.Data.OleDb.OleDbConnection(My.Settings.MecanicaString)
                Dim comExistente As Boolean = False
                Dim CmdSql As String

                CmdSql = "Select * From Fornecedor Where CPF = ?"

                cn.Open()
                cmd = New System.Data.OleDb.OleDbCommand(CmdSql, cn)
                ' OLE DB uses the positional ? placeholder, so the name given to the parameter
                ' here has no effect.
                cmd.Parameters.AddWithValue("?", parCampo.Text.Trim)
                dr = cmd.ExecuteReader
                While dr.Read
                    comExistente = True
                    Exit While
                End While
                If comExistente = True Then
                    MsgBox("Já existe um Fornecedor cadastrado com esse CPF/CNPJ!", MsgBoxStyle.Information)
                    parCampo.ResetText()
                    parCampo.Focus()
                End If
                cn.Close()
            Catch ex As Exception

            End Try

            Return True
        End If

    End Function

    ''' <summary>
    ''' parColuna is inserted into the query as a column name, while the value is passed as a
    ''' parameter. The result is always True; a duplicate shows only as the message, the cleared
    ''' text and the focus, and errors are swallowed.
    ''' </summary>
    Public Shared Function PesquisarProduto(ByVal parCampo As DevExpress.XtraEditors.TextEdit, ByVal parColuna As String) As Boolean

        Dim cn As SqlConnection
        Dim cmd As SqlCommand
        Dim dr As SqlDataReader
        Try
            cn = New SqlConnection(StringDeConexao)
            Dim comExistente As Boolean = False
            Dim CmdSql As String

            CmdSql = "Select * From Produto Where " & parColuna & " = @Valor"

            cn.Open()
            cmd = New SqlCommand(CmdSql, cn)
            cmd.Parameters.AddWithValue("@Valor", parCampo.Text.Trim)
            dr = cmd.ExecuteReader
            While dr.Read
                comExistente = True
                Exit While
            End While
            If comExistente = True Then
                MsgBox("Código já cadastrado para outro Produto!", MsgBoxStyle.Information)
                parCampo.ResetText()
                parCampo.Focus()
            End If
            cn.Close()
        Catch ex As Exception

        End Try

        Return True

    End Function
    ''' <summary>
    ''' Same logic as PesquisarProduto, run against the OLE DB database with a positional ?
    ''' placeholder.
    ''' </summary>
    Public Shared Function PesquisarProdutoAccess(ByVal parCampo As DevExpress.XtraEditors.TextEdit, ByVal parColuna As String) As Boolean

        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Try
            cn = New OleDb.OleDbConnection(My.Settings.MecanicaString)
            Dim comExistente As Boolean = False
            Dim CmdSql As String

            CmdSql = "Select * From Produto Where " & parColuna & " = ?"

            cn.Open()
            cmd = New OleDb.OleDbCommand(CmdSql, cn)
            cmd.Parameters.AddWithValue("?", parCampo.Text.Trim)
            dr = cmd.ExecuteReader
            While dr.Read
                comExistente = True
                Exit While
            End While
            If comExistente = True Then
                MsgBox("Código já cadastrado para outro Produto!", MsgBoxStyle.Information)
                parCampo.ResetText()
                parCampo.Focus()
            End If
            cn.Close()
        Catch ex As Exception

        End Try

        Return True

    End Function

    ''' <summary>
    ''' The meaning is inverted here: True when the login is already taken (field cleared and
    ''' focused), False when it is free. An error also gives False, since it leaves comExistente
    ''' False.
    ''' </summary>
    Public Shared Function PesquisarUsuario(ByVal parCampo As DevExpress.XtraEditors.TextEdit) As Boolean
        Dim cmd As SqlCommand
        Dim cn As SqlConnection
        cn = New SqlConnection(StringDeConexao)
        Dim comExistente As Boolean = False
        Dim dr As SqlDataReader
        Dim CmdSql As String
        Try
            CmdSql = "Select * From Usuario Where Login = @Login"

            cn.Open()
            cmd = New SqlCommand(CmdSql, cn)
            cmd.Parameters.AddWithValue("@Login", parCampo.Text.Trim)
            dr = cmd.ExecuteReader
            While dr.Read
                comExistente = True
                Exit While
            End While
            cn.Close()
        Catch ex As Exception

        End Try
        If comExistente = True Then
            MsgBox("Login já cadastrado para outro Usuário!", MsgBoxStyle.Information)
            parCampo.ResetText()
            parCampo.Focus()
            Return True
        End If

        Return False

    End Function
    ''' <summary>
    ''' Checks the trimmed login and password against Usuario and, on the first match, loads the
    ''' session into shared fields. A failed connection test exits with the default False.
    ''' </summary>
    Public Shared Function ValidarUsuario(ByVal parLogin As TextBox, ByVal parSenha As TextBox) As Boolean
        If Not TesteConexao() Then Exit Function
        Dim ValidaLogin As Boolean
        ValidaLogin = False

        If NanoBanco = "0" Then
            Dim cn As SqlConnection
            Dim cmd As SqlCommand
            Dim dr As SqlDataReader
            Dim CmdSql As String
            Dim dt As DataTable
            cn = New SqlConnection(StringDeConexao)
            Try
                CmdSql = "Select * From Usuario Where Login = @Login and Senha = @Senha"

                cn.Open()
                cmd = New SqlCommand(CmdSql, cn)
                cmd.Parameters.AddWithValue("@Login", parLogin.Text.Trim)
                cmd.Parameters.AddWithValue("@Senha", parSenha.Text.Trim)
                dr = cmd.ExecuteReader
                While dr.Read
                    ' Several columns are read by position (0 code, 1 login, 3 level, 4 password,
                    ' 8 skin), so this depends on the column order of Usuario; a reordered table
                    ' would shift these values.
                    CodUser = dr.Item(0)
                    Login = dr.Item(1)
                    UserNano = dr.Item("Nome").ToString
                    Nivel = dr.Item(3).ToString
                    Senha = dr.Item(4).ToString
                    CodConfig = dr.Item("CodConfig").ToString
                    ' An empty skin column leaves SkinDoUsuario at whatever value it held before.
                    If dr.Item(8).ToString <> "" Then
                        SkinDoUsuario = dr.Item(8).ToString
                    End If
                    ' Only the SQL Server branch looks up DescricaoEmpresa, in Config by the
                    ' user's CodConfig; the OLE DB branch leaves it unchanged.
                    dt = CarregarDataTable("Select Descricao from Config where Codigo =" & CodConfig)
                    If dt.Rows.Count > 0 Then
                        DescricaoEmpresa = dt.Rows(0).Item("Descricao").ToString.Trim
                    End If
                    ' Master is set only when the trimmed level is exactly "MASTER"; this method
                    ' does not set it back to False.
                    If Nivel.Trim = "MASTER" Then
                        Master = True
                    End If

                    ValidaLogin = True
                    Exit While
                End While

                cn.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                ' The Finally block runs after this Return, so the connection is also closed on
                ' errors.
                Return False
            Finally
                cn.Close()
            End Try
        Else
            Dim cn As System.Data.OleDb.OleDbConnection
            Dim cmd As System.Data.OleDb.OleDbCommand
            Dim dr As System.Data.OleDb.OleDbDataReader
            Dim CmdSql As String
            cn = New System.Data.OleDb.OleDbConnection(My.Settings.MecanicaString)
            Try
                CmdSql = "Select * From Usuario Where Login = ? and Senha = ?"

                cn.Open()
                cmd = New System.Data.OleDb.OleDbCommand(CmdSql, cn)
                cmd.Parameters.AddWithValue("?", parLogin.Text.Trim)
                cmd.Parameters.AddWithValue("?", parSenha.Text.Trim)
                dr = cmd.ExecuteReader
                While dr.Read
                    CodUser = dr.Item(0)
                    Login = dr.Item(1)
                    UserNano = dr.Item("Nome").ToString
                    Nivel = dr.Item(3).ToString
                    Senha = dr.Item(4).ToString
                    CodConfig = dr.Item("CodConfig").ToString
                    If dr.Item(8).ToString <> "" Then
                        SkinDoUsuario = dr.Item(8).ToString
                    End If
                    If Nivel.Trim = "MASTER" Then
                        Master = True
                    End If

                    ValidaLogin = True
                    Exit While
                End While

                cn.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Return False
            Finally
                cn.Close()
            End Try
        End If



        ' When no row matched, the password box is cleared and focus returns to the login box.
        If Not ValidaLogin Then
            MsgBox("Usuário ou Senha Inválido!", MsgBoxStyle.Information)
            parSenha.ResetText()
            parLogin.Focus()
            Return False
        End If
        Return True

    End Function
    ''' <summary>
    ''' The next code is MAX of parChave plus one, filtered by CodConfig unless parCodConfig is 0.
    ''' On an empty table MAX returns NULL, which becomes "", and Val("") is 0, so the first code is
    ''' "1". A maximum of 41 gives "42". Errors are swallowed and also yield "1".
    ''' </summary>
    Public Shared Function GerarCodigo(ByVal parTabela As String, ByVal parChave As String, ByVal parCodConfig As Integer) As String

        Dim CmdSql As String = ""
        Dim CodigoRet As String = ""

        Try
            If parCodConfig = 0 Then
                CmdSql = "Select max(" + parChave + ") as " + parChave + " From " + parTabela
            Else
                CmdSql = "Select max(" + parChave + ") as " + parChave + " From " + parTabela + " where CodConfig =" & parCodConfig
            End If



            Dim Dt As DataTable = CarregarDataTable(CmdSql)
            If Dt.Rows.Count > 0 Then
                CodigoRet = Dt.Rows(0).Item(parChave).ToString
            End If


        Catch ex As Exception

        End Try


        Return CStr(Val(CodigoRet) + 1)
    End Function
    Public Shared Function GerarCodigoCce(ByVal parCodEmitente As Integer) As String
        Dim CmdSql As String = ""
        Dim CodigoRet As String = ""

        Try
            ' Numbering is counted per emitter and per the shared StatusEmitente; an empty result
            ' or an error gives "1", as in GerarCodigo.
            CmdSql = "Select max(Codigo) as Codigo From CCe where CodEmitente =" & parCodEmitente & " and StatusEmitente = '" + StatusEmitente & "'"
            Dim Dt As DataTable = CarregarDataTable(CmdSql)
            If Dt.Rows.Count > 0 Then CodigoRet = Dt.Rows(0).Item("Codigo").ToString


        Catch ex As Exception

        End Try

        Return CStr(Val(CodigoRet) + 1)
    End Function
    Public Shared Function GerarCodigoInutilizacao(ByVal parCodEmitente As Integer) As String
        Dim CmdSql As String = ""
        Dim CodigoRet As String = ""

        Try
            ' Same numbering scheme as GerarCodigoCce, applied to the Inutilizacao table.
            CmdSql = "Select max(Codigo) as Codigo From Inutilizacao where CodEmitente =" & parCodEmitente & " and StatusEmitente = '" + StatusEmitente & "'"
            Dim Dt As DataTable = CarregarDataTable(CmdSql)
            If Dt.Rows.Count > 0 Then CodigoRet = Dt.Rows(0).Item("Codigo").ToString


        Catch ex As Exception

        End Try

        Return CStr(Val(CodigoRet) + 1)
    End Function
    Public Shared Function GerarCodigoOrdens(ByVal parTabela As String, ByVal parCodEmitente As String) As String
        Dim CmdSql As String = ""
        Dim CodigoRet As String = ""

        Try
            ' Numbering is counted per Tabela, emitter and status, with quotes doubled in the text
            ' values. CLng throws on a non-numeric parCodEmitente, and the empty Catch turns that
            ' into the result "1".
            CmdSql = "Select max(Cod) as Cod From Ordens where Tabela ='" & parTabela.Replace("'", "''") & "' and CodEmitente = " & CLng(parCodEmitente).ToString() & " and StatusEmitente = '" + StatusEmitente.Replace("'", "''") & "'"
            Dim Dt As DataTable = CarregarDataTable(CmdSql)
            If Dt.Rows.Count > 0 Then CodigoRet = Dt.Rows(0).Item("Cod").ToString


        Catch ex As Exception

        End Try

        Return CStr(Val(CodigoRet) + 1)
    End Function


    Public Shared Function Preco(ByVal parCampo As DevExpress.XtraEditors.TextEdit) As Boolean

        ' An empty field exits with the default False and shows no message.
        If parCampo.Text.Trim = "" Then
            Exit Function
        End If

        Try
            ' Dots become commas before CDbl, which parses with the current culture, so this
            ' relies on a comma decimal separator: "12.5" becomes "12,5" and is shown as "12,50".
            ' Text that does not convert shows a warning, clears the field and returns False.
            parCampo.Text = CDbl(parCampo.Text.Trim.Replace(".", ",")).ToString("0.00")

            Return True

        Catch ex As Exception
            MsgBox("Caracter digitado não é permitido para este campo!", MsgBoxStyle.Exclamation)
            parCampo.ResetText()
            parCampo.Focus()
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Returns "" when the file is missing, showing a message only if parMsg is True. StreamReader
    ''' without an encoding reads UTF-8 and detects a byte order mark, unlike LerArquivoDuplicata,
    ''' which uses Encoding.Default.
    ''' </summary>
    Public Shared Function LerArquivo(ByVal parCaminhoArquivo As String, ByVal parMsg As Boolean) As String
        Dim ConteudoDoArquivo As String = ""
        If File.Exists(parCaminhoArquivo) Then

            Dim sr As StreamReader = New StreamReader(parCaminhoArquivo)
            ConteudoDoArquivo = sr.ReadToEnd()
            sr.Close()
        Else
            If parMsg Then
                MessageBox.Show("Arquivo " + parCaminhoArquivo + " não existe")
            End If
        End If
        Return ConteudoDoArquivo
    End Function
    Public Shared Function LerArquivoDuplicata() As Array
        Dim ConteudoDoArquivoSplit As Array = Nothing
        Dim nomeArq As String = "C:\NANO\Duplicata.txt"

        If File.Exists(nomeArq) Then
            Dim arq As StreamReader = New StreamReader(nomeArq, Encoding.Default)
            Dim ConteudoDoArquivo As String = arq.ReadToEnd()
            ' Splits on '|', so "A|B|" gives three items, the last one empty. The result is
            ' Nothing when the file is missing, so callers must check it before indexing.
            ConteudoDoArquivoSplit = Split(ConteudoDoArquivo, "|", , CompareMethod.Binary)

            arq.Close()
        Else
            MessageBox.Show("Arquivo não existe")
        End If
        Return ConteudoDoArquivoSplit
    End Function
    Public Shared Function CarregarPedido(ByVal parTabela As String, ByVal parCampo As String, ByVal parChavePrim As String, ByVal parGrid As GridControl) As Boolean

        Dim cn As New SqlConnection(StringDeConexao)

        Dim adp As New SqlDataAdapter("Select * From " & parTabela & " Where " & parCampo & "= @Chave", cn)
        ' If(parChavePrim, "") substitutes an empty string for Nothing so the parameter always
        ' carries a value; the table and field names are inserted into the text as they are.
        adp.SelectCommand.Parameters.AddWithValue("@Chave", If(parChavePrim, ""))
        Dim dt As New DataTable
        ' There is no connection test and no Try: Fill opens and closes the connection itself, and
        ' errors reach the caller.
        adp.Fill(dt)
        parGrid.DataSource = dt.DefaultView
        Return True

    End Function
    Public Shared Function CarregarDados(ByVal parCmdSql As String, ByVal parGrid As GridControl) As Boolean
        If Not TesteConexao() Then Exit Function
        Dim cn As New SqlConnection(StringDeConexao)
        ' Same date prefix as in Inserir, so date literals in the query are read as
        ' day/month/year.
        parCmdSql = "SET DATEFORMAT dmy " & parCmdSql
        Dim adp As New SqlDataAdapter(parCmdSql, cn)
        Dim dt As New DataTable
        Try
            adp.Fill(dt)
            parGrid.DataSource = dt.DefaultView
        Catch ex As Exception
            If TelaErro(ex.Message, parCmdSql) Then
                MensagemDeErro = ex.Message
                Dim Erro As New clsFuncoes
                Erro.IniciaThread()
            Else
                ' When TelaErro returns False and the shared NovoComandoSQL is not empty, that
                ' replacement query is run and bound to the grid instead. It runs without the date
                ' prefix and outside any Try.
                If NovoComandoSQL <> vbNullString Then
                    adp = New SqlDataAdapter(NovoComandoSQL, cn)
                    dt = New DataTable
                    adp.Fill(dt)
                    parGrid.DataSource = dt.DefaultView
                End If
            End If
        End Try


        ' Returns True after a handled error as well; False comes only from a failed connection
        ' test.
        Return True
    End Function
    Public Shared Function CarregarDadosAccess(ByVal parCmdSql As String, ByVal parGrid As GridControl) As Boolean
        If Not TesteConexao() Then Exit Function
        Dim cn As New OleDb.OleDbConnection(My.Settings.MecanicaString)

        ' Same flow as CarregarDados, run against the OLE DB database without the date prefix.
        Dim adp As New OleDb.OleDbDataAdapter(parCmdSql, cn)
        Dim dt As New DataTable
        Try
            adp.Fill(dt)
            parGrid.DataSource = dt.DefaultView
        Catch ex As Exception
            If TelaErro(ex.Message, parCmdSql) Then
                MensagemDeErro = ex.Message
                Dim Erro As New clsFuncoes
                Erro.IniciaThread()
            Else
                If NovoComandoSQL <> vbNullString Then
                    adp = New OleDb.OleDbDataAdapter(NovoComandoSQL, cn)
                    dt = New DataTable
                    adp.Fill(dt)
                    parGrid.DataSource = dt.DefaultView
                End If
            End If
        End Try


        Return True
    End Function

End Class
