''' <summary>
''' Cancels an authorised NF-e (event 110111) for the NF-e screen, which fills strChave, strCodOrdem,
''' strNumNF and strUF: the justification typed in goes to a Cce row, ExportarEvento writes the
''' event, which is signed and sent; SEFAZ's registration lands in PastaAutorizadas\Cancelamento.
''' </summary>
Public Class frmCancelarNFe

    ''' <summary>
    ''' The path handed to EnviarEvento when the event is sent.
    ''' </summary>
    Public strCaminhoDaNfe As String = ""
    Public strChave As String = ""
    Public strCodOrdem As String = ""
    Public strNumNF As String = ""
    Public strUF As String = ""

    ''' <summary>
    ''' Each time the form is shown, the label is rebuilt from the fields and the justification is
    ''' cleared, so an earlier text is never reused.
    ''' </summary>
    Private Sub frmCancelarNFe_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            lblNota.Text = "NF-e nº " & strNumNF & "   Chave: " & strChave
            memJustificativa.Text = ""
            memJustificativa.Focus()
        End If
    End Sub

    Private Sub btnCancelarNfe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelarNfe.Click
        Dim strJustificativa As String = memJustificativa.Text.Trim()
        ' The trimmed justification must be 15 to 255 characters long. This is checked before any
        ' file, database or SEFAZ access.
        If strJustificativa.Length < 15 OrElse strJustificativa.Length > 255 Then
            MsgBox("A justificativa deve ter de 15 a 255 caracteres!", MsgBoxStyle.Information)
            memJustificativa.Focus()
            Exit Sub
        End If
        Dim strProtocolo As String = ""
        ' Errors from reading the saved XML or querying SEFAZ are shown, and the cancellation
        ' stops there.
        Try
            strProtocolo = ProtocoloDaNfe()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            Exit Sub
        End Try
        If strProtocolo = "" Then
            MsgBox("Protocolo de autorização da NF-e " & strChave & " não encontrado!", MsgBoxStyle.Information)
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim strTipoAmb As String = ""
        Dim strCodigo As String = ""
        Dim oRetorno As System.Xml.XmlElement = Nothing
        Dim strErro As String = ""
        Try
            ' The event type is 110111 with sequence "1". strTipoAmb starts empty and is then
            ' handed to EnviarEvento.
            strCodigo = clsEventoNfe.GravarEvento(strCodOrdem, strChave, "110111", "1", "Cancelamento", strJustificativa, strTipoAmb)
            If ExportarEvento(strCodOrdem, "1", strNumNF, "Cancelamento", strProtocolo) Then
                oRetorno = clsEventoNfe.EnviarEvento(strCaminhoDaNfe, strUF, strTipoAmb, "Cancelamento")
            Else
                strErro = "XML do cancelamento não gerado!"
            End If
        Catch ex As Exception
            strErro = ex.Message
        End Try
        Me.Cursor = Cursors.Default
        ' An empty code means GravarEvento did not return one, so only the error is shown.
        ' Otherwise Concluir receives the reply, the error and the two accepted statuses, and the
        ' form closes only when Concluir returns True.
        If strCodigo = "" Then
            MsgBox(strErro, MsgBoxStyle.Information)
        ElseIf clsEventoNfe.Concluir("Cce", strCodigo, oRetorno, strErro, "135", "155") Then
            MsgBox("NF-e cancelada!" & vbCrLf & "Protocolo: " & C_WebService.Campo(oRetorno, "nProt"), MsgBoxStyle.Information)
            Me.Close()
        End If
    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    ' nProt of the authorisation: from PastaAutorizadas\chave-procNfe.xml, else asked to SEFAZ.
    Private Function ProtocoloDaNfe() As String
        Dim strArquivo As String = PastaAutorizadas & "\" & strChave & "-procNfe.xml"
        Dim oInfProt As System.Xml.XmlNode = Nothing
        If IO.File.Exists(strArquivo) Then
            Dim oDoc As New System.Xml.XmlDocument()
            oDoc.Load(strArquivo)
            ' The first infProt in the NF-e namespace is taken. When there is none, the indexer
            ' yields Nothing and that is what goes to Campo.
            oInfProt = oDoc.GetElementsByTagName("infProt", C_WebService.NamespaceNfe)(0)
        Else
            clsEventoNfe.SelecionarCertificado()
            ' The environment is "1" when StatusEmitente is PRODUÇÃO and "2" otherwise. The first
            ' child of each protNFe is kept, so the last one wins.
            For Each oNo As System.Xml.XmlNode In C_WebService.ConsultarSituacao(strChave, strUF, If(StatusEmitente = "PRODUÇÃO", "1", "2")).ChildNodes
                If oNo.LocalName = "protNFe" Then oInfProt = oNo.FirstChild
            Next
        End If
        Return C_WebService.Campo(oInfProt, "nProt")
    End Function

End Class
