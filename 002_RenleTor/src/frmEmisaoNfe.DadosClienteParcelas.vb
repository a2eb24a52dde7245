' Backs the recipient-data and installment tabs of the invoice emission form: it loads cities for
' the chosen state, fills the address from a postal-code lookup, edits the CPF/CNPJ field and
' saves the recipient's details to the Cliente or Fornecedor table. The record saved is chosen by
' rdgDestinatario and keyed by intCodCli or intCodFor. NanoBanco picks Atualizar or
' AtualizarAccess for the write. Installments are rebuilt into tbDup by GerarParecelas, which
' several field events call after checking that the fields it reads are filled.
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports Campos.NanoCampo
Imports System.Data
Imports System.Data.OleDb
Imports System.Security.Cryptography.X509Certificates
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Funções"

    ''' <summary>
    ''' Runs the query for the given state and appends the first column of each returned row to the
    ''' city combo. It never clears the list itself, so callers must clear it first or cities from
    ''' earlier states accumulate.
    ''' </summary>
    Private Sub CarregarComboCidade(parUF As String)
        Dim dadosCid As DataTable = clsFuncoes.CarregarDataTable("SELECT Nome FROM Cidade where UF = '" & parUF.Replace("'", "''") & "'")
        For ContC As Integer = 0 To dadosCid.Rows.Count - 1
            cboCidadeCli.Properties.Items.Add(dadosCid.Rows(ContC).ItemArray(0))
        Next
    End Sub

#End Region

#Region "Dados Cliente"

    ''' <summary>
    ''' The city list is cleared before reloading because CarregarComboCidade only appends;
    ''' SelectedIndex -1 drops any city left selected from the previous state.
    ''' </summary>
    Private Sub cboUFCli_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboUFCli.SelectedIndexChanged
        ' Carregar Combo Cidade
        cboCidadeCli.Properties.Items.Clear()
        cboCidadeCli.SelectedIndex = -1

        CarregarComboCidade(cboUFCli.Text)
    End Sub

    Private Sub btnVoltar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVoltar.ItemClick
        ' The index is read before the move. The payment check below runs against the page that is
        ' current after the move.
        Dim intTela As Integer = Me.XtraTabControl1.SelectedTabPageIndex
        Try
            Me.XtraTabControl1.SelectedTabPageIndex = intTela - 1

            ' Pagamento
            If Me.XtraTabControl1.SelectedTabPageIndex = 6 Then
                If Me.cboIndPag.SelectedIndex <> 0 Then
                    If txtNumFatura.Text = "" Then
                        ' The implicit conversion to Integer drops leading zeros, so "000123"
                        ' becomes "123". Non-numeric NF text throws into the empty Catch after the
                        ' tab has already changed, which leaves the invoice number empty.
                        Dim intNumFatur As Integer = txtNumNF.Text
                        txtNumFatura.Text = intNumFatur
                    End If
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAvancar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAvancar.ItemClick
        ' Mirror of btnVoltar_ItemClick with a forward step. Landing on page 6 with a non-first
        ' payment indicator and no invoice number copies the NF number into txtNumFatura.
        Dim intTela As Integer = Me.XtraTabControl1.SelectedTabPageIndex
        Try
            Me.XtraTabControl1.SelectedTabPageIndex = intTela + 1

            ' Pagamento
            If Me.XtraTabControl1.SelectedTabPageIndex = 6 Then
                If Me.cboIndPag.SelectedIndex <> 0 Then
                    If txtNumFatura.Text = "" Then
                        Dim intNumFatur As Integer = txtNumNF.Text
                        txtNumFatura.Text = intNumFatur
                    End If
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtCepCli_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCepCli.KeyPress
        ' Only digits and backspace reach the box.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> vbBack Then
            e.Handled = True
        End If

        ' KeyPress fires before the typed character is inserted, so the formatting works on the
        ' text as it was before this key.
        clsFuncoes.FormatarCep(Me.txtCepCli)
    End Sub

    Private Sub txtCepCli_Leave(sender As System.Object, e As System.EventArgs) Handles txtCepCli.Leave
        ' The lookup runs only when ValidarCep is set and the network reports as available. A
        ' failure while checking the network also skips the lookup.
        If ValidarCep Then
            Try
                If My.Computer.Network.IsAvailable = False Then
                    Exit Sub
                End If
            Catch ex As Exception
                Exit Sub
            End Try

            Dim dadosEndereco As Hashtable = clsFuncoes.BuscaCep(txtCepCli.Text.Trim)
            ' The second lookup is a fallback used only when the first returns Nothing.
            If dadosEndereco Is Nothing Then
                dadosEndereco = clsFuncoes.BuscaCep2(txtCepCli.Text.Trim)
            End If

            Dim xTUnico, xXBairUnico, xXMunUnico As String
            Try
                ' If both lookups returned Nothing, Count throws and the empty Catch sends focus
                ' to the state combo. An empty result also ends there, so the user fills the
                ' address by hand.
                If dadosEndereco.Count > 0 Then
                    xTUnico = dadosEndereco("tipologradouro") & " " & dadosEndereco("logradouro")
                    xXBairUnico = dadosEndereco("bairro")
                    xXMunUnico = dadosEndereco("cidade")

                    ' Single quotes in the returned text are swapped for an acute accent before
                    ' display.
                    txtEndCli.Text = xTUnico.ToUpper().Replace("'", "´")
                    txtBairroCli.Text = xXBairUnico.ToUpper().Replace("'", "´")
                    ' The state is set before the city. If this raises
                    ' cboUFCli_SelectedIndexChanged, the city list is cleared and reloaded first,
                    ' and the city text set next is not wiped.
                    cboUFCli.Text = dadosEndereco("UF")
                    cboCidadeCli.Text = xXMunUnico.ToUpper().Replace("'", "´")

                    ' Focus jumps to the house number, the one address part the lookup does not
                    ' supply.
                    txtNumCli.Focus()

                    'Busca Código do Município IBGE
                    txtCodMunCli.Text = clsFuncoes.CodigoMunicipio(cboCidadeCli.Text, cboUFCli.Text)

                    If txtCepCli.Text = "" Then
                        clsFuncoes.CampoInvalido(txtCepCli, True)
                    Else
                        clsFuncoes.CampoInvalido(txtCepCli, False)
                    End If

                    If txtEndCli.Text = "" Then
                        clsFuncoes.CampoInvalido(txtEndCli, True)
                    Else
                        clsFuncoes.CampoInvalido(txtEndCli, False)
                    End If

                    If txtBairroCli.Text = "" Then
                        clsFuncoes.CampoInvalido(txtBairroCli, True)
                    Else
                        clsFuncoes.CampoInvalido(txtBairroCli, False)
                    End If

                    If cboCidadeCli.Text = "" Then
                        clsFuncoes.CampoInvalido(cboCidadeCli, True)
                    Else
                        clsFuncoes.CampoInvalido(cboCidadeCli, False)
                    End If

                    If cboUFCli.Text = "" Then
                        clsFuncoes.CampoInvalido(cboUFCli, True)
                    Else
                        clsFuncoes.CampoInvalido(cboUFCli, False)
                    End If
                    ' The success path leaves here so the fallback focus on the state combo below
                    ' is skipped.
                    Exit Sub
                End If
            Catch ex As Exception
            End Try
            cboUFCli.Focus()
        End If 'ValidarCep
    End Sub

    Private Sub btnSalvarCli_Click(sender As System.Object, e As System.EventArgs) Handles btnSalvarCli.Click
        ' The typed CPF is kept so it can be put back if the search below does not succeed.
        Dim parCPF As String = txtCPF.Text

        If chkCPF.Checked Then
            ' When the CPF box is enabled, a False from PesquisarCliente restores the typed text
            ' and cancels the save.
            If clsFuncoes.PesquisarCliente(txtCPF) = False Then
                txtCPF.Text = parCPF
                Exit Sub
            End If
        End If

        ' Cliente
        If rdgDestinatario.SelectedIndex = 0 Then
            Dim strDoc As String = ""
            ' The client document column depends on the segment. Segment "0" uses IE when the
            ' company name contains EmpresaBeltetor, otherwise RG. Segment "1" uses RGIE.
            Select Case NanoSegmento
                Case "0"
                    If NomeEmpresa.Contains(EmpresaBeltetor) Then
                        strDoc = "IE"
                    Else
                        strDoc = "RG"
                    End If
                Case "1"
                    strDoc = "RGIE"
            End Select

            If NanoBanco = "0" Then
                ' Single quotes are doubled in most fields. Endereco and Cidade replace them with
                ' a backtick, and Bairro drops them.
                If clsFuncoes.Atualizar("UPDATE Cliente SET " & strDoc & " = '" & txtIECli.Text.Trim.Replace("'", "''") & "', CPF = '" & txtCPF.Text.Trim.Replace("'", "''") & "', Endereco = '" _
                                   & txtEndCli.Text.Trim.Replace("'", "`") & "', Telefone = '" & txtTelCli.Text.Trim.Replace("'", "''") & "', Numero = '" & txtNumCli.Text.Trim.Replace("'", "''") _
                                   & "', Bairro = '" & txtBairroCli.Text.Trim.Replace("'", "") & "', Cep = '" & txtCepCli.Text.Trim.Replace("'", "''") & "', Cidade = '" & _
                                   cboCidadeCli.Text.Trim.Replace("'", "`") & "', Estado = '" & cboUFCli.Text.Trim.Replace("'", "''") & "', CodMunicipio = '" & txtCodMunCli.Text.Replace("'", "''") _
                                   & "', CodPais = '" & txtCodPaisCli.Text.Replace("'", "''") & "', NomePais = '" & cboPaisCli.Text.Replace("'", "''") & "' where Codigo = " & intCodCli) Then
                    MsgBox("Cliente " & txtNomeCli.Text & " alterado com sucesso!", vbInformation)
                Else
                    MsgBox("Os dados não foram salvos!", vbInformation)
                End If
            Else
                ' Same statement as above, sent through AtualizarAccess when NanoBanco is not "0".
                If clsFuncoes.AtualizarAccess("UPDATE Cliente SET " & strDoc & " = '" & txtIECli.Text.Trim.Replace("'", "''") & "', CPF = '" & txtCPF.Text.Trim.Replace("'", "''") & "', Endereco = '" _
                       & txtEndCli.Text.Trim.Replace("'", "`") & "', Telefone = '" & txtTelCli.Text.Trim.Replace("'", "''") & "', Numero = '" & txtNumCli.Text.Trim.Replace("'", "''") _
                       & "', Bairro = '" & txtBairroCli.Text.Trim.Replace("'", "") & "', Cep = '" & txtCepCli.Text.Trim.Replace("'", "''") & "', Cidade = '" & _
                       cboCidadeCli.Text.Trim.Replace("'", "`") & "', Estado = '" & cboUFCli.Text.Trim.Replace("'", "''") & "', CodMunicipio = '" & txtCodMunCli.Text.Replace("'", "''") _
                       & "', CodPais = '" & txtCodPaisCli.Text.Replace("'", "''") & "', NomePais = '" & cboPaisCli.Text.Replace("'", "''") & "' where Codigo = " & intCodCli) Then
                    MsgBox("Cliente " & txtNomeCli.Text & " alterado com sucesso!", vbInformation)
                Else
                    MsgBox("Os dados não foram salvos!", vbInformation)
                End If
            End If

            ' Fornecedor
        ElseIf rdgDestinatario.SelectedIndex = 1 Then
            If NanoBanco = "0" Then
                ' Suppliers always store the document in the IE column, whatever the segment.
                If clsFuncoes.Atualizar("UPDATE Fornecedor SET IE = '" & txtIECli.Text.Trim.Replace("'", "''") & "', CPF = '" & txtCPF.Text.Trim.Replace("'", "''") & "', Endereco = '" _
                                   & txtEndCli.Text.Trim.Replace("'", "`") & "', Telefone = '" & txtTelCli.Text.Trim.Replace("'", "''") & "', Numero = '" & txtNumCli.Text.Trim.Replace("'", "''") _
                                   & "', Bairro = '" & txtBairroCli.Text.Trim.Replace("'", "") & "', Cep = '" & txtCepCli.Text.Trim.Replace("'", "''") & "', Cidade = '" & _
                                   cboCidadeCli.Text.Trim.Replace("'", "`") & "', Estado = '" & cboUFCli.Text.Trim.Replace("'", "''") & "', CodMunicipio = '" & txtCodMunCli.Text.Replace("'", "''") _
                                   & "', CodPais = '" & txtCodPaisCli.Text.Replace("'", "''") & "', NomePais = '" & cboPaisCli.Text.Replace("'", "''") & "' where Codigo = " & intCodFor) Then
                    MsgBox("Fornecedor " & txtNomeCli.Text & " alterado com sucesso!", vbInformation)
                Else
                    MsgBox("Os dados não foram salvos!", vbInformation)
                End If
            Else
                ' Access variant of the supplier update, identical text keyed by intCodFor.
                If clsFuncoes.AtualizarAccess("UPDATE Fornecedor SET IE = '" & txtIECli.Text.Trim.Replace("'", "''") & "', CPF = '" & txtCPF.Text.Trim.Replace("'", "''") & "', Endereco = '" _
                       & txtEndCli.Text.Trim.Replace("'", "`") & "', Telefone = '" & txtTelCli.Text.Trim.Replace("'", "''") & "', Numero = '" & txtNumCli.Text.Trim.Replace("'", "''") _
                       & "', Bairro = '" & txtBairroCli.Text.Trim.Replace("'", "") & "', Cep = '" & txtCepCli.Text.Trim.Replace("'", "''") & "', Cidade = '" & _
                       cboCidadeCli.Text.Trim.Replace("'", "`") & "', Estado = '" & cboUFCli.Text.Trim.Replace("'", "''") & "', CodMunicipio = '" & txtCodMunCli.Text.Replace("'", "''") _
                       & "', CodPais = '" & txtCodPaisCli.Text.Replace("'", "''") & "', NomePais = '" & cboPaisCli.Text.Replace("'", "''") & "' where Codigo = " & intCodFor) Then
                    MsgBox("Fornecedor " & txtNomeCli.Text & " alterado com sucesso!", vbInformation)
                Else
                    MsgBox("Os dados não foram salvos!", vbInformation)
                End If
            End If
        End If
    End Sub

    Private Sub rdgDocCli_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rdgDocCli.SelectedIndexChanged
        ' The text is cleared so digits formatted for the previous document type are not kept
        ' under the new one.
        txtCPF.ResetText()
        txtCPF.Focus()
    End Sub

    Private Sub txtCPF_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCPF.KeyPress
        ' Digits and backspace only, as in the postal-code box.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> vbBack Then
            e.Handled = True
        End If

        Dim parTipo As String = ""
        ' Index 0 formats as CPF and 1 as CNPJ; any other index passes an empty type to
        ' FormatarDocumento.
        Select Case rdgDocCli.SelectedIndex
            Case 0 : parTipo = "Cpf"
            Case 1 : parTipo = "Cnpj"
        End Select
        clsFuncoes.FormatarDocumento(txtCPF, parTipo)
    End Sub

    Private Sub txtCPF_Leave(sender As System.Object, e As System.EventArgs) Handles txtCPF.Leave
        If txtCPF.Text.Trim = "" Then
            clsFuncoes.CampoInvalido(txtCPF, True)
        Else
            clsFuncoes.CampoInvalido(txtCPF, False)

            ' A number that fails ValidaCPF is cleared, refocused and flagged, so the user cannot
            ' leave with it.
            If clsFuncoes.ValidaCPF(txtCPF.Text.Trim) = False Then
                txtCPF.Enabled = True
                txtCPF.ResetText()
                txtCPF.Focus()
                clsFuncoes.CampoInvalido(txtCPF, True)
            End If

            ' An all-zero masked CPF or CNPJ is cleared and flagged but, unlike the case above,
            ' focus is not forced back.
            If txtCPF.Text.Trim = "000.000.000-00" Or txtCPF.Text.Trim = "00.000.000/0000-00" Then
                txtCPF.Enabled = True
                txtCPF.ResetText()

                clsFuncoes.CampoInvalido(txtCPF, True)
            End If
        End If
    End Sub

    Private Sub chkCPF_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkCPF.CheckedChanged
        Select Case chkCPF.Checked
            Case False
                chkCPF.BackColor = Transparent
                txtCPF.Enabled = False
                ' Unchecking restores the document held in the checkbox's Tag and locks the box,
                ' discarding any edit.
                txtCPF.Text = chkCPF.Tag
            Case True
                txtCPF.Enabled = True
                chkCPF.BackColor = System.Drawing.Color.White
        End Select
    End Sub

    Private Sub seParcela_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles seParcela.EditValueChanged
        ' The required fields are checked in a fixed order: invoice number, net value, due date,
        ' then days. Only the first empty one is reported, and installments are generated only
        ' when all four are filled.
        If txtNumFatura.Text = "" Then
            MsgBox("Campo Número da Fatura é obrigatório!", vbInformation)
        Else
            If txtValLiqFatura.Text = "" Then
                MsgBox("Campo Valor líquido é obrigatório!", vbInformation)
            Else
                If dtDataDup.Text = "" Then
                    MsgBox("Campo Vencimento é obrigatório!", vbInformation)
                Else
                    If txtDias.Text = "" Then
                        MsgBox("Campo Número de dias é obrigatório!", vbInformation)
                    Else
                        GerarParecelas()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub seParcela_Enter(sender As Object, e As System.EventArgs) Handles seParcela.Enter
        ' Same checks as the value-changed handler, so entering the spinner also regenerates the
        ' installments.
        If txtNumFatura.Text = "" Then
            MsgBox("Campo Número da Fatura é obrigatório!", vbInformation)
        Else
            If txtValLiqFatura.Text = "" Then
                MsgBox("Campo Valor líquido é obrigatório!", vbInformation)
            Else
                If dtDataDup.Text = "" Then
                    MsgBox("Campo Vencimento é obrigatório!", vbInformation)
                Else
                    If txtDias.Text = "" Then
                        MsgBox("Campo Número de dias é obrigatório!", vbInformation)
                    Else
                        GerarParecelas()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub GerarParecelas()
        ' The implicit conversion uses the current culture; non-numeric text throws here, and no
        ' caller catches it.
        Dim dblVLiq As Double = txtValLiqFatura.Text.Trim
        ' Each installment is the plain quotient, e.g. 100 over 3 gives 33.333…, shown as "33.33".
        Dim dblValor As Double = dblVLiq / Convert.ToDouble(seParcela.Value)
        Dim dtData As Date = dtDataDup.DateTime

        ' Old rows are removed first, so each call rebuilds the whole schedule.
        tbDup.Rows.Clear()

        Dim sum As Double
        ' The spinner value is the installment count; 0 adds no rows and leaves sum at 0, which
        ' skips the final check.
        For i As Integer = 0 To Convert.ToInt32(seParcela.Value - 1)
            With tbDup.Rows
                .Add()
                ' Numbers are the invoice number plus a 1-based suffix: invoice 123 in three parts
                ' gives 123-1, 123-2, 123-3.
                .Item(.Count - 1)("Numero") = txtNumFatura.Text & "-" & i + 1
                .Item(.Count - 1)("Data") = Format(dtData, "dd/MM/yyyy")
                .Item(.Count - 1)("Valor") = dblValor.ToString("0.00")

                ' "30" means calendar months, so 31/01 steps to the last day of February. Any
                ' other value adds that many days, e.g. "15" moves 01/03 to 16/03.
                If txtDias.Text = "30" Then
                    dtData = dtData.AddMonths(1)
                Else
                    dtData = dtData.AddDays(txtDias.Text)
                End If

                ' The unrounded value is summed, not the two-decimal text written to the row.
                sum += dblValor
            End With
        Next

        If txtNumFatura.Text <> "" Then
            ' The grid's row count decides whether txtValidaDup is shown.
            If grd4.RowCount = 0 Then
                txtValidaDup.Visible = True
            Else
                txtValidaDup.Visible = False
            End If
        End If

        If sum > 0 Then
            ' The difference between the net value and the summed installments is compared with
            ' "0,5", which is converted using the current culture. For 100 in three parts the sum
            ' is about 100, so no message appears.
            Dim dblDevV As Double = dblVLiq - sum
            If dblDevV > "0,5" Then MsgBox("A soma das parcelas não batem com o valor da conta!", vbInformation)
        End If
    End Sub

    Private Sub txtDias_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDias.KeyPress
        ' The days field takes digits only, so GerarParecelas can pass its text to AddDays.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtDias_Leave(sender As Object, e As System.EventArgs) Handles txtDias.Leave
        ' Unlike the spinner handlers, this check skips the invoice number, so installments can be
        ' numbered with whatever txtNumFatura holds.
        If txtValLiqFatura.Text = "" Then
            MsgBox("Campo Valor líquido é obrigatório!", vbInformation)
        Else
            If dtDataDup.Text = "" Then
                MsgBox("Campo Vencimento é obrigatório!", vbInformation)
            Else
                If txtDias.Text = "" Then
                    MsgBox("Campo Número de dias é obrigatório!", vbInformation)
                Else
                    GerarParecelas()
                End If
            End If
        End If
    End Sub

    Private Sub dtDataDup_Leave(sender As Object, e As System.EventArgs) Handles dtDataDup.Leave
        ' Same checks and regeneration as txtDias_Leave, so changing the first due date rebuilds
        ' every row.
        If txtValLiqFatura.Text = "" Then
            MsgBox("Campo Valor líquido é obrigatório!", vbInformation)
        Else
            If dtDataDup.Text = "" Then
                MsgBox("Campo Vencimento é obrigatório!", vbInformation)
            Else
                If txtDias.Text = "" Then
                    MsgBox("Campo Número de dias é obrigatório!", vbInformation)
                Else
                    GerarParecelas()
                End If
            End If
        End If
    End Sub

    Private Sub txtValDup_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtValDup.KeyPress
        ' The comma is allowed as the decimal separator alongside digits and backspace.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> "," And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtValDup_Leave(sender As System.Object, e As System.EventArgs) Handles txtValDup.Leave
        ' The work is deferred to Timer2 rather than done during Leave. The Tag is set before
        ' Start so it is in place when the timer first ticks.
        Me.Timer2.Tag = "Valor"
        Me.Timer2.Start()
    End Sub

#End Region

End Class
