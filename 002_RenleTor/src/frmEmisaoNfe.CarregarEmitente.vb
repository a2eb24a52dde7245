' Picks the issuing company (emitente) for the NF-e form, loads its ConfigNfe row into the form's
' controls and shared variables, and derives the next note number, the XML schema versions and the
' working folders from it. CarregarEmitente first settles CodEmitente, from the grid row marked as
' default or a fixed value, and stores that choice back in the configuration tables. It then reads
' the row and fills the fields. Later steps depend on values set earlier in the same call:
' StatusEmitente chooses the note-number query, and strCNPJEmitente and the selected environment
' shape the folder paths.
Imports RenleTor.modFuncoes
Imports RenleTor.clsFuncoes


Partial Public Class frmEmisaoNfe
    Inherits Global.DevExpress.XtraEditors.XtraForm

    Private Sub CarregarEmitente()

        ' The "0" branch writes through Atualizar, storing the choice in both
        ' Config.EmitentePadrao and ConfigNfe with quoted 'False'/'True' text. The other branch
        ' uses AtualizarAccess with bare False/True literals and touches only ConfigNfe.
        If NanoBanco = "0" Then

            ' The first row whose colPadrao cell is True wins, and Exit For stops the scan. If no
            ' row is checked, CodEmitente keeps whatever value it already had.
            For i As Integer = 0 To GridView1.RowCount - 1
                If GridView1.GetRowCellValue(i, colPadrao) = True Then
                    CodEmitente = GridView1.GetRowCellValue(i, colCodigo2)
                    Atualizar("UPDATE Config set EmitentePadrao = '" & CodEmitente & "' where Codigo = " & CodConfig)
                    ' Clearing every row's Padrao before setting the chosen one leaves exactly one
                    ' ConfigNfe row marked as default.
                    Atualizar("UPDATE ConfigNfe set Padrao = 'False'")
                    Atualizar("UPDATE ConfigNfe set Padrao = 'True' where Codigo = " & CodEmitente)
                    Exit For
                End If
            Next

        Else

            If Mensalista = True Then
                For i As Integer = 0 To GridView1.RowCount - 1
                    If GridView1.GetRowCellValue(i, colPadrao) = True Then
                        CodEmitente = GridView1.GetRowCellValue(i, colCodigo2)

                        AtualizarAccess("UPDATE ConfigNfe set Padrao = False")
                        AtualizarAccess("UPDATE ConfigNfe set Padrao = True where Codigo = " & CodEmitente)
                        Exit For
                    End If
                Next
            Else
                ' Outside the NanoBanco "0" and Mensalista paths, the grid is ignored and issuer 1
                ' is always loaded.
                CodEmitente = 1
            End If
        End If


        Dim dtConfigNfe As DataTable = CarregarDataTable("SELECT Codigo, Razao, Fantasia, CNPJ, IE, Endereco, Bairro, Numero, Cidade, CodMun, Cep, UF, CodUF, Pais, CodPais, CRT, Telefone, NatOp, Serie, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, ObsCont, SerialName, PastaBackup, Email, IndFinal, IndPres, IdDest, VersaoXml, AutXml FROM ConfigNfe where Codigo = " & CodEmitente)

        ' If no ConfigNfe row has this code, nothing below runs and the form fields, folders and
        ' versions keep their previous values.
        If dtConfigNfe.Rows.Count > 0 Then
            txtNome.Text = dtConfigNfe.Rows(0)("Razao").ToString
            txtFant.Text = dtConfigNfe.Rows(0)("Fantasia").ToString
            ' CodEmitente is reassigned from the row, so the value used from here on is the one
            ' the database returned.
            CodEmitente = dtConfigNfe.Rows(0)("Codigo").ToString
            txtCNPJ.Text = dtConfigNfe.Rows(0)("CNPJ").ToString
            txtIE.Text = dtConfigNfe.Rows(0)("IE").ToString
            txtCRT.Text = dtConfigNfe.Rows(0)("CRT").ToString
            txtEnd.Text = dtConfigNfe.Rows(0)("Endereco").ToString
            txtBairro.Text = dtConfigNfe.Rows(0)("Bairro").ToString
            txtNum.Text = dtConfigNfe.Rows(0)("Numero").ToString
            txtCep.Text = dtConfigNfe.Rows(0)("Cep").ToString
            cboUF.Text = dtConfigNfe.Rows(0)("UF").ToString
            cboCidade.Text = dtConfigNfe.Rows(0)("Cidade").ToString
            txtCodMun.Text = dtConfigNfe.Rows(0)("CodMun").ToString
            strCodUF = dtConfigNfe.Rows(0)("CodUF").ToString
            cboPais.Text = dtConfigNfe.Rows(0)("Pais").ToString
            txtCodPais.Text = dtConfigNfe.Rows(0)("CodPais").ToString
            txtTel1.Text = dtConfigNfe.Rows(0)("Telefone").ToString
            cboNat.Text = dtConfigNfe.Rows(0)("NatOp").ToString
            ' The model field is always set to "55"; it is not read from the configuration.
            txtModelo.Text = "55"
            txtSerie.Text = dtConfigNfe.Rows(0)("Serie").ToString
            cboTipoNf.SelectedIndex = dtConfigNfe.Rows(0)("TipoNF").ToString
            ' TipoImp, TipoEmi, TipoAmb and FinNfe are stored 1-based while the combo indexes are
            ' 0-based, so stored 1 selects index 0.
            cboTipoImp.SelectedIndex = dtConfigNfe.Rows(0)("TipoImp") - 1
            cboTipoEmi.SelectedIndex = dtConfigNfe.Rows(0)("TipoEmi") - 1
            cboTipoAmb.SelectedIndex = dtConfigNfe.Rows(0)("TipoAmb") - 1

            ' Only TipoAmb "2" gives HOMOLOGAÇÃO and every other value gives PRODUÇÃO. The text is
            ' used later to filter TotalNfe when numbering.
            If dtConfigNfe.Rows(0)("TipoAmb").ToString = "2" Then
                StatusEmitente = "HOMOLOGAÇÃO"
            Else
                StatusEmitente = "PRODUÇÃO"
            End If

            cboFinalidade.SelectedIndex = dtConfigNfe.Rows(0)("FinNfe") - 1
            cboProcEmi.SelectedIndex = dtConfigNfe.Rows(0)("ProcEmi").ToString
            txtVersaoProc.Text = dtConfigNfe.Rows(0)("VerProc").ToString
            memContribuinte.Text = dtConfigNfe.Rows(0)("ObsCont").ToString
            CertificadoDigital = dtConfigNfe.Rows(0)("SerialName").ToString
            If dtConfigNfe.Rows(0)("Email").ToString <> "" Then
                EmailNfe = dtConfigNfe.Rows(0)("Email")
            End If
            PastaBackup = dtConfigNfe.Rows(0)("PastaBackup").ToString

            ' Code 9 has no index of its own in the combo and maps to index 3. Other codes are
            ' used directly, so 2 selects index 2.
            Select Case dtConfigNfe.Rows(0)("ModFrete")
                Case 9
                    cboModFrete.SelectedIndex = 3
                Case Else
                    cboModFrete.SelectedIndex = dtConfigNfe.Rows(0)("ModFrete")
            End Select

            dtDEmi.Text = Date.Today

            ' Stripping the mask characters turns "12.345.678/0001-99" into "12345678000199". This
            ' digits-only form is also used in the backup path below.
            strCNPJEmitente = txtCNPJ.Text.Replace(".", "").Replace("/", "").Replace("-", "")

            CNPJEmitente = strCNPJEmitente

            If dtConfigNfe.Rows(0)("IndFinal") <> "" Then
                cboIndFinal.SelectedIndex = dtConfigNfe.Rows(0)("IndFinal")
            End If

            If dtConfigNfe.Rows(0)("IndPres") <> "" Then
                ' As with ModFrete, code 9 maps to index 4, and codes 0 to 3 are used as the index
                ' itself.
                Select Case dtConfigNfe.Rows(0)("IndPres")
                    Case 9
                        cboIndPres.SelectedIndex = 4
                    Case Else
                        cboIndPres.SelectedIndex = dtConfigNfe.Rows(0)("IndPres")
                End Select
            End If

            If dtConfigNfe.Rows(0)("IdDest") <> "" Then
                cboIdDest.SelectedIndex = dtConfigNfe.Rows(0)("IdDest") - 1
            End If


            Dim strSQLStatus As String = ""

            ' Both queries cast CodNf to an integer before taking Max, so the maximum is numeric;
            ' as text, "9" would sort above "10". Each variant uses its own cast syntax. Filtering
            ' by issuer and StatusEmitente keeps separate numbering per issuer and per
            ' environment.
            If NanoBanco = "0" Then
                strSQLStatus = "SELECT Max(convert(integer,CodNf)) as CodNF FROM TotalNfe where CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'"
            Else
                strSQLStatus = "SELECT Max(CInt(CodNf)) as CodNF FROM TotalNfe where CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'"
            End If

            Dim data As DataTable = CarregarDataTable(strSQLStatus)

            If data.Rows.Count > 0 Then
                If data.Rows(0)("CodNF").ToString <> "" Then
                    ' The next number is the highest so far plus one, zero-padded to eight digits:
                    ' a maximum of 41 gives "00000042".
                    txtCodNF.Text = Format(CInt(data.Rows(0)("CodNF") + 1), "00000000")
                Else
                    ' When the issuer has no notes in this environment, Max returns null and the
                    ' number comes from GerarCodigoOrdens plus 2, with the same eight-digit
                    ' padding.
                    txtCodNF.Text = Format(CInt(GerarCodigoOrdens("Nfe", CodEmitente) + 2), "00000000")
                End If
            Else
                txtCodNF.Text = Format(CInt(GerarCodigoOrdens("Nfe", CodEmitente) + 2), "00000000")
            End If

            VersaoXml = dtConfigNfe.Rows(0)("VersaoXml").ToString

            ' Version "2.00" fixes all four service versions. Any other value picks them per
            ' environment and UF below, and the autorização list, logo and authorized-CPF table
            ' are loaded only on this non-"2.00" path.
            If VersaoXml = "2.00" Then
                VersaoXmlEvento = "1.00"
                VersaoXmlInutilizacao = "2.00"
                VersaoXmlConsulta = "2.01"
                VersaoXmlAutorizacao = "2.00"
            Else

                ' Removing the fourth entry before adding "4 - Devolução/Retorno" means repeated
                ' loads replace that entry instead of stacking copies of it.
                If cboFinalidade.Properties.Items.Count > 3 Then
                    cboFinalidade.Properties.Items.RemoveAt(3)
                End If

                cboFinalidade.Properties.Items.Add("4 - Devolução/Retorno")

                ' The subtraction turns the stored environment into the combo index. TipoAmb 2
                ' gives 1 and takes the first table; TipoAmb 1 gives 0 and falls to Case Else. A
                ' UF missing from the chosen table leaves the four version variables as they were.
                Select Case dtConfigNfe.Rows(0)("TipoAmb") - 1
                    Case "1"
                        Select Case dtConfigNfe.Rows(0)("UF").ToString
                            Case "AC", "AL", "AP", "DF", "ES", "PB", "RJ", "RN", "RO", "RR", "SC", "SE", "TO", "CE", "GO", "MS", "PE", "RS", "PI"
                                VersaoXmlEvento = "1.00"
                                VersaoXmlInutilizacao = "3.10"
                                VersaoXmlConsulta = "3.10"
                                VersaoXmlAutorizacao = "3.10"
                            Case "AM"
                                VersaoXmlEvento = "1.00"
                                VersaoXmlInutilizacao = "3.10"
                                VersaoXmlConsulta = "2.01"
                                VersaoXmlAutorizacao = "3.10"
                            Case "BA", "MT"
                                VersaoXmlEvento = "1.00"
                                VersaoXmlInutilizacao = "3.10"
                                VersaoXmlConsulta = "3.10"
                                VersaoXmlAutorizacao = "3.10"
                            Case "MG"
                                VersaoXmlEvento = "1.00"
                                VersaoXmlInutilizacao = "2.00"
                                VersaoXmlConsulta = "2.01"
                                VersaoXmlAutorizacao = "3.10"
                            Case "PR", "SP"
                                VersaoXmlEvento = "1.00"
                                VersaoXmlInutilizacao = "3.10"
                                VersaoXmlConsulta = "3.10"
                                VersaoXmlAutorizacao = "3.10"
                        End Select

                    Case Else
                        Select Case dtConfigNfe.Rows(0)("UF").ToString
                            Case "AC", "AL", "AP", "DF", "ES", "PB", "RJ", "RN", "RO", "RR", "SC", "SE", "TO", "CE", "GO", "MS", "PE", "RS", "AM", "MG"
                                VersaoXmlEvento = "1.00"
                                VersaoXmlInutilizacao = "3.10"
                                VersaoXmlConsulta = "3.10"
                                VersaoXmlAutorizacao = "3.10"
                            Case "BA", "PR", "SP"
                                VersaoXmlEvento = "1.00"
                                VersaoXmlInutilizacao = "3.10"
                                VersaoXmlConsulta = "3.10"
                                VersaoXmlAutorizacao = "3.10"
                            Case "MT"
                                VersaoXmlEvento = "1.00"
                                VersaoXmlInutilizacao = "2.00"
                                VersaoXmlConsulta = "3.10"
                                VersaoXmlAutorizacao = "3.10"
                        End Select

                End Select


                Dim strAutXml As String = dtConfigNfe.Rows(0)("AutXml").ToString

                If strAutXml <> "" Then
                    ' AutXml holds CPFs separated by "|". For example, "111|222" becomes rows (1,
                    ' "111") and (2, "222"). The table is cleared first, so rows from an earlier
                    ' issuer do not remain.
                    Dim strAutxml1 As String() = Split(strAutXml, "|", , CompareMethod.Binary)
                    tbAut.Rows.Clear()
                    For i As Integer = 0 To strAutxml1.Length - 1
                        Dim strCPFAut As String = strAutxml1(i)
                        tbAut.Rows.Add()
                        tbAut.Rows(i)("Item") = i + 1
                        tbAut.Rows(i)("CPF") = strCPFAut
                    Next
                End If

                If System.IO.File.Exists(PastaRemessas.Replace("Remessas", "Arquivos") & "\logo.jpg") Then
                    ' The image is copied into a new Bitmap and the original is disposed by Using,
                    ' so logo.jpg is not held open while LogoTipo is in use.
                    Using imgArquivo As Image = Image.FromFile(PastaRemessas.Replace("Remessas", "Arquivos") & "\logo.jpg")
                        LogoTipo = New Bitmap(imgArquivo)
                    End Using
                End If

                If NanoBanco = "0" Then
                    Dim dtLogo As DataTable = CarregarDataTable("SELECT LogoTipo FROM ConfigNfe where Codigo = " & CodEmitente)
                    If dtLogo.Rows.Count > 0 Then
                        ' A LogoTipo value is passed to CarregarLogo only when it is non-empty.
                        If dtLogo.Rows(0)("LogoTipo").ToString <> "" Then
                            CarregarLogo(dtLogo.Rows(0)("LogoTipo"))
                        End If
                    End If
                Else
                    Dim dtsLogo As DataTable = CarregarDataTable("SELECT LogoTipo FROM ConfigNfe where Codigo = " & CodEmitente)
                    If dtsLogo.Rows.Count > 0 Then
                        If dtsLogo.Rows(0)("LogoTipo").ToString <> "" Then
                            CarregarLogo(dtsLogo.Rows(0)("LogoTipo"))
                        End If
                    End If
                End If

            End If

            ' Index 0 is the production environment (TipoAmb 1). Each folder is derived by
            ' replacing "Remessas" in PastaRemessas, so "C:\Sis\Remessas" gives
            ' "C:\Sis\Autorizadas".
            If cboTipoAmb.SelectedIndex = 0 Then

                PastaAutorizadas = PastaRemessas.Replace("Remessas", "Autorizadas")
                PastaAssinadas = PastaRemessas.Replace("Remessas", "Assinadas")
                PastaNotas = PastaRemessas.Replace("Remessas", "Notas")
                PastaArquivos = PastaRemessas.Replace("Remessas", "Arquivos")
                PastaWebServices = PastaRemessas.Replace("Remessas", "WebServices")
                ' PastaBackup is rebuilt only while it still equals the default sibling "Backup"
                ' folder. It then gets "\<CNPJ digits>\<year>\<two-digit month>", with month 3
                ' written as "03". A custom backup path is left as configured.
                If PastaRemessas.Replace("Remessas", "Backup") = PastaBackup Then
                    PastaBackup = PastaRemessas.Replace("Remessas", "Backup") & "\" & strCNPJEmitente & "\" & Date.Today.Year() & "\" & Format(Date.Today.Month(), "00")
                End If

            Else

                ' Homologation keeps its authorized, signed and note folders under "Homologação".
                ' Arquivos and WebServices stay shared with production.
                PastaAutorizadas = PastaRemessas.Replace("Remessas", "Homologação\Autorizadas")
                PastaAssinadas = PastaRemessas.Replace("Remessas", "Homologação\Assinadas")
                PastaNotas = PastaRemessas.Replace("Remessas", "Homologação\Notas")
                PastaArquivos = PastaRemessas.Replace("Remessas", "Arquivos")
                PastaWebServices = PastaRemessas.Replace("Remessas", "WebServices")
                If PastaRemessas.Replace("Remessas", "Backup") = PastaBackup Then
                    PastaBackup = PastaRemessas.Replace("Remessas", "Homologação\Backup") & "\" & strCNPJEmitente & "\" & Date.Today.Year() & "\" & Format(Date.Today.Month(), "00")
                End If
                ' VerificarPasta is called for these event subfolders only in the homologation
                ' branch.
                VerificarPasta(PastaAutorizadas & "\Cancelamento")
                VerificarPasta(PastaAutorizadas & "\CCe")
                VerificarPasta(PastaAutorizadas & "\Inut")
                VerificarPasta(PastaAssinadas)
                VerificarPasta(PastaNotas & "\Cancelamento")
                VerificarPasta(PastaNotas & "\CCe")
                VerificarPasta(PastaNotas & "\Inut")
            End If
            ' The backup subfolders are passed to VerificarPasta in both environments, using the
            ' PastaBackup value settled above.
            VerificarPasta(PastaBackup & "\Cancelamento")
            VerificarPasta(PastaBackup & "\CCe")
            VerificarPasta(PastaBackup & "\Inut")
        End If

    End Sub


End Class
