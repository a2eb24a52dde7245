Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports System.Net
Imports System.Net.Dns
Imports System.Net.Sockets
Imports System.Text
Imports Campos
Imports System.Net.Mail

Partial Public Class clsFuncoes

    ''' <summary>
    ''' Stock on hand is entries minus sales plus adjustments. Each of the three queries wraps SUM
    ''' in a CASE that turns NULL into 0, and an aggregate with no GROUP BY always returns one row,
    ''' so Rows(0) exists even when the product has no movement. Example: entries 10, sales 3 and
    ''' adjustments -2 give 10 - 3 + (-2) = 5.
    ''' </summary>
    Public Shared Function AjusteQtde(ByVal parCodConfig As String, ByVal parCodProd As String) As Double
        Dim ENTRADAS, SAIDAS, FINAL As Double
        ENTRADAS = 0
        SAIDAS = 0
        FINAL = 0
        ' Only notes whose EstoqueOk is 'True' count as entries, and both the note line and the
        ' product must belong to the given configuration code.
        Dim dtConsulta As DataTable = CarregarDataTable("SELECT case when Sum(Qtd) is null then 0 else sum(Qtd) end as Entrada FROM (Produto left join EntradaNf on Produto.Codigo = EntradaNf.CodProd) left join TotalEntradaNf on EntradaNf.CodTotNf = TotalEntradaNf.Codigo where Produto.Codigo = " & parCodProd & " and EstoqueOk = 'True' and EntradaNf.Codconfig = " & parCodConfig)
        ENTRADAS = CDbl(dtConsulta.Rows(0)("Entrada").ToString())
        ' Orders marked as returned (Devolvido = 'True') are left out, so a return adds the
        ' quantity back simply by no longer being subtracted.
        Dim dtSaidas As DataTable = CarregarDataTable("SELECT case when Sum(Qtd) is null then 0 else sum(Qtd) end as Saida FROM Produto left join Pedido on Produto.Codigo = Pedido.CodProd where Produto.Codigo = " & parCodProd & " and Pedido.Codconfig = " & parCodConfig & " and Pedido.Devolvido = 'False'")
        SAIDAS = CDbl(dtSaidas.Rows(0)("Saida").ToString)
        ' Adjustments are summed with the sign they were stored with, so a negative adjustment
        ' lowers the stock.
        Dim dtAjuste As DataTable = CarregarDataTable("SELECT case when Sum(Qtd) is null then 0 else sum(Qtd) end as Ajuste FROM Produto left join AjusteQtde on Produto.Codigo = AjusteQtde.CodProd where Produto.Codigo = " & parCodProd & " and AjusteQtde.Codconfig = " & parCodConfig)
        FINAL = CDbl(dtAjuste.Rows(0)("Ajuste").ToString())
        Return ENTRADAS - SAIDAS + FINAL
    End Function

    ''' <summary>
    ''' Walks the open forms and returns the name of the first one equal to form_name, or "" when
    ''' none is open. Callers can test the result against "" to know whether the form is already
    ''' shown.
    ''' </summary>
    Public Shared Function ProcuraForm(ByVal form_name As String) As String
        ProcuraForm = ""
        For i As Integer = 0 To My.Application.OpenForms.Count - 1
            Dim str As String = My.Application.OpenForms(i).Name
            If str = form_name Then
                ProcuraForm = str
                GoTo 1
            End If
        Next i
1:
        ProcuraForm = ProcuraForm
    End Function
    ''' <summary>
    ''' Shows the shared error dialog modally and returns the dialog's bolMail as it stands after
    ''' closing. bolMail, the details button and the details group are reset before each showing,
    ''' because the same form instance is reused between calls. ComandoOK is set to False and the
    ''' failing SQL is kept in StringSQLComErro for the rest of the program.
    ''' </summary>
    Public Shared Function TelaErro(ByVal parMsgErro As String, ByVal parSQl As String) As Boolean
        StringSQLComErro = parSQl
        ComandoOK = False
        frmErro.bolMail = False
        frmErro.btnDetails.Visible = False
        frmErro.grpTetalhe.Visible = False
        frmErro.txtMsg.Text = parMsgErro
        frmErro.txtDetalhes.Text = parSQl
        frmErro.ShowDialog()
        Return frmErro.bolMail
    End Function
    Private Sub EnviarEmail()

    End Sub

    ''' <summary>
    ''' Parses an XML text with SQL Server's OPENXML and returns the rows as a DataTable. With
    ''' parTags, flag 3 maps both attributes and child elements into the columns listed in the WITH
    ''' clause. Without them, the rowset comes back in OPENXML's edge-table form. parWhere is
    ''' appended as is, so it must start with " where" or be empty.
    ''' </summary>
    Public Shared Function ArquivoNfeXml(ByVal parArquivo As String, ByVal parTagsBloco As String, ByVal parTags As String, ByVal parWhere As String) As DataTable
        Dim DataAdapterSQL As SqlDataAdapter
        Dim strSQL As String
        Dim dTable As DataTable
        Dim parSQL As String = ""
        If parTags <> "" Then
            parSQL = "select * FROM Openxml(@i,'" & parTagsBloco & "',3)with(" & parTags & ")" & parWhere
        Else
            parSQL = "select * FROM Openxml(@i,'" & parTagsBloco & "',6)" & parWhere
        End If
        ' The database name inside the connection string is replaced with "Master", so the batch
        ' runs in master, where the sp_xml procedures are called.
        Dim oConn As New SqlConnection(StringDeConexao.Replace(NomeDoBancoSql, "Master"))
        ' The default namespace and the version attributes are stripped so that the XPath in
        ' parTagsBloco can use plain element names. The text is copied into a varchar variable,
        ' and its encoding declaration is rewritten to a single-byte one to match. The document
        ' handle is prepared, queried and released in one batch.
        strSQL = "declare @xml_text varchar(max), @i INT" & vbCrLf & _
                  "select @xml_text = @parArquivo" & vbCrLf & _
                  "set @xml_text = Replace(@xml_text, 'xmlns=""http://www.portalfiscal.inf.br/nfe""', '')" & vbCrLf & _
                  "set @xml_text = Replace(@xml_text, 'versao=""2.00""', '')" & vbCrLf & _
                  "set @xml_text = Replace(@xml_text, 'versao=""1.00""', '')" & vbCrLf & _
                  "set @xml_text = Replace(@xml_text, 'versao=""1.10""', '')" & vbCrLf & _
                  "set @xml_text = Replace(@xml_text, 'encoding=""UTF-8""', 'encoding=""ISO-8859-1""')" & vbCrLf & _
                  "exec sp_xml_preparedocument @i output, @xml_text" & vbCrLf & _
                  parSQL & vbCrLf & _
                  "exec sp_xml_removedocument @i"
        DataAdapterSQL = New SqlDataAdapter(strSQL, oConn)
        ' Size -1 makes the parameter nvarchar(max), so a whole file fits.
        DataAdapterSQL.SelectCommand.Parameters.Add("@parArquivo", System.Data.SqlDbType.NVarChar, -1).Value = parArquivo
        dTable = New DataTable
        Try
            ' Fill opens the closed connection itself and closes it again afterwards.
            DataAdapterSQL.Fill(dTable)

        Catch _Exception As Exception
            Dim frm As clsFuncoes
            ' When the dialog returns True, the message is kept in MensagemDeErro and the empty
            ' table is returned. Otherwise, if NovoComandoSQL has been set, that command is run on
            ' the same connection and its result replaces the table.
            If TelaErro(_Exception.Message, strSQL) Then
                MensagemDeErro = _Exception.Message
                frm = New clsFuncoes
            Else
                If NovoComandoSQL <> Nothing Then
                    DataAdapterSQL = New SqlClient.SqlDataAdapter(NovoComandoSQL, oConn)
                    dTable = New DataTable
                    DataAdapterSQL.Fill(dTable)
                End If
            End If
        End Try

        Return dTable

    End Function
    ''' <summary>
    ''' Finds the endpoint address for a state and operation in the web-services list, using
    ''' WebServices.xml when VersaoXml is "2.00" and WebServices_3.10.xml otherwise. With NanoBanco
    ''' "0" the file goes through ArquivoNfeXml and SQL Server. Any other value reads it with
    ''' DataSet.ReadXml. Both paths return the first match, or "" when nothing matches.
    ''' </summary>
    Public Shared Function WebService(ByVal parUF As String, ByVal parOperacao As String) As String
        Dim endereco As String = ""
        Dim txtXML As String
        Dim dtConsulta As DataTable
        Dim dset As DataSet
        Dim cont As Integer
        Dim parNome, parEstado, parEndereco As String

        If NanoBanco = "0" Then
            txtXML = LerArquivo(PastaWebServices & "\WebServices.xml", True)
            If VersaoXml <> "2.00" Then
                txtXML = LerArquivo(PastaWebServices & "\WebServices_3.10.xml", True)
            End If
            If txtXML <> "" Then
                ' Quotes in the state and operation are doubled because both are embedded as SQL
                ' literals in the where clause.
                dtConsulta = ArquivoNfeXml(txtXML, _
                    "NewDataSet/Table", _
                    "endereco varchar(100), nome Varchar(30), uf Varchar(10)", _
                    " where uf = '" & parUF.Replace("'", "''") & "' and nome = '" & parOperacao.Replace("'", "''") & "'")
                If dtConsulta.Rows.Count > 0 Then
                    endereco = dtConsulta.Rows(0)("endereco").ToString()
                End If
            End If
        Else
            Dim Xml As String = PastaWebServices & "\WebServices.xml"
            If VersaoXml <> "2.00" Then
                Xml = PastaWebServices & "\WebServices_3.10.xml"
            End If
            dset = New DataSet
            ' ReadXml infers the schema, and Tables(0) holds the first repeated element. Each of
            ' its rows must have nome, uf and endereco columns.
            dset.ReadXml(Xml)
            ' Receber Nome das Tags 
            For cont = 0 To dset.Tables(0).Rows.Count - 1
                parNome = dset.Tables(0).Rows(cont)("nome").ToString()
                parEstado = dset.Tables(0).Rows(cont)("uf").ToString()
                parEndereco = dset.Tables(0).Rows(cont)("endereco").ToString()
                If parNome = parOperacao And parEstado = parUF Then
                    endereco = parEndereco
                    Exit For
                End If
            Next
        End If
        Return endereco
    End Function
    Public Shared Function EnviarEmailNfe(ByVal Destinatario As String, ByVal Caminho1 As String, ByVal Caminho2 As String, ByVal parSubject As String, ByVal parBody As String) As Object

    End Function

    ''' <summary>
    ''' Maps a unit name or its two-letter code to that code. Any other value that is two characters
    ''' long is kept as given, and everything else becomes "UN". Example: "JOGO" gives "JG", "CX"
    ''' stays "CX", and "CAIXA" or "" give "UN".
    ''' </summary>
    Public Shared Function CorrigirUnidadeMedida(ByVal parUnidade As String) As String
        Dim retorno As String = parUnidade
        Select Case parUnidade
            Case "UNIDADE", "UN"
                retorno = "UN"
            Case "JOGO", "JG"
                retorno = "JG"
            Case "KIT", "KT"
                retorno = "KT"
            Case "PESO", "KG"
                retorno = "KG"
            Case "LÍTRO", "LT"
                retorno = "LT"
            Case "METRO", "MT"
                retorno = "MT"
            Case "HORA", "HR"
                retorno = "HR"
            Case "PAR", "PR"
                retorno = "PR"
            Case Else
                If retorno.Length = 2 Then
                    retorno = retorno
                Else
                    retorno = "UN"
                End If

        End Select
        Return retorno
    End Function
    Public Shared Function ExisteConexaoInternet() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Returns "PEÇA" as soon as at least one product has that type, and "PRODUTO" otherwise. Top 1
    ''' keeps the query to a simple existence check.
    ''' </summary>
    Public Shared Function TipoDoProduto() As String
        Dim dtQuadTipo As DataTable
        dtQuadTipo = CarregarDataTable("SELECT Top 1 Codigo FROM Produto where TipoProduto = 'PEÇA'")
        If dtQuadTipo.Rows.Count > 0 Then
            Return "PEÇA"
        End If
        Return "PRODUTO"
    End Function
    ''' <summary>
    ''' Sends an HTML mail through SMTP and reports the outcome in a message box. The SmtpClient and
    ''' the MailMessage sit in Using blocks, so they are disposed on the return paths too. An empty
    ''' parServico skips everything, and the function then ends without a Return, which gives False.
    ''' </summary>
    Public Shared Function enviaMensagemEmail(ByVal from As String, _
                                              ByVal parSenha As String, _
                                              ByVal recepient As String, _
                                              ByVal bcc As String, _
                                              ByVal cc As String, _
                                              ByVal subject As String, _
                                              ByVal body As String, _
                                              ByVal servidorSMTP As String, _
                                              ByVal parNivel As String, _
                                              ByVal parConfirmacao As Boolean, _
                                              ByVal parTeste As String, _
                                              ByVal parPorta As String, _
                                              ByVal parServico As String, _
                                              ByVal parAnexos As String()) As Boolean
        If parServico <> "" Then
            Try
                Dim enableSSL As Boolean = False
                ' SSL is off only for the first two service values and on for any other non-empty
                ' value, including unknown ones.
                Select Case parServico
                    Case "LocaWeb"
                        enableSSL = False
                        Exit Select
                    Case "Outros"
                        enableSSL = False
                        Exit Select
                    Case "Gmail"
                        enableSSL = True
                        Exit Select
                    Case Else
                        enableSSL = True
                        Exit Select
                End Select
                Using SmtpServer As New SmtpClient
                SmtpServer.Credentials = New System.Net.NetworkCredential(from, parSenha)
                ' A port that CInt cannot convert throws here and ends in the catch with False.
                SmtpServer.Port = CInt(parPorta)
                SmtpServer.Host = servidorSMTP
                SmtpServer.EnableSsl = enableSSL


                ' PEQUENA CORRECAO NA CODIFICACAO DO EMAIL CONSERTA OS CARACTERES DO PORTUGUES
                Using mail As New MailMessage()
                ' The address also serves as the display name, and the display name is encoded as
                ' UTF-8.
                mail.From = New MailAddress(from, from, Encoding.UTF8)

                If parConfirmacao Then
                    ' With parConfirmacao, a read-receipt header asks for the notice to go back to
                    ' the sender.
                    mail.Headers.Add("Disposition-Notification-To", from)
                End If
                Dim arrayEmail As Array
                ' Each list is split on ";" and trimmed. An empty list splits into one empty
                ' element, which the check skips, so no recipient is added.
                arrayEmail = Split(recepient, ";")
                If arrayEmail(0).ToString() <> "" Then
                    For Each strEmail In arrayEmail
                        mail.To.Add(strEmail.ToString.Trim())
                    Next
                End If
                arrayEmail = Split(bcc, ";")
                If arrayEmail(0).ToString() <> "" Then
                    For Each strEmail In arrayEmail
                        mail.Bcc.Add(strEmail.ToString.Trim())
                    Next
                End If
                arrayEmail = Split(cc, ";")
                If arrayEmail(0).ToString() <> "" Then
                    For Each strEmail In arrayEmail
                        mail.CC.Add(strEmail.ToString.Trim())
                    Next
                End If
                ' parAnexos must not be Nothing. Nothing entries are skipped, and every other
                ' entry is read as the path of a file to attach.
                For i As Integer = 0 To parAnexos.Length - 1
                    If (parAnexos(i) Is Nothing) Then
                    Else
                        mail.Attachments.Add(New Attachment(parAnexos(i)))
                    End If
                Next
                mail.Subject = subject
                mail.Body = body
                mail.IsBodyHtml = True

                ' A parNivel other than the three listed leaves the message at the default Normal
                ' priority.
                Select Case parNivel
                    Case "Normal"
                        mail.Priority = MailPriority.Normal
                        Exit Select
                    Case "High"
                        mail.Priority = MailPriority.High
                        Exit Select
                    Case "Low"
                        mail.Priority = MailPriority.Low
                        Exit Select
                End Select
                SmtpServer.Send(mail)
                ' "TESTE" changes only the text of the confirmation, and both branches return
                ' True.
                If parTeste = "TESTE" Then
                    MsgBox("Teste de conta realizado com sucesso!", MsgBoxStyle.Information)
                    Return True
                Else
                    MsgBox("Mensagem enviada com sucesso!", MsgBoxStyle.Information)
                    Return True
                End If
                End Using
                End Using
            Catch ex As Exception
                ' Any failure (address, attachment, credentials, connection) is shown as its
                ' exception message and returns False.
                MsgBox(ex.Message, MsgBoxStyle.Information)
                Return False
            End Try
        Else

        End If
    End Function

    ''' <summary>
    ''' Lays out frmConCNPJ for the chosen state and shows it modally. Each case sets sizes and
    ''' positions for the browser controls, the text box and the buttons. For MG, MS, MT and CPF it
    ''' also opens the matching public lookup page in wb1, while SP and RS navigate nowhere here.
    ''' Any other value keeps the form's own layout. The function always returns "".
    ''' </summary>
    Public Shared Function BuscaCNPJ(ByVal parEstado As String, ByVal parCNPJ As String, ByVal parForm As String, ByVal parData As Date) As String

        Dim Frm As New frmConCNPJ
        Select Case parEstado
            Case "SP"
                Frm.wb2.Location = New Point(6, 53)
                Frm.Size = New Size(174, 137)
                Frm.wb1.Location = New Point(44, 7)
                Frm.wb1.Size = New Size(80, 40)
                Frm.txtLetras.Location = New Point(6, 53)
                Frm.btnAlterar.Location = New Point(6, 85)
                Frm.btnOk.Location = New Point(87, 85)
            Case "RS"
                Frm.wb2.Visible = False
                Frm.Size = New Size(239, 161)
                Frm.wb1.Location = New Point(6, 7)
                Frm.wb1.Size = New Size(220, 65)
                Frm.txtLetras.Location = New Point(35, 78)
                Frm.btnAlterar.Location = New Point(35, 110)
                Frm.btnOk.Location = New Point(116, 110)
            Case "MG"
                Frm.wb2.Visible = False
                Frm.Size = New Size(320, 158)
                Frm.wb1.Location = New Point(6, 7)
                Frm.wb1.Size = New Size(300, 57)
                Frm.txtLetras.Location = New Point(71, 74)
                Frm.btnAlterar.Location = New Point(71, 106)
                Frm.btnOk.Location = New Point(152, 106)
                Frm.wb1.Navigate("http://consultasintegra.fazenda.mg.gov.br/sintegra/")
            Case "MS"

                Frm.wb2.Visible = False
                Frm.Size = New Size(176, 127)
                Frm.wb1.Location = New Point(19, 7)
                Frm.wb1.Size = New Size(130, 25)
                Frm.txtLetras.Location = New Point(6, 41)
                Frm.btnAlterar.Location = New Point(6, 73)
                Frm.btnOk.Location = New Point(87, 73)

                Frm.wb1.Navigate("http://www1.sefaz.ms.gov.br/cadastro/CadastroMsCCI.asp")
            Case "MT"
                Frm.wb2.Visible = False
                Frm.Size = New Size(218, 161)
                Frm.wb1.Location = New Point(6, 7)
                Frm.wb1.Size = New Size(200, 65)
                Frm.txtLetras.Location = New Point(27, 78)
                Frm.btnAlterar.Location = New Point(27, 110)
                Frm.btnOk.Location = New Point(108, 110)
                Frm.wb1.Navigate("https://www.sefaz.mt.gov.br/sid/consulta/infocadastral/consultar/publica")
            Case "CPF"

                Frm.wb2.Visible = False
                Frm.Size = New Size(198, 147)
                Frm.wb1.Location = New Point(6, 7)
                Frm.wb1.Size = New Size(180, 50)
                Frm.txtLetras.Location = New Point(19, 63)
                Frm.btnAlterar.Location = New Point(19, 95)
                Frm.btnOk.Location = New Point(100, 95)
                Frm.wb1.Navigate("http://www.receita.fazenda.gov.br/aplicacoes/atcta/cpf/consultapublica.asp")
        End Select
        ' The form fields are set before ShowDialog, so the form has them when it opens.
        Frm.dtData = parData
        Frm.strForm = parForm
        Frm.strUF = parEstado
        ' Punctuation is stripped, so "12.345.678/0001-95" becomes "12345678000195".
        Frm.strCNPJ = parCNPJ.Replace(".", "").Replace("-", "").Replace("/", "")
        Frm.ShowDialog()

        Return ""
    End Function
    ''' <summary>
    ''' Returns the CodIBGE of the city with that name and state, or "" when the city is empty or
    ''' not found. An apostrophe in the city is replaced with "´" rather than doubled, so "A'B" is
    ''' searched as "A´B". Quotes in the state are doubled.
    ''' </summary>
    Public Shared Function CodigoMunicipio(ByVal parCidade As String, ByVal parUF As String) As String
        Dim Retorno As String = ""
        Dim DT As DataTable
        If parCidade <> "" Then
            DT = CarregarDataTable("SELECT CodIBGE FROM Cidade where Nome = '" & parCidade.Replace("'", "´") & "' and UF = '" & parUF.Replace("'", "''") & "'")
            If DT.Rows.Count > 0 Then
                Retorno = DT.Rows(0)("CodIBGE").ToString()
            End If
        End If
        Return Retorno
    End Function

End Class
