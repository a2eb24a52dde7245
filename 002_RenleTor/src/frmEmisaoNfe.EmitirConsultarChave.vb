' Handlers on the NF-e issuing form: picking the emitter and numbering the note, starting
' emission, querying the state web service for an access key's status, exporting the authorised
' XML, and editing the authorised-CPF list and recipient city. ConsultarChave is the shared step:
' it sends a consSitNFe request and reports "OK", "NOK", "" or "SEM RETORNO" through parOk, with
' the protocol and returned infProt XML passed back by reference. btnGerarXml_ItemClick exports
' only after an "OK", and otherwise stops. The remaining handlers filter keystrokes, keep dates
' current from a timer, keep tbAut's Item column numbered and write the municipality code back to
' the database.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports System.Xml
Imports System.IO
Imports System.Drawing.Imaging


Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Numbers a new note for the loaded emitter and rebuilds the access key. CarregarEmitente runs
    ''' first so CodEmitente is set before the order code is requested.
    ''' </summary>
    Private Sub btnSelecionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelecionar.Click
        CarregarEmitente()

        strCodOrdem = GerarCodigoOrdens("Nfe", CodEmitente)
        ' Pads the order code to nine digits, so "125" becomes "000000125". GerarChave runs only
        ' after the number field holds the new value.
        txtNumNF.Text = Format(CInt(strCodOrdem), "000000000")
        GerarChave()
    End Sub

    ''' <summary>
    ''' Fires before the check editor's value changes, and clears the Padrao cell on every grid row.
    ''' </summary>
    Private Sub chkPadrao_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles chkPadrao.EditValueChanging
        For intRow As Integer = 0 To GridView1.RowCount - 1
            GridView1.SetRowCellValue(intRow, colPadrao, False)
        Next
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and any failure stops emission. A True from ValidarCampos means
    ''' a field is invalid. Next comes the connection test. The note-count check runs only when
    ''' NanoBanco is "1" and the user is not Mensalista. After all of these, SalvarNotaNFE("Emitir")
    ''' runs.
    ''' </summary>
    Private Sub btnEmitir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEmitir.ItemClick
        If ValidarCampos() = True Then
            Exit Sub
        End If

        If TesteConexao() = False Then
            Exit Sub
        End If

        If NanoBanco = "1" Then
            If Mensalista = False Then
                If VerificarQtdNotas(txtCNPJ.Text) = False Then
                    Exit Sub
                End If
            End If
        End If

        SalvarNotaNFE("Emitir")
    End Sub

    ''' <summary>
    ''' Queries the status of key parChave. parOk ends as "" when no URL is found or there is no
    ''' internet, as "OK" or "NOK" after parsing, or as "SEM RETORNO" when any exception is raised.
    ''' parProtocolo and parRetorno are written only on the "NFe" path, when an infProt whose
    ''' xMotivo is authorised or denied is found.
    ''' </summary>
    Private Sub ConsultarChave(ByRef parOk As String, _
                               ByVal parChave As String, _
                               ByVal parTipo As String, _
                               ByVal parNumSeq As String, _
                               ByVal parConsultarAnterior As Boolean, _
                               ByRef parProtocolo As String, _
                               ByRef parRetorno As String)
        Dim strType As String = ""
        Dim oe As XmlElement
        Dim xmlDoc As New XmlDocument
        Dim certificate As System.Security.Cryptography.X509Certificates.X509Certificate2 = modFuncoes.certificate
        Dim flgOk As Boolean
        parOk = ""
        Try
            Dim Nfecab As New Consulta2.nfeCabecMsg
            ' The first character of the environment combo is both the tpAmb sent in the request
            ' and the selector for the URL: "1" uses the NFECONSULTA service and anything else
            ' uses NFECONSULTAHOMOLOGA.
            Dim strTpAmb As String = Me.cboTipoAmb.Text.Substring(0, 1)

            Nfecab.cUF = SelecionarCodigoUF(Me.cboUF.Text)
            Nfecab.versaoDados = VersaoXmlConsulta

            URLNfe = ""
            If strTpAmb = "1" Then
                URLNfe = WebService(Me.cboUF.Text, "NFECONSULTA")
            Else
                URLNfe = WebService(Me.cboUF.Text, "NFECONSULTAHOMOLOGA")
            End If
            If URLNfe = "" Then
                MsgBox("Verifique sua conexão de rede!", vbInformation)
                parOk = ""
                Exit Sub
            End If

            Dim teste2 As New Consulta2.NfeConsulta2
            teste2.Url = URLNfe
            teste2.nfeCabecMsgValue = Nfecab
            ' Timeout is in milliseconds, so the call waits up to 100 seconds. The shared
            ' certificate from modFuncoes authenticates the client over SOAP 1.2.
            teste2.Timeout = 100000

            teste2.ClientCertificates.Add(certificate)
            teste2.SoapVersion = System.Web.Services.Protocols.SoapProtocolVersion.Soap12

            Dim docXMLenvio As New XmlDocument
            Dim strXMLenvio As String = Nothing

            ' Builds the consSitNFe body by concatenation. parChave is inserted without escaping,
            ' and LoadXml raises an exception, caught below, if the result is not well-formed.
            strXMLenvio = strXMLenvio & "<consSitNFe xmlns=""http://www.portalfiscal.inf.br/nfe"" versao=""" & VersaoXmlConsulta & """>"
            strXMLenvio = strXMLenvio & "<tpAmb>" & strTpAmb & "</tpAmb>"
            strXMLenvio = strXMLenvio & "<xServ>CONSULTAR</xServ>"
            strXMLenvio = strXMLenvio & "<chNFe>" & parChave & "</chNFe>"
            strXMLenvio = strXMLenvio & "</consSitNFe>"
            docXMLenvio.LoadXml(strXMLenvio)

            If ExisteConexaoInternet() = False Then
                MsgBox("Verifique sua conexão com a internet!", 64)

                parOk = ""
                Exit Sub
            End If

            ' The reply element's top-level children are walked once. Status fields are copied
            ' into xmlRetornoConsulta, and how nested nodes are read depends on parTipo.
            oe = teste2.nfeConsultaNF2(docXMLenvio)

            Dim xmlRetornoConsulta As C_WebService.RetRetorno = New C_WebService.RetRetorno
            Dim sXMLRetorno As String = ""
            xmlRetornoConsulta.L_Retornos = New List(Of C_WebService.RetRecibo)

            Dim xmlCanc As C_WebService.RetRecibo = New C_WebService.RetRecibo
            Dim xmlEvento As C_WebService.SEvento = New C_WebService.SEvento

            flgOk = False

            For Each node As XmlNode In oe
                If node.Name = "tpAmb" Then xmlRetornoConsulta.tpAmb = node.InnerText
                If node.Name = "verAplic" Then xmlRetornoConsulta.verAplic = node.InnerText
                If node.Name = "nRec" Then xmlRetornoConsulta.nRec = node.InnerText
                If node.Name = "cStat" Then xmlRetornoConsulta.cStat = node.InnerText
                If node.Name = "xMotivo" Then xmlRetornoConsulta.xMotivo = node.InnerText
                If node.Name = "cUF" Then xmlRetornoConsulta.cUF = node.InnerText

                If parTipo = "NFe" Then
                    For Each noded As XmlNode In node.ChildNodes
                        ' XmlRecibo is assigned before the name test, so when infProt is reached
                        ' it holds infProt's own OuterXml. That text becomes parRetorno.
                        xmlCanc.XmlRecibo = noded.OuterXml

                        If noded.Name = "infProt" Then
                            xmlCanc.Id = ""
                            For Each node1 As XmlNode In noded.ChildNodes
                                If node1.Name = "tpAmb" Then xmlCanc.tpAmb = node1.InnerText
                                If node1.Name = "verAplic" Then xmlCanc.verAplic = node1.InnerText
                                If node1.Name = "chNFe" Then xmlCanc.chNFe = node1.InnerText
                                If node1.Name = "dhRecbto" Then xmlCanc.dhRecbto = node1.InnerText
                                If node1.Name = "digVal" Then xmlCanc.digVal = node1.InnerText
                                If node1.Name = "nProt" Then xmlCanc.nProt = node1.InnerText
                                If node1.Name = "cStat" Then xmlCanc.cStat = node1.InnerText
                                If node1.Name = "xMotivo" Then xmlCanc.xMotivo = node1.InnerText
                            Next
                            xmlRetornoConsulta.L_Retornos.Add(xmlCanc)

                            Dim strChave As String = ""
                            ' Each receipt gathered so far must be authorised ("Autorizado o uso
                            ' da NF-e") or contain "Uso Denegado". The first that is neither
                            ' returns "NOK" at once. Because of the Exit Sub below, only the first
                            ' infProt found is ever processed.
                            For Each Recibo As C_WebService.RetRecibo In xmlRetornoConsulta.L_Retornos
                                If Recibo.xMotivo = "Autorizado o uso da NF-e" Then
                                    parProtocolo = xmlCanc.nProt
                                    parRetorno = xmlCanc.XmlRecibo
                                ElseIf Recibo.xMotivo.Contains("Uso Denegado") Then
                                    parProtocolo = xmlCanc.nProt
                                    parRetorno = xmlCanc.XmlRecibo
                                Else
                                    parOk = "NOK"
                                    Exit Sub
                                End If
                                strChave = Recibo.chNFe
                            Next

                            parOk = "OK"
                            Exit Sub
                        End If
                    Next

                ElseIf parTipo = "Evento" Then
                    ' For events, each retEvento/infEvento is parsed into xmlEvento. Only an entry
                    ' whose nSeqEvento equals parNumSeq and whose tpEvento equals parTipo decides
                    ' the result, and the first such entry ends the method.
                    For Each noded As XmlNode In node.ChildNodes

                        If noded.Name = "retEvento" Then
                            xmlCanc.Id = ""
                            For Each node2 As XmlNode In noded.ChildNodes
                                If node2.Name = "infEvento" Then
                                    sXMLRetorno = node2.OuterXml
                                    For Each node1 As XmlNode In node2.ChildNodes
                                        If node1.Name = "tpAmb" Then xmlEvento.tpAmb = node1.InnerText
                                        If node1.Name = "verAplic" Then xmlEvento.verAplic = node1.InnerText
                                        If node1.Name = "cOrgao" Then xmlEvento.cOrgao = node1.InnerText
                                        If node1.Name = "cStat" Then xmlEvento.cStat = node1.InnerText
                                        If node1.Name = "xMotivo" Then xmlEvento.xMotivo = node1.InnerText
                                        If node1.Name = "chNfe" Then xmlEvento.chNfe = node1.InnerText
                                        If node1.Name = "tpEvento" Then xmlEvento.tpEvento = node1.InnerText
                                        If node1.Name = "xEvento" Then xmlEvento.xEvento = node1.InnerText
                                        If node1.Name = "nSeqEvento" Then xmlEvento.nSeqEvento = node1.InnerText
                                        If node1.Name = "CNPJDest" Then xmlEvento.CNPJDest = node1.InnerText
                                        If node1.Name = "emailDest" Then xmlEvento.emailDest = node1.InnerText
                                        If node1.Name = "nProt" Then xmlEvento.nProt = node1.InnerText
                                    Next

                                    If xmlEvento.nSeqEvento = parNumSeq And xmlEvento.tpEvento = parTipo Then
                                        flgOk = True
                                        ' A matching event counts as "OK" unless its xMotivo
                                        ' contains "Rejeição", which gives "NOK".
                                        If xmlEvento.xMotivo.Contains("Rejeição") Then
                                            flgOk = False
                                        End If

                                        If flgOk = True Then
                                            parOk = "OK"
                                        Else
                                            parOk = "NOK"
                                        End If

                                        Exit Sub

                                    End If
                                End If
                            Next


                        End If

                    Next
                Else
                    ' For any other parTipo, the infProt and infEvento XML is only gathered into
                    ' local variables, with strType growing to values such as "NFE|EVENTO|". This
                    ' path always ends in the "NOK" below.
                    For Each noded As XmlNode In node.ChildNodes

                        If noded.Name = "infProt" Then
                            sXMLRetorno = noded.OuterXml
                            strType = "NFE|"
                            xmlCanc.Id = ""
                        End If

                    Next

                    For Each noded As XmlNode In node.ChildNodes

                        If noded.Name = "retEvento" Then
                            xmlCanc.Id = ""
                            strType = strType & "EVENTO" & "|"
                            For Each node2 As XmlNode In noded.ChildNodes

                                If node2.Name = "infEvento" Then
                                    sXMLRetorno = sXMLRetorno & node2.OuterXml
                                End If

                            Next


                        End If

                    Next

                End If
            Next

            ' Also reached for "NFe" when no infProt child exists (the key is not authorised at
            ' SEFAZ). In that case the result is "NOK" while parProtocolo and parRetorno keep the
            ' caller's values.
            parOk = "NOK"
        Catch ex As Exception
            ' Any failure in building, sending or parsing, including a timeout, lands here and is
            ' shown to the user.
            parOk = "SEM RETORNO"
            MsgBox(ex.Message, 64)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the note's XML to a file chosen by the user. It needs a selected note, a usable
    ''' certificate (a non-empty strRetSel means selection failed) and an "OK" status from
    ''' ConsultarChave. "NOK", "" and "SEM RETORNO" all stop silently here, since ConsultarChave has
    ''' already shown any message.
    ''' </summary>
    Private Sub btnGerarXml_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGerarXml.ItemClick
        If txtCodPed.Text = "" Then
            MsgBox("Selecione uma nota!", 64)
            Exit Sub
        End If


        sfdXml.Filter = "Xml (*.xml)|*.xml"
        Dim fullFileName As String = ""
        If sfdXml.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fullFileName = sfdXml.FileName
        End If

        If fullFileName <> "" Then

            ''verificar certificado
            Dim Cert As New AssinaturaDigital
            Dim strRetSel As String = ""
            Cert.SelecionarCertificado(CertificadoDigital, strRetSel)
            If strRetSel <> "" Then
                MsgBox("Verificar certificado digital!", MsgBoxStyle.Information)
                Exit Sub
            End If


            Dim strRet As String = ""
            Dim IdProtocolo As String = ""
            Dim sRetConsulta As String = ""
            ConsultarChave(strRet, txtChaveDeAcesso.Text, "NFe", "", True, IdProtocolo, sRetConsulta)
            If (strRet = "NOK") Then
                Exit Sub
            ElseIf (strRet = "") Then
                Exit Sub
            ElseIf (strRet = "SEM RETORNO") Then
                Exit Sub
            End If

            Try
                ' An existing "-procNfe.xml" in PastaAutorizadas is copied as is, overwriting the
                ' chosen file.
                If File.Exists(PastaAutorizadas & "\" & txtChaveDeAcesso.Text & "-procNfe.xml") Then
                    File.Copy(PastaAutorizadas & "\" & txtChaveDeAcesso.Text & "-procNfe.xml", fullFileName, True)
                Else
                    If File.Exists(PastaAssinadas & "\" & txtChaveDeAcesso.Text & ".xml") Then
                        ' These copies do not overwrite, so an existing target raises an exception
                        ' that is shown by the Catch. Both targets are then replaced by
                        ' WriteAllText with the assembled nfeProc.
                        File.Copy(PastaAssinadas & "\" & txtChaveDeAcesso.Text & ".xml", PastaAutorizadas & "\" & txtChaveDeAcesso.Text & "-procNfe.xml")
                        File.Copy(PastaAssinadas & "\" & txtChaveDeAcesso.Text & ".xml", fullFileName)

                        Dim xmlDoc As New XmlDocument
                        xmlDoc.Load(PastaAssinadas & "\" & txtChaveDeAcesso.Text & ".xml")


                        ' Replaces the namespace attribute of the returned infProt with an Id
                        ' built from the protocol, so protocol 123 gives Id="ID123".
                        Dim strRetorno As String = sRetConsulta.Replace("<infProt xmlns=""http://www.portalfiscal.inf.br/nfe"">", _
                                                           "<infProt Id=""" & "ID" & IdProtocolo & """>")

                        Dim strXmlAssinado As String = File.ReadAllText(PastaAssinadas & "\" & txtChaveDeAcesso.Text & ".xml")

                        ' Keeps the text from the first "<NFe" and drops the last ten characters.
                        ' With "<NFe" at index 40 in a 1000-character file, tamXml is 960, and 950
                        ' characters are taken, ending at index 989.
                        Dim iniXML As Integer = strXmlAssinado.IndexOf("<NFe")
                        Dim tamXml As Integer = strXmlAssinado.Length - iniXML
                        strXmlAssinado = strXmlAssinado.Substring(iniXML, tamXml - 10)

                        Dim sXML As String = String.Empty
                        Dim strVersao As String = ""
                        Dim strVersaoAplic As String = ""
                        ' The nfeProc wrapper always declares version "2.00", whatever version the
                        ' signed note has. The signed NFe is followed by a protNFe holding the
                        ' rewritten infProt.
                        strVersao = "2.00"
                        sXML = sXML & "<?xml version=""1.0"" encoding=""utf-8""?>"
                        sXML = sXML & "<nfeProc versao=""" & strVersao & """ xmlns=""http://www.portalfiscal.inf.br/nfe"">"
                        sXML = sXML & strXmlAssinado
                        sXML = sXML & "<protNFe versao=""" & strVersao & """ xmlns=""http://www.portalfiscal.inf.br/nfe"">"
                        sXML = sXML & strRetorno
                        sXML = sXML & "</protNFe>"
                        sXML = sXML & "</nfeProc>"
                        File.WriteAllText(fullFileName, sXML)

                        File.WriteAllText(PastaAutorizadas & "\" & txtChaveDeAcesso.Text & "-procNfe.xml", sXML)
                    End If
                End If

                MsgBox("Arquivo xml gerado com sucesso!", vbInformation)
            Catch ex As Exception
                MsgBox(ex.Message, 64)

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Blocks apostrophes, pipes and commas in the nature-of-operation field. Every other key,
    ''' including backspace, is left through.
    ''' </summary>
    Private Sub cboNat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboNat.KeyPress
        If e.KeyChar <> Chr(8) And e.KeyChar = "'" Then
            e.Handled = True
        End If
        If e.KeyChar = "|" Then
            e.Handled = True
        End If
        If e.KeyChar = "," Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the emission and entry/exit dates at the current local time on each tick, unless the
    ''' matching check box is checked.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If chkDataEmissao.Checked = False Then
            dtDEmi.EditValue = My.Computer.Clock.LocalTime
        End If
        If chkDataEntSai.Checked = False Then
            dtEntSai.EditValue = My.Computer.Clock.LocalTime
        End If
    End Sub

    ''' <summary>
    ''' Adds the typed document to tbAut. It is rejected when it equals the recipient's CPF or any
    ''' value already shown in grid grd5, and blank input does nothing.
    ''' </summary>
    Private Sub btnAddCPF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCPF.Click
        If txtCPFAut.Text = "" Then
            Exit Sub
        End If

        Dim strCPF As String

        If txtCPFAut.Text = txtCPF.Text Then
            MsgBox("CPF já informado no destinatário!", vbInformation)
            Exit Sub
        End If

        For intRow As Integer = 0 To grd5.RowCount - 1
            strCPF = grd5.GetRowCellDisplayText(intRow, colCPF)
            If txtCPFAut.Text = strCPF Then
                MsgBox("CPF já informado!", vbInformation)
                Exit Sub
            End If
        Next

        tbAut.Rows.Add()
        ' Item is the row count after the add, so numbering is 1-based and sequential: the third
        ' row gets 3.
        tbAut.Rows(tbAut.Rows.Count - 1)("Item") = tbAut.Rows.Count
        tbAut.Rows(tbAut.Rows.Count - 1)("CPF") = txtCPFAut.Text

        txtCPFAut.ResetText()
        txtCPFAut.Focus()
    End Sub

    ''' <summary>
    ''' Switching between CPF and CNPJ clears the input, because the formatting applied while typing
    ''' depends on the selected index.
    ''' </summary>
    Private Sub rdgDoc_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdgDoc.SelectedIndexChanged
        txtCPFAut.ResetText()
        txtCPFAut.Focus()
    End Sub

    Private Sub txtCPFAut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCPFAut.KeyPress
        ' Only digits and backspace are accepted. The text is then reformatted as a CPF (index 0)
        ' or CNPJ (index 1), and any other index leaves it unformatted.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If

        Select Case rdgDoc.SelectedIndex
            Case 0
                FormatarDocumento(txtCPFAut, "Cpf")
            Case 1
                FormatarDocumento(txtCPFAut, "Cnpj")
        End Select
    End Sub

    ''' <summary>
    ''' Blank input is left alone. Text that fails ValidaCPF is cleared and focus returns to the
    ''' field.
    ''' </summary>
    Private Sub txtCPFAut_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPFAut.Leave
        If txtCPFAut.Text.Trim = "" Then
            Exit Sub
        End If

        If ValidaCPF(txtCPFAut.Text.Trim) = False Then
            txtCPFAut.ResetText()
            txtCPFAut.Focus()
        End If

        ' The all-zero CPF and CNPJ patterns are cleared as well, even if validation passed.
        If txtCPFAut.Text.Trim = "000.000.000-00" Or txtCPFAut.Text.Trim = "00.000.000/0000-00" Then
            txtCPFAut.ResetText()
        End If
    End Sub

    Private Sub btnExcluirCPF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcluirCPF.Click
        ' An empty grid has no focused row to delete.
        If grd5.RowCount = 0 Then
            Exit Sub
        End If

        grd5.DeleteRow(grd5.FocusedRowHandle)

        ' The grid shows tbAut, so the delete and the renumbering both land in tbAut and Item stays
        ' contiguous. Deleting item 2 of 3 leaves items 1 and 2.
        For x As Integer = 0 To grd5.RowCount - 1
            grd5.SetRowCellValue(x, colItem, x + 1)
        Next
    End Sub

    Private Sub cboCidadeCli_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCidadeCli.Leave
        ' When a code is found, it is written back to the picked client record (index 0) or
        ' supplier record. NanoBanco "0" goes through Atualizar and any other value through
        ' AtualizarAccess. Single quotes are doubled to keep the SQL literal intact.
        txtCodMunCli.Text = CodigoMunicipio(Me.cboCidadeCli.Text, Me.cboUFCli.Text)

        ' If() picks the client code when index 0 is selected and the supplier code otherwise. The
        ' update runs only when both the municipality code and that record code are non-empty.
        If txtCodMunCli.Text <> "" And If(rdgDestinatario.SelectedIndex = 0, intCodCli, intCodFor) <> "" Then
            If rdgDestinatario.SelectedIndex = 0 Then
                If NanoBanco = "0" Then
                    Atualizar("UPDATE Cliente set CodMunicipio = '" & Replace(Me.txtCodMunCli.Text, "'", "''") & "' where Codigo = " & intCodCli)
                Else
                    AtualizarAccess("UPDATE Cliente set CodMunicipio = '" & Replace(Me.txtCodMunCli.Text, "'", "''") & "' where Codigo = " & intCodCli)
                End If
            Else
                If NanoBanco = "0" Then
                    Atualizar("UPDATE Fornecedor set CodMunicipio = '" & Replace(Me.txtCodMunCli.Text, "'", "''") & "' where Codigo = " & intCodFor)
                Else
                    AtualizarAccess("UPDATE Fornecedor set CodMunicipio = '" & Replace(Me.txtCodMunCli.Text, "'", "''") & "' where Codigo = " & intCodFor)
                End If
            End If
        End If

        ' City and municipality code are flagged as invalid whenever they are empty, whether or
        ' not an update ran.
        If Me.cboCidadeCli.Text = "" Then
            CampoInvalido(cboCidadeCli, True)
        Else
            CampoInvalido(cboCidadeCli, False)
        End If

        If txtCodMunCli.Text = "" Then
            CampoInvalido(txtCodMunCli, True)
        Else
            CampoInvalido(txtCodMunCli, False)
        End If

    End Sub
End Class
