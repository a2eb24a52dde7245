' Handles three parts of the invoice-entry form: looking up a product to add as an item, recording
' referenced documents, and enabling the transport fields for the chosen freight mode. A product
' is found either from the code typed in txtCodPro or from a key that the picker dialog leaves in
' CodigoDoProduto, and both routes end in InserirProduto. InserirProduto fills the item text boxes
' and the form-level strCodigoInterno, strCodigoBarra and strUnidadeMedida fields that later item
' handling reads. Referenced documents are checked according to the type chosen in cboTipoRef,
' appended to tbRef, and then ValidaRef runs. The freight-mode combo resets and clears the carrier
' and volume section before enabling it again for the first three modes.
Imports RenleTor.Nota
Imports DevExpress.XtraEditors
Imports System.Web.Services.Protocols
Imports RenleTor.Exportacao
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Printing

Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Makes user text fit inside a single-quoted SQL literal by doubling each apostrophe, so
    ''' "D'AGUA" becomes "D''AGUA". Nothing becomes an empty string, which matches no code in the
    ''' lookups below.
    ''' </summary>
    Private Function TextoSql(ByVal parTexto As String) As String
        If parTexto Is Nothing Then Return ""
        Return parTexto.Replace("'", "''")
    End Function

    ''' <summary>
    ''' With parPesquisaPorNome False the typed code is matched against the product table; with True
    ''' the key in CodigoDoProduto from the picker is used. NanoSegmento picks the schema: "0" keys
    ''' on CodigoAut and filters by TipoDoProduto(), while "1" keys on Codigo and excludes CONSUMO
    ''' and SERVIÇO types. parTamanho is not read here.
    ''' </summary>
    Private Sub InserirProduto(ByVal parPesquisaPorNome As Boolean, Optional ByVal parTamanho As String = "")
        Dim dtProduto As DataTable
        Dim strBarCodeScaner As String
        Dim dtCodBarra As DataTable
        Dim strBarCodeScanerSomado As String

        If parPesquisaPorNome = False Then

            ' A blank code field returns before any query runs, so the item fields keep their
            ' current contents.
            If txtCodPro.Text.Trim = "" Then Exit Sub

            Select Case NanoSegmento
                Case "0"

                    ' For this company name one query matches CodigoPeca or CodigoBarra, with no
                    ' CodConfig or product-type filter.
                    If (NomeEmpresa.Contains(EmpresaBeltetor)) Then
                        dtProduto = CarregarDataTable("Select CodigoAut as Codigo, Nome, UnidadeMedida, ValorCusto, Valor, CodigoPeca as CodigoInterno, 0 as Desconto, CodigoBarra from Produto where CodigoPeca ='" & TextoSql(txtCodPro.Text.Trim) & "' or CodigoBarra ='" & TextoSql(txtCodPro.Text.Trim) & "'")

                    Else

                        ' When stock is not summed across configurations, every query is limited
                        ' to the current CodConfig. The summed branch below runs the same steps
                        ' without that filter.
                        If EstoqueSomado = False Then
                            strBarCodeScaner = "CodigoPeca"

                            ' For ZETAMAR, a product that has a non-empty bar code returns
                            ' CodigoBarra as its CodigoInterno. That bar code is what ends up
                            ' displayed in txtCodPro.
                            If NomeEmpresa.Contains("ZETAMAR") Then

                                dtCodBarra = CarregarDataTable("SELECT CodigoBarra FROM Produto where CodConfig = " & CodConfig & " and CodigoPeca ='" & TextoSql(txtCodPro.Text.Trim) & "'")

                                ' The typed text is first tried as a part code, then as a bar
                                ' code, so a scanner value and a keyed part code both resolve.
                                If dtCodBarra.Rows.Count = 0 Then
                                    dtCodBarra = CarregarDataTable("SELECT CodigoBarra FROM Produto where CodConfig = " & CodConfig & " and CodigoBarra ='" & TextoSql(txtCodPro.Text.Trim) & "'")
                                End If

                                If dtCodBarra.Rows.Count > 0 Then

                                    If dtCodBarra.Rows(0).Item("CodigoBarra").ToString <> "" Then
                                        strBarCodeScaner = "CodigoBarra"
                                    End If

                                End If

                            End If

                            ' strBarCodeScaner is built into the column list and not into the
                            ' filter, so it only changes which code comes back as CodigoInterno.
                            ' The CodigoPeca match is tried first.
                            dtProduto = CarregarDataTable("Select CodigoAut as Codigo, Nome, UnidadeMedida, ValorCusto, Valor, " & strBarCodeScaner & " as CodigoInterno, 0 as Desconto, CodigoBarra from Produto where CodConfig = " & CodConfig & " and Produto.TipoProduto = '" & TipoDoProduto() & "' and CodigoPeca ='" & TextoSql(txtCodPro.Text.Trim) & "'")

                            ' Falls back to a bar-code match only when the part-code query returns
                            ' no rows.
                            If dtProduto.Rows.Count = 0 Then
                                dtProduto = CarregarDataTable("Select CodigoAut as Codigo, Nome, UnidadeMedida, ValorCusto, Valor, " & strBarCodeScaner & " as CodigoInterno, 0 as Desconto, CodigoBarra from Produto where CodConfig = " & CodConfig & " and Produto.TipoProduto = '" & TipoDoProduto() & "' and CodigoBarra ='" & TextoSql(txtCodPro.Text.Trim) & "'")

                            End If

                        Else
                            strBarCodeScanerSomado = "CodigoPeca"

                            If NomeEmpresa.Contains("ZETAMAR") Then

                                dtCodBarra = CarregarDataTable("SELECT CodigoBarra FROM Produto where CodigoPeca ='" & TextoSql(txtCodPro.Text.Trim) & "'")

                                If dtCodBarra.Rows.Count = 0 Then
                                    dtCodBarra = CarregarDataTable("SELECT CodigoBarra FROM Produto where CodigoBarra ='" & TextoSql(txtCodPro.Text.Trim) & "'")

                                End If

                                If dtCodBarra.Rows.Count > 0 Then

                                    If dtCodBarra.Rows(0).Item("CodigoBarra").ToString <> "" Then
                                        strBarCodeScanerSomado = "CodigoBarra"
                                    End If

                                End If

                            End If

                            dtProduto = CarregarDataTable("Select CodigoAut as Codigo, Nome, UnidadeMedida, ValorCusto, Valor, " & strBarCodeScanerSomado & " as CodigoInterno, 0 as Desconto, CodigoBarra from Produto where CodigoPeca ='" & TextoSql(txtCodPro.Text.Trim) & "'and Produto.TipoProduto = '" & TipoDoProduto() & "'")

                            If dtProduto.Rows.Count = 0 Then
                                dtProduto = CarregarDataTable("Select CodigoAut as Codigo, Nome, UnidadeMedida, ValorCusto, Valor, " & strBarCodeScanerSomado & " as CodigoInterno, 0 as Desconto, CodigoBarra from Produto where CodigoBarra ='" & TextoSql(txtCodPro.Text.Trim) & "'and Produto.TipoProduto = '" & TipoDoProduto() & "'")

                            End If

                        End If

                    End If

                ' In this schema the displayed code defaults to CodigoInterno, and one query
                ' matches either the internal code or the bar code.
                Case "1"

                    strBarCodeScaner = "CodigoInterno"

                    If NomeEmpresa.Contains("ZETAMAR") Then

                        dtCodBarra = CarregarDataTable("SELECT CodigoBarra FROM Produto where Produto.Tipo <> 'CONSUMO' and Produto.Tipo <> 'SERVIÇO' and CodigoInterno ='" & TextoSql(txtCodPro.Text.Trim) & "' or CodigoBarra ='" & TextoSql(txtCodPro.Text.Trim) & "'")

                        If dtCodBarra.Rows.Count > 0 Then

                            If dtCodBarra.Rows(0).Item("CodigoBarra").ToString <> "" Then
                                strBarCodeScaner = "CodigoBarra"
                            End If

                        End If

                    End If

                    ' The OR is in parentheses, so the CONSUMO and SERVIÇO exclusions apply to
                    ' both code matches.
                    dtProduto = CarregarDataTable("Select Codigo, Nome, UnidadeMedida, ValorCusto, Valor, Desconto, " & strBarCodeScaner & " as CodigoInterno, CodigoBarra from Produto where Produto.Tipo <> 'CONSUMO' and Produto.Tipo <> 'SERVIÇO' and (CodigoInterno ='" & TextoSql(txtCodPro.Text.Trim) & "' or CodigoBarra ='" & TextoSql(txtCodPro.Text.Trim) & "')")

            End Select

        Else

            Select Case NanoSegmento

                Case "0"

                    ' Picker route: the product is fetched by its CodigoAut key from
                    ' CodigoDoProduto, so no text fallback is needed.
                    If (NomeEmpresa.Contains(EmpresaBeltetor)) Then
                        dtProduto = CarregarDataTable("Select CodigoAut as Codigo, Nome, UnidadeMedida, ValorCusto, Valor, CodigoPeca as CodigoInterno, 0 as Desconto, CodigoBarra from Produto where CodigoAut=" & CodigoDoProduto)

                    Else
                        strBarCodeScaner = "CodigoPeca"

                        If NomeEmpresa.Contains("ZETAMAR") Then

                            ' Same ZETAMAR rule as the typed route: a stored bar code replaces
                            ' CodigoPeca as the code returned.
                            dtCodBarra = CarregarDataTable("SELECT CodigoBarra FROM Produto where CodigoAut=" & CodigoDoProduto)

                            If dtCodBarra.Rows.Count > 0 Then

                                If dtCodBarra.Rows(0).Item("CodigoBarra").ToString <> "" Then
                                    strBarCodeScaner = "CodigoBarra"
                                End If

                            End If

                        End If

                        dtProduto = CarregarDataTable("Select CodigoAut as Codigo, Nome, UnidadeMedida, ValorCusto, Valor, " & strBarCodeScaner & " as CodigoInterno, 0 as Desconto, CodigoBarra from Produto where CodigoAut=" & CodigoDoProduto & " and Produto.TipoProduto = '" & TipoDoProduto() & "'")

                    End If

                Case "1"
                    strBarCodeScaner = "CodigoInterno"

                    If NomeEmpresa.Contains("ZETAMAR") Then

                        ' In schema "1" the picker key is matched against Codigo rather than
                        ' CodigoAut.
                        dtCodBarra = CarregarDataTable("SELECT CodigoBarra FROM Produto where Codigo=" & CodigoDoProduto)

                        If dtCodBarra.Rows.Count > 0 Then

                            If dtCodBarra.Rows(0).Item("CodigoBarra").ToString <> "" Then
                                strBarCodeScaner = "CodigoBarra"
                            End If

                        End If

                    End If

                    dtProduto = CarregarDataTable("Select Codigo, Nome, UnidadeMedida, ValorCusto, Valor, Desconto, " & strBarCodeScaner & " as CodigoInterno, CodigoBarra from Produto where Produto.Tipo <> 'CONSUMO' and Produto.Tipo <> 'SERVIÇO' and Codigo=" & CodigoDoProduto)

            End Select

        End If

        ' Only the first row is used when a code matches more than one product.
        If dtProduto.Rows.Count > 0 Then

            Dim dblPercDesconto As Double
            Dim Desconto As Double

            ' Replaces what the user typed with the code column chosen above, for example the bar
            ' code after a part-code search for ZETAMAR.
            txtCodPro.Text = dtProduto.Rows(0).Item("CodigoInterno") 'Codigo do produto definido pelo Usuario Nesta posição

            With dtProduto.Rows(0)

                ' Column 0 is the numeric key (CodigoAut or Codigo, aliased Codigo) and is kept in
                ' the Tag. The visible text holds the user-facing code instead.
                txtCodPro.Tag = CInt(.Item(0).ToString)


                txtNomePro.Text = .Item(1).ToString

                ' Column 4 is Valor, the sale price. It is shown with two decimals.
                Dim Valor As Double = CDbl(.Item(4))
                txtValor.Text = Valor.ToString("0.00")


                strCodigoInterno = .Item("CodigoInterno").ToString
                strCodigoBarra = .Item("CodigoBarra").ToString
                strUnidadeMedida = .Item("UnidadeMedida").ToString

                ' The price is read back from the formatted text, so the discount starts from the
                ' value rounded to two places.
                Valor = CDbl(txtValor.Text.Trim)

                Dim boolDescontoAplicado As Boolean = False


                ' A discount applies only when the Desconto text is not empty and is not one of
                ' the zero spellings listed. Example: Valor 50.00 with Desconto 10 gives 50 / 100
                ' * 10 = 5, so the price becomes 45.00.
                If dtProduto.Rows(0).Item("Desconto").ToString <> "" And dtProduto.Rows(0).Item("Desconto").ToString <> "0" And dtProduto.Rows(0).Item("Desconto").ToString <> "0,000" And dtProduto.Rows(0).Item("Desconto").ToString <> "0,00" Then
                    dblPercDesconto = CDbl(dtProduto.Rows(0).Item("Desconto").ToString)
                    Desconto = Valor / 100 * dblPercDesconto
                    Valor = Valor - Desconto

                    txtValor.Text = Valor.ToString("0.00")

                    boolDescontoAplicado = True

                End If


                ' Focus moves to the quantity box so the operator can type the amount straight
                ' after the lookup.
                txtQtd.Focus()


            End With
        Else

            ' When nothing matches, all item fields are cleared and the name shows INEXISTENTE.
            ' The shared code, bar-code, unit and CEST fields are emptied so no earlier product's
            ' data is reused.
            txtCodPro.ResetText()
            txtQtd.ResetText()
            txtNomePro.ResetText()
            txtValor.ResetText()
            txtNomePro.Text = "INEXISTENTE"

            strCodigoInterno = ""
            strCodigoBarra = ""
            strUnidadeMedida = ""
            strCest = ""


        End If

    End Sub
    Private Sub txtCodPro_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtCodPro.ButtonClick

        Dim frmProduto As New frmProduto
        frmProduto.Tag = "VENDA"
        ' -1 is the "nothing chosen" marker. If CodigoDoProduto still holds it after the modal
        ' dialog closes, no lookup is made.
        CodigoDoProduto = -1
        frmProduto.ShowDialog()

        If CodigoDoProduto = -1 Then Exit Sub

        InserirProduto(True)
    End Sub

    Private Sub txtCodPro_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodPro.KeyDown

        If e.KeyCode = Keys.F10 Then

            ' F10 opens the same picker as the field's button, with the same -1 marker check.
            Dim frmProduto As New frmProduto
            frmProduto.Tag = "VENDA"
            CodigoDoProduto = -1
            frmProduto.ShowDialog()

            If CodigoDoProduto = -1 Then Exit Sub

            InserirProduto(True)

        End If
    End Sub
    ''' <summary>
    ''' Deletes the focused item only after confirmation. The discount fields are cleared and
    ''' Calcular runs even when the user answers No.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If grd1.RowCount = 0 Then Exit Sub

        If MsgBox("Deseja realmente excluir este item?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            grd1.DeleteRow(grd1.FocusedRowHandle)
        End If
        txtDesconto.Text = ""
        txtValorDesconto.Text = ""

        Calcular()


    End Sub
    ''' <summary>
    ''' Index 0 of cboTipoRef is skipped by subtracting one, so 1 is NFe, 2 is NF, 3 is ECF and 4 is
    ''' NFCe. Index 0 itself gives -1, which matches no case, so only the cboTipoRef check applies
    ''' before the row is added.
    ''' </summary>
    Private Sub btnAddRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRef.Click
        If Validar(cboTipoRef) = False Then Return

        Select Case cboTipoRef.SelectedIndex - 1

            Case 0, 3 'NFE / NFCE

                If Validar(txtChaveRef) = False Then Exit Sub
                ' validachavenfe returning "NOK" rejects the key, and the field is cleared and
                ' focused for re-entry.
                If validachavenfe(txtChaveRef.Text, True) = "NOK" Then
                    MsgBox("Chave invalida!", MsgBoxStyle.Information)
                    txtChaveRef.ResetText()
                    txtChaveRef.Focus()
                    Exit Sub
                End If
                ' "__/__" is the empty mask placeholder. It is stored as an empty string for types
                ' that use no month and year.
                If txtMesAnoRef.Text = "__/__" Then txtMesAnoRef.Text = ""

            Case 1 'NF

                If Validar(txtSerieRef) = False Then Exit Sub
                If Validar(txtNumRef) = False Then Exit Sub
                If Validar(cboUFRef) = False Then Exit Sub
                If Validar(txtCNPJRef) = False Then Exit Sub
                If Validar(txtMesAnoRef) = False Then Exit Sub

                ' An untouched mask is cleared so that Validar sees the field as empty.
                If txtMesAnoRef.Text = "__/__" Then

                    txtMesAnoRef.Text = ""

                    If Validar(txtMesAnoRef) = False Then Exit Sub

                Else

                    ' Separators and placeholders are removed before checking. "13/24" becomes
                    ' "1324" and month 13 is rejected, while a partly filled "1_/2_" leaves "12",
                    ' whose length of 2 is rejected.
                    Dim strzDataMesAno As String = txtMesAnoRef.Text.Replace("/", "").Replace("_", "")
                    Dim intMes As Integer

                    If strzDataMesAno.Length = 4 Then

                        intMes = CInt(strzDataMesAno.Substring(0, 2))

                        If intMes > 12 Then
                            MsgBox("Mes e Ano está com formato incorreto!", MsgBoxStyle.Information)
                            txtMesAnoRef.Text = "__/__"
                            txtMesAnoRef.Focus()
                            Exit Sub

                        End If


                    Else
                        MsgBox("Mes e Ano está com formato incorreto!", MsgBoxStyle.Information)
                        txtMesAnoRef.Text = "__/__"
                        txtMesAnoRef.Focus()
                        Exit Sub

                    End If


                End If

            Case 2 'ECF

                If Validar(txtModeloRef) = False Then Exit Sub
                If Validar(txtNumECF) = False Then Exit Sub
                If Validar(txtNumCOO) = False Then Exit Sub
                If txtMesAnoRef.Text = "__/__" Then txtMesAnoRef.Text = ""

        End Select


        ' Every reference column is copied from its control whatever the type, so fields for other
        ' types carry whatever text they currently hold.
        With tbRef.Rows
            .Add()

            .Item(.Count - 1)("Tipo") = cboTipoRef.Text
            .Item(.Count - 1)("Chave") = txtChaveRef.Text
            .Item(.Count - 1)("Serie") = txtSerieRef.Text
            .Item(.Count - 1)("Numero") = txtNumRef.Text
            .Item(.Count - 1)("UF") = cboUFRef.Text
            .Item(.Count - 1)("Modelo") = txtModeloRef.Text
            .Item(.Count - 1)("CNPJ") = txtCNPJRef.Text
            .Item(.Count - 1)("Emissao") = txtMesAnoRef.Text
            .Item(.Count - 1)("NumECF") = txtNumECF.Text
            .Item(.Count - 1)("NumCOO") = txtNumCOO.Text

        End With

        ' ValidaRef runs after every add and every delete so the reference state follows the grid.
        ValidaRef()

    End Sub

    ''' <summary>
    ''' Changing the type clears the reference fields and disables them, and then enables only those
    ''' the chosen type needs. txtNumECF and txtNumCOO are disabled here but keep their text.
    ''' </summary>
    Private Sub cboTipoRef_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoRef.SelectedIndexChanged
        txtChaveRef.ResetText()
        txtSerieRef.ResetText()
        txtNumRef.ResetText()
        txtModeloRef.SelectedIndex = -1
        txtCNPJRef.ResetText()
        txtMesAnoRef.ResetText()
        cboUFRef.SelectedIndex = -1

        txtChaveRef.Enabled = False
        txtSerieRef.Enabled = False
        txtNumRef.Enabled = False
        cboUFRef.Enabled = False
        txtCNPJRef.Enabled = False
        txtMesAnoRef.Enabled = False
        txtNumECF.Enabled = False
        txtNumCOO.Enabled = False

        Select Case cboTipoRef.SelectedIndex - 1

            Case 0, 3 'NFE / NFCE
                txtModeloRef.Enabled = False
                txtChaveRef.Enabled = True
                txtSerieRef.Enabled = False
                txtNumRef.Enabled = False
                cboUFRef.Enabled = False
                txtCNPJRef.Enabled = False
                txtMesAnoRef.Enabled = False
                ' NFe and NFCe need only the access key, so the month-and-year mask is turned off.
                txtMesAnoRef.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None

            Case 1 'NF
                txtModeloRef.Enabled = False
                txtChaveRef.Enabled = False
                txtSerieRef.Enabled = True
                txtNumRef.Enabled = True
                cboUFRef.Enabled = True
                txtCNPJRef.Enabled = True
                txtMesAnoRef.Enabled = True
                ' NF gets defaults of UF "SP" and model "01", and a 99/99 mask for the month and
                ' year that btnAddRef_Click checks.
                cboUFRef.Text = "SP"
                txtModeloRef.Text = "01"
                txtMesAnoRef.Properties.Mask.EditMask = "99/99"
                txtMesAnoRef.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple

            Case 2 'ECF
                ' ECF uses the model, ECF number and COO fields, and leaves the month-and-year
                ' field unmasked.
                txtModeloRef.Enabled = True
                txtNumCOO.Enabled = True
                txtNumECF.Enabled = True
                txtSerieRef.Enabled = False
                txtNumRef.Enabled = False
                cboUFRef.Enabled = False
                txtCNPJRef.Enabled = False
                txtMesAnoRef.Enabled = False
                txtChaveRef.Enabled = False
                txtMesAnoRef.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None


        End Select

    End Sub
    Private Sub btnExcluirRef_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcluirRef.Click
        If grd2.RowCount = 0 Then Exit Sub
        If MsgBox("Deseja realmente excluir este item?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            grd2.DeleteRow(grd2.FocusedRowHandle)
        End If

        ' An empty reference grid re-enables the add button.
        If grd2.RowCount = 0 Then btnAddRef.Enabled = True

        ValidaRef()

    End Sub
    Private Sub txtCNPJRef_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCNPJRef.KeyPress
        ' Non-digit keys are swallowed except backspace. FormatarDocumento then applies the CNPJ
        ' layout to the field.
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
        FormatarDocumento(txtCNPJRef, "Cnpj")
    End Sub
    Private Sub txtCNPJRef_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCNPJRef.Leave
        ' A blank CNPJ is accepted. Text that ValidaCPF rejects is cleared, and focus is kept on
        ' the field.
        If txtCNPJRef.Text.Trim = "" Then Exit Sub
        If ValidaCPF(txtCNPJRef.Text.Trim) = False Then
            txtCNPJRef.ResetText()
            txtCNPJRef.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Every change of freight mode first disables and clears all carrier and volume inputs,
    ''' removes the rows in tbVol and resets the vehicle UF to "SP". The section is enabled again
    ''' only when the form is not in CONSULTA mode and the mode index is 0, 1 or 2; any other mode
    ''' leaves it disabled and empty.
    ''' </summary>
    Private Sub cboModFrete_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboModFrete.SelectedIndexChanged
        txtNomeTrans.Enabled = False
        txtPlacaTrans.Enabled = False
        cboUFVeiculo.Enabled = False
        txtRNTC.Enabled = False
        txtQtdeVol.Enabled = False
        txtEspVol.Enabled = False
        txtMarcaVol.Enabled = False
        txtNumVol.Enabled = False
        txtPesoLiqVol.Enabled = False
        txtPesoBrutoVol.Enabled = False
        btnAddVol.Enabled = False
        btnExcluirVol.Enabled = False
        tbVol.Rows.Clear()
        btnCadTransp.Enabled = False
        LimparTransportadora()
        txtPlacaTrans.ResetText()
        cboUFVeiculo.Text = "SP"
        txtRNTC.ResetText()
        txtQtdeVol.ResetText()
        txtEspVol.ResetText()
        txtMarcaVol.ResetText()
        txtNumVol.ResetText()
        txtPesoLiqVol.ResetText()
        txtPesoBrutoVol.ResetText()

        If Me.Tag <> "CONSULTA" Then
            Select Case cboModFrete.SelectedIndex
                Case 0, 1, 2
                    txtNomeTrans.Enabled = True
                    txtPlacaTrans.Enabled = True
                    cboUFVeiculo.Enabled = True
                    txtRNTC.Enabled = True
                    txtQtdeVol.Enabled = True
                    txtEspVol.Enabled = True
                    txtMarcaVol.Enabled = True
                    txtNumVol.Enabled = True
                    txtPesoLiqVol.Enabled = True
                    txtPesoBrutoVol.Enabled = True
                    btnAddVol.Enabled = True
                    btnExcluirVol.Enabled = True
                    btnCadTransp.Enabled = True


            End Select

        End If

    End Sub

    ''' <summary>
    ''' The button on the carrier-name field calls TrazTransportador with the "NFETrans" argument.
    ''' </summary>
    Private Sub txtNomeTrans_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtNomeTrans.ButtonClick
        TrazTransportador("NFETrans")
    End Sub

End Class
