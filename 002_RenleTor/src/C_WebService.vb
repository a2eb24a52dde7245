''' <summary>
''' What the SEFAZ web services return, read field by field from the reply XML: the reply of a
''' batch or a query (RetRetorno), the protocol of each NF-e (RetRecibo) and the reply to an event
''' (SEvento); and the access-key query the transmission and query screens share.
''' </summary>
Public Class C_WebService

    Public Const NamespaceNfe As String = "http://www.portalfiscal.inf.br/nfe"

    ''' <summary>
    ''' Asks SEFAZ (NfeConsulta2 of the UF in WebServices.xml) for the situation of an access key
    ''' with the selected certificate. Returns retConsSitNFe; throws when there is no answer.
    ''' </summary>
    Public Shared Function ConsultarSituacao(ByVal parChave As String, ByVal parUF As String, ByVal parTpAmb As String) As System.Xml.XmlElement
        Dim strUrl As String = WebService(parUF, If(parTpAmb = "1", "NFECONSULTA", "NFECONSULTAHOMOLOGA"))
        If strUrl = "" Then Throw New Exception("Endereço do serviço de consulta da UF " & parUF & " não encontrado!")
        Dim oCab As New Consulta2.nfeCabecMsg
        oCab.cUF = SelecionarCodigoUF(parUF)
        oCab.versaoDados = VersaoXmlConsulta
        Dim oWs As New Consulta2.NfeConsulta2
        oWs.Url = strUrl
        oWs.nfeCabecMsgValue = oCab
        oWs.Timeout = 100000
        If modFuncoes.certificate IsNot Nothing Then oWs.ClientCertificates.Add(modFuncoes.certificate)
        oWs.SoapVersion = System.Web.Services.Protocols.SoapProtocolVersion.Soap12
        Dim oDoc As New System.Xml.XmlDocument
        oDoc.LoadXml("<consSitNFe xmlns=""" & NamespaceNfe & """ versao=""" & VersaoXmlConsulta & """><tpAmb>" & parTpAmb & "</tpAmb><xServ>CONSULTAR</xServ><chNFe>" & System.Security.SecurityElement.Escape(parChave) & "</chNFe></consSitNFe>")
        Dim oRet As System.Xml.XmlNode = oWs.nfeConsultaNF2(oDoc)
        If oRet Is Nothing Then Throw New Exception("A SEFAZ não respondeu à consulta!")
        Return CType(oRet, System.Xml.XmlElement)
    End Function

    ''' <summary>Text of the first child element with this name ("" when absent).</summary>
    Public Shared Function Campo(ByVal parNo As System.Xml.XmlNode, ByVal parNome As String) As String
        If parNo Is Nothing Then Return ""
        For Each oNo As System.Xml.XmlNode In parNo.ChildNodes
            If oNo.LocalName = parNome Then Return oNo.InnerText
        Next
        Return ""
    End Function

    Public Class RetRetorno
        Public tpAmb As String = ""
        Public verAplic As String = ""
        Public nRec As String = ""
        Public cStat As String = ""
        Public xMotivo As String = ""
        Public cUF As String = ""
        Public L_Retornos As List(Of RetRecibo)
    End Class

    Public Class RetRecibo
        Public XmlRecibo As String = ""
        Public Id As String = ""
        Public tpAmb As String = ""
        Public verAplic As String = ""
        Public chNFe As String = ""
        Public dhRecbto As String = ""
        Public digVal As String = ""
        Public nProt As String = ""
        Public cStat As String = ""
        Public xMotivo As String = ""
    End Class

    Public Class SEvento
        Public tpAmb As String = ""
        Public verAplic As String = ""
        Public cOrgao As String = ""
        Public cStat As String = ""
        Public xMotivo As String = ""
        Public chNfe As String = ""
        Public tpEvento As String = ""
        Public xEvento As String = ""
        Public nSeqEvento As String = ""
        Public CNPJDest As String = ""
        Public emailDest As String = ""
        Public nProt As String = ""
    End Class

End Class
