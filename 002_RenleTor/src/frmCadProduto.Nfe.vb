' Maintains the product's NF-e tax rows, one row per tax situation code, held in the tbNfe table
' and shown in the grd3 grid. Choosing a regime rebuilds the code list: two-digit CST codes for
' index 0, three-digit CSOSN codes for index 1. The add button either appends a new row or, after
' a double-click has loaded a row into the editors, writes the edits back to that row. bolAltNfe,
' intIndexNfe and strCSTAlt carry the edit state between the double-click and the button click.
' Duplicate codes are refused, and deletions are blocked while an edit is pending.
Partial Public Class frmCadProduto
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents btnAddNfe As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grd3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodigo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRegime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrigem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCalculoCred As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModBC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRedBC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIcms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModBCST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRedBCST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMVaST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIcmsST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblCST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCSOSN As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Row handle of the grid row being edited, captured on double-click and used by the add button
    ''' to write the edits back.
    ''' </summary>
    Private intIndexNfe As Integer
    ''' <summary>
    ''' Accumulates the colCodigo1 text of each deleted row, each followed by "|", e.g. "12|35|"
    ''' after deleting rows 12 and 35.
    ''' </summary>
    Private strItensDeletado As String
    ''' <summary>
    ''' CST code of the row as it was when loaded for editing. The duplicate check uses it to skip
    ''' that row's own old value. It is reset to "" after each save.
    ''' </summary>
    Private strCSTAlt As String

    ''' <summary>
    ''' With parTudo False, the CST selection is kept and only the dependent fields are cleared.
    ''' Every ICMS field is re-enabled here, and IPI, PIS and COFINS are cleared as well.
    ''' </summary>
    Private Sub LimparNFE(ByVal parTudo As Boolean)
        If parTudo = True Then cboNfeCST.SelectedIndex = -1
        cboOrigem.SelectedIndex = -1
        cboModBC.SelectedIndex = -1
        txtNfeICMS.ResetText()
        txtRedBC.ResetText()
        cboModBCST.SelectedIndex = -1
        txtRedBCST.ResetText()
        txtMVAST.ResetText()
        txtICMSST.ResetText()
        txtCalcCred.ResetText()

        cboOrigem.Enabled = True
        cboModBC.Enabled = True
        txtNfeICMS.Enabled = True
        txtRedBC.Enabled = True
        cboModBCST.Enabled = True
        txtRedBCST.Enabled = True
        txtMVAST.Enabled = True
        txtCalcCred.Enabled = True
        txtICMSST.Enabled = True

        cboCSTIPI.SelectedIndex = -1
        txtAliquotaIPI.ResetText()
        txtCodEnq.ResetText()

        cboCSTPIS.SelectedIndex = -1
        txtAliquotaPIS.ResetText()

        cboCSTCOFINS.SelectedIndex = -1
        txtAliquotaCOFINS.ResetText()
    End Sub

    Private Sub cboRegime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRegime.SelectedIndexChanged
        ' Any regime change drops the CST choice and all tax values, because codes from one regime
        ' are not valid in the other.
        LimparNFE(True)
        cboNfeCST.Properties.Items.Clear()
        ' The blank first entry means index 0 is "no code", and SelecionarCombo falls back to
        ' index 0 when nothing matches. A regime index other than 0 or 1 leaves only this blank
        ' item and does not change the labels.
        cboNfeCST.Properties.Items.Add("")
        Select Case cboRegime.SelectedIndex
            Case 0
                lblCST.Visible = True
                lblCSOSN.Visible = False

                cboNfeCST.Properties.Items.Add("00 – Tributada integralmente")
                cboNfeCST.Properties.Items.Add("10 - Tributada e com cobrança do ICMS por substituição tributária")
                cboNfeCST.Properties.Items.Add("20 - Com redução de base de cálculo")
                cboNfeCST.Properties.Items.Add("30 - Isenta ou não tributada e com cobrança do ICMS por substituição tributária")
                cboNfeCST.Properties.Items.Add("40 - Isenta")
                cboNfeCST.Properties.Items.Add("41 - Não tributada")
                cboNfeCST.Properties.Items.Add("50 – Suspensão")
                cboNfeCST.Properties.Items.Add("51 - Diferimento - A exigência do preenchimento das informações do ICMS diferido fica à critério de cada UF")
                cboNfeCST.Properties.Items.Add("60 - ICMS cobrado anteriormente por substituição tributária")
                cboNfeCST.Properties.Items.Add("70 - Com redução de base de cálculo e cobrança do ICMS por substituição tributária")
                cboNfeCST.Properties.Items.Add("90 – Outros")
            Case 1
                lblCST.Visible = False
                lblCSOSN.Visible = True

                cboNfeCST.Properties.Items.Add("101 - Tributada com permissão de crédito")
                cboNfeCST.Properties.Items.Add("102 - Tributada sem permissão de crédito")
                cboNfeCST.Properties.Items.Add("103 - Isenção do ICMS para faixa de receita bruta")
                cboNfeCST.Properties.Items.Add("201 - Tributada com permissão de crédito e com cobrança do ICMS por ST")
                cboNfeCST.Properties.Items.Add("202 - Tributada sem permissão de crédito e com cobrança do ICMS por ST")
                cboNfeCST.Properties.Items.Add("203 - Isenção do ICMS para faixa de receita bruta e com cobrança do ICMS por ST")
                cboNfeCST.Properties.Items.Add("300 - Imune")
                cboNfeCST.Properties.Items.Add("400 - Não Tributada")
                cboNfeCST.Properties.Items.Add("500 - ICMS cobrado anteriormente por ST ou por antecipação")
                cboNfeCST.Properties.Items.Add("900 - Outros")
        End Select
    End Sub

    Private Sub btnAddNfe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNfe.Click
        If Not clsFuncoes.Validar(Me.cboRegime) Then Exit Sub
        If Not clsFuncoes.Validar(Me.cboNfeCST) Then Exit Sub

        Dim prowcol As DataRowCollection
        Dim strCST As String
        Dim i As Integer
        Dim strCSTCombo As String
        Dim intIndex As Integer

        prowcol = Me.tbNfe.Rows

        ' The stored code is the leading digits of the combo text. For example, "20 - Com
        ' redução..." gives "20" under regime 0, and "201 - Tributada..." gives "201" under regime
        ' 1.
        strCST = Me.cboNfeCST.Text
        If strCST <> "" Then
            If cboRegime.SelectedIndex = 0 Then
                strCST = strCST.Substring(0, 2)
            Else
                strCST = strCST.Substring(0, 3)
            End If
        End If

        ' Origin, ModBC and ModBCST each store only the first character of their combo text.
        Dim strOrigem As String = Me.cboOrigem.Text
        If strOrigem <> "" Then
            strOrigem = strOrigem.Substring(0, 1)
        End If

        Dim strModBC As String = Me.cboModBC.Text
        If strModBC <> "" Then
            strModBC = strModBC.Substring(0, 1)
        End If

        Dim strModBCST As String = Me.cboModBCST.Text
        If strModBCST <> "" Then
            strModBCST = strModBCST.Substring(0, 1)
        End If

        ' In add mode, a code already shown in any grid row is refused.
        If Not bolAltNfe Then
            'Faz verificação para ver se exite mais de uma mesma situação tributaria no mesmo produto
            For i = 0 To Me.grd3.RowCount - 1
                strCSTCombo = Me.grd3.GetRowCellDisplayText(i, Me.colCST)
                If strCSTCombo = strCST Then
                    MsgBox("Não é permitido usar duas situações tributarias iguais!", vbInformation)
                    Exit Sub
                End If
            Next

            ' The new row is appended to tbNfe, so it is the last index. Its fields are filled
            ' through the DataRowCollection, not through the grid.
            Call prowcol.Add()
            intIndex = prowcol.Count - 1
            prowcol(intIndex).Item("CST") = strCST
            prowcol(intIndex).Item("Regime") = Me.cboRegime.Text
            prowcol(intIndex).Item("Origem") = strOrigem
            prowcol(intIndex).Item("CalculoCred") = Me.txtCalcCred.Text
            prowcol(intIndex).Item("ModBC") = strModBC
            prowcol(intIndex).Item("RedBC") = Me.txtRedBC.Text
            prowcol(intIndex).Item("Icms") = Me.txtNfeICMS.Text
            prowcol(intIndex).Item("ModBCST") = strModBCST
            prowcol(intIndex).Item("RedBCST") = Me.txtRedBCST.Text
            prowcol(intIndex).Item("MVaST") = Me.txtMVAST.Text
            prowcol(intIndex).Item("IcmsST") = Me.txtICMSST.Text
        Else
            ' In edit mode the check runs only if the code changed. Rows whose code equals the old
            ' strCSTAlt are skipped, so the edited row does not clash with itself. For example,
            ' changing "00" to "20" is refused only if some other row already shows "20".
            If strCSTAlt <> strCST Then
                For i = 0 To Me.grd3.RowCount - 1
                    strCSTCombo = Me.grd3.GetRowCellDisplayText(i, Me.colCST)
                    If strCSTAlt <> strCSTCombo Then
                        If strCSTCombo = strCST Then
                            MsgBox("Não é permitido usar duas situações tributarias iguais!", vbInformation)
                            Exit Sub
                        End If
                    End If
                Next
            End If
            ' Edits go through the grid at the handle saved on double-click. Deletion is blocked
            ' while bolAltNfe is set, so that handle still points to the same row.
            Me.grd3.SetRowCellValue(intIndexNfe, Me.colCST, strCST)
            Me.grd3.SetRowCellValue(intIndexNfe, Me.colRegime, Me.cboRegime.Text)
            Me.grd3.SetRowCellValue(intIndexNfe, Me.colOrigem, strOrigem)
            Me.grd3.SetRowCellValue(intIndexNfe, Me.colCalculoCred, Me.txtCalcCred.Text)
            Me.grd3.SetRowCellValue(intIndexNfe, Me.colModBC, strModBC)
            Me.grd3.SetRowCellValue(intIndexNfe, Me.colRedBC, Me.txtRedBC.Text)
            Me.grd3.SetRowCellValue(intIndexNfe, Me.colIcms, Me.txtNfeICMS.Text)
            Me.grd3.SetRowCellValue(intIndexNfe, Me.colModBCST, strModBCST)
            Me.grd3.SetRowCellValue(intIndexNfe, Me.colRedBCST, Me.txtRedBCST.Text)
            Me.grd3.SetRowCellValue(intIndexNfe, Me.colMVaST, Me.txtMVAST.Text)
            Me.grd3.SetRowCellValue(intIndexNfe, Me.colIcmsST, Me.txtICMSST.Text)
        End If

        ' Leaving edit mode here means the next click adds a row again, even if the user never
        ' reloads the editors.
        bolAltNfe = False

        prowcol = Nothing
        strCSTAlt = ""

        Me.btnAddNfe.Text = "Adicionar"
        Me.btnAddNfe.Image = My.Resources.edit_add
        LimparNFE(True)
        Me.cboRegime.Focus()
    End Sub

    ''' <summary>
    ''' parCombo is late-bound, so Properties and SelectedIndex are resolved at run time on whatever
    ''' editor is passed in. Each non-empty item is matched on its first three characters. The last
    ''' item containing parTexto wins; for example, "10" matches "10 - Tributada..." because "10 "
    ''' contains it. An empty parTexto, or no match, leaves intIndex at 0.
    ''' </summary>
    Public Sub SelecionarCombo(ByVal parCombo As Object, ByVal parTexto As String)
        Dim intRow, intIndex As Integer
        Dim strTextoAux As String

        If Not parTexto = "" Then
            For intRow = 0 To parCombo.Properties.Items.Count - 1
                strTextoAux = parCombo.Properties.Items.Item(intRow).ToString
                If Not strTextoAux = "" Then
                    strTextoAux = strTextoAux.Substring(0, 3)
                    If strTextoAux.Contains(parTexto) Then
                        intIndex = intRow
                    End If
                End If
            Next
        End If

        ' When nothing matched, index 0 is selected; for cboNfeCST that is the blank entry.
        parCombo.SelectedIndex = intIndex
    End Sub

    Private Sub txtAltNfe_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAltNfe.DoubleClick
        ' Group rows and an empty grid have no data row to load, so the double-click is ignored.
        If Not Me.grd3.IsDataRow(Me.grd3.FocusedRowHandle) Then Exit Sub
        bolAltNfe = True
        intIndexNfe = Me.grd3.FocusedRowHandle
        ' The regime is set first. If this changes the regime, its handler clears and refills the
        ' code list, so the CST must be selected only after this line.
        Me.cboRegime.Text = Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colRegime)
        SelecionarCombo(Me.cboNfeCST, Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colCST))
        ' The code is read straight from the grid rather than from the combo, which may have
        ' fallen back to the blank entry when no item matched.
        strCSTAlt = Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colCST)
        CST()
        SelecionarCombo(Me.cboOrigem, Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colOrigem))
        Me.txtCalcCred.Text = Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colCalculoCred)
        SelecionarCombo(Me.cboModBC, Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colModBC))
        Me.txtRedBC.Text = Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colRedBC)
        Me.txtNfeICMS.Text = Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colIcms)
        SelecionarCombo(Me.cboModBCST, Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colModBCST))
        Me.txtRedBCST.Text = Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colRedBCST)
        Me.txtMVAST.Text = Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colMVaST)
        Me.txtICMSST.Text = Me.grd3.GetRowCellDisplayText(intIndexNfe, Me.colIcmsST)

        ' The button text and image show that the next click saves an edit; the add handler sets
        ' them back to "Adicionar".
        Me.btnAddNfe.Text = "Alterar"
        Me.btnAddNfe.Image = My.Resources.Alterar_18x18

    End Sub

    Private Sub btnExcluirNfe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcluirNfe.Click
        ' Deleting while editing could shift row handles under intIndexNfe, so the user must
        ' finish the edit first.
        If bolAltNfe = True Then
            MsgBox("Existe um item sendo alterado, conclua a alteração antes de excluir algum item!", vbInformation)
            Exit Sub
        End If
        If Me.grd3.RowCount = 0 Then Exit Sub
        If MsgBox("Deseja realmente excluir esta situação tributaria?", vbQuestion + vbYesNo) = vbYes Then
            ' The row's code is recorded before DeleteRow removes it from the grid, since the
            ' focused row is gone afterwards.
            strItensDeletado = strItensDeletado & Me.grd3.GetRowCellDisplayText(Me.grd3.FocusedRowHandle, Me.colCodigo1) & "|"
            Me.grd3.DeleteRow(Me.grd3.FocusedRowHandle)
        End If
    End Sub


End Class
