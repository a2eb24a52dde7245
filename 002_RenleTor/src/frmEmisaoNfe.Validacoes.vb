' Validation and entry helpers for the electronic invoice issuing form: field Leave and selection
' handlers mark required customer, billing and item data as invalid through
' clsFuncoes.CampoInvalido or show warning labels. Timer2 runs one deferred pass over the
' installment grid, choosing its branch by its Tag, and stops itself after that pass.
' VerificarQtdNotas caps monthly issued notes by checking a local table first and then an online
' one. The button and tab handlers open registration dialogs or prefill billing fields from the
' note totals.
Imports System.Data
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Emissão de Notas Fiscais Eletronica"

    ''' <summary>
    ''' Tag "Valor" re-checks installment amounts; any other Tag, such as the "Vencimento" set on
    ''' leaving the due date field, only reformats the dates. Every path ends with Timer2.Stop(), so
    ''' each Start gives a single tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Timer2.Tag = "Valor" Then
            Try
                ' Without a net value or an installment count there is nothing to compare, so the
                ' timer stops quietly.
                If txtValLiqFatura.Text = "" Then
                    Timer2.Stop()
                    Exit Sub
                End If
                If seParcela.Text = "" Then
                    Timer2.Stop()
                    Exit Sub
                End If
                Dim ValorParcela As Double
                Dim TotalParcela As Double = 0
                Dim ValTotal As Double
                Dim Dif As Double
                ' Each installment is rewritten as two-decimal text and then read back, so the
                ' total is built from the values the grid now shows.
                For x As Integer = 0 To grd4.RowCount - 1
                    ValorParcela = CDbl(grd4.GetRowCellDisplayText(x, colValor))
                    grd4.SetRowCellValue(x, colValor, ValorParcela.ToString("0.00")) 'trunca duas casas decimais
                    TotalParcela = TotalParcela + CDbl(grd4.GetRowCellDisplayText(x, colValor))
                Next
                ' With an invoice number set, an empty installment grid shows the
                ' missing-duplicates label.
                If txtNumFatura.Text <> "" Then
                    If grd4.RowCount = 0 Then
                        txtValidaDup.Visible = True
                    Else
                        txtValidaDup.Visible = False
                    End If
                End If
                ValTotal = CDbl(txtValLiqFatura.Text)
                ' Only a shortfall is reported: for a net value of 100 with installments of 40 and
                ' 50, Dif is 10 and the message appears, while installments summing above the net
                ' value give a negative Dif and no message.
                Dif = ValTotal - TotalParcela
                If Dif > "0,5" Then
                    Timer2.Stop()
                    MsgBox("A soma das parcelas não batem com o valor da conta!", MsgBoxStyle.Information)
                End If
            Catch ex As Exception
                Timer2.Stop()
                MsgBox("Caracter digitado não é permitido para este campo!", 48)
                grd4.SetFocusedValue("")
            End Try
        Else
            ' Non-empty due dates are parsed and written back as dd/MM/yyyy; empty cells are
            ' skipped so they are not parsed.
            For x As Integer = 0 To grd4.RowCount - 1
                If grd4.GetRowCellDisplayText(x, colData) <> "" Then
                    Dim _datas As Date = grd4.GetRowCellDisplayText(x, colData)
                    grd4.SetRowCellValue(x, colData, Format(_datas, "dd/MM/yyyy"))
                End If
            Next
        End If
        Timer2.Stop()
    End Sub

    Private Sub dtDataVenDup_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtDataVenDup.Leave
        Timer2.Tag = "Vencimento"
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Finalidade index 3 requires at least one referenced document in grd2; any other choice hides
    ''' the warning.
    ''' </summary>
    Private Sub ValidaRef()
        If cboFinalidade.SelectedIndex = 3 Then
            If grd2.RowCount = 0 Then
                txtValidaRef.Visible = True
            Else
                txtValidaRef.Visible = False
            End If
        Else
            txtValidaRef.Visible = False
        End If
    End Sub

    Private Sub cboFinalidade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFinalidade.SelectedIndexChanged
        ValidaRef()

        ' Each item row starts as "OK" and any failed check below flips it to "NOK"; later checks
        ' never set it back, so one failure is enough.
        For x As Integer = 0 To grd1.RowCount - 1 'valida itens
            grd1.SetRowCellValue(x, colOk, "OK")
            If grd1.GetRowCellDisplayText(x, colCSTIPI) <> "" Then
                If grd1.GetRowCellDisplayText(x, colCodEnq) = "" Then
                    grd1.SetRowCellValue(x, colOk, "NOK")
                End If
            End If
            If grd1.GetRowCellDisplayText(x, colCSTPIS) = "" Then
                grd1.SetRowCellValue(x, colOk, "NOK")
            End If

            If grd1.GetRowCellDisplayText(x, colCSTCOFINS) = "" Then
                grd1.SetRowCellValue(x, colOk, "NOK")
            End If

            ' NCM must be present and at least 8 characters long, except for the literal "99";
            ' "1234567" fails and "99" passes.
            If grd1.GetRowCellDisplayText(x, colNCM) <> "" Then
                If grd1.GetRowCellDisplayText(x, colNCM).Length < 8 Then
                    If grd1.GetRowCellDisplayText(x, colNCM) <> "99" Then
                        grd1.SetRowCellValue(x, colOk, "NOK")
                    End If
                End If
            Else
                grd1.SetRowCellValue(x, colOk, "NOK")
            End If

            Dim csticms As String
            csticms = grd1.GetRowCellDisplayText(x, colCSTICMS)
            ' Allowed code length depends on CRT: with CRT "3" a code longer than two characters
            ' fails, otherwise a two-character code fails, so "102" passes only when CRT is not
            ' "3". A failing code is cleared so it cannot match the list in the CEST check below.
            If csticms <> "" Then
                If txtCRT.Text = "3" Then
                    If csticms.Length > 2 Then
                        csticms = ""
                        grd1.SetRowCellValue(x, colOk, "NOK")
                    End If
                Else
                    If csticms.Length = 2 Then
                        csticms = ""
                        grd1.SetRowCellValue(x, colOk, "NOK")
                    End If
                End If
            End If

            ' A blank CEST fails only when the environment text starts with "2" and the ICMS code
            ' is in the listed set; a filled CEST fails for listed codes unless it has exactly 7
            ' characters.
            If grd1.GetRowCellDisplayText(x, colCest) = "" Then
                If cboTipoAmb.Text.Substring(0, 1) = "2" Then
                    If csticms = "10" Or csticms = "30" Or csticms = "60" Or csticms = "70" Or csticms = "90" Or csticms = "201" Or csticms = "202" Or csticms = "203" Or csticms = "500" Or csticms = "900" Then
                        grd1.SetRowCellValue(x, colOk, "NOK")
                    End If
                End If
            Else
                If grd1.GetRowCellDisplayText(x, colCest).Length <> 7 Then
                    If csticms = "10" Or csticms = "30" Or csticms = "60" Or csticms = "70" Or csticms = "90" Or csticms = "201" Or csticms = "202" Or csticms = "203" Or csticms = "500" Or csticms = "900" Then
                        grd1.SetRowCellValue(x, colOk, "NOK")
                    End If
                End If
            End If

            If grd1.GetRowCellDisplayText(x, colCFOP) = "" Then
                grd1.SetRowCellValue(x, colOk, "NOK")
            End If

            If grd1.GetRowCellDisplayText(x, colOrigem) = "" Then
                grd1.SetRowCellValue(x, colOk, "NOK")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Billing fields matter only when an invoice number is filled; then duplicates, net value and
    ''' original value are all required, and clearing the number removes every billing mark.
    ''' </summary>
    Private Sub ValidaCobranca()
        If txtNumFatura.Text <> "" Then
            If tbDup.Rows.Count = 0 Then
                txtValidaDup.Visible = True
            Else
                txtValidaDup.Visible = False
            End If
            If txtValLiqFatura.Text = "" Then
                clsFuncoes.CampoInvalido(txtValLiqFatura, True)
            Else
                clsFuncoes.CampoInvalido(txtValLiqFatura, False)
            End If
            If txtValOrigFatura.Text = "" Then
                clsFuncoes.CampoInvalido(txtValOrigFatura, True)
            Else
                clsFuncoes.CampoInvalido(txtValOrigFatura, False)
            End If
        Else
            clsFuncoes.CampoInvalido(txtValLiqFatura, False)
            clsFuncoes.CampoInvalido(txtValOrigFatura, False)
            txtValidaDup.Visible = False
        End If
    End Sub

    Private Sub txtNumFatura_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumFatura.Leave
        ValidaCobranca()
    End Sub

    ''' <summary>
    ''' Same rule as ValidaCobranca, limited to the original value, so leaving the field updates
    ''' only its own mark.
    ''' </summary>
    Private Sub txtValOrigFatura_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValOrigFatura.Leave
        If txtNumFatura.Text <> "" Then
            If txtValOrigFatura.Text = "" Then
                clsFuncoes.CampoInvalido(txtValOrigFatura, True)
            Else
                clsFuncoes.CampoInvalido(txtValOrigFatura, False)
            End If
        Else
            clsFuncoes.CampoInvalido(txtValOrigFatura, False)
        End If
    End Sub

    ''' <summary>
    ''' Same rule as ValidaCobranca, limited to the net value.
    ''' </summary>
    Private Sub txtValLiqFatura_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValLiqFatura.Leave
        If txtNumFatura.Text <> "" Then
            If txtValLiqFatura.Text = "" Then
                clsFuncoes.CampoInvalido(txtValLiqFatura, True)
            Else
                clsFuncoes.CampoInvalido(txtValLiqFatura, False)
            End If
        Else
            clsFuncoes.CampoInvalido(txtValLiqFatura, False)
        End If
    End Sub

    Private Sub txtEndCli_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEndCli.Leave
        If txtEndCli.Text = "" Then
            clsFuncoes.CampoInvalido(txtEndCli, True)
        Else
            clsFuncoes.CampoInvalido(txtEndCli, False)
        End If
    End Sub

    Private Sub cboCidadeCli_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCidadeCli.SelectedIndexChanged
        If cboCidadeCli.Text = "" Then
            clsFuncoes.CampoInvalido(cboCidadeCli, True)
        Else
            clsFuncoes.CampoInvalido(cboCidadeCli, False)
        End If
    End Sub

    Private Sub txtNumCli_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumCli.Leave
        If txtNumCli.Text = "" Then
            clsFuncoes.CampoInvalido(txtNumCli, True)
        Else
            clsFuncoes.CampoInvalido(txtNumCli, False)
        End If
    End Sub

    Private Sub txtCodMunCli_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodMunCli.Leave
        If txtCodMunCli.Text = "" Then
            clsFuncoes.CampoInvalido(txtCodMunCli, True)
        Else
            clsFuncoes.CampoInvalido(txtCodMunCli, False)
        End If
    End Sub

    ''' <summary>
    ''' State registration is required only when the document text contains "/"; any other document
    ''' clears the mark.
    ''' </summary>
    Private Sub txtIECli_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIECli.Leave
        If txtCPF.Text.Contains("/") Then
            If txtIECli.Text = "" Then
                clsFuncoes.CampoInvalido(txtIECli, True)
            Else
                clsFuncoes.CampoInvalido(txtIECli, False)
            End If
        Else
            clsFuncoes.CampoInvalido(txtIECli, False)
        End If
    End Sub

    Private Sub txtBairroCli_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBairroCli.Leave
        If txtBairroCli.Text = "" Then
            clsFuncoes.CampoInvalido(txtBairroCli, True)
        Else
            clsFuncoes.CampoInvalido(txtBairroCli, False)
        End If
    End Sub

    ''' <summary>
    ''' Returns False after a message once 6 or more notes fall in the current calendar month, else
    ''' True. The local count runs first and returns without trying the online query; errors in the
    ''' online query are swallowed and give True.
    ''' </summary>
    Private Shared Function VerificarQtdNotas(ByVal parCNPJ As String) As Boolean
        Dim tb As DataTable
        Dim FinalMes As String
        Dim PeriodoFinal As Date
        Dim PeriodoInicio As Date
        Dim DataFilter As String

        ' Month end is the first day of next month minus one day, so month lengths and leap years
        ' come from the date functions.
        FinalMes = DateAdd("m", 1, DateSerial(Year(Date.Today), Month(Date.Today), 1))
        FinalMes = DateAdd("d", -1, FinalMes)

        PeriodoInicio = "01/" & Month(Date.Today) & "/" & Year(Date.Today)
        PeriodoFinal = FinalMes

        ' The upper bound is the day after month end, inclusive, so a note dated the last day with
        ' a time of day still falls inside the range.
        DataFilter = String.Format("TotalNfe.DEmi >= #{0:M/dd/yyyy}# AND TotalNfe.DEmi <= #{1:M/dd/yyyy}#", PeriodoInicio, PeriodoFinal.AddDays(1))

        ' Notes whose TipoAmb is '2' are left out of the count.
        tb = clsFuncoes.CarregarDataTable("SELECT Count(Codigo) as Qtd FROM TotalNFe where " & DataFilter & " and TipoAmb <> '2'")
        If tb.Rows.Count > 0 Then
            If tb.Rows(0).Item("Qtd").ToString <> "" Then
                If CInt(tb.Rows(0).Item("Qtd").ToString) >= 6 Then
                    MsgBox("quantidade máxima de notas emitidas por mês foi atingida!", MsgBoxStyle.Information)
                    Return False
                End If
            End If
        End If
        Try
            DataFilter = String.Format("Data >= '{0:dd/MM/yyyy}' AND Data <= '{1:dd/MM/yyyy}'", PeriodoInicio, PeriodoFinal.AddDays(1))
            ' Single quotes in the CNPJ are doubled before the value is placed in the SQL text,
            ' and rows with status '2 - Homologação' are not counted.
            tb = clsFuncoes.DataTableOnline("Select Count(Codigo) as Qtd from NFeEmitidas where CNPJ ='" & Replace(parCNPJ, "'", "''") & "' and " & DataFilter & " and Status <> '2 - Homologação'")
            If tb.Rows.Count > 0 Then
                If tb.Rows(0).Item("Qtd").ToString <> "" Then
                    If CInt(tb.Rows(0).Item("Qtd").ToString) >= 6 Then
                        MsgBox("quantidade máxima de notas emitidas por mês foi atingida!", MsgBoxStyle.Information)
                        Return False
                    End If
                End If
            End If
        Catch ex As Exception

        End Try

        Return True
    End Function


    Private Sub btnCadCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCadCli.Click
        ' Index 0 looks up a customer and index 1 a supplier; any other index does nothing.
        Select Case rdgDestinatario.SelectedIndex
            Case 0
                TrazCliente("VENDA")

            Case 1
                TrazFornecedor("NFEForCad")

        End Select
    End Sub

    Private Sub btnCadProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCadProd.Click
        frmCadProduto.Tag = "VENDA"
        ' -1 marks that no product was chosen; if it is still -1 after the dialog closes, nothing
        ' is inserted.
        CodigoDoProduto = -1
        frmCadProduto.ShowDialog()

        If CodigoDoProduto = -1 Then Exit Sub

        InserirProduto(True, "")

    End Sub

    Private Sub btnCadTransp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCadTransp.Click
        TrazTransportador("NFETransCad")

    End Sub

    Private Sub btnCadInf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCadInf.Click
        ' Additional data needs an emitter, so a non-positive CodEmitente stops before the dialog
        ' opens.
        If CodEmitente <= 0 Then
            MsgBox("Nenhum emitente cadastrado!", MsgBoxStyle.Information)
            Exit Sub
        End If
        frmDadosAdicionais.ShowDialog()
    End Sub

    Private Sub XtraTabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XtraTabControl1.Click
        Dim MaxnumDupl As Integer
        Select Case XtraTabControl1.SelectedTabPageIndex
            Case 6 'aba 7 = pagamento (a aba inicia no indice 0)
                ' For every payment indicator but index 0, empty billing fields are filled: the
                ' invoice number from the note number and both values from the note total.
                If cboIndPag.SelectedIndex <> 0 Then
                    If txtNumFatura.Text = "" Then
                        ' Assigning through an Integer drops leading zeros, so "000123" becomes
                        ' "123", and non-numeric text throws here.
                        MaxnumDupl = txtNumNF.Text
                        txtNumFatura.Text = MaxnumDupl
                    End If
                    If txtValOrigFatura.Text = "" Then
                        txtValOrigFatura.Text = txtTotal.Text
                    End If
                    If txtValLiqFatura.Text = "" Then
                        txtValLiqFatura.Text = txtTotal.Text
                    End If
                End If
        End Select
    End Sub

#End Region

End Class
