' Opens a detail dialog for the product row focused in the grid. The click handler copies that
' row's cells into a new frmDetProduto, sets its combos through SelecionarCombo, calls the
' dialog's CST, CSTIPI, CSTPIS and CSTCOFINS methods once every field is filled, and shows it
' modally. After the dialog closes, it disposes the dialog and calls Calcular on this form.
Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Selects the item whose first three characters contain parTexto; the index stays -1 (no
    ''' selection) when parTexto is empty or nothing matches. The combo is late-bound, so any
    ''' control exposing Properties.Items and SelectedIndex is accepted.
    ''' </summary>
    Private Sub SelecionarCombo(ByVal parCombo As Object, ByVal parTexto As String)
        Dim IntIndice As Integer = -1
        If parTexto <> "" Then
            For i As Integer = 0 To parCombo.Properties.Items.Count - 1
                Dim strCampo As String = parCombo.Properties.Items.Item(i).ToString()
                If strCampo <> "" Then
                    strCampo = strCampo.Substring(0, 3)
                    ' The loop never exits early, so the last matching item wins. For example,
                    ' with parTexto "40", item "400 - x" appearing after "040 - y" is the one
                    ' selected, since "400" also contains "40".
                    If strCampo.Contains(parTexto) Then
                        IntIndice = i
                    End If
                End If
            Next i
        End If
        parCombo.SelectedIndex = IntIndice
    End Sub

    Private Sub btnDetalhar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetalhar.Click
        ' A negative handle means no data row has focus, so there is nothing to detail.
        If grd1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        Dim intIndexGrid As Integer = grd1.FocusedRowHandle
        Dim f As frmDetProduto = New frmDetProduto
        Dim strCSTICMS As String

        ' Clears the shared CFOP detail value before the dialog opens.
        strCFOPDet = ""
        f.strFinalidade = CStr(cboFinalidade.SelectedIndex)
        f.intIndex = intIndexGrid
        ' Every value is the grid's formatted display text, not the raw cell value, so numbers
        ' reach the dialog as already-formatted strings.
        f.txtCodProduto.Text = grd1.GetRowCellDisplayText(intIndexGrid, colCodInterno)
        f.txtProduto.Text = grd1.GetRowCellDisplayText(intIndexGrid, colProduto)
        f.strCodigoProduto = grd1.GetRowCellDisplayText(intIndexGrid, colCodigoProduto)
        f.lueCFOP.EditValue = grd1.GetRowCellDisplayText(intIndexGrid, colCFOP)
        ' Passes only the first character of the environment combo's text; an empty text here
        ' would make Substring throw.
        f.strTipoAmb = cboTipoAmb.Text.Substring(0, 1)

        f.txtValICMS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValICMS)
        f.txtValICMSST.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValICMSST)
        f.txtValIPI.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValIPI)
        f.txtValPIS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValPIS)
        f.txtValCOFINS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValCOFINS)
        f.txtEXTIPI.Text = grd1.GetRowCellDisplayText(intIndexGrid, colEXTIPI)
        f.txtUniTrib.Text = grd1.GetRowCellDisplayText(intIndexGrid, colUM)
        ' The taxable and commercial unit, value and quantity all start from the same grid
        ' columns, so the two groups open identical.
        f.txtValTrib.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValorUnitario)
        f.txtQtdTrib.Text = grd1.GetRowCellDisplayText(intIndexGrid, colQtd)
        f.txtQtdCom.Text = grd1.GetRowCellDisplayText(intIndexGrid, colQtd)
        f.txtNfeNCM.Text = grd1.GetRowCellDisplayText(intIndexGrid, colNCM)
        f.txtUniCom.Text = grd1.GetRowCellDisplayText(intIndexGrid, colUM)
        f.txtValCom.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValorUnitario)

        f.txtCest.Text = grd1.GetRowCellDisplayText(intIndexGrid, colCest)

        strCSTICMS = grd1.GetRowCellDisplayText(intIndexGrid, colCSTICMS)

        ' The regime combo goes to index 0 only for CRT "3"; any other CRT text, including empty,
        ' gives index 1.
        f.Regime(txtCRT.Text)
        If txtCRT.Text = "3" Then
            f.cboRegime.SelectedIndex = 0
        Else
            f.cboRegime.SelectedIndex = 1
        End If
        SelecionarCombo(f.cboNfeCST, strCSTICMS)
        SelecionarCombo(f.cboOrigem, grd1.GetRowCellDisplayText(intIndexGrid, colOrigem))
        SelecionarCombo(f.cboModBC, grd1.GetRowCellDisplayText(intIndexGrid, colModBC))

        f.txtNfeICMS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colICMS)
        f.txtRedBC.Text = grd1.GetRowCellDisplayText(intIndexGrid, colRedBC)
        SelecionarCombo(f.cboModBCST, grd1.GetRowCellDisplayText(intIndexGrid, colModBCST))
        f.txtRedBCST.Text = grd1.GetRowCellDisplayText(intIndexGrid, colRedBCST)
        f.txtMVAST.Text = grd1.GetRowCellDisplayText(intIndexGrid, colMVaST)
        f.txtICMSST.Text = grd1.GetRowCellDisplayText(intIndexGrid, colICMSST)
        f.txtCalcCred.Text = grd1.GetRowCellDisplayText(intIndexGrid, colCalcCred)

        f.txtBCIMCS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colVBCICMS)
        f.txtBCICMSST.Text = grd1.GetRowCellDisplayText(intIndexGrid, colVBCST)


        ' IPI fields are copied only when the row has an IPI CST, leaving the dialog's IPI
        ' controls at their defaults otherwise.
        If grd1.GetRowCellDisplayText(intIndexGrid, colCSTIPI) <> "" Then
            SelecionarCombo(f.cboCSTIPI, grd1.GetRowCellDisplayText(intIndexGrid, colCSTIPI))
            f.txtCodEnq.Text = grd1.GetRowCellDisplayText(intIndexGrid, colCodEnq)
            f.txtBCIPI.Text = grd1.GetRowCellDisplayText(intIndexGrid, colVBCIPI)
            f.txtAliquotaIPI.Text = grd1.GetRowCellDisplayText(intIndexGrid, colPerIPI)
        End If

        SelecionarCombo(f.cboCSTPIS, grd1.GetRowCellDisplayText(intIndexGrid, colCSTPIS))
        f.txtBCPIS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colVBCPIS)
        f.txtAliquotaPIS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colPerPIS)


        SelecionarCombo(f.cboCSTCOFINS, grd1.GetRowCellDisplayText(intIndexGrid, colCSTCOFINS))
        f.txtBCCOFINS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colVBCCOFINS)
        f.txtAliquotaCOFINS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colPerCOFINS)

        f.txtCredAprov.Text = grd1.GetRowCellDisplayText(intIndexGrid, colVCalcCred)

        ' In consultation mode the dialog opens read-only for saving and CFOP changes.
        If Me.Tag = "CONSULTA" Then
            f.btnSalvar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            f.lueCFOP.Enabled = False
        End If

        f.txtValICMS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValICMS)
        f.txtValICMSST.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValICMSST)
        f.txtValIPI.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValIPI)
        f.txtValPIS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValPIS)
        f.txtValCOFINS.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValCOFINS)
        ' The row total goes to a plain field rather than a control.
        f.strValorTotal = grd1.GetRowCellDisplayText(intIndexGrid, colValorTotal)
        f.cboCodigoANP.Text = grd1.GetRowCellDisplayText(intIndexGrid, colCodigoANP)
        f.cboUF.Text = grd1.GetRowCellDisplayText(intIndexGrid, colUFComb)

        f.txtBCUFDest.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValBCUFDest)
        f.txtPerFCPUFDest.Text = grd1.GetRowCellDisplayText(intIndexGrid, colPerFCPUFDest)
        f.txtPerICMSInter.Text = grd1.GetRowCellDisplayText(intIndexGrid, colPerICMSInter)
        f.txtPerICMSInterPart.Text = grd1.GetRowCellDisplayText(intIndexGrid, colPerICMSInterPart)
        f.txtPerICMSUFDest.Text = grd1.GetRowCellDisplayText(intIndexGrid, colPerICMSUFDest)
        f.txtValFCPUFDest.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValFCPUFDest)
        f.txtValICMSUFDest.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValICMSUFDest)
        f.txtValICMSUFRemet.Text = grd1.GetRowCellDisplayText(intIndexGrid, colValICMSUFRemet)
        f.txtPedCompra.Text = grd1.GetRowCellDisplayText(intIndexGrid, colPedCompra)
        f.txtNumItem.Text = grd1.GetRowCellDisplayText(intIndexGrid, colNumItemCompra)

        ' These run after all tax fields and combos are set, so they see the row's final values.
        f.CST()
        f.CSTIPI()
        f.CSTPIS()
        f.CSTCOFINS()

        ' Origin and destination states come from this form's combos rather than from the grid
        ' row.
        f.strUFOrigem = cboUF.Text
        f.strUFDestino = cboUFCli.Text

        ' ShowDialog blocks until the dialog closes. Calcular then runs after Dispose, whatever
        ' way the dialog was closed.
        f.ShowDialog()
        f.Dispose()
        Me.Calcular()

    End Sub

End Class
