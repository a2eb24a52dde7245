Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Xml

''' <summary>
''' The issuer's digital certificate and the XML signature the NF-e layout asks for: enveloped
''' signature of the element with the Id (infNFe, infEvento, infInut), C14N, RSA-SHA1 with SHA1
''' digest and the certificate in X509Data.
''' </summary>
Public Class AssinaturaDigital

    Public mensagemResultado As String = ""
    Public XMLStringAssinado As String = ""

    ''' <summary>
    ''' Looks the certificate with this serial number up in the user's personal store and puts it in
    ''' modFuncoes.certificate. parRetorno stays "" when it was found and can sign.
    ''' </summary>
    Public Sub SelecionarCertificado(ByVal parSerial As String, ByRef parRetorno As String)
        parRetorno = ""
        Dim strSerial As String = If(parSerial, "").Replace(" ", "").Trim()
        If strSerial = "" Then
            parRetorno = "Nenhum certificado digital configurado!"
            Exit Sub
        End If
        Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
        Try
            store.Open(OpenFlags.ReadOnly)
            Dim oCert As X509Certificate2 = Nothing
            For Each c As X509Certificate2 In store.Certificates
                If String.Equals(c.SerialNumber, strSerial, StringComparison.OrdinalIgnoreCase) Then
                    oCert = c
                    Exit For
                End If
            Next
            If oCert Is Nothing Then
                parRetorno = "Certificado digital " & parSerial & " não encontrado!"
            ElseIf Not oCert.HasPrivateKey Then
                parRetorno = "Certificado digital " & parSerial & " sem chave privada!"
            ElseIf Date.Now > oCert.NotAfter Then
                parRetorno = "Certificado digital vencido em " & oCert.NotAfter.ToString("dd/MM/yyyy") & "!"
            Else
                modFuncoes.certificate = oCert
            End If
        Catch ex As Exception
            parRetorno = ex.Message
        Finally
            store.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Signs every RefUri element (infNFe, infEvento or infInut) of XMLString with X509Cert; the
    ''' Signature goes right after the element, inside its parent. Returns 0 when signed, with the
    ''' result in XMLStringAssinado; otherwise the reason is in mensagemResultado.
    ''' </summary>
    Public Function Assinar(ByVal XMLString As String, ByVal RefUri As String, ByVal X509Cert As X509Certificate2) As Integer
        mensagemResultado = ""
        XMLStringAssinado = ""
        If X509Cert Is Nothing OrElse Not X509Cert.HasPrivateKey Then
            mensagemResultado = "Certificado digital não selecionado!"
            Return 1
        End If
        Dim doc As New XmlDocument()
        doc.PreserveWhitespace = False
        Try
            doc.LoadXml(XMLString)
        Catch ex As Exception
            mensagemResultado = "XML mal formado: " & ex.Message
            Return 2
        End Try
        Dim lista As XmlNodeList = doc.GetElementsByTagName(RefUri)
        If lista.Count = 0 Then
            mensagemResultado = "A tag " & RefUri & " não existe no XML!"
            Return 3
        End If
        Try
            Dim elementos As New List(Of XmlElement)
            For Each n As XmlNode In lista
                elementos.Add(CType(n, XmlElement))
            Next
            For Each el As XmlElement In elementos
                Dim strId As String = el.GetAttribute("Id")
                If strId = "" Then
                    mensagemResultado = "A tag " & RefUri & " não tem o atributo Id!"
                    Return 4
                End If
                Dim sx As New SignedXml(doc)
                sx.SigningKey = X509Cert.PrivateKey
                sx.SignedInfo.CanonicalizationMethod = SignedXml.XmlDsigC14NTransformUrl
                sx.SignedInfo.SignatureMethod = SignedXml.XmlDsigRSASHA1Url
                Dim ref As New Reference("#" & strId)
                ref.DigestMethod = SignedXml.XmlDsigSHA1Url
                ref.AddTransform(New XmlDsigEnvelopedSignatureTransform())
                ref.AddTransform(New XmlDsigC14NTransform())
                sx.AddReference(ref)
                Dim ki As New KeyInfo()
                ki.AddClause(New KeyInfoX509Data(X509Cert))
                sx.KeyInfo = ki
                sx.ComputeSignature()
                el.ParentNode.InsertAfter(doc.ImportNode(sx.GetXml(), True), el)
            Next
        Catch ex As Exception
            mensagemResultado = "Erro ao assinar o XML: " & ex.Message
            Return 5
        End Try
        XMLStringAssinado = doc.OuterXml
        Return 0
    End Function

End Class
