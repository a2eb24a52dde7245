' Loads one saved electronic invoice (NF-e) for an order code and copies its stored values into
' this form's controls and grid tables, so the note can be reviewed or changed. It reads the
' header row from TotalNfe, then reads the child tables DuplicataNfe, RefNfe, ItensNfe and
' VolumeNfe. The recipient comes either from the snapshot saved in the header or from the Cliente
' or Fornecedor master record. Every query is filtered by the same shared fields CodConfig,
' CodEmitente and StatusEmitente, together with the order code. The method also sets the shared
' fields strCodOrdem, strChave, intCodCli and intCodFor, and toggles bolJaPassou, which decides
' whether the next call does any work.
Imports System.Data.SqlClient
Imports Campos
Imports RenleTor.CriaXml
Imports BarcodeLib
Imports RenleTor.clsFuncoes
Imports System.xml.XPath
Imports DevExpress.XtraEditors.Controls
Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' bolJaPassou makes the calls alternate. A complete load sets it to True at the end, and the
    ''' next call only resets it to False and returns. The early exits never set it. For example,
    ''' the first call loads the note and arms the flag, the second call does nothing, and the third
    ''' call loads again.
    ''' </summary>
    Private Sub CarregaForm2(ByVal parCodOrdem As String)
        ' Two totals are built while looping over the items: the sum of each item's ValAprox and
        ' the sum of each item's QCom. Both are shown only after the loop.
        Dim dblTotalAproximado As Double = 0
        Dim dblTotalItens As Double = 0
        Dim tbNfe As DataTable
        Dim tbDupBanco As DataTable
        Dim tbItensBanco As DataTable
        Dim tbRefBanco As DataTable
        Dim tbVolBanco As DataTable
        Dim i As Integer
        Dim strTemp As String
        Dim DetalhesNota As Array
        Dim dblAux As Double
        Dim ListaAutXml As Array
        Dim intAut As Integer
        Dim strAut As String

        If bolJaPassou = True Then
            bolJaPassou = False
            Exit Sub
        End If

        ' An empty argument falls back to the order code typed in txtCodPed. If both are empty,
        ' the method returns silently, with no message.
        If parCodOrdem = "" Then
            If txtCodPed.Text.Trim = "" Then
                Exit Sub
            Else
                parCodOrdem = txtCodPed.Text.Trim
            End If
        End If

        ' The code is placed unquoted into every SQL string below, so anything non-numeric is
        ' rejected here. The user gets the same message as for a missing note, and the input is
        ' cleared and focused again.
        If Not IsNumeric(parCodOrdem) Then
            MsgBox("NF-e não cadastrada!", MsgBoxStyle.Information)
            txtCodPed.ResetText()
            txtCodPed.Focus()
            Exit Sub
        End If

        ' All later header reads use only row 0 of this result, and all of them use tbNfe.Rows(0).
        tbNfe = CarregarDataTable("SELECT CodNF, NumNF, Chave, IndPag, DEmi, DEntSai, HEntSai, DCont, HCont, JustCont, CDV, CodCli, VBC, VICMS, VBCST, VST, VProd, VFrete, VSeg, " & _
                                      "VDesc, VII, VIPI, VPIS, VCOFINS, VOutro, VNF, NatOp, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, ObsFisco, ObsCont, " & _
                                      "CodForn, Placa, UFVei, RNTC, NomeTrans, CNPJTrans, IETrans, EndTrans, BairroTrans, NumTrans, UFTrans, CidadeTrans, CodVenda, Serie, " & _
                                      "NumFatura, ValOrigFatura, ValDescFatura, ValLiqFatura, Desconto, IndFinal, IndPres, IdDest, IndIEDest, AutXml, " & _
                                      "NomeDest, IEDest, CPFDest, EnderecoDest, NumeroDest, ComplementoDest, BairroDest, CidadeDest, CodMunicipioDest, UFDest, CepDest, " & _
                                      "CodPaisDest, NomePaisDest, TelefoneDest, EmailDest " & _
                                      "FROM TotalNfe where CodConfig = " & CodConfig & " and CodOrdem = " & parCodOrdem & " and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'")

        ' No header row for this order and scope means there is nothing to load. The input box is
        ' reset exactly as for a non-numeric code.
        If tbNfe.Rows.Count = 0 Then
            MsgBox("NF-e não cadastrada!", MsgBoxStyle.Information)
            txtCodPed.ResetText()
            txtCodPed.Focus()
            Exit Sub
        End If

        ' Either code may arrive as an empty string or as the literal text "NULL". Both of these
        ' count as absent in the recipient choice below.
        Dim CodCli As String = tbNfe.Rows(0).Item("CodCli").ToString
        Dim CodForn As String = tbNfe.Rows(0).Item("CodForn").ToString
        Dim tbDest As DataTable = Nothing
        Dim strTipoPessoa As String = ""
        txtNumFatura.Text = tbNfe.Rows(0).Item("NumFatura").ToString
        txtValOrigFatura.Text = tbNfe.Rows(0).Item("ValOrigFatura").ToString
        txtValDescFatura.Text = tbNfe.Rows(0).Item("ValDescFatura").ToString
        txtValLiqFatura.Text = tbNfe.Rows(0).Item("ValLiqFatura").ToString

        tbDupBanco = CarregarDataTable("SELECT Numero, Data, Valor FROM DuplicataNfe where CodOrdem = " & parCodOrdem & " and CodConfig = " & CodConfig & " and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'")

        ' Installments are always cleared first; with no saved installments, seParcela and
        ' dtDataDup are reset, otherwise they are refilled from the saved rows.
        tbDup.Rows.Clear()
        If tbDupBanco.Rows.Count > 0 Then
            ' The date of the first saved installment goes into dtDataDup, and seParcela gets the
            ' number of installments. For example, three DuplicataNfe rows make seParcela show 3.
            ' Each row's date is reformatted as dd/MM/yyyy before it goes into the grid.
            dtDataDup.Text = Format(tbDupBanco.Rows(0).Item("Data"), "dd/MM/yyyy")
            seParcela.Text = tbDupBanco.Rows.Count
            With tbDup.Rows
                For i = 0 To tbDupBanco.Rows.Count - 1
                    .Add()
                    .Item(i)("Numero") = tbDupBanco.Rows(i).Item("Numero").ToString
                    .Item(i)("Data") = Format(CDate(tbDupBanco.Rows(i).Item("Data").ToString), "dd/MM/yyyy")
                    .Item(i)("Valor") = tbDupBanco.Rows(i).Item("Valor").ToString
                Next
            End With
            ' ValidaCobranca runs only on this branch, after the grid already holds every loaded
            ' installment.
            ValidaCobranca()
        Else
            seParcela.ResetText()
            dtDataDup.ResetText()
        End If

        ' A client code wins over a supplier code. NanoSegmento picks the client's registration
        ' column: "0" selects RG and "1" selects RGIE. The chosen name is kept in strTipoPessoa so
        ' that the IE text box can read the same column later.
        If Not CodCli = "NULL" And Not CodCli = "" Then
            Dim CampoRG As String = ""

            Select Case NanoSegmento
                Case "0"
                    CampoRG = "RG"
                Case "1"
                    CampoRG = "RGIE"
            End Select

            tbDest = CarregarDataTable("SELECT Nome, " & CampoRG & ", CPF, Endereco, Numero, Bairro, CodMunicipio, Cidade, Estado, Cep, CodPais, NomePais, Telefone FROM Cliente where Codigo = " & CodCli)
            intCodCli = tbNfe.Rows(0).Item("CodCli").ToString
            strTipoPessoa = CampoRG

            ' rdgDestinatario reflects which master table supplied the recipient: index 0 for a
            ' client, index 1 for a supplier.
            rdgDestinatario.SelectedIndex = 0
        ElseIf Not CodForn = "NULL" And Not CodForn = "" Then
            tbDest = CarregarDataTable("SELECT Nome, IE, CPF, Endereco, Numero, Bairro, CodMunicipio, Cidade, Estado, Cep, CodPais, NomePais, Telefone FROM Fornecedor where Codigo = " & CodForn)
            strTipoPessoa = "IE"
            intCodFor = tbNfe.Rows(0).Item("CodForn").ToString
            rdgDestinatario.SelectedIndex = 1
        End If

        strCodOrdem = parCodOrdem

        ' The stored payment indicator is used directly as the combo index, through implicit
        ' conversion from its text form.
        cboIndPag.SelectedIndex = tbNfe.Rows(0).Item("IndPag").ToString

        ' An empty NomeDest means no recipient snapshot was saved with the note, so the master
        ' record read above fills the fields. Otherwise the snapshot fields are used. Only the
        ' snapshot path fills the complement and the e-mail.
        If tbNfe.Rows(0).Item("NomeDest").ToString = "" Then
            If tbDest.Rows.Count > 0 Then
                txtNomeCli.Text = tbDest.Rows(0).Item("Nome").ToString
                txtCPF.Text = tbDest.Rows(0).Item("CPF").ToString
                ' The IE box is filled only when the document number contains a slash. A slash
                ' appears in a formatted CNPJ but not in a formatted CPF, so a person's record
                ' leaves that box untouched.
                If txtCPF.Text.Contains("/") Then
                    txtIECli.Text = tbDest.Rows(0).Item(strTipoPessoa).ToString
                End If
                txtEndCli.Text = tbDest.Rows(0).Item("Endereco").ToString
                txtNumCli.Text = tbDest.Rows(0).Item("Numero").ToString
                txtBairroCli.Text = tbDest.Rows(0).Item("Bairro").ToString
                txtCepCli.Text = tbDest.Rows(0).Item("Cep").ToString

                cboUFCli.Text = tbDest.Rows(0).Item("Estado").ToString
                txtTelCli.Text = tbDest.Rows(0).Item("Telefone").ToString
                txtCodPaisCli.Text = tbDest.Rows(0).Item("CodPais").ToString
                cboPaisCli.Text = tbDest.Rows(0).Item("NomePais").ToString
                txtCodMunCli.Text = tbDest.Rows(0).Item("CodMunicipio").ToString
                cboCidadeCli.Text = tbDest.Rows(0).Item("Cidade").ToString
            End If
        Else
            txtNomeCli.Text = tbNfe.Rows(0).Item("NomeDest").ToString
            txtCPF.Text = tbNfe.Rows(0).Item("CPFDest").ToString
            If txtCPF.Text.Contains("/") Then

                txtIECli.Text = tbNfe.Rows(0).Item("IEDest").ToString

            End If
            txtEndCli.Text = tbNfe.Rows(0).Item("EnderecoDest").ToString
            txtNumCli.Text = tbNfe.Rows(0).Item("NumeroDest").ToString
            txtBairroCli.Text = tbNfe.Rows(0).Item("BairroDest").ToString
            txtCepCli.Text = tbNfe.Rows(0).Item("CepDest").ToString
            txtComplementoCli.Text = tbNfe.Rows(0).Item("ComplementoDest").ToString
            cboUFCli.Text = tbNfe.Rows(0).Item("UFDest").ToString
            txtTelCli.Text = tbNfe.Rows(0).Item("TelefoneDest").ToString
            txtCodPaisCli.Text = tbNfe.Rows(0).Item("CodPaisDest").ToString
            cboPaisCli.Text = tbNfe.Rows(0).Item("NomePaisDest").ToString
            txtCodMunCli.Text = tbNfe.Rows(0).Item("CodMunicipioDest").ToString
            cboCidadeCli.Text = tbNfe.Rows(0).Item("CidadeDest").ToString
            txtEmailCli.Text = tbNfe.Rows(0).Item("EmailDest").ToString
        End If

        ' Desconto holds pipe-separated parts. For example, "10.00|5" puts "10.00" into
        ' txtValorDesconto and "5" into txtDesconto. A value with no pipe fills only the first
        ' box.
        If Not tbNfe.Rows(0).Item("Desconto").ToString = "" Then
            DetalhesNota = Split(tbNfe.Rows(0).Item("Desconto").ToString, "|")

            txtValorDesconto.Text = DetalhesNota(0).ToString.Trim
            If DetalhesNota.Length > 1 Then
                txtDesconto.Text = DetalhesNota(1).ToString.Trim
            End If
        End If


        ' Some stored codes are used directly as the combo index (TipoNF, ProcEmi, IndFinal).
        ' Others are 1-based and are shifted down by one (TipoImp, TipoEmi, TipoAmb, FinNfe). For
        ' example, TipoAmb 2 selects index 1.
        cboNat.Text = tbNfe.Rows(0).Item("NatOp").ToString
        cboTipoNf.SelectedIndex = tbNfe.Rows(0).Item("TipoNF").ToString
        cboTipoImp.SelectedIndex = tbNfe.Rows(0).Item("TipoImp") - 1
        cboTipoEmi.SelectedIndex = tbNfe.Rows(0).Item("TipoEmi") - 1
        cboTipoAmb.SelectedIndex = tbNfe.Rows(0).Item("TipoAmb") - 1
        cboFinalidade.SelectedIndex = tbNfe.Rows(0).Item("FinNfe") - 1
        If Not tbNfe.Rows(0).Item("IndFinal").ToString = "" Then
            cboIndFinal.SelectedIndex = tbNfe.Rows(0).Item("IndFinal")
        End If

        If Not tbNfe.Rows(0).Item("IndPres").ToString = "" Then
            ' Code 9 maps to index 4, and any other value is used directly as the index, so 1
            ' selects index 1. A blank IndPres, like a blank IndFinal, IdDest or IndIEDest, leaves
            ' the combo's current selection in place.
            Select Case tbNfe.Rows(0).Item("IndPres")
                Case 9
                    cboIndPres.SelectedIndex = 4
                Case Else
                    cboIndPres.SelectedIndex = tbNfe.Rows(0).Item("IndPres")
            End Select
        End If

        If Not tbNfe.Rows(0).Item("IdDest").ToString = "" Then
            ' IdDest is stored 1-based, so 3 selects index 2.
            cboIdDest.SelectedIndex = tbNfe.Rows(0).Item("IdDest") - 1
        End If
        If Not tbNfe.Rows(0).Item("IndIEDest").ToString = "" Then
            ' Code 9 maps to index 2, and other codes are shifted down by one. So 1 selects index
            ' 0, 2 selects index 1 and 9 selects index 2.
            Select Case tbNfe.Rows(0).Item("IndIEDest")
                Case 9
                    cboIndIEDest.SelectedIndex = 2
                Case Else
                    cboIndIEDest.SelectedIndex = tbNfe.Rows(0).Item("IndIEDest") - 1
            End Select
        End If

        cboProcEmi.SelectedIndex = tbNfe.Rows(0).Item("ProcEmi").ToString
        txtVersaoProc.Text = tbNfe.Rows(0).Item("VerProc").ToString
        txtSerie.Text = tbNfe.Rows(0).Item("Serie").ToString
        txtDV.Text = tbNfe.Rows(0).Item("CDV").ToString
        ' The note number is zero-padded to nine digits, so 123 is shown as "000000123". CInt
        ' needs a numeric value here.
        txtNumNF.Text = Format(CInt(tbNfe.Rows(0).Item("NumNF").ToString), "000000000")
        txtCodNF.Text = tbNfe.Rows(0).Item("CodNF").ToString


        ' Both date checkboxes are ticked before the dates are written into the editors.
        chkDataEmissao.Checked = True
        chkDataEntSai.Checked = True
        dtDEmi.Text = tbNfe.Rows(0).Item("DEmi").ToString
        ' A stored entry/exit date containing 01/01/1900 is treated as no date, and the editor is
        ' left blank.
        If Not tbNfe.Rows(0).Item("DEntSai").ToString.Contains("01/01/1900") Then
            dtEntSai.Text = tbNfe.Rows(0).Item("DEntSai").ToString
        Else
            dtEntSai.Text = ""
        End If


        ' The access key is also kept in strChave for use outside this method.
        strChave = tbNfe.Rows(0).Item("Chave").ToString
        txtChaveDeAcesso.Text = strChave

        tbRefBanco = CarregarDataTable("SELECT Tipo, Chave, Serie, Numero, Modelo, UF, CNPJ, Emissao FROM RefNfe where CodOrdem = " & parCodOrdem & " and CodConfig = " & CodConfig & " and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'")

        ' The references grid is always cleared, so a note with no saved references shows an empty
        ' grid. Every column is copied as text.
        tbRef.Rows.Clear()
        If tbRefBanco.Rows.Count > 0 Then
            With tbRef.Rows
                For i = 0 To tbRefBanco.Rows.Count - 1
                    .Add()
                    .Item(i)("Tipo") = tbRefBanco.Rows(i).Item("Tipo").ToString
                    .Item(i)("Chave") = tbRefBanco.Rows(i).Item("Chave").ToString
                    .Item(i)("Serie") = tbRefBanco.Rows(i).Item("Serie").ToString
                    .Item(i)("Numero") = tbRefBanco.Rows(i).Item("Numero").ToString
                    .Item(i)("Modelo") = tbRefBanco.Rows(i).Item("Modelo").ToString
                    .Item(i)("UF") = tbRefBanco.Rows(i).Item("UF").ToString
                    .Item(i)("CNPJ") = tbRefBanco.Rows(i).Item("CNPJ").ToString
                    .Item(i)("Emissao") = tbRefBanco.Rows(i).Item("Emissao").ToString
                Next
            End With
        End If

        tbItensBanco = CarregarDataTable("SELECT CodProd, CodInterno, CodBarra, Produto, " & _
                                    "NCM, CFOP, EXTIPI, UCom, QCom, VUnCom, VProd, Origem, " & _
                                    "CSTICMS, ModBC, VBCICMS, RedBC, ICMS, ValICMS, ModBCST, " & _
                                    "RedBCST, VBCST, ICMSST, ValICMSST, MVaST, CalcCred, CodEnq, " & _
                                    "CSTIPI, VBCIPI, PerIPI, ValIPI, " & _
                                    "CSTPIS, VBCPIS, PerPIS, ValPIS, " & _
                                    "CSTCOFINS, VCBCOFINS, PerCOFINS, ValCOFINS, " & _
                                    "VCalcCred, UniSemDesc, CodigoANP, UFComb, ValAprox, Cest, " & _
                                    "ValBCUFDest, PerFCPUFDest, PerICMSUFDest, PerICMSInter, " & _
                                    "PerICMSInterPart, ValFCPUFDest, ValICMSUFDest, ValICMSUFRemet " & _
                                    "FROM ItensNfe where CodOrdem = " & parCodOrdem & " and CodConfig = " & CodConfig & " and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'")
        ' The items grid is cleared first and one row is added per source row. This keeps grid row
        ' i aligned with source row i, which is why .Item(i) and .Item(.Count - 1) refer to the
        ' same row.
        tbItens.Rows.Clear()
        For i = 0 To tbItensBanco.Rows.Count - 1
            With tbItens.Rows
                .Add()
                .Item(i)("Qtd") = tbItensBanco.Rows(i).Item("QCom").ToString
                ' QCom must convert with CDbl. For example, quantities 2 and 1.5 add up to 3.5,
                ' which is shown later through CStr.
                dblTotalItens = dblTotalItens + CDbl(tbItensBanco.Rows(i).Item("QCom").ToString)
                .Item(.Count - 1)("Ok") = "OK"
                .Item(i)("CodigoProduto") = tbItensBanco.Rows(i).Item("CodProd").ToString
                .Item(i)("Produto") = tbItensBanco.Rows(i).Item("Produto").ToString
                ' The unit price keeps four decimals and the line total keeps two. For example,
                ' 12.5 becomes "12.5000" and 25 becomes "25.00".
                .Item(i)("ValorUnitario") = Format(CDbl(tbItensBanco.Rows(i).Item("VUnCom")), "0.0000")
                .Item(i)("ValorTotal") = Format(CDbl(tbItensBanco.Rows(i).Item("VProd")), "0.00")
                .Item(i)("CodigoInterno") = tbItensBanco.Rows(i).Item("CodInterno").ToString
                .Item(i)("UM") = tbItensBanco.Rows(i).Item("UCom").ToString
                .Item(i)("CodigoBarra") = tbItensBanco.Rows(i).Item("CodBarra").ToString

                ' The internal code is written to both the CodigoInterno and CodInterno columns.
                .Item(i)("CodInterno") = tbItensBanco.Rows(i).Item("CodInterno").ToString

                .Item(i)("Cest") = tbItensBanco.Rows(i).Item("Cest").ToString

                .Item(i)("ValBCUFDest") = tbItensBanco.Rows(i).Item("ValBCUFDest").ToString
                .Item(i)("PerFCPUFDest") = tbItensBanco.Rows(i).Item("PerFCPUFDest").ToString
                .Item(i)("PerICMSUFDest") = tbItensBanco.Rows(i).Item("PerICMSUFDest").ToString
                .Item(i)("PerICMSInter") = tbItensBanco.Rows(i).Item("PerICMSInter").ToString
                .Item(i)("PerICMSInterPart") = tbItensBanco.Rows(i).Item("PerICMSInterPart").ToString
                .Item(i)("ValFCPUFDest") = tbItensBanco.Rows(i).Item("ValFCPUFDest").ToString
                .Item(i)("ValICMSUFDest") = tbItensBanco.Rows(i).Item("ValICMSUFDest").ToString
                .Item(i)("ValICMSUFRemet") = tbItensBanco.Rows(i).Item("ValICMSUFRemet").ToString

                ' When no pre-discount unit price was saved, the grid falls back to the same
                ' four-decimal unit price shown in ValorUnitario.
                If Not tbItensBanco.Rows(i).Item("UniSemDesc").ToString = "" Then
                    .Item(i)("UniSemDesc") = tbItensBanco.Rows(i).Item("UniSemDesc").ToString
                Else
                    .Item(i)("UniSemDesc") = Format(CDbl(tbItensBanco.Rows(i).Item("VUnCom")), "0.0000")
                End If

                dblAux = 0
                ' A blank ValAprox counts as zero. For example, items with 1.20, blank and 3.05
                ' total 4.25, and each row shows its own value with two decimals.
                If Not tbItensBanco.Rows(i).Item("ValAprox").ToString = "" Then
                    dblAux = CDbl(tbItensBanco.Rows(i).Item("ValAprox").ToString)
                End If
                dblTotalAproximado = dblTotalAproximado + dblAux
                .Item(i)("ValAprox") = dblAux.ToString("0.00")
                .Item(i)("CodigoANP") = tbItensBanco.Rows(i).Item("CodigoANP").ToString
                .Item(i)("UFComb") = tbItensBanco.Rows(i).Item("UFComb").ToString
                .Item(i)("CSTIPI") = tbItensBanco.Rows(i).Item("CSTIPI").ToString
                .Item(i)("CodEnq") = tbItensBanco.Rows(i).Item("CodEnq").ToString
                .Item(i)("VBCIPI") = tbItensBanco.Rows(i).Item("VBCIPI").ToString
                .Item(i)("PerIPI") = tbItensBanco.Rows(i).Item("PerIPI").ToString
                .Item(i)("ValIPI") = tbItensBanco.Rows(i).Item("ValIPI").ToString

                .Item(i)("CSTPIS") = tbItensBanco.Rows(i).Item("CSTPIS").ToString
                .Item(i)("VBCPIS") = tbItensBanco.Rows(i).Item("VBCPIS").ToString
                .Item(i)("PerPIS") = tbItensBanco.Rows(i).Item("PerPIS").ToString
                .Item(i)("valPIS") = tbItensBanco.Rows(i).Item("valPIS").ToString

                .Item(i)("CSTCOFINS") = tbItensBanco.Rows(i).Item("CSTCOFINS").ToString
                ' The grid column VBCCOFINS is filled from the table column spelled VCBCOFINS.
                .Item(i)("VBCCOFINS") = tbItensBanco.Rows(i).Item("VCBCOFINS").ToString
                .Item(i)("PerCOFINS") = tbItensBanco.Rows(i).Item("PerCOFINS").ToString
                .Item(i)("valCOFINS") = tbItensBanco.Rows(i).Item("valCOFINS").ToString

                .Item(i)("EXTIPI") = tbItensBanco.Rows(i).Item("EXTIPI").ToString
                .Item(i)("NCM") = tbItensBanco.Rows(i).Item("NCM").ToString
                .Item(i)("CSTICMS") = tbItensBanco.Rows(i).Item("CSTICMS").ToString
                .Item(i)("CFOP") = tbItensBanco.Rows(i).Item("CFOP").ToString
                .Item(i)("Origem") = tbItensBanco.Rows(i).Item("Origem").ToString
                .Item(i)("ModBC") = tbItensBanco.Rows(i).Item("ModBC").ToString
                .Item(i)("ICMS") = tbItensBanco.Rows(i).Item("ICMS").ToString
                .Item(i)("RedBC") = tbItensBanco.Rows(i).Item("RedBC").ToString
                .Item(i)("ModBCST") = tbItensBanco.Rows(i).Item("ModBCST").ToString
                .Item(i)("RedBCST") = tbItensBanco.Rows(i).Item("RedBCST").ToString
                .Item(i)("MVaST") = tbItensBanco.Rows(i).Item("MVaST").ToString
                .Item(i)("ICMSST") = tbItensBanco.Rows(i).Item("ICMSST").ToString
                .Item(i)("CalcCred") = tbItensBanco.Rows(i).Item("CalcCred").ToString

                .Item(i)("VBCICMS") = tbItensBanco.Rows(i).Item("VBCICMS").ToString
                .Item(i)("ICMS") = tbItensBanco.Rows(i).Item("ICMS").ToString
                .Item(i)("ValICMS") = tbItensBanco.Rows(i).Item("ValICMS").ToString
                .Item(i)("RedBC") = tbItensBanco.Rows(i).Item("RedBC").ToString
                .Item(i)("VBCST") = tbItensBanco.Rows(i).Item("VBCST").ToString
                .Item(i)("ICMSST") = tbItensBanco.Rows(i).Item("ICMSST").ToString
                .Item(i)("ValICMSST") = tbItensBanco.Rows(i).Item("ValICMSST").ToString
                .Item(i)("RedBCST") = tbItensBanco.Rows(i).Item("RedBCST").ToString
                .Item(i)("MVaST") = tbItensBanco.Rows(i).Item("MVaST").ToString

            End With
        Next
        ' The note totals come straight from the saved header and are not recomputed from the item
        ' rows. VProd fills both txtTotal and txtTotalProduto.
        txtTotal.Text = tbNfe.Rows(0).Item("VProd").ToString
        txtTotalProduto.Text = tbNfe.Rows(0).Item("VProd").ToString
        txtBC.Text = tbNfe.Rows(0).Item("VBC").ToString
        txtBCST.Text = tbNfe.Rows(0).Item("VBCST").ToString
        txtICMS.Text = tbNfe.Rows(0).Item("VICMS").ToString
        txtICMSST.Text = tbNfe.Rows(0).Item("VST").ToString
        txtIPI.Text = tbNfe.Rows(0).Item("VIPI").ToString
        txtPIS.Text = tbNfe.Rows(0).Item("VPIS").ToString
        txtCOFINS.Text = tbNfe.Rows(0).Item("VCOFINS").ToString

        txtTotalNota.Text = tbNfe.Rows(0).Item("VNF").ToString

        txtTotalAproximado.Text = dblTotalAproximado.ToString("0.00")
        txtTotalItens.Text = CStr(dblTotalItens)

        ' Freight mode 9 selects index 3 and skips the transporter fields and the volumes, so
        ' those controls keep their current contents. Any other mode is used directly as the
        ' index, and both the transporter data and the volumes are loaded.
        Select Case tbNfe.Rows(0).Item("ModFrete")
            Case 9
                cboModFrete.SelectedIndex = 3
            Case Else
                cboModFrete.SelectedIndex = tbNfe.Rows(0).Item("ModFrete")

                txtNomeTrans.Text = tbNfe.Rows(0).Item("NomeTrans").ToString
                txtCNPJTrans.Text = tbNfe.Rows(0).Item("CNPJTrans").ToString
                txtIETrans.Text = tbNfe.Rows(0).Item("IETrans").ToString
                txtEndTrans.Text = tbNfe.Rows(0).Item("EndTrans").ToString
                txtBairroTrans.Text = tbNfe.Rows(0).Item("BairroTrans").ToString
                txtNumTrans.Text = tbNfe.Rows(0).Item("NumTrans").ToString
                cboUFTrans.Text = tbNfe.Rows(0).Item("UFTrans").ToString
                cboCidadeTrans.Text = tbNfe.Rows(0).Item("CidadeTrans").ToString
                txtPlacaTrans.Text = tbNfe.Rows(0).Item("Placa").ToString
                cboUFVeiculo.Text = tbNfe.Rows(0).Item("UFVei").ToString
                txtRNTC.Text = tbNfe.Rows(0).Item("RNTC").ToString

                tbVolBanco = CarregarDataTable("SELECT Qtde, Especie, Marca, Numero, PesoLiq, PesoBruto " & _
                                         "FROM VolumeNfe where CodOrdem = " & parCodOrdem & " and CodConfig = " & CodConfig & " and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'")
                ' tbVol is cleared only when saved volumes exist. With no VolumeNfe rows, it keeps
                ' whatever rows it already held.
                If tbVolBanco.Rows.Count > 0 Then
                    tbVol.Rows.Clear()
                    With tbVol.Rows
                        For i = 0 To tbVolBanco.Rows.Count - 1
                            .Add()
                            .Item(i)("Qtde") = tbVolBanco.Rows(i).Item("Qtde").ToString
                            .Item(i)("Especie") = tbVolBanco.Rows(i).Item("Especie").ToString
                            .Item(i)("Marca") = tbVolBanco.Rows(i).Item("Marca").ToString
                            .Item(i)("Numero") = tbVolBanco.Rows(i).Item("Numero").ToString
                            .Item(i)("PesoLiq") = tbVolBanco.Rows(i).Item("PesoLiq").ToString
                            .Item(i)("PesoBruto") = tbVolBanco.Rows(i).Item("PesoBruto").ToString
                        Next
                    End With
                End If
        End Select

        memFisco.Text = tbNfe.Rows(0).Item("ObsFisco").ToString
        memContribuinte.Text = tbNfe.Rows(0).Item("ObsCont").ToString

        ' AutXml stores pipe-separated entries. Each entry becomes a tbAut row numbered from 1, so
        ' "A|B" gives the rows (1, A) and (2, B). The grid is cleared only when the field is not
        ' empty.
        strTemp = tbNfe.Rows(0).Item("AutXml").ToString

        If Not strTemp = "" Then
            ListaAutXml = Split(strTemp, "|")
            tbAut.Rows.Clear()
            For intAut = 0 To ListaAutXml.Length - 1
                strAut = ListaAutXml(intAut)
                tbAut.Rows.Add()
                tbAut.Rows(intAut)("Item") = intAut + 1
                tbAut.Rows(intAut)("CPF") = strAut
            Next
        End If


        ' The tab index is assigned three times in a row. Each assignment makes its page the
        ' selected one in turn, and the form ends on index 1.
        XtraTabControl1.SelectedTabPageIndex = 6 'Nota Fiscal
        XtraTabControl1.SelectedTabPageIndex = 3 'Totais
        XtraTabControl1.SelectedTabPageIndex = 1 'Produtos

        ' Arming the flag here means the next call to this method returns right after clearing it.
        bolJaPassou = True

    End Sub

End Class
