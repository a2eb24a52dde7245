''' <summary>
''' Sends a correction letter (CC-e, event 110110) for the NF-e of strCodOrdem, which the NF-e
''' screen fills: the correction typed in goes to a Cce row with the next sequence number of that
''' NF-e, ExportarEvento writes the event, which is signed and sent; SEFAZ's registration lands in
''' PastaAutorizadas\CCe.
''' </summary>
Public Class frmEmissaoCce

    ''' <summary>
    ''' Passed unchanged to EnviarEvento as its path argument.
    ''' </summary>
    Public strCaminhoDaNfe As String = ""
    Public strCodOrdem As String = ""

    Private strChave As String = ""
    Private strNumNF As String = ""

    ''' <summary>
    ''' VisibleChanged also fires when the form hides, so the lookup runs only when it becomes
    ''' visible.
    ''' </summary>
    Private Sub frmEmissaoCce_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        ' Cleared first so a key from the previously opened NF-e cannot survive when no row
        ' matches.
        strChave = ""
        strNumNF = ""
        Dim dtNfe As DataTable = clsSqlParametros.CarregarTabela("SELECT Chave, NumNF FROM TotalNfe WHERE CodConfig = @p0 AND CodOrdem = @p1 AND CodEmitente = @p2 AND StatusEmitente = @p3",
                                                                 CodConfig, CInt(Val(strCodOrdem)), CInt(CodEmitente), StatusEmitente)
        ' With no matching row the key stays empty, and btnEnviar then refuses to send because its
        ' length is not 44.
        If dtNfe.Rows.Count > 0 Then
            strChave = dtNfe.Rows(0)("Chave").ToString
            strNumNF = dtNfe.Rows(0)("NumNF").ToString
        End If
        lblNota.Text = "NF-e nº " & strNumNF & "   Chave: " & strChave
        lblSequencia.Text = "Carta de correção nº " & Sequencia()
        memCorrecao.Text = ""
        memCorrecao.Focus()
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        Dim strCorrecao As String = memCorrecao.Text.Trim()
        ' An NF-e access key has 44 digits, and its first two are the state code passed to
        ' SelecionarUF below.
        If strChave.Length <> 44 Then
            MsgBox("NF-e não cadastrada!", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Length is measured after Trim, so surrounding spaces do not count toward the 15 to 1000
        ' range.
        If strCorrecao.Length < 15 OrElse strCorrecao.Length > 1000 Then
            MsgBox("A correção deve ter de 15 a 1000 caracteres!", MsgBoxStyle.Information)
            memCorrecao.Focus()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        ' Recounted at click time rather than taken from the label.
        Dim strSequencia As String = Sequencia()
        Dim strTipoAmb As String = ""
        Dim strCodigo As String = ""
        Dim oRetorno As System.Xml.XmlElement = Nothing
        Dim strErro As String = ""
        Try
            ' The same strTipoAmb variable goes to both GravarEvento and EnviarEvento.
            strCodigo = clsEventoNfe.GravarEvento(strCodOrdem, strChave, "110110", strSequencia, "Carta de Correcao", strCorrecao, strTipoAmb)
            If ExportarEvento(strCodOrdem, strSequencia, strNumNF, "Carta de Correcao", "") Then
                oRetorno = clsEventoNfe.EnviarEvento(strCaminhoDaNfe, SelecionarUF(strChave.Substring(0, 2)), strTipoAmb, "CCe")
            Else
                strErro = "XML da carta de correção não gerado!"
            End If
        Catch ex As Exception
            strErro = ex.Message
        End Try
        Me.Cursor = Cursors.Default
        ' An empty code means no event row was recorded, so only the error text is shown and
        ' Concluir is skipped.
        If strCodigo = "" Then
            MsgBox(strErro, MsgBoxStyle.Information)
        ElseIf clsEventoNfe.Concluir("Cce", strCodigo, oRetorno, strErro, "135", "136") Then
            MsgBox("Carta de correção nº " & strSequencia & " registrada!" & vbCrLf & "Protocolo: " & C_WebService.Campo(oRetorno, "nProt"), MsgBoxStyle.Information)
            Me.Close()
        End If
    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    ' The next nSeqEvento: one more than the CC-e rows this NF-e already has.
    Private Function Sequencia() As String
        Dim dtCce As DataTable = clsSqlParametros.CarregarTabela("SELECT COUNT(*) FROM Cce WHERE DescEvento = 'Carta de Correcao' AND CodOrdem = @p0 AND CodEmitente = @p1 AND StatusEmitente = @p2",
                                                                 CInt(Val(strCodOrdem)), CInt(CodEmitente), StatusEmitente)
        If dtCce.Rows.Count = 0 Then Return "1"
        ' Example: two existing CC-e rows give "3".
        Return CStr(CInt(dtCce.Rows(0)(0)) + 1)
    End Function

End Class
