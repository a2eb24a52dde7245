''' <summary>
''' Voids a range of NF-e numbers of the issuer (CodEmitente): the series, range and reason typed
''' in go to an Inutilizacao row, ExportarInutilizacao writes the request, which is signed and sent;
''' SEFAZ's answer lands in PastaAutorizadas\Inut.
''' </summary>
Public Class frmInutilizacao

    ''' <summary>
    ''' Passed unchanged as the first argument of clsEventoNfe.EnviarInutilizacao; nothing on this
    ''' screen assigns it, so it holds whatever was set before the click, or an empty string.
    ''' </summary>
    Public strCaminhoDaNfe As String = ""

    ''' <summary>
    ''' These four are filled by CarregarEmitente from the issuer's ConfigNfe row. If that row is
    ''' missing they stay empty, but the button that uses them is then disabled.
    ''' </summary>
    Private strUF As String = ""
    Private strCodUF As String = ""
    Private strCNPJ As String = ""
    Private strTipoAmb As String = ""

    Private Sub frmInutilizacao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CarregarEmitente()
    End Sub

    ' The issuer as the NF-e screen loads it (environment, layout, certificate, folders), since
    ' this screen opens straight from the main menu.
    Private Sub CarregarEmitente()
        ' Only the first row for the issuer's Codigo is used.
        Dim dtConfig As DataTable = clsSqlParametros.CarregarTabela("SELECT Razao, CNPJ, UF, CodUF, Serie, TipoAmb, VersaoXml, SerialName FROM ConfigNfe WHERE Codigo = @p0", CInt(CodEmitente))
        If dtConfig.Rows.Count = 0 Then
            lblEmitente.Text = "Emitente não configurado!"
            btnInutilizar.Enabled = False
            Exit Sub
        End If
        Dim oConfig As DataRow = dtConfig.Rows(0)
        strUF = oConfig("UF").ToString
        strCodUF = oConfig("CodUF").ToString
        ' Punctuation is stripped so the CNPJ takes exactly its digits in the key, e.g.
        ' "12.345.678/0001-90" becomes "12345678000190".
        strCNPJ = oConfig("CNPJ").ToString.Replace(".", "").Replace("/", "").Replace("-", "")
        strTipoAmb = oConfig("TipoAmb").ToString
        txtSerie.Text = oConfig("Serie").ToString
        ' This overwrites the program-wide VersaoXml and CertificadoDigital, so any code that
        ' reads them afterwards sees this issuer's settings.
        VersaoXml = oConfig("VersaoXml").ToString
        CertificadoDigital = oConfig("SerialName").ToString
        ' Only TipoAmb "2" counts as homologation; any other value, empty included, is taken as
        ' production.
        StatusEmitente = If(strTipoAmb = "2", "HOMOLOGAÇÃO", "PRODUÇÃO")
        ' Every "Remessas" in the path is replaced, so "C:\N\Remessas" becomes
        ' "C:\N\Homologação\Autorizadas" in homologation and "C:\N\Autorizadas" in production.
        PastaAutorizadas = PastaRemessas.Replace("Remessas", If(strTipoAmb = "2", "Homologação\Autorizadas", "Autorizadas"))
        PastaWebServices = PastaRemessas.Replace("Remessas", "WebServices")
        lblEmitente.Text = oConfig("Razao").ToString & "   CNPJ: " & oConfig("CNPJ").ToString & "   " & StatusEmitente
    End Sub

    Private Sub btnInutilizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInutilizar.Click
        Dim intSerie, intInicial, intFinal As Integer
        ' The series is written with three digits in the key, hence the 0 to 999 range.
        If Not Integer.TryParse(txtSerie.Text.Trim(), intSerie) OrElse intSerie < 0 OrElse intSerie > 999 Then
            MsgBox("Informe a série (de 0 a 999)!", MsgBoxStyle.Information)
            txtSerie.Focus()
            Exit Sub
        End If
        ' Equal numbers are accepted and void a single number; for example, 10 and 10 voids only
        ' number 10.
        If Not Integer.TryParse(txtNumInicial.Text.Trim(), intInicial) OrElse Not Integer.TryParse(txtNumFinal.Text.Trim(), intFinal) OrElse intInicial < 1 OrElse intFinal < intInicial Then
            MsgBox("Informe o número inicial e o final (o final não menor que o inicial)!", MsgBoxStyle.Information)
            txtNumInicial.Focus()
            Exit Sub
        End If
        Dim strMotivo As String = memMotivo.Text.Trim()
        If strMotivo.Length < 15 OrElse strMotivo.Length > 255 Then
            MsgBox("O motivo deve ter de 15 a 255 caracteres!", MsgBoxStyle.Information)
            memMotivo.Focus()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        ' Id of infInut without "ID": cUF, year, CNPJ, model, series, first and last number.
        Dim strChave As String = strCodUF & Date.Today.ToString("yy") & strCNPJ & "55" & intSerie.ToString("000") & intInicial.ToString("000000000") & intFinal.ToString("000000000")
        Dim strCodigo As String = ""
        Dim oRetorno As System.Xml.XmlElement = Nothing
        Dim strErro As String = ""
        Try
            ' The row is stored as PENDENTE before anything is sent, so a failed send still leaves
            ' a record.
            If Not clsSqlParametros.Executar("INSERT INTO Inutilizacao (NumInicial, NumFinal, Data, Serie, Motivo, CodConfig, CodEmitente, Chave, Status, StatusEmitente) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)",
                                             intInicial, intFinal, Date.Today, CStr(intSerie), strMotivo, CodConfig, CInt(CodEmitente), strChave, "PENDENTE", StatusEmitente) Then
                Throw New Exception("Inutilização não gravada!")
            End If
            ' The new row holds the issuer's highest Codigo.
            strCodigo = CStr(Val(GerarCodigoInutilizacao(CInt(CodEmitente))) - 1)
            ' The request is sent only if ExportarInutilizacao reports that the XML was written.
            If ExportarInutilizacao(strCodigo) Then
                oRetorno = clsEventoNfe.EnviarInutilizacao(strCaminhoDaNfe, strUF, strTipoAmb)
            Else
                strErro = "XML da inutilização não gerado!"
            End If
        Catch ex As Exception
            ' Any failure in the insert, the export or the send ends up here. The cursor is then
            ' restored below in every case.
            strErro = ex.Message
        End Try
        Me.Cursor = Cursors.Default
        ' An empty code means no row code was obtained, so only the error is shown and Concluir is
        ' not called.
        If strCodigo = "" Then
            MsgBox(strErro, MsgBoxStyle.Information)
        ElseIf clsEventoNfe.Concluir("Inutilizacao", strCodigo, oRetorno, strErro, "102") Then
            MsgBox("Números " & intInicial & " a " & intFinal & " da série " & intSerie & " inutilizados!" & vbCrLf & "Protocolo: " & C_WebService.Campo(oRetorno, "nProt"), MsgBoxStyle.Information)
            ' Only the range and the reason are cleared; the series stays for the next voiding.
            txtNumInicial.Text = ""
            txtNumFinal.Text = ""
            memMotivo.Text = ""
        End If
    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

End Class
