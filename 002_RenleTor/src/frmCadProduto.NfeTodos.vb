' Applies the tax settings entered on this product form to every product row in grid grd1, and
' supports that screen with keystroke filters, a report preview and the CFOP-driven fuel fields.
' For each product code, the Tributos and Nfe tables get an INSERT when no row exists yet and an
' UPDATE otherwise. Combo texts are cut down to their leading code characters before being stored,
' and every text value goes through TextoSql before being concatenated into the SQL. Changing the
' CFOP lookup caches its text in strCfopDoProduto, which the batch writes store as CFOP. The same
' change resets the fuel fields (ANP code and UF) and enables them only for certain CFOP ranges.
Option Strict On

Imports System.Windows.Forms
Imports Campos

Partial Public Class frmCadProduto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Grid column read as the quantity when btnVisualizar_ItemClick copies grid rows into the
    ''' product report.
    ''' </summary>
    Friend WithEvents colQtd1 As DevExpress.XtraGrid.Columns.GridColumn

#Region "Acoes Menu"

    ''' <summary>
    ''' Runs only after the user confirms, then asks up to two more questions before looping over
    ''' the grid rows.
    ''' </summary>
    Private Sub btnInsNfeTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsNfeTodos.Click

        If MsgBox("Atenção!" & vbNewLine & "Ao clicar em 'Sim' você informará esses dados de impostos para todos os produtos listados abaixo." & vbNewLine & "Você tem certeza que deseja fazer isso?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = vbYes Then
            Dim CST As String

            ' The CST length depends on the regime: SelectedIndex 0 keeps the first two characters
            ' and any other index keeps three. A non-empty text shorter than that makes Substring
            ' throw.
            CST = cboNfeCST.Text
            If CST <> "" Then
                If cboRegime.SelectedIndex = 0 Then
                    CST = CST.Substring(0, 2)
                Else
                    CST = CST.Substring(0, 3)
                End If
            End If

            ' Origem, ModBC and ModBCST keep only their first character; the IPI, PIS and COFINS
            ' CSTs below keep two.
            Dim Origem As String
            Origem = cboOrigem.Text
            If Origem <> "" Then
                Origem = Origem.Substring(0, 1)
            End If

            Dim ModBC As String
            ModBC = cboModBC.Text
            If ModBC <> "" Then
                ModBC = ModBC.Substring(0, 1)
            End If

            Dim ModBCST As String
            ModBCST = cboModBCST.Text
            If ModBCST <> "" Then
                ModBCST = ModBCST.Substring(0, 1)
            End If

            Dim CstIpi As String
            CstIpi = cboCSTIPI.Text
            If CstIpi <> "" Then
                CstIpi = CstIpi.Substring(0, 2)
            End If

            Dim CstPis As String
            CstPis = cboCSTPIS.Text
            If CstPis <> "" Then
                CstPis = CstPis.Substring(0, 2)
            End If

            Dim CstCofins As String
            CstCofins = cboCSTCOFINS.Text

            If CstCofins <> "" Then
                CstCofins = CstCofins.Substring(0, 2)
            End If

            Dim q, v As Integer
            ' The NCM flag only affects existing Nfe rows, because both INSERT variants always
            ' write NCM.
            Dim ALTERAR_NCM_Tudo As Boolean = False
            Dim ALTERAR_ANP_Tudo As Boolean = False

            If MsgBox("Deseja alterar o NCM de todos os produtos listados abaixo?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = vbYes Then
                ALTERAR_NCM_Tudo = True
            End If

            ' The ANP question is asked only when an ANP code is filled in. Otherwise the flag
            ' stays False, so new rows omit CodigoANP/UFComb and updates leave them unchanged.
            If cboCodigoANP.Text <> "" Then
                If MsgBox("Deseja alterar o Código ANP de todos os produtos listados abaixo?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = vbYes Then
                    ALTERAR_ANP_Tudo = True
                End If
            End If

            For q = 0 To grd1.RowCount - 1
                ' The product code comes from the display text of colCodigo, so a non-numeric cell
                ' makes CInt throw.
                v = CInt(grd1.GetRowCellDisplayText(q, colCodigo))
                ' An existence check picks INSERT or UPDATE, so each product ends up with one
                ' Tributos row per run.
                Dim tbVerTrib As DataTable = clsFuncoes.CarregarDataTable("SELECT Codigo FROM Tributos where CodProd = " & v)
                If tbVerTrib.Rows.Count() = 0 Then
                    clsFuncoes.Inserir("INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS) Values (" & v & ",'" & TextoSql(CstIpi) & "','" & TextoSql(txtAliquotaIPI.Text) & "','" & TextoSql(txtCodEnq.Text) & "','" & TextoSql(CstPis) & "','" & TextoSql(txtAliquotaPIS.Text) & "','" & TextoSql(CstCofins) & "','" & TextoSql(txtAliquotaCOFINS.Text) & "')")
                Else
                    clsFuncoes.Atualizar("UPDATE Tributos SET CSTIPI = '" & TextoSql(CstIpi) & "', PerIPI = '" & TextoSql(txtAliquotaIPI.Text) & "', CodEnq = '" & TextoSql(txtCodEnq.Text) & "', CSTPIS = '" & TextoSql(CstPis) & "', PerPIS = '" & TextoSql(txtAliquotaPIS.Text) & "', CSTCOFINS = '" & TextoSql(CstCofins) & "', PerCOFINS = '" & TextoSql(txtAliquotaCOFINS.Text) & "' where CodProd = " & v)
                End If
                Dim tb As DataTable = clsFuncoes.CarregarDataTable("SELECT Codigo FROM Nfe where CodProd = " & v)
                If tb.Rows.Count() = 0 Then
                    If ALTERAR_ANP_Tudo Then
                        ' This variant adds CodigoANP and UFComb to the column list; the other
                        ' variant is otherwise the same.
                        clsFuncoes.Inserir("INSERT INTO Nfe (CodProd, EXTIPI, Genero, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, CFOP, ICMSST, NCM, Regime, CalculoCred, CodigoANP, UFComb, Cest, PerFCPUF, PerICMSUF) VALUES (" & v & ",'" & TextoSql(txtEXTIPI.Text) & "','" & TextoSql(txtGenero.Text) & "','" & TextoSql(CST) & "','" & TextoSql(Origem) & "','" & TextoSql(ModBC) & "','" & TextoSql(txtNfeICMS.Text.Trim) & "','" & TextoSql(txtRedBC.Text.Trim) & "','" & TextoSql(ModBCST) & "','" & TextoSql(txtRedBCST.Text.Trim) & "','" & TextoSql(txtMVAST.Text.Trim) & "','" & TextoSql(strCfopDoProduto) & "','" & TextoSql(txtICMSST.Text.Trim) & "','" & TextoSql(txtNfeNCM.Text.Trim) & "','" & TextoSql(cboRegime.Text) & "','" & TextoSql(txtCalcCred.Text.Trim) & "','" & TextoSql(cboCodigoANP.Text) & "','" & TextoSql(cboUF.Text) & "','" & TextoSql(txtCest.Text) & "','" & TextoSql(txtPerFCPUF.Text) & "','" & TextoSql(txtPerICMSUF.Text) & "')")
                    Else
                        clsFuncoes.Inserir("INSERT INTO Nfe (CodProd, EXTIPI, Genero, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, CFOP, ICMSST, NCM, Regime, CalculoCred, Cest, PerFCPUF, PerICMSUF) VALUES (" & v & ",'" & TextoSql(txtEXTIPI.Text) & "','" & TextoSql(txtGenero.Text) & "','" & TextoSql(CST) & "','" & TextoSql(Origem) & "','" & TextoSql(ModBC) & "','" & TextoSql(txtNfeICMS.Text.Trim) & "','" & TextoSql(txtRedBC.Text.Trim) & "','" & TextoSql(ModBCST) & "','" & TextoSql(txtRedBCST.Text.Trim) & "','" & TextoSql(txtMVAST.Text.Trim) & "','" & TextoSql(strCfopDoProduto) & "','" & TextoSql(txtICMSST.Text.Trim) & "','" & TextoSql(txtNfeNCM.Text.Trim) & "','" & TextoSql(cboRegime.Text) & "','" & TextoSql(txtCalcCred.Text.Trim) & "','" & TextoSql(txtCest.Text) & "','" & TextoSql(txtPerFCPUF.Text) & "','" & TextoSql(txtPerICMSUF.Text) & "')")
                    End If
                Else
                    Dim strNcm As String = ""
                    Dim strANP As String = ""
                    ' Each optional fragment ends with a comma, so it can be spliced between
                    ' ICMSST and Regime in the UPDATE without breaking the SET list.
                    If ALTERAR_NCM_Tudo Then
                        strNcm = " NCM = '" & TextoSql(txtNfeNCM.Text.Trim) & "',"
                    End If

                    If ALTERAR_ANP_Tudo Then
                        strANP = " CodigoANP = '" & TextoSql(cboCodigoANP.Text.Trim) & "', UFComb = '" & TextoSql(cboUF.Text) & "', "
                    End If

                    ' With both flags off, NCM, CodigoANP and UFComb keep their stored values.
                    clsFuncoes.Atualizar("UPDATE Nfe SET EXTIPI = '" & TextoSql(txtEXTIPI.Text) & "', Genero = '" & TextoSql(txtGenero.Text) & "', CST = '" & TextoSql(CST) & "', Origem = '" & TextoSql(Origem) & "', ModBC = '" & TextoSql(ModBC) & "', ICMS = '" & TextoSql(txtNfeICMS.Text.Trim) & "', RedBC = '" & TextoSql(txtRedBC.Text.Trim) & "', ModBCST = '" & TextoSql(ModBCST) & "', RedBCST = '" & TextoSql(txtRedBCST.Text.Trim) & "', MVaST = '" & TextoSql(txtMVAST.Text.Trim) & "', CFOP = '" & TextoSql(strCfopDoProduto) & "', ICMSST = '" & TextoSql(txtICMSST.Text.Trim) & "', " & strANP & strNcm & " Regime = '" & TextoSql(cboRegime.Text) & "', CalculoCred = '" & TextoSql(txtCalcCred.Text.Trim) & "', Cest = '" & TextoSql(txtCest.Text) & "', PerFCPUF = '" & TextoSql(txtPerFCPUF.Text) & "', PerICMSUF = '" & TextoSql(txtPerICMSUF.Text) & "' where CodProd = " & v)
                End If
            Next
            MsgBox("Dados inseridos com sucesso!", MsgBoxStyle.Information)
            Limpar()
        End If
    End Sub

    ''' <summary>
    ''' Nothing becomes an empty string, and each apostrophe is doubled, so a'b becomes a''b and
    ''' stays inside its SQL quotes.
    ''' </summary>
    Private Shared Function TextoSql(ByVal valor As String) As String
        If valor Is Nothing Then
            Return ""
        End If
        Return valor.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Shared handler for cboCSTIPI and txtObs that swallows apostrophe and ampersand keystrokes.
    ''' </summary>
    Private Sub cboCSTIPI_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboCSTIPI.KeyPress, txtObs.KeyPress
        If CStr(e.KeyChar) = "'" Or CStr(e.KeyChar) = "&" Then
            e.Handled = True
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' For the units UN, JG and KIT only digits and backspace pass. Any other unit also accepts a
    ''' comma as the decimal separator.
    ''' </summary>
    Private Sub txtAlterarQtd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Select Case cboUniMed.Text
            Case "UN", "JG", "KIT"
                If Not Char.IsNumber(e.KeyChar) And CStr(e.KeyChar) <> Chr(8) Then
                    e.Handled = True
                End If
            Case Else
                If Not Char.IsNumber(e.KeyChar) And CStr(e.KeyChar) <> Chr(8) And CStr(e.KeyChar) <> "," Then
                    e.Handled = True
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Gives the tab control a different height per page: 199 for page 0 and 267 for page 1. Other
    ''' pages keep the current size.
    ''' </summary>
    Private Sub tabProd_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabProd.SelectedPageChanged
        Select Case tabProd.SelectedTabPageIndex
            Case 0
                tabProd.Size = New Size(1008, 199)
            Case 1
                tabProd.Size = New Size(1008, 267)
        End Select
    End Sub

    ''' <summary>
    ''' Shows the shared default instance of frmPesquisaImp without blocking, tagged "PESQUISA".
    ''' btnTribPadrao_Click instead opens a new, untagged instance as a dialog.
    ''' </summary>
    Private Sub btnPesquisa_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPesquisa.ItemClick
        frmPesquisaImp.Tag = "PESQUISA"
        frmPesquisaImp.Show()
    End Sub

    ''' <summary>
    ''' Copies grid rows into the report's tbProd table and opens a print preview.
    ''' </summary>
    Private Sub btnVisualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVisualizar.ItemClick
        Dim frm As New relProduto
        frm.picLogo.Image = LogoTipo
        Dim rows As DataRowCollection = frm.tbProd.Rows
        Dim i, linha As Int32
        ' linha counts report rows separately from the grid index, so skipped rows leave no gaps.
        ' With grid rows 0 to 2 and row 1 having no name, the report gets rows 0 and 1.
        linha = 0
        Dim strNomeProduto As String
        For i = 0 To grd1.RowCount - 1
            strNomeProduto = grd1.GetRowCellDisplayText(i, colNome)
            ' Rows with an empty name are skipped.
            If strNomeProduto <> "" Then
                rows.Add()

                rows(linha)("CodigoInterno") = grd1.GetRowCellDisplayText(i, colCodigoInterno)
                rows(linha)("CodigoBarra") = grd1.GetRowCellDisplayText(i, colCodigoBarra)
                rows(linha)("Nome") = grd1.GetRowCellDisplayText(i, colNome)
                rows(linha)("Qtd") = grd1.GetRowCellDisplayText(i, colQtd1)
                rows(linha)("ValorUnitario") = grd1.GetRowCellDisplayText(i, colValor)
                rows(linha)("Grupo") = grd1.GetRowCellDisplayText(i, colGrupo)
                linha = linha + 1
            End If
        Next
        rows = Nothing
        frm.ShowPreview()
    End Sub

    Private Sub btnRelCust_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRelCust.ItemClick
        GridControl2.ShowPrintPreview()
    End Sub

#End Region

#Region "Aba Impostos Produto MDI"

#Region "Aba NFE"

    ''' <summary>
    ''' Accepts only digits and backspace.
    ''' </summary>
    Private Sub txtNCMImpProd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) And CStr(e.KeyChar) <> Chr(8) Then
            e.Handled = True
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' First disables and resets the fuel fields. It enables them again only when the CFOP falls in
    ''' one of the listed ranges.
    ''' </summary>
    Private Sub CFOPCombustivel()

        Combustivel(False)

        Dim strCFOP As String = ""
        ' A DBNull or empty edit value skips the range checks, leaving the fuel fields disabled.
        If Not lueCFOP.EditValue Is DBNull.Value Then
            strCFOP = CStr(lueCFOP.EditValue)
        End If

        If strCFOP <> "Nothing" And strCFOP <> "" Then
            Dim CFOP As Integer
            CFOP = CInt(lueCFOP.EditValue)
            ' Each range check enables the fields and returns at once. For example, 5656 lies in
            ' 5651–5667 and enables them, while 5668 falls through to the Else branch and keeps
            ' them disabled.
            If CFOP >= 1651 And CFOP <= 1664 Then
                Combustivel(True)
                Exit Sub
            ElseIf CFOP >= 2651 And CFOP <= 2664 Then
                Combustivel(True)
                Exit Sub
            ElseIf CFOP >= 3651 And CFOP <= 3653 Then
                Combustivel(True)
                Exit Sub
            ElseIf CFOP >= 5651 And CFOP <= 5667 Then
                Combustivel(True)
                Exit Sub
            ElseIf CFOP >= 6651 And CFOP <= 6667 Then
                Combustivel(True)
                Exit Sub
            ElseIf CFOP >= 7651 And CFOP <= 7667 Then
                Combustivel(True)
                Exit Sub
            Else
                Combustivel(False)
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both branches clear the ANP code and reset UF to "SP"; only the Enabled state differs. Every
    ''' call therefore wipes an ANP code the user had entered.
    ''' </summary>
    Private Sub Combustivel(ByVal parCombustivel As Boolean)
        If parCombustivel Then
            cboCodigoANP.Text = ""
            cboUF.Text = "SP"
            cboCodigoANP.Enabled = True
            cboUF.Enabled = True
        Else
            cboCodigoANP.Text = ""
            cboUF.Text = "SP"
            cboCodigoANP.Enabled = False
            cboUF.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Every edit-value change re-runs the CFOP range check, so the fuel fields follow the selected
    ''' CFOP.
    ''' </summary>
    Private Sub lueCFOP_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lueCFOP.EditValueChanged
        CFOPCombustivel()
    End Sub

#End Region

#End Region

#Region "ACOES DOS BOTOES"

    ''' <summary>
    ''' Caches the displayed text, not the edit value; the batch INSERT/UPDATE writes this text to
    ''' the CFOP column.
    ''' </summary>
    Private Sub lueCFOP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lueCFOP.TextChanged
        strCfopDoProduto = lueCFOP.Text
    End Sub

    ''' <summary>
    ''' Opens a new search form as a modal dialog at a fixed size and disposes it once the dialog
    ''' closes.
    ''' </summary>
    Private Sub btnTribPadrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTribPadrao.Click
        Dim frm As New frmPesquisaImp
        frm.Size = New Size(900, 600)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btnManter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManter.Click
        ' Passes the grid, this form and btnPadrao to the shared grid-layout helper with False.
        clsFuncoes.ConfigurarGrid(grd1, Me, False, btnPadrao)
    End Sub

    Private Sub btnPadrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPadrao.Click
        ' Calls the shared helper with this form and btnPadrao to restore the default grid layout.
        clsFuncoes.ConfigurarGridPadrao(Me, btnPadrao)
    End Sub

#End Region

End Class
