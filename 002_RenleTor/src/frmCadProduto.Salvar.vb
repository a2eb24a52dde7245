Imports RenleTor.clsFuncoes
Partial Public Class frmCadProduto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Saves the product form in two stages. It validates the fields, then inserts a new row when
    ''' bolAlterado is False or updates row intCodPro when it is True. Each stage branches on
    ''' NanoBanco: "0" uses Inserir/Atualizar, any other value uses InserirAccess/AtualizarAccess.
    ''' The Nfe and Tributos rows always go through clsSqlParametros.Executar and CarregarDataTable,
    ''' whichever branch runs.
    ''' </summary>
    Private Sub btnSalvar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalvar.ItemClick
        ' When the connection test fails, the method returns before validation, so nothing is
        ' validated or written.
        If Not TesteConexao() Then Exit Sub

        txtNome.Focus()

        ' Each required field is checked in order and the first failure ends the method. At that
        ' point no row, log or tax record has been touched.
        If Not Validar(txtNome) Then Exit Sub
        If Not Validar(cboUniMed) Then Exit Sub
        If Not Validar(cboGrp) Then Exit Sub
        If Not Validar(txtValCus) Then Exit Sub
        If Not Validar(txtVal) Then Exit Sub

        ' The tax fields are required only when EmiteNFE is set. Without it they may be blank, and
        ' the prefix extraction below then keeps them blank.
        If EmiteNFE Then 'Se for EmiteNota valida mais os impostos.
            If Not Validar(cboRegime) Then Exit Sub
            If Not Validar(txtNfeNCM) Then Exit Sub
            If Not Validar(cboOrigem) Then Exit Sub
            If Not Validar(cboNfeCST) Then Exit Sub
            If Not Validar(cboCSTPIS) Then Exit Sub
            If Not Validar(cboCSTCOFINS) Then Exit Sub
            ' The enquadramento code is demanded only once a CST IPI has been picked, so a product
            ' without IPI may leave txtCodEnq empty.
            If cboCSTIPI.Text <> "" Then
                If Not Validar(txtCodEnq) Then Exit Sub
            End If
        End If

        ' Only the leading code of the CST combo text is stored. The text must hold at least two
        ' or three characters, or Substring throws before anything is saved.
        Dim CST As String = cboNfeCST.Text
        If CST <> "" Then
            ' The length depends on the regime. With text "12345", index 0 stores "12" and any
            ' other index stores "123". A blank combo skips the cut and stores "".
            If cboRegime.SelectedIndex = 0 Then 'Simples
                CST = CST.Substring(0, 2)
            Else 'Outros
                CST = CST.Substring(0, 3)
            End If
        End If

        ' Origem, ModBC and ModBCST keep their first character. CSTIPI, CSTPIS and CSTCOFINS keep
        ' their first two. Each is cut only when not blank, since Substring on a shorter text
        ' would throw.
        Dim Origem As String = cboOrigem.Text
        If Origem <> "" Then Origem = Origem.Substring(0, 1)

        Dim ModBC As String = cboModBC.Text
        If ModBC <> "" Then ModBC = ModBC.Substring(0, 1)

        Dim ModBCST As String = cboModBCST.Text
        If ModBCST <> "" Then ModBCST = ModBCST.Substring(0, 1)

        Dim CSTIPI As String = cboCSTIPI.Text
        If CSTIPI <> "" Then CSTIPI = CSTIPI.Substring(0, 2)

        Dim CSTPIS As String = cboCSTPIS.Text
        If CSTPIS <> "" Then CSTPIS = CSTPIS.Substring(0, 2)

        Dim CSTCOFINS As String = cboCSTCOFINS.Text
        If CSTCOFINS <> "" Then CSTCOFINS = CSTCOFINS.Substring(0, 2)

        txtCodInt.Focus()

        ' A checked Inativar box must be confirmed. MsgBox style 36 is a question icon with Yes/No
        ' buttons. Answering No unchecks the box, and the save goes on with the product active.
        If chkInativar.Checked = True Then
            If MsgBox("Tem certeza que deseja inativar este produto?", 36) = vbNo Then chkInativar.Checked = False
        End If

        ' bolAlterado picks the path: False creates a new product, True rewrites the row whose
        ' Codigo is intCodPro. The insert branch also sets intCodPro to the new code.
        If Not bolAlterado Then
            ' The two backends get different literals. Here Valor, ValorCusto and Comissao go
            ' unquoted and Inativo goes quoted as 'True'/'False'. The other branch quotes the
            ' numbers and leaves Inativo bare.
            If NanoBanco = "0" Then
                ' A blank internal code is generated before the INSERT, so the CodigoInterno
                ' written and later used in the lookup and the log is the generated one.
                If txtCodInt.Text.Trim = "" Then GerCodigo()
                ' Apostrophes are removed from the name, while the location, maker, group and
                ' notes go through TextoSql. Tipo is fixed to VENDA, Comissao to 0, and
                ' NivelComboCodCF and Locacao2 to empty. Data is today's date.
                If clsFuncoes.Inserir("INSERT INTO Produto (Nome, UnidadeMedida, Valor, ValorCusto, Locacao,  " & _
                    "CodigoInterno, Porcentagens, Fabricante, Grupo, Obs, Data, CodigoBarra, NivelComboCodCF, " & _
                    "Setor, Tipo, Inativo, Comissao, Locacao2) VALUES ('" & _
                   txtNome.Text.Trim.Replace("'", "") & "','" & cboUniMed.Text.Trim & "'," & Num(txtVal.Text.Trim) & "," & _
                    Num(txtValCus.Text.Trim) & ",'" & TextoSql(txtLoc.Text.Trim) & "','" & txtCodInt.Text.Trim & "','" & _
                    txtPor1.Text.Trim & "','" & TextoSql(cboFabricante.Text.Trim) & "','" & TextoSql(cboGrp.Text.Trim) & "','" & _
                    TextoSql(txtObs.Text.Trim) & "','" & Date.Today & "','" & txtCodBarra.Text.Trim & "','','" & _
                    cboSet.Text.Trim & "','" & "VENDA" & "','" & chkInativar.Checked & "',0,'')") Then

                    ' The success message appears before the product code is resolved and before
                    ' the Log, Nfe and Tributos inserts. The results of those later calls are not
                    ' checked.
                    MsgBox("Produto " & txtNome.Text.Trim & " cadastrado com sucesso!", MsgBoxStyle.Information)
                    ' The fallback code is the value GerarCodigo returns minus one; a return of
                    ' "58" gives 57. It stands only if the lookup below finds no row.
                    Dim CodPro As Integer = Val(GerarCodigo("Produto", "Codigo", 0)) - 1
                    intCodPro = CodPro
                    ' The new row is found again by the same name, internal code, unit and group
                    ' that were inserted. Ordering by Codigo descending makes the newest of any
                    ' duplicates win.
                    Dim dt As DataTable = CarregarDataTable("SELECT Codigo FROM Produto where Nome = '" & _
                    txtNome.Text.Trim.Replace("'", "") & "' and CodigoInterno = '" & txtCodInt.Text.Trim & "' and " & _
                    "UnidadeMedida = '" & cboUniMed.Text.Trim & "' and Grupo = '" & TextoSql(cboGrp.Text.Trim) & "' " & _
                    "order by Codigo Desc")
                    ' When a row matches, its Codigo replaces the fallback, both in CodPro and in
                    ' the form field intCodPro.
                    If dt.Rows.Count > 0 Then
                        CodPro = CInt(dt.Rows(0).Item("Codigo").ToString)
                        intCodPro = CodPro
                    End If

                    ' One CADASTRO row is written to Log. Antigo is empty, Novo is "internal code
                    ' - name", and both Coluna and Tabela are PRODUTO.
                    clsFuncoes.Inserir("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, Motivo, " & _
                        "CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'','" & _
                        txtCodInt.Text.Trim & " - " & txtNome.Text & "','" & "PRODUTO" & "','" & "PRODUTO" & "'," & _
                        "'" & "CADASTRO" & "'," & CodConfig & ")")

                    ' The Nfe row is keyed by the resolved CodPro. CST, Origem, ModBC and ModBCST
                    ' are the prefixes cut above, CFOP comes from strCfopDoProduto, and Regime is
                    ' the full combo text. The trailing arguments follow @p0 to @p13 in order.
                    clsSqlParametros.Executar("INSERT INTO Nfe (CodProd, EXTIPI, Genero, CST, Origem, ModBC, ICMS, RedBC, " & _
                       "ModBCST, RedBCST, MVaST, CFOP, ICMSST, NCM, Regime, CalculoCred, CodigoANP, UFComb, Cest, " & _
                       "PerFCPUF, PerICMSUF) VALUES (" & CodPro & ",@p0,@p1,'" & _
                       CST & "','" & Origem & "','" & ModBC & "',@p2,@p3,'" & _
                       ModBCST & "',@p4,@p5,'" & strCfopDoProduto & "'," & _
                       "@p6,@p7,'" & _
                       cboRegime.Text & "',@p8,@p9,@p10,@p11" & _
                       ",@p12,@p13)", txtEXTIPI.Text, txtGenero.Text, txtNfeICMS.Text.Trim, txtRedBC.Text.Trim, txtRedBCST.Text.Trim, txtMVAST.Text.Trim, txtICMSST.Text.Trim, txtNfeNCM.Text.Trim, txtCalcCred.Text.Trim, cboCodigoANP.Text, cboUF.Text, txtCest.Text, txtPerFCPUF.Text, txtPerICMSUF.Text)

                    ' The Tributos row holds the three two-character CST prefixes inline. The IPI,
                    ' PIS and COFINS rates and the enquadramento code are passed for @p0 to @p3.
                    clsSqlParametros.Executar("INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, " & _
                        "CSTCOFINS, PerCOFINS) Values (" & CodPro & ",'" & CSTIPI & "',@p0,@p1,'" & _
                        CSTPIS & "',@p2,'" & CSTCOFINS & "',@p3)", txtAliquotaIPI.Text, txtCodEnq.Text, txtAliquotaPIS.Text, txtAliquotaCOFINS.Text)

                    ' When the form was opened with Tag "VENDA", the new code goes back through
                    ' CodigoDoProduto and bolSalvo flags the save. The form then clears and
                    ' closes, skipping the grid refresh at the end.
                    If Me.Tag = "VENDA" Then
                        CodigoDoProduto = CodPro
                        bolSalvo = True
                        Limpar()
                        Me.Close()
                        Exit Sub
                    End If
                Else
                    ' A failed product INSERT leaves the form filled. No Log, Nfe or Tributos row
                    ' is written.
                    MsgBox("Os dados não foram salvos!", MsgBoxStyle.Information)
                    Exit Sub
                End If
            Else
                ' This branch follows the same steps as the one above, using the *Access insert
                ' helpers for the product and log rows.
                If txtCodInt.Text.Trim = "" Then GerCodigo()
                ' Here Valor, ValorCusto and Comissao are quoted, and Inativo is concatenated bare
                ' as True or False.
                If clsFuncoes.InserirAccess("INSERT INTO Produto (Nome, UnidadeMedida, Valor, ValorCusto, Locacao, " & _
                "CodigoInterno, Porcentagens, Fabricante, Grupo, Obs, Data, CodigoBarra, NivelComboCodCF, Setor, Tipo, " & _
                "Inativo, Comissao, Locacao2) VALUES ('" & _
               txtNome.Text.Trim.Replace("'", "") & "','" & cboUniMed.Text.Trim & "','" & Num(txtVal.Text.Trim) & "','" & _
                Num(txtValCus.Text.Trim) & "','" & TextoSql(txtLoc.Text.Trim) & "','" & txtCodInt.Text.Trim & "','" & _
                txtPor1.Text.Trim & "','" & TextoSql(cboFabricante.Text.Trim) & "','" & TextoSql(cboGrp.Text.Trim) & "','" & _
                TextoSql(txtObs.Text.Trim) & "','" & Date.Today & "','" & txtCodBarra.Text.Trim & "','','" & _
                cboSet.Text.Trim & "','VENDA'," & chkInativar.Checked & ",'0','')") Then

                    MsgBox("Produto " & txtNome.Text.Trim & " cadastrado com sucesso!", MsgBoxStyle.Information)
                    Dim CodPro As Integer = Val(GerarCodigo("Produto", "Codigo", 0)) - 1
                    intCodPro = CodPro
                    ' This lookup compares Grupo with the raw combo text, where the insert above
                    ' stored TextoSql of it.
                    Dim dt As DataTable = CarregarDataTable("SELECT Codigo FROM Produto where Nome = '" & _
                    txtNome.Text.Trim.Replace("'", "") & "' and CodigoInterno = '" & txtCodInt.Text.Trim & "' and " & _
                    "UnidadeMedida = '" & cboUniMed.Text.Trim & "' and Grupo = '" & cboGrp.Text.Trim & "' " & _
                    "order by Codigo Desc")
                    If dt.Rows.Count > 0 Then
                        CodPro = CInt(dt.Rows(0).Item("Codigo").ToString)
                        intCodPro = CodPro
                    End If

                    clsFuncoes.InserirAccess("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, Motivo, " & _
                        "CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'','" & _
                        txtCodInt.Text.Trim & " - " & txtNome.Text & "','" & "PRODUTO" & "','" & "PRODUTO" & "'," & _
                        "'" & "CADASTRO" & "'," & CodConfig & ")")

                    clsSqlParametros.Executar("INSERT INTO Nfe (CodProd, EXTIPI, Genero, CST, Origem, ModBC, ICMS, RedBC, " & _
                       "ModBCST, RedBCST, MVaST, CFOP, ICMSST, NCM, Regime, CalculoCred, CodigoANP, UFComb, Cest, " & _
                       "PerFCPUF, PerICMSUF) VALUES (" & CodPro & ",@p0,@p1,'" & _
                       CST & "','" & Origem & "','" & ModBC & "',@p2,@p3,'" & _
                       ModBCST & "',@p4,@p5,'" & strCfopDoProduto & "'," & _
                       "@p6,@p7,'" & _
                       cboRegime.Text & "',@p8,@p9,@p10,@p11" & _
                       ",@p12,@p13)", txtEXTIPI.Text, txtGenero.Text, txtNfeICMS.Text.Trim, txtRedBC.Text.Trim, txtRedBCST.Text.Trim, txtMVAST.Text.Trim, txtICMSST.Text.Trim, txtNfeNCM.Text.Trim, txtCalcCred.Text.Trim, cboCodigoANP.Text, cboUF.Text, txtCest.Text, txtPerFCPUF.Text, txtPerICMSUF.Text)

                    clsSqlParametros.Executar("INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, " & _
                        "CSTCOFINS, PerCOFINS) Values (" & CodPro & ",'" & CSTIPI & "',@p0,@p1,'" & _
                        CSTPIS & "',@p2,'" & CSTCOFINS & "',@p3)", txtAliquotaIPI.Text, txtCodEnq.Text, txtAliquotaPIS.Text, txtAliquotaCOFINS.Text)

                    If Me.Tag = "VENDA" Then
                        CodigoDoProduto = CodPro
                        bolSalvo = True
                        Limpar()
                        Me.Close()
                        Exit Sub
                    End If
                Else
                    MsgBox("Os dados não foram salvos!", MsgBoxStyle.Information)
                    Exit Sub
                End If
            End If
        Else
            ' The update path needs intCodPro to hold the code of the loaded product, since every
            ' statement below filters on it.
            If NanoBanco = "0" Then
                ' Every column is rewritten from the form, not only the changed ones. Data becomes
                ' today, Tipo becomes VENDA, Comissao becomes 0, and NivelComboCodCF and Locacao2
                ' are emptied on each save.
                If clsFuncoes.Atualizar("UPDATE Produto SET CodigoInterno ='" & txtCodInt.Text.Trim & "', Nome='" & _
                    txtNome.Text.Trim.Replace("'", "") & "', UnidadeMedida='" & cboUniMed.Text.Trim & "', ValorCusto=" & _
                    Num(txtValCus.Text.Trim) & ", Valor=" & Num(txtVal.Text.Trim) & ", Locacao='" & TextoSql(txtLoc.Text.Trim) & _
                     "', Porcentagens='" & txtPor1.Text.Trim & "', Fabricante = '" & TextoSql(cboFabricante.Text.Trim) & "', Grupo = '" & _
                    TextoSql(cboGrp.Text.Trim) & "', Obs = '" & TextoSql(txtObs.Text.Trim) & "', Data ='" & Date.Today & "', CodigoBarra ='" & _
                    txtCodBarra.Text.Trim & "', NivelComboCodCF ='', Setor ='" & cboSet.Text.Trim & "', " & _
                    "Tipo ='VENDA', Inativo = '" & chkInativar.Checked & "', Comissao = 0, " & _
                    "Locacao2 = '' where Codigo = " & intCodPro) Then

                    ' Each audited field is compared as trimmed text with its str snapshot, and
                    ' each difference adds its own ALTERAÇÃO row to Log. Because the comparison is
                    ' on text, "10,0" against "10,00" counts as a change.
                    If txtNome.Text.Trim <> strNome.Trim Then
                        clsFuncoes.Inserir("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                        "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                        strNome & "','" & txtNome.Text.Trim.Replace("'", "") & "','NOME','PRODUTO','ALTERAÇÃO'," & CodConfig & ")")
                    End If

                    ' The internal code and the barcode are logged as plain old and new values,
                    ' with no product name attached.
                    If txtCodInt.Text.Trim <> strCodInterno.Trim Then
                        clsFuncoes.Inserir("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                       "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                       strCodInterno & "','" & txtCodInt.Text.Trim & "','CÓDIGO INTERNO','PRODUTO','ALTERAÇÃO'," & _
                       CodConfig & ")")
                    End If

                    If txtCodBarra.Text.Trim <> strCodBarra.Trim Then
                        clsFuncoes.Inserir("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                        "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                        strCodBarra & "','" & txtCodBarra.Text.Trim & "','CÓDIGO BARRA','PRODUTO','ALTERAÇÃO'," & _
                        CodConfig & ")")
                    End If

                    ' For a price change, Antigo is "old - name" and Novo is "new Cód. code". For
                    ' example, 10,00 to 12,00 on PARAFUSO, code 77, logs "10,00 - PARAFUSO" and
                    ' "12,00 Cód. 77".
                    If txtVal.Text.Trim <> strValorVenda.Trim Then
                        clsFuncoes.Inserir("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                        "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                         strValorVenda & " - " & txtNome.Text.Trim.Replace("'", "") & "','" & txtVal.Text.Trim & " Cód. " & _
                         txtCodInt.Text.Trim & "','VALOR VENDA','PRODUTO','ALTERAÇÃO'," & CodConfig & ")")
                    End If

                    If txtValCus.Text.Trim <> strValorCusto.Trim Then
                        clsFuncoes.Inserir("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                        "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                         strValorCusto & " - " & txtNome.Text.Trim.Replace("'", "") & "','" & txtValCus.Text.Trim & " Cód. " & _
                         txtCodInt.Text.Trim & "','VALOR CUSTO','PRODUTO','ALTERAÇÃO'," & CodConfig & ")")
                    End If

                    ' Only the move from active to inactive is logged, meaning checked now while
                    ' bolInativo is False. Reactivating a product writes no Log row.
                    If chkInativar.Checked AndAlso Not bolInativo Then
                        clsFuncoes.Inserir("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                        "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                          "Produto Ativo" & "','" & txtNome.Text.Trim.Replace("'", "") & " - INATIVO" & "','INATIVO','PRODUTO','ALTERAÇÃO'," & _
                        CodConfig & ")")
                    End If

                    ' The message comes before the tax rows are written. Their results are not
                    ' checked.
                    MsgBox("Produto " & txtNome.Text.Trim & " alterado com sucesso!", MsgBoxStyle.Information)

                    ' The tax rows are upserted. A product with no Tributos row gets one inserted,
                    ' otherwise its row is updated, so products saved before these rows existed
                    ' are filled in here.
                    Dim dtTributos As DataTable = clsFuncoes.CarregarDataTable("SELECT Codigo FROM Tributos where CodProd = " & intCodPro)
                    If dtTributos.Rows.Count = 0 Then
                        clsSqlParametros.Executar("INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, " & _
                         "CSTCOFINS, PerCOFINS) Values (" & intCodPro & ",'" & CSTIPI & "',@p0,@p1,'" & _
                         CSTPIS & "',@p2,'" & CSTCOFINS & "',@p3)", txtAliquotaIPI.Text, txtCodEnq.Text, txtAliquotaPIS.Text, txtAliquotaCOFINS.Text)
                    Else
                        clsSqlParametros.Executar("UPDATE Tributos SET CSTIPI = '" & CSTIPI & "', PerIPI = " & _
                        "@p0, CodEnq = @p1, CSTPIS = '" & CSTPIS & "', PerPIS = " & _
                         "@p2, CSTCOFINS = '" & CSTCOFINS & "', PerCOFINS = @p3" & _
                         " where CodProd = " & intCodPro, txtAliquotaIPI.Text, txtCodEnq.Text, txtAliquotaPIS.Text, txtAliquotaCOFINS.Text)
                    End If

                    ' The same upsert is applied to Nfe. The values are the same as in the insert
                    ' path, with intCodPro as the key.
                    Dim dtNfe As DataTable = clsFuncoes.CarregarDataTable("SELECT Codigo FROM Nfe where CodProd = " & intCodPro)
                    If dtNfe.Rows.Count = 0 Then
                        clsSqlParametros.Executar("INSERT INTO Nfe (CodProd, EXTIPI, Genero, CST, Origem, ModBC, ICMS, RedBC, " & _
                       "ModBCST, RedBCST, MVaST, CFOP, ICMSST, NCM, Regime, CalculoCred, CodigoANP, UFComb, Cest, " & _
                       "PerFCPUF, PerICMSUF) VALUES (" & intCodPro & ",@p0,@p1,'" & _
                        CST & "','" & Origem & "','" & ModBC & "',@p2,@p3,'" & _
                        ModBCST & "',@p4,@p5,'" & strCfopDoProduto & "'," & _
                       "@p6,@p7,'" & _
                       cboRegime.Text & "',@p8,@p9,@p10,@p11" & _
                       ",@p12,@p13)", txtEXTIPI.Text, txtGenero.Text, txtNfeICMS.Text.Trim, txtRedBC.Text.Trim, txtRedBCST.Text.Trim, txtMVAST.Text.Trim, txtICMSST.Text.Trim, txtNfeNCM.Text.Trim, txtCalcCred.Text.Trim, cboCodigoANP.Text, cboUF.Text, txtCest.Text, txtPerFCPUF.Text, txtPerICMSUF.Text)
                    Else
                        clsSqlParametros.Executar("UPDATE Nfe SET EXTIPI = @p0, Genero = @p1, CST = '" & _
                        CST & "', Origem = '" & Origem & "', ModBC = '" & ModBC & "', ICMS = @p2, RedBC = " & _
                         "@p3, ModBCST = '" & ModBCST & "', RedBCST = @p4, " & _
                         "MVaST = @p5, CFOP = '" & strCfopDoProduto & "', ICMSST = @p6, NCM = " & _
                        "@p7, Regime = '" & _
                        cboRegime.Text & "', CalculoCred = @p8, CodigoANP = @p9, " & _
                        "UFComb = @p10, Cest = @p11, PerFCPUF = @p12, PerICMSUF = " & _
                        "@p13 where CodProd = " & intCodPro, txtEXTIPI.Text, txtGenero.Text, txtNfeICMS.Text.Trim, txtRedBC.Text.Trim, txtRedBCST.Text.Trim, txtMVAST.Text.Trim, txtICMSST.Text.Trim, txtNfeNCM.Text.Trim, txtCalcCred.Text.Trim, cboCodigoANP.Text, cboUF.Text, txtCest.Text, txtPerFCPUF.Text, txtPerICMSUF.Text)
                    End If

                Else
                    ' A failed UPDATE leaves the form as typed. No log entries are made and no tax
                    ' rows are touched.
                    MsgBox("Os dados não foram salvos!", MsgBoxStyle.Information)
                    Exit Sub
                End If
            Else
                ' The Access form of the same UPDATE quotes ValorCusto, Valor and Comissao, and
                ' leaves Inativo as a bare True or False.
                If clsFuncoes.AtualizarAccess("UPDATE Produto SET CodigoInterno ='" & txtCodInt.Text.Trim & "', Nome='" & _
                  txtNome.Text.Trim.Replace("'", "") & "', UnidadeMedida='" & cboUniMed.Text.Trim & "', ValorCusto= '" & _
                  Num(txtValCus.Text.Trim) & "', Valor= '" & Num(txtVal.Text.Trim) & "', Locacao='" & TextoSql(txtLoc.Text.Trim) & _
                   "', Porcentagens='" & txtPor1.Text.Trim & "', Fabricante = '" & TextoSql(cboFabricante.Text.Trim) & "', Grupo = '" & _
                  TextoSql(cboGrp.Text.Trim) & "', Obs = '" & TextoSql(txtObs.Text.Trim) & "', Data ='" & Date.Today & "', CodigoBarra ='" & _
                  txtCodBarra.Text.Trim & "',NivelComboCodCF ='', Setor ='" & cboSet.Text.Trim & "', " & _
                  "Tipo ='VENDA', Inativo = " & chkInativar.Checked & ", Comissao = '0', " & _
                  "Locacao2 = '' where Codigo = " & intCodPro) Then

                    ' The audit rows match the branch above but go through InserirAccess.
                    If txtNome.Text.Trim <> strNome.Trim Then
                        clsFuncoes.InserirAccess("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                        "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                        strNome & "','" & txtNome.Text.Trim.Replace("'", "") & "','NOME','PRODUTO','ALTERAÇÃO'," & CodConfig & ")")
                    End If

                    If txtCodInt.Text.Trim <> strCodInterno.Trim Then
                        clsFuncoes.InserirAccess("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                       "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                       strCodInterno & "','" & txtCodInt.Text.Trim & "','CÓDIGO INTERNO','PRODUTO','ALTERAÇÃO'," & _
                       CodConfig & ")")
                    End If

                    If txtCodBarra.Text.Trim <> strCodBarra.Trim Then
                        clsFuncoes.InserirAccess("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                        "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                        strCodBarra & "','" & txtCodBarra.Text.Trim & "','CÓDIGO BARRA','PRODUTO','ALTERAÇÃO'," & _
                        CodConfig & ")")
                    End If

                    If txtVal.Text.Trim <> strValorVenda.Trim Then
                        clsFuncoes.InserirAccess("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                        "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                         strValorVenda & " - " & txtNome.Text.Trim.Replace("'", "") & "','" & txtVal.Text.Trim & " Cód. " & _
                         txtCodInt.Text.Trim & "','VALOR VENDA','PRODUTO','ALTERAÇÃO'," & CodConfig & ")")
                    End If

                    If txtValCus.Text.Trim <> strValorCusto.Trim Then
                        clsFuncoes.InserirAccess("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                        "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                         strValorCusto & " - " & txtNome.Text.Trim.Replace("'", "") & "','" & txtValCus.Text.Trim & " Cód. " & _
                         txtCodInt.Text.Trim & "','VALOR CUSTO','PRODUTO','ALTERAÇÃO'," & CodConfig & ")")
                    End If

                    If chkInativar.Checked AndAlso Not bolInativo Then
                        clsFuncoes.InserirAccess("INSERT INTO Log (Data, CodUser, Antigo, Novo, Coluna, Tabela, " & _
                        "Motivo, CodConfig) VALUES ('" & My.Computer.Clock.LocalTime & "'," & CodUser & ",'" & _
                          "Produto Ativo" & "','" & txtNome.Text.Trim.Replace("'", "") & " - INATIVO" & "','INATIVO','PRODUTO','ALTERAÇÃO'," & _
                        CodConfig & ")")
                    End If

                    MsgBox("Produto " & txtNome.Text.Trim & " alterado com sucesso!", MsgBoxStyle.Information)

                    ' The tax lookup and upsert here still use CarregarDataTable and
                    ' clsSqlParametros.Executar, as in the branch above.
                    Dim dtTributos As DataTable = clsFuncoes.CarregarDataTable("SELECT Codigo FROM Tributos where CodProd = " & intCodPro)
                    If dtTributos.Rows.Count = 0 Then
                        clsSqlParametros.Executar("INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, " & _
                         "CSTCOFINS, PerCOFINS) Values (" & intCodPro & ",'" & CSTIPI & "',@p0,@p1,'" & _
                         CSTPIS & "',@p2,'" & CSTCOFINS & "',@p3)", txtAliquotaIPI.Text, txtCodEnq.Text, txtAliquotaPIS.Text, txtAliquotaCOFINS.Text)
                    Else
                        clsSqlParametros.Executar("UPDATE Tributos SET CSTIPI = '" & CSTIPI & "', PerIPI = " & _
                        "@p0, CodEnq = @p1, CSTPIS = '" & CSTPIS & "', PerPIS = " & _
                         "@p2, CSTCOFINS = '" & CSTCOFINS & "', PerCOFINS = @p3" & _
                         " where CodProd = " & intCodPro, txtAliquotaIPI.Text, txtCodEnq.Text, txtAliquotaPIS.Text, txtAliquotaCOFINS.Text)
                    End If

                    Dim dtNfe As DataTable = clsFuncoes.CarregarDataTable("SELECT Codigo FROM Nfe where CodProd = " & intCodPro)
                    If dtNfe.Rows.Count = 0 Then
                        clsSqlParametros.Executar("INSERT INTO Nfe (CodProd, EXTIPI, Genero, CST, Origem, ModBC, ICMS, RedBC, " & _
                       "ModBCST, RedBCST, MVaST, CFOP, ICMSST, NCM, Regime, CalculoCred, CodigoANP, UFComb, Cest, " & _
                       "PerFCPUF, PerICMSUF) VALUES (" & intCodPro & ",@p0,@p1,'" & _
                        CST & "','" & Origem & "','" & ModBC & "',@p2,@p3,'" & _
                        ModBCST & "',@p4,@p5,'" & strCfopDoProduto & "'," & _
                       "@p6,@p7,'" & _
                       cboRegime.Text & "',@p8,@p9,@p10,@p11" & _
                       ",@p12,@p13)", txtEXTIPI.Text, txtGenero.Text, txtNfeICMS.Text.Trim, txtRedBC.Text.Trim, txtRedBCST.Text.Trim, txtMVAST.Text.Trim, txtICMSST.Text.Trim, txtNfeNCM.Text.Trim, txtCalcCred.Text.Trim, cboCodigoANP.Text, cboUF.Text, txtCest.Text, txtPerFCPUF.Text, txtPerICMSUF.Text)
                    Else
                        clsSqlParametros.Executar("UPDATE Nfe SET EXTIPI = @p0, Genero = @p1, CST = '" & _
                        CST & "', Origem = '" & Origem & "', ModBC = '" & ModBC & "', ICMS = @p2, RedBC = " & _
                         "@p3, ModBCST = '" & ModBCST & "', RedBCST = @p4, " & _
                         "MVaST = @p5, CFOP = '" & strCfopDoProduto & "', ICMSST = @p6, NCM = " & _
                        "@p7, Regime = '" & _
                        cboRegime.Text & "', CalculoCred = @p8, CodigoANP = @p9, " & _
                        "UFComb = @p10, Cest = @p11, PerFCPUF = @p12, PerICMSUF = " & _
                        "@p13 where CodProd = " & intCodPro, txtEXTIPI.Text, txtGenero.Text, txtNfeICMS.Text.Trim, txtRedBC.Text.Trim, txtRedBCST.Text.Trim, txtMVAST.Text.Trim, txtICMSST.Text.Trim, txtNfeNCM.Text.Trim, txtCalcCred.Text.Trim, cboCodigoANP.Text, cboUF.Text, txtCest.Text, txtPerFCPUF.Text, txtPerICMSUF.Text)
                    End If
                Else
                    MsgBox("Os dados não foram salvos!", MsgBoxStyle.Information)
                    Exit Sub
                End If
            End If
        End If

        ' The grid is reloaded after any completed save that did not close the form.
        AtualizarGrid()
        ' After an update, the focused row and the vertical and horizontal scroll positions are
        ' restored from IndexGrid, IndexVerGrid and IndexHorGrid. Any exception from that is
        ' ignored, so the form still clears.
        If bolAlterado Then
            Try
                grd1.FocusedRowHandle = IndexGrid
                grd1.TopRowIndex = IndexVerGrid
                grd1.LeftCoord = IndexHorGrid
            Catch ex As Exception
            End Try
        End If
        Limpar()
        ' Limpar runs first, and the product count is then taken from the grid's row count.
        txtQtdPro.Text = grd1.RowCount
    End Sub

End Class
