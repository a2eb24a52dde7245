Imports System.Data.SqlClient
Imports System.IO
Imports System.Text


Partial Public Class clsFuncoes

    'PROCEDIMENTO DE FORMATAR CPF / CNPJ
    Public Shared Function FormatarDocumento(ByVal parDocumento As Object, ByVal parTipoDocumento As String) As Object


        ' Called as the user types into a DevExpress text editor passed late-bound, so the object
        ' must have Properties.MaxLength, Text and SelectionStart. When the text reaches the
        ' length just before a separator, the separator is appended and the caret is moved past
        ' it. Any parTipoDocumento other than "Cnpj" or "Cpf" leaves the editor unchanged.
        Select Case parTipoDocumento

            Case "Cnpj"
                ' 18 is the full masked CNPJ length: 14 digits plus two dots, a slash and a dash,
                ' giving the shape 00.000.000/0000-00.
                parDocumento.Properties.MaxLength = 18

                'ESTE TRECHO PERMITE QUE POSSA DIGITAR COM PONTUAÇÃo NA HORA DE SALVAR E NA HORA DE CONSULTAR O BANCO SEM PONTUAÇÃo, CORRIGINDO O BUG DA MASCARA NO DEVEXPRESS
                If parDocumento.Text.Length = 2 Then
                    ' A dot goes after two digits. Three more digits bring the length to 6 (dot),
                    ' three more to 10 (slash) and four more to 15 (dash), leaving two check
                    ' digits. If the text is shortened back to one of these lengths, the separator
                    ' is appended again on the next call.
                    parDocumento.Text = parDocumento.Text & "."
                    ' SelectionStart is set to the new length so typing continues after the
                    ' separator instead of before it.
                    parDocumento.SelectionStart = 3
                ElseIf parDocumento.Text.Length = 6 Then
                    parDocumento.Text = parDocumento.Text & "."
                    parDocumento.SelectionStart = 7
                ElseIf parDocumento.Text.Length = 10 Then
                    parDocumento.Text = parDocumento.Text & "/"
                    parDocumento.SelectionStart = 11
                ElseIf parDocumento.Text.Length = 15 Then
                    parDocumento.Text = parDocumento.Text & "-"
                    parDocumento.SelectionStart = 16

                End If

            Case "Cpf"

                ' 14 is the masked CPF length: 11 digits plus two dots and a dash, giving the
                ' shape 000.000.000-00.
                parDocumento.Properties.MaxLength = 14

                If parDocumento.Text.Length = 3 Then
                    ' Dots follow the third and sixth digits (lengths 3 and 7), and the dash
                    ' follows the ninth (length 11).
                    parDocumento.Text = parDocumento.Text & "."
                    parDocumento.SelectionStart = 4
                ElseIf parDocumento.Text.Length = 7 Then
                    parDocumento.Text = parDocumento.Text & "."
                    parDocumento.SelectionStart = 8
                ElseIf parDocumento.Text.Length = 11 Then
                    parDocumento.Text = parDocumento.Text & "-"
                    parDocumento.SelectionStart = 12
                End If
        End Select


        ' The same editor object is returned, already changed in place, so callers can ignore the
        ' return value.
        Return parDocumento

    End Function

    'PROCEDIMENTO DE FORMATAR O CEP
    Public Shared Function FormatarCep(ByVal parCep As Object) As Object

        ' Builds the CEP shape 00.000-000 one keystroke at a time: a dot after two digits and a
        ' dash after three more (length 6). Unlike FormatarDocumento, no MaxLength is set here.
        Select Case parCep.Text.Length

            Case 2
                parCep.Text = parCep.Text & "."
                parCep.SelectionStart = 3

            Case 6
                parCep.Text = parCep.Text & "-"
                parCep.SelectionStart = 7

        End Select

        Return parCep

    End Function

    'PROCEDIMENTO DE PESQUISAR NO BANCO DE DADOS SE EXISTE O DADO
    Public Shared Function Existe(ByVal parColuna As String, ByVal parTabela As String, ByVal parChave As String, ByVal parParametro As String, ByVal parNumerico As Boolean) As Boolean

        ' Return Nothing in a Boolean function yields False, so a failed connection test reads the
        ' same as "not found".
        If TesteConexao() = False Then Return Nothing

        Using ConexaoSql As New SqlConnection(StringDeConexao)

        ' parColuna, parTabela and parChave are inserted into the text as they are, so they must
        ' be valid identifiers. Only the compared value goes in as a parameter or as a checked
        ' literal.
        Dim strCommand As String = ""

        'SE O VALOR FOR NUMERICO O PARAMETRO FICA SEM AS ASPAS
        If parNumerico = False Then
            strCommand = "SELECT " & parColuna & " FROM " & parTabela & " where " & parChave & " = @parParametro"
        Else
            ' Numeric keys are inserted as a literal produced by LiteralNumerico, which throws
            ' ArgumentException for non-numbers before the connection opens. For example, "42"
            ' gives "... where Codigo = 42".
            strCommand = "SELECT " & parColuna & " FROM " & parTabela & " where " & parChave & " = " & LiteralNumerico(parParametro)

        End If

        ConexaoSql.Open()

        Dim cmmSelect As New SqlCommand(strCommand, ConexaoSql)
        ' The parameter is added only in the text case, which is the only query form that contains
        ' @parParametro.
        If parNumerico = False Then cmmSelect.Parameters.AddWithValue("@parParametro", parParametro)
        Dim reader As SqlDataReader = cmmSelect.ExecuteReader()
        Dim bolExiste As Boolean = False

        ' Only the existence of a first row matters; the loop exits after one Read, so the
        ' selected column's value is never used.
        While reader.Read()

            bolExiste = True

            Exit While

        End While

        ConexaoSql.Close()

        Existe = bolExiste
        End Using

    End Function

    'PROCEDIMENTO DE PESQUISAR NO BANCO DE DADOS SE EXISTE O DADO
    Public Shared Function ExisteAccess(ByVal parColuna As String, ByVal parTabela As String, ByVal parChave As String, ByVal parParametro As String, ByVal parNumerico As Boolean) As Boolean

        ' The same TesteConexao gate as in Existe is applied before the OLE DB connection from
        ' My.Settings.MecanicaString is used.
        If TesteConexao() = False Then Return Nothing

        Using ConexaoBanco As New OleDb.OleDbConnection(My.Settings.MecanicaString)

        Dim strCommand As String = ""

        'SE O VALOR FOR NUMERICO O PARAMETRO FICA SEM AS ASPAS
        If parNumerico = False Then
            strCommand = "SELECT " & parColuna & " FROM " & parTabela & " where " & parChave & " = @parParametro"
        Else
            strCommand = "SELECT " & parColuna & " FROM " & parTabela & " where " & parChave & " = " & LiteralNumerico(parParametro)

        End If

        ConexaoBanco.Open()

        Dim cmmSelect As New OleDb.OleDbCommand(strCommand, ConexaoBanco)
        ' OLE DB binds parameters by position, so this single value fills the one placeholder
        ' whatever its name.
        If parNumerico = False Then cmmSelect.Parameters.AddWithValue("@parParametro", parParametro)
        Dim reader As OleDb.OleDbDataReader = cmmSelect.ExecuteReader()
        Dim bolExiste As Boolean = False

        While reader.Read()

            bolExiste = True

            Exit While

        End While

        ConexaoBanco.Close()

        ExisteAccess = bolExiste
        End Using

    End Function

    'CONVERTE O VALOR PARA UM LITERAL NUMERICO VALIDO NO COMANDO SQL
    Private Shared Function LiteralNumerico(ByVal parValor As String) As String

        Dim decValor As Decimal

        ' NumberStyles.Float with the invariant culture accepts a sign, a dot as the decimal point
        ' and an exponent, but no thousands separators. So "1,5" is rejected, "1.50" becomes
        ' "1.50" and "1e3" becomes "1000".
        If Not Decimal.TryParse(parValor, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, decValor) Then
            Throw New ArgumentException("Valor numérico inválido.", "parParametro")
        End If

        ' Formatting with the invariant culture keeps a dot as the decimal separator whatever the
        ' machine's regional settings, which the SQL text needs.
        Return decValor.ToString(System.Globalization.CultureInfo.InvariantCulture)

    End Function

    'PROCEDIMENTO DE SALVAR UM ARQUIVO
    Public Shared Function ExcreveArquivo(ByVal parPath As String, ByVal parTexto As String) As Boolean

        ' FileMode.Create replaces any existing file at parPath. Any failure, such as a bad path
        ' or denied access, is shown in a message box and returned as False instead of being
        ' thrown.
        Try
            Using streamWriter As New StreamWriter(New FileStream(parPath, FileMode.Create), Encoding.Default)   'CRIA o novo arquivo abrindo para escrita com a codificação ANSI

            streamWriter.Write(parTexto)    'ESCREVE O TEXTO
            streamWriter.Close()            'FECHA O ARQUIVO
            End Using
            Return True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            Return False

        End Try

    End Function

    'PROCEDIMENTO DE CODIFICAR SENHA USANDO BASE64
    Public Shared Function Encryp(ByVal parTexto As String)

        ' ASCII encoding turns characters outside ASCII into '?' before the Base64 step, so
        ' Decrypt gives those back as '?'. For example, "abc" encodes to "YWJj".
        Dim b() As Byte = System.Text.Encoding.ASCII.GetBytes(parTexto)
        Dim strEncode As String = Convert.ToBase64String(b)

        Return strEncode

    End Function

    'PROCEDIMENTO DE DECODIFICAR SENHA USANDO BASE64
    Public Shared Function Decrypt(ByVal parTexto As String)

        ' Convert.FromBase64String throws FormatException on text that is not valid Base64, and
        ' there is no Catch here.
        Dim b() As Byte = Convert.FromBase64String(parTexto)
        Dim strDecode As String = System.Text.Encoding.ASCII.GetString(b)

        Return strDecode

    End Function


    'PROCEDIMENTO PARA PEDIR A SENHA PARA ALGUM PROCEDIMENTO
    Public Shared Function SenhaEstaOK() As Boolean

        Dim telaSenhaExcluir As New frmSenhaExcluir

        ' The shared flag is reset before the modal dialog opens. The result is True only if code
        ' running while frmSenhaExcluir is shown sets bolSenhaOK, so a value left by an earlier
        ' call cannot carry over.
        bolSenhaOK = False

        telaSenhaExcluir.ShowDialog()

        SenhaEstaOK = bolSenhaOK

    End Function

    'PROCEDIMENTO PARA VERIFICAR SE A IMPRESSORA ESTÁ CONECTADA E LIGADA
    Public Shared Function ImpressoraOK() As Boolean

        Dim iRetorno As Int16

        Try
            ' The product is selected before the status call; the return code of this first call
            ' is overwritten and never checked.
            iRetorno = DarumaFramework.eDefinirProduto_Daruma("DUAL")
            iRetorno = DarumaFramework.rStatusImpressora_DUAL_DarumaFramework()

            ' iRetorno is an Int16 compared with string cases, which VB converts. Only status 1
            ' counts as ready; every other code, listed or not, shows a message and returns False.
            Select Case iRetorno

                Case "0"
                    MsgBox("Impressora desligada!", MsgBoxStyle.Information)
                    Return False

                Case "1"
                    Return True

                Case "-27"
                    MsgBox("Erro generico", MsgBoxStyle.Information)
                    Return False

                Case "-50"
                    MsgBox("Impressora OFFLINE!", MsgBoxStyle.Information)
                    Return False

                Case "-51"
                    MsgBox("Impressora sem papel!", MsgBoxStyle.Information)
                    Return False

                Case "-52"
                    MsgBox("Impressora inicializando!", MsgBoxStyle.Information)
                    Return False

                Case Else
                    MsgBox("Retorno inesperado da impressora!", MsgBoxStyle.Information)
                    Return False

            End Select

        Catch ex As Exception

            ' After an exception the function reaches End Function without a Return, so it yields
            ' the Boolean default False.
            MsgBox(ex.Message, MsgBoxStyle.Information)

        End Try

    End Function

    'PROCEDIMENTO PARA INSERIR A IMAGEM NO BANCO DE DADOS
    Public Shared Function InserirImagem(ByVal strSQL As String, ByVal parImagem As Byte()) As Boolean

        Try

            ' A failed connection test returns False here, without reaching the error handling
            ' below.
            If TesteConexao() = False Then Return Nothing

            ' SET DATEFORMAT dmy makes SQL Server read date literals in strSQL as day/month/year
            ' instead of month/day.
            strSQL = "SET DATEFORMAT dmy " & strSQL
            Using objcon As New System.Data.SqlClient.SqlConnection(StringDeConexao)
            objcon.open()
            Dim cm As New SqlCommand(strSQL, objcon)
            ' strSQL must contain an @Img placeholder; the byte array is sent as an image-typed
            ' parameter instead of being written into the text.
            cm.Parameters.Add("@Img", SqlDbType.Image).Value = parImagem
            cm.ExecuteNonQuery()
            cm.UpdatedRowSource = UpdateRowSource.Both
            objcon.close()
            End Using

            Return True
        Catch ex As Exception

            ' TelaErro receives the message and the prefixed SQL. When it returns True, the
            ' message is stored in the shared MensagemDeErro and IniciaThread starts EnviarEmail
            ' on a separate thread.
            If TelaErro(ex.Message, strSQL) = True Then
                MensagemDeErro = ex.Message
                Dim objTeste As New clsFuncoes
                objTeste.IniciaThread()
            End If

            ' The final result comes from the shared ComandoOK, so the value it holds after
            ' TelaErro returns decides whether the caller sees success.
            If ComandoOK = True Then
                Return True
            Else
                Return False
            End If

        End Try

    End Function

    'PROCEDIMENTO PARA INSERIR A IMAGEM NO BANCO DE DADOS ACCESS
    Public Shared Function InserirImagemAccess(ByVal strSQL As String, ByVal parImagem As Byte()) As Boolean

        Try

            ' Unlike InserirImagem, there is no connection test and no date prefix; the @Img
            ' parameter is matched to its placeholder by position under OLE DB.
            Using objcon As New System.Data.OleDb.OleDbConnection(My.Settings.MecanicaString)
            objcon.open()
            Dim cm As New OleDb.OleDbCommand(strSQL, objcon)
            cm.Parameters.Add("@Img", OleDb.OleDbType.Binary).Value = parImagem
            cm.ExecuteNonQuery()
            cm.UpdatedRowSource = UpdateRowSource.Both
            objcon.close()
            End Using

            Return True
        Catch ex As Exception

            If TelaErro(ex.Message, strSQL) = True Then
                MensagemDeErro = ex.Message
                Dim objTeste As New clsFuncoes
                objTeste.IniciaThread()
            End If

            If ComandoOK = True Then
                Return True
            Else
                Return False
            End If

        End Try

    End Function

    'CARREGAR UM EDIT
    Public Shared Function CarregarDadosLue2(ByVal parCmdSql As String, ByVal parLue As Object) As Boolean

        ' Same gate as Existe: a failed connection test returns False.
        If TesteConexao() = False Then Return Nothing

        Dim ConexaoSql As New SqlConnection(StringDeConexao)

        Dim dadosAdapter As New SqlDataAdapter(parCmdSql, ConexaoSql)

        Dim dtiDados As New DataTable

        Try
            ' Fill opens and closes the connection itself, which is why it is never opened here.
            ' Query errors are shown to the user and return False without touching the control.
            dadosAdapter.Fill(dtiDados)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            Return False
        End Try

        ' parLue is late-bound, so any object with a DataSource property works; an object without
        ' one fails at run time.
        parLue.DataSource = dtiDados.DefaultView

        Return True

    End Function

    'CARREGAR UM MEMO
    Public Shared Function CarregarDadosLue3(ByVal parCmdSql As String, ByVal parLue As Object) As Boolean

        If TesteConexao() = False Then Return Nothing

        Dim ConexaoSql As New SqlConnection(StringDeConexao)

        Dim dadosAdapter As New SqlDataAdapter(parCmdSql, ConexaoSql)

        Dim dtiDados As New DataTable

        Try
            dadosAdapter.Fill(dtiDados)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            Return False
        End Try

        ' Here the data source is set on the object's Edit member instead of on the object itself.
        parLue.Edit.DataSource = dtiDados.DefaultView

        Return True

    End Function

    'CENTRALIZAR CONTEÚDO PARA IMPRESSORA FISCAL
    Public Shared Function Cent(ByVal Conteudo As String, ByVal Tamanho As String) As String

        Dim Resultado As Double
        Dim Resto As Double
        Dim Calculo As Double
        Dim I As Integer
        Dim J As Integer
        Dim Espaco As String
        Dim VoltarEmBranco As String

        Espaco = " "
        VoltarEmBranco = ""
        J = Conteudo.Length

        ' Pads Conteudo on the left by half the free width, rounding a .5 down. Example: "ABC" in
        ' width "10" gives Calculo 3.5; ToString("0") rounds it to 4, Resto is 0.5, so Resultado
        ' becomes 3 and three spaces are added. When the free width is even, Resto is 0 and the
        ' half is used as is. No padding is added on the right.
        Calculo = CDbl(Tamanho) - J
        Calculo = Calculo / 2
        Resultado = CDbl(Calculo.ToString("0"))
        Resto = Resultado - Calculo

        If Resto > 0 Then
            Resultado = Calculo - 0.5
        End If

        ' When Conteudo is as wide as Tamanho or wider, Resultado is zero or negative and the loop
        ' does not run, so Conteudo is returned unpadded and untruncated.
        For I = 0 To CInt(Resultado - 1)
            VoltarEmBranco = VoltarEmBranco & Espaco
        Next I
        VoltarEmBranco = VoltarEmBranco & Conteudo

        Return VoltarEmBranco

    End Function

    ''' <summary>
    ''' Prepares a numeric field for SQL: an empty value becomes "0,00". When NanoBanco is "0", the
    ''' value is trimmed and commas become dots, so "12,50" becomes "12.50" and an empty field
    ''' becomes "0.00". Any other NanoBanco returns the text untouched.
    ''' </summary>
    Public Shared Function Num(ByVal parCampo As String) As String

        'PROCEDIMENTO PARA FORMATAR O CAMPO PARA PODER SALVAR NO CASO DE ESTAR VAZIO
        If parCampo = "" Then parCampo = "0,00"

        'PROCEDIMENTO PARA TROCAR A VIRGULA POR PONTO NO BANCO SQL
        If NanoBanco = "0" Then parCampo = parCampo.Trim.Replace(",", ".")

        Return parCampo


    End Function

    'PROCEDIMENTO DE RETIRAR CARACTERES INVALIDOS PARA SALVAR NO BANCO
    Public Shared Function CaracInvalido(ByVal parCampo As String) As String

        If parCampo <> "" Then
            ' Trims the text and removes every '>', '<' and '/', so " a/b " becomes "ab"; an empty
            ' string is returned as is.
            parCampo = parCampo.Trim.Replace(">", "").Replace("<", "").Replace("/", "")
        End If


        Return parCampo

    End Function

    Public Shared Function BackupSql(ByVal strSQL As String, ByVal bolBackup As Boolean, ByVal ParamArray valores() As Object) As Boolean

        Dim ConexaoSql

        Dim strConexao As String = StringDeConexao

        ' When bolBackup is False, every occurrence of NomeDoBancoSql in the connection string is
        ' replaced, pointing the command at dbBackup; True uses the main database.
        If bolBackup = False Then
            strConexao = strConexao.Replace(NomeDoBancoSql, "dbBackup")
        End If

        ConexaoSql = New SqlConnection(strConexao)
        Try
            ConexaoSql.open()

            Dim cm As New SqlCommand(strSQL, ConexaoSql)
            ' Values go as @p0, @p1... in the order given.
            For i As Integer = 0 To valores.Length - 1
                cm.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cm.ExecuteNonQuery()
            cm.UpdatedRowSource = UpdateRowSource.Both
            ConexaoSql.close()

            Return True


        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information)
            ' The connection is also closed on failure; the error is shown and returned as False.
            ConexaoSql.close()
            Return False

        End Try

    End Function

    Public Shared Function CriarBancoSQL(ByVal strSQL As String) As Boolean

        Try

            Dim ConexaoSql
            ' Swapping the database name for Master lets statements run even when the
            ' application's own database does not exist yet.
            ConexaoSql = New SqlConnection(StringDeConexao.Replace(NomeDoBancoSql, "Master"))
            ConexaoSql.open()
            Dim cm As New SqlCommand(strSQL, ConexaoSql)
            cm.ExecuteNonQuery()
            cm.UpdatedRowSource = UpdateRowSource.Both
            ConexaoSql.close()

            Return True

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information)
            Return False

        End Try

    End Function

    'FUNÇÃO DE VERIFICAR SE EXISTE O BANCO DE DADOS
    Public Shared Function ExisteBanco() As Boolean

        ' Queries the server catalog on Master with NomeDoBancoSql passed as a parameter, and
        ' returns True as soon as one matching row is read. There is no Try, so connection errors
        ' reach the caller.
        Using ConexaoSql As New SqlConnection(StringDeConexao.Replace(NomeDoBancoSql, "Master"))
        ConexaoSql.Open()

        Dim cmmSelect As New SqlCommand("SELECT * FROM SYSDATABASES where Name = @NomeBanco", ConexaoSql)
        cmmSelect.Parameters.AddWithValue("@NomeBanco", NomeDoBancoSql)
        Dim reader As SqlDataReader = cmmSelect.ExecuteReader()
        Dim bolExiste As Boolean = False

        While reader.Read()

            bolExiste = True
            Exit While

        End While

        ConexaoSql.Close()

        Return bolExiste
        End Using

    End Function

    'CARREGAR GRID DINAMICAMENTE
    Public Shared Function CarregarDadosPesquisa(ByVal parCmdSql As String, ByVal parGrid As DevExpress.XtraGrid.GridControl, ByVal bolConexao As Boolean) As Boolean

        Dim strConexao As String = StringDeConexao

        ' As in BackupSql, bolConexao False reads from dbBackup instead of the main database.
        If bolConexao = False Then
            strConexao = strConexao.Replace(NomeDoBancoSql, "dbBackup")
        End If

        Dim ConexaoSql As New SqlConnection(strConexao)

        parCmdSql = "SET DATEFORMAT dmy " & parCmdSql
        Dim dadosAdapter As New SqlDataAdapter(parCmdSql, ConexaoSql)

        Dim dtiDados As New DataTable

        ' There is no Try here, so a failing query throws to the caller; when it succeeds, the
        ' result is always True.
        dadosAdapter.Fill(dtiDados)

        parGrid.DataSource = dtiDados.DefaultView

        Return True

    End Function

End Class
