' Event handlers for the NF-e emission form: keystroke and mouse filters for text fields, panel
' and control toggling when the note type or payment indicator changes, and editing of the
' duplicate (instalment) rows in tbDup. The two discount fields are kept in step with each other
' on leave: either one is recomputed from the other against txtTotalProduto.Tag, and Calcular is
' then called. The cancellation, correction-letter and DANFE buttons all require txtCodPed to be
' filled. Cancellation and correction letters are also refused once VerificarCancelamento finds a
' recorded cancellation event for that order.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Xml
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports RenleTor.GerarDanfe
Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Lets only letters into the first three positions and only digits after them. While the text
    ''' has 0 to 2 characters the next key must be a letter, so "AB" accepts "C" and "ABC" then
    ''' accepts only digits. Backspace passes in both states.
    ''' </summary>
    Private Sub txtPlacaTrans_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPlacaTrans.KeyPress

        If txtPlacaTrans.Text.Length <= 2 Then
            If Not Char.IsLetter(e.KeyChar) And e.KeyChar <> vbBack Then
                e.Handled = True
            End If
        ElseIf txtPlacaTrans.Text.Length > 2 Then

            If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack Then
                e.Handled = True
            End If
        End If

    End Sub

    Private Sub txtPlacaTrans_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlacaTrans.Leave

        ' An empty plate is allowed, so the user can leave the field blank without being stopped.
        If txtPlacaTrans.Text = "" Then
            Exit Sub
        End If

        ' Only the length is checked here, because the KeyPress filter already controls which
        ' characters appear in each position. Focus is sent back so the user corrects the plate
        ' before going on.
        If txtPlacaTrans.Text.Length < 7 Then
            MsgBox("Formato de Placa incorreto!", MsgBoxStyle.Critical)
            txtPlacaTrans.Focus()
            Exit Sub
        End If

    End Sub

    Private Sub rdgNfe_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdgNfe.SelectedIndexChanged

        ' Clears the form before the controls are reconfigured, so nothing entered under the
        ' previous note type carries over.
        Limpar()

        Select Case rdgNfe.SelectedIndex

            ' Type 0 always shows the order lookup and both panels; only the caption changes with
            ' NanoSegmento.
            Case 0

                txtNomeCli.Enabled = True
                lblCodPed.Visible = True
                txtCodPed.Visible = True
                btnConsulta.Visible = True
                rdgDestinatario.Enabled = True

                Panel2.Visible = True
                Panel1.Visible = True


                If modFuncoes.NanoSegmento = "1" Then
                    lblCodPed.Text = "Nº Venda"
                End If

            Case 1

                ' For type 1 the order lookup and both panels are shown only when NanoSegmento
                ' is not "0"; otherwise they are hidden as in type 2.
                If modFuncoes.NanoSegmento = "0" Then

                    txtNomeCli.Enabled = True
                    lblCodPed.Visible = False
                    txtCodPed.Visible = False
                    btnConsulta.Visible = False
                    rdgDestinatario.Enabled = True

                    Panel2.Visible = False
                    Panel1.Visible = False

                Else

                    txtNomeCli.Enabled = True
                    lblCodPed.Visible = True
                    txtCodPed.Visible = True
                    btnConsulta.Visible = True
                    rdgDestinatario.Enabled = True

                    Panel2.Visible = True
                    Panel1.Visible = True

                    lblCodPed.Text = "Nº Pedido"
                End If

            ' Type 2 hides the order lookup and both panels, so the note is filled in by hand.
            Case 2

                txtNomeCli.Enabled = True
                lblCodPed.Visible = False
                txtCodPed.Visible = False
                btnConsulta.Visible = False
                rdgDestinatario.Enabled = True

                Panel2.Visible = False
                Panel1.Visible = False

        End Select

    End Sub

    Private Sub rdgDestinatario_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdgDestinatario.SelectedIndexChanged

        ' Changing the recipient kind discards whatever recipient data was already entered.
        LimparDestinatario()

    End Sub

    Private Sub txtCodPro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodPro.KeyPress

        ' Blocks the single quote and the pipe character in the product code. The backspace test
        ' has no effect, since a quote is never a backspace.
        If (e.KeyChar <> vbBack) And (e.KeyChar = "'") Then e.Handled = True
        If e.KeyChar = "|" Then e.Handled = True

    End Sub

    Private Sub memJustCont_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles memJustCont.KeyDown

        ' Enter and Ctrl+V are suppressed, so the justification stays on one line and can only be
        ' typed, not pasted. The right-click handler below only shows a message when the right
        ' button is pressed.
        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
        End If
        If e.Control AndAlso e.KeyCode = Keys.V Then
            e.SuppressKeyPress = True
        End If


    End Sub

    Private Sub memJustCont_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles memJustCont.MouseDown

        Select Case e.Button
            Case Windows.Forms.MouseButtons.Right
                MessageBox.Show(Me, "Botão direito não permitido")

        End Select

    End Sub

    Private Sub btnAddDup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddDup.Click

        ' The date is passed through clsFuncoes.Data before the row is built, and the instalment
        ' value must pass clsFuncoes.Validar or nothing is added.
        dtDataDup.Text = clsFuncoes.Data(dtDataDup.Text)

        If clsFuncoes.Validar(txtValDuplicata) = False Then Exit Sub

        ' Rows.Add() with no values appends a blank row, and the columns are then set on the last
        ' row through Count - 1.
        With tbDup.Rows
            .Add()
            .Item(.Count - 1)("Numero") = txtNumDuplicata.Text
            .Item(.Count - 1)("Data") = dtDataDup.Text
            .Item(.Count - 1)("Valor") = txtValDuplicata.Text
        End With

        ' The three entry fields are cleared and focus returns to the number field, ready for the
        ' next instalment.
        txtNumDuplicata.ResetText()
        dtDataDup.ResetText()
        txtValDuplicata.ResetText()
        txtNumDuplicata.Focus()

    End Sub

    Private Sub btnExcluirDup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcluirDup.Click

        ' Does nothing on an empty grid. Otherwise it deletes only the focused row, and only after
        ' the user confirms.
        If grd4.RowCount <= 0 Then
            Exit Sub
        End If

        If MsgBox("Deseja realmente excluir este item?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            grd4.DeleteRow(grd4.FocusedRowHandle)
        End If

    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged

        Select Case XtraTabControl1.SelectedTabPageIndex

            ' Tab index 6 holds the invoice and duplicate fields. They stay editable only when a
            ' payment indicator past the first item is selected, so index 0 and no selection (-1)
            ' both disable them. When the form's Tag is "CONSULTA" the enabled state is left as it
            ' is.
            Case 6

                If Me.Tag <> "CONSULTA" Then

                    If cboIndPag.SelectedIndex <= 0 Then
                        txtNumFatura.Enabled = False
                        txtValOrigFatura.Enabled = False
                        txtValDescFatura.Enabled = False
                        txtValLiqFatura.Enabled = False
                        txtNumDuplicata.Enabled = False
                        dtDataDup.Enabled = False
                        txtValDuplicata.Enabled = False
                        btnAddDup.Enabled = False
                        btnExcluirDup.Enabled = False
                        txtDias.Enabled = False
                        seParcela.Enabled = False

                    Else
                        txtNumFatura.Enabled = True
                        txtValOrigFatura.Enabled = True
                        txtValDescFatura.Enabled = True
                        txtValLiqFatura.Enabled = True
                        txtNumDuplicata.Enabled = True
                        dtDataDup.Enabled = True
                        txtValDuplicata.Enabled = True
                        btnAddDup.Enabled = True
                        btnExcluirDup.Enabled = True
                        txtDias.Enabled = True
                        seParcela.Enabled = True
                    End If

                End If

        End Select

    End Sub

    Private Sub memContribuinte_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles memContribuinte.KeyDown

        ' Same rule as the justification memo: no line breaks and no pasting.
        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
        End If
        If e.Control AndAlso e.KeyCode = Keys.V Then
            e.SuppressKeyPress = True
        End If

    End Sub

    Private Sub memFisco_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles memFisco.KeyDown

        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
        End If
        If e.Control AndAlso e.KeyCode = Keys.V Then
            e.SuppressKeyPress = True
        End If

    End Sub

    Private Sub memContribuinte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles memJustCont.KeyPress, memContribuinte.KeyPress, memFisco.KeyPress

        ' Shared by the three memo fields. Single quotes and pipes are rejected as they are typed.
        If (e.KeyChar <> vbBack) And (e.KeyChar = "'") Then e.Handled = True
        If e.KeyChar = "|" Then e.Handled = True

    End Sub

    Private Sub memContribuinte_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles memContribuinte.MouseDown

        Select Case e.Button
            Case Windows.Forms.MouseButtons.Right
                MessageBox.Show(Me, "Botão direito não permitido")

        End Select

    End Sub

    Private Sub memFisco_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles memFisco.MouseDown

        Select Case e.Button
            Case Windows.Forms.MouseButtons.Right
                MessageBox.Show(Me, "Botão direito não permitido")

        End Select

    End Sub

    Private Sub txtCodPro_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodPro.Leave


        ' An empty code skips the lookup and moves to quantity. Any other code is handed to
        ' InserirProduto when the field is left.
        If txtCodPro.Text.Trim = "" Then
            txtQtd.Focus()
        Else
            InserirProduto(False, "")
        End If


    End Sub

    Private Sub btnNatOpe_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNatOpe.Click

        frmCadNatOpe.ShowDialog()
        ' The list is rebuilt after the dialog closes so natures added there appear. NanoBanco
        ' "0" selects the non-Access fill.
        cboNat.Properties.Items.Clear()


        If modFuncoes.NanoBanco = "0" Then
            clsFuncoes.PreencherOrdenado("NatOpe", cboNat, 1, "Descricao")
        Else
            clsFuncoes.PreencherOrdenadoAccess("NatOpe", cboNat, 1, "Descricao")

        End If

    End Sub

    Private Sub txtChaveRef_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChaveRef.KeyPress, txtNumRef.KeyPress, txtSerieRef.KeyPress, txtNumVol.KeyPress, txtMarcaVol.KeyPress, txtEspVol.KeyPress, txtRNTC.KeyPress, txtNumDuplicata.KeyPress, txtNumFatura.KeyPress

        ' Pipes and slashes are rejected in the reference, volume, carrier and billing text fields
        ' listed in Handles.
        If e.KeyChar = "|" Then e.Handled = True
        If e.KeyChar = "/" Then e.Handled = True

    End Sub

    Private Sub txtValDescFatura_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValDescFatura.Leave

        If txtValDescFatura.Text.Trim = "" Then Exit Sub

        ' A zero discount shown as "0,00" is turned into an empty field.
        If txtValDescFatura.Text = "0,00" Then
            txtValDescFatura.Text = ""
        End If

    End Sub

    Private Sub cboIndPag_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIndPag.SelectedIndexChanged

        ' The match is on the displayed text. Choosing cash payment wipes the invoice fields and
        ' every duplicate row, so no instalments stay attached to a cash sale.
        If cboIndPag.Text.Trim = "0 - A VISTA" Then
            txtNumFatura.ResetText()
            txtValOrigFatura.ResetText()
            txtValDescFatura.ResetText()
            txtValLiqFatura.ResetText()
            txtNumDuplicata.ResetText()
            dtDataDup.ResetText()
            txtValDuplicata.ResetText()

            tbDup.Rows.Clear()

        End If

    End Sub

    Private Sub txtDesconto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtValorDesconto.KeyPress, txtDesconto.KeyPress

        ' Allows only digits, backspace and the comma decimal separator in both discount fields.
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "," Then e.Handled = True

    End Sub

    Private Sub txtDesconto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDesconto.Leave

        ' Skips the recalculation when there are no items, the total reads "0.00" or the field is
        ' empty. An input that fails clsFuncoes.Preco is reset to "0,00" before it is converted.
        If grd1.RowCount = 0 Then Exit Sub

        If txtTotal.Text = "0.00" Then Exit Sub
        If txtDesconto.Text = "" Then Exit Sub
        If clsFuncoes.Preco(txtDesconto) = False Then txtDesconto.Text = "0,00"

        Dim valorPorCento As Double = txtDesconto.Text
        txtDesconto.Text = valorPorCento.ToString("0.00")

        ' Percentage to value: the base is the Double held in txtTotalProduto.Tag. With a base of
        ' 200 and 10 entered, the result is 200 * 10.00 / 100 = 20.00, which goes into
        ' txtValorDesconto. The rounded percentage string is converted back to a number implicitly
        ' by the multiplication.
        Dim valTotProdOriginal As Double = txtTotalProduto.Tag
        Dim desc As Double = (valTotProdOriginal * valorPorCento.ToString("0.00")) / 100

        txtValorDesconto.Text = desc.ToString("0.00")

        ' Calcular then runs with both discount fields in step, and focus goes back to product
        ' entry.
        Calcular()

        txtCodPro.Focus()

    End Sub

    Private Sub txtValorDesconto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorDesconto.Leave

        If grd1.RowCount = 0 Then Exit Sub

        If txtTotal.Text = "0.00" Then Exit Sub
        If txtValorDesconto.Text = "" Then Exit Sub
        If clsFuncoes.Preco(txtValorDesconto) = False Then txtValorDesconto.Text = "0,00"

        Dim ConvDesc As Double = txtValorDesconto.Text
        txtValorDesconto.Text = ConvDesc.ToString("0.00")

        ' Value to percentage, the reverse of the handler above, using the same Tag base. A
        ' discount of 20 on a base of 200 gives 100 * 20.00 / 200 = 10.00, which is written into
        ' txtDesconto.
        Dim valTotProdOriginal As Double = txtTotalProduto.Tag
        Dim descPorCento As Double = (100 * ConvDesc.ToString("0.00")) / valTotProdOriginal

        txtDesconto.Text = descPorCento.ToString("0.00")

        Calcular()

        txtCodPro.Focus()

    End Sub

    Private Sub btnCancelamento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancelamento.ItemClick

        If txtCodPed.Text = "" Then
            MsgBox("Selecione uma nota!", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Stops here if the order already has a recorded cancellation. VerificarCancelamento shows
        ' its own message in that case.
        If VerificarCancelamento(txtCodPed.Text) = True Then
            Exit Sub
        End If

        ' The cancellation dialog is given the form's current key, order code, note number and UF
        ' before it opens modally.
        frmCancelarNFe.strChave = strChave
        frmCancelarNFe.strCodOrdem = txtCodPed.Text
        frmCancelarNFe.strNumNF = txtNumNF.Text
        frmCancelarNFe.strUF = cboUF.Text


        frmCancelarNFe.ShowDialog()

    End Sub

    Private Sub btnCce_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCce.ItemClick

        If txtCodPed.Text = "" Then
            MsgBox("Selecione uma nota!", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' A correction letter is also refused for a cancelled note. Only the order code is passed
        ' to the dialog.
        If VerificarCancelamento(txtCodPed.Text) = True Then
            Exit Sub
        End If

        frmEmissaoCce.strCodOrdem = txtCodPed.Text

        frmEmissaoCce.ShowDialog()

    End Sub

    Private Shared Function VerificarCancelamento(parCodOrdem As String) As Boolean
        Dim dt As DataTable
        Dim codOrdem As Long
        ' A code that is not a whole number returns False without querying, so the caller goes
        ' ahead. Parsing to Long also means only digits are placed in the SQL text.
        If Not Long.TryParse(parCodOrdem, codOrdem) Then Return False
        ' Looks in Cce for a 'Cancelamento' event on this order, limited to the current
        ' configuration and issuer codes.
        dt = clsFuncoes.CarregarDataTable("SELECT Codigo, Chave FROM Cce where DescEvento = 'Cancelamento' and CodOrdem = " & codOrdem.ToString() & " and CodConfig = " & modFuncoes.CodConfig & " and CodEmitente = " & modFuncoes.CodEmitente)

        If dt.Rows.Count > 0 Then
            ' This local variable is separate from the form's strChave; the function is Shared and
            ' reads only the stored row. The first matching row's key is wrapped with a fixed
            ' prefix and the suffix "01" to build the event file name shown to the user.
            Dim strChave As String = dt.Rows(0).Item("Chave").ToString

            strChave = "110111" & strChave & "01"
            MsgBox("NF-e já cancelada!" & vbCrLf & modFuncoes.PastaAutorizadas & "\Cancelamento\" & strChave & "-procEven.xml", MsgBoxStyle.Information)

            Return True
        End If
        Return False
    End Function


    Private Sub btnVisualizarDanfe_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVisualizarDanfe.ItemClick

        ' Needs a selected order, but the file path is built from the form's strChave rather than
        ' from txtCodPed.
        If txtCodPed.Text = "" Then
            MsgBox("Selecione uma nota!", MsgBoxStyle.Information)
            Exit Sub
        End If

        If modFuncoes.NanoBanco = "0" Then
            ' The DANFE is built from the authorised XML at
            ' PastaAutorizadas\<strChave>-procNfe.xml. NanoBanco picks the SQL or the Access
            ' generator.
            GerarDanfe.GerarDanfe(modFuncoes.PastaAutorizadas & "\" & strChave & "-procNfe.xml", True)
        Else
            GerarDanfe.GerarDanfeAccess(modFuncoes.PastaAutorizadas & "\" & strChave & "-procNfe.xml", True)

        End If

    End Sub

End Class
