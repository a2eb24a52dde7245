Option Explicit On

Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

Imports System.Drawing.Printing
Imports System.Windows.Forms

Imports BarcodeLib
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.Security.Cryptography


Partial Public Class clsFuncoes

    ''' <summary>
    ''' Runs the query through OLE DB on My.Settings.MecanicaString. Fill opens the closed
    ''' connection and closes it again, so no explicit Open or Close is needed. On failure the user
    ''' sees the message, MensagemDeErro gets the message plus the query text, and IniciaThread
    ''' starts on a fresh clsFuncoes. The table is still returned, empty or partly filled, so a
    ''' caller cannot tell an error from a query with no rows.
    ''' </summary>
    Public Shared Function CarregarDataTableAccess(ByVal parCmdSql As String) As DataTable
        'Como seriam passados tabelas para as transações esse array vai servir para esperar essas definições

        Dim ConnectionAccess As New OleDbConnection(My.Settings.MecanicaString)
        Dim Lista As ArrayList = New ArrayList
        Dim dataAdapter As OleDbDataAdapter = New OleDbDataAdapter(parCmdSql, ConnectionAccess)
        Dim dt As DataTable = New DataTable
        Try
            dataAdapter.Fill(dt)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            ' The query is appended after a line break so the stored error carries both the cause
            ' and the statement. It is assigned before IniciaThread is called, the order every
            ' error branch in this class keeps.
            MensagemDeErro = ex.Message & vbCrLf & "Query: " & parCmdSql
            Dim LFuncao As New clsFuncoes
            LFuncao.IniciaThread()
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Same loading pattern as the SQL Server branch of CarregarDataTable, but against
    ''' My.Settings.StringOutroBD and without a TesteConexao check, so a connection failure shows up
    ''' only through the Catch.
    ''' </summary>
    Public Shared Function CarregarOutroBD(ByVal parCmdSql As String) As DataTable

        Dim ConnectionSql As New SqlConnection(My.Settings.StringOutroBD)
        ' SET DATEFORMAT dmy runs in the same batch, so a text date in the query is read day
        ' first: '03/04' followed by a year means 3 April, not 4 March.
        parCmdSql = "SET DATEFORMAT dmy " + parCmdSql
        Dim dataAdapter As SqlDataAdapter = New SqlDataAdapter(parCmdSql, ConnectionSql)
        Dim dt As DataTable = New DataTable
        Try
            dataAdapter.Fill(dt)
        Catch ex As Exception
            Dim LFuncao As clsFuncoes
            ' On True the error is recorded and IniciaThread starts. On False, a non-empty
            ' NovoComandoSQL runs instead and its result replaces the table. That second Fill is
            ' outside any Try, so an exception from it reaches the caller.
            If TelaErro(ex.Message, parCmdSql) Then
                MensagemDeErro = ex.Message
                LFuncao = New clsFuncoes
                LFuncao.IniciaThread()
            Else
                ' In Visual Basic a String compared with Nothing is compared as an empty string,
                ' so both Nothing and "" skip the retry.
                If NovoComandoSQL <> Nothing Then
                    ' The replacement command is sent without the SET DATEFORMAT dmy prefix, so
                    ' its dates follow the session's default order.
                    dataAdapter = New SqlDataAdapter(NovoComandoSQL, ConnectionSql)
                    dt = New DataTable
                    dataAdapter.Fill(dt)
                End If
            End If
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' TesteConexao runs first and, on failure (after showing its own message), this returns
    ''' Nothing rather than an empty table, so callers must check for Nothing. NanoBanco = "0"
    ''' selects SQL Server with StringDeConexao; any other value selects OLE DB with
    ''' My.Settings.MecanicaString. Both branches share the TelaErro / NovoComandoSQL handling.
    ''' </summary>
    Public Shared Function CarregarDataTable(ByVal parCmdSql As String) As DataTable
        If Not TesteConexao() Then
            Return Nothing
        End If

        If NanoBanco = "0" Then

            Dim ConnectionSql As New SqlConnection(StringDeConexao)
            ' Only the SQL Server branch adds the date-format prefix; the OLE DB branch sends the
            ' query unchanged.
            parCmdSql = "SET DATEFORMAT dmy " + parCmdSql
            Dim dataAdapter As SqlDataAdapter = New SqlDataAdapter(parCmdSql, ConnectionSql)
            Dim dt As DataTable = New DataTable
            Try
                dataAdapter.Fill(dt)
            Catch ex As Exception
                Dim LFuncao As clsFuncoes
                If TelaErro(ex.Message, parCmdSql) Then
                    MensagemDeErro = ex.Message
                    LFuncao = New clsFuncoes
                    LFuncao.IniciaThread()
                Else
                    If NovoComandoSQL <> Nothing Then
                        dataAdapter = New SqlDataAdapter(NovoComandoSQL, ConnectionSql)
                        dt = New DataTable
                        dataAdapter.Fill(dt)
                    End If
                End If
            End Try
            Return dt

        Else

            Dim ConnectionAccess As New OleDbConnection(My.Settings.MecanicaString)
            Dim dataAdapter As OleDbDataAdapter = New OleDbDataAdapter(parCmdSql, ConnectionAccess)
            Dim dt As DataTable = New DataTable
            Try
                dataAdapter.Fill(dt)
            Catch ex As Exception
                Dim LFuncao As clsFuncoes
                If TelaErro(ex.Message, parCmdSql) Then
                    MensagemDeErro = ex.Message
                    LFuncao = New clsFuncoes
                    LFuncao.IniciaThread()
                Else
                    If NovoComandoSQL <> Nothing Then
                        dataAdapter = New OleDbDataAdapter(NovoComandoSQL, ConnectionAccess)
                        dt = New DataTable
                        dataAdapter.Fill(dt)
                    End If
                End If
            End Try
            Return dt

        End If

    End Function

    ''' <summary>
    ''' Every occurrence of NomeDoBancoSql in the connection string is replaced with "MASTER", so
    ''' the query runs on that database of the same server whatever NanoBanco holds. Replace is
    ''' case-sensitive: with NomeDoBancoSql "Loja", "Database=Loja" becomes "Database=MASTER" but
    ''' "database=loja" stays as it is.
    ''' </summary>
    Public Shared Function CarregarDataTable2(ByVal parCmdSql As String) As DataTable
        If Not TesteConexao() Then
            Return Nothing
        End If
        Dim ConnectionSql As New SqlConnection(StringDeConexao.Replace(NomeDoBancoSql, "MASTER"))
        parCmdSql = "SET DATEFORMAT dmy " + parCmdSql
        Dim dataAdapter As SqlDataAdapter = New SqlDataAdapter(parCmdSql, ConnectionSql)
        Dim dt As DataTable = New DataTable
        Try
            dataAdapter.Fill(dt)
        Catch ex As Exception
            Dim LFuncao As clsFuncoes
            If TelaErro(ex.Message, parCmdSql) Then
                MensagemDeErro = ex.Message
                LFuncao = New clsFuncoes
                LFuncao.IniciaThread()
            Else
                If NovoComandoSQL <> Nothing Then
                    dataAdapter = New SqlDataAdapter(NovoComandoSQL, ConnectionSql)
                    dt = New DataTable
                    dataAdapter.Fill(dt)
                End If
            End If
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Binds the result's DefaultView as the LookUpEdit's data source. There is no date prefix, no
    ''' NanoBanco switch and no TelaErro path: a failure shows the message, leaves the editor's
    ''' current source in place and returns False. Return Nothing in a Boolean function yields
    ''' False, so a failed TesteConexao also gives False.
    ''' </summary>
    Public Shared Function CarregarDadosLue(ByVal parCmdSql As String, ByVal parLue As LookUpEdit) As Boolean
        If Not TesteConexao() Then
            Return Nothing
        End If

        Dim ConnectionSql As New SqlConnection(StringDeConexao)
        Dim dataAdapter As SqlDataAdapter = New SqlDataAdapter(parCmdSql, ConnectionSql)
        Dim dt As DataTable = New DataTable
        Try
            dataAdapter.Fill(dt)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            Return False
        End Try
        parLue.Properties.DataSource = dt.DefaultView
        Return True
    End Function

    ''' <summary>
    ''' OLE DB counterpart of CarregarDadosLue on MecanicaString. TesteConexao checks whichever
    ''' backend NanoBanco selects, not necessarily this one.
    ''' </summary>
    Public Shared Function CarregarDadosLueAccess(ByVal parCmdSql As String, ByVal parLue As LookUpEdit) As Boolean
        If Not TesteConexao() Then
            Return Nothing
        End If

        Dim ConnectionSql As New OleDbConnection(My.Settings.MecanicaString)
        Dim dataAdapter As OleDbDataAdapter = New OleDbDataAdapter(parCmdSql, ConnectionSql)
        Dim dt As DataTable = New DataTable
        Try
            dataAdapter.Fill(dt)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            Return False
        End Try
        parLue.Properties.DataSource = dt.DefaultView
        Return True
    End Function

    ''' <summary>
    ''' Returns "Nome|PorcComissao|" with a trailing separator, so splitting on "|" gives three
    ''' parts, the last empty. A row (X, 5) yields "X|5|". Each row overwrites Retorno, so with
    ''' several matches only the last survives. No match or an error gives "".
    ''' </summary>
    Public Shared Function RetornaFunc(ByVal parCod As String) As String
        ' Declared As Object, so open and close are late-bound calls resolved at run time.
        Dim ConnectionSql As Object = New SqlConnection(StringDeConexao)
        Dim cmd As SqlCommand
        Dim crs As SqlDataReader
        Dim sql As String
        Dim Retorno As String
        Retorno = ""
        Try
            ConnectionSql.open()
            sql = "SELECT Nome, PorcComissao From Funcionario where Codigo = @Codigo"
            cmd = New SqlCommand(sql, ConnectionSql)
            cmd.Parameters.AddWithValue("@Codigo", parCod)
            crs = cmd.ExecuteReader()
            While crs.Read
                Retorno = crs(0) & "|"
                Retorno &= crs(1) & "|"
            End While
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
        ConnectionSql.close()
        Return Retorno
    End Function

    ''' <summary>
    ''' Each row becomes column 0, " R$ ", then column 2 with two decimals; column 1 is never read.
    ''' The array starts with eleven slots (0 to 10), so with three rows indexes 3 to 10 stay
    ''' Nothing. ToString("0.00") follows the current culture, so 12.5 prints as "12,50" where the
    ''' decimal separator is a comma.
    ''' </summary>
    Public Shared Function RetRec(ByVal parSql As String) As Array
        Dim ConnectionSql As Object = New SqlConnection(StringDeConexao)
        Dim cmd As SqlCommand
        Dim crs As SqlDataReader
        Dim Retorno(10) As String
        Dim Temp As Double
        Try
            ConnectionSql.open()
            cmd = New SqlCommand(parSql, ConnectionSql)
            crs = cmd.ExecuteReader()
            Dim st As Integer = 0
            While crs.Read
                ' Grows one slot at a time once the first eleven are used: the twelfth row has st
                ' = 11, above UBound 10, so the array becomes 0 to 11.
                If st > UBound(Retorno) Then ReDim Preserve Retorno(st)
                ' A DBNull or non-numeric column 2 makes CDbl throw; the Catch shows it and the
                ' rows already stored are still returned.
                Temp = CDbl(crs(2))
                Retorno(st) = crs(0) & " R$ " & Temp.ToString("0.00")
                st = st + 1
            End While

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
        ConnectionSql.close()
        Return Retorno

    End Function

    ''' <summary>
    ''' Left-aligns by adding spaces after the text: Dir("AB","4") gives "AB  ". Tamanho goes
    ''' through CInt, so non-numeric text throws.
    ''' </summary>
    Public Shared Function Dir(ByVal Conteudo As String, ByVal Tamanho As String) As String
        Return InsCaracter(Conteudo, " ", CInt(Tamanho), 1)
    End Function

    ''' <summary>
    ''' Right-aligns by putting the spaces first: Esq("42","5") gives "   42".
    ''' </summary>
    Public Shared Function Esq(ByVal Conteudo As String, ByVal Tamanho As String) As String
        Return InsCaracter(Conteudo, " ", CInt(Tamanho), 0)
    End Function

    ''' <summary>
    ''' Repeats parCaracter parTamanho - Len(parCampo) times and puts the run before the text when
    ''' parPosicao is 0, after it otherwise. InsCaracter("7","0",3) gives "007". Text already at or
    ''' past parTamanho is returned unchanged, never truncated.
    ''' </summary>
    Public Shared Function InsCaracter(ByVal parCampo As String, ByVal parCaracter As String,
                                       ByVal parTamanho As Integer, Optional ByVal parPosicao As Integer = 0) As String
        ' Posicao 0 Esquerda
        ' Posicao 1 Direita
        Dim Retorno As String = ""
        Dim ContTam As Integer
        ' For an Integer, = Nothing means = 0, so a zero width returns "" rather than the text.
        If parTamanho = Nothing Then Return ""
        If (parTamanho - Len(parCampo)) < 1 Then Return parCampo
        ContTam = parTamanho - Len(parCampo)
        For I As Integer = 1 To ContTam
            Retorno &= parCaracter
        Next I
        If parPosicao = 0 Then
            Retorno &= parCampo
        Else
            Retorno = parCampo & Retorno
        End If
        Return Retorno
    End Function


    ''' <summary>
    ''' Dots are added until label plus dots reach 11 characters, then ": " follows, and all is
    ''' lowercased except the first character. "NOME" has 4 characters, so 7 dots give "Nome.......:
    ''' ". Labels of 11 or more characters get no dots, since the loop bound is then negative.
    ''' </summary>
    Public Shared Function InserirPonto(ByVal Conteudo As String) As String
        Dim Ponto As String = "."
        Dim PontosCampos As String = ""
        Dim Letra As Char
        Dim NumeroPontos As Double

        Dim Tamanho As Integer = Conteudo.Length

        NumeroPontos = 11 - Tamanho

        For i As Integer = 0 To NumeroPontos - 1
            PontosCampos = PontosCampos & Ponto
        Next
        PontosCampos &= ": "
        Conteudo = Conteudo & PontosCampos
        Conteudo = Conteudo.ToLower
        Letra = Char.ToUpper(Conteudo(0))
        Conteudo = Letra & Conteudo.Substring(1)
        Return Conteudo

    End Function

    ''' <summary>
    ''' Splits the amount into whole part and cents, spells them through getInteger and getDecimal,
    ''' and uses singular "Real" only for a whole part of exactly 1. For 1234.50: "Mil, Duzentos e
    ''' Trinta e Quatro Reais e Cinquenta centavos". It is an instance method because it calls
    ''' Me.getDecimal; any exception returns "".
    ''' </summary>
    Public Function NumeroToExtenso(number As Decimal) As String
        Try
            If number = Decimal.Zero Then
                Return "Zero Reais"
            End If

            ' Fraction times 100, rounded half to even: 2.345 gives 34.5, which becomes 34; 2.355
            ' gives 35.5, which becomes 36.
            Dim centavosConvertidos As Integer = CInt(Decimal.Round((number - Int(number)) * 100, MidpointRounding.ToEven))
            number = Int(number)

            If centavosConvertidos > 0 Then
                If number = 1 Then
                    Return "Um Real e " & getDecimal(CByte(centavosConvertidos)) & "centavos"
                ElseIf number = 0 Then
                    Return getDecimal(CByte(centavosConvertidos)) & "centavos"
                Else
                    Return Trim(getInteger(number)) & " Reais e " & Me.getDecimal(CByte(centavosConvertidos)) & "centavos"
                End If
            Else
                If number = 1 Then
                    Return "Um Real"
                Else
                    Return Trim(getInteger(number)) & " Reais"
                End If
            End If

        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Spells 1 to 99 with a trailing space. 1 to 19 come from the first table. 20 to 99 join the
    ''' tens word and the units with " e ": 50 gives "Cinquenta ". Zero and values from 100 up give
    ''' "".
    ''' </summary>
    Public Function getDecimal(number As Byte) As String
        Try
            Select Case number
                Case 0
                    Return ""
                Case 1 To 19
                    Dim arrayDecimal As String() = {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", "Oito", "Nove", "Dez", "Onze", "Doze", "Treze", "Quatorze", "Quinze", "Dezesseis", "Dezessete", "Dezoito", "Dezenove"}
                    Return arrayDecimal(number - 1) & " "
                Case 20 To 99
                    Dim arrayDecimal As String() = {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", "Noventa"}
                    If (number Mod 10 = 0) Then
                        Return arrayDecimal((number \ 10) - 2) & " "
                    Else
                        Return arrayDecimal((number \ 10) - 2) & " e " & Me.getDecimal((number Mod 10)) & " "
                    End If
                Case Else
                    Return ""
            End Select

        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Recursively splits the number into a leading count and a remainder. It joins them with " e "
    ''' when the remainder is at most 100 and with ", " when larger. A zero remainder spells as "",
    ''' and the trailing spaces are trimmed by NumeroToExtenso. An exception, such as CLng overflow,
    ''' returns "" from the call where it occurs.
    ''' </summary>
    Public Shared Function getInteger(ByVal number As Decimal) As String
        Try

            number = Int(number)
            Dim valor As Decimal
            Select Case number

                ' Int floors, so -3.5 becomes -4 and spells as "-Quatro ".
                Case Is < 0
                    Return "-" & getInteger(-number)
                Case 0
                    Return ""
                Case 1 To 19
                    Dim arrayInteger As String() = {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", "Oito", "Nove", "Dez", "Onze", "Doze", "Treze", "Quatorze", "Quinze", "Dezesseis", "Dezessete", "Dezoito", "Dezenove"}
                    Return arrayInteger(CInt(number - 1)) & " "

                Case 20 To 99
                    Dim arrayInteger As String() = {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", "Noventa"}
                    If (number Mod 10 = 0) Then
                        Return arrayInteger(CInt(CLng(number) \ 10 - 2)) & " "
                    Else
                        Return arrayInteger(CInt(CLng(number) \ 10 - 2)) & " e " & getInteger(number Mod 10)
                    End If

                ' Exactly 100 is "Cem"; 101 to 199 use "Cento", e.g. 150 gives "Cento e Cinquenta
                ' ".
                Case 100
                    Return "Cem "
                Case 101 To 999
                    Dim arrayInteger As String() = {"Cento", "Duzentos", "Trezentos", "Quatrocentos", "Quinhentos", "Seiscentos", "Setecentos", "Oitocentos", "Novecentos"}
                    If (number Mod 100 = 0) Then
                        Return arrayInteger(CInt(CLng(number) \ 100 - 1)) & " "
                    Else
                        Return arrayInteger(CInt(CLng(number) \ 100 - 1)) & " e " & getInteger(number Mod 100)
                    End If

                ' No count word before "Mil": 1050 has remainder 50, at most 100, giving "Mil e
                ' Cinquenta ".
                Case 1000 To 1999
                    valor = number Mod 1000
                    If (valor = 0) Then
                        Return "Mil"
                    ElseIf (valor <= 100) Then
                        Return "Mil e " & getInteger(number Mod 1000)
                    Else
                        Return "Mil, " & getInteger(number Mod 1000)
                    End If
                ' 25300 gives getInteger(25) "Vinte e Cinco " + "Mil, " + getInteger(300)
                ' "Trezentos ".
                Case 2000 To 999999
                    valor = number Mod 1000
                    If (valor = 0) Then
                        Return getInteger(CLng(number) \ 1000) & "Mil"
                    ElseIf (valor <= 100) Then
                        Return getInteger(CLng(number) \ 1000) & "Mil e " & getInteger(number Mod 1000)
                    Else
                        Return getInteger(CLng(number) \ 1000) & "Mil, " & getInteger(number Mod 1000)
                    End If

                Case 1000000 To 1999999
                    valor = number Mod 1000000
                    If (valor = 0) Then
                        Return "Um Milhão"
                    ElseIf (valor <= 100) Then
                        Return getInteger(CLng(number) \ 1000000) & "Milhão e " & getInteger(number Mod 1000000)
                    Else
                        Return getInteger(CLng(number) \ 1000000) & "Milhão, " & getInteger(number Mod 1000000)
                    End If

                Case 2000000 To 999999999
                    valor = number Mod 1000000
                    If (valor = 0) Then
                        Return getInteger(CLng(number) \ 1000000) & " Milhões"
                    ElseIf (valor <= 100) Then
                        Return getInteger(CLng(number) \ 1000000) & "Milhões e " & getInteger(number Mod 1000000)
                    Else
                        Return getInteger(CLng(number) \ 1000000) & "Milhões, " & getInteger(number Mod 1000000)
                    End If

                Case 1000000000 To 1999999999
                    valor = number Mod 1000000000
                    If (valor = 0) Then
                        Return "Um Bilhão"
                    ElseIf (valor <= 100) Then
                        Return getInteger(CLng(number) \ 1000000000) & "Bilhão e " & getInteger(number Mod 1000000000)
                    Else
                        Return getInteger(CLng(number) \ 1000000000) & "Bilhão, " & getInteger(number Mod 1000000000)
                    End If

                ' Reached from 2,000,000,000 up, since negatives and zero are matched earlier.
                Case Else
                    valor = number Mod 1000000000
                    If (valor = 0) Then
                        Return getInteger(CLng(number) \ 1000000000) & " Bilhões"
                    ElseIf (valor <= 100) Then
                        Return getInteger(CLng(number) \ 1000000000) & "Bilhões e " & getInteger(number Mod 1000000000)
                    Else
                        Return getInteger(CLng(number) \ 1000000000) & "Bilhões, " & getInteger(number Mod 1000000000)
                    End If
            End Select


        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Reads XML from My.Settings.UrlBuscaCep2 with cep and formato=xml parameters, and the first
    ''' row's resultado picks the shape. "1" fills UF, cidade, bairro, tipologradouro and logradouro
    ''' with tipo 1. "2" fills UF and cidade with tipo 2. Anything else stores only tipo 0. No rows
    ''' gives Nothing. Any exception, such as a network failure or a missing column, shows the error
    ''' and returns Nothing.
    ''' </summary>
    Public Shared Function BuscaCep2(ByVal cep As String) As Hashtable

        If cep.Trim().Equals("") Then Return Nothing

        Dim resultado As String
        Dim tmp As DataSet
        Dim source As Hashtable = Nothing
        Try
            tmp = New DataSet()
            ' "12345-678" is sent as cep=12345678.
            tmp.ReadXml(My.Settings.UrlBuscaCep2 + "?cep=" + cep.Replace("-", "").Trim() + "&formato=xml")
            If Not IsNothing(tmp) Then
                If tmp.Tables(0).Rows.Count > 0 Then
                    resultado = tmp.Tables(0).Rows(0).Item("resultado").ToString()
                    source = New Hashtable()

                    Select Case resultado
                        Case "1" ' Resultado CEP completo
                            source.Add("UF", tmp.Tables(0).Rows(0).Item("uf").ToString().Trim())
                            source.Add("cidade", tmp.Tables(0).Rows(0).Item("cidade").ToString().Trim())
                            source.Add("bairro", tmp.Tables(0).Rows(0).Item("bairro").ToString().Trim())
                            source.Add("tipologradouro", tmp.Tables(0).Rows(0).Item("tipo_logradouro").ToString().Trim())
                            source.Add("logradouro", tmp.Tables(0).Rows(0).Item("logradouro").ToString().Trim())
                            ' tipo is an Integer while the other values are trimmed Strings.
                            ' Hashtable keys are case-sensitive, so callers need these exact
                            ' spellings.
                            source.Add("tipo", 1)
                        Case "2"
                            source.Add("UF", tmp.Tables(0).Rows(0).Item("uf").ToString().Trim())
                            source.Add("cidade", tmp.Tables(0).Rows(0).Item("cidade").ToString().Trim())
                            source.Add("tipo", 2)
                        Case Else
                            source.Add("tipo", 0)
                    End Select


                End If
            End If
            Return source
        Catch ex As Exception
            MsgBox("Falha ao buscar o cep!" & vbCrLf &
                   ex.ToString())
            Return Nothing
        End Try
    End Function
    'Efetua a busca de Cep 
    Public Shared Function BuscaCep(ByVal cep As String) As Hashtable

        ' Hyphens and dots are stripped and the CEP is appended directly to
        ' My.Settings.UrlBuscaCep: "12.345-678" becomes "12345678".
        If cep.Trim().Equals("") Then Return Nothing

        Dim tmp As DataSet
        Dim source As Hashtable = Nothing
        Try
            tmp = New DataSet()
            tmp.ReadXml(My.Settings.UrlBuscaCep + cep.Replace("-", "").Replace(".", "").Trim())

            If Not IsNothing(tmp) Then
                If tmp.Tables(0).Rows.Count > 0 Then
                    source = New Hashtable()
                    ' The source column is tipoLogradouro here but tipo_logradouro in BuscaCep2,
                    ' yet both store it under "tipologradouro", so callers read either result
                    ' alike. There is no tipo key, and errors return Nothing without a message.
                    source.Add("UF", tmp.Tables(0).Rows(0).Item("uf").ToString().Trim())
                    source.Add("cidade", tmp.Tables(0).Rows(0).Item("cidade").ToString().Trim())
                    source.Add("bairro", tmp.Tables(0).Rows(0).Item("bairro").ToString().Trim())
                    source.Add("tipologradouro", tmp.Tables(0).Rows(0).Item("tipoLogradouro").ToString().Trim())
                    source.Add("logradouro", tmp.Tables(0).Rows(0).Item("logradouro").ToString().Trim())
                End If
            End If

            Return source
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Class
