''' <summary>
''' Tax detail of one item of the NF-e screen. frmEmisaoNfe fills the fields from its item grid
''' (row intIndex) and calls Regime, CST, CSTIPI, CSTPIS and CSTCOFINS before ShowDialog. Edits
''' recompute the item's taxes; Salvar writes them back to that grid row. With btnSalvar hidden
''' (consultation) the dialog only shows the values.
''' </summary>
Public Class frmDetProduto

    ''' <summary>
    ''' Only intIndex, strValorTotal, strUFOrigem and strUFDestino are read here. intIndex -1 means
    ''' no grid row, so Salvar writes nothing and leaves the dialog open.
    ''' </summary>
    Public strFinalidade As String = ""
    Public intIndex As Integer = -1
    Public strCodigoProduto As String = ""
    Public strTipoAmb As String = ""
    Public strValorTotal As String = ""
    Public strUFOrigem As String = ""
    Public strUFDestino As String = ""

    ' False while the caller fills the fields, so nothing is recomputed before the user edits.
    Private bolCarregado As Boolean = False
    ''' <summary>
    ''' These are rebuilt on every Calcular. Salvar calls Calcular first and then reads the codes,
    ''' bases and values from these objects, so they are never Nothing there.
    ''' </summary>
    Private objICMS As ICMS
    Private objIPI As IPI
    Private objPIS As PIS
    Private objCOFINS As COFINS

    ''' <summary>
    ''' Loads the CST (CRT 3, regime normal) or CSOSN (Simples Nacional) list for the emitter's CRT.
    ''' </summary>
    Public Sub Regime(ByVal parCRT As String)
        ' Clearing first lets Regime run again without duplicating items. Any CRT other than "3",
        ' including an empty one, gets the CSOSN list.
        cboNfeCST.Properties.Items.Clear()
        If parCRT = "3" Then
            lblCST.Text = "CST"
            cboNfeCST.Properties.Items.Add("00 - Tributada integralmente")
            cboNfeCST.Properties.Items.Add("10 - Tributada e com cobrança do ICMS por substituição tributária")
            cboNfeCST.Properties.Items.Add("20 - Com redução de base de cálculo")
            cboNfeCST.Properties.Items.Add("30 - Isenta ou não tributada e com cobrança do ICMS por substituição tributária")
            cboNfeCST.Properties.Items.Add("40 - Isenta")
            cboNfeCST.Properties.Items.Add("41 - Não tributada")
            cboNfeCST.Properties.Items.Add("50 - Suspensão")
            cboNfeCST.Properties.Items.Add("51 - Diferimento")
            cboNfeCST.Properties.Items.Add("60 - ICMS cobrado anteriormente por substituição tributária")
            cboNfeCST.Properties.Items.Add("70 - Com redução de base de cálculo e cobrança do ICMS por substituição tributária")
            cboNfeCST.Properties.Items.Add("90 - Outros")
        Else
            lblCST.Text = "CSOSN"
            cboNfeCST.Properties.Items.Add("101 - Tributada com permissão de crédito")
            cboNfeCST.Properties.Items.Add("102 - Tributada sem permissão de crédito")
            cboNfeCST.Properties.Items.Add("103 - Isenção do ICMS para faixa de receita bruta")
            cboNfeCST.Properties.Items.Add("201 - Tributada com permissão de crédito e com cobrança do ICMS por ST")
            cboNfeCST.Properties.Items.Add("202 - Tributada sem permissão de crédito e com cobrança do ICMS por ST")
            cboNfeCST.Properties.Items.Add("203 - Isenção do ICMS para faixa de receita bruta e com cobrança do ICMS por ST")
            cboNfeCST.Properties.Items.Add("300 - Imune")
            cboNfeCST.Properties.Items.Add("400 - Não tributada")
            cboNfeCST.Properties.Items.Add("500 - ICMS cobrado anteriormente por ST ou por antecipação")
            cboNfeCST.Properties.Items.Add("900 - Outros")
        End If
    End Sub

    ''' <summary>
    ''' Enables the ICMS fields the selected CST/CSOSN uses; values are kept.
    ''' </summary>
    Public Sub CST()
        ' The flags start False, so any code not listed (for example "40", "60", "102" or an empty
        ' combo) disables every ICMS field. "900" enables all four groups.
        Dim bolProprio, bolReducao, bolST, bolCredito As Boolean
        Select Case CodigoCST()
            Case "00"
                bolProprio = True
            Case "10"
                bolProprio = True : bolST = True
            Case "20", "51"
                bolProprio = True : bolReducao = True
            Case "30", "202", "203"
                bolST = True
            Case "70", "90"
                bolProprio = True : bolReducao = True : bolST = True
            Case "101"
                bolCredito = True
            Case "201"
                bolST = True : bolCredito = True
            Case "900"
                bolProprio = True : bolReducao = True : bolST = True : bolCredito = True
        End Select
        cboModBC.Enabled = bolProprio
        txtNfeICMS.Enabled = bolProprio
        txtRedBC.Enabled = bolReducao
        cboModBCST.Enabled = bolST
        txtRedBCST.Enabled = bolST
        txtMVAST.Enabled = bolST
        txtICMSST.Enabled = bolST
        txtCalcCred.Enabled = bolCredito
    End Sub

    Public Sub CSTIPI()
        ' Any code enables the enquadramento field, and only an empty combo disables it. For "50 -
        ' ..." the code is "50", which enables the rate; "52" would disable it.
        Dim strCST As String = Codigo(cboCSTIPI, 2)
        txtCodEnq.Enabled = strCST <> ""
        Select Case strCST
            Case "00", "49", "50", "99"
                txtAliquotaIPI.Enabled = True
            Case Else
                txtAliquotaIPI.Enabled = False
        End Select
    End Sub

    Public Sub CSTPIS()
        ' COFINS uses the same PIS.PorAliquota test, so both taxes share one rule for which CSTs
        ' take a rate.
        txtAliquotaPIS.Enabled = PIS.PorAliquota(Codigo(cboCSTPIS, 2))
    End Sub

    Public Sub CSTCOFINS()
        txtAliquotaCOFINS.Enabled = PIS.PorAliquota(Codigo(cboCSTCOFINS, 2))
    End Sub

    Private Sub frmDetProduto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The CFOP the caller put in lueCFOP is saved before the lookup is reloaded and restored
        ' after, so it stays selected.
        Dim objCFOP As Object = lueCFOP.EditValue
        If NanoBanco = "0" Then
            clsFuncoes.CarregarDadosLue("SELECT CFOP, NatOper FROM CFOP order by CFOP", lueCFOP)
        Else
            ' CarregarDadosLueAccess takes the same query; which loader runs depends only on
            ' NanoBanco being "0".
            clsFuncoes.CarregarDadosLueAccess("SELECT CFOP, NatOper FROM CFOP order by CFOP", lueCFOP)
        End If
        lueCFOP.EditValue = objCFOP

        ' A hidden btnSalvar marks consultation. In that case bolCarregado stays False, so no edit
        ' event ever recomputes.
        If btnSalvar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never Then
            ' Consultation: every editor is shown read-only.
            For Each pagina As DevExpress.XtraTab.XtraTabPage In XtraTabControl1.TabPages
                For Each c As Control In pagina.Controls
                    If Not TypeOf c Is DevExpress.XtraEditors.LabelControl Then c.Enabled = False
                Next
            Next
        Else
            ' From here on, every edit below recomputes. Load runs only after the caller has
            ' filled the fields and called the CST methods.
            bolCarregado = True
        End If
    End Sub

    Private Sub Campo_Alterado(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNfeICMS.TextChanged, txtRedBC.TextChanged, txtRedBCST.TextChanged, txtMVAST.TextChanged, txtICMSST.TextChanged, txtCalcCred.TextChanged, txtAliquotaIPI.TextChanged, txtAliquotaPIS.TextChanged, txtAliquotaCOFINS.TextChanged, txtPerFCPUFDest.TextChanged, txtPerICMSUFDest.TextChanged, cboModBC.SelectedIndexChanged, cboModBCST.SelectedIndexChanged
        ' Each change recomputes all four taxes, not only the one the field belongs to.
        If bolCarregado Then Calcular()
    End Sub

    Private Sub cboNfeCST_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNfeCST.SelectedIndexChanged
        If Not bolCarregado Then Exit Sub
        ' Enabling comes before the calculation, but Calcular reads every field whether it is
        ' enabled or not. What a CST does with a value is left to the calculators.
        CST()
        Calcular()
    End Sub

    Private Sub cboCSTIPI_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCSTIPI.SelectedIndexChanged
        If Not bolCarregado Then Exit Sub
        CSTIPI()
        Calcular()
    End Sub

    Private Sub cboCSTPIS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCSTPIS.SelectedIndexChanged
        If Not bolCarregado Then Exit Sub
        CSTPIS()
        Calcular()
    End Sub

    Private Sub cboCSTCOFINS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCSTCOFINS.SelectedIndexChanged
        If Not bolCarregado Then Exit Sub
        CSTCOFINS()
        Calcular()
    End Sub

    ''' <summary>
    ''' Recomputes the item's taxes from the fields with the same calculators the NF-e screen uses
    ''' when it adds the item.
    ''' </summary>
    Private Sub Calcular()
        ' An empty or unparsable total gives 0, so every base and value below comes out 0.00.
        Dim decTotal As Decimal = Numero(strValorTotal)

        ' IPI is computed before ICMS because objICMS.IPI takes objIPI.vIPI.
        objIPI = New IPI
        objIPI.CST = Codigo(cboCSTIPI, 2)
        objIPI.totalProd = decTotal
        objIPI.pIPI = Numero(txtAliquotaIPI.Text)
        objIPI.gerar()
        txtBCIPI.Text = FormatNumber(objIPI.vBC, 2)
        txtValIPI.Text = FormatNumber(objIPI.vIPI, 2)

        objPIS = New PIS
        objPIS.CST = Codigo(cboCSTPIS, 2)
        objPIS.totalProd = decTotal
        objPIS.pPis = Numero(txtAliquotaPIS.Text)
        objPIS.gerar()
        txtBCPIS.Text = FormatNumber(objPIS.vBC, 2)
        txtValPIS.Text = FormatNumber(objPIS.vPis, 2)

        objCOFINS = New COFINS
        objCOFINS.CST = Codigo(cboCSTCOFINS, 2)
        objCOFINS.totalProd = decTotal
        objCOFINS.pCofins = Numero(txtAliquotaCOFINS.Text)
        objCOFINS.gerar()
        txtBCCOFINS.Text = FormatNumber(objCOFINS.vBC, 2)
        txtValCOFINS.Text = FormatNumber(objCOFINS.vCofins, 2)

        objICMS = New ICMS
        objICMS.totalProd = decTotal
        ' The code length follows cboRegime, not the list Regime loaded, so the two must agree.
        ' With index 0 and "101 - ..." the code would be "10".
        objICMS.CST = CodigoCST()
        objICMS.IPI = objIPI.vIPI
        objICMS.bcEstabelecida = decTotal
        ' Only the first character of the modality combo is passed.
        objICMS.modBC = Codigo(cboModBC, 1)
        objICMS.pRedBC = Numero(txtRedBC.Text)
        objICMS.pICMS = Numero(txtNfeICMS.Text)
        ' mva and mvaST both come from txtMVAST.
        objICMS.mva = Numero(txtMVAST.Text)
        objICMS.pICMSST = Numero(txtICMSST.Text)
        objICMS.mvaST = Numero(txtMVAST.Text)
        objICMS.bcEstabelecidaST = decTotal
        objICMS.modBCST = Codigo(cboModBCST, 1)
        objICMS.pRedBCST = Numero(txtRedBCST.Text)
        objICMS.gerar()
        txtBCIMCS.Text = FormatNumber(objICMS.vBC, 2)
        txtValICMS.Text = FormatNumber(objICMS.vICMS, 2)
        txtBCICMSST.Text = FormatNumber(objICMS.vBCST, 2)
        txtValICMSST.Text = FormatNumber(objICMS.vICMSST, 2)

        ' Simples Nacional credit (pCredSN) on the item total.
        Select Case objICMS.CST
            Case "101", "201", "900"
                ' Rounding is away from zero at the midpoint. A total of 1.00 with pCredSN 0.5
                ' gives 0.005, which becomes 0.01. A total of 1000.00 with 2.5 gives 25.00.
                txtCredAprov.Text = FormatNumber(Math.Round(decTotal * Numero(txtCalcCred.Text) / 100D, 2, MidpointRounding.AwayFromZero), 2)
            Case Else
                ' For any other code the field is blank, and Salvar writes that blank to
                ' colVCalcCred.
                txtCredAprov.Text = ""
        End Select

        ' Interstate sharing, only for an item the screen already found in that operation.
        If txtBCUFDest.Text <> "" Then
            ' This part uses Double, unlike the Decimal above. Example: base 1000, destination
            ' rate 18, interstate 12 and FCP 2 give an FCP of 20.00 and a difference of 180 - 120
            ' = 60. With a destination share of 100, the destination gets 60 + 20 = 80.00.
            Dim dblBase As Double = decTotal
            Dim dblFCP As Double = Numero(txtPerFCPUFDest.Text)
            Dim dblUFDest As Double = Numero(txtPerICMSUFDest.Text)
            Dim dblInter As Double = clsICMSUFInter.AliquotaInterestadual(strUFOrigem, strUFDestino)
            Dim dblPartDestino As Double = clsICMSUFInter.AliquotaPartilhaDestino()
            Dim dblValFCP As Double = dblBase * dblFCP / 100
            Dim dblDiferenca As Double = dblBase * dblUFDest / 100 - dblBase * dblInter / 100
            ' The base is written back into txtBCUFDest, so the field stays filled and later
            ' recomputes keep taking this branch.
            txtBCUFDest.Text = dblBase.ToString("0.00")
            txtPerICMSInter.Text = dblInter.ToString("0.00")
            txtPerICMSInterPart.Text = dblPartDestino.ToString("0.00")
            txtValFCPUFDest.Text = dblValFCP.ToString("0.00")
            txtValICMSUFDest.Text = (dblDiferenca * dblPartDestino / 100 + dblValFCP).ToString("0.00")
            txtValICMSUFRemet.Text = (dblDiferenca * clsICMSUFInter.AliquotaPartilhaOrigem() / 100).ToString("0.00")
        End If
    End Sub

    Private Sub btnSalvar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalvar.ItemClick
        If intIndex < 0 Then Exit Sub
        ' Recomputing here makes sure the objects exist and match the fields even when the user
        ' never edited anything.
        Calcular()

        Dim strCFOP As String = ""
        If lueCFOP.EditValue IsNot Nothing AndAlso Not lueCFOP.EditValue Is DBNull.Value Then strCFOP = lueCFOP.EditValue.ToString
        ' The NF-e screen also receives the CFOP in strCFOPDet. It is empty when no CFOP is chosen
        ' or the lookup holds DBNull.
        frmEmisaoNfe.strCFOPDet = strCFOP

        ' Everything is written into the default instance's grid row intIndex, which the caller is
        ' responsible for pointing at the item shown.
        With frmEmisaoNfe
            Dim g As DevExpress.XtraGrid.Views.Grid.GridView = .grd1
            g.SetRowCellValue(intIndex, .colCFOP, strCFOP)
            g.SetRowCellValue(intIndex, .colNCM, txtNfeNCM.Text.Trim)
            g.SetRowCellValue(intIndex, .colCest, txtCest.Text.Trim)
            g.SetRowCellValue(intIndex, .colEXTIPI, txtEXTIPI.Text.Trim)
            g.SetRowCellValue(intIndex, .colPedCompra, txtPedCompra.Text.Trim)
            g.SetRowCellValue(intIndex, .colNumItemCompra, txtNumItem.Text.Trim)
            g.SetRowCellValue(intIndex, .colCodigoANP, cboCodigoANP.Text)
            g.SetRowCellValue(intIndex, .colUFComb, cboUF.Text)

            ' Codes come from the calculator objects and percentages are reformatted to two
            ' decimals. A rate typed as "18" is stored as "18,00" or "18.00", depending on the
            ' current culture.
            g.SetRowCellValue(intIndex, .colCSTICMS, objICMS.CST)
            g.SetRowCellValue(intIndex, .colOrigem, Codigo(cboOrigem, 1))
            g.SetRowCellValue(intIndex, .colModBC, objICMS.modBC)
            g.SetRowCellValue(intIndex, .colICMS, FormatNumber(objICMS.pICMS, 2))
            g.SetRowCellValue(intIndex, .colRedBC, FormatNumber(objICMS.pRedBC, 2))
            g.SetRowCellValue(intIndex, .colVBCICMS, FormatNumber(objICMS.vBC, 2))
            g.SetRowCellValue(intIndex, .colValICMS, FormatNumber(objICMS.vICMS, 2))
            g.SetRowCellValue(intIndex, .colModBCST, objICMS.modBCST)
            g.SetRowCellValue(intIndex, .colRedBCST, FormatNumber(objICMS.pRedBCST, 2))
            g.SetRowCellValue(intIndex, .colMVaST, FormatNumber(objICMS.mvaST, 2))
            g.SetRowCellValue(intIndex, .colICMSST, FormatNumber(objICMS.pICMSST, 2))
            g.SetRowCellValue(intIndex, .colVBCST, FormatNumber(objICMS.vBCST, 2))
            g.SetRowCellValue(intIndex, .colValICMSST, FormatNumber(objICMS.vICMSST, 2))
            ' The credit rate goes in as typed, and the credit value as Calcular formatted it
            ' (possibly blank).
            g.SetRowCellValue(intIndex, .colCalcCred, txtCalcCred.Text.Trim)
            g.SetRowCellValue(intIndex, .colVCalcCred, txtCredAprov.Text)

            g.SetRowCellValue(intIndex, .colCSTIPI, objIPI.CST)
            g.SetRowCellValue(intIndex, .colCodEnq, txtCodEnq.Text.Trim)
            g.SetRowCellValue(intIndex, .colVBCIPI, FormatNumber(objIPI.vBC, 2))
            g.SetRowCellValue(intIndex, .colPerIPI, FormatNumber(objIPI.pIPI, 2))
            g.SetRowCellValue(intIndex, .colValIPI, FormatNumber(objIPI.vIPI, 2))

            g.SetRowCellValue(intIndex, .colCSTPIS, objPIS.CST)
            g.SetRowCellValue(intIndex, .colVBCPIS, FormatNumber(objPIS.vBC, 2))
            g.SetRowCellValue(intIndex, .colPerPIS, FormatNumber(objPIS.pPis, 2))
            g.SetRowCellValue(intIndex, .colValPIS, FormatNumber(objPIS.vPis, 2))

            g.SetRowCellValue(intIndex, .colCSTCOFINS, objCOFINS.CST)
            g.SetRowCellValue(intIndex, .colVBCCOFINS, FormatNumber(objCOFINS.vBC, 2))
            g.SetRowCellValue(intIndex, .colPerCOFINS, FormatNumber(objCOFINS.pCofins, 2))
            g.SetRowCellValue(intIndex, .colValCOFINS, FormatNumber(objCOFINS.vCofins, 2))

            ' Without interstate sharing, the row's sharing columns are left as they were.
            If txtBCUFDest.Text <> "" Then
                g.SetRowCellValue(intIndex, .colValBCUFDest, txtBCUFDest.Text)
                ' Both percentages are normalized through Numero, so unparsable text is stored as
                ' 0 with two decimals.
                g.SetRowCellValue(intIndex, .colPerFCPUFDest, Numero(txtPerFCPUFDest.Text).ToString("0.00"))
                g.SetRowCellValue(intIndex, .colPerICMSUFDest, Numero(txtPerICMSUFDest.Text).ToString("0.00"))
                g.SetRowCellValue(intIndex, .colPerICMSInter, txtPerICMSInter.Text)
                g.SetRowCellValue(intIndex, .colPerICMSInterPart, txtPerICMSInterPart.Text)
                g.SetRowCellValue(intIndex, .colValFCPUFDest, txtValFCPUFDest.Text)
                g.SetRowCellValue(intIndex, .colValICMSUFDest, txtValICMSUFDest.Text)
                g.SetRowCellValue(intIndex, .colValICMSUFRemet, txtValICMSUFRemet.Text)
            End If
        End With

        Close()
    End Sub

    Private Sub btnFechar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFechar.ItemClick
        Close()
    End Sub

    ''' <summary>
    ''' The CST or CSOSN code of the ICMS combo: two digits in regime normal (cboRegime index 0),
    ''' three in Simples Nacional.
    ''' </summary>
    Private Function CodigoCST() As String
        ' SelectedIndex 0 means regime normal and two digits. Any other index, including -1 for no
        ' selection, takes three.
        If cboRegime.SelectedIndex = 0 Then Return Codigo(cboNfeCST, 2)
        Return Codigo(cboNfeCST, 3)
    End Function

    Private Shared Function Codigo(ByVal parCombo As DevExpress.XtraEditors.ComboBoxEdit, ByVal parTamanho As Integer) As String
        ' Text shorter than the requested size comes back whole: "5" with size 2 gives "5", and an
        ' empty combo gives "".
        Dim strTexto As String = parCombo.Text.Trim
        If strTexto.Length < parTamanho Then Return strTexto
        Return strTexto.Substring(0, parTamanho)
    End Function

    Private Shared Function Numero(ByVal parTexto As String) As Decimal
        Dim decValor As Decimal
        ' Parsing uses the current culture with thousands separators allowed, so text produced by
        ' FormatNumber parses back. Nothing or unparsable text gives 0 rather than an error.
        If Decimal.TryParse(If(parTexto, "").Trim, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, decValor) Then Return decValor
        Return 0D
    End Function

End Class
