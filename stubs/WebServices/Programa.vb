' Stand-in for the SEFAZ NF-e web services and the CEP look-up services the program calls.
' One small HTTP server on 127.0.0.1: SOAP requests go to Sefaz, CEP look-ups to Cep.
'   WebServices.exe <porta> <ceps.csv> <arquivo de estado>
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Xml

Module Programa

    Private Const Soap11 As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const Soap12 As String = "http://www.w3.org/2003/05/soap-envelope"

    Private oSefaz As Sefaz
    Private oCep As Cep

    Function Main(ByVal args() As String) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("uso: WebServices.exe <porta> <ceps.csv> <arquivo de estado>")
            Return 2
        End If
        oSefaz = New Sefaz(args(2))
        oCep = New Cep(args(1))
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("WebServices (SEFAZ/CEP) em http://127.0.0.1:" & args(0) & "/")
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            ThreadPool.QueueUserWorkItem(AddressOf Atender, ctx)
        Loop
    End Function

    Private Sub Atender(ByVal estado As Object)
        Dim ctx As HttpListenerContext = CType(estado, HttpListenerContext)
        Try
            Dim caminho As String = ctx.Request.Url.AbsolutePath
            If ctx.Request.HttpMethod = "GET" AndAlso caminho.StartsWith("/cep/xml/") Then
                ' The CEP answers are built from the CSV file given at start-up rather than taken
                ' from the public look-up services.
                Responder(ctx, 200, "text/xml; charset=utf-8", oCep.Paicon(caminho.Substring(9)))
            ElseIf ctx.Request.HttpMethod = "GET" AndAlso caminho = "/web_cep.php" Then
                Responder(ctx, 200, "text/xml; charset=utf-8", oCep.RepublicaVirtual(ctx.Request.QueryString("cep")))
            ElseIf ctx.Request.HttpMethod = "POST" Then
                Dim corpo As String
                Using sr As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                    corpo = sr.ReadToEnd()
                End Using
                AtenderSoap(ctx, corpo)
            Else
                Responder(ctx, 404, "text/plain", "não encontrado")
            End If
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
            Try
                Responder(ctx, 500, "text/plain", ex.Message)
            Catch
            End Try
        End Try
    End Sub

    ' The body holds one element (nfeDadosMsg, in the service's WSDL namespace) whose child is the
    ' NF-e message; the reply is <operacao>Result in the same namespace, as the clients expect.
    Private Sub AtenderSoap(ByVal ctx As HttpListenerContext, ByVal corpo As String)
        Dim env As New XmlDocument()
        env.PreserveWhitespace = True
        env.LoadXml(corpo)
        Dim soapNs As String = env.DocumentElement.NamespaceURI
        Dim acao As String = ctx.Request.Headers("SOAPAction")
        If String.IsNullOrEmpty(acao) Then
            Dim tipo As String = If(ctx.Request.ContentType, "")
            Dim i As Integer = tipo.IndexOf("action=")
            If i >= 0 Then acao = tipo.Substring(i + 7).Split(";"c)(0)
        End If
        acao = If(acao, "").Trim(""""c, " "c)
        Dim operacao As String = acao.Substring(acao.LastIndexOf("/"c) + 1)

        Dim body As XmlElement = Nothing
        Dim cabec As XmlElement = Nothing
        For Each n As XmlNode In env.DocumentElement.ChildNodes
            If n.NodeType = XmlNodeType.Element AndAlso n.LocalName = "Body" Then body = n
            If n.NodeType = XmlNodeType.Element AndAlso n.LocalName = "Header" Then
                For Each h As XmlNode In n.ChildNodes
                    If h.NodeType = XmlNodeType.Element AndAlso h.LocalName = "nfeCabecMsg" Then cabec = h
                Next
            End If
        Next
        Dim dados As XmlElement = PrimeiroElemento(body)
        Dim mensagem As XmlElement = PrimeiroElemento(dados)
        If mensagem Is Nothing Then
            Responder(ctx, 400, "text/plain", "mensagem vazia")
            Exit Sub
        End If
        Dim wsdlNs As String = dados.NamespaceURI
        If operacao = "" Then operacao = dados.LocalName.Replace("nfeDadosMsg", "resposta")

        ' The address tells the environment: …/producao/… = 1, …/homologacao/… = 2.
        Dim caminho As String = ctx.Request.Url.AbsolutePath.ToLower()
        Dim ambiente As String = If(caminho.Contains("/producao/"), "1", If(caminho.Contains("/homologacao/"), "2", ""))
        Dim retorno As String = oSefaz.Processar(mensagem, ambiente)

        Dim sb As New StringBuilder()
        sb.Append("<?xml version=""1.0"" encoding=""utf-8""?>")
        sb.Append("<soap:Envelope xmlns:soap=""" & soapNs & """ xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">")
        If cabec IsNot Nothing Then
            sb.Append("<soap:Header><nfeCabecMsg xmlns=""" & wsdlNs & """>")
            For Each h As XmlNode In cabec.ChildNodes
                If h.NodeType = XmlNodeType.Element Then sb.Append("<" & h.LocalName & ">" & SecurityElementEscape(h.InnerText) & "</" & h.LocalName & ">")
            Next
            sb.Append("</nfeCabecMsg></soap:Header>")
        End If
        sb.Append("<soap:Body><" & operacao & "Result xmlns=""" & wsdlNs & """>")
        sb.Append(retorno)
        sb.Append("</" & operacao & "Result></soap:Body></soap:Envelope>")
        Dim tipoResposta As String = If(soapNs = Soap12, "application/soap+xml; charset=utf-8", "text/xml; charset=utf-8")
        Responder(ctx, 200, tipoResposta, sb.ToString())
    End Sub

    Private Function PrimeiroElemento(ByVal pai As XmlNode) As XmlElement
        If pai Is Nothing Then Return Nothing
        For Each n As XmlNode In pai.ChildNodes
            If n.NodeType = XmlNodeType.Element Then Return CType(n, XmlElement)
        Next
        Return Nothing
    End Function

    Friend Function SecurityElementEscape(ByVal s As String) As String
        Return System.Security.SecurityElement.Escape(If(s, ""))
    End Function

    Private Sub Responder(ByVal ctx As HttpListenerContext, ByVal status As Integer, ByVal tipo As String, ByVal texto As String)
        Dim dados() As Byte = New UTF8Encoding(False).GetBytes(texto)
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = tipo
        ctx.Response.ContentLength64 = dados.Length
        ctx.Response.OutputStream.Write(dados, 0, dados.Length)
        ctx.Response.OutputStream.Close()
    End Sub

End Module
