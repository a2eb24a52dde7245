' Loads one or more comma-separated order codes from txtCodPed into the NF-e form. It checks that
' each order may be used, fills billing and client fields from the first order, then rebuilds the
' item grid with tax values for every order. Two modes, picked by NanoSegmento and, in mode "1",
' by rdgNfe, choose the tables and columns queried. Each item row starts as "OK" and is set to
' "NOK" when required fiscal data is missing. The shared flag bolJaPassou makes the call that
' follows a full load return at once, and Calcular and ValidaCobranca are run on the filled grids.
Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub carregaForm()

        ' After a full load sets bolJaPassou to True, the next call only clears the flag and
        ' returns, so one repeat trigger is ignored. Early exits never set the flag, so they do
        ' not suppress the next call.
        If bolJaPassou = True Then
            bolJaPassou = False
            Exit Sub
        End If

        ' An empty or all-blank field means nothing to load, and the form stays as it is.
        If txtCodPed.Text.Trim = "" Then Exit Sub

        'verifica se pedido já foi usado
        Dim intCod As Array = Split(txtCodPed.Text.Trim, ",")
        ' dttPed is reused inside the loop: first for the order lookup, then for the NF-e event
        ' lookup of that same order.
        Dim dttPed As DataTable
        ' Every code is checked before any field is filled. The first code that is unbilled or
        ' already used clears txtCodPed and stops the load. For example, "12,15" runs this loop
        ' for "12" and then for "15".
        For m As Integer = 0 To intCod.Length - 1
            dttPed = Nothing
            ' In mode "0" the order table is Total. The key is the text column CodigoPedido when
            ' NomeEmpresa contains EmpresaBeltetor, and the numeric Codigo otherwise. Mode "1"
            ' uses Total.CodOrdem for sales or TotalConsig.CodOrdens for consignments.
            Select Case NanoSegmento
                Case "0"
                    If NomeEmpresa.Contains(EmpresaBeltetor) Then
                        ' Quotes are doubled so a code containing an apostrophe stays inside the
                        ' SQL string literal.
                        dttPed = CarregarDataTable("Select CodNfe, Status from Total where Total.CodigoPedido ='" & Replace(intCod(m), "'", "''") & "' and Total.CodConfig =" & CodConfig)
                    Else
                        ' Val reads only the leading number, so "12a" becomes 12 and non-numeric
                        ' text becomes 0.
                        dttPed = CarregarDataTable("Select CodNfe, Status from Total where Total.Codigo =" & Val(intCod(m)) & " and Total.CodConfig =" & CodConfig)
                    End If
                Case "1"
                    Select Case rdgNfe.SelectedIndex
                        Case 0 'PEDIDO
                            dttPed = CarregarDataTable("Select CodNfe from Total where CodOrdem =" & Val(intCod(m)) & " and CodConfig =" & CodConfig)
                        Case 1 'CONSIGNAÇÃO
                            dttPed = CarregarDataTable("Select CodNfe from TotalConsig where CodOrdens =" & Val(intCod(m)) & " and CodConfig =" & CodConfig)
                    End Select
            End Select

            ' An order with no row here passes the check. Its absence is reported later only if it
            ' is the first code.
            If dttPed.Rows.Count > 0 Then
                Dim strNfe As String = dttPed.Rows(0)("CodNfe").ToString
                ' Only mode "0" selects a Status column, so the "Faturado" requirement applies
                ' only there.
                Select Case NanoSegmento
                    Case "0"
                        Dim strStatus As String = dttPed.Rows(0)("Status").ToString
                        If strStatus <> "Faturado" Then
                            MsgBox("Pedido Nº " & intCod(m) & " não está faturado!", MsgBoxStyle.Information)
                            txtCodPed.ResetText()
                            txtCodPed.Focus()
                            Exit Sub
                        End If
                End Select
                ' A CodNfe that is empty or "0" means the order is not linked to any NF-e and may
                ' be used.
                If strNfe <> "" Then
                    If strNfe <> "0" Then
                        ' The join brings the event type recorded in Cce for the linked NF-e of
                        ' this emitter and StatusEmitente. Only the first returned row is
                        ' examined.
                        Dim strExec As String() = {"SELECT TipoEvento FROM TotalNfe left join Cce on TotalNfe.CodOrdem = Cce.CodOrdem and TotalNfe.CodEmitente = Cce.CodEmitente where TotalNfe.CodEmitente = ", CodEmitente, " and TotalNfe.CodOrdem = ", strNfe, " and TotalNfe.StatusEmitente = '", StatusEmitente, "'"}
                        dttPed = CarregarDataTable(String.Concat(strExec))
                        If dttPed.Rows.Count > 0 Then
                            Dim strStatus As String = dttPed.Rows(0)("TipoEvento").ToString
                            ' A linked NF-e blocks reuse unless its first joined row carries
                            ' TipoEvento 110111. A missing TotalNfe row also blocks reuse.
                            If strStatus <> "110111" Then
                                ' The message text depends on the mode and on rdgNfe: a sale is
                                ' called "Venda" and the other cases "Pedido". In every case the
                                ' field is cleared and refocused before leaving.
                                Select Case NanoSegmento
                                    Case "0"
                                        MsgBox("Pedido Nº " & intCod(m) & " já usado em uma NF-e!", MsgBoxStyle.Information)
                                        txtCodPed.ResetText()
                                        txtCodPed.Focus()
                                        Exit Sub
                                    Case "1"
                                        Select Case rdgNfe.SelectedIndex
                                            Case 0 'PEDIDO
                                                MsgBox("Venda Nº " & intCod(m) & " já usado em uma NF-e!", MsgBoxStyle.Information)
                                                txtCodPed.ResetText()
                                                txtCodPed.Focus()
                                                Exit Sub
                                            Case 1 'CONSIGNAÇÃO
                                                MsgBox("Pedido Nº " & intCod(m) & " já usado em uma NF-e!", MsgBoxStyle.Information)
                                                txtCodPed.ResetText()
                                                txtCodPed.Focus()
                                                Exit Sub
                                        End Select
                                End Select
                            End If
                        Else
                            ' A CodNfe that points to an NF-e with no matching TotalNfe row is
                            ' treated as already used, with the same messages as above.
                            Select Case NanoSegmento
                                Case "0"
                                    MsgBox("Pedido Nº " & intCod(m) & " já usado em uma NF-e!", MsgBoxStyle.Information)
                                    txtCodPed.ResetText()
                                    txtCodPed.Focus()
                                    Exit Sub
                                Case "1"
                                    Select Case rdgNfe.SelectedIndex
                                        Case 0 'PEDIDO
                                            MsgBox("Venda Nº " & intCod(m) & " já usado em uma NF-e!", MsgBoxStyle.Information)
                                            txtCodPed.ResetText()
                                            txtCodPed.Focus()
                                            Exit Sub
                                        Case 1 'CONSIGNAÇÃO
                                            MsgBox("Pedido Nº " & intCod(m) & " já usado em uma NF-e!", MsgBoxStyle.Information)
                                            txtCodPed.ResetText()
                                            txtCodPed.Focus()
                                            Exit Sub
                                    End Select
                            End Select
                        End If
                    End If
                End If
            End If
        Next

        ' From here on, only the first code supplies the header data: the client, the total and
        ' the discount. Later codes contribute only items.
        Dim dttVenda As DataTable = Nothing
        Select Case NanoSegmento
            Case "0"
                If NomeEmpresa.Contains(EmpresaBeltetor) Then
                    dttVenda = CarregarDataTable("Select Cliente.Codigo as CodCli, Total, Desconto from Total left join Cliente on Total.CPF = Cliente.CPF where Total.CodigoPedido ='" & Replace(intCod(0), "'", "''") & "' and Total.CodConfig =" & CodConfig)
                Else
                    dttVenda = CarregarDataTable("Select Cliente.Codigo as CodCli, Total, Desconto from Total left join Cliente on Total.CPF = Cliente.CPF where Total.Codigo =" & Val(intCod(0)) & " and Total.CodConfig =" & CodConfig)
                End If
                ' A first code with no header row stops the load with a "not registered" message.
                ' Any codes after it are never used for the header.
                If dttVenda.Rows.Count = 0 Then
                    MsgBox("Pedido não cadastrado!", MsgBoxStyle.Information)
                    txtCodPed.ResetText()
                    txtCodPed.Focus()
                    Exit Sub
                End If
            Case "1"
                Select Case rdgNfe.SelectedIndex
                    Case 0 'PEDIDO
                        ' In sale mode the discount column is ValDesc. Mode "0" and consignment
                        ' use Desconto, which is split on "|" further down.
                        dttVenda = CarregarDataTable("Select CodCli, Total, ValDesc from Total where CodOrdem =" & Val(intCod(0)) & " and CodConfig =" & CodConfig)
                        If dttVenda.Rows.Count = 0 Then
                            MsgBox("Venda não cadastrada!", MsgBoxStyle.Information)
                            txtCodPed.ResetText()
                            txtCodPed.Focus()
                            Exit Sub
                        End If
                    Case 1 'CONSIGNAÇÃO
                        dttVenda = CarregarDataTable("Select CodCli, Total, Desconto from TotalConsig where CodOrdens =" & Val(intCod(0)) & " and CodConfig =" & CodConfig)
                        If dttVenda.Rows.Count = 0 Then
                            MsgBox("Pedido não cadastrado!", MsgBoxStyle.Information)
                            txtCodPed.ResetText()
                            txtCodPed.Focus()
                            Exit Sub
                        End If
                End Select
        End Select
        ' Payment indicator starts at index 0. It moves to 1 below when installments exist or when
        ' an 'A PRAZO' receipt is found.
        cboIndPag.SelectedIndex = 0
        ' Installments are loaded only for a single code, because ContaReceber is queried with the
        ' whole txtCodPed text.
        If intCod.Length = 1 Then
            Dim dttDup As DataTable = Nothing
            Select Case NanoSegmento
                Case "0"
                    dttDup = CarregarDataTable("Select Vencimeto as Vencimento, ValorParcela from ContaReceber where Cod ='" & Replace(txtCodPed.Text.Trim(), "'", "''") & "' and CodConfig =" & CodConfig)
                Case "1"
                    Select Case rdgNfe.SelectedIndex
                        Case 0 'PEDIDO
                            dttDup = CarregarDataTable("Select Vencimento, ValorParcela from ContaReceber where CodOrdem =" & Val(txtCodPed.Text.Trim()) & " and CodConfig =" & CodConfig)
                        Case 1 'CONSIGNAÇÃO
                            ' Consignments do not take their installments from ContaReceber by the
                            ' order code.
                            dttDup = CarregarDataTable("Select Vencimento, ValorParcela from ContaReceber where CodOrdem = 0 and CodConfig =0")
                    End Select
            End Select
            ' Any receivable row switches to index 1 and fills the invoice block. With no rows,
            ' the invoice fields keep their earlier values.
            If dttDup.Rows.Count > 0 Then
                cboIndPag.SelectedIndex = 1
                ' CInt needs txtNumNF to hold a whole number. Non-numeric text raises a conversion
                ' error here.
                txtNumFatura.Text = CInt(txtNumNF.Text.Trim())
                txtValOrigFatura.Text = CDbl(dttVenda.Rows(0)("Total")).ToString("0.00")

                ' strExec holds the discount text taken from the header row.
                Dim strExec As String = ""
                Select Case NanoSegmento
                    Case "0"
                        strExec = dttVenda.Rows(0)("Desconto").ToString
                        ' A stored value with exactly one "|" keeps only the part after it. For
                        ' example, "A|10" gives "10", while "10" or "A|B|C" are kept whole.
                        Dim x As Array = Split(strExec, "|")
                        If x.Length = 2 Then
                            strExec = x(1)
                        End If
                    Case "1"
                        Select Case rdgNfe.SelectedIndex
                            Case 0 'PEDIDO
                                strExec = dttVenda.Rows(0)("ValDesc").ToString
                            Case 1 'CONSIGNAÇÃO
                                strExec = dttVenda.Rows(0)("Desconto").ToString
                                Dim x As Array = Split(strExec, "|")
                                If x.Length = 2 Then
                                    strExec = x(1)
                                End If
                        End Select
                End Select
                txtValDescFatura.Text = strExec
                ' A zero or non-numeric discount blanks the field, so the net value below equals
                ' the original value.
                If Val(txtValDescFatura.Text.Trim) = 0 Then txtValDescFatura.Text = ""
                If txtValDescFatura.Text.Trim <> "" Then
                    ' Net value is original minus discount. For example, Total 150 and discount
                    ' "10" give 140,00.
                    txtValLiqFatura.Text = (CDbl(txtValOrigFatura.Text) - CDbl(txtValDescFatura.Text)).ToString("0.00")
                Else
                    txtValLiqFatura.Text = txtValOrigFatura.Text
                End If
                ' The due date shown is the first receivable row's date. The installment count is
                ' the number of rows.
                dtDataDup.Text = Format(dttDup.Rows(0)("Vencimento"), "dd/MM/yyyy")
                seParcela.Text = dttDup.Rows.Count

                ' Installments are numbered "<invoice>-<n>" from 1. For example, invoice 345 with
                ' three rows gives 345-1, 345-2 and 345-3, each with its own due date and amount.
                tbDup.Rows.Clear()
                For l As Integer = 0 To dttDup.Rows.Count - 1
                    With tbDup.Rows
                        .Add()
                        .Item(l)("Numero") = txtNumFatura.Text.Trim & "-" & l + 1
                        .Item(l)("Data") = Format(dttDup.Rows(l)("Vencimento"), "dd/MM/yyyy")
                        .Item(l)("Valor") = CDbl(dttDup.Rows(l)("ValorParcela").ToString).ToString("0.00")
                    End With
                Next
                ' ValidaCobranca runs only after the installment table has been rebuilt.
                ValidaCobranca()
            End If
        End If

        ' intCodCli is kept in form state. The city-code update below uses it to write back to the
        ' right Cliente row.
        intCodCli = dttVenda.Rows(0)("CodCli").ToString
        Dim strRgIe As String = ""
        ' The document column differs by mode and company: IE, RG or RGIE. The same name is used
        ' in the SELECT and later as the column read for txtIECli.
        Select Case NanoSegmento
            Case "0"
                If NomeEmpresa.Contains(EmpresaBeltetor) Then
                    strRgIe = "IE"
                Else
                    strRgIe = "RG"
                End If
            Case "1"
                strRgIe = "RGIE"
        End Select

        ' When no client row is found, this whole block is skipped and the client fields keep
        ' whatever they held before. Items are still loaded.
        Dim dttCliente As DataTable = CarregarDataTable("SELECT Nome, CPF, " & strRgIe & ", Endereco, Numero, Bairro, Cep, Cidade, Estado, Telefone, CodPais, NomePais, CodMunicipio, Complemento, Email FROM Cliente where Codigo = " & Val(intCodCli))
        If dttCliente.Rows.Count > 0 Then
            txtNomeCli.Text = dttCliente.Rows(0)("Nome").ToString
            If txtNomeCli.Text <> "" Then
                ' A name longer than 60 characters is not truncated. The form is cleared with
                ' Limpar and the load stops.
                If txtNomeCli.Text.Length > 60 Then
                    MsgBox("Nome do destinatário ultrapassou o limite de caracteres, verifique no cadastro de cliente!", MsgBoxStyle.Information)
                    Limpar()
                    Exit Sub
                End If
            End If
            chkCPF.Checked = False

            'tipo pessoa cliente
            If dttCliente.Rows(0)("CPF").ToString <> "" Then
                ' Up to 14 characters is treated as document type 0, and longer text as type 1. A
                ' formatted "000.000.000-00" has 14 characters, while "00.000.000/0000-00" has 18.
                ' An empty document also gives type 0.
                If dttCliente.Rows(0)("CPF").ToString.Length <= 14 Then
                    rdgDocCli.SelectedIndex = 0
                Else
                    rdgDocCli.SelectedIndex = 1
                End If
            Else
                rdgDocCli.SelectedIndex = 0
            End If
            ' The stored document is locked and also kept in chkCPF.Tag. Only a failed ValidaCPF
            ' or an all-zero mask re-enables the field, marks it invalid and empties it.
            txtCPF.Text = dttCliente.Rows(0)("CPF").ToString
            CampoInvalido(txtCPF, False)
            txtCPF.Enabled = False
            chkCPF.Visible = True
            chkCPF.Tag = txtCPF.Text
            chkCPF.BackColor = Color.Transparent
            If Not ValidaCPF(txtCPF.Text) Then
                txtCPF.Enabled = True
                CampoInvalido(txtCPF, True)
                txtCPF.ResetText()
            End If
            If txtCPF.Text.Trim = "000.000.000-00" Or _
            txtCPF.Text.Trim = "00.000.000/0000-00" Then
                txtCPF.Enabled = True
                CampoInvalido(txtCPF, True)
                txtCPF.ResetText()
            End If

            ' A "/" in the document text decides the IE handling. Because a document rejected
            ' above has been emptied, it falls into the branch without "/".
            If txtCPF.Text.Contains("/") Then
                txtIECli.Text = dttCliente.Rows(0)(strRgIe).ToString
                If txtIECli.Text = "" Then
                    CampoInvalido(txtIECli, True)
                Else
                    CampoInvalido(txtIECli, False)
                End If
                ' IE text "ISENTO" gives indicator 1, any other text gives 0 (empty also marks the
                ' field invalid), and no "/" gives 2. Index 2 is one of the conditions for the
                ' destination-state ICMS split further down.
                If txtIECli.Text = "ISENTO" Then
                    cboIndIEDest.SelectedIndex = 1
                Else
                    cboIndIEDest.SelectedIndex = 0
                End If
            Else
                CampoInvalido(txtIECli, False)
                cboIndIEDest.SelectedIndex = 2
            End If

            'pais
            If dttCliente.Rows(0)("CodPais").ToString = "" Then
                ' Empty country code and name fall back to "1058" and "BRASIL". The same defaults
                ' are applied again after the phone number.
                txtCodPaisCli.Text = "1058"
            Else
                txtCodPaisCli.Text = dttCliente.Rows(0)("CodPais").ToString
            End If
            If dttCliente.Rows(0)("NomePais").ToString = "" Then
                cboPaisCli.Text = "BRASIL"
            Else
                cboPaisCli.Text = dttCliente.Rows(0)("NomePais").ToString
            End If

            'complemento
            txtComplementoCli.Text = dttCliente.Rows(0)("Complemento").ToString
            ' Text longer than 60 characters is cut to its first 59. Endereco, Bairro and Cidade
            ' below follow the same rule.
            If dttCliente.Rows(0)("Complemento").ToString <> "" Then
                If dttCliente.Rows(0)("Complemento").ToString.Length > 60 Then
                    txtComplementoCli.Text = dttCliente.Rows(0)("Complemento").ToString.Substring(0, 59)
                End If
            End If

            'email
            If dttCliente.Rows(0)("Email").ToString <> "" Then
                If dttCliente.Rows(0)("Email").ToString.Length > 100 Then
                    txtEmailCli.Text = dttCliente.Rows(0)("Email").ToString.Substring(0, 99)
                Else
                    txtEmailCli.Text = dttCliente.Rows(0)("Email").ToString
                End If
            End If

            ' Required address parts are marked invalid through CampoInvalido when empty and
            ' cleared of that mark otherwise. The form is still loaded either way.
            txtEndCli.Text = dttCliente.Rows(0)("Endereco").ToString
            If txtEndCli.Text = "" Then
                CampoInvalido(txtEndCli, True)
            Else
                If dttCliente.Rows(0)("Endereco").ToString.Length > 60 Then
                    txtEndCli.Text = dttCliente.Rows(0)("Endereco").ToString.Substring(0, 59)
                End If
                CampoInvalido(txtEndCli, False)
            End If

            txtNumCli.Text = dttCliente.Rows(0)("Numero").ToString
            If txtNumCli.Text = "" Then
                CampoInvalido(txtNumCli, True)
            Else
                CampoInvalido(txtNumCli, False)
            End If

            txtBairroCli.Text = dttCliente.Rows(0)("Bairro").ToString
            If txtBairroCli.Text = "" Then
                CampoInvalido(txtBairroCli, True)
            Else
                If dttCliente.Rows(0)("Bairro").ToString.Length > 60 Then
                    txtBairroCli.Text = dttCliente.Rows(0)("Bairro").ToString.Substring(0, 59)
                End If
                CampoInvalido(txtBairroCli, False)
            End If

            txtCepCli.Text = dttCliente.Rows(0)("Cep").ToString
            If txtCepCli.Text = "" Then
                CampoInvalido(txtCepCli, True)
            Else
                CampoInvalido(txtCepCli, False)
            End If

            cboUFCli.Text = dttCliente.Rows(0)("Estado").ToString
            If cboUFCli.Text = "" Then
                CampoInvalido(cboUFCli, True)
            Else
                CampoInvalido(cboUFCli, False)
            End If
            ' The state's cities are loaded before the city text is set, so the combo holds that
            ' state's list when the stored city is written.
            CarregarComboCidade(cboUFCli.Text)
            cboCidadeCli.Text = dttCliente.Rows(0)("Cidade").ToString
            If cboCidadeCli.Text = "" Then
                CampoInvalido(cboCidadeCli, True)
            Else
                If dttCliente.Rows(0)("Cidade").ToString.Length > 60 Then
                    cboCidadeCli.Text = dttCliente.Rows(0)("Cidade").ToString.Substring(0, 59)
                End If
                CampoInvalido(cboCidadeCli, False)
            End If

            txtTelCli.Text = dttCliente.Rows(0)("Telefone").ToString

            'pais
            If dttCliente.Rows(0)("CodPais").ToString = "" Then
                txtCodPaisCli.Text = "1058"
            Else
                txtCodPaisCli.Text = dttCliente.Rows(0)("CodPais").ToString
            End If
            If dttCliente.Rows(0)("NomePais").ToString = "" Then
                cboPaisCli.Text = "BRASIL"
            Else
                cboPaisCli.Text = dttCliente.Rows(0)("NomePais").ToString
            End If

            'codigo do municipio
            If dttCliente.Rows(0)("CodMunicipio").ToString = "" Then
                ' With no stored code, CodigoMunicipio looks one up from city and state. If none
                ' is found, the city combo is enabled for a manual choice.
                txtCodMunCli.Text = CodigoMunicipio(cboCidadeCli.Text, cboUFCli.Text)
                If txtCodMunCli.Text = "" Then
                    cboCidadeCli.Enabled = True
                Else
                    ' A code that is found is saved back to Cliente. NanoBanco "0" uses Atualizar
                    ' and any other value uses AtualizarAccess, so the lookup is skipped on later
                    ' loads.
                    If NanoBanco = "0" Then
                        Atualizar("UPDATE Cliente set CodMunicipio = '" & txtCodMunCli.Text & "' where Codigo = " & intCodCli)
                    Else
                        AtualizarAccess("UPDATE Cliente set CodMunicipio = '" & txtCodMunCli.Text & "' where Codigo = " & intCodCli)
                    End If
                End If
            Else
                txtCodMunCli.Text = dttCliente.Rows(0)("CodMunicipio").ToString
            End If
        End If

        Dim dttPedido As DataTable = Nothing
        ' The item grid is rebuilt from scratch and then filled from every code in order.
        tbItens.Rows.Clear()

        ' The item source depends on the mode. In mode "0" it is Pedido joined to Produto by the
        ' code text. In mode "1" it is Pedido for a sale or ItensConsig for a consignment,
        ' excluding products of Tipo 'CONSUMO' and 'SERVIÇO'.
        For k As Integer = 0 To intCod.Length - 1
            Select Case NanoSegmento
                Case "0"
                    If NomeEmpresa.Contains(EmpresaBeltetor) Then
                        dttPedido = CarregarDataTable("Select Pedido.Codigo, Pedido.Qtd, Produto.CodigoAut as CodProd, Pedido.Produto, Pedido.ValorUnitario, Pedido.ValorTotal, Pedido.CodigoPeca as CodProdInterno, Produto.UnidadeMedida, Produto.CodigoPeca as CodInterno, Produto.CodigoBarra from Pedido left join Produto on Pedido.CodigoProduto = Produto.Codigo and Pedido.CodConfig = Produto.CodConfig where Cod ='" & Replace(intCod(k), "'", "''") & "' and Pedido.CodConfig =" & CodConfig)
                    Else
                        ' Outside EmpresaBeltetor, items are limited to clsFuncoes.TipoDoProduto
                        ' and Autorizado = 'True'. EstoqueSomado decides whether the product join
                        ' also matches on CodConfig.
                        If Not EstoqueSomado Then
                            dttPedido = CarregarDataTable("Select Pedido.Codigo, Pedido.Qtd, Produto.CodigoAut as CodProd, Pedido.Produto, Pedido.ValorUnitario, Pedido.ValorTotal, Pedido.CodigoPeca as CodProdInterno, Produto.UnidadeMedida, Produto.CodigoPeca as CodInterno, Produto.CodigoBarra from Pedido left join Produto on Pedido.CodigoProduto = Produto.Codigo and Pedido.CodConfig = Produto.CodConfig where Cod ='" & Replace(intCod(k), "'", "''") & "' and Produto.TipoProduto = '" & clsFuncoes.TipoDoProduto & "' and Autorizado = 'True' and Pedido.CodConfig =" & CodConfig)
                        Else
                            dttPedido = CarregarDataTable("Select Pedido.Codigo, Pedido.Qtd, Produto.CodigoAut as CodProd, Pedido.Produto, Pedido.ValorUnitario, Pedido.ValorTotal, Pedido.CodigoPeca as CodProdInterno, Produto.UnidadeMedida, Produto.CodigoPeca as CodInterno, Produto.CodigoBarra from Pedido left join Produto on Pedido.CodigoProduto = Produto.Codigo where Cod ='" & Replace(intCod(k), "'", "''") & "' and Produto.TipoProduto = '" & clsFuncoes.TipoDoProduto & "' and Autorizado = 'True' and Pedido.CodConfig =" & CodConfig)
                        End If
                    End If
                Case "1"
                    Select Case rdgNfe.SelectedIndex
                        Case 0 'PEDIDO
                            dttPedido = CarregarDataTable("Select Pedido.Codigo, Pedido.Qtd, Pedido.CodProd, Pedido.Produto, Pedido.ValorUnitario, Pedido.ValorTotal, Pedido.CodProdInterno, Produto.UnidadeMedida, Produto.CodigoInterno as CodInterno, Produto.CodigoBarra from Pedido left join Produto on Pedido.CodProd = Produto.Codigo where CodOrdem =" & Val(intCod(k)) & " and Produto.Tipo <> 'CONSUMO' " & "and Produto.Tipo <> 'SERVIÇO' and Pedido.CodConfig =" & CodConfig)
                        Case 1 'CONSIGNAÇÃO
                            dttPedido = CarregarDataTable("Select ItensConsig.Codigo, ItensConsig.Qtd, ItensConsig.CodigoProduto as CodProd, ItensConsig.Produto, ItensConsig.ValorUnitario, ItensConsig.ValorTotal, ItensConsig.CodigoInterno as CodProdInterno, Produto.UnidadeMedida, Produto.CodigoInterno as CodInterno, Produto.CodigoBarra from ItensConsig left join Produto on ItensConsig.CodigoProduto = Produto.Codigo where CodOrdens =" & Val(intCod(k)) & " and Produto.Tipo <> 'CONSUMO' " & "and Produto.Tipo <> 'SERVIÇO' and ItensConsig.CodConfig =" & CodConfig)
                    End Select
            End Select

            ' When JaInserido reports the product code, quantity and unit price as already
            ' present, the row is skipped. Each other row adds one grid line, filled field by
            ' field through .Item(.Count - 1).
            For i As Integer = 0 To dttPedido.Rows.Count - 1

                ' Val of an empty product code gives 0 here. The empty code itself is rejected
                ' just below.
                If Not JaInserido(CInt(Val(dttPedido.Rows(i)("CodProd").ToString)), dttPedido.Rows(i)("Qtd").ToString, dttPedido.Rows(i)("ValorUnitario")) Then

                    With tbItens.Rows
                        Dim strNomeProd As String = dttPedido.Rows(i)("Produto").ToString
                        ' An item whose product is not found stops the whole load with Limpar. The
                        ' items read so far are discarded with the form.
                        If dttPedido.Rows(i)("CodProd").ToString = "" Then
                            MsgBox("Produto " & strNomeProd & " não cadastrado no sistema!", MsgBoxStyle.Information)
                            Limpar()
                            Exit Sub
                        End If
                        Dim strCodProd As String = dttPedido.Rows(i)("CodProd").ToString
                        .Add()
                        ' Column 0 of the query is the order line's Codigo in all of the item
                        ' queries.
                        .Item(.Count - 1)("CodPedAut") = dttPedido.Rows(i)(0).ToString
                        .Item(.Count - 1)("Qtd") = dttPedido.Rows(i)("Qtd").ToString
                        .Item(.Count - 1)("CodigoProduto") = strCodProd
                        .Item(.Count - 1)("Produto") = dttPedido.Rows(i)("Produto").ToString
                        ' Unit price is kept twice with four decimals, as ValorUnitario and
                        ' UniSemDesc. The line total has two decimals.
                        .Item(.Count - 1)("ValorUnitario") = Format(dttPedido.Rows(i)("ValorUnitario"), "0.0000")
                        .Item(.Count - 1)("UniSemDesc") = Format(dttPedido.Rows(i)("ValorUnitario"), "0.0000")
                        .Item(.Count - 1)("ValorTotal") = Format(dttPedido.Rows(i)("ValorTotal"), "0.00")
                        .Item(.Count - 1)("CodigoInterno") = dttPedido.Rows(i)("CodProdInterno").ToString
                        .Item(.Count - 1)("UM") = CorrigirUnidadeMedida(dttPedido.Rows(i)("UnidadeMedida").ToString)

                        Dim strCodBarra As String = dttPedido.Rows(i)("CodigoBarra").ToString
                        ' A barcode that fails the GTIN check is blanked. The dialog asks first
                        ' unless bolCodigoBarraIncorreto is already set. If the user declines, the
                        ' form is cleared and the load stops.
                        If Not ValidarCodigoBarraGTIN(strCodBarra) Then
                            If Not bolCodigoBarraIncorreto Then
                                frmCodBarraInvalido.lblTexto.Text = "Código de Barras do produto " & strNomeProd & " é inválido!" & vbCrLf & "Deseja inserir sem o código de barras?"
                                frmCodBarraInvalido.ShowDialog()
                                If bolCodigoBarraRetorno = True Then
                                    strCodBarra = ""
                                Else
                                    Limpar()
                                    Exit Sub
                                End If
                            Else
                                strCodBarra = ""
                            End If
                        End If
                        .Item(.Count - 1)("CodigoBarra") = strCodBarra

                        'codigo interno
                        If NomeEmpresa.Contains("IXROTEC") Then
                            If dttPedido.Rows(i)("CodigoBarra").ToString <> "" Then
                                .Item(.Count - 1)("CodInterno") = dttPedido.Rows(i)("CodigoBarra").ToString
                            End If
                        Else
                            .Item(.Count - 1)("CodInterno") = dttPedido.Rows(i)("CodInterno").ToString
                        End If
                        ' The line starts as "OK". Each missing fiscal item below sets it to
                        ' "NOK", and nothing in this method sets it back.
                        .Item(.Count - 1)("Ok") = "OK"

                        'pis, cofins, ipi
                        Dim dttTrib As DataTable = CarregarDataTable("SELECT CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS FROM Tributos where CodProd = " & strCodProd)
                        ' oipi is created even when no Tributos row exists. The ICMS step below
                        ' reads its vIPI in either case.
                        Dim oipi As New IPI
                        If dttTrib.Rows.Count > 0 Then
                            'ipi
                            If dttTrib.Rows(0)("CSTIPI").ToString <> "" Then
                                If dttTrib.Rows(0)("CodEnq").ToString = "" Then
                                    .Item(.Count - 1)("Ok") = "NOK"
                                End If
                            End If

                            'pis
                            If dttTrib.Rows(0)("CSTPIS").ToString = "" Then
                                .Item(.Count - 1)("Ok") = "NOK"
                            End If

                            'cofins
                            If dttTrib.Rows(0)("CSTCOFINS").ToString = "" Then
                                .Item(.Count - 1)("Ok") = "NOK"
                            End If

                            .Item(.Count - 1)("CSTIPI") = dttTrib.Rows(0)("CSTIPI").ToString
                            .Item(.Count - 1)("CSTPIS") = dttTrib.Rows(0)("CSTPIS").ToString
                            .Item(.Count - 1)("CSTCOFINS") = dttTrib.Rows(0)("CSTCOFINS").ToString
                            .Item(.Count - 1)("CodEnq") = dttTrib.Rows(0)("CodEnq").ToString
                            .Item(.Count - 1)("PerCOFINS") = dttTrib.Rows(0)("PerCOFINS").ToString

                            'ipi
                            oipi.CST = dttTrib.Rows(0)("CSTIPI").ToString
                            ' IPI, PIS and COFINS each get the line total rounded to two decimals
                            ' and their CST. An empty rate counts as 0, and the object's gerar
                            ' fills its base and value fields.
                            oipi.totalProd = CDec(Format(dttPedido.Rows(i)("ValorTotal"), "0.00"))
                            Dim strIPI As String = "0"
                            If dttTrib.Rows(0)("PerIPI").ToString <> "" Then
                                strIPI = CDec(dttTrib.Rows(0)("PerIPI").ToString)
                            End If
                            oipi.pIPI = CDec(strIPI)
                            oipi.gerar()
                            ' FormatNumber with 2 decimals stores the computed base, rate and
                            ' value as text in the grid.
                            .Item(.Count - 1)("VBCIPI") = FormatNumber(oipi.vBC, 2)
                            .Item(.Count - 1)("PerIPI") = FormatNumber(oipi.pIPI, 2)
                            .Item(.Count - 1)("ValIPI") = FormatNumber(oipi.vIPI, 2)

                            'pis
                            Dim opis As New PIS
                            opis.CST = dttTrib.Rows(0)("CSTPIS").ToString
                            opis.totalProd = CDec(Format(dttPedido.Rows(i)("ValorTotal"), "0.00"))
                            Dim strPis As String = "0"
                            If dttTrib.Rows(0)("PerPIS").ToString <> "" Then
                                strPis = dttTrib.Rows(0)("PerPIS").ToString
                            End If
                            opis.pPis = CDec(strPis)
                            opis.gerar()
                            .Item(.Count - 1)("VBCPIS") = FormatNumber(opis.vBC, 2)
                            .Item(.Count - 1)("PerPIS") = FormatNumber(opis.pPis, 2)
                            .Item(.Count - 1)("valPIS") = FormatNumber(opis.vPis, 2)

                            'cofins
                            Dim ocofins As New COFINS
                            ocofins.CST = dttTrib.Rows(0)("CSTCOFINS").ToString
                            ocofins.totalProd = CDec(Format(dttPedido.Rows(i)("ValorTotal"), "0.00"))
                            Dim strCofins As String = "0"
                            If dttTrib.Rows(0)("PerCOFINS").ToString <> "" Then
                                strCofins = dttTrib.Rows(0)("PerCOFINS").ToString
                            End If
                            ocofins.pCofins = CDec(strCofins)
                            ocofins.gerar()
                            .Item(.Count - 1)("VBCCOFINS") = FormatNumber(ocofins.vBC, 2)
                            .Item(.Count - 1)("PerCOFINS") = FormatNumber(ocofins.pCofins, 2)
                            .Item(.Count - 1)("valCOFINS") = FormatNumber(ocofins.vCofins, 2)
                        Else
                            ' No Tributos row means none of the IPI, PIS or COFINS columns are
                            ' filled, and the line is "NOK".
                            .Item(.Count - 1)("Ok") = "NOK"
                        End If

                        ' The Nfe table holds the product's ICMS fiscal data. Without a row, or
                        ' with an empty CST, the line is only marked "NOK" and its ICMS columns
                        ' stay empty.
                        Dim dttTributos As DataTable = CarregarDataTable("SELECT Codigo, CodProd, EXTIPI, Genero, UnidTrib, ValTrib, QtdTrib, MIPI, QtdN, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, CFOP, ICMSST, NCM, Regime, CalculoCred, UnidCom, ValCom, CodigoANP, UFComb, Cest, PerFCPUF, PerICMSUF FROM Nfe where CodProd = " & strCodProd)
                        If dttTributos.Rows.Count > 0 Then

                            'CST
                            If dttTributos.Rows(0)("CST").ToString <> "" Then
                                'ex tipi
                                .Item(.Count - 1)("EXTIPI") = dttTributos.Rows(0)("EXTIPI").ToString

                                'ncm
                                If dttTributos.Rows(0)("NCM").ToString <> "" Then
                                    ' NCM must have at least 8 characters, except for the exact
                                    ' value "99". For example, "8471" marks "NOK" and "99" passes.
                                    If dttTributos.Rows(0)("NCM").ToString.Length < 8 Then
                                        If dttTributos.Rows(0)("NCM").ToString <> "99" Then
                                            .Item(.Count - 1)("Ok") = "NOK"
                                        End If
                                    End If
                                Else
                                    .Item(.Count - 1)("Ok") = "NOK"
                                End If
                                .Item(.Count - 1)("Cest") = dttTributos.Rows(0)("Cest").ToString
                                .Item(.Count - 1)("NCM") = dttTributos.Rows(0)("NCM").ToString

                                'cst
                                Dim strCst As String = dttTributos.Rows(0)("CST").ToString
                                If strCst <> "" Then
                                    ' The CST length must match txtCRT. When it is "3", more than
                                    ' two characters is rejected; otherwise exactly two is
                                    ' rejected. For example, CRT 3 with "102" is blanked, and CRT
                                    ' 1 with "00" is blanked. A rejected CST is stored empty and
                                    ' the line is "NOK".
                                    If txtCRT.Text = "3" Then
                                        If strCst.Length > 2 Then
                                            strCst = ""
                                            .Item(.Count - 1)("Ok") = "NOK"
                                        End If
                                    Else
                                        If strCst.Length = 2 Then
                                            strCst = ""
                                            .Item(.Count - 1)("Ok") = "NOK"
                                        End If
                                    End If
                                End If

                                'Cest
                                If dttTributos.Rows(0)("Cest").ToString = "" Then 'Deixado de ser obrigatório para que empresas de mg, não tenham que validar, conforme notas técnicas Nt2016_001 e Nt2017_003 Rejeição: 756
                                    If cboTipoAmb.Text.Substring(0, 1) = "2" Then
                                        If strCst = "10" Or strCst = "30" Or strCst = "60" Or strCst = "70" Or strCst = "90" Or strCst = "201" Or strCst = "202" Or strCst = "203" Or strCst = "500" Or strCst = "900" Then
                                            .Item(.Count - 1)("Ok") = "NOK"
                                        End If
                                    End If
                                Else
                                    If dttTributos.Rows(0)("Cest").ToString.Length <> 7 Then
                                        If strCst = "10" Or strCst = "30" Or strCst = "60" Or strCst = "70" Or strCst = "90" Or strCst = "201" Or strCst = "202" Or strCst = "203" Or strCst = "500" Or strCst = "900" Then
                                            .Item(.Count - 1)("Ok") = "NOK"
                                        End If
                                    End If
                                End If
                                .Item(.Count - 1)("CSTICMS") = strCst

                                .Item(.Count - 1)("CFOP") = dttTributos.Rows(0)("CFOP").ToString
                                If dttTributos.Rows(0)("CFOP").ToString = "" Then
                                    .Item(.Count - 1)("Ok") = "NOK"
                                End If

                                'origem
                                If dttTributos.Rows(0)("Origem").ToString <> "" Then
                                    .Item(.Count - 1)("Origem") = dttTributos.Rows(0)("Origem").ToString
                                Else
                                    .Item(.Count - 1)("Ok") = "NOK"
                                End If

                                ' valBase is the raw line total. It is the base for the
                                ' approximate-tax and destination-state figures below.
                                Dim valBase As Double = dttPedido.Rows(i)("ValorTotal")
                                'imposto

                                If DeOlhoNoImposto Then
                                    ' An empty PorValorAproximado uses the TabelaIBPT rates for
                                    ' the line's NCM. Origem 0, 3, 4 or 5 takes AliqNac and any
                                    ' other takes AliqImp. For example, 200 at 13,45 gives 26,90.
                                    ' No IBPT row gives "0,00".
                                    If PorValorAproximado = "" Then
                                        Dim valAprox As Double = 0
                                        Dim dttAprox As DataTable = CarregarDataTable("SELECT AliqNac, AliqImp FROM TabelaIBPT where NCM = '" & dttTributos.Rows(0)("NCM").ToString & "'")
                                        If dttAprox.Rows.Count > 0 Then
                                            Dim aliqNac As Double = CDbl(dttAprox.Rows(0)("AliqNac").ToString)
                                            Dim aliqImp As Double = CDbl(dttAprox.Rows(0)("AliqImp").ToString)
                                            Select Case dttTributos.Rows(0)("Origem").ToString
                                                Case "0", "3", "4", "5"
                                                    valAprox = valBase * aliqNac / 100
                                                Case Else
                                                    valAprox = valBase * aliqImp / 100
                                            End Select
                                            .Item(.Count - 1)("ValAprox") = valAprox.ToString("0.00")
                                        Else
                                            .Item(.Count - 1)("ValAprox") = "0,00"
                                        End If
                                    Else
                                        ' A set PorValorAproximado is one percentage for every
                                        ' line. For example, "10" on 200 gives 20,00.
                                        Dim valAprox As Double = CDbl(PorValorAproximado)
                                        valAprox = valBase * valAprox / 100
                                        .Item(.Count - 1)("ValAprox") = valAprox.ToString("0.00")
                                    End If
                                End If

                                'modBC
                                .Item(.Count - 1)("ModBC") = dttTributos.Rows(0)("ModBC").ToString

                                'ICMS
                                .Item(.Count - 1)("ICMS") = dttTributos.Rows(0)("ICMS").ToString

                                'RedBC
                                .Item(.Count - 1)("RedBC") = dttTributos.Rows(0)("RedBC").ToString

                                'ModBCST
                                .Item(.Count - 1)("ModBCST") = dttTributos.Rows(0)("ModBCST").ToString

                                'RedBCST
                                .Item(.Count - 1)("RedBCST") = dttTributos.Rows(0)("RedBCST").ToString

                                'MVaST
                                .Item(.Count - 1)("MVaST") = dttTributos.Rows(0)("MVaST").ToString

                                'ICMSST
                                .Item(.Count - 1)("ICMSST") = dttTributos.Rows(0)("ICMSST").ToString

                                'Cálculo do Crédito
                                .Item(.Count - 1)("CalcCred") = dttTributos.Rows(0)("CalculoCred").ToString

                                'codigo anp
                                .Item(.Count - 1)("CodigoANP") = dttTributos.Rows(0)("CodigoANP").ToString

                                'ufcomb
                                .Item(.Count - 1)("UFComb") = dttTributos.Rows(0)("UFComb").ToString

                                'calculo do icms
                                Dim oicms As New ICMS
                                ' oicms gets the rounded line total and the product's CST. It also
                                ' gets the IPI value from oipi, so IPI must be computed before
                                ' ICMS.
                                oicms.totalProd = CDec(Format(dttPedido.Rows(i)("ValorTotal"), "0.00"))

                                'CST
                                oicms.CST = dttTributos.Rows(0)("CST").ToString

                                'IPI para BC do ICMS
                                oicms.IPI = oipi.vIPI

                                'BC
                                If Not dttPedido.Rows(i)("ValorTotal").ToString.Equals("") Then
                                    oicms.bcEstabelecida = dttPedido.Rows(i)("ValorTotal").ToString
                                End If
                                'MODBC
                                oicms.modBC = dttTributos.Rows(0)("ModBC").ToString
                                'REDBC
                                If Not dttTributos.Rows(0)("RedBC").ToString.Equals("") Then
                                    oicms.pRedBC = dttTributos.Rows(0)("RedBC").ToString
                                End If
                                'ICMS
                                If Not dttTributos.Rows(0)("ICMS").ToString.Equals("") Then
                                    oicms.pICMS = dttTributos.Rows(0)("ICMS").ToString
                                End If
                                'Mva
                                If Not dttTributos.Rows(0)("MVaST").ToString.Equals("") Then
                                    oicms.mva = dttTributos.Rows(0)("MVaST").ToString
                                End If
                                'ICMSST
                                If Not dttTributos.Rows(0)("ICMSST").ToString.Equals("") Then
                                    oicms.pICMSST = dttTributos.Rows(0)("ICMSST").ToString
                                End If
                                'mvaST
                                If Not dttTributos.Rows(0)("MVaST").ToString.Equals("") Then
                                    oicms.mvaST = dttTributos.Rows(0)("MVaST").ToString
                                End If
                                'BCST
                                If Not dttPedido.Rows(i)("ValorTotal").ToString.Equals("") Then
                                    oicms.bcEstabelecidaST = dttPedido.Rows(i)("ValorTotal").ToString
                                End If
                                'MODBCST
                                oicms.modBCST = dttTributos.Rows(0)("ModBCST").ToString
                                'REDBCST
                                If Not dttTributos.Rows(0)("RedBCST").ToString.Equals("") Then
                                    oicms.pRedBCST = dttTributos.Rows(0)("RedBCST").ToString
                                End If
                                ' gerar computes the ICMS and ST bases and values. Only after it
                                ' runs are they read back into the grid.
                                oicms.gerar()

                                .Item(.Count - 1)("VBCICMS") = FormatNumber(oicms.vBC, 2)
                                .Item(.Count - 1)("ICMS") = FormatNumber(oicms.pICMS, 2)
                                .Item(.Count - 1)("ValICMS") = FormatNumber(oicms.vICMS, 2)
                                .Item(.Count - 1)("RedBC") = FormatNumber(oicms.pRedBC, 2)
                                .Item(.Count - 1)("VBCST") = FormatNumber(oicms.vBCST, 2)
                                .Item(.Count - 1)("ICMSST") = FormatNumber(oicms.pICMSST, 2)
                                .Item(.Count - 1)("ValICMSST") = FormatNumber(oicms.vICMSST, 2)
                                .Item(.Count - 1)("RedBCST") = FormatNumber(oicms.pRedBCST, 2)
                                .Item(.Count - 1)("MVaST") = FormatNumber(oicms.mvaST, 2)

                                'iCMS UF DEST
                                If cboIdDest.SelectedIndex = 1 And cboIndIEDest.SelectedIndex = 2 And cboIndFinal.SelectedIndex = 1 And cboUF.Text <> cboUFCli.Text Then
                                    Dim ValAproxFCPUF As Double = 0
                                    Dim ValAproxICMSUF As Double = 0
                                    Dim vBCFCPUFST As Double = valBase
                                    Dim aliqicmsInterUF As Double = clsICMSUFInter.AliquotaInterestadual(cboUF.Text, cboUFCli.Text)
                                    Dim pICMSInterPartilhaUF As Double = clsICMSUFInter.AliquotaPartilhaDestino()
                                    Dim pICMSInterPartilhaUFRemet As Double = clsICMSUFInter.AliquotaPartilhaOrigem()
                                    Dim ValICMSRem As Double = 0
                                    Dim ValICMSDest As Double = 0
                                    Dim ValICMSRemet As Double = 0
                                    Dim ICMSInter As Double

                                    ' Empty PerFCPUF or PerICMSUF counts as 0. The FCP value is
                                    ' added only when its rate is positive.
                                    If dttTributos.Rows(0)("PerFCPUF").ToString <> "" Then
                                        ValAproxFCPUF = dttTributos.Rows(0)("PerFCPUF")
                                    End If
                                    If dttTributos.Rows(0)("PerICMSUF").ToString <> "" Then
                                        ValAproxICMSUF = dttTributos.Rows(0)("PerICMSUF")
                                    End If

                                    If ValAproxFCPUF > 0 Then
                                        ValICMSRem = vBCFCPUFST * ValAproxFCPUF / 100
                                    End If

                                    ' ICMSInter is the difference between the destination rate and
                                    ' the interstate rate on valBase. It is then split by the
                                    ' destination and origin shares, with FCP added to the
                                    ' destination part. For example, with 1000, 18 and 12 the
                                    ' difference is 60. A destination share of 100 plus FCP at 2
                                    ' gives 80.
                                    ICMSInter = vBCFCPUFST * ValAproxICMSUF / 100 - (vBCFCPUFST * aliqicmsInterUF / 100)
                                    ValICMSDest = (ICMSInter * pICMSInterPartilhaUF / 100) + ValICMSRem
                                    ValICMSRemet = ICMSInter * pICMSInterPartilhaUFRemet / 100

                                    .Item(.Count - 1)("ValBCUFDest") = vBCFCPUFST.ToString("0.00")
                                    .Item(.Count - 1)("PerFCPUFDest") = ValAproxFCPUF.ToString("0.00")
                                    .Item(.Count - 1)("PerICMSUFDest") = ValAproxICMSUF.ToString("0.00")
                                    .Item(.Count - 1)("PerICMSInter") = aliqicmsInterUF.ToString("0.00")
                                    .Item(.Count - 1)("PerICMSInterPart") = pICMSInterPartilhaUF.ToString("0.00")
                                    .Item(.Count - 1)("ValFCPUFDest") = ValICMSRem.ToString("0.00")
                                    .Item(.Count - 1)("ValICMSUFDest") = ValICMSDest.ToString("0.00")
                                    .Item(.Count - 1)("ValICMSUFRemet") = ValICMSRemet.ToString("0.00")
                                End If

                            Else
                                'NÃO CADASTROU CST
                                .Item(.Count - 1)("Ok") = "NOK"
                            End If
                        Else
                            'NÃO CADASTROU DADOS FISCAIS
                            .Item(.Count - 1)("Ok") = "NOK"
                        End If

                    End With
                End If
            Next
        Next

        ' Pages 6 and 3 are selected before settling on page 1, so each of them is shown once
        ' before Calcular totals the rebuilt grid.
        XtraTabControl1.SelectedTabPageIndex = 6
        XtraTabControl1.SelectedTabPageIndex = 3
        XtraTabControl1.SelectedTabPageIndex = 1
        Calcular()

        ' For a single code on the first rdgNfe option, an 'A PRAZO' receipt also switches the
        ' payment indicator to index 1.
        If intCod.Length = 1 Then
            If rdgNfe.SelectedIndex = 0 Then
                Dim dttRec As DataTable = Nothing
                Select Case NanoSegmento
                    Case "0"
                        dttRec = CarregarDataTable("SELECT Codigo FROM Recebimento where CodConfig = " & CodConfig & " and CodigoPedido = '" & Replace(txtCodPed.Text, "'", "''") & "' and FormaPagamento = 'A PRAZO'")
                    Case "1"
                        Select Case rdgNfe.SelectedIndex
                            Case 0 'PEDIDO
                                dttRec = CarregarDataTable("SELECT Codigo FROM Recebimento where CodConfig = " & CodConfig & " and CodOrdem = " & Val(txtCodPed.Text) & " and FormaPagamento = 'A PRAZO'")
                            Case 1 'CONSIGNAÇÃO
                                dttRec = CarregarDataTable("SELECT Codigo FROM Recebimento where CodConfig = 0 and CodOrdem = 0 and FormaPagamento = 'A PRAZO'")
                        End Select
                End Select
                If dttRec.Rows.Count > 0 Then
                    cboIndPag.SelectedIndex = 1
                End If
            End If
        End If

        ' Only a load that reaches this point arms the guard checked at the top of the method.
        bolJaPassou = True

    End Sub

End Class
