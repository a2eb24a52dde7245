''' <summary>
''' Register of customers (table Cliente): list, search, add, change and delete. Opened by the NF-e
''' screen with ShowDialog and a Tag (PESQUISA, VENDA) it is also the recipient picker: the chosen, or
''' just saved, customer's Codigo goes back in CodigoDoCliente.
''' </summary>
Public Class frmCadCliente

    ' Codigo of the customer in the fields; 0 for a new one.
    Private intCodigo As Integer
    ' Document the customer had when loaded, so saving it unchanged is not taken for a duplicate.
    Private strDocCarregado As String = ""
    ''' <summary>
    ''' True while code fills or clears the fields. It makes the document, state and city handlers
    ''' skip their clearing and look-ups.
    ''' </summary>
    Private bolCarregando As Boolean

    ''' <summary>
    ''' Picker when the NF-e screen shows it modally with its Tag; from the main window it is a register.
    ''' </summary>
    Private ReadOnly Property ModoPesquisa As Boolean
        Get
            ' Modal is true only under ShowDialog, and CStr of a Nothing Tag is "". Either
            ' condition failing gives register mode.
            Return Modal AndAlso CStr(Tag) <> ""
        End Get
    End Property

    ''' <summary>
    ''' The column holding RG/IE, chosen by segment as the NF-e screen reads and writes it.
    ''' </summary>
    Private Shared Function ColunaDocumento() As String
        ' Segment "0" uses IE when NomeEmpresa contains EmpresaBeltetor and RG otherwise; other
        ' segments use RGIE. The same column is read in Carregar and written by both the insert
        ' and the update.
        If NanoSegmento = "0" Then
            If NomeEmpresa.Contains(EmpresaBeltetor) Then Return "IE" Else Return "RG"
        End If
        Return "RGIE"
    End Function

    Private Sub frmCadCliente_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The default instance is shown again and again, so each opening starts afresh.
        If Not Visible Then Exit Sub
        ' The select button exists only for the picker.
        btnSelecionar.Visible = ModoPesquisa
        txtPesquisa.ResetText()
        ' Novo runs before the list loads, so a customer left in the fields by the last opening is
        ' cleared.
        Novo()
        CarregarLista()
    End Sub

    Private Sub CarregarLista()
        ' The text is wrapped in % on both sides, so an empty search lists every customer. It is
        ' passed twice because Access binds each marker by position.
        Dim strTexto As String = "%" & txtPesquisa.Text.Trim & "%"
        GridControl1.DataSource = clsSqlParametros.CarregarTabela("SELECT Codigo, Nome, CPF, Cidade, Estado, Telefone FROM Cliente where Nome like @p0 or CPF like @p1 order by Nome", strTexto, strTexto).DefaultView
    End Sub

    Private Sub txtPesquisa_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPesquisa.TextChanged
        ' No query runs while the form is hidden.
        If Visible Then CarregarLista()
    End Sub

    Private Sub txtPesquisa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPesquisa.KeyDown
        ' Enter returns the focused row only in picker mode; in register mode it does nothing
        ' here.
        If e.KeyCode = Keys.Enter And ModoPesquisa Then Selecionar()
    End Sub

    Private Sub Novo()
        ' The flag stays set during the reset so that setting rdgDocumento to 0 does not trigger
        ' its clear-and-focus handler.
        bolCarregando = True
        intCodigo = 0
        strDocCarregado = ""
        For Each c As Control In grpDados.Controls
            If TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                c.ResetText()
                clsFuncoes.CampoInvalido(c, False)
            End If
        Next
        cboCidade.Properties.Items.Clear()
        rdgDocumento.SelectedIndex = 0
        ' A new customer starts with this country pair. Carregar replaces it only when the stored
        ' columns are not empty.
        txtCodPais.Text = "1058"
        txtNomePais.Text = "BRASIL"
        bolCarregando = False
        txtNome.Focus()
    End Sub

    Private Sub Carregar(ByVal parCodigo As Integer)
        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT Nome, CPF, " & ColunaDocumento() & " AS Documento, Endereco, Numero, Complemento, Bairro, Cep, Cidade, Estado, Telefone, Email, CodMunicipio, CodPais, NomePais FROM Cliente where Codigo = @p0", parCodigo)
        ' An unknown Codigo leaves the fields untouched.
        If dt.Rows.Count = 0 Then Exit Sub
        ' Novo clears bolCarregando on exit, so it is set again for the fill below.
        Novo()
        bolCarregando = True
        With dt.Rows(0)
            intCodigo = parCodigo
            txtNome.Text = .Item("Nome").ToString
            ' As the NF-e screen does: up to 14 characters is a CPF, longer a CNPJ.
            If .Item("CPF").ToString.Length <= 14 Then rdgDocumento.SelectedIndex = 0 Else rdgDocumento.SelectedIndex = 1
            txtCPF.Text = .Item("CPF").ToString
            ' The trimmed stored document is kept so btnSalvar can skip the duplicate check when
            ' it is unchanged.
            strDocCarregado = txtCPF.Text.Trim
            txtIE.Text = .Item("Documento").ToString
            txtEndereco.Text = .Item("Endereco").ToString
            txtNumero.Text = .Item("Numero").ToString
            txtComplemento.Text = .Item("Complemento").ToString
            txtBairro.Text = .Item("Bairro").ToString
            txtCep.Text = .Item("Cep").ToString
            cboUF.Text = .Item("Estado").ToString
            ' The cities are filled for the stored state before the city text is set.
            ' bolCarregando keeps the cboUF handler from clearing the city and its code.
            CarregarCidades()
            cboCidade.Text = .Item("Cidade").ToString
            txtCodMunicipio.Text = .Item("CodMunicipio").ToString
            txtTelefone.Text = .Item("Telefone").ToString
            txtEmail.Text = .Item("Email").ToString
            If .Item("CodPais").ToString <> "" Then txtCodPais.Text = .Item("CodPais").ToString
            If .Item("NomePais").ToString <> "" Then txtNomePais.Text = .Item("NomePais").ToString
        End With
        bolCarregando = False
        txtNome.Focus()
    End Sub

    Private Function CodigoFocado() As Integer
        ' Returns 0 with no rows or no valid focused row. Callers treat 0 as "nothing chosen".
        If GridView1.RowCount = 0 OrElse GridView1.FocusedRowHandle < 0 Then Return 0
        Return CInt(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colCodigo))
    End Function

    Private Sub Selecionar()
        Dim intEscolhido As Integer = CodigoFocado()
        If intEscolhido = 0 Then
            MsgBox("Selecione o cliente na lista!", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The caller reads CodigoDoCliente after ShowDialog returns.
        CodigoDoCliente = intEscolhido
        Close()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If ModoPesquisa Then
            Selecionar()
        ElseIf CodigoFocado() <> 0 Then
            ' Outside the picker, a double-click loads the row for editing.
            Carregar(CodigoFocado())
        End If
    End Sub

    Private Sub btnAlterar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAlterar.Click
        If CodigoFocado() = 0 Then
            MsgBox("Selecione o cliente na lista!", MsgBoxStyle.Information)
            Exit Sub
        End If
        Carregar(CodigoFocado())
    End Sub

    Private Sub btnSelecionar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelecionar.Click
        Selecionar()
    End Sub

    Private Sub btnNovo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovo.Click
        Novo()
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Close()
    End Sub

#Region "Documento"

    Private Sub rdgDocumento_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdgDocumento.SelectedIndexChanged
        ' The CPF and CNPJ masks differ, so switching type clears the field.
        If bolCarregando Then Exit Sub
        txtCPF.ResetText()
        txtCPF.Focus()
    End Sub

    Private Sub txtCPF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCPF.KeyPress
        ' Keys other than digits and backspace are swallowed. The mask chosen by the radio's
        ' EditValue is then applied on every key.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
        clsFuncoes.FormatarDocumento(txtCPF, CStr(rdgDocumento.EditValue))
    End Sub

    ''' <summary>
    ''' The document as stored: digits pasted without punctuation get the CPF or CNPJ mask the NF-e
    ''' screen tells them apart by.
    ''' </summary>
    Private Function Documento() As String
        Dim strDoc As String = txtCPF.Text.Trim
        ' Only text made entirely of digits is reformatted. Example: eleven digits get the CPF
        ' mask and become 14 characters, which Carregar's length rule later reads as a CPF. Other
        ' lengths and already masked text stay as they are.
        If strDoc <> "" AndAlso strDoc.All(AddressOf Char.IsDigit) Then
            If strDoc.Length = 11 Then
                strDoc = clsFuncoes.FormatarDocumentoString(strDoc, "Cpf")
            ElseIf strDoc.Length = 14 Then
                strDoc = clsFuncoes.FormatarDocumentoString(strDoc, "Cnpj")
            End If
        End If
        Return strDoc
    End Function

#End Region

#Region "Endereço"

    Private Sub CarregarCidades()
        cboCidade.Properties.Items.Clear()
        ' The state is bound as a parameter; an empty state finds no cities.
        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT Nome FROM Cidade where UF = @p0 order by Nome", cboUF.Text.Trim)
        For Each dr As DataRow In dt.Rows
            cboCidade.Properties.Items.Add(dr("Nome"))
        Next
    End Sub

    Private Sub cboUF_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUF.SelectedIndexChanged
        If bolCarregando Then Exit Sub
        CarregarCidades()
        cboCidade.ResetText()
        ' A new state makes the old city and municipality code meaningless, so both are cleared.
        txtCodMunicipio.ResetText()
    End Sub

    Private Sub cboCidade_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCidade.SelectedIndexChanged, cboCidade.Leave
        If bolCarregando Then Exit Sub
        ' This also runs on Leave, so a city typed rather than picked still gets its code.
        txtCodMunicipio.Text = clsFuncoes.CodigoMunicipio(cboCidade.Text.Trim, cboUF.Text.Trim)
    End Sub

    Private Sub txtCep_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCep.KeyPress
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
        clsFuncoes.FormatarCep(txtCep)
    End Sub

    Private Sub txtCep_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCep.Leave
        ' Look-ups run only when ValidarCep is on and a CEP was typed.
        If Not ValidarCep Or txtCep.Text.Trim = "" Then Exit Sub
        ' The second look-up is tried when the first finds nothing.
        Dim dadosEndereco As Hashtable = clsFuncoes.BuscaCep(txtCep.Text.Trim)
        If dadosEndereco Is Nothing OrElse Not dadosEndereco.ContainsKey("cidade") Then dadosEndereco = clsFuncoes.BuscaCep2(txtCep.Text.Trim)
        If dadosEndereco Is Nothing OrElse Not dadosEndereco.ContainsKey("cidade") Then
            cboUF.Focus()
            Exit Sub
        End If
        ' A CEP of a whole city brings no street or district.
        If dadosEndereco.ContainsKey("logradouro") Then
            ' Apostrophes are swapped for the acute accent sign in every text taken from the CEP
            ' service.
            txtEndereco.Text = (dadosEndereco("tipologradouro") & " " & dadosEndereco("logradouro")).Trim.ToUpper.Replace("'", "´")
            txtBairro.Text = CStr(dadosEndereco("bairro")).ToUpper.Replace("'", "´")
        End If
        ' The state is set before the city because the cboUF handler may clear the city and the
        ' code. The code is then computed again below.
        cboUF.Text = CStr(dadosEndereco("UF")).ToUpper
        cboCidade.Text = CStr(dadosEndereco("cidade")).ToUpper.Replace("'", "´")
        txtCodMunicipio.Text = clsFuncoes.CodigoMunicipio(cboCidade.Text, cboUF.Text)
        txtNumero.Focus()
    End Sub

#End Region

    Private Sub btnSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        If Not clsFuncoes.Validar(txtNome) Then Exit Sub

        ' The formatted document is written back to the field, so validation, the duplicate check
        ' and the saved value all use the same text.
        txtCPF.Text = Documento()
        ' An invalid document marks the field and stops the save.
        If Not clsFuncoes.ValidaCPF(txtCPF.Text) Then
            clsFuncoes.CampoInvalido(txtCPF, True)
            txtCPF.Focus()
            Exit Sub
        End If
        clsFuncoes.CampoInvalido(txtCPF, False)
        ' The check is skipped for an empty document or one unchanged since loading, so an edited
        ' customer does not collide with itself.
        If txtCPF.Text <> "" And txtCPF.Text <> strDocCarregado Then
            Dim bolLivre As Boolean
            ' A False result from the provider-specific search stops the save, with focus back on
            ' the document.
            If NanoBanco = "0" Then bolLivre = clsFuncoes.PesquisarCliente(txtCPF) Else bolLivre = clsFuncoes.PesquisarClienteAccess(txtCPF)
            If Not bolLivre Then
                txtCPF.Focus()
                Exit Sub
            End If
        End If

        ' The municipality code is looked up here if no city event filled it.
        If txtCodMunicipio.Text = "" Then txtCodMunicipio.Text = clsFuncoes.CodigoMunicipio(cboCidade.Text.Trim, cboUF.Text.Trim)

        ' List order is parameter order: these 15 values are @p0 to @p14 in both the INSERT and
        ' the UPDATE.
        Dim valores As New List(Of Object) From {txtNome.Text.Trim, txtCPF.Text, txtIE.Text.Trim, txtEndereco.Text.Trim, txtNumero.Text.Trim,
            txtComplemento.Text.Trim, txtBairro.Text.Trim, txtCep.Text.Trim, cboCidade.Text.Trim, cboUF.Text.Trim, txtTelefone.Text.Trim,
            txtEmail.Text.Trim, txtCodMunicipio.Text.Trim, txtCodPais.Text.Trim, txtNomePais.Text.Trim}
        Dim bolNovo As Boolean = (intCodigo = 0)
        Dim bolOk As Boolean
        If bolNovo Then
            ' A new row also gets today's date, CodConfig, and False for Inadimplente and Inativo
            ' as @p15 to @p18.
            valores.AddRange({Date.Today, CodConfig, False, False})
            bolOk = clsSqlParametros.Executar("INSERT INTO Cliente (Nome, CPF, " & ColunaDocumento() & ", Endereco, Numero, Complemento, Bairro, Cep, Cidade, Estado, Telefone, Email, CodMunicipio, CodPais, NomePais, Data, CodConfig, Inadimplente, Inativo) " &
                                              "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18)", valores.ToArray)
            If bolOk Then
                ' The new Codigo is taken as the highest Codigo among customers with this name. If
                ' the read fails, intCodigo stays 0 and the picker does not return it.
                Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT MAX(Codigo) FROM Cliente where Nome = @p0", txtNome.Text.Trim)
                If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)(0)) Then intCodigo = CInt(dt.Rows(0)(0))
            End If
        Else
            ' For an update, intCodigo becomes @p15 for the WHERE clause.
            valores.Add(intCodigo)
            bolOk = clsSqlParametros.Executar("UPDATE Cliente SET Nome = @p0, CPF = @p1, " & ColunaDocumento() & " = @p2, Endereco = @p3, Numero = @p4, Complemento = @p5, Bairro = @p6, Cep = @p7, " &
                                              "Cidade = @p8, Estado = @p9, Telefone = @p10, Email = @p11, CodMunicipio = @p12, CodPais = @p13, NomePais = @p14 where Codigo = @p15", valores.ToArray)
        End If
        If Not bolOk Then
            MsgBox("Os dados não foram salvos!", vbInformation)
            Exit Sub
        End If

        ' The picker returns the customer just saved.
        If ModoPesquisa And intCodigo <> 0 Then
            ' Returns the saved customer to the caller and closes without the success message.
            CodigoDoCliente = intCodigo
            Close()
            Exit Sub
        End If
        MsgBox("Cliente " & txtNome.Text.Trim & If(bolNovo, " cadastrado", " alterado") & " com sucesso!", vbInformation)
        ' In register mode the form resets after a save, ready for the next customer.
        Novo()
        CarregarLista()
    End Sub

    Private Sub btnExcluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcluir.Click
        ' intCodigo is set only by Carregar, so deleting needs a customer loaded with Alterar or a
        ' double-click.
        If intCodigo = 0 Then
            MsgBox("Selecione o cliente na lista e clique em Alterar!", MsgBoxStyle.Information)
            Exit Sub
        End If
        If MsgBox("Deseja realmente excluir o cliente " & txtNome.Text.Trim & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            ' If Executar fails, its own error handling has already run and the fields stay as
            ' they were.
            If clsSqlParametros.Executar("DELETE FROM Cliente where Codigo = @p0", intCodigo) Then
                Novo()
                CarregarLista()
            End If
        End If
    End Sub

End Class
