''' <summary>
''' Shows the DANFE, event or voiding document that GerarDanfe fills, page by page, and sends its
''' PDF and XML (strCaminho) by e-mail with the issuer's mail account (table Email).
''' </summary>
Public Class frmDanfe
    ' 0: the XML shown; 1: its exported PDF (set by GerarDanfe when it exports).
    Public strCaminho(1) As String
    Public intPageFinal As Integer
    Public intPageAtual As Integer
    Private strEmail As String = ""
    Private strNota As String = ""
    Private strDocumento As String = ""
    Private strTipoDoc As String = ""

    Public Property strEmailCliente() As String
        Get
            Return strEmail
        End Get
        Set(ByVal value As String)
            strEmail = value
            PreencherEmail()
        End Set
    End Property

    Public Property strNumNf() As String
        Get
            Return strNota
        End Get
        Set(ByVal value As String)
            strNota = value
            PreencherEmail()
        End Set
    End Property

    Public Property strCNPJ() As String
        Get
            Return strDocumento
        End Get
        Set(ByVal value As String)
            strDocumento = value
            PreencherEmail()
        End Set
    End Property

    Public Property strTipo() As String
        Get
            Return strTipoDoc
        End Get
        Set(ByVal value As String)
            strTipoDoc = value
            PreencherEmail()
        End Set
    End Property

    ''' <summary>Fills the e-mail fields from the document just received.</summary>
    Private Sub PreencherEmail()
        txtPara.Text = strEmail
        txtAssunto.Text = strTipoDoc & " " & strNota
        txtMensagem.Text = "Segue em anexo o arquivo XML e o PDF da " & strTipoDoc & " " & strNota & " emitida por " & strDocumento & "."
    End Sub

    Private Sub MostrarPagina(ByVal parPagina As Integer)
        CrystalReportViewer1.ShowNthPage(parPagina)
        intPageAtual = CrystalReportViewer1.GetCurrentPageNumber()
        lblPaginaAtual.Text = lblPaginaAtual.Tag & intPageAtual
    End Sub

    Private Sub btnPrimeira_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrimeira.ItemClick
        MostrarPagina(1)
    End Sub

    Private Sub btnAnterior_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnterior.ItemClick
        If intPageAtual > 1 Then MostrarPagina(intPageAtual - 1)
    End Sub

    Private Sub btnProxima_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProxima.ItemClick
        If intPageAtual < intPageFinal Then MostrarPagina(intPageAtual + 1)
    End Sub

    Private Sub btnUltima_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUltima.ItemClick
        MostrarPagina(intPageFinal)
    End Sub

    Private Sub BarCheckItem6_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem6.CheckedChanged
        pnlEmail.Visible = BarCheckItem6.Checked
    End Sub

    Private Sub btnFechar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFechar.ItemClick
        Me.Hide()
    End Sub

    ' Shown again after a Fechar, the DANFE comes in front of the screens opened meanwhile, once its
    ' window is on screen; through the back, since the show already puts it first among the children.
    Private Sub frmDanfe_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then Me.BeginInvoke(New MethodInvoker(Sub()
                                                               Me.SendToBack()
                                                               Me.BringToFront()
                                                           End Sub))
    End Sub

    Private Sub btnEnviarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviarEmail.Click
        EnviarEmail()
    End Sub

    ''' <summary>
    ''' Sends the XML and the PDF to the addresses in txtPara (separated by ";") through the SMTP
    ''' account in the Email table. Servidor may carry the port as "host:port" (587 otherwise).
    ''' </summary>
    Public Function EnviarEmail() As Boolean
        If txtPara.Text.Trim = "" Then
            MsgBox("Informe o e-mail do destinatário!", MsgBoxStyle.Information)
            Return False
        End If
        If strCaminho(0) = "" OrElse CrystalReportViewer1.ReportSource Is Nothing Then
            MsgBox("Nenhum documento para enviar!", MsgBoxStyle.Information)
            Return False
        End If
        Dim dtEmail As DataTable = clsFuncoes.CarregarDataTable("select Servidor, Email, Senha from Email")
        If dtEmail Is Nothing OrElse dtEmail.Rows.Count = 0 Then
            MsgBox("Cadastre a conta de e-mail do emitente (servidor, e-mail e senha)!", MsgBoxStyle.Information)
            Return False
        End If
        Dim Servidor As String = dtEmail.Rows(0)("Servidor").ToString.Trim
        Dim Porta As String = "587"
        If Servidor.Contains(":") Then
            Porta = Servidor.Substring(Servidor.LastIndexOf(":") + 1)
            Servidor = Servidor.Substring(0, Servidor.LastIndexOf(":"))
        End If
        Dim Servico As String = "Outros"
        If Servidor.ToLower.Contains("gmail") Then Servico = "Gmail"
        If Servidor.ToLower.Contains("locaweb") Then Servico = "LocaWeb"

        Dim Anexos() As String = {strCaminho(0), ArquivoPdf()}
        Return clsFuncoes.enviaMensagemEmail(dtEmail.Rows(0)("Email").ToString, dtEmail.Rows(0)("Senha").ToString, txtPara.Text, "", "", txtAssunto.Text,
                                             txtMensagem.Text.Replace(vbCrLf, "<br>").Replace(vbLf, "<br>"), Servidor, "Normal", False, "", Porta, Servico, Anexos)
    End Function

    ''' <summary>
    ''' The PDF of the document shown: the one GerarDanfe exported for this XML, or, when it
    ''' exported none (a file picked only for viewing), a new export in the temporary folder.
    ''' </summary>
    Private Function ArquivoPdf() As String
        Dim Pdf As String = strCaminho(1)
        If Pdf <> "" AndAlso Pdf = strCaminho(0).Replace("Autorizadas", "Notas").Replace("xml", "pdf") AndAlso System.IO.File.Exists(Pdf) Then Return Pdf

        Dim Nome As String = strCaminho(0).Substring(strCaminho(0).LastIndexOfAny({"\"c, "/"c}) + 1)
        Pdf = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.ChangeExtension(Nome, "pdf"))
        Dim Relatorio As CrystalDecisions.CrystalReports.Engine.ReportDocument = CrystalReportViewer1.ReportSource
        Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
        DiskOpts.DiskFileName = Pdf
        With Relatorio.ExportOptions
            .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
            .DestinationOptions = DiskOpts
            .FormatOptions = New CrystalDecisions.Shared.PdfRtfWordFormatOptions
        End With
        Relatorio.Export()
        Return Pdf
    End Function
End Class
