Imports System.Xml

''' <summary>
''' Asks SEFAZ for the situation of an NF-e by its access key (NfeConsulta2, with the issuer's
''' certificate) and shows the answer: status, authorisation protocol and the events registered.
''' </summary>
Public Class frmConsultaChave

    ''' <summary>
    ''' Only the environment choice is preset; the user may still change it before querying.
    ''' </summary>
    Private Sub frmConsultaChave_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Same environment as the issuer loaded by the NF-e screen.
        cboTipoAmb.SelectedIndex = If(StatusEmitente = "PRODUÇÃO", 0, 1)
    End Sub

    ''' <summary>
    ''' The checks run from cheapest to costliest: key format, UF code, certificate, and only then
    ''' the web service call.
    ''' </summary>
    Private Sub btnConsultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsultar.Click
        Dim strChave As String = txtChave.Text.Trim()
        ' After trimming, the key must be exactly 44 characters, all digits; a space or dash
        ' inside it fails the test.
        If strChave.Length <> 44 OrElse Not System.Text.RegularExpressions.Regex.IsMatch(strChave, "^[0-9]+$") Then
            MsgBox("Digite os 44 números da chave de acesso!", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The key's first two digits are the UF code; an empty result from SelecionarUF means the
        ' code is not recognised.
        Dim strUF As String = SelecionarUF(strChave.Substring(0, 2))
        If strUF = "" Then
            MsgBox("Código da UF inválido na chave de acesso!", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim strErro As String = ""
        ' The certificate is chosen before the request, and any error text from
        ' SelecionarCertificado stops the query with no call made.
        Dim oCertificado As New AssinaturaDigital()
        oCertificado.SelecionarCertificado(CertificadoDigital, strErro)
        If strErro <> "" Then
            MsgBox("Verificar certificado digital!" & vbCrLf & strErro, MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The Finally block restores the cursor whether the call succeeds or throws.
        Me.Cursor = Cursors.WaitCursor
        Try
            ' The first character of the chosen environment item is sent as the environment; any
            ' exception during the call or while showing the answer ends in the message below.
            MostrarRetorno(C_WebService.ConsultarSituacao(strChave, strUF, cboTipoAmb.Text.Substring(0, 1)))
        Catch ex As Exception
            MsgBox("Sem retorno da SEFAZ: " & ex.Message, MsgBoxStyle.Information)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads only the direct children of the answer: the first child of protNFe gives the protocol,
    ''' and the first child of each retEvento inside procEventoNFe gives one event line.
    ''' </summary>
    Protected Overridable Sub MostrarRetorno(ByVal oRetorno As XmlElement)
        lblSituacao.Text = "Situação: " & C_WebService.Campo(oRetorno, "cStat") & " - " & C_WebService.Campo(oRetorno, "xMotivo")
        Dim oInfProt As XmlNode = Nothing
        Dim strEventos As String = ""
        For Each oNo As XmlNode In oRetorno.ChildNodes
            ' If more than one protNFe appears, the last one is used.
            If oNo.LocalName = "protNFe" Then oInfProt = oNo.FirstChild
            If oNo.LocalName = "procEventoNFe" Then
                For Each oEvento As XmlNode In oNo.ChildNodes
                    If oEvento.LocalName = "retEvento" Then
                        Dim oInf As XmlNode = oEvento.FirstChild
                        ' Each event adds one line such as "tpEvento - xEvento (seq. n) protocolo
                        ' nProt em dhRegEvento".
                        strEventos &= C_WebService.Campo(oInf, "tpEvento") & " - " & C_WebService.Campo(oInf, "xEvento") & " (seq. " & C_WebService.Campo(oInf, "nSeqEvento") & ") protocolo " & C_WebService.Campo(oInf, "nProt") & " em " & C_WebService.Campo(oInf, "dhRegEvento") & vbCrLf
                    End If
                Next
            End If
        Next
        lblProtocolo.Text = "Protocolo: " & C_WebService.Campo(oInfProt, "nProt")
        lblDataAutorizacao.Text = "Data de recebimento: " & C_WebService.Campo(oInfProt, "dhRecbto")
        ' The memo is replaced on every query and stays empty when the answer lists no events.
        memEventos.Text = strEventos
    End Sub

End Class
