' Builds the XML files for Brazilian electronic invoices (NF-e) and their related events from rows
' already prepared in the database, saves each one in the PastaRemessas folder and hands its path
' to the form that will send it. ExportarNotas assembles a full invoice from ConfigNfe, TotalNfe,
' ItensNfe, VolumeNfe and DuplicataNfe; ExportarEvento builds a correction letter or a
' cancellation from the Cce table; ExportarInutilizacao builds a request to void a range of
' numbers. Each of them queries through clsFuncoes.CarregarDataTable, gets the XML fragments from
' clsXmlNfe, joins them under a hand-written header, replaces accented capitals and saves with
' Arquivos.SalvarArquivo. All three read settings held outside this module, such as CodEmitente,
' StatusEmitente, VersaoXml and PastaRemessas, and report problems in message boxes, returning
' False instead of throwing. validachavenfe computes or checks the modulus-11 check digit of a
' 44-character access key.
Imports System.Data.SqlClient
Imports System.Threading
Imports System.IO
Module Exportacao
    Public SQL As String = ""
    Dim DirDiretorio As DirectoryInfo
    Dim oFileInfoCollection As FileInfo()
    Dim oFileInfo As FileInfo
    Dim sAtualiza As Thread
    Public tipoOperacaNFe As String = "Autorizacao"

    ''' <summary>
    ''' Returns the whole text of a file, or an empty string when no path is given or the file does
    ''' not exist, so a caller cannot tell an empty file from a missing one.
    ''' </summary>
    Function LerConteudoArquivo(ByVal Arquivo As String) As String
        Dim sLeitura As StreamReader ' leitor de arquivos
        Dim sRetorno As String = "" ' conteúdo do arquivo 
        ' In Visual Basic, comparing a String to Nothing with = is also True for "", so an empty
        ' path takes this branch as well and never reaches File.Exists.
        If Arquivo = Nothing Then ' não havendo arquivo 
            ' não faça nada 
            sRetorno = ""
        Else ' se houver verifica se ele existe 
            If File.Exists(Arquivo) Then ' se ele existir 
                ' instancia o leitor de arquivos e carrega o arquivo 
                sLeitura = File.OpenText(Arquivo)
                ' ler do começo ao fim do arquivo 
                sRetorno = sLeitura.ReadToEnd()
                ' fecha a leitura do arquivo 
                sLeitura.Close()
            End If
        End If
        ' retorna o resultado 
        Return sRetorno
    End Function

    ''' <summary>
    ''' Replaces a fixed list of accented capital letters with plain ones and runs each Replace over
    ''' the whole string in turn; lowercase letters pass through untouched. The acute accent sign is
    ''' dropped outright and "&amp;" becomes "E", so "AÇÃO &amp; CIA" comes out as "ACAO E CIA".
    ''' </summary>
    Function RetiraAcentos(ByVal Conteudo As String) As String
        Conteudo = Replace(Conteudo, "Ç", "C")
        Conteudo = Replace(Conteudo, "Á", "A")
        Conteudo = Replace(Conteudo, "É", "E")
        Conteudo = Replace(Conteudo, "Í", "I")
        Conteudo = Replace(Conteudo, "´", "")
        Conteudo = Replace(Conteudo, "Ã", "A")
        Conteudo = Replace(Conteudo, "Â", "A")
        Conteudo = Replace(Conteudo, "&", "E")
        Conteudo = Replace(Conteudo, "Õ", "O")
        Conteudo = Replace(Conteudo, "Ó", "O")
        Conteudo = Replace(Conteudo, "Ô", "O")
        Conteudo = Replace(Conteudo, "Ä", "A")
        Conteudo = Replace(Conteudo, "Ë", "E")
        Conteudo = Replace(Conteudo, "Ï", "I")
        Conteudo = Replace(Conteudo, "Ö", "A")
        Conteudo = Replace(Conteudo, "Ü", "E")
        Return Conteudo
    End Function

    ''' <summary>
    ''' Computes the modulus-11 check digit over the first 43 characters of an access key. With
    ''' validar True it returns "OK" or "NOK" after comparing the digit with the 44th character;
    ''' with validar False it returns the digit itself as text. Any failure returns "NOK" in either
    ''' mode.
    ''' </summary>
    Function validachavenfe(ByVal chave As String, ByVal validar As Boolean) As String
        Dim i As Integer
        Dim total As Integer
        Dim peso() As Integer
        Dim dígitoverificador As Integer
        Try
            '1 - criando o array de pesos:
            ReDim peso(42)
            '2 - atribuindo valores ao array de peso: 
            'número de elementos no array de pesos: 1 a 42 (43 algarismos), no sentido da esquerda p/ a direita.  
            Dim pesos() As Integer = {4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}
            '3 - Multiplicando cada Algarismo da chave pelo seu respectivo peso: 
            total = 0
            ' Each character goes into peso through an implicit string-to-integer conversion, so a
            ' key shorter than 43 characters or with a non-digit throws here and the Catch returns
            ' "NOK".
            For i = 0 To peso.Length - 1
                peso(i) = chave.Substring(i, 1)
            Next
            '4 - Somando os produtos e calculando dígito verificador DV = 11 – (MOD(soma,11))
            For i = 0 To peso.Length - 1
                ' Adds each digit multiplied by its weight; the digits stored in peso are reused
                ' for this second pass, so peso holds digits, not weights.
                total = total + (peso(i) * pesos(i))
            Next

            ' Int(total / 11) takes the whole quotient, so this leaves total mod 11: a sum of 105
            ' gives 105 - 99 = 6.
            total = total - (11 * Int(total / 11))

            ' A remainder of 0 or 1 would give 11 or 10, which are not single digits, so both map
            ' to 0; otherwise the remainder 6 from the example above gives 11 - 6 = 5.
            If total = 0 Or total = 1 Then
                dígitoverificador = 0
            Else
                dígitoverificador = 11 - total
            End If
            If validar Then
                ' Compares the computed digit with the 44th character; a key of only 43 characters
                ' makes Substring throw and ends in "NOK".
                If dígitoverificador = CInt(chave.Substring(43, 1)) Then
                    Return "OK"
                Else
                    Return "NOK"
                End If
            Else
                ' The Integer is converted implicitly to the function's String result, so a digit
                ' of 5 comes back as "5".
                Return dígitoverificador
            End If

        Catch ex As Exception
            ' Catches conversion and length errors; note that even in compute mode a failure
            ' returns "NOK" rather than a digit, so callers must check for it.
            Return "NOK"
        End Try

    End Function

    ''' <summary>
    ''' Builds the invoice XML for one order and saves it as the key plus ".xml". It returns True
    ''' only when a TotalNfe row exists and the file was written; a missing CST, an order without
    ''' items, a named carrier without CPF/CNPJ, or any exception shows a message and returns False.
    ''' </summary>
    Function ExportarNotas(ByVal parCodOrdem As String, Optional ByVal NotaFiscal As String = "") As Boolean
        Dim xmlReturn As String = ""
        Dim Chave As String = ""
        Dim dtConfigNfe, dtTotalNfe, dtItensNfe, dtVolumeNfe, dtDuplicataNfe As DataTable
        Dim strBairro, strCep, strCidade, strCNPJ, strCodMun, strCodPais, strCodUf, strCRT, strEmitente, strEndereco, strFantEmit, strIE, strModelo, strNumero, strPais, strNomeEmit, strSerie, strTelefone, strTZD, strUf As String
        Dim bolFaturas As Boolean
        Dim dblPrecoTotal As Double
        Dim intItens As Integer
        Dim strInfoAdicional, strAno, strAutorizadosXml, strBairroDestinatario, strBairroTrans, strCepDestinatario, strChave, strCidadeTrsns, strCpfcnpjdestinatario, strCNPJTrans, strFatura, strCodCliente, strCodForn, strcodcidadedestimatario, strCodNf, strPaisDestinatario, strCofins, strObsCont, strComplemento, strAutorizadoBaixar, strCodDestinatario, strDEmi, strDestinatario, strDEntSai, strDuplicata, strChaveDv, strEmailDestinatario, strEnderecoDestinatario, strEndereco_Transportadora, strEndTrans, strEspecie, strFinalidade, strObsFisco, strHEntSai, strICMS, strICMSUFDest, strIdDest, strIdeNota, strIE_Destinatario, strIETrans, strIndFinal, strIndIEDest, strTipoPagamento, strIndPres, strIPI, strItens, strMarca, strMes, strModFrete, strNomeCidadeDestinatario, strNatOp As String
        Dim strNomeDestinatario, strNomepaisdestimatario, strNomeTrans, strArquivo, strNumeroDestinatario, strNumeroVolume, strnumfatura, strNumNf, strNumTrans, strPesoBTransp, strPesoLiquido, strPIS, strPlaca, strProcEmi, strProdutoXml, strQtdeVolume, strRNTC, strTelefoneDestinatario, strTipoAmb, strTipoEmi, strTipoImp, strTipoNf, strTipoDestinatario, strTotal, dblFcpufdest, dblICMSUFDest, dblICMSUFRemet, strOBSDescontoImposto, strTransportadora, strUFDest, strUFTrans, strUFVei, strvalordesconto, dblfxVICMS, strvalorliquido, strvalororiginal, dblBCST, dblfxVBCST, dblVConfins, dblVDesc, strVerProc, dblVFrete, dblVIPI, dblVTotalNota, dblVOutrasDes, dblVPIS, dblVTProd, dblVSeguro, dblICMSST As String
        Dim strCalcCred, strCest, strCFOP, strCodBarra, strCodEnq, strCodigoANP, strCodInterno, strCSTCOFINS, strCST, strCSTIPI, strCSTPIS, strEXTIPI, strVFretetIten, strICMSST, strModBC, strModBCST, strMVaST, strNCM, strProduto, strNumeroItemPedidoCompra, strOrigem, strVOutroitem, strPedidoCompra, strPCOfins, strPerFCPUFDest, strPerICMSInter, strPerICMSInterPart, dblPerICMSUFDest, strPPIS, strAliqIcms, strQcom, strRedBC, strRedBCST, strUCom, strCodigoUFConsumo, strValAprox, strVBCUFDest, strVCalcCred, strVCofins, strValFCPUFDest, strVALICMS, strVICMSST, strValICMSUFDest, strValICMSUFRemet, strVPis, strVBCCofins, strBcicms, strBcpis, strVBCST, strVProd, strVUnCom As String
        Dim strPercIpi, strVIpiIpi, strVbcipiIPI As String
        Dim strvfrete, strvtotfrete, dblVoutro, strVoutrot As Double
        Dim xtItens As Integer
        Dim BolICMSUFDest As Boolean
        Dim intDuplicata As Integer
        Dim booPrimeiraParcela, booUltimaParcela As Boolean
        Dim strNumeroDup, strVigencia, strValor As String

        ' Every step is inside one Try, so any conversion error in any field aborts the whole
        ' export and ends in the generic message in the Catch.
        Try
            ' The emitter's data comes from the ConfigNfe row whose Codigo is CodEmitente, with
            ' the value joined straight into the SQL text.
            dtConfigNfe = clsFuncoes.CarregarDataTable("SELECT Codigo, Razao, Fantasia, CNPJ, IE, Endereco, Bairro, Numero, Cidade, CodMun, Cep, UF, CodUF, Pais, CodPais, CRT, Telefone, NatOp, Serie, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, TZDCce FROM ConfigNfe where Codigo = " & CodEmitente)
            ' If no configuration row exists, no branch below runs and the function ends without a
            ' Return, which for a Boolean Function yields False.
            If dtConfigNfe.Rows.Count > 0 Then
                strNomeEmit = dtConfigNfe.Rows(0)("Razao").ToString
                strFantEmit = dtConfigNfe.Rows(0)("Fantasia").ToString
                strCNPJ = dtConfigNfe.Rows(0)("CNPJ").ToString
                ' The state registration keeps digits only by removing dots, slashes and dashes,
                ' as is also done below for the CEP, phone and CNPJ.
                strIE = dtConfigNfe.Rows(0)("IE").ToString.Replace(".", "").Replace("/", "").Replace("-", "")
                strCRT = dtConfigNfe.Rows(0)("CRT").ToString
                strEndereco = dtConfigNfe.Rows(0)("Endereco").ToString
                strBairro = dtConfigNfe.Rows(0)("Bairro").ToString
                strNumero = dtConfigNfe.Rows(0)("Numero").ToString
                strCep = dtConfigNfe.Rows(0)("Cep").ToString.Replace(".", "").Replace("/", "").Replace("-", "").Replace(" ", "")
                strUf = dtConfigNfe.Rows(0)("UF").ToString
                strCidade = dtConfigNfe.Rows(0)("Cidade").ToString
                strCodMun = dtConfigNfe.Rows(0)("CodMun").ToString
                strCodUf = dtConfigNfe.Rows(0)("CodUF").ToString
                strPais = dtConfigNfe.Rows(0)("Pais").ToString
                strCodPais = dtConfigNfe.Rows(0)("CodPais").ToString
                strTelefone = dtConfigNfe.Rows(0)("Telefone").ToString.Replace(".", "").Replace("(", "").Replace(")", "").Replace("-", "").Replace(" ", "")
                ' The model is fixed at "55" here and passed both to the identification block and
                ' nowhere from the database.
                strModelo = "55"
                strSerie = dtConfigNfe.Rows(0)("Serie").ToString
                strCNPJ = strCNPJ.Replace(".", "").Replace("/", "").Replace("-", "")
                strTZD = dtConfigNfe.Rows(0)("TZDCce").ToString
                ' The emitter fragment is built once here and only placed into the file after the
                ' identification block near the end.
                strEmitente = clsXmlNfe.Emitente(strCNPJ, strNomeEmit, strFantEmit, strEndereco, strNumero, strBairro, strCodMun, strCidade, strUf, strCep, strCodPais, strPais, strTelefone, strIE, strCRT)
                ' The totals row is matched by order, emitter and emitter status; CLng makes a
                ' non-numeric parCodOrdem throw before the query runs.
                dtTotalNfe = clsFuncoes.CarregarDataTable("SELECT Codigo, CodOrdem, NumNF, CodNF, Chave, IndPag, DEmi, DEntSai, HEntSai, CDV, CodCli, VBC, VICMS, VBCST, VST, VProd, VFrete, VSeg, VDesc, VII, VIPI, VPIS, VCOFINS, VOutro, VNF, DCont, HCont, JustCont, NatOp, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, ObsFisco, ObsCont, CodForn, NomeTrans, CNPJTrans, IETRans, EndTrans, BairroTrans, NumTrans, UFTrans, CidadeTrans, Placa, UFVei, RNTC, Serie, NumFatura, ValOrigFatura, ValDescFatura, ValLiqFatura, IndFinal, IndPres, IdDest, IndIEDest, AutXml, ValFCPUFDest, ValICMSUFDest, ValICMSUFRemet, NomeDest, IEDest, CPFDest, EnderecoDest, NumeroDest, ComplementoDest, BairroDest, CidadeDest, CodMunicipioDest, UFDest, CepDest, CodPaisDest, NomePaisDest, TelefoneDest, EmailDest FROM TotalNfe where CodOrdem = " & CLng(parCodOrdem) & " and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'")
                ' Only the first TotalNfe row is used; a second row for the same order is ignored.
                If dtTotalNfe.Rows.Count > 0 Then
                    strNatOp = dtTotalNfe.Rows(0)("NatOp").ToString
                    strTipoNf = dtTotalNfe.Rows(0)("TipoNF").ToString
                    strTipoImp = dtTotalNfe.Rows(0)("TipoImp").ToString
                    strTipoEmi = dtTotalNfe.Rows(0)("TipoEmi").ToString
                    strTipoAmb = dtTotalNfe.Rows(0)("TipoAmb").ToString
                    strFinalidade = dtTotalNfe.Rows(0)("FinNfe").ToString
                    strProcEmi = dtTotalNfe.Rows(0)("ProcEmi").ToString
                    strVerProc = dtTotalNfe.Rows(0)("VerProc").ToString
                    strModFrete = dtTotalNfe.Rows(0)("ModFrete")
                    strTipoPagamento = dtTotalNfe.Rows(0)("IndPag").ToString
                    strAno = Format(Date.Today, "yy")
                    strMes = Format(Date.Today, "MM")
                    strNumNf = dtTotalNfe.Rows(0)("NumNF").ToString
                    strCodNf = dtTotalNfe.Rows(0)("CodNF").ToString
                    Chave = strCodNf
                    strSerie = dtTotalNfe.Rows(0)("Serie").ToString
                    strChave = dtTotalNfe.Rows(0)("Chave").ToString
                    strChaveDv = dtTotalNfe.Rows(0)("CDV").ToString
                    strDEntSai = ""
                    ' The issue date starts as date only, which is the form sent for layout 2.00;
                    ' the other layout appends the time and offset below.
                    strDEmi = Format(CDate(dtTotalNfe.Rows(0)("DEmi")), "yyyy-MM-dd")
                    ' v 3.10
                    If VersaoXml = "2.00" Then
                        strDEntSai = dtTotalNfe.Rows(0)("DEntSai").ToString
                        ' A departure date holding the placeholder value the code checks for is
                        ' treated as not filled in, so the tag is left empty instead of carrying a
                        ' fake date.
                        If strDEntSai.Contains("01/01/1900") Then
                            strDEntSai = ""
                        Else
                            strDEntSai = Format(CDate(dtTotalNfe.Rows(0)("DEntSai")), "yyyy-MM-dd")
                        End If
                    Else
                        ' Builds the full timestamp, for example the date, then "T14:05:00", then
                        ' the offset text stored in the TZDCce column of ConfigNfe.
                        strDEmi = strDEmi & "T" & Format(CDate(dtTotalNfe.Rows(0)("DEmi")), "HH:mm:ss") & strTZD
                        strDEntSai = dtTotalNfe.Rows(0)("DEntSai").ToString
                        If strDEntSai.Contains("01/01/1900") Then
                            strDEntSai = ""
                        Else
                            strDEntSai = Format(CDate(dtTotalNfe.Rows(0)("DEntSai")), "yyyy-MM-dd")
                            ' Departure date and time are combined the same way as the issue
                            ' timestamp, using the same stored offset.
                            strDEntSai = strDEntSai & "T" & Format(CDate(dtTotalNfe.Rows(0)("DEntSai")), "HH:mm:ss") & strTZD
                        End If
                    End If
                    ' The separate departure time is formatted for both layouts; a null HEntSai
                    ' makes CDate throw and ends in the generic error message.
                    strHEntSai = Format(CDate(dtTotalNfe.Rows(0)("HEntSai")), "HH:mm:ss")
                    strIndFinal = dtTotalNfe.Rows(0)("IndFinal").ToString
                    ' v 3.10
                    strIdDest = dtTotalNfe.Rows(0)("IdDest").ToString
                    strIndPres = dtTotalNfe.Rows(0)("IndPres").ToString
                    ' CInt then CStr drops leading zeros from the invoice number, so "000123" is
                    ' sent as "123"; a non-numeric NumNF throws here.
                    strIdeNota = clsXmlNfe.Identificador(strCodUf, strCodNf, strNatOp, strTipoPagamento, strModelo, strSerie, CStr(CInt(strNumNf)), strDEmi, strDEntSai, strHEntSai, strTipoNf, strCodMun, strTipoImp, strTipoEmi, strChaveDv, strTipoAmb, strFinalidade, strProcEmi, strVerProc, parCodOrdem, strIndFinal, strIdDest, strIndPres)
                    strCodCliente = dtTotalNfe.Rows(0)("CodCli").ToString
                    strCodForn = dtTotalNfe.Rows(0)("CodForn").ToString
                    strNomeTrans = dtTotalNfe.Rows(0)("NomeTrans").ToString
                    strCNPJTrans = dtTotalNfe.Rows(0)("CNPJTrans").ToString
                    strIETrans = dtTotalNfe.Rows(0)("IETrans").ToString
                    strEndTrans = dtTotalNfe.Rows(0)("EndTrans").ToString
                    strBairroTrans = dtTotalNfe.Rows(0)("BairroTrans").ToString
                    strNumTrans = dtTotalNfe.Rows(0)("NumTrans").ToString
                    strUFTrans = dtTotalNfe.Rows(0)("UFTrans").ToString
                    strCidadeTrsns = dtTotalNfe.Rows(0)("CidadeTrans").ToString
                    ' The carrier address is composed as street, comma, number, space, district,
                    ' and later has its dots removed.
                    strEndereco_Transportadora = strEndTrans & ", " & strNumTrans & " " & strBairroTrans
                    strPlaca = dtTotalNfe.Rows(0)("Placa").ToString
                    strUFVei = dtTotalNfe.Rows(0)("UFVei").ToString
                    strRNTC = dtTotalNfe.Rows(0)("RNTC").ToString
                    strIndIEDest = dtTotalNfe.Rows(0)("IndIEDest").ToString
                    strTipoDestinatario = ""
                    strDestinatario = ""
                    strCpfcnpjdestinatario = ""
                    strCodDestinatario = ""
                    strIE_Destinatario = ""

                    ' The recipient document is stripped of dots, dashes and slashes before its
                    ' length is checked.
                    strCpfcnpjdestinatario = Replace(Replace(Replace(dtTotalNfe.Rows(0)("CPFDest").ToString, ".", "").ToString, "-", "").ToString, "/", "")

                    ' Exactly 14 digits marks a company ("J"); any other length, including an
                    ' empty value, is handled as a person ("F").
                    If Len(strCpfcnpjdestinatario) = 14 Then
                        ' The recipient's state registration is sent only when IndIEDest is "1";
                        ' otherwise it stays empty even if IEDest has a value.
                        If strIndIEDest = "1" Then
                            strIE_Destinatario = Replace(Replace(Replace(dtTotalNfe.Rows(0)("IEDest").ToString, ".", "").ToString, "/", "").ToString, "-", "").ToString
                        End If
                        strTipoDestinatario = "J"
                    Else
                        strTipoDestinatario = "F"
                        ' For a person the document is read again and only dots and dashes are
                        ' removed.
                        strCpfcnpjdestinatario = Replace(Replace(dtTotalNfe.Rows(0)("CPFDest").ToString, ".", "").ToString, "-", "")
                    End If
                    strNomeDestinatario = dtTotalNfe.Rows(0)("NomeDest").ToString
                    strComplemento = dtTotalNfe.Rows(0)("ComplementoDest").ToString
                    strEnderecoDestinatario = dtTotalNfe.Rows(0)("EnderecoDest").ToString
                    ' "SN" is sent as the street number whenever NumeroDest is empty or null.
                    strNumeroDestinatario = "SN"
                    If dtTotalNfe.Rows(0)("NumeroDest").ToString <> "" Then
                        strNumeroDestinatario = dtTotalNfe.Rows(0)("NumeroDest").ToString
                    End If
                    strBairroDestinatario = dtTotalNfe.Rows(0)("BairroDest").ToString
                    strcodcidadedestimatario = dtTotalNfe.Rows(0)("CodMunicipioDest").ToString
                    strNomeCidadeDestinatario = dtTotalNfe.Rows(0)("CidadeDest").ToString
                    strUFDest = dtTotalNfe.Rows(0)("UFDest").ToString
                    strCepDestinatario = dtTotalNfe.Rows(0)("CepDest").ToString.Replace(".", "").Replace("/", "").Replace("-", "").Replace(" ", "")
                    strPaisDestinatario = dtTotalNfe.Rows(0)("CodPaisDest").ToString
                    strNomepaisdestimatario = dtTotalNfe.Rows(0)("NomePaisDest").ToString
                    strTelefoneDestinatario = dtTotalNfe.Rows(0)("TelefoneDest").ToString
                    ' Phone punctuation is removed only when a phone was stored, so an empty phone
                    ' stays empty.
                    If strTelefoneDestinatario <> "" Then
                        strTelefoneDestinatario = Replace(Replace(Replace(Replace(dtTotalNfe.Rows(0)("TelefoneDest").ToString, "(", "").ToString, ")", "").ToString, " ", "").ToString, "-", "").ToString
                    End If
                    strEmailDestinatario = clsFuncoes.CaracInvalido(dtTotalNfe.Rows(0)("EmailDest").ToString)
                    ' The recipient fragment receives the type letter chosen above so the builder
                    ' can tell company from person.
                    strDestinatario = clsXmlNfe.Destinatario(strTipoDestinatario, strCpfcnpjdestinatario, strNomeDestinatario, strEnderecoDestinatario, strNumeroDestinatario, strBairroDestinatario, strcodcidadedestimatario, strNomeCidadeDestinatario, strUFDest, strCepDestinatario, strPaisDestinatario, strNomepaisdestimatario, strTelefoneDestinatario, strIE_Destinatario, strEmailDestinatario, strIndIEDest, strComplemento)

                    strAutorizadosXml = ""
                    strAutorizadoBaixar = dtTotalNfe.Rows(0)("AutXml").ToString

                    ' AutXml holds several documents separated by "|", each of which may see the
                    ' XML; empty pieces, such as after a trailing "|", are skipped.
                    If strAutorizadoBaixar <> "" Then
                        Dim Splitado As Array = Split(strAutorizadoBaixar, "|")
                        For i As Integer = 0 To Splitado.Length - 1
                            Dim resultado As String = Splitado(i)
                            If resultado <> "" Then
                                ' An entry written with a "/" is taken as a formatted CNPJ and
                                ' sent as a company; any entry without one is sent as a CPF, so an
                                ' unformatted CNPJ would be sent as a person.
                                If resultado.Contains("/") Then
                                    resultado = resultado.Replace(".", "").Replace("-", "").Replace("/", "")
                                    strAutorizadosXml += clsXmlNfe.Autorizacao(resultado, "J")
                                Else
                                    resultado = resultado.Replace(".", "").Replace("-", "")
                                    strAutorizadosXml += clsXmlNfe.Autorizacao(resultado, "F")
                                End If
                            End If
                        Next
                    End If

                    'Itens da Nfe
                    intItens = 0
                    dblPrecoTotal = 0
                    strItens = ""
                    ' Items are read in Codigo order, and that order gives the item numbers: the
                    ' first row is item 1.
                    dtItensNfe = clsFuncoes.CarregarDataTable("SELECT Codigo, CodOrdem, CodProd, Produto, CodInterno, CodBarra, NCM, CFOP, EXTIPI, UCom, QCom, VUnCom, VProd, Origem, CSTICMS, ModBC, VBCICMS, ICMS, ValICMS, RedBC, ModBCST, VBCST, RedBCST, MVaST, ICMSST, ValICMSST, CalcCred, CodEnq, CSTIPI, VBCIPI, PerIPI, ValIPI, CSTPIS, VBCPIS, PerPIS, valPIS, CSTCOFINS, VCBCOFINS, PerCOFINS, ValCOFINS, VCalcCred, ValAprox, CodigoANP, UFComb, Cest, ValBCUFDest, PerFCPUFDest, PerICMSUFDest, PerICMSInter, PerICMSInterPart, ValFCPUFDest, ValICMSUFDest, ValICMSUFRemet, PedCompra, NumItemCompra FROM ItensNfe where CodOrdem = " & CLng(parCodOrdem) & " and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "' order by Codigo")
                    strProdutoXml = ""
                    strICMS = ""
                    strIPI = ""
                    strPIS = ""
                    strCofins = ""
                    strICMSUFDest = ""
                    ' The totals for the invoice are built only after every item has passed the
                    ' checks in this loop.
                    If dtItensNfe.Rows.Count > 0 Then
                        For intItens = 0 To dtItensNfe.Rows.Count - 1
                            ' A single item without CST cancels the whole export; the message pads
                            ' the invoice number to six digits, so 123 shows as "000123".
                            If dtItensNfe.Rows(intItens)("CSTICMS").ToString = "" Then
                                MsgBox("O CST do produto " & dtItensNfe.Rows(intItens)("CodInterno").ToString & " da NF " & Format(CInt(strNumNf), "000000") & " não foi informado, FAVOR VERIFICAR!" & vbCrLf & "Nenhuma nota será exportada!", vbInformation)
                                Return False
                            Else
                                strCodInterno = ""
                                ' Each optional column is checked both against the text "Null" and
                                ' against "", because a database null turns into "" through
                                ' ToString; either way the field stays empty.
                                If dtItensNfe.Rows(intItens)("CodInterno").ToString <> "Null" And dtItensNfe.Rows(intItens)("CodInterno").ToString <> "" Then
                                    strCodInterno = dtItensNfe.Rows(intItens)("CodInterno").ToString
                                End If
                                strCodBarra = ""
                                If dtItensNfe.Rows(intItens)("CodBarra").ToString <> "Null" And dtItensNfe.Rows(intItens)("CodBarra").ToString <> "" Then
                                    strCodBarra = dtItensNfe.Rows(intItens)("CodBarra").ToString
                                End If
                                strProduto = ""
                                If dtItensNfe.Rows(intItens)("Produto").ToString <> "Null" And dtItensNfe.Rows(intItens)("Produto").ToString <> "" Then
                                    strProduto = dtItensNfe.Rows(intItens)("Produto").ToString
                                End If
                                strNCM = ""
                                If dtItensNfe.Rows(intItens)("NCM").ToString <> "Null" And dtItensNfe.Rows(intItens)("NCM").ToString <> "" Then
                                    strNCM = dtItensNfe.Rows(intItens)("NCM").ToString
                                End If
                                strCest = ""
                                If dtItensNfe.Rows(intItens)("Cest").ToString <> "Null" And dtItensNfe.Rows(intItens)("Cest").ToString <> "" Then
                                    strCest = dtItensNfe.Rows(intItens)("Cest").ToString
                                End If
                                strEXTIPI = ""
                                If dtItensNfe.Rows(intItens)("EXTIPI").ToString <> "Null" And dtItensNfe.Rows(intItens)("EXTIPI").ToString <> "" Then
                                    strEXTIPI = dtItensNfe.Rows(intItens)("EXTIPI").ToString
                                End If
                                strCFOP = ""
                                If dtItensNfe.Rows(intItens)("CFOP").ToString <> "Null" And dtItensNfe.Rows(intItens)("CFOP").ToString <> "" Then
                                    ' The CFOP is sent without dots, so "5.102" becomes "5102".
                                    strCFOP = Replace(dtItensNfe.Rows(intItens)("CFOP").ToString, ".", "").ToString
                                End If
                                strUCom = ""
                                If dtItensNfe.Rows(intItens)("UCom").ToString <> "Null" And dtItensNfe.Rows(intItens)("UCom").ToString <> "" Then
                                    strUCom = dtItensNfe.Rows(intItens)("UCom").ToString
                                End If
                                strQcom = ""
                                If dtItensNfe.Rows(intItens)("QCom").ToString <> "Null" And dtItensNfe.Rows(intItens)("QCom").ToString <> "" Then
                                    ' Quantity and unit price are rounded to four places while
                                    ' values use two: FormatNumber rounds and groups, CDec reads
                                    ' it back, and the comma is turned into the dot the XML needs,
                                    ' so under a decimal-comma culture "1234,56789" becomes
                                    ' "1234.5679".
                                    strQcom = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("QCom").ToString), 4)).ToString, ",", ".").ToString
                                End If
                                strVUnCom = ""
                                If dtItensNfe.Rows(intItens)("VUnCom").ToString <> "Null" And dtItensNfe.Rows(intItens)("VUnCom").ToString <> "" Then
                                    strVUnCom = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("VUnCom").ToString), 4)).ToString, ",", ".").ToString
                                End If
                                strVProd = ""
                                If dtItensNfe.Rows(intItens)("VProd").ToString <> "Null" And dtItensNfe.Rows(intItens)("VProd").ToString <> "" Then
                                    strVProd = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("VProd").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                '--Verificação da Margem para acertar os 2 centavos
                                xtItens = dtItensNfe.Rows.Count
                                strvfrete = 0
                                strvtotfrete = 0

                                If dtTotalNfe.Rows(0)("VFrete").ToString <> "" Then
                                    strvtotfrete = dtTotalNfe.Rows(0)("VFrete").ToString
                                End If
                                ' Each item first gets an equal share of the total freight; with
                                ' 10.00 over 3 items the share is 3.3333.
                                strvfrete = strvtotfrete / xtItens

                                ' Formatting with "0.00" and assigning back to the Double rounds
                                ' the share to two places, so 3.3333 becomes 3.33.
                                strvfrete = strvfrete.ToString("0.00")

                                ' The last item takes what remains, so the shares add up exactly
                                ' to the total: 10.00 - 3.33 × 2 = 3.34.
                                If intItens = xtItens - 1 Then
                                    strvfrete = strvfrete * intItens
                                    strvfrete = strvtotfrete - strvfrete
                                End If

                                strVFretetIten = ""
                                ' A zero or negative share leaves the item's freight tag empty, so
                                ' an invoice with no freight sends none per item.
                                If strvfrete > 0 Then
                                    strVFretetIten = Replace(strvfrete.ToString("0.00"), ",", ".")
                                End If

                                dblVoutro = 0
                                strVoutrot = 0
                                If dtTotalNfe.Rows(0)("VOutro").ToString <> "" Then
                                    strVoutrot = dtTotalNfe.Rows(0)("VOutro").ToString
                                End If
                                ' Other expenses are split exactly like the freight, with the last
                                ' item taking the rounding remainder.
                                dblVoutro = strVoutrot / xtItens

                                dblVoutro = dblVoutro.ToString("0.00")

                                If intItens = xtItens - 1 Then
                                    dblVoutro = dblVoutro * intItens
                                    dblVoutro = strVoutrot - dblVoutro
                                End If

                                strVOutroitem = ""
                                If dblVoutro > 0 Then
                                    strVOutroitem = Replace(dblVoutro.ToString("0.00"), ",", ".")
                                End If

                                strCodigoANP = ""
                                strCodigoUFConsumo = ""
                                ' The fuel state code is read only when an ANP code is present;
                                ' without one both values stay empty.
                                If dtItensNfe.Rows(intItens)("CodigoANP").ToString <> "" Then
                                    strCodigoANP = dtItensNfe.Rows(intItens)("CodigoANP").ToString
                                    strCodigoUFConsumo = dtItensNfe.Rows(intItens)("UFComb").ToString
                                End If

                                strPedidoCompra = ""
                                strNumeroItemPedidoCompra = ""
                                ' The item number of the purchase order is read only when a
                                ' purchase order is given.
                                If dtItensNfe.Rows(intItens)("PedCompra").ToString <> "" Then
                                    strPedidoCompra = dtItensNfe.Rows(intItens)("PedCompra").ToString
                                    strNumeroItemPedidoCompra = dtItensNfe.Rows(intItens)("NumItemCompra").ToString
                                End If

                                ' The product fragment gets its item number as intItens + 1, so
                                ' item numbers start at 1.
                                strProdutoXml = clsXmlNfe.Produto(CStr(intItens + 1), strCodInterno, strCodBarra, strProduto, strNCM, strCFOP, strUCom, strQcom, strVUnCom, strVProd, strVFretetIten, strVOutroitem, "1", strCodigoANP, strCodigoUFConsumo, strCest, strPedidoCompra, strNumeroItemPedidoCompra)

                                ' ValAprox defaults to "0.00" for the ICMS block; when present, it
                                ' is also added to dblPrecoTotal, which becomes the approximate
                                ' tax total in the header totals.
                                strValAprox = "0.00"
                                If dtItensNfe.Rows(intItens)("ValAprox").ToString <> "Null" And dtItensNfe.Rows(intItens)("ValAprox").ToString <> "" Then
                                    strValAprox = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ValAprox").ToString), 2)).ToString, ",", ".").ToString
                                    ''Para So no cabeçalho
                                    Dim ValAprox As Double = CDbl(strValAprox.Replace(".", ","))
                                    dblPrecoTotal = dblPrecoTotal + CDbl(ValAprox.ToString("0.00"))

                                End If
                                '>>>>>>>>> ICMS <<<<<<<<<<<<
                                strCST = ""
                                ' CST is known to be filled here, since an empty CST already ended
                                ' the export above.
                                If dtItensNfe.Rows(intItens)("CSTICMS").ToString <> "Null" And dtItensNfe.Rows(intItens)("CSTICMS").ToString <> "" Then
                                    strCST = dtItensNfe.Rows(intItens)("CSTICMS").ToString
                                End If
                                strOrigem = ""
                                If dtItensNfe.Rows(intItens)("Origem").ToString <> "Null" And dtItensNfe.Rows(intItens)("Origem").ToString <> "" Then
                                    strOrigem = dtItensNfe.Rows(intItens)("Origem").ToString
                                End If
                                strModBC = ""
                                If dtItensNfe.Rows(intItens)("ModBC").ToString <> "Null" And dtItensNfe.Rows(intItens)("ModBC").ToString <> "" Then
                                    strModBC = dtItensNfe.Rows(intItens)("ModBC").ToString
                                End If
                                strBcicms = ""
                                If dtItensNfe.Rows(intItens)("VBCICMS").ToString <> "Null" And dtItensNfe.Rows(intItens)("VBCICMS").ToString <> "" Then
                                    strBcicms = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("VBCICMS").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strRedBC = ""
                                If dtItensNfe.Rows(intItens)("RedBC").ToString <> "Null" And dtItensNfe.Rows(intItens)("RedBC").ToString <> "" Then
                                    strRedBC = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("RedBC").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strAliqIcms = ""
                                If dtItensNfe.Rows(intItens)("ICMS").ToString <> "Null" And dtItensNfe.Rows(intItens)("ICMS").ToString <> "" Then
                                    strAliqIcms = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ICMS").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strVALICMS = ""
                                If dtItensNfe.Rows(intItens)("ValICMS").ToString <> "Null" And dtItensNfe.Rows(intItens)("ValICMS").ToString <> "" Then
                                    strVALICMS = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ValICMS").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strModBCST = ""
                                If dtItensNfe.Rows(intItens)("ModBCST").ToString <> "Null" And dtItensNfe.Rows(intItens)("ModBCST").ToString <> "" Then
                                    strModBCST = dtItensNfe.Rows(intItens)("ModBCST").ToString
                                End If
                                strMVaST = ""
                                If dtItensNfe.Rows(intItens)("MVaST").ToString <> "Null" And dtItensNfe.Rows(intItens)("MVaST").ToString <> "" Then
                                    strMVaST = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("MVaST").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strRedBCST = ""
                                If dtItensNfe.Rows(intItens)("RedBCST").ToString <> "Null" And dtItensNfe.Rows(intItens)("RedBCST").ToString <> "" Then
                                    strRedBCST = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("RedBCST").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strVBCST = ""
                                If dtItensNfe.Rows(intItens)("VBCST").ToString <> "Null" And dtItensNfe.Rows(intItens)("VBCST").ToString <> "" Then
                                    strVBCST = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("VBCST").ToString), 2)).ToString, ",", ".").ToString
                                End If

                                strICMSST = ""
                                If dtItensNfe.Rows(intItens)("ICMSST").ToString <> "Null" And dtItensNfe.Rows(intItens)("ICMSST").ToString <> "" Then
                                    strICMSST = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ICMSST").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strVICMSST = ""
                                If dtItensNfe.Rows(intItens)("ValICMSST").ToString <> "Null" And dtItensNfe.Rows(intItens)("ValICMSST").ToString <> "" Then
                                    strVICMSST = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ValICMSST").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                ' The credit rate and value default to "0" instead of "" when not
                                ' stored.
                                strCalcCred = "0"
                                If dtItensNfe.Rows(intItens)("CalcCred").ToString <> "Null" And dtItensNfe.Rows(intItens)("CalcCred").ToString <> "" Then
                                    strCalcCred = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("CalcCred").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strVCalcCred = "0"
                                If dtItensNfe.Rows(intItens)("VCalcCred").ToString <> "Null" And dtItensNfe.Rows(intItens)("VCalcCred").ToString <> "" Then
                                    strVCalcCred = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("VCalcCred").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                '--Create-ICMS--'
                                strICMS = clsXmlNfe.ICMS(strCST, strOrigem, strModBC, strBcicms, strRedBC, strAliqIcms, strVALICMS, strModBCST, strMVaST, strRedBCST, strVBCST, strICMSST, strVICMSST, strCalcCred, strVCalcCred, strValAprox)
                                '>>>>>>>>> IPI <<<<<<<<<<<<
                                strCodEnq = dtItensNfe.Rows(intItens)("CodEnq").ToString
                                strCSTIPI = dtItensNfe.Rows(intItens)("CSTIPI").ToString
                                ' The IPI fragment is built only for items with an IPI CST;
                                ' without one strIPI is empty and the item carries no IPI group.
                                If strCSTIPI <> "" Then
                                    strVIpiIpi = ""
                                    If dtItensNfe.Rows(intItens)("ValIPI").ToString <> "Null" And dtItensNfe.Rows(intItens)("ValIPI").ToString <> "" Then
                                        strVIpiIpi = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ValIPI").ToString), 2)).ToString, ",", ".").ToString
                                    End If
                                    strVbcipiIPI = "0.00"
                                    strPercIpi = "0.00"
                                    ' Base and rate are sent only when the stored rate is above
                                    ' zero; otherwise both go as "0.00" while the IPI value may
                                    ' still be filled.
                                    If dtItensNfe.Rows(intItens)("PerIPI").ToString <> "" Then
                                        If CDec(dtItensNfe.Rows(intItens)("PerIPI").ToString) > 0 Then
                                            strVbcipiIPI = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("VBCIPI").ToString), 2)).ToString, ",", ".").ToString
                                            strPercIpi = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("PerIPI").ToString), 2)).ToString, ",", ".").ToString
                                        End If
                                    End If
                                    '--Create-IPI--'
                                    strIPI = clsXmlNfe.IPI(strCodEnq, strCSTIPI, strVbcipiIPI, strPercIpi, strVIpiIpi)
                                Else
                                    strIPI = ""
                                End If
                                '>>>>>>>>> PIS <<<<<<<<<<<<
                                strVPis = ""
                                If dtItensNfe.Rows(intItens)("ValPIS").ToString <> "Null" And dtItensNfe.Rows(intItens)("ValPIS").ToString <> "" Then
                                    strVPis = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ValPIS").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strBcpis = ""
                                If dtItensNfe.Rows(intItens)("VBCPIS").ToString <> "Null" And dtItensNfe.Rows(intItens)("VBCPIS").ToString <> "" Then
                                    strBcpis = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("VBCPIS").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strPPIS = ""
                                If dtItensNfe.Rows(intItens)("PerPIS").ToString <> "Null" And dtItensNfe.Rows(intItens)("PerPIS").ToString <> "" Then
                                    strPPIS = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("PerPIS").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strCSTPIS = dtItensNfe.Rows(intItens)("CSTPIS").ToString
                                ' The PIS fragment is built for every item, even when all its
                                ' values are empty.
                                strPIS = clsXmlNfe.PIS(strCSTPIS, strBcpis, strPPIS, strVPis)
                                '>>>>>>>>> COFINS <<<<<<<<<<<<
                                strVCofins = ""
                                If dtItensNfe.Rows(intItens)("ValCOFINS").ToString <> "Null" And dtItensNfe.Rows(intItens)("ValCOFINS").ToString <> "" Then
                                    strVCofins = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ValCOFINS").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strVBCCofins = ""
                                If dtItensNfe.Rows(intItens)("VCBCOFINS").ToString <> "Null" And dtItensNfe.Rows(intItens)("VCBCOFINS").ToString <> "" Then
                                    strVBCCofins = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("VCBCOFINS").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strPCOfins = ""
                                If dtItensNfe.Rows(intItens)("PerCOFINS").ToString <> "Null" And dtItensNfe.Rows(intItens)("PerCOFINS").ToString <> "" Then
                                    strPCOfins = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("PerCOFINS").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                ' The COFINS fragment is built for every item, with the interstate
                                ' flag set just below.
                                strCSTCOFINS = dtItensNfe.Rows(intItens)("CSTCOFINS").ToString
                                BolICMSUFDest = False
                                strVBCUFDest = ""
                                ' A value in ValBCUFDest marks the item as carrying the interstate
                                ' ICMS for the destination state; that flag goes to the COFINS
                                ' builder and decides whether the ICMSUFDest group is built.
                                If dtItensNfe.Rows(intItens)("ValBCUFDest").ToString <> "Null" And dtItensNfe.Rows(intItens)("ValBCUFDest").ToString <> "" Then
                                    strVBCUFDest = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ValBCUFDest").ToString), 2)).ToString, ",", ".").ToString
                                    BolICMSUFDest = True
                                End If
                                '--Create-COFINS--'
                                strCofins = clsXmlNfe.COFINS(strCSTCOFINS, strVBCCofins, strPCOfins, strVCofins, BolICMSUFDest)
                                'ICMS UF Dest
                                strPerFCPUFDest = ""
                                If dtItensNfe.Rows(intItens)("PerFCPUFDest").ToString <> "Null" And dtItensNfe.Rows(intItens)("PerFCPUFDest").ToString <> "" Then
                                    strPerFCPUFDest = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("PerFCPUFDest").ToString), 2)).ToString, ",", ".").ToString
                                End If

                                ' The interstate percentages and values below follow the same rule
                                ' as the others: empty when null, otherwise rounded to two places
                                ' with a dot.
                                dblPerICMSUFDest = ""
                                If dtItensNfe.Rows(intItens)("PerICMSUFDest").ToString <> "Null" And dtItensNfe.Rows(intItens)("PerICMSUFDest").ToString <> "" Then
                                    dblPerICMSUFDest = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("PerICMSUFDest").ToString), 2)).ToString, ",", ".").ToString
                                End If

                                strPerICMSInter = ""
                                If dtItensNfe.Rows(intItens)("PerICMSInter").ToString <> "Null" And dtItensNfe.Rows(intItens)("PerICMSInter").ToString <> "" Then
                                    strPerICMSInter = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("PerICMSInter").ToString), 2)).ToString, ",", ".").ToString
                                End If

                                strPerICMSInterPart = ""
                                If dtItensNfe.Rows(intItens)("PerICMSInterPart").ToString <> "Null" And dtItensNfe.Rows(intItens)("PerICMSInterPart").ToString <> "" Then
                                    strPerICMSInterPart = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("PerICMSInterPart").ToString), 2)).ToString, ",", ".").ToString
                                End If

                                strValFCPUFDest = ""
                                If dtItensNfe.Rows(intItens)("ValFCPUFDest").ToString <> "Null" And dtItensNfe.Rows(intItens)("ValFCPUFDest").ToString <> "" Then
                                    strValFCPUFDest = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ValFCPUFDest").ToString), 2)).ToString, ",", ".").ToString
                                End If

                                strValICMSUFDest = ""
                                If dtItensNfe.Rows(intItens)("ValICMSUFDest").ToString <> "Null" And dtItensNfe.Rows(intItens)("ValICMSUFDest").ToString <> "" Then
                                    strValICMSUFDest = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ValICMSUFDest").ToString), 2)).ToString, ",", ".").ToString
                                End If

                                strValICMSUFRemet = ""
                                If dtItensNfe.Rows(intItens)("ValICMSUFRemet").ToString <> "Null" And dtItensNfe.Rows(intItens)("ValICMSUFRemet").ToString <> "" Then
                                    strValICMSUFRemet = Replace(CDec(FormatNumber(CDec(dtItensNfe.Rows(intItens)("ValICMSUFRemet").ToString), 2)).ToString, ",", ".").ToString
                                End If
                                strICMSUFDest = ""
                                ' Without a destination base the ICMSUFDest group is left empty
                                ' for this item.
                                If BolICMSUFDest Then
                                    strICMSUFDest = clsXmlNfe.ICMSUFDest(strVBCUFDest, strPerFCPUFDest, dblPerICMSUFDest, strPerICMSInter, strPerICMSInterPart, strValFCPUFDest, strValICMSUFDest, strValICMSUFRemet)
                                End If

                                ' Each item adds its product, ICMS, IPI, PIS, COFINS and
                                ' interstate blocks in that order.
                                strItens = strItens & strProdutoXml & strICMS & strIPI & strPIS & strCofins & strICMSUFDest
                            End If
                        Next
                        'Totais da Nota fiscal 
                    Else
                        ' An order with no item rows stops the export with a message and returns
                        ' False.
                        MsgBox("Nota Fiscal sem Itens para ser Exportada, favor verificar!", vbInformation)
                        Return False
                    End If
                    'fxVBCST 
                    dblfxVBCST = "0.00"
                    ' The header totals come from the TotalNfe row, each defaulting to "0.00" when
                    ' empty and otherwise rounded to two places with a dot.
                    If dtTotalNfe.Rows(0)("VBC").ToString <> "Null" And dtTotalNfe.Rows(0)("VBC").ToString <> "" Then
                        dblfxVBCST = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VBC").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    dblfxVICMS = "0.00"
                    If dtTotalNfe.Rows(0)("VICMS").ToString <> "Null" And dtTotalNfe.Rows(0)("VICMS").ToString <> "" Then
                        dblfxVICMS = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VICMS").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    dblFcpufdest = "0.00"
                    If dtTotalNfe.Rows(0)("ValFCPUFDest").ToString <> "Null" And dtTotalNfe.Rows(0)("ValFCPUFDest").ToString <> "" Then
                        dblFcpufdest = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("ValFCPUFDest").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    dblICMSUFDest = "0.00"
                    If dtTotalNfe.Rows(0)("ValICMSUFDest").ToString <> "Null" And dtTotalNfe.Rows(0)("ValICMSUFDest").ToString <> "" Then
                        dblICMSUFDest = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("ValICMSUFDest").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    dblICMSUFRemet = "0.00"
                    If dtTotalNfe.Rows(0)("ValICMSUFRemet").ToString <> "Null" And dtTotalNfe.Rows(0)("ValICMSUFRemet").ToString <> "" Then
                        dblICMSUFRemet = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("ValICMSUFRemet").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    'fxBCST  "0"
                    dblBCST = "0.00"
                    If dtTotalNfe.Rows(0)("VBCST").ToString <> "Null" And dtTotalNfe.Rows(0)("VBCST").ToString <> "" Then
                        dblBCST = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VBCST").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    'fxICMSST  "0"
                    dblICMSST = "0.00"
                    If dtTotalNfe.Rows(0)("VST").ToString <> "Null" And dtTotalNfe.Rows(0)("VST").ToString <> "" Then
                        dblICMSST = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VST").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    'fxTotalPro  "0"
                    dblVTProd = "0.00"
                    If dtTotalNfe.Rows(0)("VProd").ToString <> "Null" And dtTotalNfe.Rows(0)("VProd").ToString <> "" Then
                        dblVTProd = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VProd").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    'fxVlrFrete  "0"
                    dblVFrete = "0.00"
                    If dtTotalNfe.Rows(0)("VFrete").ToString <> "Null" And dtTotalNfe.Rows(0)("VFrete").ToString <> "" Then
                        dblVFrete = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VFrete").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    'fxValSeguro  "0"
                    dblVSeguro = "0.00"
                    If dtTotalNfe.Rows(0)("VSeg").ToString <> "Null" And dtTotalNfe.Rows(0)("VSeg").ToString <> "" Then
                        dblVSeguro = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VSeg").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    'fxVlrDesc  "0"
                    dblVDesc = "0.00"
                    If dtTotalNfe.Rows(0)("VDesc").ToString <> "Null" And dtTotalNfe.Rows(0)("VDesc").ToString <> "" Then
                        dblVDesc = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VDesc").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    ''fxValIpi  "0"
                    dblVIPI = "0.00"
                    If dtTotalNfe.Rows(0)("VIPI").ToString <> "Null" And dtTotalNfe.Rows(0)("VIPI").ToString <> "" Then
                        dblVIPI = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VIPI").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    'fxValPis  "0"
                    dblVPIS = "0.00"
                    If dtTotalNfe.Rows(0)("VPIS").ToString <> "Null" And dtTotalNfe.Rows(0)("VPIS").ToString <> "" Then
                        dblVPIS = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VPIS").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    'fxValCofins  "0"
                    dblVConfins = "0.00"
                    If dtTotalNfe.Rows(0)("VCOFINS").ToString <> "Null" And dtTotalNfe.Rows(0)("VCOFINS").ToString <> "" Then
                        dblVConfins = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VCOFINS").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    'fxValOutrasDesp  "0"
                    dblVOutrasDes = "0.00"
                    If dtTotalNfe.Rows(0)("VOutro").ToString <> "Null" And dtTotalNfe.Rows(0)("VOutro").ToString <> "" Then
                        dblVOutrasDes = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VOutro").ToString), 2)).ToString, ",", ".").ToString
                    End If

                    'fxTotalNota  "0"
                    dblVTotalNota = "0.00"
                    If dtTotalNfe.Rows(0)("VNF").ToString <> "Null" And dtTotalNfe.Rows(0)("VNF").ToString <> "" Then
                        dblVTotalNota = Replace(CDec(FormatNumber(CDec(dtTotalNfe.Rows(0)("VNF").ToString), 2)).ToString, ",", ".").ToString
                    End If
                    strOBSDescontoImposto = ""
                    ' When DeOlhoNoImposto is set, the sum of the items' approximate tax values is
                    ' sent with the totals, rounded to two places.
                    If DeOlhoNoImposto = True Then
                        'IBPT
                        If dblPrecoTotal.ToString <> "Null" And dblPrecoTotal.ToString <> "" Then
                            strOBSDescontoImposto = Replace(CDec(FormatNumber(CDec(dblPrecoTotal), 2)).ToString, ",", ".").ToString
                        End If
                    End If
                    ' strICMSUFDest still holds the last item's interstate fragment when passed
                    ' here.
                    strTotal = clsXmlNfe.Total(dblfxVBCST, dblfxVICMS, dblBCST, dblICMSST, dblVTProd, dblVFrete, dblVSeguro, dblVDesc, "0.00", dblVIPI, dblVPIS, dblVConfins, dblVOutrasDes, dblVTotalNota, strOBSDescontoImposto, dblFcpufdest, dblICMSUFDest, dblICMSUFRemet, strICMSUFDest)

                    'Transportadora
                    If strNomeTrans <> "Null" And strNomeTrans <> "" Then
                        If strIETrans.Length > 0 And strIETrans <> "Null" Then
                            strIETrans = Replace(Replace(Replace(strIETrans, ".", "").ToString, "/", "").ToString, "-", "")
                        End If
                        If strEndereco_Transportadora <> "Null" And strEndereco_Transportadora <> "" Then
                            strEndereco_Transportadora = Replace(strEndereco_Transportadora, ".", "").ToString
                        End If
                        If strCNPJTrans <> "Null" And strCNPJTrans <> "" Then
                            ' The carrier document is sent with dots, slashes and dashes removed
                            ' and surrounding spaces trimmed.
                            If Len(Trim(Replace(Replace(Replace(strCNPJTrans, ".", "").ToString, "/", "").ToString, "-", ""))) = 11 Then
                                strCNPJTrans = Trim(Replace(Replace(Replace(strCNPJTrans, ".", "").ToString, "/", "").ToString, "-", ""))
                            Else
                                strCNPJTrans = Trim(Replace(Replace(Replace(strCNPJTrans, ".", "").ToString, "/", "").ToString, "-", ""))
                            End If
                        Else
                            ' A named carrier without CPF/CNPJ stops the export for this invoice
                            ' with a message.
                            MsgBox("Transportador da Nota: " & strNumNf & " sem CPF/CNPJ Definido! Favor Verificar!" & vbCrLf & "Nenhuma Nota Será Exportada!", vbExclamation)
                            Return False
                        End If
                        ' The vehicle plate is sent without its dash.
                        If strPlaca <> "Null" And strPlaca <> "" Then
                            strPlaca = Replace(strPlaca, "-", "").ToString
                        End If
                    End If

                    'Volume
                    strQtdeVolume = ""
                    strEspecie = ""
                    strMarca = ""
                    strNumeroVolume = ""
                    strPesoLiquido = ""
                    strPesoBTransp = ""
                    ' Only the first volume row for the order is used; with none, every volume
                    ' field stays empty.
                    dtVolumeNfe = clsFuncoes.CarregarDataTable("SELECT Qtde, Especie, Marca, Numero, PesoLiq, PesoBruto FROM VolumeNfe where CodOrdem = " & CLng(parCodOrdem) & " and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'")
                    If dtVolumeNfe.Rows.Count > 0 Then
                        strQtdeVolume = dtVolumeNfe.Rows(0)("Qtde").ToString
                        strEspecie = dtVolumeNfe.Rows(0)("Especie").ToString
                        strMarca = dtVolumeNfe.Rows(0)("Marca").ToString
                        strNumeroVolume = dtVolumeNfe.Rows(0)("Numero").ToString
                        strPesoLiquido = dtVolumeNfe.Rows(0)("PesoLiq").ToString
                        strPesoBTransp = dtVolumeNfe.Rows(0)("PesoBruto").ToString
                    End If

                    ' The transport fragment is always built, also when no carrier or volume was
                    ' found.
                    strTransportadora = clsXmlNfe.Transportadora(strModFrete, strCNPJTrans, strNomeTrans, strIETrans, strEndereco_Transportadora, strCidadeTrsns, strUFTrans, strPlaca, strUFVei, strRNTC, strQtdeVolume, strEspecie, strMarca, strNumeroVolume, strPesoLiquido, strPesoBTransp)
                    'Fatura
                    strnumfatura = dtTotalNfe.Rows(0)("NumFatura").ToString
                    strvalororiginal = dtTotalNfe.Rows(0)("ValOrigFatura").ToString
                    strvalordesconto = dtTotalNfe.Rows(0)("ValDescFatura").ToString
                    strvalorliquido = dtTotalNfe.Rows(0)("ValLiqFatura").ToString
                    bolFaturas = False
                    strFatura = ""
                    ' A billing block is built when any of its four fields has a value; bolFaturas
                    ' then tells each installment that the billing block exists.
                    If strnumfatura <> "" Or strvalororiginal <> "" Or strvalordesconto <> "" Or strvalorliquido <> "" Then
                        bolFaturas = True
                        If strvalororiginal <> "Null" And strvalororiginal <> "" Then
                            strvalororiginal = Replace(CDec(FormatNumber(CDec(strvalororiginal), 2)).ToString, ",", ".").ToString
                        End If
                        If strvalordesconto <> "Null" And strvalordesconto <> "" Then
                            strvalordesconto = Replace(CDec(FormatNumber(CDec(strvalordesconto), 2)).ToString, ",", ".").ToString
                        End If
                        If strvalorliquido <> "Null" And strvalorliquido <> "" Then
                            strvalorliquido = Replace(CDec(FormatNumber(CDec(strvalorliquido), 2)).ToString, ",", ".").ToString
                        End If
                        strFatura = clsXmlNfe.Cobranca(strnumfatura, strvalororiginal, strvalorliquido, strvalordesconto)
                    End If

                    'Duplicata
                    strDuplicata = ""
                    ' The installments are taken in the order the query returns them, since the
                    ' query has no ORDER BY; the first and last positions are flagged for the
                    ' installment builder.
                    dtDuplicataNfe = clsFuncoes.CarregarDataTable("SELECT Numero, Data, Valor FROM DuplicataNfe where CodOrdem = " & CLng(parCodOrdem) & " and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'")
                    If dtDuplicataNfe.Rows.Count > 0 Then
                        For intDuplicata = 0 To dtDuplicataNfe.Rows.Count - 1
                            booPrimeiraParcela = False
                            booUltimaParcela = False
                            If intDuplicata = 0 Then
                                booPrimeiraParcela = True
                            End If
                            If intDuplicata = dtDuplicataNfe.Rows.Count - 1 Then
                                booUltimaParcela = True
                            End If

                            strNumeroDup = dtDuplicataNfe.Rows(intDuplicata)("Numero").ToString  'da duplicata
                            strVigencia = dtDuplicataNfe.Rows(intDuplicata)("Data").ToString   'data 1
                            strValor = dtDuplicataNfe.Rows(intDuplicata)("Valor").ToString
                            If strNumeroDup <> "Null" And strNumeroDup <> "" Then
                                ' Slashes are removed from the installment number.
                                strNumeroDup = Replace(strNumeroDup, "/", "").ToString
                            End If
                            If strVigencia <> "Null" And strVigencia <> "" Then
                                ' The due date is sent as year-month-day.
                                strVigencia = Format(CDate(strVigencia), "yyyy-MM-dd")
                            End If
                            If strValor <> "Null" And strValor <> "" Then
                                strValor = Replace(CDec(FormatNumber(CDec(strValor), 2)).ToString, ",", ".").ToString
                            End If
                            strDuplicata = strDuplicata & clsXmlNfe.Duplicata(booPrimeiraParcela, booUltimaParcela, bolFaturas, strNumeroDup, strVigencia, strValor)
                        Next
                    End If
                    ' The closing billing tag is appended only when none of the installment
                    ' fragments already contains it.
                    If strDuplicata <> "" Then
                        If strDuplicata.Contains("</cobr>") = False Then
                            strDuplicata = strDuplicata & "</cobr>"
                        End If
                    End If
                    'Informacões Adicionais
                    strOBSDescontoImposto = ""
                    If PorValorAproximado <> "" Then
                        Dim vlrAprox, vlrTotalNota As Double
                        ' PorValorAproximado is a percentage of the invoice total; CDbl parses it
                        ' with the current culture.
                        vlrAprox = CDbl(PorValorAproximado)
                        vlrTotalNota = CDbl(dtTotalNfe.Rows(0)("VNF").ToString)
                        ' Worked example: 10.00 percent of an invoice total of 250.00 gives 25.00,
                        ' producing "Val Aprox dos Tributos R$ 25.00 (10.00%) Fonte: IBPT.".
                        Dim vlrDescontar As Double = ((vlrAprox * vlrTotalNota) / 100)
                        strOBSDescontoImposto = "Val Aprox dos Tributos R$ " & vlrDescontar.ToString("0.00") & " (" & vlrAprox.ToString("0.00") & "%) Fonte: IBPT."
                    End If
                    '------
                    strObsFisco = ""
                    strObsCont = ""
                    strObsFisco = dtTotalNfe.Rows(0)("ObsFisco").ToString
                    ' The tax note is added after the stored observation with a space between
                    ' them, so an empty observation starts with a space.
                    strObsCont = dtTotalNfe.Rows(0)("ObsCont").ToString & " " & strOBSDescontoImposto
                    strInfoAdicional = clsXmlNfe.Adicionais(strObsFisco, strObsCont)

                    Dim strHEADER As String
                    ' The header declares UTF-8 and opens the NFe element in the portalfiscal
                    ' namespace.
                    strHEADER = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & "?>" & Chr(13) & Chr(10)
                    strHEADER = strHEADER & "<NFe xmlns=" & Chr(34) & "http://www.portalfiscal.inf.br/nfe" & Chr(34) & ">" & Chr(13) & Chr(10)
                    ' VersaoXml selects layout 2.00; any other value writes 3.10 into the version
                    ' attribute.
                    If VersaoXml = "2.00" Then
                        ' The Id attribute is "NFe" followed by the Chave column of TotalNfe, the
                        ' same key that names the file.
                        strHEADER = strHEADER & "<infNFe versao=" & Chr(34) & "2.00" & Chr(34) & " Id=" & Chr(34) & "NFe" & strChave & Chr(34) & ">"
                    Else
                        strHEADER = strHEADER & "<infNFe versao=" & Chr(34) & "3.10" & Chr(34) & " Id=" & Chr(34) & "NFe" & strChave & Chr(34) & ">"
                    End If

                    ' The sections are joined in this fixed order: identification, emitter,
                    ' recipient, authorized documents, items, totals, transport, billing,
                    ' installments and additional information.
                    strArquivo = strHEADER & vbCr & vbLf
                    strArquivo = strArquivo & strIdeNota & vbCr & vbLf
                    strArquivo = strArquivo & strEmitente & vbCr & vbLf   'Emitente
                    strArquivo = strArquivo & strDestinatario & vbCr & vbLf  'Destinatario 
                    strArquivo = strArquivo & strAutorizadosXml & vbCr & vbLf  'Autorizados a baixar o XML 
                    strArquivo = strArquivo & strItens & vbCr & vbLf  'Produtos
                    strArquivo = strArquivo & strTotal & vbCr & vbLf  'Total
                    strArquivo = strArquivo & strTransportadora & vbCr & vbLf  'Transportadora
                    strArquivo = strArquivo & strFatura & vbCr & vbLf  'Fatura
                    strArquivo = strArquivo & strDuplicata & vbCr & vbLf  'Duplicata
                    strArquivo = strArquivo & strInfoAdicional & vbCr & vbLf  'InfAdic
                    ' The accents are stripped from the finished text, tags included, after the
                    ' concatenation is complete.
                    strArquivo = Replace(strArquivo, "Ç", "C")
                    strArquivo = Replace(strArquivo, "Á", "A")
                    strArquivo = Replace(strArquivo, "É", "E")
                    strArquivo = Replace(strArquivo, "Í", "I")
                    strArquivo = Replace(strArquivo, "Ã", "A")
                    ' A bare "&" would make the XML ill-formed, so it is turned into "E" in all
                    ' text, including names and observations.
                    strArquivo = Replace(strArquivo, "&", "E")
                    strArquivo = Replace(strArquivo, "Õ", "O")
                    strArquivo = Replace(strArquivo, "Ó", "O")
                    strArquivo = Replace(strArquivo, "Ô", "O")
                    strArquivo = Replace(strArquivo, "Ä", "A")
                    strArquivo = Replace(strArquivo, "À", "A")
                    strArquivo = Replace(strArquivo, "Â", "A")
                    strArquivo = Replace(strArquivo, "Ë", "E")
                    strArquivo = Replace(strArquivo, "Ï", "I")
                    strArquivo = Replace(strArquivo, "Ö", "A")
                    strArquivo = Replace(strArquivo, "Ü", "E")
                    strArquivo = Replace(strArquivo, "Ú", "U")
                    strArquivo = Replace(strArquivo, "Ù", "U")
                    strArquivo = Replace(strArquivo, "´", "")
                    strArquivo = Replace(strArquivo, "º", "")
                    strArquivo = Replace(strArquivo, "ª", "")

                    ' The file is named after the access key, so a later export of the same key
                    ' writes to the same path.
                    Arquivos.SalvarArquivo(strArquivo, PastaRemessas & "\" & strChave & ".xml", False)

                    ' The saved path is handed to the emission form, which picks it up from
                    ' frmEmisaoNfe.strCaminhoDaNfe.
                    frmEmisaoNfe.strCaminhoDaNfe = PastaRemessas & "\" & strChave & ".xml"
                End If
                ' True only when a totals row existed; with no totals row the file is not written
                ' and this returns False.
                Return dtTotalNfe.Rows.Count > 0
            End If
        Catch ex As Exception
            ' Any error, from a bad conversion to a failed query or save, gives the same generic
            ' message and returns False.
            MsgBox("Erro ao gerar o xml, Favor verificar os dados da nota!", vbCritical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds the XML for a correction letter or a cancellation from the matching Cce row, saves it
    ''' and hands its path to the form for that event. It returns True when the file was written;
    ''' with no matching row, or after an exception whose text is shown, it ends without a Return
    ''' and yields False.
    ''' </summary>
    Function ExportarEvento(ByVal parCodOrdem As String, ByVal parNumSeq As String, ByVal parNumNF As String, ByVal parTipo As String, ByVal parProtocolo As String) As Boolean
        Dim xmlReturn As String = ""
        Dim Chave As String = ""
        Dim dtEvento As DataTable
        Dim strId, strChave, strTipoAmb, strTZD, strTpEvento, strNumSeqEvento, strVerEvento, strUF, strCNPJ, strDataHorEvento, strDescEvento, strEventoXml, strCorrecao, strCondUso, HEADER, Arquivo As String
        Try
            ' The row must match the event description, the order, the emitter, the sequence
            ' number and the status; single quotes in the text parameters are doubled so they stay
            ' inside the SQL literals.
            dtEvento = clsFuncoes.CarregarDataTable("SELECT Codigo, CodOrdem, Versao, Id, CUF, TipoAmb, Chave, DEmi, HEmi, TZD, TipoEvento, NumSeqEvento, CNPJ, DescEvento, Correcao, CondUso FROM Cce where DescEvento = '" & Replace(parTipo, "'", "''") & "' and CodOrdem = " & CLng(parCodOrdem) & " and CodEmitente = " & CodEmitente & " and NumSeqEvento = '" & Replace(parNumSeq, "'", "''") & "' and StatusEmitente = '" & StatusEmitente & "'")
            If dtEvento.Rows.Count > 0 Then
                strCNPJ = dtEvento.Rows(0)("CNPJ").ToString
                strUF = dtEvento.Rows(0)("CUF").ToString
                ' The CNPJ keeps only its digits, as in the invoice export.
                strCNPJ = strCNPJ.Replace(".", "").Replace("/", "").Replace("-", "")
                strVerEvento = dtEvento.Rows(0)("Versao").ToString
                strId = dtEvento.Rows(0)("Id").ToString
                strChave = dtEvento.Rows(0)("Chave").ToString
                strTipoAmb = dtEvento.Rows(0)("TipoAmb").ToString
                strTZD = dtEvento.Rows(0)("TZD").ToString
                strTpEvento = dtEvento.Rows(0)("TipoEvento").ToString
                strNumSeqEvento = dtEvento.Rows(0)("NumSeqEvento").ToString
                strDescEvento = dtEvento.Rows(0)("DescEvento").ToString
                strCorrecao = dtEvento.Rows(0)("Correcao").ToString
                strCondUso = dtEvento.Rows(0)("CondUso").ToString
                ' The event timestamp is the DEmi date, "T", the HEmi time and the stored offset,
                ' as in the invoice's issue timestamp.
                strDataHorEvento = Format(CDate(dtEvento.Rows(0)("DEmi")), "yyyy-MM-dd") & "T" & Format(CDate(dtEvento.Rows(0)("HEmi")), "HH:mm:ss") & strTZD
                strEventoXml = ""
                ' Only the two descriptions named here produce an event body; any other parTipo
                ' leaves it empty and still saves a file with just the header.
                Select Case parTipo
                    Case "Carta de Correcao"
                        strEventoXml = clsXmlNfe.Cce(strUF, strTipoAmb, strCNPJ, strChave, strDataHorEvento, strTpEvento, strNumSeqEvento, strVerEvento, strDescEvento, strCorrecao, strCondUso)
                    Case "Cancelamento"
                        ' The cancellation builder gets the authorization protocol passed in by
                        ' the caller and the Correcao column of the row.
                        strEventoXml = clsXmlNfe.Cancelamento(strUF, strTipoAmb, strCNPJ, strChave, strDataHorEvento, strTpEvento, strNumSeqEvento, strVerEvento, strDescEvento, parProtocolo, strCorrecao)
                End Select

                HEADER = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & "?>" & Chr(13) & Chr(10)
                ' Events use their own root element with version 1.00, whatever VersaoXml says.
                HEADER = HEADER & "<evento xmlns=" & Chr(34) & "http://www.portalfiscal.inf.br/nfe" & Chr(34) & " versao=" & Chr(34) & "1.00" & Chr(34) & ">" & Chr(13) & Chr(10)
                ' The Id joins "ID", the event type, the key and the sequence padded to two
                ' digits, so sequence "1" becomes "01"; a non-numeric sequence makes CInt throw.
                HEADER = HEADER & "<infEvento Id=" & Chr(34) & "ID" & strTpEvento & strChave & Format(CInt(strNumSeqEvento), "00") & Chr(34) & ">"
                Arquivo = HEADER & vbCr & vbLf
                Arquivo = Arquivo & strEventoXml & vbCr & vbLf

                ' The same accent stripping as for invoices is applied to the finished event text.
                Arquivo = Replace(Arquivo, "Ç", "C")
                Arquivo = Replace(Arquivo, "Á", "A")
                Arquivo = Replace(Arquivo, "É", "E")
                Arquivo = Replace(Arquivo, "Í", "I")
                Arquivo = Replace(Arquivo, "Ã", "A")
                Arquivo = Replace(Arquivo, "Õ", "O")
                Arquivo = Replace(Arquivo, "Ó", "O")
                Arquivo = Replace(Arquivo, "Ô", "O")
                Arquivo = Replace(Arquivo, "Ä", "A")
                Arquivo = Replace(Arquivo, "À", "A")
                Arquivo = Replace(Arquivo, "Ë", "E")
                Arquivo = Replace(Arquivo, "Ï", "I")
                Arquivo = Replace(Arquivo, "Ö", "O")
                Arquivo = Replace(Arquivo, "Ü", "U")
                Arquivo = Replace(Arquivo, "Ú", "U")
                Arquivo = Replace(Arquivo, "Ù", "U")
                Arquivo = Replace(Arquivo, "º", "")
                Arquivo = Replace(Arquivo, "ª", "")
                ' The file name repeats the Id without its "ID" prefix, so each sequence number
                ' gets its own file.
                Arquivos.SalvarArquivo(Arquivo, PastaRemessas & "\" & strTpEvento & strChave & Format(CInt(strNumSeqEvento), "00") & ".xml", False)
                ' The path goes to the correction form or to the cancellation form, depending on
                ' the event type.
                Select Case parTipo
                    Case "Carta de Correcao"
                        frmEmissaoCce.strCaminhoDaNfe = PastaRemessas & "\" & strTpEvento & strChave & Format(CInt(strNumSeqEvento), "00") & ".xml"
                    Case "Cancelamento"
                        frmCancelarNFe.strCaminhoDaNfe = PastaRemessas & "\" & strTpEvento & strChave & Format(CInt(strNumSeqEvento), "00") & ".xml"
                End Select
                Return True
            End If
        Catch ex As Exception
            ' The exception text is shown as is, and the function then ends returning False.
            MsgBox(ex.Message, vbCritical)
        End Try
    End Function

    ''' <summary>
    ''' Builds the XML that voids a range of invoice numbers. Environment, state and CNPJ come
    ''' from ConfigNfe; the series, range, reason and key come from the Inutilizacao row with this
    ''' code. Errors show the exception text.
    ''' </summary>
    Function ExportarInutilizacao(ByVal parCodigo As String) As Boolean
        ' Returns True only when both the configuration row and the voiding row exist and the file
        ' was saved.
        Dim xmlReturn As String = ""
        Dim Chave As String = ""
        Dim dtConfigNfe, dtInutilizacao As DataTable
        Dim strCNPJ, strCodMun, strCodPais, strSerie, strAmbiente, strCodUf, strAno, strNumInicial, strNumFinal, strMotivo, strChaveInutilizacao, HEADER, strArquivo As String

        Try
            ' The environment, state and CNPJ come from the ConfigNfe row of CodEmitente; with no
            ' such row the function returns False without a message.
            dtConfigNfe = clsFuncoes.CarregarDataTable("SELECT Codigo, Razao, Fantasia, CNPJ, IE, Endereco, Bairro, Numero, Cidade, CodMun, Cep, UF, CodUF, Pais, CodPais, CRT, Telefone, NatOp, Serie, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete FROM ConfigNfe where Codigo = " & CodEmitente)
            If dtConfigNfe.Rows.Count > 0 Then
                'Campos - Empresario
                strCNPJ = dtConfigNfe.Rows(0)("CNPJ").ToString
                strCodMun = dtConfigNfe.Rows(0)("CodUF").ToString
                ' The literal "55" is passed to the voiding builder in the slot after the CNPJ.
                strCodPais = "55"
                strSerie = dtConfigNfe.Rows(0)("Serie").ToString
                strCNPJ = strCNPJ.Replace(".", "").Replace("/", "").Replace("-", "")
                strAmbiente = dtConfigNfe.Rows(0)("TipoAmb").ToString
                strCodUf = dtConfigNfe.Rows(0)("CodUF").ToString
                Chave = "Inut-" & parCodigo
                ' The voiding row is matched by its own Codigo and the emitter status; CLng throws
                ' for a non-numeric code, which the Catch reports.
                dtInutilizacao = clsFuncoes.CarregarDataTable("SELECT NumInicial, NumFinal, Data, Serie, Motivo, Chave FROM Inutilizacao where Codigo = " & CLng(parCodigo) & " and StatusEmitente = '" & StatusEmitente & "'")
                If dtInutilizacao.Rows.Count > 0 Then
                    ' The year is the two-digit year of the row's Data, so a date in a year ending
                    ' in 16 gives "16".
                    strAno = Format(dtInutilizacao.Rows(0)("Data"), "yy")
                    strNumInicial = dtInutilizacao.Rows(0)("NumInicial").ToString
                    strNumFinal = dtInutilizacao.Rows(0)("NumFinal").ToString
                    ' The series from the voiding row replaces the one read from the
                    ' configuration.
                    strSerie = dtInutilizacao.Rows(0)("Serie").ToString
                    strMotivo = dtInutilizacao.Rows(0)("Motivo").ToString
                    strChaveInutilizacao = dtInutilizacao.Rows(0)("Chave").ToString
                    xmlReturn = clsXmlNfe.Inutilizacao(strAmbiente, "INUTILIZAR", strCodUf, strAno, strCNPJ, strCodPais, strSerie, strNumInicial, strNumFinal, strMotivo)

                    HEADER = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & "?>" & Chr(13) & Chr(10)
                    ' VersaoXml selects version 2.00; any other value writes 3.10, as for
                    ' invoices.
                    If VersaoXml = "2.00" Then
                        HEADER = HEADER & "<inutNFe xmlns=" & Chr(34) & "http://www.portalfiscal.inf.br/nfe" & Chr(34) & " versao=" & Chr(34) & "2.00" & Chr(34) & ">" & Chr(13) & Chr(10)
                    Else
                        HEADER = HEADER & "<inutNFe xmlns=" & Chr(34) & "http://www.portalfiscal.inf.br/nfe" & Chr(34) & " versao=" & Chr(34) & "3.10" & Chr(34) & ">" & Chr(13) & Chr(10)
                    End If
                    ' The Id is "ID" plus the Chave column of the voiding row, which also names
                    ' the file.
                    HEADER = HEADER & "<infInut Id=" & Chr(34) & "ID" & strChaveInutilizacao & Chr(34) & ">"

                    strArquivo = HEADER & vbCr & vbLf
                    strArquivo = strArquivo & xmlReturn & vbCr & vbLf
                    ' The same accent stripping is applied to the voiding text before saving.
                    strArquivo = Replace(strArquivo, "Ç", "C")
                    strArquivo = Replace(strArquivo, "Á", "A")
                    strArquivo = Replace(strArquivo, "É", "E")
                    strArquivo = Replace(strArquivo, "Í", "I")
                    strArquivo = Replace(strArquivo, "Ã", "A")
                    strArquivo = Replace(strArquivo, "Õ", "O")
                    strArquivo = Replace(strArquivo, "Ó", "O")
                    strArquivo = Replace(strArquivo, "Ô", "O")
                    strArquivo = Replace(strArquivo, "Ä", "A")
                    strArquivo = Replace(strArquivo, "À", "A")
                    strArquivo = Replace(strArquivo, "Ë", "E")
                    strArquivo = Replace(strArquivo, "Ï", "I")
                    strArquivo = Replace(strArquivo, "Ö", "O")
                    strArquivo = Replace(strArquivo, "Ü", "U")
                    strArquivo = Replace(strArquivo, "Ú", "U")
                    strArquivo = Replace(strArquivo, "Ù", "U")
                    strArquivo = Replace(strArquivo, "º", "")
                    strArquivo = Replace(strArquivo, "ª", "")
                    Arquivos.SalvarArquivo(strArquivo, PastaRemessas & "\" & strChaveInutilizacao & ".xml", False)
                    ' The saved path goes to frmInutilizacao, which sends the request.
                    frmInutilizacao.strCaminhoDaNfe = PastaRemessas & "\" & strChaveInutilizacao & ".xml"
                    Return True
                End If
            End If
        Catch ex As Exception
            ' The exception text is shown, and the function ends returning False.
            MsgBox(ex.Message, vbCritical)
        End Try
    End Function

End Module
