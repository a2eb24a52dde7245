' Event handlers for the product form's list grid, toolbar and entry fields. They cover delete
' with an audit-log row, grid export, and the price/markup pair of fields. Product codes are
' padded and looked up on leaving the code fields, and the tax fields are enabled according to the
' chosen CST. Each database step branches on NanoBanco: "0" calls the clsFuncoes methods and any
' other value calls their Access variants. The form's Tag decides whether choosing a row hands a
' code back to the caller or opens it for editing.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmCadProduto
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents salvar As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txtQtdPro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl

    ''' <summary>
    ''' Together with IndexVerGrid, holds the grid's last horizontal and vertical scroll position.
    ''' They are written only while bolAlterado is False, so while it is True the stored values stay
    ''' frozen.
    ''' </summary>
    Dim IndexHorGrid As Integer
    Dim IndexVerGrid As Integer '''''''''''''''''''''''' VARIÁVEIS DE ESCOPO DE CLASSE
    ''' <summary>
    ''' Copies the grid's left coordinate into IndexHorGrid, but only when bolAlterado is False.
    ''' </summary>
    Private Sub grd1_LeftCoordChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd1.LeftCoordChanged
        If bolAlterado = False Then
            IndexHorGrid = grd1.LeftCoord
        End If
    End Sub

    ''' <summary>
    ''' Copies the grid's top visible row index into IndexVerGrid, but only when bolAlterado is
    ''' False.
    ''' </summary>
    Private Sub grd1_TopRowChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd1.TopRowChanged
        If bolAlterado = False Then
            IndexVerGrid = grd1.TopRowIndex
        End If
    End Sub

    Private Sub txtAlterar_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlterar.DoubleClick
        RetornaPesquisa()
    End Sub

    ''' <summary>
    ''' Shared by the double-click and Enter-key handlers of txtAlterar. It does nothing when no
    ''' real data row is focused, since FocusedRowHandle is negative in that case.
    ''' </summary>
    Private Sub RetornaPesquisa()
        If grd1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' When the form was opened with one of these Tag values, the focused row's code goes into
        ' CodigoDoProduto and the form closes instead of entering edit mode.
        If Me.Tag = "VENDA" Or Me.Tag = "RECEITA" Or Me.Tag = "ENTRADANF" Or Me.Tag = "DESCARTE" Then
            CodigoDoProduto = grd1.GetRowCellDisplayText(grd1.FocusedRowHandle, colCodigo)

            Me.Close()
            Exit Sub
        End If

        Alterar()
    End Sub

    Private Sub btnAlterar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAlterar.ItemClick
        Alterar()
    End Sub

    Private Sub btnLimpar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLimpar.ItemClick
        If MsgBox("Deseja realmente limpar todos os campos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Limpar()
        End If
    End Sub

    Private Sub btnCancelar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancelar.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletion stops early if the grid is empty, no row is focused, the product is referenced by
    ''' any Pedido row, the user answers No, or the password check fails.
    ''' </summary>
    Private Sub btnExcluir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExcluir.ItemClick
        If grd1.RowCount = 0 Then Exit Sub
        Dim intLinha As Integer = grd1.FocusedRowHandle
        If intLinha < 0 Then
            Exit Sub
        End If

        ' The code is read from the grid's display text and concatenated straight into the SQL, so
        ' it must stay a plain numeric string.
        intCodPro = grd1.GetRowCellDisplayText(intLinha, colCodigo)
        Dim tabela As DataTable = clsFuncoes.CarregarDataTable("Select CodOrdem from Pedido where CodProd = " & intCodPro)

        ' Any single Pedido row with this CodProd is enough to block the delete.
        If tabela.Rows.Count > 0 Then
            MsgBox("Não é possivel excluir esse Produto pois existem vendas vinculadas à ele!", MsgBoxStyle.Information)
            Exit Sub
        End If

        strNome = grd1.GetRowCellDisplayText(intLinha, colNome)
        Dim intNumSequencia As String = grd1.GetRowCellDisplayText(intLinha, colCodigoInterno)

        If MsgBox("Deseja realmente excluir o Produto " & grd1.GetRowCellDisplayText(grd1.FocusedRowHandle, colNome) & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' SenhaEstaOK is asked only after the user confirms; a False result cancels with no
            ' delete and no log entry.
            If clsFuncoes.SenhaEstaOK = False Then Exit Sub
            If NanoBanco = "0" Then
                If clsFuncoes.Excluir("Delete from Produto where Codigo = " & intCodPro) Then
                    ' The log row is written only when Excluir reports success. Single quotes in
                    ' the product name are doubled so a name like O'Brien stays inside the SQL
                    ' string literal.
                    clsFuncoes.Inserir("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & Replace(strNome, "'", "''") & "','" & "EXCLUÍDO" & "','" & "PRODUTO" & "','" & "PRODUTO" & "','" & "EXCLUSÃO" & "'," & CodConfig & ")")
                End If

                ' The grid is refreshed whether or not the delete succeeded.
                AtualizarGrid()
            Else
                If clsFuncoes.ExcluirAccess("Delete from Produto where Codigo = " & intCodPro) Then
                    clsFuncoes.InserirAccess("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & Replace(strNome, "'", "''") & "','" & "EXCLUÍDO" & "','" & "PRODUTO" & "','" & "PRODUTO" & "','" & "EXCLUSÃO" & "'," & CodConfig & ")")
                End If

                AtualizarGrid()
            End If

            ' Updates the product count after the refresh, then clears the entry fields.
            txtQtdPro.Text = grd1.RowCount
            Limpar()
        End If
    End Sub

    ''' <summary>
    ''' Runs once per start, because it stops the timer at the end. It shows the row count, focuses
    ''' colNome on the special row handle held in coluna1 or coluna, and opens its editor. Outside
    ''' VENDA mode it then moves focus to txtCodBarra.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        txtQtdPro.Text = grd1.RowCount

        If Me.Tag = "VENDA" Then
            Dim coluna1 As Integer = -999997
            grd1.FocusedRowHandle = coluna1
            grd1.FocusedColumn = colNome
            grd1.ShowEditor()
        Else
            Dim coluna As Integer = -999997
            grd1.FocusedRowHandle = coluna
            grd1.FocusedColumn = colNome
            grd1.ShowEditor()

            txtCodBarra.Focus()
        End If

        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Clears the file name before opening the dialog so an earlier choice is not reused. A
    ''' cancelled dialog leaves it empty and skips the export.
    ''' </summary>
    Private Sub ExportarDados(ByVal Extensao As String)
        salvar.FileName = ""
        salvar.ShowDialog()

        If salvar.FileName <> "" Then
            Select Case Extensao
                Case ".rtf"
                    ' The extension is appended to whatever name was typed, so entering "lista"
                    ' writes "lista.rtf". The later Process.Start builds the same path from
                    ' FileName and Extensao.
                    grd1.ExportToRtf(salvar.FileName & ".rtf")
                Case ".xls"
                    grd1.ExportToXls(salvar.FileName & ".xls")
                Case ".pdf"
                    grd1.ExportToPdf(salvar.FileName & ".pdf")
                Case ".html"
                    grd1.ExportToHtml(salvar.FileName & ".html")
            End Select

            ' Both prompts appear for any non-empty file name, including an extension the Select
            ' does not match.
            MsgBox("Exportação Concluída!", MsgBoxStyle.Information)
            If MsgBox("Deseja abrir o arquivo?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Opens the exported file with the program the system associates with its
                ' extension.
                Call System.Diagnostics.Process.Start(salvar.FileName & Extensao)
            End If
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ExportarDados(".rtf")
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ExportarDados(".xls")
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ExportarDados(".pdf")
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ExportarDados(".html")
    End Sub

    ''' <summary>
    ''' Opens the group form modally, then clears cboGrp and fills it again with "G" entries so a
    ''' group just created shows up.
    ''' </summary>
    Private Sub btnCadGrp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCadGrp.Click
        frmGrupo.Tag = "GRUPO"
        frmGrupo.ShowDialog()

        cboGrp.Properties.Items.Clear()
        If NanoBanco = "0" Then
            clsFuncoes.PreencherGrupoSetorCusto("G", cboGrp)
        Else
            clsFuncoes.PreencherGrupoSetorCustoAccess("G", cboGrp)
        End If
        cboGrp.Focus()
    End Sub

    ''' <summary>
    ''' Calculates the sale price from cost and markup percent. For example, cost 10 and percent 25
    ''' give 10 * 25 / 100 = 2.5, so txtVal becomes "12.50". With an empty cost nothing happens;
    ''' with an empty percent only focus moves on.
    ''' </summary>
    Private Sub txtPor1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPor1.Leave
        If txtValCus.Text.Trim = "" Then
            Exit Sub
        End If

        If txtPor1.Text.Trim = "" Then
            txtObs.Focus()
            Exit Sub
        End If

        ' Both texts are converted to Double implicitly; a non-numeric entry throws here.
        Dim txtPor As Double = txtPor1.Text
        Dim txty As Double = txtValCus.Text

        Dim Resul As Double = txty * txtPor / 100
        Resul = txty + Resul

        txtVal.Text = Resul.ToString("0.00")
        txtObs.Focus()
    End Sub

    ''' <summary>
    ''' The reverse of txtPor1_Leave: it derives the markup percent from sale price and cost. Sale
    ''' 15 and cost 10 give (15 - 10) * 100 / 10 = 50, shown as "50.00".
    ''' </summary>
    Private Sub txtVal_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVal.Leave
        If txtVal.Text.Trim = "" Then
            txtPor1.Focus()
            Exit Sub
        End If

        If txtValCus.Text.Trim = "" Then
            Exit Sub
        End If

        ' Preco validates txtVal; a False result leaves the percent untouched.
        If clsFuncoes.Preco(txtVal) = False Then
            Exit Sub
        End If

        Dim vlrvenda As Double = txtVal.Text.Trim
        Dim vlrcus As Double = txtValCus.Text.Trim

        Dim Dif As Double = vlrvenda - vlrcus
        ' A zero cost makes this division give infinity or NaN rather than throwing.
        Dim Percent As Double = Dif * 100 / vlrcus

        ' Percent is turned into text, and the two literals it is compared with are the Portuguese
        ' forms of positive infinity and NaN. On a match the old percent is kept.
        Dim texto As String = Percent
        If texto <> "+Infinito" And texto <> "NaN (Não é um número)" Then
            txtPor1.Text = Percent.ToString("0.00")
        End If

        txtObs.Focus()
    End Sub

    ''' <summary>
    ''' Runs Preco on the cost field and then moves focus to the percent field; the return value is
    ''' ignored.
    ''' </summary>
    Private Sub txtValCus_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValCus.Leave
        clsFuncoes.Preco(txtValCus)
        txtPor1.Focus()
    End Sub

    ''' <summary>
    ''' Checking the box stores the current internal code in chkAlterar.Tag and unlocks txtCodInt.
    ''' Unchecking locks it and restores the stored code, so edits made in between are discarded.
    ''' </summary>
    Private Sub chkAlterar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlterar.CheckedChanged
        Select Case chkAlterar.Checked
            Case False
                chkAlterar.BackColor = Color.Transparent
                txtCodInt.Enabled = False
                txtCodInt.Text = chkAlterar.Tag
            Case True
                chkAlterar.BackColor = Color.White
                txtCodInt.Enabled = True
                chkAlterar.Tag = txtCodInt.Text.Trim
        End Select
    End Sub

    ''' <summary>
    ''' Rejects a barcode equal to the internal code. Otherwise the typed text is searched in both
    ''' the CodigoInterno and CodigoBarra columns.
    ''' </summary>
    Private Sub txtCodBarra_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodBarra.Leave
        If txtCodBarra.Text.Trim = "" Then
            Exit Sub
        End If

        If txtCodInt.Text.Trim = txtCodBarra.Text.Trim Then
            MsgBox("O código de barra não pode ser igual ao código interno!", MsgBoxStyle.Information)
            txtCodBarra.ResetText()
            Exit Sub
        End If

        If NanoBanco = "0" Then
            clsFuncoes.PesquisarProduto(txtCodBarra, "CodigoInterno")
            clsFuncoes.PesquisarProduto(txtCodBarra, "CodigoBarra")
            Exit Sub
        End If

        'não mudar CodigoInterno para CodigoSist, está certo assim
        clsFuncoes.PesquisarProdutoAccess(txtCodBarra, "CodigoInterno")
        clsFuncoes.PesquisarProdutoAccess(txtCodBarra, "CodigoBarra")
    End Sub

    ''' <summary>
    ''' Leaving the field empty unchecks chkAlterar, and that handler writes the stored Tag code
    ''' back into the field.
    ''' </summary>
    Private Sub txtCodInt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodInt.Leave
        If txtCodInt.Text = "" Then
            chkAlterar.Checked = False
            Exit Sub
        End If

        ' Pads short codes to four characters, then pads any odd length to an even one. "7"
        ' becomes "0007", "123" becomes "0123", and "12345" becomes "012345".
        If AcrescentarZeroCodProd = True Then
            Select Case txtCodInt.Text.Length - 1
                Case 0
                    txtCodInt.Text = "000" & txtCodInt.Text
                Case 1
                    txtCodInt.Text = "00" & txtCodInt.Text
                Case 2
                    txtCodInt.Text = "0" & txtCodInt.Text
                Case 3
            End Select

            If txtCodInt.Text.Length Mod 2 <> 0 Then
                txtCodInt.Text = "0" & txtCodInt.Text
            End If
        End If

        If NanoBanco = "0" Then
            clsFuncoes.PesquisarProduto(txtCodInt, "CodigoInterno")

            ' The second search runs only if the first left text in the field.
            If txtCodInt.Text <> "" Then
                clsFuncoes.PesquisarProduto(txtCodInt, "CodigoBarra")
            End If

            ' In edit mode, focus jumps to the name after the lookup.
            If bolAlterado = True Then
                txtNome.Focus()
            End If
            Exit Sub
        End If

        'não mudar CodigoInterno para CodigoSist, está certo assim
        clsFuncoes.PesquisarProdutoAccess(txtCodInt, "CodigoInterno")

        If txtCodInt.Text <> "" Then
            clsFuncoes.PesquisarProdutoAccess(txtCodInt, "CodigoBarra")
        End If

        If bolAlterado = True Then
            txtNome.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter in txtAlterar behaves like a double-click: it returns or edits the focused row.
    ''' </summary>
    Private Sub txtAlterar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAlterar.KeyDown
        If e.KeyCode = Keys.Enter Then
            RetornaPesquisa()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the group button, but it opens frmGrupo in "SETOR" mode and refills cboSet
    ''' with "S" entries.
    ''' </summary>
    Private Sub btnCadSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCadSet.Click
        frmGrupo.Tag = "SETOR"
        frmGrupo.ShowDialog()

        cboSet.Properties.Items.Clear()
        If NanoBanco = "0" Then
            clsFuncoes.PreencherGrupoSetorCusto("S", cboSet)
        Else
            clsFuncoes.PreencherGrupoSetorCustoAccess("S", cboSet)
        End If
        cboSet.Focus()
    End Sub

    ''' <summary>
    ''' Opens the supplier form modally, then refills cboFabricante with the Nome of every
    ''' Fornecedor whose Tipo is 'F'.
    ''' </summary>
    Private Sub btnCadFor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCadFor.Click
        frmCadFornecedor.Tag = "Fornecedor"
        frmCadFornecedor.ShowDialog()

        cboFabricante.Properties.Items.Clear()

        If NanoBanco = "0" Then
            clsFuncoes.PreencherCombo("Fornecedor where Tipo = 'F'", cboFabricante, 1, "Nome")
        Else
            clsFuncoes.PreencherComboAccess("Fornecedor where Tipo = 'F'", cboFabricante, 1, "Nome")
        End If
        cboFabricante.Focus()
    End Sub

    ''' <summary>
    ''' LimparNFE(False) runs first. The Select below only ever sets Enabled to False, so each field
    ''' it skips keeps the state LimparNFE left. Codes "70" and "90" turn off only txtCalcCred.
    ''' </summary>
    Private Sub CST()
        LimparNFE(False)
        Dim cstICMS As String = cboNfeCST.Text

        ' Regime index 0 reads a two-character code and any other index a three-character one, so
        ' "00 - ..." gives "00" and "101 - ..." gives "101". A shorter text would make Substring
        ' throw.
        If cboRegime.SelectedIndex = 0 Then
            If cstICMS <> "" Then
                cstICMS = cstICMS.Substring(0, 2)
            End If
        Else
            If cstICMS <> "" Then
                cstICMS = cstICMS.Substring(0, 3)
            End If
        End If

        Select Case cstICMS
            Case "00"
                txtRedBC.Enabled = False
                cboModBCST.Enabled = False
                txtRedBCST.Enabled = False
                txtMVAST.Enabled = False
                txtICMSST.Enabled = False
                txtCalcCred.Enabled = False
            Case "10"
                txtRedBC.Enabled = False
                txtCalcCred.Enabled = False
            Case "20", "51"
                cboModBCST.Enabled = False
                txtRedBCST.Enabled = False
                txtMVAST.Enabled = False
                txtICMSST.Enabled = False
                txtCalcCred.Enabled = False
            Case "30", "202", "203"
                txtRedBC.Enabled = False
                cboModBC.Enabled = False
                txtNfeICMS.Enabled = False
                txtCalcCred.Enabled = False
            Case "40", "41", "50", "60", "102", "103", "300", "400", "500"
                cboModBC.Enabled = False
                txtNfeICMS.Enabled = False
                txtRedBC.Enabled = False
                cboModBCST.Enabled = False
                txtRedBCST.Enabled = False
                txtMVAST.Enabled = False
                txtICMSST.Enabled = False
                txtCalcCred.Enabled = False
            Case "101"
                cboModBC.Enabled = False
                txtNfeICMS.Enabled = False
                txtRedBC.Enabled = False
                cboModBCST.Enabled = False
                txtRedBCST.Enabled = False
                txtMVAST.Enabled = False
                txtICMSST.Enabled = False
            Case "201"
                txtRedBC.Enabled = False
                cboModBC.Enabled = False
                txtNfeICMS.Enabled = False
            Case "70", "90"
                txtCalcCred.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Recomputes the enabled tax fields each time a different CST is chosen.
    ''' </summary>
    Private Sub cboNfeCST_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNfeCST.SelectedIndexChanged
        CST()
    End Sub

    ''' <summary>
    ''' An empty value is accepted; a single character is cleared and focus is returned to the
    ''' field.
    ''' </summary>
    Private Sub txtEXTIPI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEXTIPI.Leave
        If txtEXTIPI.Text = "" Then Exit Sub
        Select Case txtEXTIPI.Text.Length
            Case 1
                MsgBox("O campo EXTIPI só aceita de 2 a 3 caracteres!", MsgBoxStyle.Information)
                txtEXTIPI.ResetText()
                txtEXTIPI.Focus()
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Only digits and Backspace reach txtNfeNCM as keystrokes; every other key is swallowed.
    ''' </summary>
    Private Sub txtNfeNCM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNfeNCM.KeyPress
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' As with EXTIPI, an empty value passes and a single character is cleared, with focus sent
    ''' back to the field.
    ''' </summary>
    Private Sub txtNfeNCM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNfeNCM.Leave
        If txtNfeNCM.Text = "" Then Exit Sub
        Select Case txtNfeNCM.Text.Length
            Case 1
                MsgBox("O campo NCM só aceita de 2 a 8 caracteres!", MsgBoxStyle.Information)
                txtNfeNCM.ResetText()
                txtNfeNCM.Focus()
                Exit Sub
        End Select
    End Sub
End Class
