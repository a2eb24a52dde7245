Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Imports System
Imports System.IO
Imports System.IO.File
Imports System.Text.RegularExpressions
Imports System.Drawing.Printing
Imports BarcodeLib
Imports System.Security.Cryptography
Imports System.Security
Imports System.Security.Permissions
Imports System.Windows.Forms
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports DevExpress.Data
Imports MySql.Data.MySqlClient
Partial Public Class clsFuncoes
    ''' <summary>
    ''' Every occurrence of NomeDoBancoSql in StringDeConexao is replaced with parBanco, so another
    ''' database on the same server is queried; "MASTER" matches the single-argument overload. When
    ''' TesteConexao fails, Exit Function leaves the default return, Nothing. Errors follow the
    ''' TelaErro / NovoComandoSQL path, and the retry Fill is outside the Try.
    ''' </summary>
    Public Shared Function CarregarDataTable2(ByVal parCmdSql As String, ByVal parBanco As String) As DataTable

        If TesteConexao() = False Then Exit Function

        Dim Conexao As New SqlClient.SqlConnection(modFuncoes.StringDeConexao.Replace(NomeDoBancoSql, parBanco))

        parCmdSql = "SET DATEFORMAT dmy " & parCmdSql

        Dim adapter As New SqlClient.SqlDataAdapter(parCmdSql, Conexao) '1

        Dim minhaTabela As New DataTable()

        Try
            adapter.Fill(minhaTabela) '2

        Catch ex As Exception
            If TelaErro(ex.Message, parCmdSql) = True Then
                MensagemDeErro = ex.Message
                Dim tela As New clsFuncoes
                tela.IniciaThread()
            Else
                If NovoComandoSQL <> Nothing Then
                    adapter = New SqlClient.SqlDataAdapter(NovoComandoSQL, Conexao) '1

                    minhaTabela = New DataTable()
                    adapter.Fill(minhaTabela)
                End If
            End If
        End Try


        Return minhaTabela

    End Function
    ''' <summary>
    ''' The workbook is parLocal &amp; parTabela &amp; ".xls" and the sheet is parTabela, so
    ''' parLocal must end with a path separator. With "C:\dados\" and "Clientes",
    ''' C:\dados\Clientes.xls is read through [Clientes$]. Fill errors are not caught, so True is
    ''' returned only after the grid is bound.
    ''' </summary>
    Public Shared Function CarregarDadosExecel(ByVal parLocal As String, ByVal parTabela As String, ByVal parGrid As GridControl) As Boolean

        Dim con As New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & parLocal & parTabela & ".xls';Extended Properties=Excel 8.0;")

        Dim cmd As New OleDbDataAdapter("select * from [" & parTabela & "$]", con)

        Dim dt As New DataTable()

        cmd.Fill(dt)

        parGrid.DataSource = dt.DefaultView

        Return True

    End Function
    ''' <summary>
    ''' Same file and sheet convention as CarregarDadosExecel, but a failure shows the message and
    ''' returns the empty table.
    ''' </summary>
    Public Shared Function CarregarDataTableExcel(ByVal parLocal As String, ByVal parTabela As String) As DataTable

        Dim con As New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & parLocal & parTabela & ".xls';Extended Properties=Excel 8.0;")

        Dim cmd As New OleDbDataAdapter("select * from [" & parTabela & "$]", con)

        Dim dt As New DataTable()

        Try
            cmd.Fill(dt)

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information)

        End Try


        Return dt

    End Function
    ''' <summary>
    ''' The input must be unformatted characters. "J" formats 14 characters as NN.NNN.NNN/NNNN-NN,
    ''' "F" formats 11 as NNN.NNN.NNN-NN, and "CEP" formats 8 as NN.NNN-NNN. Any other parPessoa is
    ''' treated as a telephone. For the first three, a shorter string makes Substring throw and
    ''' extra characters are dropped.
    ''' </summary>
    Public Shared Function AddPonto(ByVal parCPF As String, ByVal parPessoa As String) As String
        Dim cont As Integer
        Dim str, strCPFComPonto As String

        If parCPF = "" Then Return ""

        strCPFComPonto = ""
        If parPessoa = "J" Then
            cont = 0
            ' Separators follow indexes 1, 4, 7 and 11: "12345678000190" becomes
            ' "12.345.678/0001-90".
            Do While cont <= 13
                str = parCPF.Substring(cont, 1)
                strCPFComPonto = strCPFComPonto & str
                Select Case cont
                    Case 1
                        strCPFComPonto = strCPFComPonto & "."
                    Case 4
                        strCPFComPonto = strCPFComPonto & "."
                    Case 7
                        strCPFComPonto = strCPFComPonto & "/"
                    Case 11
                        strCPFComPonto = strCPFComPonto & "-"
                End Select
                cont = cont + 1
            Loop
        ElseIf parPessoa = "F" Then
            cont = 0
            ' Separators follow indexes 2, 5 and 8: "12345678901" becomes "123.456.789-01".
            Do While cont <= 10
                str = parCPF.Substring(cont, 1)
                strCPFComPonto = strCPFComPonto & str
                Select Case cont
                    Case 2
                        strCPFComPonto = strCPFComPonto & "."
                    Case 5
                        strCPFComPonto = strCPFComPonto & "."
                    Case 8
                        strCPFComPonto = strCPFComPonto & "-"
                End Select
                cont = cont + 1
            Loop
        ElseIf parPessoa = "CEP" Then
            cont = 0
            ' "12345678" becomes "12.345-678".
            Do While cont <= 7
                str = parCPF.Substring(cont, 1)
                strCPFComPonto = strCPFComPonto & str
                Select Case cont
                    Case 1
                        strCPFComPonto = strCPFComPonto & "."
                    Case 4
                        strCPFComPonto = strCPFComPonto & "-"
                End Select
                cont = cont + 1
            Loop
        Else
            ' Only strings longer than 9 characters are formatted; shorter ones return "". x is
            ' where ")" goes: 3 if the first digit is "0", else 2. v puts "-" before the v-th
            ' character after ")". It is 5, or 6 for 11 characters not starting with "0" or 12
            ' starting with "0".
            Dim J As Integer
            Dim i As Integer
            Dim x As Integer = 0
            Dim v As Integer = 5
            Dim live As Integer = 0
            Dim Parentese As Boolean = False
            If parCPF.Length > 9 Then
                i = 0
                Do While i <= parCPF.Length - 1
                    str = parCPF.Substring(i, 1)
                    J = i
                    If J = 0 Then
                        strCPFComPonto = strCPFComPonto & "("
                        If str = "0" Then
                            x = 3
                            If parCPF.Length = 12 Then
                                v = 6
                            End If
                        Else
                            x = 2
                            If parCPF.Length = 11 Then
                                v = 6
                            End If
                        End If
                    ElseIf J = x Then
                        ' From here each character is counted in live. "1122223333" (x = 2, v = 5)
                        ' gives "(11)2222-3333"; "11922223333" (v = 6) gives "(11)92222-3333".
                        strCPFComPonto = strCPFComPonto & ")"
                        Parentese = True
                    End If
                    If Parentese = False Then
                        strCPFComPonto = strCPFComPonto & str
                    Else

                        live = live + 1
                        If live = v Then strCPFComPonto = strCPFComPonto & "-"
                        strCPFComPonto = strCPFComPonto & str
                    End If
                    i = i + 1
                Loop
            End If


        End If

        Return strCPFComPonto
    End Function
    ''' <summary>
    ''' Sends a trivial query to the backend NanoBanco selects: Config over StringDeConexao when it
    ''' is "0", Usuario over MecanicaString otherwise. Any failure, whether network, login or a
    ''' missing table, shows the same message and returns False. Each loader that calls it makes
    ''' this extra round trip first.
    ''' </summary>
    Public Shared Function TesteConexao() As Boolean

        If NanoBanco = "0" Then

            Dim Conexao As New SqlClient.SqlConnection(StringDeConexao)

            Dim strSQL As String = "Select Empresa from Config"

            Dim adapter As New SqlClient.SqlDataAdapter(strSQL, Conexao) '1

            Dim minhaTabela As New DataTable()

            Try

                adapter.Fill(minhaTabela) '2

                Return True

            Catch ex As Exception

                MsgBox("Seu computador não possui conexão com o banco de dados." & vbNewLine & "Verifique sua conexão de rede!", MsgBoxStyle.Information)

                Return False

            End Try
        Else


            Dim Conexao As New OleDbConnection(My.Settings.MecanicaString)

            Dim strSQL As String = "Select Codigo from Usuario"

            Dim adapter As New OleDbDataAdapter(strSQL, Conexao) '1

            Dim minhaTabela As New DataTable()

            Try

                adapter.Fill(minhaTabela) '2

                Return True

            Catch ex As Exception

                MsgBox("Seu computador não possui conexão com o banco de dados." & vbNewLine & "Verifique sua conexão de rede!", MsgBoxStyle.Information)

                Return False

            End Try
        End If

    End Function
    ''' <summary>
    ''' Maps a state abbreviation to a two-digit code string. Unlisted input, including lowercase
    ''' "sp", comes back unchanged because the result is preset to parUF.
    ''' </summary>
    Public Shared Function SelecionarCodigoUF(parUF As String) As String

        SelecionarCodigoUF = parUF
        Select Case parUF
            Case "AC"
                SelecionarCodigoUF = "12"
            Case "AL"
                SelecionarCodigoUF = "27"
            Case "AP"
                SelecionarCodigoUF = "16"
            Case "AM"
                SelecionarCodigoUF = "13"
            Case "BA"
                SelecionarCodigoUF = "29"
            Case "CE"
                SelecionarCodigoUF = "23"
            Case "DF"
                SelecionarCodigoUF = "53"
            Case "ES"
                SelecionarCodigoUF = "32"
            Case "GO"
                SelecionarCodigoUF = "52"
            Case "MA"
                SelecionarCodigoUF = "21"
            Case "MT"
                SelecionarCodigoUF = "51"
            Case "MS"
                SelecionarCodigoUF = "50"
            Case "MG"
                SelecionarCodigoUF = "31"
            Case "PA"
                SelecionarCodigoUF = "15"
            Case "PB"
                SelecionarCodigoUF = "25"
            Case "PR"
                SelecionarCodigoUF = "41"
            Case "PE"
                SelecionarCodigoUF = "26"
            Case "PI"
                SelecionarCodigoUF = "22"
            Case "RJ"
                SelecionarCodigoUF = "33"
            Case "RN"
                SelecionarCodigoUF = "24"
            Case "RS"
                SelecionarCodigoUF = "43"
            Case "RO"
                SelecionarCodigoUF = "11"
            Case "RR"
                SelecionarCodigoUF = "14"
            Case "SC"
                SelecionarCodigoUF = "42"
            Case "SP"
                SelecionarCodigoUF = "35"
            Case "SE"
                SelecionarCodigoUF = "28"
            Case "TO"
                SelecionarCodigoUF = "17"
        End Select

    End Function
    ''' <summary>
    ''' Reverse of SelecionarCodigoUF over the same pairs, but an unknown code returns "": "35"
    ''' gives "SP", "99" gives "".
    ''' </summary>
    Public Shared Function SelecionarUF(parCodUF As String) As String

        SelecionarUF = ""
        Select Case parCodUF
            Case "12"
                SelecionarUF = "AC"
            Case "27"
                SelecionarUF = "AL"
            Case "16"
                SelecionarUF = "AP"
            Case "13"
                SelecionarUF = "AM"
            Case "29"
                SelecionarUF = "BA"
            Case "23"
                SelecionarUF = "CE"
            Case "53"
                SelecionarUF = "DF"
            Case "32"
                SelecionarUF = "ES"
            Case "52"
                SelecionarUF = "GO"
            Case "21"
                SelecionarUF = "MA"
            Case "51"
                SelecionarUF = "MT"
            Case "50"
                SelecionarUF = "MS"
            Case "31"
                SelecionarUF = "MG"
            Case "15"
                SelecionarUF = "PA"
            Case "25"
                SelecionarUF = "PB"
            Case "41"
                SelecionarUF = "PR"
            Case "26"
                SelecionarUF = "PE"
            Case "22"
                SelecionarUF = "PI"
            Case "33"
                SelecionarUF = "RJ"
            Case "24"
                SelecionarUF = "RN"
            Case "43"
                SelecionarUF = "RS"
            Case "11"
                SelecionarUF = "RO"
            Case "14"
                SelecionarUF = "RR"
            Case "42"
                SelecionarUF = "SC"
            Case "35"
                SelecionarUF = "SP"
            Case "28"
                SelecionarUF = "SE"
            Case "17"
                SelecionarUF = "TO"
        End Select

    End Function
    ''' <summary>
    ''' Returns the text unchanged when its Date has a year from 1910 to 2050, else "". The implicit
    ''' conversion uses the current culture and throws on unparseable text. Years are compared as
    ''' text, which orders four-digit years like numbers: "2051" &gt; "2050".
    ''' </summary>
    Public Shared Function Data(parData As String) As String

        Dim strDate As String = ""
        If parData.ToString = "" Then
            strDate = ""
        Else
            Dim d As Date = parData
            Dim strAno As String = d.Year
            If strAno > "2050" Then
                strDate = ""
            ElseIf strAno < "1910" Then
                strDate = ""
            Else
                strDate = parData
            End If
        End If

        Return strDate

    End Function
    ''' <summary>
    ''' Yes returns SenhaEstaOK's result; No reaches End Function without a Return, so the Boolean
    ''' default False comes back.
    ''' </summary>
    Public Shared Function ComSenha() As Boolean

        If (MsgBox("O cliente está com pagamentos em atraso, deseja informar a senha de administrador para efetuar a venda mesmo assim?", vbQuestion + vbYesNo) = vbYes) Then
            Return SenhaEstaOK()
        Else

        End If
    End Function
    ''' <summary>
    ''' File.OpenText decodes as UTF-8; a missing file shows a message and returns "".
    ''' </summary>
    Public Shared Function LerArquivoMail(ByVal parPath As String) As String
        Dim strCaminhoArquivo As String = parPath
        Dim strTexto As String = ""

        If (System.IO.File.Exists(strCaminhoArquivo) = True) Then

            Dim oAquivo As System.IO.StreamReader
            oAquivo = System.IO.File.OpenText(strCaminhoArquivo)
            strTexto = oAquivo.ReadToEnd
            oAquivo.Close()
        Else
            MessageBox.Show("Arquivo não existe")
        End If
        Return strTexto
    End Function
    ''' <summary>
    ''' Same as LerArquivoMail through a StreamReader, with the path in the missing-file message.
    ''' </summary>
    Public Shared Function LerArquivo2(ByVal parCaminhoArquivo As String) As String

        Dim strTexto As String = ""
        Dim oAquivo As System.IO.StreamReader
        If (System.IO.File.Exists(parCaminhoArquivo) = True) Then
            oAquivo = New System.IO.StreamReader(parCaminhoArquivo)

            strTexto = oAquivo.ReadToEnd

            oAquivo.Close()
        Else
            MessageBox.Show("Arquivo " & parCaminhoArquivo & " não existe")
        End If
        Return strTexto
    End Function
    ''' <summary>
    ''' Empty input counts as valid, and only 13 characters are checked. The multiplier flips before
    ''' each use, so the first 12 digits are weighted 1, 3, 1, 3... The check digit lifts the sum to
    ''' the next multiple of 10. "7891234567895" sums to 135, giving 140 - 135 = 5, which matches. A
    ''' non-digit makes CInt throw uncaught.
    ''' </summary>
    Public Shared Function ValidaEan13(ByVal Codigo As String) As Boolean
        ' retorno     - boleano
        ' Função que valida EAN13/BR
        Dim Resto, Resultado, Conta, Multiplicador As Integer
        Dim Ret As Boolean
        Ret = False
        Multiplicador = 3
        Resultado = 0
        If Codigo = "" Then Return True
        If Codigo.Length = 13 Then
            For Conta = 1 To 12
                If Multiplicador = 1 Then
                    Multiplicador = 3
                Else
                    Multiplicador = 1
                End If
                Resultado = Resultado + CInt(Mid(Codigo, Conta, 1)) * Multiplicador
            Next

            ' A sum already on a multiple, such as 140, gives 150 - 140 = 10, which the next line
            ' maps to 0.
            Resto = ((Int(Resultado / 10) + 1) * 10) - Resultado
            If Resto = 10 Then Resto = 0

            If Right(Codigo, 1) = Resto.ToString Then
                Return True

            End If

        End If
        Return False
    End Function
    ''' <summary>
    ''' Accepts 8, 12, 13 or 14 characters, empty counting as valid. Weights run leftward from the
    ''' digit before the check digit as 3, 1, 3..., so 13-digit codes agree with ValidaEan13
    ''' ("7891234567895" again sums to 135). The total is stepped up to a multiple of 10; one
    ''' already on a multiple gives "0". A non-digit in the body returns False.
    ''' </summary>
    Public Shared Function ValidarCodigoBarraGTIN(ByVal parCodigo As String) As Boolean

        If parCodigo = "" Then Return True

        If (parCodigo.Length = 8 Or parCodigo.Length = 12 Or parCodigo.Length = 13 Or parCodigo.Length = 14) Then

            Dim codigoTemp = parCodigo.Substring(0, parCodigo.Length - 1)
            Dim digitoValidador = parCodigo.Substring(parCodigo.Length - 1, 1)
            Dim total As Integer

            For i = 1 To codigoTemp.Length
                Dim strNum = codigoTemp.Substring(codigoTemp.Length - i, 1)
                If Not IsNumeric(strNum) Then
                    Return False
                End If

                Dim num = CType(strNum, Integer)
                If (i Mod 2 <> 0) Then
                    num = num * 3
                Else
                    num = num * 1
                End If
                total = total + num
            Next
            Dim i_Temp = 0
            Do While i_Temp < total
                i_Temp = i_Temp + 10
            Loop
            Dim strValor = CType((i_Temp - total), String)
            If (digitoValidador = strValor) Then
                Return True

            End If
        End If

        Return False
    End Function
    ''' <summary>
    ''' Groups unreceived Futuro rows dated up to today for CodConfig by Pagamento and Data, summing
    ''' TotalDesconto. Each group becomes a CRÉDITO MovimentoBancario on the bank linked to that
    ''' payment's Descricao. Payments with no bank or CodBanco 0 get no movement. With no Return,
    ''' the result is always False.
    ''' </summary>
    Public Shared Function BaixarCartoes() As Boolean

        ' Date.Today is concatenated as text in the current culture's format; the SET DATEFORMAT
        ' dmy prefix in CarregarDataTable has SQL Server read it day first.
        Dim dt = CarregarDataTable("Select Pagamento, Data, sum(TotalDesconto) as Valor from Futuro where Data <='" & Date.Today & "' and Recebido ='False' and CodConfig =" & CodConfig & " Group By Pagamento, Data")

        For i = 0 To dt.Rows.Count - 1

            ' Quotes in the description are doubled so the text stays inside the SQL literal.
            Dim dtBaixar = CarregarDataTable("Select Codbanco from Pagamento where Descricao ='" & dt.Rows(i)("Pagamento").ToString.Replace("'", "''") & "'")

            Dim CodBanco As Integer = 0

            If dtBaixar.Rows.Count > 0 Then CodBanco = dtBaixar.Rows(0)("CodBanco")

            If CodBanco <> 0 Then Inserir("Insert into MovimentoBancario (CodBanco, TipoMovimento, Valor, Data, Observacao, CodConfig) " & _
                         "Values(" & CodBanco & ",'" & "CRÉDITO','" & Num(dt.Rows(i)("Valor").ToString) & "','" & dt.Rows(i)("Data") & "','" & "RECEBIMENTO " & dt.Rows(i)("Pagamento").ToString.Replace("'", "''") & "'," & CodConfig & ")")

        Next

        ' Runs once, only when some group was found, and marks every row matching the same date
        ' and CodConfig filter as received, whether or not a movement was written for it.
        If dt.Rows.Count > 0 Then Atualizar("Update Futuro set Recebido ='True' where Data <='" & Date.Today & "' and CodConfig =" & CodConfig)

    End Function
    ''' <summary>
    ''' Open happens before the Try, so its failure reaches the caller. Since the connection is
    ''' already open, Fill leaves it open and the Close below ends it. Query errors go through
    ''' TelaErro without a NovoComandoSQL retry, and True is returned even then.
    ''' </summary>
    Public Shared Function CarregarDadosMySQL(ByVal parCmdSql As String, ByVal parGrid As GridControl) As Boolean

        Dim MySqlString = My.Settings.StringMySQL
        Dim myConnection As New MySqlConnection
        myConnection.ConnectionString = MySqlString
        myConnection.Open()

        Dim adapter As New MySqlDataAdapter(parCmdSql, myConnection)

        Dim dt As New DataTable

        Try

            adapter.Fill(dt)

            parGrid.DataSource = dt.DefaultView

        Catch ex As Exception

            If TelaErro(ex.Message, parCmdSql) = True Then
                MensagemDeErro = ex.Message
                Dim tela As New clsFuncoes
                tela.IniciaThread()
            End If

        End Try

        myConnection.Close()

        Return True

    End Function
    ''' <summary>
    ''' Same as CarregarDadosMySQL but returns the table, empty after a caught error.
    ''' </summary>
    Public Shared Function CarregarDataTableMySQL(ByVal parCmdSql As String) As DataTable

        Dim MySqlString = My.Settings.StringMySQL
        Dim myConnection As New MySqlConnection
        myConnection.ConnectionString = MySqlString
        myConnection.Open()

        Dim adapter As New MySqlDataAdapter(parCmdSql, myConnection)

        Dim dt As New DataTable

        Try

            adapter.Fill(dt)

        Catch ex As Exception

            If TelaErro(ex.Message, parCmdSql) = True Then
                MensagemDeErro = ex.Message
                Dim tela As New clsFuncoes
                tela.IniciaThread()
            End If

        End Try

        myConnection.Close()

        Return dt

    End Function
    ''' <summary>
    ''' Returns True after ExecuteNonQuery succeeds. Any exception from connecting or executing goes
    ''' through TelaErro and returns False, and Finally closes the connection on both paths.
    ''' </summary>
    Public Shared Function InserirMySQL(ByVal strSQL As String) As Boolean

        Dim conexao As Object = Nothing

        Try

            conexao = New MySql.Data.MySqlClient.MySqlConnection( _
            My.Settings.StringMySQL)

            conexao.open()

            Dim comando = New MySql.Data.MySqlClient.MySqlCommand(strSQL, conexao)

            comando.ExecuteNonQuery()
            comando.UpdatedRowSource = UpdateRowSource.Both

            conexao.close()

            Return True

        Catch ex As Exception
            If TelaErro(ex.Message, strSQL) = True Then
                MensagemDeErro = ex.Message
                Dim tela As New clsFuncoes
                tela.IniciaThread()
            End If

            Return False
        Finally
            If conexao IsNot Nothing Then conexao.close()
        End Try

    End Function
    ''' <summary>
    ''' Same body as InserirMySQL: True on success, False after TelaErro handling.
    ''' </summary>
    Public Shared Function AtualizarMySQL(ByVal strSQL As String) As Boolean

        Dim conexao As Object = Nothing

        Try
            conexao = New MySql.Data.MySqlClient.MySqlConnection( _
            My.Settings.StringMySQL)

            conexao.open()

            Dim comando = New MySql.Data.MySqlClient.MySqlCommand(strSQL, conexao)

            comando.ExecuteNonQuery()
            comando.UpdatedRowSource = UpdateRowSource.Both

            conexao.close()

            Return True

        Catch ex As Exception

            If TelaErro(ex.Message, strSQL) = True Then
                MensagemDeErro = ex.Message
                Dim tela As New clsFuncoes
                tela.IniciaThread()
            End If

            Return False

        Finally
            If conexao IsNot Nothing Then conexao.close()
        End Try

    End Function
End Class
