' Fills the carrier, volume and recipient sections of the invoice-issue form. It does this from
' records picked in lookup dialogs and from values typed into the form. Each lookup clears a
' shared code (CodigoDoFornecedor or CodigoDoCliente), opens a modal search form, and then reads
' that code once the dialog returns. It loads one row by that code and copies its columns into the
' form's fields. The recipient lookups flag each field that is empty or invalid through
' CampoInvalido. The volume buttons add rows to, or remove rows from, the tbVol table shown in
' grd3.
Imports System.Security.Permissions
Imports DevExpress.XtraGrid.Views.Base
Imports BarcodeLib
Imports System.Math
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors
Imports System.Net.Mail
Imports DevExpress.XtraBars
'' rotinas de transportador
Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the carrier fields from a supplier record chosen in a fresh frmCadFornecedor instance
    ''' tagged with parTag. A record with an empty CPF column shows a message and clears the
    ''' section. A CPF that fails ValidaCPF clears the section with no message of its own here. In
    ''' both cases the address columns are never copied.
    ''' </summary>
    Private Sub TrazTransportador(ByVal parTag As String)
        ' Cleared before the dialog opens, so a code left over from an earlier lookup cannot be
        ' read back as this selection.
        CodigoDoFornecedor = Nothing
        Dim NovoForm As New frmCadFornecedor
        NovoForm.Tag = parTag
        NovoForm.ShowDialog()

        If CodigoDoFornecedor.ToString <> "" Then
            ' The code is concatenated straight into the SQL. If no row matches, the carrier
            ' fields are left exactly as they were.
            Dim dt As DataTable = CarregarDataTable("Select Nome, CPF, IE, Endereco, Bairro, Numero, Estado, Cidade from Fornecedor where Codigo =" & CodigoDoFornecedor)
            If dt.Rows.Count > 0 Then
                txtNomeTrans.Text = dt.Rows(0)("Nome").ToString
                If dt.Rows(0)("CPF").ToString = "" Then
                    MsgBox("CPF/CNPJ não preenchido, verifique no cadastro de transportadora!", MsgBoxStyle.Information)
                    LimparTransportadora()
                    Exit Sub
                End If
                ' The document is written to the field before validation because ValidaCPF is
                ' given the field's text, not the raw column.
                txtCNPJTrans.Text = dt.Rows(0)("CPF").ToString
                If ValidaCPF(txtCNPJTrans.Text) = False Then
                    LimparTransportadora()
                    Exit Sub
                End If
                txtIETrans.Text = dt.Rows(0)("IE").ToString
                txtEndTrans.Text = dt.Rows(0)("Endereco").ToString
                txtBairroTrans.Text = dt.Rows(0)("Bairro").ToString
                txtNumTrans.Text = dt.Rows(0)("Numero").ToString
                cboUFTrans.Text = dt.Rows(0)("Estado").ToString
                cboCidadeTrans.Text = dt.Rows(0)("Cidade").ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears every carrier field. The state is put back to "SP" rather than emptied, and the city
    ''' combo loses its selection.
    ''' </summary>
    Private Sub LimparTransportadora()
        txtNomeTrans.ResetText()
        txtCNPJTrans.ResetText()
        txtIETrans.ResetText()
        txtEndTrans.ResetText()
        txtBairroTrans.ResetText()
        txtNumTrans.ResetText()
        cboUFTrans.Text = "SP"
        cboCidadeTrans.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' F10 in the carrier name box is the keyboard route into the supplier search for carriers.
    ''' </summary>
    Private Sub txtNomeTrans_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNomeTrans.KeyDown
        If e.KeyCode = Keys.F10 Then
            TrazTransportador("NFETrans")
        End If
    End Sub

    ''' <summary>
    ''' Appends one volume row to tbVol. Quantity, species and number must pass Validar, while brand
    ''' and both weights may be blank. The inputs are cleared only after the row is written, so a
    ''' failed validation keeps what the user typed.
    ''' </summary>
    Private Sub btnAddVol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddVol.Click
        If Not Validar(txtQtdeVol) Then Exit Sub
        If Not Validar(txtEspVol) Then Exit Sub
        If Not Validar(txtNumVol) Then Exit Sub

        With tbVol.Rows
            ' Rows.Add() with no arguments appends an empty row. Each column is then set on the
            ' last index, Count - 1, which is that new row.
            .Add()
            .Item(.Count - 1)("Qtde") = txtQtdeVol.Text
            .Item(.Count - 1)("Especie") = txtEspVol.Text
            .Item(.Count - 1)("Marca") = txtMarcaVol.Text
            .Item(.Count - 1)("Numero") = txtNumVol.Text
            .Item(.Count - 1)("PesoLiq") = txtPesoLiqVol.Text
            .Item(.Count - 1)("PesoBruto") = txtPesoBrutoVol.Text
        End With

        txtQtdeVol.ResetText()
        txtEspVol.ResetText()
        txtMarcaVol.ResetText()
        txtNumVol.ResetText()
        txtPesoLiqVol.ResetText()
        txtPesoBrutoVol.ResetText()
    End Sub

    Private Sub btnExcluirVol_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcluirVol.Click
        ' With an empty grid there is no focused row to delete, so the confirmation prompt is
        ' skipped.
        If grd3.RowCount = 0 Then Exit Sub

        If MsgBox("Deseja realmente excluir este item?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            ' Removes the focused row through the grid view, which also removes it from the bound
            ' volume data.
            grd3.DeleteRow(grd3.FocusedRowHandle)
        End If
    End Sub

    '''' rotinas destinatario
    Private Sub txtNomeCli_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtNomeCli.ButtonClick
        ' Index 0 of rdgDestinatario searches clients and index 1 searches suppliers. Any other
        ' index does nothing.
        Select Case rdgDestinatario.SelectedIndex
            Case 0 : TrazCliente("PESQUISA")
            Case 1 : TrazFornecedor("NFEFor")
        End Select
    End Sub

    ''' <summary>
    ''' Loads the recipient from a supplier record, using the default frmCadFornecedor instance
    ''' rather than a new one. Each required field is marked with CampoInvalido(..., True) when
    ''' empty, so the user sees which data the record lacks. If no row matches, the whole recipient
    ''' section is cleared.
    ''' </summary>
    Private Sub TrazFornecedor(ByVal parTag As String)
        CodigoDoFornecedor = Nothing
        frmCadFornecedor.Tag = parTag
        frmCadFornecedor.ShowDialog()
        If CodigoDoFornecedor.ToString <> "" Then
            Dim dt As DataTable = CarregarDataTable("SELECT Nome, CPF, IE, Endereco, Numero, Bairro, Cep, Cidade, Estado, Telefone, CodPais, NomePais, CodMunicipio, Email, Complemento " & _
                                                    "FROM Fornecedor where Codigo = " & CodigoDoFornecedor)
            If dt.Rows.Count > 0 Then
                ' intCodFor records which supplier filled the recipient. It is set only once a row
                ' is actually found.
                intCodFor = CodigoDoFornecedor
                txtNomeCli.Text = dt.Rows(0)("Nome").ToString
                ' Names longer than 60 characters keep their first 59 characters.
                If txtNomeCli.Text <> "" Then If txtNomeCli.Text.Length > 60 Then txtNomeCli.Text = txtNomeCli.Text.Substring(0, 59)

                chkCPF.Checked = False
                ' Document length chooses the type. A formatted "123.456.789-09" has 14 characters
                ' and selects index 0. "12.345.678/0001-90" has 18 characters and selects index 1.
                If dt.Rows(0)("CPF").ToString.Length <= 14 Then rdgDocCli.SelectedIndex = 0 Else rdgDocCli.SelectedIndex = 1
                Call CampoInvalido(txtCPF, False)
                txtCPF.Text = dt.Rows(0)("CPF").ToString
                txtCPF.Enabled = False
                chkCPF.Visible = True
                ' The tag keeps the document as loaded, before the checks below may clear the text
                ' box.
                chkCPF.Tag = txtCPF.Text
                chkCPF.BackColor = Color.Transparent
                ' A document that fails validation is wiped and the box is re-enabled, with chkCPF
                ' checked, so the user can type a correct one.
                If Not ValidaCPF(txtCPF.Text) Then
                    chkCPF.Checked = True
                    txtCPF.Enabled = True
                    Call CampoInvalido(txtCPF, True)
                    txtCPF.ResetText()
                End If
                ' All-zero masks are caught separately here. When ValidaCPF already failed, the
                ' text is empty by now and this check simply does not match.
                If txtCPF.Text.Trim = "000.000.000-00" Or txtCPF.Text.Trim = "00.000.000/0000-00" Then
                    chkCPF.Checked = True
                    txtCPF.Enabled = True
                    Call CampoInvalido(txtCPF, True)
                    txtCPF.ResetText()
                End If
                ' A slash appears only in the CNPJ mask, so only those recipients get the IE
                ' column. "ISENTO" selects index 1 of cboIndIEDest and any other IE selects 0. A
                ' CPF, or a document cleared above, selects index 2, and the IE is not flagged as
                ' invalid.
                If txtCPF.Text.Contains("/") Then
                    txtIECli.Text = dt.Rows(0)("IE").ToString
                    If txtIECli.Text = "" Then Call CampoInvalido(txtIECli, True) Else Call CampoInvalido(txtIECli, False)
                    If txtIECli.Text = "ISENTO" Then cboIndIEDest.SelectedIndex = 1 Else cboIndIEDest.SelectedIndex = 0
                Else
                    Call CampoInvalido(txtIECli, False)
                    cboIndIEDest.SelectedIndex = 2
                End If
                txtComplementoCli.Text = dt.Rows(0)("Complemento").ToString
                If dt.Rows(0)("Complemento").ToString <> "" Then If dt.Rows(0)("Complemento").ToString.Length > 60 Then txtComplementoCli.Text = dt.Rows(0)("Complemento").ToString.Substring(0, 59)
                ' The Else binds to the inner If. A non-empty email of up to 100 characters is
                ' copied whole, and a longer one keeps 99 characters. An empty Email column leaves
                ' txtEmailCli unchanged.
                If dt.Rows(0)("Email").ToString <> "" Then If dt.Rows(0)("Email").ToString.Length > 100 Then txtEmailCli.Text = dt.Rows(0)("Email").ToString.Substring(0, 99) Else txtEmailCli.Text = dt.Rows(0)("Email").ToString
                txtEndCli.Text = dt.Rows(0)("Endereco").ToString.Replace("'", "")
                If txtEndCli.Text = "" Then
                    Call CampoInvalido(txtEndCli, True)
                Else
                    ' The length test uses the raw column, and quotes are removed after cutting to
                    ' 59 characters. An address with quotes can therefore end up shorter than 59.
                    If dt.Rows(0)("Endereco").ToString.Length > 60 Then txtEndCli.Text = dt.Rows(0)("Endereco").ToString.Substring(0, 59).Replace("'", "")
                    Call CampoInvalido(txtEndCli, False)
                End If
                txtNumCli.Text = dt.Rows(0)("Numero").ToString
                If txtNumCli.Text = "" Then Call CampoInvalido(txtNumCli, True) Else Call CampoInvalido(txtNumCli, False)

                txtBairroCli.Text = dt.Rows(0)("Bairro").ToString.Replace("'", "")
                If txtBairroCli.Text = "" Then Call CampoInvalido(txtBairroCli, True) Else Call CampoInvalido(txtBairroCli, False)
                ' Here the empty check runs before the cut, unlike the address above. The result
                ' is the same, because a column longer than 60 is never empty.
                If dt.Rows(0)("Bairro").ToString.Length > 60 Then txtBairroCli.Text = dt.Rows(0)("Bairro").ToString.Substring(0, 59).Replace("'", "")

                txtCepCli.Text = dt.Rows(0)("Cep").ToString
                If txtCepCli.Text = "" Then Call CampoInvalido(txtCepCli, True) Else Call CampoInvalido(txtCepCli, False)

                cboUFCli.Text = dt.Rows(0)("Estado").ToString
                If cboUFCli.Text = "" Then Call CampoInvalido(cboUFCli, True) Else Call CampoInvalido(cboUFCli, False)

                ' The city list is reloaded for the chosen state before the city text is assigned.
                CarregarComboCidade(cboUFCli.Text)

                cboCidadeCli.Text = dt.Rows(0)("Cidade").ToString.Replace("'", "")
                If cboCidadeCli.Text = "" Then Call CampoInvalido(cboCidadeCli, True) Else Call CampoInvalido(cboCidadeCli, False)
                If dt.Rows(0)("Cidade").ToString.Length > 60 Then cboCidadeCli.Text = dt.Rows(0)("Cidade").ToString.Substring(0, 59).Replace("'", "")
                txtTelCli.Text = dt.Rows(0)("Telefone").ToString
                ' An empty country code or country name falls back to "1058" and "BRASIL"
                ' respectively.
                If dt.Rows(0)("CodPais").ToString = "" Then
                    txtCodPaisCli.Text = "1058"
                Else
                    txtCodPaisCli.Text = dt.Rows(0)("CodPais").ToString
                End If
                If dt.Rows(0)("NomePais").ToString = "" Then
                    cboPaisCli.Text = "BRASIL"
                Else
                    cboPaisCli.Text = dt.Rows(0)("NomePais").ToString
                End If

                txtCodMunCli.Text = dt.Rows(0)("CodMunicipio").ToString
                If txtCodMunCli.Text = "" Then Call CampoInvalido(txtCodMunCli, True) Else Call CampoInvalido(txtCodMunCli, False)
            Else
                ' No matching supplier row clears the recipient. TrazCliente, by contrast, leaves
                ' the fields untouched in that case.
                LimparDestinatario()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets the recipient fields and returns focus to the name box so another search can start.
    ''' The IE indicator, email, complement and document-type controls are not touched.
    ''' </summary>
    Private Sub LimparDestinatario()
        txtNomeCli.ResetText()
        txtCPF.ResetText()
        txtIECli.ResetText()
        txtEndCli.ResetText()
        txtNumCli.ResetText()
        txtBairroCli.ResetText()
        txtCepCli.ResetText()
        cboCidadeCli.ResetText()
        cboUFCli.ResetText()
        txtTelCli.ResetText()
        txtCodPaisCli.ResetText()
        cboPaisCli.ResetText()
        txtCodMunCli.ResetText()
        txtNomeCli.Focus()
    End Sub

    ''' <summary>
    ''' Loads the recipient from a client record chosen in frmCadClienteś default instance. It
    ''' mirrors TrazFornecedor, but the IE column varies by segment, an empty CPF still defaults the
    ''' type to index 0, and a missing municipality code is looked up and saved back.
    ''' </summary>
    Private Sub TrazCliente(ByVal parTag As String)
        CodigoDoCliente = Nothing
        frmCadCliente.Tag = parTag
        frmCadCliente.ShowDialog()

        Dim UsarCamp As String = ""
        ' NanoSegmento "0" reads the IE column when NomeEmpresa contains EmpresaBeltetor and RG
        ' otherwise, while "1" reads RGIE. Whichever column is chosen is the one later shown as
        ' the IE.
        Select Case NanoSegmento
            Case "0"
                If NomeEmpresa.Contains(EmpresaBeltetor) Then UsarCamp = "IE" Else UsarCamp = "RG"
            Case "1"
                UsarCamp = "RGIE"

        End Select

        If CodigoDoCliente.ToString <> "" Then
            ' UsarCamp goes into the column list, so the selected column name must exist in
            ' Cliente.
            Dim dt As DataTable = CarregarDataTable("SELECT Nome, CPF, " & UsarCamp & ", Endereco, Numero, Bairro, Cep, Cidade, Estado, Telefone, CodPais, NomePais, CodMunicipio, Complemento, Email " & _
                                                    "FROM Cliente where Codigo = " & CodigoDoCliente)
            If dt.Rows.Count > 0 Then
                intCodCli = CodigoDoCliente
                txtNomeCli.Text = dt.Rows(0)("Nome").ToString
                If txtNomeCli.Text <> "" Then If txtNomeCli.Text.Length > 60 Then txtNomeCli.Text = txtNomeCli.Text.Substring(0, 59)
                chkCPF.Checked = False
                ' An empty CPF keeps index 0 instead of relying on the length test, even though an
                ' empty string would also pass that test.
                If dt.Rows(0)("CPF").ToString <> "" Then
                    If dt.Rows(0)("CPF").ToString.Length <= 14 Then rdgDocCli.SelectedIndex = 0 Else rdgDocCli.SelectedIndex = 1
                Else
                    rdgDocCli.SelectedIndex = 0
                End If
                txtCPF.Text = dt.Rows(0)("CPF").ToString
                Call CampoInvalido(txtCPF, False)
                txtCPF.Enabled = False
                chkCPF.Visible = True
                chkCPF.Tag = txtCPF.Text
                chkCPF.BackColor = Color.Transparent
                If Not ValidaCPF(txtCPF.Text) Then
                    Call CampoInvalido(txtCPF, True)
                    chkCPF.Checked = True
                    txtCPF.Enabled = True
                    txtCPF.ResetText()
                End If
                If txtCPF.Text.Trim = "000.000.000-00" Or txtCPF.Text.Trim = "00.000.000/0000-00" Then
                    Call CampoInvalido(txtCPF, True)
                    chkCPF.Checked = True
                    txtCPF.Enabled = True
                    txtCPF.ResetText()
                End If
                If txtCPF.Text.Contains("/") Then
                    ' The segment-chosen column name reads the value from the row under that same
                    ' name.
                    txtIECli.Text = dt.Rows(0)(UsarCamp).ToString
                    If txtIECli.Text = "" Then Call CampoInvalido(txtIECli, True) Else Call CampoInvalido(txtIECli, False)
                    If txtIECli.Text = "ISENTO" Then cboIndIEDest.SelectedIndex = 1 Else cboIndIEDest.SelectedIndex = 0
                Else
                    Call CampoInvalido(txtIECli, False)
                    cboIndIEDest.SelectedIndex = 2
                End If
                txtComplementoCli.Text = dt.Rows(0)("Complemento").ToString
                If dt.Rows(0)("Complemento").ToString <> "" Then If dt.Rows(0)("Complemento").ToString.Length > 60 Then txtComplementoCli.Text = dt.Rows(0)("Complemento").ToString.Substring(0, 59)
                If dt.Rows(0)("Email").ToString <> "" Then If dt.Rows(0)("Email").ToString.Length > 100 Then txtEmailCli.Text = dt.Rows(0)("Email").ToString.Substring(0, 99) Else txtEmailCli.Text = dt.Rows(0)("Email").ToString
                txtEndCli.Text = dt.Rows(0)("Endereco").ToString.Replace("'", "")
                If txtEndCli.Text = "" Then
                    Call CampoInvalido(txtEndCli, True)
                Else
                    If dt.Rows(0)("Endereco").ToString.Length > 60 Then txtEndCli.Text = dt.Rows(0)("Endereco").ToString.Substring(0, 59).Replace("'", "")
                    Call CampoInvalido(txtEndCli, False)
                End If
                txtNumCli.Text = dt.Rows(0)("Numero").ToString
                If txtNumCli.Text = "" Then Call CampoInvalido(txtNumCli, True) Else Call CampoInvalido(txtNumCli, False)

                txtBairroCli.Text = dt.Rows(0)("Bairro").ToString.Replace("'", "")
                ' Unlike the supplier version, the 59-character cut happens only inside the
                ' non-empty branch.
                If txtBairroCli.Text = "" Then
                    Call CampoInvalido(txtBairroCli, True)
                Else
                    If dt.Rows(0)("Bairro").ToString.Length > 60 Then txtBairroCli.Text = dt.Rows(0)("Bairro").ToString.Substring(0, 59).Replace("'", "")
                    Call CampoInvalido(txtBairroCli, False)
                End If

                txtCepCli.Text = dt.Rows(0)("Cep").ToString
                If txtCepCli.Text = "" Then Call CampoInvalido(txtCepCli, True) Else Call CampoInvalido(txtCepCli, False)

                cboUFCli.Text = dt.Rows(0)("Estado").ToString
                If cboUFCli.Text = "" Then Call CampoInvalido(cboUFCli, True) Else Call CampoInvalido(cboUFCli, False)

                CarregarComboCidade(cboUFCli.Text)

                cboCidadeCli.Text = dt.Rows(0)("Cidade").ToString.Replace("'", "")
                If cboCidadeCli.Text = "" Then
                    Call CampoInvalido(cboCidadeCli, True)
                Else
                    If dt.Rows(0)("Cidade").ToString.Length > 60 Then cboCidadeCli.Text = dt.Rows(0)("Cidade").ToString.Substring(0, 59).Replace("'", "")
                    Call CampoInvalido(cboCidadeCli, False)
                End If

                txtTelCli.Text = dt.Rows(0)("Telefone").ToString
                If dt.Rows(0)("CodPais").ToString = "" Then
                    txtCodPaisCli.Text = "1058"
                Else
                    txtCodPaisCli.Text = dt.Rows(0)("CodPais").ToString
                End If
                If dt.Rows(0)("NomePais").ToString = "" Then
                    cboPaisCli.Text = "BRASIL"
                Else
                    cboPaisCli.Text = dt.Rows(0)("NomePais").ToString
                End If

                ' When the client has no stored municipality code, one is derived from the city
                ' and state. A code that is found is written back to Cliente, so later loads read
                ' it directly. NanoBanco "0" sends the update through Atualizar, and any other
                ' value sends it through AtualizarAccess.
                If dt.Rows(0)("CodMunicipio").ToString = "" Then
                    ''monta e verifica se consegue achar o cod do municipio
                    txtCodMunCli.Text = CodigoMunicipio(cboCidadeCli.Text, cboUFCli.Text)
                    ' No code could be derived, so the city combo is enabled for the user to
                    ' correct the city.
                    If txtCodMunCli.Text = "" Then
                        cboCidadeCli.Enabled = True
                    Else
                        ' Single quotes are doubled so the code survives inside the SQL string
                        ' literal.
                        If NanoBanco = "0" Then Atualizar("UPDATE Cliente set CodMunicipio = '" & txtCodMunCli.Text.Replace("'", "''") & "' where Codigo = " & intCodCli) Else AtualizarAccess("UPDATE Cliente set CodMunicipio = '" & txtCodMunCli.Text.Replace("'", "''") & "' where Codigo = " & intCodCli)
                    End If
                Else
                    txtCodMunCli.Text = dt.Rows(0)("CodMunicipio").ToString
                End If

                ' Flags the municipality from the final text, whether it was stored, derived or
                ' left empty.
                If txtCodMunCli.Text = "" Then Call CampoInvalido(txtCodMunCli, True) Else Call CampoInvalido(txtCodMunCli, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' F10 in the recipient name box does the same as the box's button, using the current
    ''' rdgDestinatario selection.
    ''' </summary>
    Private Sub txtNomeCli_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNomeCli.KeyDown
        If e.KeyCode = Keys.F10 Then
            Select Case rdgDestinatario.SelectedIndex
                Case 0 : TrazCliente("PESQUISA")
                Case 1 : TrazFornecedor("NFEFor")
            End Select
        End If
    End Sub

End Class
