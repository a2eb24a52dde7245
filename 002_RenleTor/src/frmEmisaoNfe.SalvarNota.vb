Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Salvar"



    ''' <summary>
    ''' Saves the note on the form and, when parTipo is "Emitir", hands it to frmProcesNfe for
    ''' transmission. The save path validates the form and picks a note number by probing access
    ''' keys through ConsultarChave. It then links the source orders and writes TotalNfe, ItensNfe,
    ''' RefNfe, VolumeNfe, DuplicataNfe and Ordens rows, all keyed by strCodOrdem. Each failed write
    ''' calls ExcluiDadosErrados and exits before the next table is touched. Any parTipo other than
    ''' "Emitir" ends with the saved message and closes the form; only "Salvar" also forces
    ''' strStatus to PENDENTE.
    ''' </summary>
    Private Sub SalvarNotaNFE(ByVal parTipo As String)
        ' Timer1 is stopped on entry and is not restarted anywhere in this method, including on
        ' the early exits below.
        Timer1.Stop()
        Dim strCodCli As String
        Dim intCodOrdem As Integer
        Dim bolNumNF As Boolean
        Dim bolGerarChave As Boolean
        Dim intContadorChave As Integer
        Dim k As Integer
        ' Runs only when the duplicata table has rows. It moves the duplicata grid's focus to a
        ' fixed row handle and the number column, then opens the editor, before the totals are
        ' recalculated.
        If tbDup.Rows.Count > 0 Then
            grd4.FocusedRowHandle = -999997
            grd4.FocusedColumn = colNumero2
            grd4.ShowEditor()
        End If
        ' Calcular runs before any check and before any total text box is read further down, such
        ' as txtTotalNota in the duplicate-emission query and the header insert.
        Calcular()
        ' A note with no product rows is rejected before anything is written or numbered.
        If grd1.RowCount <= 0 Then
            MsgBox("Não exite produto cadastrado na nota!", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' A True result from ValidarCampos is what stops the save, so the function signals a
        ' problem by returning True.
        If ValidarCampos() = True Then Exit Sub
        Dim PEndereco As String = txtEndTrans.Text
        Dim PBairro As String = txtBairroTrans.Text
        Dim PNum As String = txtNumTrans.Text
        ' The 60-character limit counts the separators too. For example, street "Rua A", number
        ' "10" and district "Centro" give "Rua A, 10 Centro", 16 characters. Three fields that add
        ' up to 58 characters come to 61 and are refused.
        Dim Endereco As String = PEndereco & ", " & PNum & " " & PBairro
        ' Captured before the Try block. Inside the block it is cut to its first character, but
        ' when strStatus is "AGUARDANDO" that block is skipped and frmProcesNfe receives the full
        ' combo text.
        Dim strTipoAmb As String = cboTipoAmb.Text
        If Endereco.Length > 60 Then
            MsgBox("Campos endereço, número e bairro da transportadora não pode ter mais que 60 caracteres!", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' With status "AGUARDANDO" no numbering or writing happens at all. Control goes straight
        ' to the emission dialog below, using the strCodOrdem and strChave already held by the
        ' form.
        If strStatus <> "AGUARDANDO" Then
            Try
                ' Empty supplier and client codes become the literal text NULL, because both are
                ' concatenated unquoted into the SQL below, for example the CodCli and CodForn
                ' values of the TotalNfe insert.
                If intCodFor = "" Then intCodFor = "NULL"
                If intCodCli = "" Then intCodCli = "NULL"
                ' A PENDENTE note was saved before. The code checks whether another station has
                ' since marked this number as OK for the same recipient before the saved rows are
                ' replaced.
                If strStatus = "PENDENTE" Then
                    Dim strPessoa As String = ""
                    ' Index 0 of rdgDestinatario filters by client code and index 1 by supplier
                    ' code; any other index adds no recipient filter.
                    Select Case rdgDestinatario.SelectedIndex
                        Case 0
                            strPessoa = " and CodCli = " & intCodCli
                        Case 1
                            strPessoa = " and CodForn = " & intCodFor
                    End Select
                    Dim tbNota As DataTable = Nothing
                    ' On the NanoBanco "0" backend the lookup also requires the note total (VNF)
                    ' to match the current txtTotalNota value. The other backend matches on
                    ' number, emitter status and recipient only.
                    If modFuncoes.NanoBanco = "0" Then
                        tbNota = clsFuncoes.CarregarDataTable("SELECT Chave FROM TotalNfe where Status = 'OK' and CodOrdem = " & strCodOrdem & " and StatusEmitente = '" & StatusEmitente & "' and VNF = " & clsFuncoes.Num(txtTotalNota.Text) & strPessoa)
                    Else
                        tbNota = clsFuncoes.CarregarDataTable("SELECT Chave FROM TotalNfe where Status = 'OK' and CodOrdem = " & strCodOrdem & " and StatusEmitente = '" & StatusEmitente & "' " & strPessoa)
                    End If
                    ' A match means the note is already authorised. The form is cleared, strStatus
                    ' reset and the form closed without touching the stored rows.
                    If tbNota.Rows.Count > 0 Then
                        MsgBox("Nota já emitida em outro computador!", MsgBoxStyle.Information)
                        Limpar()
                        strStatus = ""
                        Me.Close()
                        ' Every path in this method that closes the form calls MDI.ChecarBotao
                        ' with these same arguments right after Me.Close.
                        MDI.ChecarBotao(MDI.btnMigracao, False, True)
                        Exit Sub
                    End If
                    ' ExcluiDadosErrados is called here, ahead of the inserts that recreate the
                    ' note under strCodOrdem. Every failed step below makes the same call.
                    ExcluiDadosErrados()
                End If
                bolGerarChave = False
                Dim oCertificadoDigital As New AssinaturaDigital()
                Dim strCustomFields As String = ""
                ' SelecionarCertificado reports trouble through the strCustomFields output
                ' argument. Any non-empty text there stops the save before a number is reserved.
                oCertificadoDigital.SelecionarCertificado(CertificadoDigital, strCustomFields)
                If strCustomFields <> "" Then
                    MsgBox("Verificar certificado digital!", MsgBoxStyle.Information)
                    Exit Sub
                End If
                ' bolNumNF stays True only if the first key tried is free. That is what enables
                ' the backward search for a lower free number after this loop.
                bolNumNF = True
                ' Forward search for a free number. ConsultarChave is asked about the key in
                ' txtChaveDeAcesso, and "NOK" or an empty answer accepts the current number. "SEM
                ' RETORNO" aborts the whole save with no message. Any other answer means the key
                ' is taken, so the number grows by one and a new key is generated. For example,
                ' 105 taken turns into 106, shown as "000000106", and the loop asks again.
                Do Until bolGerarChave = True
                    Dim ChaveAcesso As String = ""

                    ConsultarChave(ChaveAcesso, txtChaveDeAcesso.Text, "NFe", "", True, "", "")
                    If ChaveAcesso = "NOK" Then
                        bolGerarChave = True
                    ElseIf ChaveAcesso = "" Then
                        bolGerarChave = True
                    ElseIf ChaveAcesso = "SEM RETORNO" Then
                        Exit Sub
                    Else
                        bolNumNF = False
                        strCodOrdem = strCodOrdem + 1
                        ' The note number is shown zero-padded to nine digits, so 1234 becomes
                        ' "000001234". GerarChave then rebuilds the access key, which the next
                        ' ConsultarChave call reads back from txtChaveDeAcesso.
                        txtNumNF.Text = Format(CInt(strCodOrdem), "000000000")
                        GerarChave()
                    End If
                Loop
                ' Backward search, run only when no increment was needed. While the previous
                ' number has a TotalNfe row for this emitter and ConsultarChave answers "NOK" for
                ' that row's key, the note moves down one number, regenerates its key and clears
                ' leftovers. For example, at 105, if 104 answers "NOK" the note becomes 104 and
                ' 103 is checked next. The loop ends at the first lower number with no row or with
                ' any other answer.
                If bolNumNF = True Then
                    bolGerarChave = False
                    Do Until bolGerarChave = True
                        intContadorChave = strCodOrdem - 1
                        ' This lookup filters by CodEmitente and StatusEmitente but not by
                        ' CodConfig, unlike the status updates at the end of the method.
                        Dim tbNfe As DataTable = clsFuncoes.CarregarDataTable("SELECT Chave FROM TotalNfe where CodOrdem = " & intContadorChave & " and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'")
                        If tbNfe.Rows.Count > 0 Then
                            Dim ChaveAntes As String = tbNfe.Rows(0)("Chave").ToString()

                            Dim ChaveAcesso As String = ""

                            ConsultarChave(ChaveAcesso, ChaveAntes, "NFe", "", True, "", "")
                            If ChaveAcesso = "NOK" Then
                                strCodOrdem = strCodOrdem - 1
                                txtNumNF.Text = Format(CInt(strCodOrdem), "000000000")
                                GerarChave()
                                ' ExcluiDadosErrados runs after strCodOrdem has been lowered, so
                                ' it acts on the newly chosen number.
                                ExcluiDadosErrados()
                            ElseIf ChaveAcesso = "SEM RETORNO" Then
                                Exit Sub
                            Else
                                bolGerarChave = True
                            End If
                        Else
                            bolGerarChave = True
                        End If
                    Loop
                End If
                ' intPag is a String holding the selected index as text, for example "1" for the
                ' second entry. strHoraCont is built without zero padding, so 9:05:03 gives
                ' "9:5:3"; it is replaced further down when an entry/exit date is filled.
                Dim intPag, strHoraCont As String
                intPag = cboIndPag.SelectedIndex
                strHoraCont = Hour(Now()) & ":" & Minute(Now()) & ":" & Second(Now())
                Dim modNota, strTipoImp, strTipoEmi, finNFE, strProcEmi, indProc, strFrete, strFinal, strPres, strDest, strIndIEDest As String
                ' Each of these codes is the first character of the combo text, so the combo
                ' entries must start with their code digit. An empty text here makes Substring
                ' throw, which lands in the Catch below with the generic connection message.
                modNota = cboTipoNf.Text
                modNota = modNota.Substring(0, 1)
                strTipoImp = cboTipoImp.Text
                strTipoImp = strTipoImp.Substring(0, 1)
                strTipoEmi = cboTipoEmi.Text
                strTipoEmi = strTipoEmi.Substring(0, 1)
                strTipoAmb = strTipoAmb.Substring(0, 1)
                finNFE = cboFinalidade.Text
                finNFE = finNFE.Substring(0, 1)
                indProc = cboProcEmi.Text
                ' indProc ends up as the selected index of cboProcEmi as text, for example "0" for
                ' the first entry, not as the first character of its caption.
                indProc = cboProcEmi.SelectedIndex
                strFrete = cboModFrete.Text
                strFrete = strFrete.Substring(0, 1)
                strFinal = cboIndFinal.Text
                strPres = cboIndPres.Text
                strDest = cboIdDest.Text
                strIndIEDest = cboIndIEDest.Text
                ' For any XML version other than "2.00", the destination, final-consumer and
                ' presence combos must pass clsFuncoes.Validar. A failure exits here, after the
                ' number has already been chosen but before any row is written.
                If ModFuncoes.VersaoXml <> "2.00" Then
                    If clsFuncoes.Validar(cboIdDest) = False Then
                        Exit Sub
                    End If
                    If clsFuncoes.Validar(cboIndFinal) = False Then
                        Exit Sub
                    End If
                    If clsFuncoes.Validar(cboIndPres) = False Then
                        Exit Sub
                    End If
                End If
                ' These four codes may legitimately be empty (version "2.00" skips their
                ' validation), so they are cut only when filled and otherwise stored as empty
                ' text.
                If strFinal <> "" Then
                    strFinal = strFinal.Substring(0, 1)
                End If
                If strPres <> "" Then
                    strPres = strPres.Substring(0, 1)
                End If
                If strDest <> "" Then
                    strDest = strDest.Substring(0, 1)
                End If
                If strIndIEDest <> "" Then
                    strIndIEDest = strIndIEDest.Substring(0, 1)
                End If
                ' Only "Salvar" forces PENDENTE. For "Emitir" the current strStatus value is what
                ' goes into the Status column of the header.
                If parTipo = "Salvar" Then strStatus = "PENDENTE"

                Dim arrCodOrdem As Array
                ' txtCodPed holds a comma-separated list of order codes. Each non-empty piece gets
                ' CodNFe set to this note's number. For example, "12,15," yields updates for 12
                ' and 15, and the trailing empty piece is skipped.
                arrCodOrdem = Split(txtCodPed.Text, ",")
                For k = 0 To arrCodOrdem.Length - 1
                    strCodCli = arrCodOrdem(k)
                    If strCodCli <> "" Then
                        If modFuncoes.NanoBanco = "0" Then
                            ' On this backend the table and key column depend on the segment: "0"
                            ' updates Total by a quoted text code, and "1" updates Total or
                            ' TotalConsig by numeric order code, chosen by rdgNfe. Any other
                            ' segment value updates nothing.
                            Select Case NanoSegmento
                                Case "0"
                                    ' When the company name contains modFuncoes.EmpresaBeltetor,
                                    ' orders are matched by Total.CodigoPedido instead of
                                    ' Total.Codigo.
                                    If modFuncoes.NomeEmpresa.Contains(modFuncoes.EmpresaBeltetor) Then
                                        clsFuncoes.Atualizar("Update Total set CodNFe = " & strCodOrdem & " where Total.CodigoPedido = '" & strCodCli & "' and CodConfig = " & CodConfig)
                                    Else
                                        clsFuncoes.Atualizar("Update Total set CodNFe = " & strCodOrdem & " where Total.Codigo = '" & strCodCli & "' and CodConfig = " & CodConfig)
                                    End If
                                Case "1"
                                    ' rdgNfe index 0 links regular orders through Total.CodOrdem
                                    ' and index 1 links consignment orders through
                                    ' TotalConsig.CodOrdens; the code is unquoted, so it must be
                                    ' numeric text.
                                    Select Case rdgNfe.SelectedIndex
                                        Case 0
                                            clsFuncoes.Atualizar("Update Total set CodNFe = " & strCodOrdem & "  where Total.CodOrdem = " & strCodCli & " and CodConfig = " & CodConfig)
                                        Case 1
                                            clsFuncoes.Atualizar("Update TotalConsig set CodNFe = " & strCodOrdem & "  where TotalConsig.CodOrdens = " & strCodCli & " and CodConfig = " & CodConfig)
                                    End Select
                            End Select
                        Else
                            ' The Access backend always links through Total.CodOrdem, whatever the
                            ' segment.
                            clsFuncoes.AtualizarAccess("Update Total set CodNFe = " & strCodOrdem & "  where Total.CodOrdem = " & strCodCli & " and CodConfig = " & CodConfig)
                        End If
                    End If
                Next
                ' When an entry/exit date is filled, its time part replaces the clock time. A date
                ' with no time therefore stores "00:00:00" in HEntSai.
                If dtEntSai.Text <> "" Then
                    Dim dataEntSai As Date
                    dataEntSai = CDate(dtEntSai.Text)
                    strHoraCont = Format(dataEntSai, "HH:mm:ss")
                End If
                Dim strCPF, strCPFS As String
                strCPF = ""
                ' K and k are the same variable, since Visual Basic names ignore case. The
                ' authorised CPFs are joined with "|", so rows "111" and "222" give "111|222", and
                ' an empty table gives an empty AutXml.
                For K = 0 To tbAut.Rows.Count - 1
                    strCPFS = tbAut.Rows(K)("CPF").ToString()
                    If K = 0 Then
                        strCPF = strCPFS
                    Else
                        strCPF = strCPF + "|" + strCPFS
                    End If
                Next
                ' The header insert mixes concatenated values with 26 positional parameters. @p0
                ' to @p10 take the eleven carrier fields and @p11 to @p25 the fifteen recipient
                ' fields, in the order of the trailing arguments. Adding a column means keeping
                ' both lists aligned. Memo fields lose their single quotes, and Desconto stores
                ' value and percentage joined by "|", for example "10,00|5". On this backend the
                ' totals from clsFuncoes.Num are unquoted.
                If modFuncoes.NanoBanco = "0" Then
                    If clsSqlParametros.Executar("INSERT INTO TotalNfe (CodOrdem, CodNF, NumNF, Chave, IndPag, DEmi, DEntSai, HEntSai, CDV, CodCli, VBC, VICMS, VBCST, VST, VProd, VFrete, VSeg, VDesc, VIPI, VPIS, VCOFINS, VOutro, VNF, DCont, HCont, JustCont, NatOp, " & _
                        "TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, ObsFisco, ObsCont, CodForn, NomeTrans, CNPJTrans, IETRans, EndTrans, BairroTrans, NumTrans, UFTrans, CidadeTrans, Placa, UFVei, RNTC, CodVenda, Serie, NumFatura, ValOrigFatura, ValDescFatura, ValLiqFatura, Desconto, CodConfig, CodEmitente, Status, IndFinal, IndPres, IdDest, IndIEDest, AutXml, ValFCPUFDest, ValICMSUFDest, ValICMSUFRemet, " & _
                        "NomeDest, IEDest, CPFDest, EnderecoDest, NumeroDest, ComplementoDest, BairroDest, CidadeDest, CodMunicipioDest, UFDest, CepDest, CodPaisDest, NomePaisDest, TelefoneDest, EmailDest, StatusEmitente) " & _
                        "VALUES (" & strCodOrdem & ",'" & txtCodNF.Text & "','" & txtNumNF.Text & "','" & strChave & "','" & intPag & "','" & dtDEmi.Text & "','" & dtEntSai.Text & "','" & strHoraCont & "','" & txtDV.Text & "'," & intCodCli & ", " & _
                        clsFuncoes.Num(txtBC.Text) & "," & clsFuncoes.Num(txtICMS.Text) & "," & clsFuncoes.Num(txtBCST.Text) & "," & clsFuncoes.Num(txtICMSST.Text) & "," & _
                        clsFuncoes.Num(txtTotalProduto.Text) & "," & clsFuncoes.Num(txtFrete.Text) & "," & clsFuncoes.Num(txtSeguro.Text) & "," & clsFuncoes.Num(txtValDesc.Text) & "," & clsFuncoes.Num(txtIPI.Text) & "," & clsFuncoes.Num(txtPIS.Text) & "," & clsFuncoes.Num(txtCOFINS.Text) & "," & clsFuncoes.Num(txtDespesas.Text) & "," & clsFuncoes.Num(txtTotalNota.Text) & ",'" & dtCont.Text & "','" & txtHCont.Text & "','" & memJustCont.Text.Replace("'", "") & "','" & cboNat.Text & "','" & modNota & "','" & strTipoImp & "','" & strTipoEmi & "','" & strTipoAmb & "','" & finNFE & "','" & indProc & "','" & txtVersaoProc.Text & "','" & strFrete & "','" & memFisco.Text.Replace("'", "") & "','" & memContribuinte.Text.Replace("'", "") & "'," & intCodFor & ",@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,'" & txtCodPed.Text & "','" & txtSerie.Text & "','" & txtNumFatura.Text & "','" & txtValOrigFatura.Text & "','" & txtValDescFatura.Text & "','" & txtValLiqFatura.Text _
                        & "','" & txtValorDesconto.Text.Trim() & "|" & txtDesconto.Text.Trim() & "'," & CodConfig & "," & CodEmitente & ",'" & strStatus & "','" & strFinal & "','" & strPres & "','" & strDest & "','" & strIndIEDest & "','" & strCPF & "','" & txtTotalFCP.Text & "','" & txtTotalICMSUFDest.Text & "','" & txtTotalICMSUFRemet.Text & "',@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,'" & StatusEmitente &
                        "')", txtNomeTrans.Text, txtCNPJTrans.Text, txtIETrans.Text, txtEndTrans.Text, txtBairroTrans.Text, txtNumTrans.Text, cboUFTrans.Text, cboCidadeTrans.Text, txtPlacaTrans.Text, cboUFVeiculo.Text, txtRNTC.Text, txtNomeCli.Text, txtIECli.Text, txtCPF.Text, txtEndCli.Text, txtNumCli.Text, txtComplementoCli.Text, txtBairroCli.Text, cboCidadeCli.Text, txtCodMunCli.Text, cboUFCli.Text, txtCepCli.Text, txtCodPaisCli.Text, cboPaisCli.Text, txtTelCli.Text, txtEmailCli.Text) = False Then
                        ' Every failed insert below follows this same pattern: cleanup through
                        ' ExcluiDadosErrados, a message chosen by parTipo, and Exit Sub, so no
                        ' later table is written.
                        ExcluiDadosErrados()
                        If parTipo = "Emitir" Then
                            MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                        Else
                            MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                        End If
                        Exit Sub
                    End If
                Else
                    ' Same insert for the Access backend. The only difference is that the numeric
                    ' totals from clsFuncoes.Num are written inside quotes.
                    If clsSqlParametros.Executar("INSERT INTO TotalNfe (CodOrdem, CodNF, NumNF, Chave, IndPag, DEmi, DEntSai, HEntSai, CDV, CodCli, VBC, VICMS, VBCST, VST, VProd, VFrete, VSeg, VDesc, VIPI, VPIS, VCOFINS, VOutro, VNF, DCont, HCont, JustCont, NatOp, " & _
                     "TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, ObsFisco, ObsCont, CodForn, NomeTrans, CNPJTrans, IETRans, EndTrans, BairroTrans, NumTrans, UFTrans, CidadeTrans, Placa, UFVei, RNTC, CodVenda, Serie, NumFatura, ValOrigFatura, ValDescFatura, ValLiqFatura, Desconto, CodConfig, CodEmitente, Status, IndFinal, IndPres, IdDest, IndIEDest, AutXml, ValFCPUFDest, ValICMSUFDest, ValICMSUFRemet, " & _
                     "NomeDest, IEDest, CPFDest, EnderecoDest, NumeroDest, ComplementoDest, BairroDest, CidadeDest, CodMunicipioDest, UFDest, CepDest, CodPaisDest, NomePaisDest, TelefoneDest, EmailDest, StatusEmitente) " & _
                     "VALUES (" & strCodOrdem & ",'" & txtCodNF.Text & "','" & txtNumNF.Text & "','" & strChave & "','" & intPag & "','" & dtDEmi.Text & "','" & dtEntSai.Text & "','" & strHoraCont & "','" & txtDV.Text & "'," & intCodCli & ",'" & clsFuncoes.Num(txtBC.Text) & "','" & clsFuncoes.Num(txtICMS.Text) & "','" & clsFuncoes.Num(txtBCST.Text) & "','" & clsFuncoes.Num(txtICMSST.Text) & "','" & clsFuncoes.Num(txtTotalProduto.Text) & "','" & clsFuncoes.Num(txtFrete.Text) & "','" & clsFuncoes.Num(txtSeguro.Text) & "','" & clsFuncoes.Num(txtValDesc.Text) & "','" & clsFuncoes.Num(txtIPI.Text) & "','" & clsFuncoes.Num(txtPIS.Text) & "','" & clsFuncoes.Num(txtCOFINS.Text) & "','" & clsFuncoes.Num(txtDespesas.Text) & "','" & clsFuncoes.Num(txtTotalNota.Text) & "','" & _
                     dtCont.Text & "','" & txtHCont.Text & "','" & memJustCont.Text.Replace("'", "") & "','" & cboNat.Text & "','" & modNota & "','" & strTipoImp & "','" & strTipoEmi & "','" & strTipoAmb & "','" & finNFE & "','" & indProc & "','" & txtVersaoProc.Text & "','" & strFrete & "','" & memFisco.Text.Replace("'", "") & "','" & memContribuinte.Text.Replace("'", "") & "'," & intCodFor & ",@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,'" & txtCodPed.Text & "','" & txtSerie.Text & "','" & txtNumFatura.Text & "','" & txtValOrigFatura.Text & "','" & txtValDescFatura.Text & "','" & txtValLiqFatura.Text & "','" & txtValorDesconto.Text.Trim() & "|" & txtDesconto.Text.Trim() & "'," & CodConfig & "," & _
                     CodEmitente & ",'" & strStatus & "','" & strFinal & "','" & strPres & "','" & strDest & "','" & strIndIEDest & "','" & strCPF & "','" & txtTotalFCP.Text & "','" & txtTotalICMSUFDest.Text & "','" & txtTotalICMSUFRemet.Text & "',@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,'" & StatusEmitente & "')", txtNomeTrans.Text, txtCNPJTrans.Text, txtIETrans.Text, txtEndTrans.Text, txtBairroTrans.Text, txtNumTrans.Text, cboUFTrans.Text, cboCidadeTrans.Text, txtPlacaTrans.Text, cboUFVeiculo.Text, txtRNTC.Text, txtNomeCli.Text, txtIECli.Text, txtCPF.Text, txtEndCli.Text, txtNumCli.Text, txtComplementoCli.Text, txtBairroCli.Text, cboCidadeCli.Text, txtCodMunCli.Text, cboUFCli.Text, txtCepCli.Text, txtCodPaisCli.Text, cboPaisCli.Text, txtTelCli.Text, txtEmailCli.Text) = False Then
                        ExcluiDadosErrados()
                        If parTipo = "Emitir" Then
                            MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                        Else
                            MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                        End If
                        Exit Sub
                    End If
                End If
                ' One ItensNfe row per product grid row. All values are taken as grid display
                ' text, meaning the formatted text as shown, not the underlying cell values.
                For k = 0 To grd1.RowCount - 1
                    Dim strCodProd, strCodInterno, strCodigoBarra, strProduto, strNCM, strCFOP, strOrigem, strCSTICMS, strModBC, strVBCICMS, strRedBC, strICMS, strValICMS, strModBCST, strRedBCST, strVBCST, strICMSST, strValICMSST, strMVAST, strVUnCom, strQCom, strVProd, strCodEnqIPI, strCodCstIpi, strVbcIpi, strAliqIPI, strValIPI, strEXTIPI, strCalcCred, strVCalcCred, strUM, strUniSemDesc, strCodigoANP, strCodigoUFComb, strCodigoCest, strnVeicPedCompra, strnItemPedCompra, strVBCUFDest, strPFCPUFDest, strPICMSUFDest, strPICMSInter, strPICMSInterPart, strVFCPUFDest, strVICMSUFDest, strVICMSUFRemet As String
                    Dim strCSTCOFINS, strCSTPIS, strCSTIPI, strVCBCOFINS, strVCBCPIS, strAlCOFINS, strAliqPIS, strValCOFINS, strValAprox, strValPIS As String
                    Dim strVlCalc, strVlCalcA, strVlCalcB As String
                    strCodProd = grd1.GetRowCellDisplayText(k, colCodigoProduto)
                    strCodInterno = grd1.GetRowCellDisplayText(k, colCodInterno)
                    strCodigoBarra = grd1.GetRowCellDisplayText(k, colCodigoBarra)
                    strProduto = grd1.GetRowCellDisplayText(k, colProduto)
                    strNCM = grd1.GetRowCellDisplayText(k, colNCM)
                    strCFOP = grd1.GetRowCellDisplayText(k, colCFOP)
                    strEXTIPI = grd1.GetRowCellDisplayText(k, colEXTIPI)
                    strUM = grd1.GetRowCellDisplayText(k, colUM)
                    strQCom = grd1.GetRowCellDisplayText(k, colQtd)
                    strVUnCom = grd1.GetRowCellDisplayText(k, colValorUnitario)
                    strVProd = grd1.GetRowCellDisplayText(k, colValorTotal)
                    strOrigem = grd1.GetRowCellDisplayText(k, colOrigem)
                    strCSTICMS = grd1.GetRowCellDisplayText(k, colCSTICMS)
                    strModBC = grd1.GetRowCellDisplayText(k, colModBC)
                    strVBCICMS = grd1.GetRowCellDisplayText(k, colVBCICMS)
                    strRedBC = grd1.GetRowCellDisplayText(k, colRedBC)
                    strICMS = grd1.GetRowCellDisplayText(k, colICMS)
                    strValICMS = grd1.GetRowCellDisplayText(k, colValICMS)
                    strModBCST = grd1.GetRowCellDisplayText(k, colModBCST)
                    strRedBCST = grd1.GetRowCellDisplayText(k, colRedBCST)
                    strVBCST = grd1.GetRowCellDisplayText(k, colVBCST)
                    strICMSST = grd1.GetRowCellDisplayText(k, colICMSST)
                    strValICMSST = grd1.GetRowCellDisplayText(k, colValICMSST)
                    strMVAST = grd1.GetRowCellDisplayText(k, colMVaST)
                    strCalcCred = grd1.GetRowCellDisplayText(k, colCalcCred)
                    strVCalcCred = ""
                    ' For ICMS CST "101" with a credit rate filled and not shown as "0,00", the
                    ' credit value is the line total times the rate over 100, rounded to two
                    ' decimals through ToString("0.00"). For example, 250,00 at 2,50 gives 6,25.
                    ' Otherwise VCalcCred is stored empty.
                    If grd1.GetRowCellDisplayText(k, colCSTICMS) = "101" Then
                        If strCalcCred <> "0,00" And strCalcCred <> "" Then
                            Dim ValTotal, Aliq, ValCalcCred As Double
                            ValTotal = CDbl(grd1.GetRowCellDisplayText(k, colValorTotal))
                            Aliq = CDbl(strCalcCred)
                            ValCalcCred = ValTotal * Aliq / 100
                            ' dblVCalcCred is not declared in this method, so each computed credit
                            ' also stays on that member after the loop.
                            dblVCalcCred = CDbl(ValCalcCred.ToString("0.00"))
                            strVCalcCred = dblVCalcCred
                        End If
                    End If
                    strCodEnqIPI = grd1.GetRowCellDisplayText(k, colCodEnq)
                    strCSTIPI = grd1.GetRowCellDisplayText(k, colCSTIPI)
                    strVbcIpi = grd1.GetRowCellDisplayText(k, colVBCIPI)
                    strAliqIPI = grd1.GetRowCellDisplayText(k, colPerIPI)
                    strValIPI = grd1.GetRowCellDisplayText(k, colValIPI)
                    strCSTPIS = grd1.GetRowCellDisplayText(k, colCSTPIS)
                    strVCBCPIS = grd1.GetRowCellDisplayText(k, colVBCPIS)
                    strAliqPIS = grd1.GetRowCellDisplayText(k, colPerPIS)
                    strValPIS = grd1.GetRowCellDisplayText(k, colValPIS)
                    strCSTCOFINS = grd1.GetRowCellDisplayText(k, colCSTCOFINS)
                    strVCBCOFINS = grd1.GetRowCellDisplayText(k, colVBCCOFINS)
                    strAlCOFINS = grd1.GetRowCellDisplayText(k, colPerCOFINS)
                    strValCOFINS = grd1.GetRowCellDisplayText(k, colValCOFINS)
                    ' The ValAprox column is filled from the colValAprox display text.
                    strVlCalcB = grd1.GetRowCellDisplayText(k, colValAprox)
                    strUniSemDesc = grd1.GetRowCellDisplayText(k, colUniSemDesc)
                    strCodigoANP = grd1.GetRowCellDisplayText(k, colCodigoANP)
                    strCodigoUFComb = grd1.GetRowCellDisplayText(k, colUFComb)
                    strCodigoCest = grd1.GetRowCellDisplayText(k, colCest)
                    strVBCUFDest = grd1.GetRowCellDisplayText(k, colValBCUFDest)
                    strPFCPUFDest = grd1.GetRowCellDisplayText(k, colPerFCPUFDest)
                    strPICMSUFDest = grd1.GetRowCellDisplayText(k, colPerICMSUFDest)
                    strPICMSInter = grd1.GetRowCellDisplayText(k, colPerICMSInter)
                    strPICMSInterPart = grd1.GetRowCellDisplayText(k, colPerICMSInterPart)
                    strVFCPUFDest = grd1.GetRowCellDisplayText(k, colValFCPUFDest)
                    strVICMSUFDest = grd1.GetRowCellDisplayText(k, colValICMSUFDest)
                    strVICMSUFRemet = grd1.GetRowCellDisplayText(k, colValICMSUFRemet)
                    strnVeicPedCompra = grd1.GetRowCellDisplayText(k, colPedCompra)
                    strnItemPedCompra = grd1.GetRowCellDisplayText(k, colNumItemCompra)
                    ' The product name alone goes as parameter @p0; every other item field is
                    ' concatenated. strCodProd is unquoted on both backends, so it must be numeric
                    ' text.
                    If modFuncoes.NanoBanco = "0" Then
                        If clsSqlParametros.Executar("INSERT INTO ItensNfe (CodOrdem, CodProd, CodInterno, CodBarra, Produto, NCM, CFOP, EXTIPI, UCom, QCom, VUnCom, VProd, Origem, CSTICMS, ModBC, VBCICMS, RedBC, ICMS, ValICMS, ModBCST, RedBCST, VBCST, ICMSST, ValICMSST, MVaST, CalcCred, CodEnq, CSTIPI, VBCIPI, PerIPI, ValIPI, CSTPIS, VBCPIS, PerPIS, ValPIS, CSTCOFINS, VCBCOFINS, PerCOFINS, ValCOFINS, VCalcCred, ValAprox, CodConfig, CodEmitente, UniSemDesc, CodigoANP, UFComb, Cest, ValBCUFDest, PerFCPUFDest, PerICMSUFDest, PerICMSInter, PerICMSInterPart, ValFCPUFDest, ValICMSUFDest, ValICMSUFRemet, PedCompra, NumItemCompra, StatusEmitente) " & _
                                             "VALUES (" & strCodOrdem & "," & strCodProd & ",'" & strCodInterno & "','" & strCodigoBarra & "',@p0,'" & strNCM & "','" & strCFOP & "','" & strEXTIPI & "','" & strUM & "'," & clsFuncoes.Num(strQCom) & "," & clsFuncoes.Num(strVUnCom) & "," & clsFuncoes.Num(strVProd) & ",'" & strOrigem & "','" & strCSTICMS & "','" & strModBC & "','" & strVBCICMS & "','" & strRedBC & "','" & strICMS & "','" & strValICMS & "','" & strModBCST & "','" & strRedBCST & "','" & strVBCST & "','" & strICMSST & "','" & strValICMSST & "','" & strMVAST & "','" & _
                                             strCalcCred & "','" & strCodEnqIPI & "','" & strCSTIPI & "','" & strVbcIpi & "','" & strAliqIPI & "','" & strValIPI & "','" & strCSTPIS & "','" & strVCBCPIS & "','" & strAliqPIS & "','" & strValPIS & "','" & strCSTCOFINS & "','" & strVCBCOFINS & "','" & strAlCOFINS & "','" & strValCOFINS & "','" & strVCalcCred & "','" & strVlCalcB & "'," & CodConfig & "," & _
                                             CodEmitente & "," & clsFuncoes.Num(strUniSemDesc) & ",'" & strCodigoANP & "','" & strCodigoUFComb & "','" & strCodigoCest & "','" & strVBCUFDest & "','" & _
                                             strPFCPUFDest & "','" & strPICMSUFDest & "','" & strPICMSInter & "','" & strPICMSInterPart & "','" & strVFCPUFDest & "','" & strVICMSUFDest & "','" & strVICMSUFRemet & "','" & strnVeicPedCompra & "','" & strnItemPedCompra & "','" & StatusEmitente & "')", strProduto) = False Then
                            ExcluiDadosErrados()
                            If parTipo = "Emitir" Then
                                MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                            Else
                                MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                            End If
                            Exit Sub
                        End If
                    Else
                        ' Access variant: quantity, unit price, line total and unit price without
                        ' discount are written quoted, unlike the unquoted values of the other
                        ' backend.
                        If clsSqlParametros.Executar("INSERT INTO ItensNfe (CodOrdem, CodProd, CodInterno, CodBarra, Produto, NCM, CFOP, EXTIPI, UCom, QCom, VUnCom, VProd, Origem, CSTICMS, ModBC, VBCICMS, RedBC, ICMS, ValICMS, ModBCST, RedBCST, VBCST, ICMSST, ValICMSST, MVaST, CalcCred, CodEnq, CSTIPI, VBCIPI, PerIPI, ValIPI, CSTPIS, VBCPIS, PerPIS, ValPIS, CSTCOFINS, VCBCOFINS, PerCOFINS, ValCOFINS, VCalcCred, ValAprox, CodConfig, CodEmitente, UniSemDesc, CodigoANP, UFComb, Cest, ValBCUFDest, PerFCPUFDest, PerICMSUFDest, PerICMSInter, PerICMSInterPart, ValFCPUFDest, ValICMSUFDest, ValICMSUFRemet, PedCompra, NumItemCompra, StatusEmitente) " & _
                                            "VALUES (" & strCodOrdem & "," & strCodProd & ",'" & strCodInterno & "','" & strCodigoBarra & "',@p0,'" & strNCM & "','" & strCFOP & "','" & strEXTIPI & "','" & strUM & "','" & clsFuncoes.Num(strQCom) & "','" & clsFuncoes.Num(strVUnCom) & "','" & clsFuncoes.Num(strVProd) & "','" & strOrigem & "','" & strCSTICMS & "','" & strModBC & "','" & strVBCICMS & "','" & strRedBC & "','" & strICMS & "','" & strValICMS & "','" & _
                                            strModBCST & "','" & strRedBCST & "','" & strVBCST & "','" & strICMSST & "','" & strValICMSST & "','" & strMVAST & "','" & strCalcCred & "','" & strCodEnqIPI & "','" & strCSTIPI & "','" & _
                                            strVbcIpi & "','" & strAliqIPI & "','" & strValIPI & "','" & strCSTPIS & "','" & strVCBCPIS & "','" & strAliqPIS & "','" & strValPIS & "','" & strCSTCOFINS & "','" & strVCBCOFINS & "','" & _
                                            strAlCOFINS & "','" & strValCOFINS & "','" & strVCalcCred & "','" & strVlCalcB & "'," & CodConfig & "," & _
                                            CodEmitente & ",'" & clsFuncoes.Num(strUniSemDesc) & "','" & strCodigoANP & "','" & strCodigoUFComb & "','" & strCodigoCest & "','" & strVBCUFDest & "','" & strPFCPUFDest & "','" & _
                                            strPICMSUFDest & "','" & strPICMSInter & "','" & strPICMSInterPart & "','" & strVFCPUFDest & "','" & strVICMSUFDest & "','" & _
                                            strVICMSUFRemet & "','" & strnVeicPedCompra & "','" & strnItemPedCompra & "','" & StatusEmitente & "')", strProduto) = False Then
                            ExcluiDadosErrados()
                            If parTipo = "Emitir" Then
                                MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                            Else
                                MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                            End If
                            Exit Sub
                        End If
                    End If
                Next
                Dim strAliqICMS, dblBCR, dblICMSR, dblSTR, dblMVAR, strCodRev, strCodFil, strQC, strVC As String
                ' One RefNfe row per referenced-document row. The serie, number and model cells
                ' are read into strCodFil, strQC and strVC, which feed the Serie, Numero and
                ' Modelo columns.
                For k = 0 To grd2.RowCount - 1
                    ' This local strChave hides the form-level strChave only inside this loop. The
                    ' header's Chave column was written earlier from the form-level value, which
                    ' is also the value handed to frmProcesNfe at the end.
                    Dim strTipo, strChave, strSerie, strNum, strModelo, strUF, strCNPJ, strEmissao, strNumECF, strNumCOO As String
                    strTipo = grd2.GetRowCellDisplayText(k, colTipo)
                    strChave = grd2.GetRowCellDisplayText(k, colChave)
                    strCodFil = grd2.GetRowCellDisplayText(k, colSerie)
                    strQC = grd2.GetRowCellDisplayText(k, colNumero)
                    strVC = grd2.GetRowCellDisplayText(k, colModelo)
                    strUF = grd2.GetRowCellDisplayText(k, colUF)
                    ' The UF as displayed in the grid is converted by
                    ' clsFuncoes.SelecionarCodigoUF before storage, so RefNfe holds the code it
                    ' returns rather than the grid text.
                    strUF = clsFuncoes.SelecionarCodigoUF(strUF)
                    strCNPJ = grd2.GetRowCellDisplayText(k, colCNPJ)
                    strEmissao = grd2.GetRowCellDisplayText(k, colEmissao)
                    strNumECF = grd2.GetRowCellDisplayText(k, colNumECF)
                    strNumCOO = grd2.GetRowCellDisplayText(k, colNumCOO)
                    If modFuncoes.NanoBanco = "0" Then
                        If clsFuncoes.Inserir("INSERT INTO RefNfe (CodOrdem, Tipo, Chave, Serie, Numero, Modelo, UF, CNPJ, Emissao, CodConfig, CodEmitente, NumECF, NumCOO, StatusEmitente) " & _
                                              "VALUES (" & strCodOrdem & ",'" & strTipo & "','" & strChave & "','" & strCodFil & "','" & strQC & "','" & strVC & "','" & strUF & "','" & strCNPJ & "','" & strEmissao & "'," & CodConfig & "," & CodEmitente & ",'" & strNumECF & "','" & strNumCOO & "','" & StatusEmitente & "')") = False Then
                            ExcluiDadosErrados()
                            If parTipo = "Emitir" Then
                                MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                            Else
                                MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                            End If
                            Exit Sub
                        End If
                    Else
                        If clsFuncoes.InserirAccess("INSERT INTO RefNfe (CodOrdem, Tipo, Chave, Serie, Numero, Modelo, UF, CNPJ, Emissao, CodConfig, CodEmitente, NumECF, NumCOO, StatusEmitente) " & _
                                              "VALUES (" & strCodOrdem & ",'" & strTipo & "','" & strChave & "','" & strCodFil & "','" & strQC & "','" & strVC & "','" & strUF & "','" & strCNPJ & "','" & strEmissao & "'," & CodConfig & "," & CodEmitente & ",'" & strNumECF & "','" & strNumCOO & "','" & StatusEmitente & "')") = False Then
                            ExcluiDadosErrados()
                            If parTipo = "Emitir" Then
                                MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                            Else
                                MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                            End If
                            Exit Sub
                        End If
                    End If
                Next
                ' One VolumeNfe row per volume grid row. Every value, including the weights, is
                ' stored as quoted display text.
                For k = 0 To grd3.RowCount - 1
                    Dim strQtde, strEspecie, strMarca, strNumero1, strPesoLiq, strPesoBruto, strPlacaTransp, strUFPlaca, strRNTC As String
                    strQtde = grd3.GetRowCellDisplayText(k, colQtde)
                    strEspecie = grd3.GetRowCellDisplayText(k, colEspecie)
                    strMarca = grd3.GetRowCellDisplayText(k, colMarca)
                    strNumero1 = grd3.GetRowCellDisplayText(k, colNumero1)
                    strPesoLiq = grd3.GetRowCellDisplayText(k, colPesoLiq)
                    strPesoBruto = grd3.GetRowCellDisplayText(k, colPesoBruto)
                    If modFuncoes.NanoBanco = "0" Then
                        If clsFuncoes.Inserir("INSERT INTO VolumeNfe (CodOrdem, Qtde, Especie, Marca, Numero, PesoLiq, PesoBruto, CodConfig, CodEmitente, StatusEmitente) " & _
                                              "VALUES (" & strCodOrdem & ",'" & strQtde & "','" & strEspecie & "','" & strMarca & "','" & strNumero1 & "','" & strPesoLiq & "','" & strPesoBruto & "'," & CodConfig & "," & CodEmitente & ",'" & StatusEmitente & "')") = False Then
                            ExcluiDadosErrados()
                            If parTipo = "Emitir" Then
                                MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                            Else
                                MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                            End If
                            Exit Sub
                        End If
                    Else
                        If clsFuncoes.InserirAccess("INSERT INTO VolumeNfe (CodOrdem, Qtde, Especie, Marca, Numero, PesoLiq, PesoBruto, CodConfig, CodEmitente, StatusEmitente) " & _
                                              "VALUES (" & strCodOrdem & ",'" & strQtde & "','" & strEspecie & "','" & strMarca & "','" & strNumero1 & "','" & strPesoLiq & "','" & strPesoBruto & "'," & CodConfig & "," & CodEmitente & ",'" & StatusEmitente & "')") = False Then
                            ExcluiDadosErrados()
                            If parTipo = "Emitir" Then
                                MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                            Else
                                MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                            End If
                            Exit Sub
                        End If
                    End If
                Next
                ' Duplicatas are read from tbDup itself rather than from the grid, so Data and
                ' Valor are stored as the ToString of whatever the DataTable holds.
                For k = 0 To tbDup.Rows.Count - 1
                    Dim strNumero2, strData, strValor As String
                    strNumero2 = tbDup.Rows(k)("Numero").ToString()
                    strData = tbDup.Rows(k)("Data").ToString()
                    strValor = tbDup.Rows(k)("Valor").ToString()
                    If modFuncoes.NanoBanco = "0" Then
                        If clsFuncoes.Inserir("INSERT INTO DuplicataNfe (CodOrdem, Numero, Data, Valor, CodConfig, CodEmitente, StatusEmitente) " & _
                                              "VALUES (" & strCodOrdem & ",'" & strNumero2 & "','" & strData & "','" & strValor & "'," & CodConfig & "," & CodEmitente & ",'" & StatusEmitente & "')") = False Then
                            ExcluiDadosErrados()
                            If parTipo = "Emitir" Then
                                MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                            Else
                                MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                            End If
                            Exit Sub
                        End If
                    Else
                        If clsFuncoes.InserirAccess("INSERT INTO DuplicataNfe (CodOrdem, Numero, Data, Valor, CodConfig, CodEmitente, StatusEmitente) " & _
                                         "VALUES (" & strCodOrdem & ",'" & strNumero2 & "','" & strData & "','" & strValor & "'," & CodConfig & "," & CodEmitente & ",'" & StatusEmitente & "')") = False Then
                            ExcluiDadosErrados()
                            If parTipo = "Emitir" Then
                                MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                            Else
                                MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                            End If
                            Exit Sub
                        End If
                    End If
                Next
                ' The Ordens row registering this number under table 'Nfe' is the last write.
                ' Reaching it means the header and all child rows were stored.
                If modFuncoes.NanoBanco = "0" Then
                    If clsFuncoes.Inserir("Insert into Ordens (Cod, Tabela, CodConfig, CodEmitente, StatusEmitente) Values(" & strCodOrdem & ",'Nfe'," & CodConfig & "," & CodEmitente & ",'" & StatusEmitente & "')") = False Then
                        ExcluiDadosErrados()
                        If parTipo = "Emitir" Then
                            MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                        Else
                            MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                        End If
                        Exit Sub
                    End If
                Else
                    If clsFuncoes.InserirAccess("Insert into Ordens (Cod, Tabela, CodConfig, CodEmitente, StatusEmitente) Values(" & strCodOrdem & ",'Nfe'," & CodConfig & "," & CodEmitente & ",'" & StatusEmitente & "')") = False Then
                        ExcluiDadosErrados()
                        If parTipo = "Emitir" Then
                            MsgBox("NF-e não emitida!", MsgBoxStyle.Information)
                        Else
                            MsgBox("NF-e não foi salva!", MsgBoxStyle.Information)
                        End If
                        Exit Sub
                    End If
                End If
                ' bolSalvar is set only here, after every insert of this pass has succeeded.
                bolSalvar = True
                If parTipo = "Emitir" Then
                    ' For "Emitir", Exportacao.ExportarNotas must succeed for the dialog to open.
                    ' On failure the rows are removed through ExcluiDadosErrados and the method
                    ' exits with no message of its own.
                    If Exportacao.ExportarNotas(strCodOrdem, "") = False Then
                        ExcluiDadosErrados()
                        Exit Sub
                    End If
                Else
                    ' Any parTipo other than "Emitir" finishes here, so the code after the Try
                    ' block is reached only by emission.
                    MsgBox("Nota salva com sucesso!", MsgBoxStyle.Information)
                    Limpar()
                    Me.Close()
                    MDI.ChecarBotao(MDI.btnMigracao, False, True)
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Ocorreu um erro ao salvar a nfe, verifique sua conexão e tente novamente!", MsgBoxStyle.Information)
                ExcluiDadosErrados()
                Exit Sub
            End Try
        End If
        ' Reached after a successful export, or directly when strStatus was "AGUARDANDO".
        ' frmProcesNfe receives the status, the form-level key, the note code, UF, environment and
        ' file path, and runs modally.
        If parTipo = "Emitir" Then
            frmProcesNfe.strStatus = strStatus
            frmProcesNfe.strChaveAcesso = strChave
            frmProcesNfe.Tag = "NFe"
            frmProcesNfe.intCodNF = txtCodNF.Text
            frmProcesNfe.strUF = cboUF.Text
            frmProcesNfe.strTipoAmb = strTipoAmb
            frmProcesNfe.strCaminhoNfe = strCaminhoDaNfe
            frmProcesNfe.ShowDialog()
            ' strArquivoProcessado is read after the dialog closes. Only "OK", "NOK" and
            ' "AGUARDANDO" are handled; any other value leaves the rows and the open form
            ' untouched.
            If strArquivoProcessado = "OK" Then
                If modFuncoes.NanoBanco = "0" Then
                    ' The header is marked OK using the full key of number, emitter, configuration
                    ' and emitter status. This is the status the duplicate-emission check at the
                    ' top looks for.
                    clsFuncoes.Atualizar("UPDATE TotalNfe set Status = 'OK' where CodOrdem = " & strCodOrdem & " and CodEmitente = " & CodEmitente & " and CodConfig = " & CodConfig & " and StatusEmitente = '" & StatusEmitente & "'")
                Else
                    clsFuncoes.AtualizarAccess("UPDATE TotalNfe set Status = 'OK' where CodOrdem = " & strCodOrdem & " and CodEmitente = " & CodEmitente & " and CodConfig = " & CodConfig & " and StatusEmitente = '" & StatusEmitente & "'")
                End If
                Try
                    ' Registers the emitted key online. Any exception is swallowed, so a failure
                    ' here never undoes the local OK status or keeps the form from closing.
                    clsFuncoes.ExecCmdOnline("INSERT INTO NFeEmitidas (CNPJ, Chave, Data, Status) VALUES ('" & txtCNPJ.Text & "','" & txtChaveDeAcesso.Text & "','" & dtDEmi.Text & "','" & cboTipoAmb.Text & "')")
                Catch ex As Exception
                End Try
                Limpar()
                strStatus = ""
                Me.Close()
                MDI.ChecarBotao(MDI.btnMigracao, False, True)
            ElseIf strArquivoProcessado = "NOK" Then
                MsgBox("A Nota Fiscal não foi emitida com sucesso!", MsgBoxStyle.Information)
                ExcluiDadosErrados()
                strStatus = ""
            ElseIf strArquivoProcessado = "AGUARDANDO" Then
                If modFuncoes.NanoBanco = "0" Then
                    clsFuncoes.Atualizar("UPDATE TotalNfe set Status = 'AGUARDANDO' where CodOrdem = " & strCodOrdem & " and CodEmitente = " & CodEmitente & " and CodConfig = " & CodConfig & " and StatusEmitente = '" & StatusEmitente & "'")
                Else
                    clsFuncoes.AtualizarAccess("UPDATE TotalNfe set Status = 'AGUARDANDO' where CodOrdem = " & strCodOrdem & " and CodEmitente = " & CodEmitente & " and CodConfig = " & CodConfig & " and StatusEmitente = '" & StatusEmitente & "'")
                End If
                strStatus = "AGUARDANDO"
                Me.Close()
                MDI.ChecarBotao(MDI.btnMigracao, False, True)
            End If
        End If
    End Sub



#End Region

End Class
