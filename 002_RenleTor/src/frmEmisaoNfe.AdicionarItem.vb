' Turns the product, quantity and price typed on the invoice form into one new row of the tbItens
' item table, then clears the inputs and calls Calcular. The row is filled from two per-product
' lookups: Tributos supplies IPI, PIS and COFINS data and Nfe supplies ICMS, NCM, CFOP and origin
' data. Each tax is computed by filling an IPI, PIS, COFINS or ICMS object and calling its gerar
' method. IPI has to run before ICMS because the ICMS object receives objIpi.vIPI. The row starts
' as "OK" and is downgraded to "NOK" by any failed check. The code also reads class fields such as
' strCodigoBarra, strUnidadeMedida, strCodigoInterno, DeOlhoNoImposto and PorValorAproximado.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports System.Web
Imports System.Web.Services.Description
Imports System.Windows.Forms
Imports System.Threading.Thread
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports BarcodeLib

Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Each required input goes through clsFuncoes.Validar, and the first one that fails ends
        ' the handler before any row is added.
        If Not clsFuncoes.Validar(txtCodPro) Then Exit Sub
        If Not clsFuncoes.Validar(txtNomePro) Then Exit Sub
        If Not clsFuncoes.Validar(txtQtd) Then Exit Sub
        If Not clsFuncoes.Validar(txtValor) Then Exit Sub

        Dim dblQuantidade, dblValor, dblTotal As Double
        Dim dt, dtNfe As DataTable
        ' These are implicit String to Double conversions, which follow the current culture; text
        ' that cannot be read as a number throws here, before the table is touched.
        dblQuantidade = txtQtd.Text
        dblValor = txtValor.Text
        ' For example, a quantity of 3 and a price of 12.5 give 37.5, which is stored below as
        ' "37.50".
        dblTotal = dblQuantidade * dblValor

        With tbItens.Rows

            ' Add with no values appends an empty row, and every later .Item(.Count - 1) addresses
            ' that last row. Nothing else may add rows to tbItens inside this block, or the writes
            ' would land on the wrong row.
            .Add()

            ' The product key comes from the Tag of txtCodPro, while its visible text goes to
            ' CodigoInterno further down. The same Tag value later keys both tax queries.
            .Item(.Count - 1).Item("CodigoProduto") = txtCodPro.Tag
            .Item(.Count - 1).Item("Produto") = txtNomePro.Text.Trim
            ' Quantity is kept with 3 decimals, unit price with 4 and the line total with 2.
            ' UniSemDesc starts equal to the unit price.
            .Item(.Count - 1).Item("Qtd") = dblQuantidade.ToString("0.000")
            .Item(.Count - 1).Item("ValorUnitario") = dblValor.ToString("0.0000")
            .Item(.Count - 1).Item("ValorTotal") = dblTotal.ToString("0.00")
            .Item(.Count - 1).Item("UniSemDesc") = dblValor.ToString("0.0000")
            .Item(.Count - 1).Item("UM") = clsFuncoes.CorrigirUnidadeMedida(strUnidadeMedida)
            Dim strCodProdTemp, strNomeProd As String

            strCodProdTemp = CType(txtCodPro.Tag, String)
            strNomeProd = txtNomePro.Text.Trim

            .Item(.Count - 1).Item("CodigoInterno") = txtCodPro.Text.Trim

            ' An invalid GTIN is handled in one of two ways. When bolCodigoBarraIncorreto is set,
            ' the code is silently blanked. Otherwise the user is asked, and
            ' bolCodigoBarraRetorno, read after the dialog closes, decides between blanking the
            ' code and abandoning the item.
            If clsFuncoes.ValidarCodigoBarraGTIN(strCodigoBarra) = False Then
                If bolCodigoBarraIncorreto = False Then
                    frmCodBarraInvalido.lblTexto.Text = "Código de Barras do produto " & strNomeProd & " é inválido!" & vbCrLf & "Deseja inserir sem o código de barras?"
                    frmCodBarraInvalido.ShowDialog()
                    If bolCodigoBarraRetorno = True Then strCodigoBarra = ""
                    If bolCodigoBarraRetorno = False Then
                        ' .Count is still the count with the new row, so this removes exactly that
                        ' row. The inputs are then reset and Calcular runs, the same as on the
                        ' normal exit at the end.
                        tbItens.Rows.RemoveAt(.Count - 1)
                        txtCodPro.Tag = ""
                        txtCodPro.ResetText()
                        txtQtd.ResetText()
                        txtNomePro.ResetText()
                        txtValor.ResetText()
                        txtCodPro.Focus()

                        Calcular()
                        Exit Sub
                    End If
                Else
                    strCodigoBarra = ""
                End If
            End If


            .Item(.Count - 1).Item("CodigoBarra") = strCodigoBarra

            .Item(.Count - 1).Item("CodInterno") = strCodigoInterno

            ' "OK" is written once here, and each later check can only change it to "NOK". One
            ' failure therefore stays on the row even if later checks pass.
            .Item(.Count - 1).Item("Ok") = "OK"

            ' Only the first returned row is used. If no row is found, the row is flagged "NOK"
            ' and the IPI, PIS and COFINS columns are left empty.
            dt = clsFuncoes.CarregarDataTable("SELECT CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS FROM Tributos where CodProd = " & strCodProdTemp)

            Dim objIpi As New IPI()
            If dt.Rows.Count > 0 Then

                ' A product that has an IPI CST also needs an enquadramento code. A blank IPI CST
                ' skips this requirement.
                If Not dt.Rows(0).Item("CSTIPI").ToString = "" Then
                    If dt.Rows(0).Item("CodEnq").ToString = "" Then
                        .Item(.Count - 1).Item("Ok") = "NOK"
                    End If
                End If

                If dt.Rows(0).Item("CSTPIS").ToString = "" Then
                    .Item(.Count - 1).Item("Ok") = "NOK"
                End If

                If dt.Rows(0).Item("CSTCOFINS").ToString = "" Then
                    .Item(.Count - 1).Item("Ok") = "NOK"
                End If

                ' These are raw copies from Tributos. PerCOFINS is overwritten a few lines later
                ' with the formatted percentage from the COFINS object.
                .Item(.Count - 1).Item("CSTIPI") = dt.Rows(0).Item("CSTIPI").ToString
                .Item(.Count - 1).Item("CSTPIS") = dt.Rows(0).Item("CSTPIS").ToString
                .Item(.Count - 1).Item("CSTCOFINS") = dt.Rows(0).Item("CSTCOFINS").ToString
                .Item(.Count - 1).Item("CodEnq") = dt.Rows(0).Item("CodEnq").ToString
                .Item(.Count - 1).Item("PerCOFINS") = dt.Rows(0).Item("PerCOFINS").ToString

                objIpi.CST = dt.Rows(0).Item("CSTIPI").ToString
                ' Each tax object gets the line total as a two-decimal string, so a total of 37.5
                ' is passed as "37.50".
                objIpi.totalProd = Format(dblTotal, "0.00")
                Dim strPerIPI As String = ""
                ' A blank rate becomes "0" so that gerar always receives a number. The same rule
                ' is repeated for PIS and COFINS.
                If Not dt.Rows(0).Item("PerIPI").ToString = "" Then
                    strPerIPI = dt.Rows(0).Item("PerIPI").ToString
                Else
                    strPerIPI = "0"
                End If
                objIpi.pIPI = strPerIPI
                objIpi.gerar()

                ' FormatNumber with 2 digits and default grouping writes the object's results as
                ' culture-formatted text, so 37.5 becomes "37.50".
                .Item(.Count - 1).Item("VBCIPI") = FormatNumber(objIpi.vBC, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                .Item(.Count - 1).Item("PerIPI") = FormatNumber(objIpi.pIPI, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                .Item(.Count - 1).Item("ValIPI") = FormatNumber(objIpi.vIPI, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

                Dim objPis As New PIS
                objPis.CST = dt.Rows(0).Item("CSTPIS").ToString

                objPis.totalProd = Format(dblTotal, "0.00")
                Dim strPerPIS As String = ""
                If Not dt.Rows(0).Item("PerPIS").ToString = "" Then
                    strPerPIS = dt.Rows(0).Item("PerPIS").ToString
                Else
                    strPerPIS = "0"
                End If
                objPis.pPis = strPerPIS
                objPis.gerar()

                .Item(.Count - 1).Item("VBCPIS") = FormatNumber(objPis.vBC, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                .Item(.Count - 1).Item("PerPIS") = FormatNumber(objPis.pPis, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                .Item(.Count - 1).Item("valPIS") = FormatNumber(objPis.vPis, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

                Dim objCofins As New COFINS
                objCofins.CST = dt.Rows(0).Item("CSTCOFINS").ToString
                objCofins.totalProd = Format(dblTotal, "0.00")
                Dim strPerCofins As String = ""
                If Not dt.Rows(0).Item("PerCOFINS").ToString = "" Then
                    strPerCofins = dt.Rows(0).Item("PerCOFINS").ToString
                Else
                    strPerCofins = "0"
                End If
                objCofins.pCofins = strPerCofins
                objCofins.gerar()

                .Item(.Count - 1).Item("VBCCOFINS") = FormatNumber(objCofins.vBC, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                .Item(.Count - 1).Item("PerCOFINS") = FormatNumber(objCofins.pCofins, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                .Item(.Count - 1).Item("valCOFINS") = FormatNumber(objCofins.vCofins, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

            Else
                ' Without a Tributos row, objIpi is still the fresh object created above. Its
                ' default vIPI is what the ICMS calculation receives later.
                .Item(.Count - 1).Item("Ok") = "NOK"
            End If


            ' This is the second lookup with the same product key. Only its first row is used, and
            ' without one the row is flagged "NOK" at the end.
            dtNfe = clsFuncoes.CarregarDataTable("SELECT Codigo, CodProd, EXTIPI, Genero, UnidTrib, ValTrib, QtdTrib, MIPI, QtdN, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, CFOP, ICMSST, NCM, Regime, CalculoCred, UnidCom, ValCom, CodigoANP, UFComb, Cest, PerFCPUF, PerICMSUF FROM Nfe where CodProd = " & strCodProdTemp)


            If dtNfe.Rows.Count > 0 Then

                ' The whole ICMS, NCM and CFOP block depends on a non-blank CST. A blank CST marks
                ' the row "NOK" and leaves all of these columns unset.
                If Not dtNfe.Rows(0).Item("CST").ToString = "" Then
                    .Item(.Count - 1).Item("EXTIPI") = dtNfe.Rows(0).Item("EXTIPI").ToString

                    If Not dtNfe.Rows(0).Item("NCM").ToString = "" Then

                        ' An NCM shorter than 8 characters is rejected unless it is exactly "99".
                        ' For example, "1234567" marks the row "NOK", while "99" and "12345678"
                        ' pass.
                        If dtNfe.Rows(0).Item("NCM").ToString.Length < 8 Then
                            If dtNfe.Rows(0).Item("NCM").ToString <> "99" Then
                                .Item(.Count - 1).Item("Ok") = "NOK"
                            End If
                        End If
                    Else
                        .Item(.Count - 1).Item("Ok") = "NOK"
                    End If


                    .Item(.Count - 1).Item("Cest") = dtNfe.Rows(0).Item("Cest").ToString

                    .Item(.Count - 1).Item("NCM") = dtNfe.Rows(0).Item("NCM").ToString

                    Dim strCSTICMS As String
                    strCSTICMS = dtNfe.Rows(0).Item("CST").ToString
                    ' With CRT "3" a code longer than 2 characters is rejected; with any other CRT
                    ' a 2-character code is rejected. A rejected code is blanked, so it also fails
                    ' to match the CEST list checks below. For example, CRT "1" with CST "00"
                    ' yields "" and "NOK".
                    If strCSTICMS <> "" Then
                        If txtCRT.Text = "3" Then
                            If strCSTICMS.Length > 2 Then
                                strCSTICMS = ""
                                .Item(.Count - 1).Item("Ok") = "NOK"
                            End If
                        Else
                            If strCSTICMS.Length = 2 Then
                                strCSTICMS = ""
                                .Item(.Count - 1).Item("Ok") = "NOK"
                            End If
                        End If
                    End If


                    ' A missing CEST is flagged only when the environment combo starts with "2"
                    ' and the CST is one of the listed codes. That combo's text must not be empty,
                    ' or Substring throws.
                    If dtNfe.Rows(0).Item("Cest").ToString = "" Then
                        If cboTipoAmb.Text.Substring(0, 1) = "2" Then
                            If strCSTICMS = "10" Or strCSTICMS = "30" Or strCSTICMS = "60" Or strCSTICMS = "70" Or strCSTICMS = "90" Or strCSTICMS = "201" Or strCSTICMS = "202" Or strCSTICMS = "203" Or strCSTICMS = "500" Or strCSTICMS = "900" Then
                                .Item(.Count - 1).Item("Ok") = "NOK"
                            End If
                        End If

                    Else
                        ' When a CEST is present, it must be 7 characters long for the listed
                        ' CSTs, whatever the environment.
                        If dtNfe.Rows(0).Item("Cest").ToString.Length <> 7 Then
                            If strCSTICMS = "10" Or strCSTICMS = "30" Or strCSTICMS = "60" Or strCSTICMS = "70" Or strCSTICMS = "90" Or strCSTICMS = "201" Or strCSTICMS = "202" Or strCSTICMS = "203" Or strCSTICMS = "500" Or strCSTICMS = "900" Then
                                .Item(.Count - 1).Item("Ok") = "NOK"
                            End If
                        End If
                    End If

                    .Item(.Count - 1).Item("CSTICMS") = strCSTICMS
                    .Item(.Count - 1).Item("CFOP") = dtNfe.Rows(0).Item("CFOP").ToString

                    ' A blank CFOP is still copied to the row, but it marks the row "NOK".
                    If dtNfe.Rows(0).Item("CFOP").ToString = "" Then
                        .Item(.Count - 1).Item("Ok") = "NOK"
                    End If

                    If Not dtNfe.Rows(0).Item("Origem").ToString = "" Then
                        .Item(.Count - 1).Item("Origem") = dtNfe.Rows(0).Item("Origem").ToString
                    Else
                        .Item(.Count - 1).Item("Ok") = "NOK"
                    End If

                    ' The approximate tax is one of two things. With PorValorAproximado blank, it
                    ' comes from the TabelaIBPT rate for the NCM; otherwise that field is used as
                    ' a flat percentage of the line total.
                    If DeOlhoNoImposto = True Then


                        If PorValorAproximado = "" Then
                            Dim dblAprox As Double = 0
                            Dim dblAliquota As Double
                            Dim dblAliquotaNacional As Double

                            Dim dtIBPT As DataTable
                            dtIBPT = clsFuncoes.CarregarDataTable("SELECT AliqNac, AliqImp FROM TabelaIBPT where NCM = '" & dtNfe.Rows(0).Item("NCM").ToString.Replace("'", "''") & "'")
                            If dtIBPT.Rows.Count > 0 Then
                                dblAliquotaNacional = dtIBPT.Rows(0).Item("AliqNac").ToString
                                dblAliquota = dtIBPT.Rows(0).Item("AliqImp").ToString
                                Select Case dtNfe.Rows(0).Item("Origem").ToString
                                    ' Origins 0, 3, 4 and 5 use the national rate and every other
                                    ' origin uses the import rate. For example, a total of 100
                                    ' with AliqNac 13.45 gives "13.45".
                                    Case "0", "3", "4", "5"
                                        dblAprox = dblTotal * dblAliquotaNacional / 100
                                    Case Else
                                        dblAprox = dblTotal * dblAliquota / 100
                                End Select

                                .Item(.Count - 1).Item("ValAprox") = dblAprox.ToString("0.00")
                            Else
                                ' When the NCM is not in the table, a fixed "0,00" literal is
                                ' stored. It always has a comma, unlike the culture-dependent
                                ' ToString results.
                                .Item(.Count - 1).Item("ValAprox") = "0,00"
                            End If
                        Else
                            Dim dblPerDeOlho As Double = CType(PorValorAproximado, Double)
                            ' For example, a flat 5 on a total of 200 gives 200 * 5 / 100 = 10,
                            ' which is stored as "10.00".
                            dblPerDeOlho = dblTotal * dblPerDeOlho / 100
                            .Item(.Count - 1).Item("ValAprox") = dblPerDeOlho.ToString("0.00")
                        End If
                    End If

                    ' These raw Nfe values are placeholders. ICMS, RedBC, ModBC-related rates,
                    ' MVaST and ICMSST are overwritten below with formatted results from the ICMS
                    ' object.
                    .Item(.Count - 1).Item("ModBC") = dtNfe.Rows(0).Item("ModBC").ToString
                    .Item(.Count - 1).Item("ICMS") = dtNfe.Rows(0).Item("ICMS").ToString
                    .Item(.Count - 1).Item("RedBC") = dtNfe.Rows(0).Item("RedBC").ToString

                    .Item(.Count - 1).Item("ModBCST") = dtNfe.Rows(0).Item("ModBCST").ToString
                    .Item(.Count - 1).Item("RedBCST") = dtNfe.Rows(0).Item("RedBCST").ToString
                    .Item(.Count - 1).Item("MVaST") = dtNfe.Rows(0).Item("MVaST").ToString
                    .Item(.Count - 1).Item("ICMSST") = dtNfe.Rows(0).Item("ICMSST").ToString

                    .Item(.Count - 1).Item("CalcCred") = dtNfe.Rows(0).Item("CalculoCred").ToString

                    ' The fuel fields are written only when a CodigoANP exists, so a blank code
                    ' leaves UFComb unset as well.
                    If Not dtNfe.Rows(0).Item("CodigoANP").ToString = "" Then
                        .Item(.Count - 1).Item("CodigoANP") = dtNfe.Rows(0).Item("CodigoANP").ToString
                        .Item(.Count - 1).Item("UFComb") = dtNfe.Rows(0).Item("UFComb").ToString
                    End If

                    ' The ICMS object receives the line total, the IPI value computed above and
                    ' the Nfe settings. Optional rates are assigned only when non-blank, so
                    ' otherwise the object keeps its own defaults. MVaST feeds both mva and mvaST.
                    Dim objIcms As New ICMS

                    objIcms.totalProd = Format(dblTotal, "0.00")

                    objIcms.CST = dtNfe.Rows(0).Item("CST").ToString
                    objIcms.IPI = objIpi.vIPI
                    If Not dblTotal.ToString.Equals("") Then
                        objIcms.bcEstabelecida = dblTotal
                    End If

                    objIcms.modBC = dtNfe.Rows(0).Item("ModBC").ToString
                    If Not dtNfe.Rows(0).Item("RedBC").ToString.Equals("") Then
                        objIcms.pRedBC = dtNfe.Rows(0).Item("RedBC").ToString
                    End If

                    If Not dtNfe.Rows(0).Item("ICMS").ToString.Equals("") Then
                        objIcms.pICMS = dtNfe.Rows(0).Item("ICMS").ToString
                    End If

                    If Not dtNfe.Rows(0).Item("MVaST").ToString.Equals("") Then
                        objIcms.mva = dtNfe.Rows(0).Item("MVaST").ToString
                    End If

                    If Not dtNfe.Rows(0).Item("ICMSST").ToString.Equals("") Then
                        objIcms.pICMSST = dtNfe.Rows(0).Item("ICMSST").ToString
                    End If

                    If Not dtNfe.Rows(0).Item("MVaST").ToString.Equals("") Then
                        objIcms.mvaST = dtNfe.Rows(0).Item("MVaST").ToString
                    End If

                    If Not dblTotal.ToString.Equals("") Then
                        objIcms.bcEstabelecidaST = dblTotal
                    End If

                    objIcms.modBCST = dtNfe.Rows(0).Item("ModBCST").ToString()

                    If Not dtNfe.Rows(0).Item("RedBCST").ToString.Equals("") Then
                        objIcms.pRedBCST = dtNfe.Rows(0).Item("RedBCST").ToString
                    End If

                    objIcms.gerar()


                    ' The values written from here on are the results of gerar, formatted to 2
                    ' decimals. They replace the raw copies made earlier in the same columns.
                    .Item(.Count - 1).Item("VBCICMS") = FormatNumber(objIcms.vBC, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    .Item(.Count - 1).Item("ICMS") = FormatNumber(objIcms.pICMS, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    .Item(.Count - 1).Item("ValICMS") = FormatNumber(objIcms.vICMS, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

                    .Item(.Count - 1).Item("RedBC") = FormatNumber(objIcms.pRedBC, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

                    ' CST "202" always stores zero ST base and value, ignoring whatever gerar
                    ' produced for them.
                    If dtNfe.Rows(0).Item("CST").ToString = "202" Then
                        .Item(.Count - 1).Item("VBCST") = "0,00"
                        .Item(.Count - 1).Item("ValICMSST") = "0,00"
                    Else
                        .Item(.Count - 1).Item("VBCST") = FormatNumber(objIcms.vBCST, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                        .Item(.Count - 1).Item("ValICMSST") = FormatNumber(objIcms.vICMSST, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    End If

                    .Item(.Count - 1).Item("ICMSST") = FormatNumber(objIcms.pICMSST, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    .Item(.Count - 1).Item("RedBCST") = FormatNumber(objIcms.pRedBCST, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    .Item(.Count - 1).Item("MVaST") = FormatNumber(objIcms.mvaST, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

                    'Pegar o calculo da diferença de ICMS
                    If cboIdDest.SelectedIndex = 1 And cboIndIEDest.SelectedIndex = 2 And cboIndFinal.SelectedIndex = 1 And (cboUF.Text <> cboUFCli.Text) Then

                        ' The partition data applies only when the three destination combos are at
                        ' these indexes and the issuer UF differs from the client UF. It uses the
                        ' full line total as the destination base.
                        Dim dblPerFRCPUFDest As Double = 0
                        Dim dblPerICMSUFDest As Double = 0
                        Dim dblValBCUFDest As Double = dblTotal

                        Dim dblPerICMSInter As Double = clsICMSUFInter.AliquotaInterestadual(cboUF.Text, cboUFCli.Text)
                        Dim dblPerICMSPartiDestino As Double = clsICMSUFInter.AliquotaPartilhaDestino()
                        Dim dblPerICMSPartiOrigem As Double = clsICMSUFInter.AliquotaPartilhaOrigem()
                        Dim dblValFRCPUfDest As Double = 0
                        Dim dblValDiferencal As Double = 0
                        Dim dblValICMSPartillhaDestino As Double = 0
                        Dim dblValICMSPartilhaOrigem As Double = 0

                        'PEGAR OS VALOR DA NFE
                        If Not dtNfe.Rows(0).Item("PerFCPUF").ToString = "" Then
                            ' Blank per-product rates stay at 0, so a product with no PerICMSUF
                            ' gives a negative difference whenever the interstate rate is above
                            ' zero.
                            dblPerFRCPUFDest = dtNfe.Rows(0).Item("PerFCPUF")
                        End If

                        If Not dtNfe.Rows(0).Item("PerICMSUF").ToString = "" Then
                            dblPerICMSUFDest = dtNfe.Rows(0).Item("PerICMSUF")
                        End If


                        ' For example, a base of 1000 with FCP 2, destination rate 18 and
                        ' interstate rate 12 gives FCP 20 and a difference of 180 - 120 = 60. A
                        ' destination share of 100 would then give 60 + 20 = 80, and an origin
                        ' share of 0 would give 0.
                        If dblPerFRCPUFDest > 0 Then dblValFRCPUfDest = dblValBCUFDest * dblPerFRCPUFDest / 100
                        dblValDiferencal = dblValBCUFDest * dblPerICMSUFDest / 100 - dblValBCUFDest * dblPerICMSInter / 100
                        dblValICMSPartillhaDestino = dblValDiferencal * dblPerICMSPartiDestino / 100 + dblValFRCPUfDest

                        dblValICMSPartilhaOrigem = dblValDiferencal * dblPerICMSPartiOrigem / 100


                        ' All partition figures are stored as two-decimal strings.
                        ' PerICMSInterPart holds the destination share returned by
                        ' AliquotaPartilhaDestino.
                        .Item(.Count - 1).Item("ValBCUFDest") = dblValBCUFDest.ToString("0.00")
                        .Item(.Count - 1).Item("PerFCPUFDest") = dblPerFRCPUFDest.ToString("0.00")
                        .Item(.Count - 1).Item("PerICMSUFDest") = dblPerICMSUFDest.ToString("0.00")
                        .Item(.Count - 1).Item("PerICMSInter") = dblPerICMSInter.ToString("0.00")
                        .Item(.Count - 1).Item("PerICMSInterPart") = dblPerICMSPartiDestino.ToString("0.00")
                        .Item(.Count - 1).Item("ValFCPUFDest") = dblValFRCPUfDest.ToString("0.00")
                        .Item(.Count - 1).Item("ValICMSUFDest") = dblValICMSPartillhaDestino.ToString("0.00")
                        .Item(.Count - 1).Item("ValICMSUFRemet") = dblValICMSPartilhaOrigem.ToString("0.00")
                    End If

                Else
                    .Item(.Count - 1).Item("Ok") = "NOK"
                End If
            Else
                .Item(.Count - 1).Item("Ok") = "NOK"
            End If

        End With


        ' This point is reached whether the row ended "OK" or "NOK". The discount boxes and
        ' product inputs are cleared and focus returns to the product code.
        txtDesconto.Text = ""
        txtValorDesconto.Text = ""

        txtCodPro.Tag = ""
        txtCodPro.ResetText()
        txtQtd.ResetText()
        txtNomePro.ResetText()
        txtValor.ResetText()
        txtCodPro.Focus()

        ' Calcular runs only after the new row is complete, just as it does on the path that drops
        ' the item over a refused barcode.
        Calcular()
    End Sub
End Class
