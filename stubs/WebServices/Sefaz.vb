' Stand-in for the SEFAZ NF-e web services (status, key query, batch reception and its receipt
' query, events, voiding). Every answer is worked out from the request: the XML signature is checked
' against the certificate it carries, the access key against its fields and check digit, and each key
' authorised, cancelled or voided is remembered (in memory and in a state file) so that later
' queries answer from it. Receipt and protocol numbers are allotted here.
Imports System.Globalization
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml

Public Class Sefaz

    Private Const NsNfe As String = "http://www.portalfiscal.inf.br/nfe"
    Private Const VerAplic As String = "SEFAZ-LOCAL_1.0"
    Private Shared ReadOnly UFs() As String = {"11", "12", "13", "14", "15", "16", "17", "21", "22", "23", "24", "25", "26", "27", "28", "29", "31", "32", "33", "35", "41", "42", "43", "50", "51", "52", "53"}

    Private Class Nota
        Public Chave, CNPJ, Modelo, Serie, Numero, TpAmb, Versao, NProt, DhRecbto, DigVal As String
        Public Cancelada As Boolean
        Public Eventos As New List(Of Evento)
    End Class

    Private Class Evento
        Public TpEvento, NSeq, NProt, XmlEvento, XmlRetorno As String
    End Class

    Private Class Inutilizacao
        Public TpAmb, CNPJ, Modelo, Serie As String
        Public Inicio, Fim As Long
    End Class

    Private ReadOnly notas As New Dictionary(Of String, Nota)
    Private ReadOnly inutilizadas As New List(Of Inutilizacao)
    Private ReadOnly lotes As New Dictionary(Of String, String)
    Private ReadOnly arquivoEstado As String
    Private sequencia As Long
    Private ReadOnly trava As New Object

    Public Sub New(ByVal arquivoEstado As String)
        Me.arquivoEstado = arquivoEstado
        If File.Exists(arquivoEstado) Then
            For Each linha As String In File.ReadAllLines(arquivoEstado)
                If linha <> "" Then Reaplicar(linha.Split(ControlChars.Tab))
            Next
        End If
    End Sub

#Region "Estado"

    Private Shared Function B64(ByVal s As String) As String
        Return Convert.ToBase64String(Encoding.UTF8.GetBytes(s))
    End Function

    Private Shared Function DeB64(ByVal s As String) As String
        Return Encoding.UTF8.GetString(Convert.FromBase64String(s))
    End Function

    Private Sub Gravar(ByVal ParamArray campos() As String)
        File.AppendAllText(arquivoEstado, String.Join(ControlChars.Tab, campos) & vbLf)
        Reaplicar(campos)
    End Sub

    Private Sub Reaplicar(ByVal c() As String)
        Select Case c(0)
            Case "NFE"
                notas(c(6) & "|" & c(1)) = New Nota With {.Chave = c(1), .CNPJ = c(2), .Modelo = c(3), .Serie = c(4), .Numero = c(5), .TpAmb = c(6), .Versao = c(7), .NProt = c(8), .DhRecbto = c(9), .DigVal = c(10)}
                Usado(c(8))
            Case "EVT"
                Dim n As Nota = notas(c(1))
                n.Eventos.Add(New Evento With {.TpEvento = c(2), .NSeq = c(3), .NProt = c(4), .XmlEvento = DeB64(c(5)), .XmlRetorno = DeB64(c(6))})
                If c(2) = "110111" Then n.Cancelada = True
                Usado(c(4))
            Case "INU"
                inutilizadas.Add(New Inutilizacao With {.TpAmb = c(1), .CNPJ = c(2), .Modelo = c(3), .Serie = c(4), .Inicio = CLng(c(5)), .Fim = CLng(c(6))})
                Usado(c(7))
            Case "LOT"
                lotes(c(1)) = DeB64(c(2))
                Usado(c(1))
        End Select
    End Sub

    Private Sub Usado(ByVal numero As String)
        Dim seq As Long = CLng(numero.Substring(numero.Length - 10))
        If seq > sequencia Then sequencia = seq
    End Sub

    Private Function NovoProtocolo(ByVal cUF As String) As String
        sequencia += 1
        Return "1" & cUF & Date.Now.ToString("yy") & sequencia.ToString("0000000000")
    End Function

    Private Function NovoRecibo(ByVal cUF As String) As String
        sequencia += 1
        Return cUF & "1" & sequencia.ToString("000000000000")
    End Function

#End Region

#Region "Utilitarios"

    Private Shared Function Dh(ByVal versao As String) As String
        If versao.StartsWith("3") Then Return Date.Now.ToString("yyyy-MM-ddTHH:mm:sszzz", CultureInfo.InvariantCulture)
        Return Date.Now.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    Private Shared Function T(ByVal nome As String, ByVal valor As String) As String
        Return "<" & nome & ">" & SecurityElementEscape(valor) & "</" & nome & ">"
    End Function

    Private Shared Function Filho(ByVal pai As XmlNode, ByVal nome As String) As String
        If pai Is Nothing Then Return ""
        For Each n As XmlNode In pai.ChildNodes
            If n.NodeType = XmlNodeType.Element AndAlso n.LocalName = nome Then Return n.InnerText.Trim()
        Next
        Return ""
    End Function

    Private Shared Function No(ByVal pai As XmlNode, ByVal nome As String) As XmlElement
        If pai Is Nothing Then Return Nothing
        For Each n As XmlNode In pai.ChildNodes
            If n.NodeType = XmlNodeType.Element AndAlso n.LocalName = nome Then Return CType(n, XmlElement)
        Next
        Return Nothing
    End Function

    Private Shared Function Nos(ByVal pai As XmlNode, ByVal nome As String) As List(Of XmlElement)
        Dim lista As New List(Of XmlElement)
        For Each n As XmlNode In pai.ChildNodes
            If n.NodeType = XmlNodeType.Element AndAlso n.LocalName = nome Then lista.Add(CType(n, XmlElement))
        Next
        Return lista
    End Function

    ' Check digit of the access key: modulo 11 with weights 2..9 from the right.
    Public Shared Function DigitoChave(ByVal chave43 As String) As Integer
        Dim soma As Integer = 0, peso As Integer = 2
        For i As Integer = chave43.Length - 1 To 0 Step -1
            soma += (AscW(chave43(i)) - 48) * peso
            peso = If(peso = 9, 2, peso + 1)
        Next
        Dim resto As Integer = soma Mod 11
        Return If(resto < 2, 0, 11 - resto)
    End Function

    ' Key checks of the key query and events; returns "" or "cStat|xMotivo".
    Private Shared Function ValidarChave(ByVal chave As String) As String
        If Not Regex.IsMatch(chave, "^[0-9]{44}$") Then Return "215|Rejeição: Falha no schema XML"
        If Array.IndexOf(UFs, chave.Substring(0, 2)) < 0 Then Return "614|Rejeição: Chave de Acesso inválida (Código UF inválido)"
        Dim mes As Integer = CInt(chave.Substring(4, 2))
        If mes < 1 OrElse mes > 12 Then Return "616|Rejeição: Chave de Acesso inválida (Mês < 1 ou Mês > 12)"
        If chave.Substring(20, 2) <> "55" AndAlso chave.Substring(20, 2) <> "65" Then Return "618|Rejeição: Chave de Acesso inválida (modelo diferente de 55 e 65)"
        If DigitoChave(chave.Substring(0, 43)) <> AscW(chave(43)) - 48 Then Return "236|Rejeição: Chave de Acesso com dígito verificador inválido"
        Return ""
    End Function

    ' Checks the enveloped signature of the signed element (infNFe, infEvento, infInut) with the
    ' certificate in its KeyInfo. The element's parent is checked on its own, as SEFAZ does.
    ' Returns "" or "cStat|xMotivo"; digVal receives the digest.
    Private Shared Function VerificarAssinatura(ByVal pai As XmlElement, ByVal assinado As XmlElement, ByRef digVal As String) As String
        digVal = ""
        Dim doc As New XmlDocument()
        doc.PreserveWhitespace = True
        doc.LoadXml(pai.OuterXml)
        Dim assinaturas As XmlNodeList = doc.DocumentElement.GetElementsByTagName("Signature", SignedXml.XmlDsigNamespaceUrl)
        If assinaturas.Count <> 1 Then Return "298|Rejeição: Assinatura difere do padrão do Projeto"
        Dim sx As New SignedXml(doc)
        Try
            sx.LoadXml(CType(assinaturas(0), XmlElement))
        Catch ex As Exception
            Return "298|Rejeição: Assinatura difere do padrão do Projeto"
        End Try
        If sx.SignedInfo.References.Count <> 1 Then Return "298|Rejeição: Assinatura difere do padrão do Projeto"
        Dim ref As Reference = CType(sx.SignedInfo.References(0), Reference)
        If ref.Uri <> "#" & assinado.GetAttribute("Id") OrElse sx.SignedInfo.SignatureMethod <> SignedXml.XmlDsigRSASHA1Url OrElse ref.DigestMethod <> SignedXml.XmlDsigSHA1Url Then
            Return "298|Rejeição: Assinatura difere do padrão do Projeto"
        End If
        Dim cert As X509Certificate2 = Nothing
        For Each clausula As Object In sx.KeyInfo
            If TypeOf clausula Is KeyInfoX509Data AndAlso CType(clausula, KeyInfoX509Data).Certificates IsNot Nothing AndAlso CType(clausula, KeyInfoX509Data).Certificates.Count > 0 Then
                cert = CType(CType(clausula, KeyInfoX509Data).Certificates(0), X509Certificate2)
            End If
        Next
        ' Unlike the real SEFAZ, this stub does not check the certificate's chain to ICP-Brasil or
        ' its revocation, and does not compare its CNPJ with the emitter's. Only the certificate's
        ' presence and validity dates are checked here, along with the signature value itself.
        If cert Is Nothing Then Return "290|Rejeição: Certificado Assinatura inválido"
        If Date.Now > cert.NotAfter OrElse Date.Now < cert.NotBefore Then Return "291|Rejeição: Certificado Assinatura Data Validade"
        Dim ok As Boolean
        Try
            ok = sx.CheckSignature(cert, True)
        Catch ex As Exception
            ok = False
        End Try
        If Not ok Then Return "297|Rejeição: Assinatura difere do calculado"
        digVal = Convert.ToBase64String(ref.DigestValue)
        Return ""
    End Function

#End Region

    ' ambiente: "1"/"2" from the address used (…/producao/… or …/homologacao/…), "" = either.
    Public Function Processar(ByVal mensagem As XmlElement, ByVal ambiente As String) As String
        SyncLock trava
            If ambiente <> "" AndAlso Filho(mensagem, "tpAmb") <> "" AndAlso Filho(mensagem, "tpAmb") <> ambiente Then
                Return Rejeitar(mensagem, "252", "Rejeição: Ambiente informado diverge do Ambiente de recebimento")
            End If
            Select Case mensagem.LocalName
                ' Unlike the real service, which can also report 108 or 109 when it is paralysed,
                ' the status query here always answers 107 "Serviço em Operação".
                Case "consStatServ" : Return StatusServico(mensagem)
                Case "consSitNFe" : Return ConsultarSituacao(mensagem)
                Case "enviNFe" : Return ReceberLote(mensagem, ambiente)
                ' Unlike the real service, which may answer 105 "Lote em processamento", this stub
                ' has every batch already processed when it is received. A receipt query therefore
                ' answers only 104 with the stored protocols, or 106.
                Case "consReciNFe" : Return ConsultarRecibo(mensagem)
                Case "envEvento" : Return ReceberEventos(mensagem)
                Case "inutNFe" : Return Inutilizar(mensagem)
                Case Else : Return Rejeitar(mensagem, "215", "Rejeição: Falha no schema XML")
            End Select
        End SyncLock
    End Function

    Private Shared Function Rejeitar(ByVal mensagem As XmlElement, ByVal cStat As String, ByVal xMotivo As String) As String
        Dim nome As String = "ret" & mensagem.LocalName.Substring(0, 1).ToUpper() & mensagem.LocalName.Substring(1)
        Dim versao As String = mensagem.GetAttribute("versao")
        Return "<" & nome & " versao=""" & versao & """ xmlns=""" & NsNfe & """>" & T("tpAmb", Filho(mensagem, "tpAmb")) & T("verAplic", VerAplic) &
            T("cStat", cStat) & T("xMotivo", xMotivo) & "</" & nome & ">"
    End Function

    ''' <summary>
    ''' The service status answer never varies: the stub sets cStat 107 and tMed 1 in every case and
    ''' copies tpAmb and cUF from the request.
    ''' </summary>
    Private Function StatusServico(ByVal m As XmlElement) As String
        Dim versao As String = m.GetAttribute("versao")
        Return "<retConsStatServ versao=""" & versao & """ xmlns=""" & NsNfe & """>" & T("tpAmb", Filho(m, "tpAmb")) & T("verAplic", VerAplic) &
            T("cStat", "107") & T("xMotivo", "Serviço em Operação") & T("cUF", Filho(m, "cUF")) & T("dhRecbto", Dh(versao)) & T("tMed", "1") & "</retConsStatServ>"
    End Function

    Private Function ProtNFe(ByVal n As Nota, ByVal comId As Boolean) As String
        Return "<protNFe versao=""" & n.Versao & """><infProt" & If(comId, " Id=""ID" & n.NProt & """", "") & ">" & T("tpAmb", n.TpAmb) & T("verAplic", VerAplic) &
            T("chNFe", n.Chave) & T("dhRecbto", n.DhRecbto) & T("nProt", n.NProt) & T("digVal", n.DigVal) & T("cStat", "100") &
            T("xMotivo", "Autorizado o uso da NF-e") & "</infProt></protNFe>"
    End Function

    Private Function ConsultarSituacao(ByVal m As XmlElement) As String
        Dim versao As String = m.GetAttribute("versao")
        Dim tpAmb As String = Filho(m, "tpAmb")
        Dim chave As String = Filho(m, "chNFe")
        Dim corpo As String = ""
        Dim cStat As String, xMotivo As String
        Dim erro As String = ValidarChave(chave)
        Dim n As Nota = Nothing
        If erro <> "" Then
            cStat = erro.Split("|"c)(0) : xMotivo = erro.Split("|"c)(1)
        ElseIf Not notas.TryGetValue(tpAmb & "|" & chave, n) Then
            cStat = "217" : xMotivo = "Rejeição: NF-e não consta na base de dados da SEFAZ"
        Else
            If n.Cancelada Then
                cStat = "101" : xMotivo = "Cancelamento de NF-e homologado"
            Else
                cStat = "100" : xMotivo = "Autorizado o uso da NF-e"
            End If
            corpo = ProtNFe(n, False)
            For Each ev As Evento In n.Eventos
                corpo &= "<procEventoNFe versao=""1.00"">" & ev.XmlEvento & ev.XmlRetorno & "</procEventoNFe>"
            Next
        End If
        Return "<retConsSitNFe versao=""" & versao & """ xmlns=""" & NsNfe & """>" & T("tpAmb", tpAmb) & T("verAplic", VerAplic) & T("cStat", cStat) &
            T("xMotivo", xMotivo) & T("cUF", If(chave.Length >= 2, chave.Substring(0, 2), "")) & If(versao.StartsWith("3"), T("dhRecbto", Dh(versao)), "") &
            T("chNFe", chave) & corpo & "</retConsSitNFe>"
    End Function

#Region "Autorizacao"

    Private Function ReceberLote(ByVal m As XmlElement, ByVal ambiente As String) As String
        Dim versao As String = m.GetAttribute("versao")
        Dim nfes As List(Of XmlElement) = Nos(m, "NFe")
        Dim tpAmb As String = "", cUF As String = ""
        If nfes.Count > 0 Then
            Dim ide As XmlElement = No(No(nfes(0), "infNFe"), "ide")
            tpAmb = Filho(ide, "tpAmb") : cUF = Filho(ide, "cUF")
        End If
        Dim cab As String = "<retEnviNFe versao=""" & versao & """ xmlns=""" & NsNfe & """>" & T("tpAmb", tpAmb) & T("verAplic", VerAplic)
        ' Unlike the real SEFAZ, which validates the whole batch against the XML schema, this stub
        ' checks only the number of NFe elements, the presence of idLote and the few fields read
        ' below.
        If nfes.Count = 0 OrElse nfes.Count > 50 OrElse Filho(m, "idLote") = "" Then
            Return cab & T("cStat", "225") & T("xMotivo", "Rejeição: Falha no Schema XML do lote de NFe") & T("cUF", cUF) & "</retEnviNFe>"
        End If
        If ambiente <> "" AndAlso tpAmb <> ambiente Then
            Return cab & T("cStat", "252") & T("xMotivo", "Rejeição: Ambiente informado diverge do Ambiente de recebimento") & T("cUF", cUF) & "</retEnviNFe>"
        End If
        Dim protocolos As New StringBuilder()
        For Each nfe As XmlElement In nfes
            protocolos.Append(Autorizar(nfe, versao))
        Next
        Dim dhRec As String = Dh(versao)
        If Filho(m, "indSinc") = "1" Then
            Return cab & T("cStat", "104") & T("xMotivo", "Lote processado") & T("cUF", cUF) & T("dhRecbto", dhRec) & protocolos.ToString() & "</retEnviNFe>"
        End If
        Dim nRec As String = NovoRecibo(cUF)
        Gravar("LOT", nRec, B64(protocolos.ToString()))
        Return cab & T("cStat", "103") & T("xMotivo", "Lote recebido com sucesso") & T("cUF", cUF) & If(versao.StartsWith("3"), T("dhRecbto", dhRec), "") &
            "<infRec>" & T("nRec", nRec) & T("tMed", "1") & "</infRec></retEnviNFe>"
    End Function

    ' One NF-e of the batch: its protNFe (authorised, or the rejection).
    Private Function Autorizar(ByVal nfe As XmlElement, ByVal versao As String) As String
        Dim inf As XmlElement = No(nfe, "infNFe")
        Dim ide As XmlElement = No(inf, "ide")
        Dim tpAmb As String = Filho(ide, "tpAmb")
        Dim id As String = If(inf Is Nothing, "", inf.GetAttribute("Id"))
        Dim chave As String = If(id.Length > 3, id.Substring(3), id)
        Dim dhRec As String = Dh(versao)
        Dim rejeicao As String = ""
        Dim digVal As String = ""
        Dim cnpj As String = Filho(No(inf, "emit"), "CNPJ")
        If inf Is Nothing OrElse ide Is Nothing OrElse Not Regex.IsMatch(id, "^NFe[0-9]{44}$") Then
            rejeicao = "225|Rejeição: Falha no Schema XML da NFe"
        Else
            rejeicao = VerificarAssinatura(nfe, inf, digVal)
        End If
        If rejeicao = "" Then
            Dim data As String = Filho(ide, "dhEmi")
            If data = "" Then data = Filho(ide, "dEmi")
            Dim composta As String = ""
            Try
                composta = Filho(ide, "cUF") & data.Substring(2, 2) & data.Substring(5, 2) & cnpj & Filho(ide, "mod") & CInt(Filho(ide, "serie")).ToString("000") &
                    CLng(Filho(ide, "nNF")).ToString("000000000") & Filho(ide, "tpEmis") & Filho(ide, "cNF") & Filho(ide, "cDV")
            Catch ex As Exception
            End Try
            If composta <> chave Then
                rejeicao = "502|Rejeição: Erro na Chave de Acesso - Campo Id não corresponde à concatenação dos campos correspondentes"
            ElseIf DigitoChave(chave.Substring(0, 43)) <> AscW(chave(43)) - 48 Then
                rejeicao = "253|Rejeição: Digito Verificador da chave de acesso composta inválida"
            End If
        End If
        If rejeicao = "" Then
            Dim existente As Nota = Nothing
            Dim numero As Long = CLng(Filho(ide, "nNF"))
            If notas.TryGetValue(tpAmb & "|" & chave, existente) Then
                rejeicao = "204|Rejeição: Duplicidade de NF-e [nProt:" & existente.NProt & "][dhAut:" & existente.DhRecbto & "]"
            Else
                For Each outra As Nota In notas.Values
                    If outra.TpAmb = tpAmb AndAlso outra.CNPJ = cnpj AndAlso outra.Modelo = Filho(ide, "mod") AndAlso CInt(outra.Serie) = CInt(Filho(ide, "serie")) AndAlso CLng(outra.Numero) = numero Then
                        rejeicao = "539|Rejeição: Duplicidade de NF-e com diferença na Chave de Acesso [chNFe:" & outra.Chave & "][nProt:" & outra.NProt & "][dhAut:" & outra.DhRecbto & "]"
                    End If
                Next
                For Each inu As Inutilizacao In inutilizadas
                    If inu.TpAmb = tpAmb AndAlso inu.CNPJ = cnpj AndAlso inu.Modelo = Filho(ide, "mod") AndAlso CInt(inu.Serie) = CInt(Filho(ide, "serie")) AndAlso numero >= inu.Inicio AndAlso numero <= inu.Fim Then
                        rejeicao = "206|Rejeição: NF-e já está inutilizada na Base de dados da SEFAZ"
                    End If
                Next
            End If
        End If
        If rejeicao <> "" Then
            Return "<protNFe versao=""" & versao & """><infProt>" & T("tpAmb", tpAmb) & T("verAplic", VerAplic) & T("chNFe", chave) & T("dhRecbto", dhRec) &
                If(digVal <> "", T("digVal", digVal), "") & T("cStat", rejeicao.Split("|"c)(0)) & T("xMotivo", rejeicao.Split("|"c)(1)) & "</infProt></protNFe>"
        End If
        Dim nProt As String = NovoProtocolo(Filho(ide, "cUF"))
        Gravar("NFE", chave, cnpj, Filho(ide, "mod"), Filho(ide, "serie"), Filho(ide, "nNF"), tpAmb, versao, nProt, dhRec, digVal)
        Return ProtNFe(notas(tpAmb & "|" & chave), True)
    End Function

    Private Function ConsultarRecibo(ByVal m As XmlElement) As String
        Dim versao As String = m.GetAttribute("versao")
        Dim nRec As String = Filho(m, "nRec")
        Dim cab As String = "<retConsReciNFe versao=""" & versao & """ xmlns=""" & NsNfe & """>" & T("tpAmb", Filho(m, "tpAmb")) & T("verAplic", VerAplic) & T("nRec", nRec)
        Dim cUF As String = If(nRec.Length >= 2, nRec.Substring(0, 2), "")
        Dim protocolos As String = Nothing
        If Not lotes.TryGetValue(nRec, protocolos) Then
            Return cab & T("cStat", "106") & T("xMotivo", "Lote não localizado") & T("cUF", cUF) & "</retConsReciNFe>"
        End If
        Return cab & T("cStat", "104") & T("xMotivo", "Lote processado") & T("cUF", cUF) & If(versao.StartsWith("3"), T("dhRecbto", Dh(versao)), "") & protocolos & "</retConsReciNFe>"
    End Function

#End Region

#Region "Eventos e inutilizacao"

    Private Function ReceberEventos(ByVal m As XmlElement) As String
        Dim versao As String = m.GetAttribute("versao")
        Dim retornos As New StringBuilder()
        Dim tpAmb As String = "", cOrgao As String = ""
        For Each ev As XmlElement In Nos(m, "evento")
            Dim inf As XmlElement = No(ev, "infEvento")
            tpAmb = Filho(inf, "tpAmb") : cOrgao = Filho(inf, "cOrgao")
            Dim chave As String = Filho(inf, "chNFe"), tpEvento As String = Filho(inf, "tpEvento"), nSeq As String = Filho(inf, "nSeqEvento")
            Dim det As XmlElement = No(inf, "detEvento")
            Dim xEvento As String = If(tpEvento = "110111", "Cancelamento registrado", If(tpEvento = "110110", "Carta de Correção registrada", Filho(det, "descEvento")))
            Dim digVal As String = ""
            Dim rejeicao As String = ""
            Dim seq As Integer = 0
            If inf Is Nothing OrElse Not Integer.TryParse(nSeq, seq) OrElse inf.GetAttribute("Id") <> "ID" & tpEvento & chave & seq.ToString("00") Then
                rejeicao = "215|Rejeição: Falha no schema XML"
            End If
            ' Unlike the real SEFAZ, which validates each event against its schema, this stub
            ' checks only the Id, the key, the signature, the duplicate sequence, an already
            ' cancelled note, the protocol number for cancellation and the lengths of xJust and
            ' xCorrecao.
            If rejeicao = "" Then rejeicao = ValidarChave(chave)
            If rejeicao = "" Then rejeicao = VerificarAssinatura(ev, inf, digVal)
            Dim n As Nota = Nothing
            If rejeicao = "" AndAlso Not notas.TryGetValue(tpAmb & "|" & chave, n) Then rejeicao = "494|Rejeição: Chave de Acesso inexistente"
            If rejeicao = "" Then
                If n.Eventos.Exists(Function(x) x.TpEvento = tpEvento AndAlso CInt(x.NSeq) = seq) Then
                    rejeicao = "573|Rejeição: Duplicidade de Evento"
                ElseIf n.Cancelada Then
                    rejeicao = "218|Rejeição: NF-e já está cancelada na base de dados da SEFAZ [nProt:" & n.Eventos.Find(Function(x) x.TpEvento = "110111").NProt & "]"
                ElseIf tpEvento = "110111" AndAlso Filho(det, "nProt") <> n.NProt Then
                    rejeicao = "222|Rejeição: Protocolo de Autorização de Uso difere do cadastrado"
                ElseIf tpEvento = "110111" AndAlso (Filho(det, "xJust").Length < 15 OrElse Filho(det, "xJust").Length > 255) Then
                    rejeicao = "215|Rejeição: Falha no schema XML"
                ElseIf tpEvento = "110110" AndAlso (Filho(det, "xCorrecao").Length < 15 OrElse Filho(det, "xCorrecao").Length > 1000) Then
                    rejeicao = "215|Rejeição: Falha no schema XML"
                End If
            End If
            Dim dhReg As String = Dh("3")
            Dim ret As String
            If rejeicao <> "" Then
                ret = "<retEvento versao=""" & versao & """><infEvento>" & T("tpAmb", tpAmb) & T("verAplic", VerAplic) & T("cOrgao", cOrgao) &
                    T("cStat", rejeicao.Split("|"c)(0)) & T("xMotivo", rejeicao.Split("|"c)(1)) & T("chNFe", chave) & T("tpEvento", tpEvento) &
                    T("nSeqEvento", nSeq) & T("dhRegEvento", dhReg) & "</infEvento></retEvento>"
            Else
                Dim nProt As String = NovoProtocolo(chave.Substring(0, 2))
                ret = "<retEvento versao=""" & versao & """><infEvento Id=""ID" & nProt & """>" & T("tpAmb", tpAmb) & T("verAplic", VerAplic) & T("cOrgao", cOrgao) &
                    T("cStat", "135") & T("xMotivo", "Evento registrado e vinculado a NF-e") & T("chNFe", chave) & T("tpEvento", tpEvento) &
                    T("xEvento", xEvento) & T("nSeqEvento", nSeq) & T("dhRegEvento", dhReg) & T("nProt", nProt) & "</infEvento></retEvento>"
                Dim xmlEv As String = ev.OuterXml
                Gravar("EVT", tpAmb & "|" & chave, tpEvento, nSeq, nProt, B64(xmlEv), B64(ret))
            End If
            retornos.Append(ret)
        Next
        If retornos.Length = 0 Then Return Rejeitar(m, "215", "Rejeição: Falha no schema XML")
        Return "<retEnvEvento versao=""" & versao & """ xmlns=""" & NsNfe & """>" & T("idLote", Filho(m, "idLote")) & T("tpAmb", tpAmb) & T("verAplic", VerAplic) &
            T("cOrgao", cOrgao) & T("cStat", "128") & T("xMotivo", "Lote de Evento Processado") & retornos.ToString() & "</retEnvEvento>"
    End Function

    Private Function Inutilizar(ByVal m As XmlElement) As String
        Dim versao As String = m.GetAttribute("versao")
        Dim inf As XmlElement = No(m, "infInut")
        Dim tpAmb As String = Filho(inf, "tpAmb"), cUF As String = Filho(inf, "cUF"), ano As String = Filho(inf, "ano"), cnpj As String = Filho(inf, "CNPJ")
        Dim modelo As String = Filho(inf, "mod"), serie As String = Filho(inf, "serie"), ini As String = Filho(inf, "nNFIni"), fim As String = Filho(inf, "nNFFin")
        Dim rejeicao As String = ""
        Dim nIni, nFim As Long, nSerie As Integer
        ' Unlike the real service, which validates the whole message against its schema, this stub
        ' checks only that the Id matches the concatenated fields, that the numbers parse, that
        ' the range is in order and that xJust has at least 15 characters.
        If inf Is Nothing OrElse Not Long.TryParse(ini, nIni) OrElse Not Long.TryParse(fim, nFim) OrElse Not Integer.TryParse(serie, nSerie) OrElse
            Filho(inf, "xJust").Length < 15 OrElse inf.GetAttribute("Id") <> "ID" & cUF & ano & cnpj & modelo & nSerie.ToString("000") & nIni.ToString("000000000") & nFim.ToString("000000000") Then
            rejeicao = "215|Rejeição: Falha no schema XML"
        ElseIf nIni > nFim Then
            rejeicao = "215|Rejeição: Falha no schema XML"
        End If
        Dim digVal As String = ""
        If rejeicao = "" Then rejeicao = VerificarAssinatura(m, inf, digVal)
        If rejeicao = "" Then
            For Each n As Nota In notas.Values
                If n.TpAmb = tpAmb AndAlso n.CNPJ = cnpj AndAlso n.Modelo = modelo AndAlso CInt(n.Serie) = nSerie AndAlso CLng(n.Numero) >= nIni AndAlso CLng(n.Numero) <= nFim Then
                    rejeicao = "241|Rejeição: Um número da faixa já foi utilizado"
                End If
            Next
            For Each inu As Inutilizacao In inutilizadas
                If inu.TpAmb = tpAmb AndAlso inu.CNPJ = cnpj AndAlso inu.Modelo = modelo AndAlso CInt(inu.Serie) = nSerie AndAlso nIni <= inu.Fim AndAlso nFim >= inu.Inicio Then
                    rejeicao = "256|Rejeição: Uma NF-e da faixa já está inutilizada na Base de dados da SEFAZ"
                End If
            Next
        End If
        Dim dhRec As String = Dh(versao)
        Dim campos As String = T("cUF", cUF) & T("ano", ano) & T("CNPJ", cnpj) & T("mod", modelo) & T("serie", serie) & T("nNFIni", ini) & T("nNFFin", fim) & T("dhRecbto", dhRec)
        If rejeicao <> "" Then
            Return "<retInutNFe versao=""" & versao & """ xmlns=""" & NsNfe & """><infInut>" & T("tpAmb", tpAmb) & T("verAplic", VerAplic) &
                T("cStat", rejeicao.Split("|"c)(0)) & T("xMotivo", rejeicao.Split("|"c)(1)) & campos & "</infInut></retInutNFe>"
        End If
        Dim nProt As String = NovoProtocolo(cUF)
        Gravar("INU", tpAmb, cnpj, modelo, serie, ini, fim, nProt)
        Return "<retInutNFe versao=""" & versao & """ xmlns=""" & NsNfe & """><infInut Id=""ID" & nProt & """>" & T("tpAmb", tpAmb) & T("verAplic", VerAplic) &
            T("cStat", "102") & T("xMotivo", "Inutilização de número homologado") & campos & T("nProt", nProt) & "</infInut></retInutNFe>"
    End Function

#End Region

End Class
