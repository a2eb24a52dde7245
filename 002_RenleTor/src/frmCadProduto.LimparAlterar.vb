Partial Public Class frmCadProduto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Code of the product loaded by Alterar, read from the grid's Codigo column; it is the key
    ''' used in the Nfe and Tributos queries there.
    ''' </summary>
    Private intCodPro As Integer
    Private strNome As String
    Private strCodBarra As String
    Private strCodInterno As String
    Private intCodConfig As Integer
    ''' <summary>
    ''' Internal code produced by GerCodigo, converted from the text box to a number, so padding
    ''' zeros are dropped (for example "0042" becomes 42).
    ''' </summary>
    Private intCodProdGerado As Integer
    ''' <summary>
    ''' Code of the product being edited. Alterar sets it from the focused row and Limpar sets it
    ''' back to 0.
    ''' </summary>
    Private intCodProdTabela As Integer
    ''' <summary>
    ''' CFOP stored for the loaded product. Limpar empties it before calling CFOPCombustivel, and
    ''' Alterar fills it from the Nfe row before its second CFOPCombustivel call.
    ''' </summary>
    Private strCfopDoProduto As String
    Private strValorVenda As String
    Private strValorCusto As String
    ''' <summary>
    ''' Inactive flag as it was when the product was loaded, kept apart from chkInativar so later
    ''' code can compare the two.
    ''' </summary>
    Private bolInativo As Boolean
    ''' <summary>
    ''' Row handle of the grid row that Alterar loaded into the form.
    ''' </summary>
    Private IndexGrid As Integer

    Friend WithEvents cboUniMed As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents grpProd As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnExcluir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSalvar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAlterar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLimpar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblValCus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents grpCalc As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboGrp As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtObs As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tabProd As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents chkAlterar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grd1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnidadeMedida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValorCusto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoInterno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcentagens As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFabricante As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoBarra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtCodInt As Campos.NanoCampo
    Friend WithEvents txtCodBarra As Campos.NanoCampo
    Friend WithEvents txtNome As Campos.NanoCampo
    Friend WithEvents txtLoc As Campos.NanoCampo
    Friend WithEvents txtPor1 As Campos.NanoCampo
    Friend WithEvents txtVal As Campos.NanoCampo
    Friend WithEvents txtValCus As Campos.NanoCampo
    Friend WithEvents cboSet As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colSetor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboFabricante As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DsJalteTor As RenleTor.dsJalteTor
    Friend WithEvents tabImpostos As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents txtUniCom As Campos.NanoCampo
    Friend WithEvents txtValCom As Campos.NanoCampo
    Friend WithEvents lueCFOP As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtNfeNCM As Campos.NanoCampo
    Friend WithEvents txtQtdN As Campos.NanoCampo
    Friend WithEvents txtUniTrib As Campos.NanoCampo
    Friend WithEvents txtQtdTrib As Campos.NanoCampo
    Friend WithEvents txtValTrib As Campos.NanoCampo
    Friend WithEvents cboMIPI As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtEXTIPI As Campos.NanoCampo
    Friend WithEvents txtGenero As Campos.NanoCampo
    Friend WithEvents txtCalcCred As Campos.NanoCampo
    Friend WithEvents cboRegime As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboOrigem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtICMSST As Campos.NanoCampo
    Friend WithEvents cboModBCST As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtRedBCST As Campos.NanoCampo
    Friend WithEvents txtMVAST As Campos.NanoCampo
    Friend WithEvents cboModBC As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtNfeICMS As Campos.NanoCampo
    Friend WithEvents txtRedBC As Campos.NanoCampo
    Friend WithEvents cboNfeCST As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents tbNfe As System.Data.DataTable
    Friend WithEvents CFOPTableAdapter As RenleTor.dsJalteTorTableAdapters.CFOPTableAdapter
    Friend WithEvents cboCSTIPI As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtAliquotaIPI As Campos.NanoCampo
    Friend WithEvents txtAliquotaPIS As Campos.NanoCampo
    Friend WithEvents cboCSTPIS As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtAliquotaCOFINS As Campos.NanoCampo
    Friend WithEvents cboCSTCOFINS As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtCodEnq As Campos.NanoCampo
    Friend WithEvents chkInativar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colInativo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboCodigoANP As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboUF As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnPadrao As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCest As Campos.NanoCampo
    Friend WithEvents txtPerICMSUF As Campos.NanoCampo
    Friend WithEvents txtPerFCPUF As Campos.NanoCampo

    ''' <summary>
    ''' Sets the form up for the mode in its Tag, fills the lookup lists and loads the grid. The
    ''' grid is configured before the connection test, so it is ready even if that test fails and
    ''' the rest of the method is skipped.
    ''' </summary>
    Private Sub frmCadProduto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The icon is loaded only when the file exists next to the executable; otherwise the
        ' default form icon stays.
        If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\iconenfe.ico") Then
            Me.Icon = New System.Drawing.Icon(My.Application.Info.DirectoryPath & "\iconenfe.ico")
        End If

        clsFuncoes.ConfigurarGrid(grd1, Me, True, btnPadrao)

        ' If the connection test fails, the method stops here. The combos and grid are not filled,
        ' and Timer1 is not started.
        If clsFuncoes.TesteConexao = False Then
            Exit Sub
        End If

        intCodConfig = CodConfig
        ' Regime starts at index 1 on open. Limpar later sets it to -1, not back to 1.
        cboRegime.SelectedIndex = 1

        ' *** Liberar ou bloquear visualização do campo valor de custo para o usuário
        If Nivel = "USUÁRIO" And Me.Tag = "VENDA" Then
            txtValCus.Visible = False
            lblValCus.Visible = False
            colValorCusto.Visible = False
        End If

        ' In "CONSULTA" mode the form is read only. The grid fills the group, Alterar becomes a
        ' view action, and Excluir, Salvar and Limpar are never shown. The Setor and Grupo combos
        ' are not filled in this branch.
        If Me.Tag = "CONSULTA" Then
            grpProd.Dock = DockStyle.Fill
            Me.Text = "Consulta de Produtos"

            btnAlterar.Caption = "&Consultar"
            btnAlterar.Glyph = My.Resources.viewmag
            btnExcluir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnSalvar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnLimpar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            colValorCusto.Visible = False
            grpCalc.Visible = False

            grpProd.Text = "Consulta de Produtos"
            grpProd.AppearanceCaption.ForeColor = Color.Red

            txtValCus.Visible = False
            lblValCus.Visible = False
        Else

            ' A blocked stock gives a similar read-only view, but Limpar stays visible and the
            ' Setor and Grupo lists are still filled below.
            If bolEstoqueBloqueado = True Then
                btnAlterar.Caption = "&Consultar"
                btnAlterar.Glyph = My.Resources.viewmag
                btnExcluir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnSalvar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                colValorCusto.Visible = False
                grpCalc.Visible = False
                txtValCus.Visible = False
                lblValCus.Visible = False
            End If

            ' NanoBanco "0" selects the plain helper routines; any other value selects the Access
            ' variants with the same arguments. The same switch appears again below and in
            ' GerCodigo.
            If NanoBanco = "0" Then
                clsFuncoes.PreencherGrupoSetorCusto("S", cboSet)
                clsFuncoes.PreencherGrupoSetorCusto("G", cboGrp)
            Else
                clsFuncoes.PreencherGrupoSetorCustoAccess("S", cboSet)
                clsFuncoes.PreencherGrupoSetorCustoAccess("G", cboGrp)
            End If
        End If

        If NanoBanco = "0" Then
            ' Only rows of Fornecedor with Tipo 'F' go into the manufacturer combo, listed by
            ' Nome.
            clsFuncoes.PreencherCombo("Fornecedor where Tipo = 'F'", cboFabricante, 1, "Nome")
            clsFuncoes.CarregarDadosLue("SELECT * FROM CFOP", lueCFOP)
        Else
            clsFuncoes.PreencherComboAccess("Fornecedor where Tipo = 'F'", cboFabricante, 1, "Nome")
            clsFuncoes.CarregarDadosLueAccess("SELECT * FROM CFOP", lueCFOP)
        End If

        ' The grid is loaded after all lookups are filled, so a row picked later can be shown
        ' against populated combos.
        AtualizarGrid()

        Timer1.Start()
        txtCodBarra.Focus()

    End Sub

    ''' <summary>
    ''' Finds the first internal code not yet used by a product, starting from the next value that
    ''' GerarCodigoOrdens gives for the current CodConfig. It puts the code in txtCodInt, stores it
    ''' in intCodProdGerado and records it in Ordens.
    ''' </summary>
    Private Sub GerCodigo()

        Dim hdd As Integer
        hdd = clsFuncoes.GerarCodigoOrdens("Produto", CStr(CodConfig))

        Dim bolVerificador As Boolean = False

        Do Until bolVerificador = True
            ' The box is rewritten from hdd on each pass, so padding from a previous pass never
            ' builds up.
            txtCodInt.Text = hdd

            ' With zero padding on, codes shorter than 4 characters are padded to 4, and longer
            ' ones are padded to an even length. For example, 7 becomes "0007", 12345 becomes
            ' "012345", and 123456 stays as it is.
            If AcrescentarZeroCodProd = True Then

                Select Case txtCodInt.Text.Length
                    Case 1
                        txtCodInt.Text = "000" & txtCodInt.Text
                    Case 2
                        txtCodInt.Text = "00" & txtCodInt.Text
                    Case 3
                        txtCodInt.Text = "0" & txtCodInt.Text
                    ' Four digits already meet the rule, so this case leaves the text unchanged.
                    Case 4
                    Case Else
                        If txtCodInt.Text.Length Mod 2 <> 0 Then
                            txtCodInt.Text = "0" & txtCodInt.Text
                        End If
                End Select
            End If

            Dim tbCodInt As DataTable
            ' The padded text is the value compared with CodigoInterno, so "0007" and "7" count as
            ' different codes.
            tbCodInt = clsFuncoes.CarregarDataTable("SELECT Codigo FROM Produto where CodigoInterno = '" & txtCodInt.Text & "'")

            ' On a match the number goes up by one and is padded again. The loop ends only when no
            ' product has the candidate code, and each pass costs one query.
            If tbCodInt.Rows.Count > 0 Then  ' Se encontrar no banco , incrementar mais e continuar comparando.
                hdd = hdd + 1
            Else
                bolVerificador = True ' Se não encontrar no banco , atribuir valor para sair do laço de repetição Do
            End If

        Loop

        ' Implicit conversion from the text box to Integer, so padding zeros are lost here.
        intCodProdGerado = txtCodInt.Text

        If NanoBanco = "0" Then
            ' The chosen code goes into Ordens as an unquoted value, together with the table name
            ' 'Produto' and CodConfig, so later calls to GerarCodigoOrdens can take it into
            ' account.
            clsFuncoes.Inserir("Insert into Ordens (Cod, Tabela, CodConfig) Values(" & txtCodInt.Text.Trim & ",'Produto'," & CodConfig & ")")
        Else
            clsFuncoes.InserirAccess("Insert into Ordens (Cod, Tabela, CodConfig) Values(" & txtCodInt.Text.Trim & ",'Produto'," & CodConfig & ")")
        End If


    End Sub

    ''' <summary>
    ''' Brings the form back to an empty new-product state: fields and combos are cleared, the tabs
    ''' go back to their first page, and the edit and delete flags are cleared.
    ''' </summary>
    Private Sub Limpar()

        ' Cleared before CFOPCombustivel, so that call runs without the previous product's CFOP.
        strCfopDoProduto = ""
        CFOPCombustivel()
        chkInativar.Checked = False
        txtNome.ResetText()
        txtValCus.ResetText()
        txtVal.ResetText()
        txtLoc.ResetText()
        cboUniMed.SelectedIndex = -1
        txtCodInt.ResetText()
        ' Clears the edit checkbox tag, as Alterar also does before it loads a row.
        chkAlterar.Tag = ""
        chkAlterar.Checked = Nothing
        ' The internal code stays disabled; it is filled by code, not typed.
        txtCodInt.Enabled = False
        txtValCus.Enabled = True
        txtPor1.ResetText()
        cboFabricante.SelectedIndex = -1
        cboGrp.SelectedIndex = -1
        txtObs.ResetText()
        txtCodBarra.ResetText()
        tabProd.SelectedTabPageIndex = 0
        ' The product tab is set back to a fixed size of 1008 by 199.
        tabProd.Size = New Size(1008, 199)
        tabImpostos.SelectedTabPageIndex = 0
        cboSet.SelectedIndex = -1
        ' Both flags go back to False. Alterar sets bolAlterado to True, so after this point no
        ' edit is in progress.
        bolAlterado = False
        bolExcluir = False
        txtEXTIPI.ResetText()
        txtGenero.ResetText()
        txtUniTrib.ResetText()
        txtValTrib.ResetText()
        txtQtdTrib.ResetText()
        txtQtdN.ResetText()
        cboMIPI.SelectedIndex = -1
        txtNfeNCM.ResetText()
        txtUniCom.ResetText()
        txtValCom.ResetText()
        txtCest.ResetText()

        ' The rows of the NFe table are removed before LimparNFE(True) resets the tax fields.
        tbNfe.Rows.Clear()
        LimparNFE(True)
        cboRegime.SelectedIndex = -1
        txtCodBarra.Focus()
        txtPerFCPUF.ResetText()
        txtPerICMSUF.ResetText()
        ' Zero means no product from the table is loaded.
        intCodProdTabela = 0

    End Sub

    ''' <summary>
    ''' Loads the focused grid row, plus its Nfe and Tributos rows, into the form for editing or
    ''' viewing. Missing tax rows clear the matching fields instead of keeping values from the last
    ''' product.
    ''' </summary>
    Private Sub Alterar()

        ' A negative handle means no data row is focused, so nothing is loaded. "RETORNAPRODUTO"
        ' mode never loads a row for editing.
        If grd1.FocusedRowHandle < 0 Then Exit Sub
        If Me.Tag = "RETORNAPRODUTO" Then Exit Sub

        bolAlterado = True
        chkAlterar.Tag = ""
        chkAlterar.Checked = Nothing
        txtCodInt.Enabled = False
        ' Percentages are cleared first and then reloaded from the row further down.
        txtPor1.ResetText()
        CFOPCombustivel()
        Dim i As Integer = grd1.FocusedRowHandle
        IndexGrid = grd1.FocusedRowHandle

        With grd1
            ' Display text is turned implicitly into the integer code. The same value is kept in
            ' intCodProdTabela.
            intCodPro = .GetRowCellDisplayText(i, colCodigo)
            intCodProdTabela = .GetRowCellDisplayText(i, colCodigo)
            strNome = .GetRowCellDisplayText(i, colNome)
            strCodInterno = .GetRowCellDisplayText(i, colCodigoInterno)
            strCodBarra = .GetRowCellDisplayText(i, colCodigoBarra)
            strValorVenda = .GetRowCellDisplayText(i, colValor)
            strValorCusto = .GetRowCellDisplayText(i, colValorCusto)

            txtCodInt.Text = .GetRowCellDisplayText(i, colCodigoInterno)
            txtNome.Text = .GetRowCellDisplayText(i, colNome)
            cboUniMed.Text = .GetRowCellDisplayText(i, colUnidadeMedida)
            txtValCus.Text = .GetRowCellDisplayText(i, colValorCusto)
            txtVal.Text = .GetRowCellDisplayText(i, colValor)
            txtLoc.Text = .GetRowCellDisplayText(i, colLocacao)
            cboFabricante.Text = .GetRowCellDisplayText(i, colFabricante)
            cboGrp.Text = .GetRowCellDisplayText(i, colGrupo)
            txtObs.Text = .GetRowCellDisplayText(i, colObs)
            txtCodBarra.Text = .GetRowCellDisplayText(i, colCodigoBarra)
            cboSet.Text = .GetRowCellDisplayText(i, colSetor)
            ' The inactive flag comes from the raw cell value, not the display text, and is copied
            ' into bolInativo as the state at load time.
            chkInativar.Checked = .GetRowCellValue(i, colInativo)
            bolInativo = chkInativar.Checked
            txtPor1.Text = .GetRowCellDisplayText(i, colPorcentagens)

        End With

        Dim tbNfe2 As DataTable
        Dim tbImp2 As DataTable

        Dim strCodUni As String
        strCodUni = cboUniMed.Text

        ' Turns the unit name shown in cboUniMed into its short code, for example "PESO" becomes
        ' "KG". Text that matches no case is kept unchanged. The result is used only as a fallback
        ' unit below.
        Select Case strCodUni
            Case "UNIDADE"
                strCodUni = "UN"
            Case "JOGO"
                strCodUni = "JG"
            Case "KIT"
                strCodUni = "KIT"
            Case "PESO"
                strCodUni = "KG"
            Case "LÍTRO"
                strCodUni = "LT"
            Case "METRO"
                strCodUni = "MT"
            Case "HORA"
                strCodUni = "HR"
        End Select

        ' Only the first row returned for the product is used. ToString turns a DBNull column into
        ' an empty string, which the fallback checks below depend on.
        tbNfe2 = clsFuncoes.CarregarDataTable("SELECT Codigo, CodProd, EXTIPI, Genero, UnidTrib, ValTrib, QtdTrib, MIPI, QtdN, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, CFOP, ICMSST, NCM, Regime, CalculoCred, UnidCom, ValCom, CodigoANP, UFComb, Cest, PerFCPUF, PerICMSUF FROM Nfe where CodProd = " & intCodPro)

        If tbNfe2.Rows.Count > 0 Then
            txtEXTIPI.Text = tbNfe2.Rows(0)("EXTIPI").ToString
            txtGenero.Text = tbNfe2.Rows(0)("Genero").ToString

            ' An empty tax unit falls back to the unit code from above. In the same way, an empty
            ' tax value falls back to the sale price in txtVal.
            If tbNfe2.Rows(0)("UnidTrib").ToString <> "" Then
                txtUniTrib.Text = tbNfe2.Rows(0)("UnidTrib").ToString
            Else
                txtUniTrib.Text = strCodUni
            End If

            If tbNfe2.Rows(0)("ValTrib").ToString <> "" Then
                txtValTrib.Text = tbNfe2.Rows(0)("ValTrib").ToString
            Else
                txtValTrib.Text = txtVal.Text
            End If

            txtQtdTrib.Text = tbNfe2.Rows(0)("QtdTrib").ToString
            txtQtdN.Text = tbNfe2.Rows(0)("QtdN").ToString
            cboMIPI.Text = tbNfe2.Rows(0)("MIPI").ToString

            txtNfeNCM.Text = tbNfe2.Rows(0)("NCM").ToString


            ' The commercial unit and value use the same fallbacks: the unit code and the sale
            ' price.
            If tbNfe2.Rows(0)("UnidCom").ToString <> "" Then
                txtUniCom.Text = tbNfe2.Rows(0)("UnidCom").ToString
            Else
                txtUniCom.Text = strCodUni
            End If

            If tbNfe2.Rows(0)("ValCom").ToString <> "" Then
                txtValCom.Text = tbNfe2.Rows(0)("ValCom").ToString
            Else
                txtValCom.Text = txtVal.Text
            End If

            cboRegime.Text = tbNfe2.Rows(0)("Regime").ToString
            ' CST runs straight after the CST combo is set, before origin, base mode and rates are
            ' filled from the row.
            SelecionarCombo(cboNfeCST, tbNfe2.Rows(0)("CST").ToString)
            CST()
            SelecionarCombo(cboOrigem, tbNfe2.Rows(0)("Origem").ToString)
            SelecionarCombo(cboModBC, tbNfe2.Rows(0)("ModBC").ToString)
            txtNfeICMS.Text = tbNfe2.Rows(0)("ICMS").ToString
            txtRedBC.Text = tbNfe2.Rows(0)("RedBC").ToString
            SelecionarCombo(cboModBCST, tbNfe2.Rows(0)("ModBCST").ToString)
            txtRedBCST.Text = tbNfe2.Rows(0)("RedBCST").ToString
            txtMVAST.Text = tbNfe2.Rows(0)("MVaST").ToString
            txtICMSST.Text = tbNfe2.Rows(0)("ICMSST").ToString
            txtCalcCred.Text = tbNfe2.Rows(0)("CalculoCred").ToString
            ' The CFOP is set on the lookup and also kept in strCfopDoProduto. Then the popup is
            ' closed and CFOPCombustivel runs again, this time with the product's CFOP.
            lueCFOP.EditValue = tbNfe2.Rows(0)("CFOP").ToString 'Form
            strCfopDoProduto = tbNfe2.Rows(0)("CFOP").ToString 'Memória
            lueCFOP.ClosePopup()
            CFOPCombustivel()
            cboCodigoANP.Text = tbNfe2.Rows(0)("CodigoANP").ToString
            cboUF.Text = tbNfe2.Rows(0)("UFComb").ToString
            txtCest.Text = tbNfe2.Rows(0)("Cest").ToString
            txtPerFCPUF.Text = tbNfe2.Rows(0)("PerFCPUF").ToString
            txtPerICMSUF.Text = tbNfe2.Rows(0)("PerICMSUF").ToString
        Else
            txtUniCom.ResetText()
            txtValCom.ResetText()
            txtEXTIPI.ResetText()
            txtGenero.ResetText()
            txtUniTrib.ResetText()
            txtValTrib.ResetText()
            txtQtdTrib.ResetText()
            txtQtdN.ResetText()
            cboMIPI.SelectedIndex = -1
            ' With no Nfe row, the CFOP is set to DBNull and the CFOP table is filled again from
            ' the database. The other tax fields are cleared, and Regime goes to -1.
            lueCFOP.EditValue = DBNull.Value
            CFOPTableAdapter.Fill(DsJalteTor.CFOP)
            cboNfeCST.SelectedIndex = -1
            cboOrigem.SelectedIndex = -1
            cboModBC.SelectedIndex = -1
            txtNfeICMS.ResetText()
            txtRedBC.ResetText()
            cboModBCST.SelectedIndex = -1
            txtRedBCST.ResetText()
            txtMVAST.ResetText()
            txtICMSST.ResetText()
            txtNfeNCM.ResetText()
            txtCalcCred.ResetText()
            cboRegime.SelectedIndex = -1
            txtCest.ResetText()
            txtPerFCPUF.ResetText()
            txtPerICMSUF.ResetText()
        End If

        ' Takes the first Tributos row for the same product code. Missing data clears the IPI, PIS
        ' and COFINS fields, so values from the last product do not remain.
        tbImp2 = clsFuncoes.CarregarDataTable("SELECT CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS FROM Tributos where CodProd = " & intCodPro)

        If tbImp2.Rows.Count > 0 Then
            SelecionarCombo(cboCSTIPI, tbImp2.Rows(0)("CSTIPI").ToString)
            SelecionarCombo(cboCSTPIS, tbImp2.Rows(0)("CSTPIS").ToString)
            SelecionarCombo(cboCSTCOFINS, tbImp2.Rows(0)("CSTCOFINS").ToString)
            txtCodEnq.Text = tbImp2.Rows(0)("CodEnq").ToString
            txtAliquotaIPI.Text = tbImp2.Rows(0)("PerIPI").ToString
            txtAliquotaPIS.Text = tbImp2.Rows(0)("PerPIS").ToString
            txtAliquotaCOFINS.Text = tbImp2.Rows(0)("PerCOFINS").ToString
        Else
            cboCSTIPI.SelectedIndex = -1
            cboCSTPIS.SelectedIndex = -1
            cboCSTCOFINS.SelectedIndex = -1
            txtCodEnq.ResetText()
            txtAliquotaIPI.ResetText()
            txtAliquotaPIS.ResetText()
            txtAliquotaCOFINS.ResetText()
        End If


    End Sub

End Class
