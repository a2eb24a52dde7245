''' <summary>
''' Builds an NF-e electronic invoice and its related event requests as XML text, one group of
''' elements per shared function. Each function returns a string fragment, and the caller joins them
''' in document order; several fragments leave an element open or close one opened elsewhere. For
''' example, Produto opens det, ICMS opens imposto, and COFINS or ICMSUFDest closes both, so an item
''' needs Produto, ICMS, IPI, PIS and COFINS called in that order. Cobranca and Duplicata share the
''' cobr element the same way, and Adicionais, Cce, Cancelamento and Inutilizacao write only the
''' closing tags of their outer wrappers. Free-text values pass through TextoXml, and the shared
''' VersaoXml value picks between the "2.00" layout and the later one.
''' </summary>
Public Class clsXmlNfe
    ''' <summary>
    ''' Returns the complete ide block, from the opening to the closing tag. Every parameter is
    ''' trimmed before use, so each must be non-null. Only natOp, verProc and the reference fields
    ''' are escaped; the other values are written exactly as given.
    ''' </summary>
    Public Shared Function Identificador(ByVal parCodUF As String, ByVal parCodNF As String, ByVal parNatOp As String, ByVal parIndPag As String, ByVal parModelo As String, ByVal parSerie As String, ByVal parNumNF As String,
                                  ByVal parDEmi As String, ByVal parDSaiEnt As String, ByVal parHSaiEnt As String,
                                  ByVal parTipoNF As String, ByVal parMunFG As String, ByVal parTipoImp As String, ByVal parTipoEmi As String, ByVal parCDV As String,
                                  ByVal parTipoAmb As String, ByVal parFinNfe As String, ByVal parProcEmi As String, ByVal parVerProc As String, ByVal parCodOrdem As String, ByVal parIndFinal As String, ByVal parIdDest As String, ByVal parIndPres As String) As String

        ' Each element is followed by vbNewLine, so the result has one tag per line; the receiving
        ' side treats this whitespace as insignificant.
        Dim vTexto As String = "<ide>" & vbNewLine
        vTexto = vTexto & "<cUF>" & parCodUF.Trim & "</cUF>" & vbNewLine
        vTexto = vTexto & "<cNF>" & parCodNF.Trim & "</cNF>" & vbNewLine
        vTexto = vTexto & "<natOp>" & TextoXml(parNatOp.Trim) & "</natOp>" & vbNewLine
        vTexto = vTexto & "<indPag>" & parIndPag.Trim & "</indPag>" & vbNewLine
        vTexto = vTexto & "<mod>" & parModelo.Trim & "</mod>" & vbNewLine
        vTexto = vTexto & "<serie>" & parSerie.Trim & "</serie>" & vbNewLine
        vTexto = vTexto & "<nNF>" & parNumNF.Trim & "</nNF>" & vbNewLine

        ' The "2.00" layout keeps date and time in separate elements (dEmi, dSaiEnt, hSaiEnt),
        ' while every other value of VersaoXml uses the combined date-time elements dhEmi and
        ' dhSaiEnt. In both cases the caller must already have formatted parDEmi and parDSaiEnt
        ' for the chosen layout, because this method only copies them.
        If VersaoXml = "2.00" Then
            vTexto = vTexto & "<dEmi>" & parDEmi.Trim & "</dEmi>" & vbNewLine
            ' The exit date is optional. When it is blank after trimming, the exit date and the
            ' exit time are both left out, even if parHSaiEnt has a value.
            If parDSaiEnt.Trim <> "" Then
                vTexto = vTexto & "<dSaiEnt>" & parDSaiEnt.Trim & "</dSaiEnt>" & vbNewLine
                vTexto = vTexto & "<hSaiEnt>" & parHSaiEnt.Trim & "</hSaiEnt>" & vbNewLine
            End If
        Else
            vTexto = vTexto & "<dhEmi>" & parDEmi.Trim & "</dhEmi>" & vbNewLine
            If parDSaiEnt.Trim <> "" Then vTexto = vTexto & "<dhSaiEnt>" & parDSaiEnt.Trim & "</dhSaiEnt>" & vbNewLine
        End If

        vTexto = vTexto & "<tpNF>" & parTipoNF.Trim & "</tpNF>" & vbNewLine
        ' idDest does not exist in the "2.00" layout, so it is written only for other versions,
        ' between tpNF and cMunFG.
        If VersaoXml <> "2.00" Then vTexto = vTexto & "<idDest>" & parIdDest.Trim & "</idDest>" & vbNewLine
        vTexto = vTexto & "<cMunFG>" & parMunFG.Trim & "</cMunFG>" & vbNewLine


        Dim vTextoRef As String = ""
        Dim dataNota As String
        ' Loads every stored reference for this order and issuer, sorted by Tipo. Val reads the
        ' leading digits of parCodOrdem, so "12abc" gives 12 and an empty string gives 0; CLng
        ' then makes it a whole number for the query text.
        Dim tabelaRef As DataTable = clsFuncoes.CarregarDataTable("SELECT Tipo, Chave, Serie, Numero, Modelo, UF, Emissao, CNPJ, NumECF, NumCOO FROM RefNfe where CodOrdem = " & CLng(Val(parCodOrdem)) & " and CodEmitente = " & CodEmitente & " order by Tipo")
        Dim contadorTabRef As Integer
        Dim lTipoReferencia As String


        ' With no rows, vTextoRef stays empty, and the two places that append it later add only a
        ' blank line.
        If tabelaRef.Rows.Count > 0 Then

            For contadorTabRef = 0 To tabelaRef.Rows.Count - 1
                vTextoRef = vTextoRef & "<NFref>" & vbNewLine
                ' The type is upper-cased before the comparisons below, so "nf-e" and "NF-e" both
                ' match "NF-E". A type that matches none of the branches still produces an empty
                ' NFref element.
                lTipoReferencia = tabelaRef.Rows(contadorTabRef)("Tipo").ToString.ToUpper

                ' Electronic references (NF-E and CT-E) need only the access key from the Chave
                ' column; the paper invoice and ECF branches build their groups from several
                ' columns.
                If lTipoReferencia = "NF-E" Then
                    vTextoRef = vTextoRef & "<refNFe>" & TextoXml(tabelaRef.Rows(contadorTabRef)("Chave").ToString.Trim) & "</refNFe>" & vbNewLine
                ElseIf lTipoReferencia = "NOTA FISCAL" Then

                    vTextoRef = vTextoRef & "<refNF>" & vbNewLine
                    vTextoRef = vTextoRef & "<cUF>" & TextoXml(tabelaRef.Rows(contadorTabRef)("UF").ToString.Trim) & "</cUF>" & vbNewLine

                    ' Emissao holds only month and year, so "01/" is placed in front to form a
                    ' full date that CDate can parse. With a day-first culture, "03/2019" becomes
                    ' "01/03/2019" and the Format call below turns it into "1903". An Emissao
                    ' value that CDate cannot read raises an exception, and the whole method
                    ' fails.
                    dataNota = "01/" & tabelaRef.Rows(contadorTabRef)("Emissao").ToString.Trim

                    vTextoRef = vTextoRef & "<AAMM>" & Format(CDate(dataNota), "yyMM") & "</AAMM>" & vbNewLine
                    ' Dots, slashes and hyphens are removed so only the digits remain; for example
                    ' "1.2/3-4" becomes "1234".
                    vTextoRef = vTextoRef & "<CNPJ>" & TextoXml(tabelaRef.Rows(contadorTabRef)("CNPJ").ToString.Trim.Replace(".", "").Replace("/", "").Replace("-", "")) & "</CNPJ>" & vbNewLine
                    vTextoRef = vTextoRef & "<mod>" & TextoXml(tabelaRef.Rows(contadorTabRef)("Modelo").ToString.Trim) & "</mod>" & vbNewLine
                    vTextoRef = vTextoRef & "<serie>" & TextoXml(tabelaRef.Rows(contadorTabRef)("Serie").ToString.Trim) & "</serie>" & vbNewLine
                    vTextoRef = vTextoRef & "<nNF>" & TextoXml(tabelaRef.Rows(contadorTabRef)("Numero").ToString.Trim) & "</nNF>" & vbNewLine
                    vTextoRef = vTextoRef & "</refNF>" & vbNewLine
                ElseIf lTipoReferencia = "CT-E" Then
                    vTextoRef = vTextoRef & "<refCTe>" & TextoXml(tabelaRef.Rows(contadorTabRef)("Chave").ToString.Trim) & "</refCTe>" & vbNewLine

                ElseIf lTipoReferencia = "ECF" Then

                    vTextoRef = vTextoRef & "<refECF>" & vbNewLine
                    vTextoRef = vTextoRef & "<mod>" & TextoXml(tabelaRef.Rows(contadorTabRef)("Modelo").ToString.Trim) & "</mod>" & vbNewLine
                    vTextoRef = vTextoRef & "<nECF>" & TextoXml(tabelaRef.Rows(contadorTabRef)("NumECF").ToString.Trim) & "</nECF>" & vbNewLine
                    vTextoRef = vTextoRef & "<nCOO>" & TextoXml(tabelaRef.Rows(contadorTabRef)("NumCOO").ToString.Trim) & "</nCOO>" & vbNewLine
                    vTextoRef = vTextoRef & "</refECF>" & vbNewLine
                End If

                ' No line break is added after each closing NFref, so several references follow
                ' each other on one line. A single vbNewLine is added after the whole block when
                ' it is inserted.
                vTextoRef = vTextoRef & "</NFref>"

            Next

        End If
        ' The reference block goes in a different place depending on the layout: in "2.00" it
        ' follows cMunFG, and in later versions it follows verProc (see below). Exactly one of the
        ' two inserts runs, so the references never appear twice.
        If VersaoXml = "2.00" Then
            vTexto = vTexto & vTextoRef & vbNewLine
        End If


        vTexto = vTexto & "<tpImp>" & parTipoImp.Trim & "</tpImp>" & vbNewLine
        vTexto = vTexto & "<tpEmis>" & parTipoEmi.Trim & "</tpEmis>" & vbNewLine
        vTexto = vTexto & "<cDV>" & parCDV.Trim & "</cDV>" & vbNewLine
        vTexto = vTexto & "<tpAmb>" & parTipoAmb.Trim & "</tpAmb>" & vbNewLine
        vTexto = vTexto & "<finNFe>" & parFinNfe.Trim & "</finNFe>" & vbNewLine

        If VersaoXml <> "2.00" Then
            vTexto = vTexto & "<indFinal>" & parIndFinal.Trim & "</indFinal>" & vbNewLine
            vTexto = vTexto & "<indPres>" & parIndPres.Trim & "</indPres>" & vbNewLine
        End If

        vTexto = vTexto & "<procEmi>" & parProcEmi.Trim & "</procEmi>" & vbNewLine
        vTexto = vTexto & "<verProc>" & TextoXml(parVerProc.Trim) & "</verProc>" & vbNewLine
        ' This is the other placement of the same reference block, used for every version other
        ' than "2.00".
        If VersaoXml <> "2.00" Then
            vTexto = vTexto & vTextoRef & vbNewLine
        End If

        vTexto = vTexto & "</ide>"

        Return vTexto
    End Function

    ''' <summary>
    ''' Returns the complete emit block with the issuer's address nested in enderEmit. Every text
    ''' value except the CRT is trimmed and escaped.
    ''' </summary>
    Public Shared Function Emitente(ByVal parCNPJ As String, ByVal parNome As String, ByVal parFantasia As String, ByVal parLogradouro As String, ByVal parNumero As String, ByVal parBairro As String, ByVal parCodMunicipio As String,
                                  ByVal parMunicipio As String, ByVal parUF As String, ByVal parCEP As String,
                                  ByVal parCodPais As String, ByVal parNomePais As String, ByVal parTelefone As String, ByVal parIE As String, ByVal parCRT As String) As String

        Dim vTexto As String = "<emit>" & vbNewLine
        vTexto = vTexto & "<CNPJ>" & TextoXml(parCNPJ.Trim) & "</CNPJ>" & vbNewLine
        vTexto = vTexto & "<xNome>" & TextoXml(parNome.Trim) & "</xNome>" & vbNewLine
        vTexto = vTexto & "<xFant>" & TextoXml(parFantasia.Trim) & "</xFant>" & vbNewLine
        vTexto = vTexto & "<enderEmit>" & vbNewLine
        vTexto = vTexto & "<xLgr>" & TextoXml(parLogradouro.Trim) & "</xLgr>" & vbNewLine
        vTexto = vTexto & "<nro>" & TextoXml(parNumero.Trim) & "</nro>" & vbNewLine
        vTexto = vTexto & "<xBairro>" & TextoXml(parBairro.Trim) & "</xBairro>" & vbNewLine
        vTexto = vTexto & "<cMun>" & TextoXml(parCodMunicipio.Trim) & "</cMun>" & vbNewLine
        vTexto = vTexto & "<xMun>" & TextoXml(parMunicipio.Trim) & "</xMun>" & vbNewLine
        vTexto = vTexto & "<UF>" & TextoXml(parUF.Trim) & "</UF>" & vbNewLine
        vTexto = vTexto & "<CEP>" & TextoXml(parCEP.Trim) & "</CEP>" & vbNewLine
        vTexto = vTexto & "<cPais>" & TextoXml(parCodPais.Trim) & "</cPais>" & vbNewLine
        vTexto = vTexto & "<xPais>" & TextoXml(parNomePais.Trim) & "</xPais>" & vbNewLine
        ' The phone number is optional. The empty check is made before trimming, so a value that
        ' contains only spaces still produces an empty fone element.
        If parTelefone <> "" Then vTexto = vTexto & "<fone>" & TextoXml(parTelefone.Trim) & "</fone>" & vbNewLine
        vTexto = vTexto & "</enderEmit>" & vbNewLine
        vTexto = vTexto & "<IE>" & TextoXml(parIE.Trim) & "</IE>" & vbNewLine
        ' The CRT is written exactly as given, without trimming or escaping.
        vTexto = vTexto & "<CRT>" & parCRT & "</CRT>" & vbNewLine
        vTexto = vTexto & "</emit>"

        Return vTexto
    End Function


    ''' <summary>
    ''' Returns the complete dest block. Which tax identification elements appear depends on
    ''' parTipoPessoa and VersaoXml, and the optional complement, phone and email appear only when
    ''' they are not empty.
    ''' </summary>
    Public Shared Function Destinatario(ByVal parTipoPessoa As String, ByVal parCpfCnpj As String, ByVal parNome As String, ByVal parLogradouro As String, ByVal parNumero As String, ByVal parBairro As String, ByVal parCodMunicipio As String,
                                  ByVal parMunicipio As String, ByVal parUF As String, ByVal parCEP As String,
                                  ByVal parCodPais As String, ByVal parNomePais As String, ByVal parTelefone As String, ByVal parIE As String, ByVal parEmail As String, ByVal parIndIEDest As String, ByVal parComplemento As String) As String

        Dim vTexto As String = "<dest>" & vbNewLine
        ' Only "F" is treated as an individual and gets a CPF element. Any other value, including
        ' an empty string, gets a CNPJ element. The document number is escaped but not trimmed.
        If parTipoPessoa = "F" Then
            vTexto = vTexto & "<CPF>" & TextoXml(parCpfCnpj) & "</CPF>" & vbNewLine
        Else
            vTexto = vTexto & "<CNPJ>" & TextoXml(parCpfCnpj) & "</CNPJ>" & vbNewLine
        End If
        vTexto = vTexto & "<xNome>" & TextoXml(parNome.Trim) & "</xNome>" & vbNewLine
        vTexto = vTexto & "<enderDest>" & vbNewLine
        vTexto = vTexto & "<xLgr>" & TextoXml(parLogradouro.Trim) & "</xLgr>" & vbNewLine
        vTexto = vTexto & "<nro>" & TextoXml(parNumero.Trim) & "</nro>" & vbNewLine


        ' The complement goes between nro and xBairro, in the place the address sequence requires.
        If parComplemento <> "" Then vTexto = vTexto & "<xCpl>" & TextoXml(parComplemento.Trim) & "</xCpl>" & vbNewLine

        vTexto = vTexto & "<xBairro>" & TextoXml(parBairro.Trim) & "</xBairro>" & vbNewLine
        vTexto = vTexto & "<cMun>" & TextoXml(parCodMunicipio.Trim) & "</cMun>" & vbNewLine
        vTexto = vTexto & "<xMun>" & TextoXml(parMunicipio.Trim) & "</xMun>" & vbNewLine
        vTexto = vTexto & "<UF>" & TextoXml(parUF.Trim) & "</UF>" & vbNewLine

        vTexto = vTexto & "<CEP>" & TextoXml(parCEP.Trim) & "</CEP>" & vbNewLine
        vTexto = vTexto & "<cPais>" & TextoXml(parCodPais) & "</cPais>" & vbNewLine
        vTexto = vTexto & "<xPais>" & TextoXml(parNomePais) & "</xPais>" & vbNewLine
        If parTelefone <> "" Then vTexto = vTexto & "<fone>" & TextoXml(parTelefone.Trim) & "</fone>" & vbNewLine
        vTexto = vTexto & "</enderDest>" & vbNewLine
        ' In "2.00", an individual always gets the self-closing <IE/>, and anyone else gets the IE
        ' value. From the next version on, indIEDest replaces that rule, as described below.
        If VersaoXml = "2.00" Then

            If parTipoPessoa = "F" Then
                vTexto = vTexto & "<IE/>" & vbNewLine
            Else
                vTexto = vTexto & "<IE>" & TextoXml(parIE) & "</IE>" & vbNewLine
            End If
        Else
            ' After "2.00", indIEDest is always written. IE follows it only for a non-individual
            ' whose indicator is "1"; for any other indicator, IE is left out even when parIE has
            ' a value.
            If parTipoPessoa = "F" Then
                vTexto = vTexto & "<indIEDest>" & parIndIEDest & "</indIEDest>" & vbNewLine
            Else

                If parIndIEDest = "1" Then
                    vTexto = vTexto & "<indIEDest>" & parIndIEDest & "</indIEDest>" & vbNewLine
                    vTexto = vTexto & "<IE>" & TextoXml(parIE) & "</IE>" & vbNewLine
                Else
                    vTexto = vTexto & "<indIEDest>" & parIndIEDest & "</indIEDest>" & vbNewLine
                End If

            End If

        End If

        If parEmail <> "" Then vTexto = vTexto & "<email>" & TextoXml(parEmail.ToLower.Trim) & "</email>" & vbNewLine

        vTexto = vTexto & "</dest>"

        Return vTexto
    End Function


    ''' <summary>
    ''' Returns a complete autXML block naming one person or company who may download the XML. "F"
    ''' selects CPF and any other value selects CNPJ. The number is written without trimming or
    ''' escaping.
    ''' </summary>
    Public Shared Function Autorizacao(ByVal parCPF As String, ByVal parTipo As String) As String
        Dim vTexto As String = "<autXML>" & vbNewLine
        If parTipo = "F" Then
            vTexto = vTexto & "<CPF>" & parCPF & "</CPF>" & vbNewLine
        Else
            vTexto = vTexto & "<CNPJ>" & parCPF & "</CNPJ>" & vbNewLine
        End If
        vTexto = vTexto & "</autXML>"

        Return vTexto
    End Function


    ''' <summary>
    ''' Opens det, with the item number as the nItem attribute, and returns it with a complete prod
    ''' group. The det element is left open on purpose, because the tax fragments that follow (ICMS
    ''' through COFINS or ICMSUFDest) are written inside it and later close it.
    ''' </summary>
    Public Shared Function Produto(ByVal parNumProd As String, ByVal parCodProd As String, ByVal parCodBarra As String, ByVal parNome As String, ByVal parNCM As String, ByVal parCFOP As String,
                              ByVal parUCom As String, ByVal parQCom As String, ByVal parVUnCom As String,
                              ByVal parVProd As String, ByVal parVFrete As String, ByVal parVOutro As String,
                              ByVal parIndTot As String, ByVal parCodANP As String, ByVal parUFComb As String, ByVal parCest As String, ByVal parPedCompra As String, ByVal parNumItemCompra As String) As String

        ' The item number is placed inside quote characters with no escaping, so it must already
        ' be plain digits.
        Dim vTexto As String = "<det nItem=" & ControlChars.Quote & parNumProd & ControlChars.Quote & ">" & vbNewLine
        vTexto = vTexto & "<prod>" & vbNewLine
        vTexto = vTexto & "<cProd>" & TextoXml(parCodProd) & "</cProd>" & vbNewLine

        ' An empty barcode gives the self-closing <cEAN/> instead of leaving the element out, so
        ' cEAN is always present.
        If parCodBarra <> "" Then
            vTexto = vTexto & "<cEAN>" & TextoXml(parCodBarra) & "</cEAN>" & vbNewLine
        Else
            vTexto = vTexto & "<cEAN/>" & vbNewLine
        End If


        vTexto = vTexto & "<xProd>" & TextoXml(parNome.Trim) & "</xProd>" & vbNewLine
        vTexto = vTexto & "<NCM>" & TextoXml(parNCM.Trim) & "</NCM>" & vbNewLine
        ' CEST is optional and is checked after trimming, but the untrimmed value is what gets
        ' written.
        If parCest.Trim <> "" Then vTexto = vTexto & "<CEST>" & parCest & "</CEST>" & vbNewLine
        vTexto = vTexto & "<CFOP>" & parCFOP & "</CFOP>" & vbNewLine
        vTexto = vTexto & "<uCom>" & TextoXml(parUCom.Trim) & "</uCom>" & vbNewLine
        vTexto = vTexto & "<qCom>" & parQCom & "</qCom>" & vbNewLine
        vTexto = vTexto & "<vUnCom>" & parVUnCom & "</vUnCom>" & vbNewLine
        vTexto = vTexto & "<vProd>" & parVProd & "</vProd>" & vbNewLine

        ' The taxable-unit barcode is always written empty. The taxable unit, quantity and unit
        ' price below reuse the commercial values, so both sets of fields always match.
        vTexto = vTexto & "<cEANTrib/>" & vbNewLine

        vTexto = vTexto & "<uTrib>" & TextoXml(parUCom) & "</uTrib>" & vbNewLine
        vTexto = vTexto & "<qTrib>" & parQCom & "</qTrib>" & vbNewLine
        vTexto = vTexto & "<vUnTrib>" & parVUnCom & "</vUnTrib>" & vbNewLine

        If parVFrete.Trim <> "" Then vTexto = vTexto & "<vFrete>" & parVFrete & "</vFrete>" & vbNewLine
        If parVOutro.Trim <> "" Then vTexto = vTexto & "<vOutro>" & parVOutro & "</vOutro>" & vbNewLine

        vTexto = vTexto & "<indTot>" & parIndTot & "</indTot>" & vbNewLine
        ' The purchase order and its item number always go together. nItemPed is written whenever
        ' xPed is, even if parNumItemCompra is empty.
        If parPedCompra <> "" Then
            vTexto = vTexto & "<xPed>" & TextoXml(parPedCompra) & "</xPed>" & vbNewLine
            vTexto = vTexto & "<nItemPed>" & TextoXml(parNumItemCompra) & "</nItemPed>" & vbNewLine
        End If

        ' The fuel group comb is added only when an ANP product code is given, and its UFCons
        ' value comes from parUFComb.
        If parCodANP <> "" Then
            vTexto = vTexto & "<comb>" & vbNewLine
            vTexto = vTexto & "<cProdANP>" & parCodANP & "</cProdANP>" & vbNewLine
            vTexto = vTexto & "<UFCons>" & parUFComb & "</UFCons>" & vbNewLine
            vTexto = vTexto & "</comb>" & vbNewLine
        End If
        ' The function returns here with det still open. The ICMS fragment must come next so that
        ' imposto is opened inside this item.
        vTexto = vTexto & "</prod>"

        Return vTexto
    End Function

    ''' <summary>
    ''' Opens imposto and returns it together with a complete ICMS element. The inner group is
    ''' chosen by parCST, which holds either a regular two-digit CST or a three-digit CSOSN used
    ''' under the simplified regime.
    ''' </summary>
    Public Shared Function ICMS(ByVal parCST As String, ByVal parOrigem As String, ByVal parModBC As String, ByVal parVBC As String, ByVal parPRedBC As String, ByVal parPIcms As String, ByVal parVIcms As String,
                            ByVal parModBCST As String, ByVal parPMVaST As String, ByVal parPRedBCST As String, ByVal parVBCST As String,
                            ByVal parPIcmsST As String, ByVal parVIcmsST As String, ByVal parPCred As String, ByVal parVCred As String, ByVal parValAprox As String) As String

        Dim vTexto As String = "<imposto>" & vbNewLine

        ' The approximate tax total is optional. When present, it is placed before the ICMS
        ' element.
        If parValAprox <> "" Then vTexto = vTexto & "<vTotTrib>" & parValAprox & "</vTotTrib>"

        ' If parCST matches none of the cases below, the result is an empty ICMS element with no
        ' inner group.
        vTexto = vTexto & "<ICMS>" & vbNewLine
        Select Case parCST
            Case "00"
                vTexto = vTexto & "<ICMS00>" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CST>00</CST>" & vbNewLine
                vTexto = vTexto & "<modBC>" & parModBC & "</modBC>" & vbNewLine
                vTexto = vTexto & "<vBC>" & parVBC & "</vBC>" & vbNewLine
                vTexto = vTexto & "<pICMS>" & parPIcms & "</pICMS>" & vbNewLine
                vTexto = vTexto & "<vICMS>" & parVIcms & "</vICMS>" & vbNewLine
                vTexto = vTexto & "</ICMS00>" & vbNewLine
            Case "10"
                vTexto = vTexto & "<ICMS10>" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CST>10</CST>" & vbNewLine
                vTexto = vTexto & "<modBC>" & parModBC & "</modBC>" & vbNewLine
                vTexto = vTexto & "<vBC>" & parVBC & "</vBC>" & vbNewLine
                vTexto = vTexto & "<pICMS>" & parPIcms & "</pICMS>" & vbNewLine
                vTexto = vTexto & "<vICMS>" & parVIcms & "</vICMS>" & vbNewLine
                vTexto = vTexto & "<modBCST>" & parModBCST & "</modBCST>" & vbNewLine
                vTexto = vTexto & "<pMVAST>" & parPMVaST & "</pMVAST>" & vbNewLine
                vTexto = vTexto & "<pRedBCST>" & parPRedBCST & "</pRedBCST>" & vbNewLine
                vTexto = vTexto & "<vBCST>" & parVBCST & "</vBCST>" & vbNewLine
                vTexto = vTexto & "<pICMSST>" & parPIcmsST & "</pICMSST>" & vbNewLine
                vTexto = vTexto & "<vICMSST>" & parVIcmsST & "</vICMSST>" & vbNewLine
                vTexto = vTexto & "</ICMS10>" & vbNewLine
            ' CSTs 20 and 51 have the same fields, so the group and CST tags are built from
            ' parCST: "51" gives ICMS51 with <CST>51</CST>. Unlike CST 00, pRedBC is placed before
            ' vBC.
            Case "20", "51"
                vTexto = vTexto & "<ICMS" & parCST & ">" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CST>" & parCST & "</CST>" & vbNewLine
                vTexto = vTexto & "<modBC>" & parModBC & "</modBC>" & vbNewLine
                vTexto = vTexto & "<pRedBC>" & parPRedBC & "</pRedBC>" & vbNewLine
                vTexto = vTexto & "<vBC>" & parVBC & "</vBC>" & vbNewLine
                vTexto = vTexto & "<pICMS>" & parPIcms & "</pICMS>" & vbNewLine
                vTexto = vTexto & "<vICMS>" & parVIcms & "</vICMS>" & vbNewLine
                vTexto = vTexto & "</ICMS" & parCST & ">" & vbNewLine
            Case "30"
                vTexto = vTexto & "<ICMS30>" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CST>30</CST>" & vbNewLine
                vTexto = vTexto & "<modBCST>" & parModBCST & "</modBCST>" & vbNewLine
                vTexto = vTexto & "<pMVAST>" & parPMVaST & "</pMVAST>" & vbNewLine
                vTexto = vTexto & "<pRedBCST>" & parPRedBCST & "</pRedBCST>" & vbNewLine
                vTexto = vTexto & "<vBCST>" & parVBCST & "</vBCST>" & vbNewLine
                vTexto = vTexto & "<pICMSST>" & parPIcmsST & "</pICMSST>" & vbNewLine
                vTexto = vTexto & "<vICMSST>" & parVIcmsST & "</vICMSST>" & vbNewLine
                vTexto = vTexto & "</ICMS30>" & vbNewLine
            ' CSTs 40, 41 and 50 all go in the ICMS40 group, which carries only the origin and the
            ' actual CST. For example, "50" gives ICMS40 containing <CST>50</CST>.
            Case "40", "41", "50"
                vTexto = vTexto & "<ICMS40>" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CST>" & parCST & "</CST>" & vbNewLine
                vTexto = vTexto & "</ICMS40>" & vbNewLine
            Case "60"
                vTexto = vTexto & "<ICMS60>" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CST>60</CST>" & vbNewLine
                vTexto = vTexto & "</ICMS60>" & vbNewLine
            ' CSTs 70 and 90 share this branch. The two conditional lines place pRedBC before vBC
            ' for 70 and after vBC for 90, so each code follows its own element order; for both
            ' codes the element is written exactly once.
            Case "70", "90"
                vTexto = vTexto & "<ICMS" & parCST & ">" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CST>" & parCST & "</CST>" & vbNewLine
                vTexto = vTexto & "<modBC>" & parModBC & "</modBC>" & vbNewLine
                If parCST = "70" Then vTexto = vTexto & "<pRedBC>" & parPRedBC & "</pRedBC>" & vbNewLine
                vTexto = vTexto & "<vBC>" & parVBC & "</vBC>" & vbNewLine
                If parCST <> "70" Then vTexto = vTexto & "<pRedBC>" & parPRedBC & "</pRedBC>" & vbNewLine
                vTexto = vTexto & "<pICMS>" & parPIcms & "</pICMS>" & vbNewLine
                vTexto = vTexto & "<vICMS>" & parVIcms & "</vICMS>" & vbNewLine
                vTexto = vTexto & "<modBCST>" & parModBCST & "</modBCST>" & vbNewLine
                vTexto = vTexto & "<pMVAST>" & parPMVaST & "</pMVAST>" & vbNewLine
                vTexto = vTexto & "<pRedBCST>" & parPRedBCST & "</pRedBCST>" & vbNewLine
                vTexto = vTexto & "<vBCST>" & parVBCST & "</vBCST>" & vbNewLine
                vTexto = vTexto & "<pICMSST>" & parPIcmsST & "</pICMSST>" & vbNewLine
                vTexto = vTexto & "<vICMSST>" & parVIcmsST & "</vICMSST>" & vbNewLine
                vTexto = vTexto & "</ICMS" & parCST & ">" & vbNewLine
            Case "101"
                vTexto = vTexto & "<ICMSSN101>" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CSOSN>101</CSOSN>" & vbNewLine
                vTexto = vTexto & "<pCredSN>" & parPCred & "</pCredSN>" & vbNewLine
                vTexto = vTexto & "<vCredICMSSN>" & parVCred & "</vCredICMSSN>" & vbNewLine
                vTexto = vTexto & "</ICMSSN101>" & vbNewLine
            ' CSOSNs 102, 300 and 400 all go in the ICMSSN102 group, and the CSOSN element keeps
            ' the code that was passed in.
            Case "102", "300", "400"
                vTexto = vTexto & "<ICMSSN102>" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CSOSN>" & parCST & "</CSOSN>" & vbNewLine
                vTexto = vTexto & "</ICMSSN102>" & vbNewLine
            Case "201"
                vTexto = vTexto & "<ICMSSN201>" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CSOSN>201</CSOSN>" & vbNewLine
                vTexto = vTexto & "<modBCST>" & parModBCST & "</modBCST>" & vbNewLine
                vTexto = vTexto & "<pMVAST>" & parPMVaST & "</pMVAST>" & vbNewLine
                vTexto = vTexto & "<pRedBCST>" & parPRedBCST & "</pRedBCST>" & vbNewLine
                vTexto = vTexto & "<vBCST>" & parVBCST & "</vBCST>" & vbNewLine
                vTexto = vTexto & "<pICMSST>" & parPIcmsST & "</pICMSST>" & vbNewLine
                vTexto = vTexto & "<vICMSST>" & parVIcmsST & "</vICMSST>" & vbNewLine
                vTexto = vTexto & "<pCredSN>" & parPCred & "</pCredSN>" & vbNewLine
                vTexto = vTexto & "<vCredICMSSN>" & parVCred & "</vCredICMSSN>" & vbNewLine
                vTexto = vTexto & "</ICMSSN201>" & vbNewLine
            ' CSOSNs 202 and 203 share the ICMSSN202 group. It has the same substitution fields as
            ' 201 but no credit fields.
            Case "202", "203"
                vTexto = vTexto & "<ICMSSN202>" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CSOSN>" & parCST & "</CSOSN>" & vbNewLine
                vTexto = vTexto & "<modBCST>" & parModBCST & "</modBCST>" & vbNewLine
                vTexto = vTexto & "<pMVAST>" & parPMVaST & "</pMVAST>" & vbNewLine
                vTexto = vTexto & "<pRedBCST>" & parPRedBCST & "</pRedBCST>" & vbNewLine
                vTexto = vTexto & "<vBCST>" & parVBCST & "</vBCST>" & vbNewLine
                vTexto = vTexto & "<pICMSST>" & parPIcmsST & "</pICMSST>" & vbNewLine
                vTexto = vTexto & "<vICMSST>" & parVIcmsST & "</vICMSST>" & vbNewLine
                vTexto = vTexto & "</ICMSSN202>" & vbNewLine
            Case "500"
                vTexto = vTexto & "<ICMSSN500>" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CSOSN>500</CSOSN>" & vbNewLine
                ' The retained base and the retained value are always written as the fixed text
                ' 0.00; this method takes no parameters for them.
                vTexto = vTexto & "<vBCSTRet>0.00</vBCSTRet>" & vbNewLine
                vTexto = vTexto & "<vICMSSTRet>0.00</vICMSSTRet>" & vbNewLine
                vTexto = vTexto & "</ICMSSN500>" & vbNewLine
            ' Under CSOSN 900, each field is written only when its own parameter is not empty.
            ' pICMS and vICMS are kept as a pair, and so are pICMSST and vICMSST, each pair
            ' controlled by its rate. The credit rate and credit value are always written, even
            ' when empty.
            Case "900"
                vTexto = vTexto & "<ICMSSN900>" & vbNewLine
                vTexto = vTexto & "<orig>" & parOrigem & "</orig>" & vbNewLine
                vTexto = vTexto & "<CSOSN>900</CSOSN>" & vbNewLine
                If parModBC <> "" Then vTexto = vTexto & "<modBC>" & parModBC & "</modBC>" & vbNewLine
                If parVBC <> "" Then vTexto = vTexto & "<vBC>" & parVBC & "</vBC>" & vbNewLine
                If parPRedBC <> "" Then vTexto = vTexto & "<pRedBC>" & parPRedBC & "</pRedBC>" & vbNewLine
                If parPIcms <> "" Then
                    vTexto = vTexto & "<pICMS>" & parPIcms & "</pICMS>" & vbNewLine
                    vTexto = vTexto & "<vICMS>" & parVIcms & "</vICMS>" & vbNewLine
                End If
                If parModBCST <> "" Then vTexto = vTexto & "<modBCST>" & parModBCST & "</modBCST>" & vbNewLine
                If parPMVaST <> "" Then vTexto = vTexto & "<pMVAST>" & parPMVaST & "</pMVAST>" & vbNewLine
                If parPRedBCST <> "" Then vTexto = vTexto & "<pRedBCST>" & parPRedBCST & "</pRedBCST>" & vbNewLine
                If parVBCST <> "" Then vTexto = vTexto & "<vBCST>" & parVBCST & "</vBCST>" & vbNewLine
                If parPIcmsST <> "" Then
                    vTexto = vTexto & "<pICMSST>" & parPIcmsST & "</pICMSST>" & vbNewLine
                    vTexto = vTexto & "<vICMSST>" & parVIcmsST & "</vICMSST>" & vbNewLine
                End If
                vTexto = vTexto & "<pCredSN>" & parPCred & "</pCredSN>" & vbNewLine
                vTexto = vTexto & "<vCredICMSSN>" & parVCred & "</vCredICMSSN>" & vbNewLine
                vTexto = vTexto & "</ICMSSN900>" & vbNewLine
        End Select
        ' Only ICMS is closed here. imposto stays open for IPI, PIS and COFINS, which follow.
        vTexto = vTexto & "</ICMS>"
        Return vTexto
    End Function

    ''' <summary>
    ''' Returns an IPI element, or an empty string when parCST is empty, so that an item without IPI
    ''' adds nothing.
    ''' </summary>
    Public Shared Function IPI(ByVal parCEnq As String, ByVal parCST As String, ByVal parVBC As String, ByVal parPIPI As String, ByVal parVIPI As String) As String
        Dim vTexto As String = ""
        If parCST <> "" Then
            vTexto = "<IPI>" & vbNewLine
            vTexto = vTexto & "<cEnq>" & parCEnq.Trim & "</cEnq>" & vbNewLine
            ' Taxed CSTs (00, 49, 50, 99) get IPITrib with base, rate and amount, and the
            ' exempt-type list gets IPINT with only the CST. Any other non-empty CST gives an IPI
            ' element that holds cEnq and no group.
            Select Case parCST
                Case "00", "49", "50", "99"
                    vTexto = vTexto & "<IPITrib>" & vbNewLine
                    vTexto = vTexto & "<CST>" & parCST & "</CST>" & vbNewLine
                    vTexto = vTexto & "<vBC>" & parVBC & "</vBC>" & vbNewLine
                    vTexto = vTexto & "<pIPI>" & parPIPI & "</pIPI>" & vbNewLine
                    vTexto = vTexto & "<vIPI>" & parVIPI & "</vIPI>" & vbNewLine
                    vTexto = vTexto & "</IPITrib>" & vbNewLine
                Case "01", "02", "04", "51", "52", "53", "54", "55"
                    vTexto = vTexto & "<IPINT>" & vbNewLine
                    vTexto = vTexto & "<CST>" & parCST & "</CST>" & vbNewLine
                    vTexto = vTexto & "</IPINT>" & vbNewLine

            End Select
            vTexto = vTexto & "</IPI>"
        End If
        Return vTexto
    End Function


    ''' <summary>
    ''' Returns a PIS element. The group is chosen from parCST.
    ''' </summary>
    Public Shared Function PIS(ByVal parCST As String, ByVal parVBC As String, ByVal parPPIS As String, ByVal parVPIS As String) As String

        Dim vTexto As String = "<PIS>" & vbNewLine
        Select Case parCST
            Case "01", "02"
                vTexto = vTexto & "<PISAliq>" & vbNewLine
                vTexto = vTexto & "<CST>" & parCST & "</CST>" & vbNewLine
                vTexto = vTexto & "<vBC>" & parVBC & "</vBC>" & vbNewLine
                vTexto = vTexto & "<pPIS>" & parPPIS & "</pPIS>" & vbNewLine
                vTexto = vTexto & "<vPIS>" & parVPIS & "</vPIS>" & vbNewLine
                vTexto = vTexto & "</PISAliq>" & vbNewLine
            ' CSTs 03 and 05 add no group, so the result is an empty PIS element.
            Case "03", "05"
            Case "04", "06", "07", "08", "09"
                vTexto = vTexto & "<PISNT>" & vbNewLine
                vTexto = vTexto & "<CST>" & parCST & "</CST>" & vbNewLine
                vTexto = vTexto & "</PISNT>" & vbNewLine
            ' Any CST not listed above, including an empty string, falls into PISOutr with base,
            ' rate and amount.
            Case Else
                vTexto = vTexto & "<PISOutr>" & vbNewLine
                vTexto = vTexto & "<CST>" & parCST & "</CST>" & vbNewLine
                vTexto = vTexto & "<vBC>" & parVBC & "</vBC>" & vbNewLine
                vTexto = vTexto & "<pPIS>" & parPPIS & "</pPIS>" & vbNewLine
                vTexto = vTexto & "<vPIS>" & parVPIS & "</vPIS>" & vbNewLine
                vTexto = vTexto & "</PISOutr>" & vbNewLine

        End Select
        ' imposto is not closed here; COFINS, the next fragment, does that.
        vTexto = vTexto & "</PIS>"


        Return vTexto
    End Function

    ''' <summary>
    ''' Returns a COFINS element with the same CST grouping as PIS. It can also close the item: when
    ''' parICMSUFDest is False it adds the closing imposto and det tags, and when it is True it
    ''' leaves both open for ICMSUFDest.
    ''' </summary>
    Public Shared Function COFINS(ByVal parCST As String, ByVal parVBC As String, ByVal parPCOFINS As String, ByVal parVCOFINS As String, ByVal parICMSUFDest As Boolean) As String

        Dim vTexto As String = "<COFINS>" & vbNewLine
        Select Case parCST
            Case "01", "02"
                vTexto = vTexto & "<COFINSAliq>" & vbNewLine
                vTexto = vTexto & "<CST>" & parCST & "</CST>" & vbNewLine
                vTexto = vTexto & "<vBC>" & parVBC & "</vBC>" & vbNewLine
                vTexto = vTexto & "<pCOFINS>" & parPCOFINS & "</pCOFINS>" & vbNewLine
                vTexto = vTexto & "<vCOFINS>" & parVCOFINS & "</vCOFINS>" & vbNewLine
                vTexto = vTexto & "</COFINSAliq>" & vbNewLine
            ' Like PIS, CSTs 03 and 05 give a COFINS element with no group inside.
            Case "03", "05"
            Case "04", "06", "07", "08", "09"
                vTexto = vTexto & "<COFINSNT>" & vbNewLine
                vTexto = vTexto & "<CST>" & parCST & "</CST>" & vbNewLine
                vTexto = vTexto & "</COFINSNT>" & vbNewLine
            Case Else
                vTexto = vTexto & "<COFINSOutr>" & vbNewLine
                vTexto = vTexto & "<CST>" & parCST & "</CST>" & vbNewLine
                vTexto = vTexto & "<vBC>" & parVBC & "</vBC>" & vbNewLine
                vTexto = vTexto & "<pCOFINS>" & parPCOFINS & "</pCOFINS>" & vbNewLine
                vTexto = vTexto & "<vCOFINS>" & parVCOFINS & "</vCOFINS>" & vbNewLine
                vTexto = vTexto & "</COFINSOutr>" & vbNewLine
        End Select

        vTexto = vTexto & "</COFINS>" & vbNewLine
        ' The caller must pass True here only if ICMSUFDest is then called for the same item;
        ' otherwise imposto and det are never closed, or they are closed twice.
        If parICMSUFDest = False Then
            vTexto = vTexto & "</imposto>" & vbNewLine
            vTexto = vTexto & "</det>"
        End If

        Return vTexto
    End Function


    ''' <summary>
    ''' Writes the ICMSUFDest group and then closes imposto and det. It must follow a COFINS call
    ''' that had parICMSUFDest set to True. Each value is optional and is left out when it is blank
    ''' after trimming.
    ''' </summary>
    Public Shared Function ICMSUFDest(ByVal parValBCUFDest As String, ByVal parPerFCPUFDest As String, ByVal parPerICMSUFDest As String, ByVal parPerICMSInter As String, ByVal parPerICMSInterPart As String, ByVal parValFCPUFDest As String, ByVal parValICMSUFDest As String, ByVal parValICMSUFRemet As String) As String
        Dim vTexto As String = "<ICMSUFDest>" & vbNewLine
        If parValBCUFDest.Trim <> "" Then vTexto = vTexto & "<vBCUFDest>" & parValBCUFDest & "</vBCUFDest>" & vbNewLine
        If parPerFCPUFDest.Trim <> "" Then vTexto = vTexto & "<pFCPUFDest>" & parPerFCPUFDest & "</pFCPUFDest>" & vbNewLine
        If parPerICMSUFDest.Trim <> "" Then vTexto = vTexto & "<pICMSUFDest>" & parPerICMSUFDest & "</pICMSUFDest>" & vbNewLine
        If parPerICMSInter.Trim <> "" Then vTexto = vTexto & "<pICMSInter>" & parPerICMSInter & "</pICMSInter>" & vbNewLine
        If parPerICMSInterPart.Trim <> "" Then vTexto = vTexto & "<pICMSInterPart>" & parPerICMSInterPart & "</pICMSInterPart>" & vbNewLine
        If parValFCPUFDest.Trim <> "" Then vTexto = vTexto & "<vFCPUFDest>" & parValFCPUFDest & "</vFCPUFDest>" & vbNewLine
        If parValICMSUFDest.Trim <> "" Then vTexto = vTexto & "<vICMSUFDest>" & parValICMSUFDest & "</vICMSUFDest>" & vbNewLine
        If parValICMSUFRemet.Trim <> "" Then vTexto = vTexto & "<vICMSUFRemet>" & parValICMSUFRemet & "</vICMSUFRemet>" & vbNewLine
        vTexto = vTexto & "</ICMSUFDest>" & vbNewLine
        vTexto = vTexto & "</imposto>" & vbNewLine
        vTexto = vTexto & "</det>"

        Return vTexto
    End Function

    ''' <summary>
    ''' Returns the complete total block with ICMSTot. Most values are written exactly as given, so
    ''' the caller must pass them already formatted, even when a value is zero.
    ''' </summary>
    Public Shared Function Total(ByVal parVBC As String, ByVal parVICMS As String, ByVal parVBCST As String, ByVal parVST As String, ByVal parVProd As String,
       ByVal parVFrete As String, ByVal parVSeg As String, ByVal parVDesc As String, ByVal parVII As String, ByVal parVIPI As String, ByVal parVPIS As String,
       ByVal parVCOFINS As String, ByVal parVOutro As String, ByVal parVNF As String, ByVal parTotalAprox As String, ByVal parValFCPUFDest As String, ByVal parValICMSUFDest As String, ByVal parValICMSUFRemet As String, ByVal parICMSUFDest As String) As String

        Dim vTexto As String = "<total>" & vbNewLine

        vTexto = vTexto & "<ICMSTot>" & vbNewLine
        vTexto = vTexto & "<vBC>" & parVBC & "</vBC>" & vbNewLine
        vTexto = vTexto & "<vICMS>" & parVICMS & "</vICMS>" & vbNewLine
        ' For layouts after "2.00", vICMSDeson is always written as the fixed text 0.00; this
        ' method takes no parameter for it.
        If VersaoXml <> "2.00" Then
            vTexto = vTexto & "<vICMSDeson>0.00</vICMSDeson>" & vbNewLine
        End If

        ' The interstate destination totals are considered only when parICMSUFDest is not empty.
        ' Even then, each one is written only when its own value is not empty.
        If parICMSUFDest <> "" Then
            If parValFCPUFDest <> "" Then vTexto = vTexto & "<vFCPUFDest>" & parValFCPUFDest & "</vFCPUFDest>" & vbNewLine
            If parValICMSUFDest <> "" Then vTexto = vTexto & "<vICMSUFDest>" & parValICMSUFDest & "</vICMSUFDest>" & vbNewLine
            If parValICMSUFRemet <> "" Then vTexto = vTexto & "<vICMSUFRemet>" & parValICMSUFRemet & "</vICMSUFRemet>" & vbNewLine
        End If
        vTexto = vTexto & "<vBCST>" & parVBCST & "</vBCST>" & vbNewLine
        vTexto = vTexto & "<vST>" & parVST & "</vST>" & vbNewLine
        vTexto = vTexto & "<vProd>" & parVProd & "</vProd>" & vbNewLine
        vTexto = vTexto & "<vFrete>" & parVFrete & "</vFrete>" & vbNewLine
        vTexto = vTexto & "<vSeg>" & parVSeg & "</vSeg>" & vbNewLine
        vTexto = vTexto & "<vDesc>" & parVDesc & "</vDesc>" & vbNewLine
        vTexto = vTexto & "<vII>" & parVII & "</vII>" & vbNewLine
        vTexto = vTexto & "<vIPI>" & parVIPI & "</vIPI>" & vbNewLine
        vTexto = vTexto & "<vPIS>" & parVPIS & "</vPIS>" & vbNewLine
        vTexto = vTexto & "<vCOFINS>" & parVCOFINS & "</vCOFINS>" & vbNewLine
        vTexto = vTexto & "<vOutro>" & parVOutro & "</vOutro>" & vbNewLine
        vTexto = vTexto & "<vNF>" & parVNF & "</vNF>" & vbNewLine
        If parTotalAprox <> "" Then vTexto = vTexto & "<vTotTrib>" & parTotalAprox & "</vTotTrib>" & vbNewLine
        vTexto = vTexto & "</ICMSTot>" & vbNewLine
        vTexto = vTexto & "</total>"

        Return vTexto
    End Function


    ''' <summary>
    ''' Returns the complete transp block. Carrier, vehicle and volume details are added only when
    ''' the data for them is present.
    ''' </summary>
    Public Shared Function Transportadora(ByVal parModFrete As String, ByVal parCNPJ As String, ByVal parNome As String, ByVal parIE As String, ByVal parEnder As String, ByVal parMun As String,
                             ByVal parUF As String, ByVal parPlaca As String, ByVal parVeiUF As String, ByVal parRNTC As String,
                             ByVal parQVol As String, ByVal parEspecie As String, ByVal parMarca As String, ByVal parNVol As String, ByVal parPesoLiq As String, ByVal parPesoBruto As String) As String

        Dim vTexto As String = "<transp>" & vbNewLine
        vTexto = vTexto & "<modFrete>" & parModFrete & "</modFrete>" & vbNewLine
        ' When the freight mode is "9", the block closes right after modFrete, and every carrier,
        ' vehicle and volume parameter is ignored.
        Select Case parModFrete
            Case "9"
                vTexto = vTexto & "</transp>"

            Case Else
                ' The carrier group is written only when a carrier name is given. Its CNPJ, IE and
                ' other fields are then always written, even if empty.
                If parNome <> "" Then
                    vTexto = vTexto & "<transporta>" & vbNewLine
                    vTexto = vTexto & "<CNPJ>" & TextoXml(parCNPJ) & "</CNPJ>" & vbNewLine
                    vTexto = vTexto & "<xNome>" & TextoXml(parNome.Trim) & "</xNome>" & vbNewLine
                    vTexto = vTexto & "<IE>" & TextoXml(parIE.Trim) & "</IE>" & vbNewLine
                    vTexto = vTexto & "<xEnder>" & TextoXml(parEnder.Trim) & "</xEnder>" & vbNewLine
                    vTexto = vTexto & "<xMun>" & TextoXml(parMun) & "</xMun>" & vbNewLine
                    vTexto = vTexto & "<UF>" & TextoXml(parUF) & "</UF>" & vbNewLine
                    vTexto = vTexto & "</transporta>" & vbNewLine

                    ' Vehicle data is nested under the carrier check, so a plate given without a
                    ' carrier name is dropped. RNTC inside the vehicle group is optional.
                    If parPlaca <> "" Then
                        vTexto = vTexto & "<veicTransp>" & vbNewLine
                        vTexto = vTexto & "<placa>" & TextoXml(parPlaca.Trim) & "</placa>" & vbNewLine
                        vTexto = vTexto & "<UF>" & TextoXml(parVeiUF) & "</UF>" & vbNewLine
                        If parRNTC <> "" Then vTexto = vTexto & "<RNTC>" & TextoXml(parRNTC.Trim) & "</RNTC>" & vbNewLine
                        vTexto = vTexto & "</veicTransp>" & vbNewLine
                    End If
                End If

                ' A vol group is created only if a quantity, species or numbering is given. Brand
                ' and weights on their own do not create one, and they are dropped when none of
                ' those three is set.
                If parQVol <> "" Or parEspecie <> "" Or parNVol <> "" Then
                    vTexto = vTexto & "<vol>" & vbNewLine
                    If parQVol <> "" Then vTexto = vTexto & "<qVol>" & TextoXml(parQVol.Trim) & "</qVol>" & vbNewLine
                    If parEspecie <> "" Then vTexto = vTexto & "<esp>" & TextoXml(parEspecie.Trim) & "</esp>" & vbNewLine
                    If parMarca <> "" Then vTexto = vTexto & "<marca>" & TextoXml(parMarca.Trim) & "</marca>" & vbNewLine
                    If parNVol <> "" Then vTexto = vTexto & "<nVol>" & TextoXml(parNVol.Trim) & "</nVol>" & vbNewLine
                    ' Decimal commas are changed to points, so a weight of "12,5" is written as
                    ' "12.5".
                    If parPesoLiq <> "" Then vTexto = vTexto & "<pesoL>" & TextoXml(parPesoLiq.Trim.Replace(",", ".")) & "</pesoL>" & vbNewLine
                    If parPesoBruto <> "" Then vTexto = vTexto & "<pesoB>" & TextoXml(parPesoBruto.Trim.Replace(",", ".")) & "</pesoB>" & vbNewLine
                    vTexto = vTexto & "</vol>" & vbNewLine
                End If

                vTexto = vTexto & "</transp>"

        End Select
        Return vTexto
    End Function

    ''' <summary>
    ''' Opens cobr and writes a closed fat invoice group, but leaves cobr open; Duplicata must close
    ''' it later. An empty invoice number gives an empty string and opens nothing.
    ''' </summary>
    Public Shared Function Cobranca(ByVal parNumFat As String, ByVal parVOrig As String, ByVal parVLiq As String, ByVal parVDesc As String) As String
        Dim vTexto As String = ""
        ' The original and net values are always written once an invoice number is present; the
        ' discount sits between them and only when it is given.
        If parNumFat <> "" Then
            vTexto = "<cobr>" & vbNewLine
            vTexto = vTexto & "<fat>" & vbNewLine
            vTexto = vTexto & "<nFat>" & TextoXml(parNumFat.Trim) & "</nFat>" & vbNewLine
            vTexto = vTexto & "<vOrig>" & parVOrig & "</vOrig>" & vbNewLine
            If parVDesc <> "" Then vTexto = vTexto & "<vDesc>" & parVDesc & "</vDesc>" & vbNewLine
            vTexto = vTexto & "<vLiq>" & parVLiq & "</vLiq>" & vbNewLine
            vTexto = vTexto & "</fat>"
        End If


        Return vTexto
    End Function

    ''' <summary>
    ''' Writes one dup installment and can also open or close the shared cobr element. parCobranca
    ''' tells whether Cobranca has already opened cobr; parInicio opens it on the first installment
    ''' when it has not; parFechar closes it after the last one.
    ''' </summary>
    Public Shared Function Duplicata(ByVal parInicio As Boolean, ByVal parFechar As Boolean, ByVal parCobranca As Boolean, ByVal parNumDup As String, ByVal parDVenc As String, ByVal parVDup As String) As String
        Dim vTexto As String = ""
        ' When the installment number is empty, nothing is written for the installment, but cobr
        ' is still closed if parFechar is True. This lets the last call end a cobr block opened
        ' earlier.
        If parNumDup <> "" Then
            If parCobranca = False Then
                If parInicio = True Then vTexto = "<cobr>" & vbNewLine
            End If
            vTexto = vTexto & "<dup>" & vbNewLine
            vTexto = vTexto & "<nDup>" & TextoXml(parNumDup.Trim) & "</nDup>" & vbNewLine
            vTexto = vTexto & "<dVenc>" & TextoXml(parDVenc) & "</dVenc>" & vbNewLine
            vTexto = vTexto & "<vDup>" & parVDup & "</vDup>" & vbNewLine
            vTexto = vTexto & "</dup>" & vbNewLine
        End If
        ' When there is a single installment, the caller passes both parInicio and parFechar as
        ' True, so this one call opens cobr, writes the dup element and closes cobr.
        If parFechar = True Then vTexto = vTexto & "</cobr>"
        Return vTexto
    End Function


    ''' <summary>
    ''' Writes the optional infAdic block and then always closes infNFe and NFe, so it must be the
    ''' last fragment of the invoice.
    ''' </summary>
    Public Shared Function Adicionais(ByVal parFisco As String, ByVal parComplementar As String) As String
        Dim vTexto As String = ""
        ' When both texts are present, the fiscal note comes before the complementary text. When
        ' only one is present, infAdic holds just that one, and when both are blank after
        ' trimming, infAdic is left out entirely.
        If parFisco.Trim <> "" Then
            vTexto = "<infAdic>" & vbNewLine
            vTexto = vTexto & "<infAdFisco>" & TextoXml(parFisco.Trim) & "</infAdFisco>" & vbNewLine
            If parComplementar.Trim <> "" Then vTexto = vTexto & "<infCpl>" & TextoXml(parComplementar.Trim) & "</infCpl>" & vbNewLine
            vTexto = vTexto & "</infAdic>" & vbNewLine
        Else
            If parComplementar.Trim <> "" Then
                vTexto = "<infAdic>" & vbNewLine
                vTexto = vTexto & "<infCpl>" & TextoXml(parComplementar.Trim) & "</infCpl>" & vbNewLine
                vTexto = vTexto & "</infAdic>" & vbNewLine
            End If
        End If

        ' These closing tags are written even when both texts are empty, so this call is still
        ' needed to end the document.
        vTexto = vTexto & "</infNFe>" & vbNewLine
        vTexto = vTexto & "</NFe>" & vbNewLine

        Return vTexto
    End Function

    ''' <summary>
    ''' Writes the body of a correction-letter event and closes detEvento, infEvento and evento. The
    ''' caller must already have written the opening tags of evento and infEvento, with the Id
    ''' attribute, before this text.
    ''' </summary>
    Public Shared Function Cce(ByVal parcOrgao As String, ByVal partpAmb As String, ByVal parCNPJ As String, ByVal parchNFe As String, ByVal pardhEvento As String, ByVal partpEvento As String,
       ByVal parnSeqEvento As String, ByVal parverEvento As String, ByVal pardescEvento As String,
       ByVal parxCorrecao As String, ByVal parxCondUso As String) As String
        Dim vTexto As String = ""
        ' Only the description, correction text and usage condition are escaped; the identifiers
        ' and codes are written exactly as given.
        vTexto = "<cOrgao>" & parcOrgao & "</cOrgao>" & vbNewLine
        vTexto = vTexto & "<tpAmb>" & partpAmb & "</tpAmb>" & vbNewLine
        vTexto = vTexto & "<CNPJ>" & parCNPJ & "</CNPJ>" & vbNewLine
        vTexto = vTexto & "<chNFe>" & parchNFe & "</chNFe>" & vbNewLine
        vTexto = vTexto & "<dhEvento>" & pardhEvento & "</dhEvento>" & vbNewLine
        vTexto = vTexto & "<tpEvento>" & partpEvento & "</tpEvento>" & vbNewLine
        vTexto = vTexto & "<nSeqEvento>" & parnSeqEvento & "</nSeqEvento>" & vbNewLine
        vTexto = vTexto & "<verEvento>" & parverEvento & "</verEvento>" & vbNewLine
        ' parverEvento is used twice, for the verEvento element and for the versao attribute of
        ' detEvento, so the two always match.
        vTexto = vTexto & "<detEvento versao = " & ControlChars.Quote & parverEvento & ControlChars.Quote & ">" & vbNewLine
        vTexto = vTexto & "<descEvento>" & TextoXml(pardescEvento.Trim) & "</descEvento>" & vbNewLine
        vTexto = vTexto & "<xCorrecao>" & TextoXml(parxCorrecao.Trim) & "</xCorrecao>" & vbNewLine
        vTexto = vTexto & "<xCondUso>" & TextoXml(parxCondUso) & "</xCondUso>" & vbNewLine
        vTexto = vTexto & "</detEvento>" & vbNewLine
        vTexto = vTexto & "</infEvento>" & vbNewLine
        vTexto = vTexto & "</evento>" & vbNewLine

        Return vTexto
    End Function

    ''' <summary>
    ''' Writes the body of a cancellation event in the same order as Cce, but with the protocol
    ''' number and the reason in place of the correction text. It also closes detEvento, infEvento
    ''' and evento, which the caller must already have opened.
    ''' </summary>
    Public Shared Function Cancelamento(ByVal parcOrgao As String, ByVal partpAmb As String, ByVal parCNPJ As String, ByVal parchNFe As String, ByVal pardhEvento As String, ByVal partpEvento As String,
       ByVal parnSeqEvento As String, ByVal parverEvento As String, ByVal pardescEvento As String,
       ByVal parnProt As String, ByVal parxJust As String) As String
        Dim vTexto As String = ""
        vTexto = "<cOrgao>" & parcOrgao & "</cOrgao>" & vbNewLine
        vTexto = vTexto & "<tpAmb>" & partpAmb & "</tpAmb>" & vbNewLine
        vTexto = vTexto & "<CNPJ>" & parCNPJ & "</CNPJ>" & vbNewLine
        vTexto = vTexto & "<chNFe>" & parchNFe & "</chNFe>" & vbNewLine
        vTexto = vTexto & "<dhEvento>" & pardhEvento & "</dhEvento>" & vbNewLine
        vTexto = vTexto & "<tpEvento>" & partpEvento & "</tpEvento>" & vbNewLine
        vTexto = vTexto & "<nSeqEvento>" & parnSeqEvento & "</nSeqEvento>" & vbNewLine
        vTexto = vTexto & "<verEvento>" & parverEvento & "</verEvento>" & vbNewLine
        vTexto = vTexto & "<detEvento versao = " & ControlChars.Quote & parverEvento & ControlChars.Quote & ">" & vbNewLine
        ' The description is escaped but not trimmed, unlike the trimmed reason below.
        vTexto = vTexto & "<descEvento>" & TextoXml(pardescEvento) & "</descEvento>" & vbNewLine
        vTexto = vTexto & "<nProt>" & TextoXml(parnProt) & "</nProt>" & vbNewLine
        vTexto = vTexto & "<xJust>" & TextoXml(parxJust.Trim) & "</xJust>" & vbNewLine
        vTexto = vTexto & "</detEvento>" & vbNewLine
        vTexto = vTexto & "</infEvento>" & vbNewLine
        vTexto = vTexto & "</evento>" & vbNewLine

        Return vTexto
    End Function

    ''' <summary>
    ''' Writes the body of a number-range voiding request, from nNFIni to nNFFin, and closes infInut
    ''' and inutNFe. The caller must already have written the opening tags with their attributes.
    ''' </summary>
    Public Shared Function Inutilizacao(ByVal partpAmb As String, ByVal parxServ As String, ByVal parcUF As String, ByVal parano As String, ByVal parCNPJ As String, ByVal parmod As String, ByVal parserie As String, ByVal parnNFIni As String, ByVal parnNFFin As String, ByVal parxJust As String) As String
        Dim vTexto As String = ""
        vTexto = vTexto & "<tpAmb>" & partpAmb & "</tpAmb>" & vbNewLine
        vTexto = vTexto & "<xServ>" & parxServ & "</xServ>" & vbNewLine
        vTexto = vTexto & "<cUF>" & parcUF & "</cUF>" & vbNewLine
        vTexto = vTexto & "<ano>" & parano & "</ano>" & vbNewLine
        vTexto = vTexto & "<CNPJ>" & parCNPJ & "</CNPJ>" & vbNewLine
        vTexto = vTexto & "<mod>" & parmod & "</mod>" & vbNewLine
        vTexto = vTexto & "<serie>" & parserie & "</serie>" & vbNewLine
        vTexto = vTexto & "<nNFIni>" & parnNFIni & "</nNFIni>" & vbNewLine
        vTexto = vTexto & "<nNFFin>" & parnNFFin & "</nNFFin>" & vbNewLine
        vTexto = vTexto & "<xJust>" & TextoXml(parxJust) & "</xJust>" & vbNewLine
        ' Only the reason is escaped. Year, series and range limits must already be in the text
        ' form required by the layout.
        vTexto = vTexto & "</infInut>" & vbNewLine
        vTexto = vTexto & "</inutNFe>" & vbNewLine

        Return vTexto

    End Function

    ''' <summary>
    ''' Escapes the characters that XML treats as markup: &amp;, &lt;, &gt;, the double quote and
    ''' the apostrophe become entity references, so "A&amp;B" becomes "A&amp;amp;B". It does not
    ''' trim the value.
    ''' </summary>
    Private Shared Function TextoXml(ByVal parValor As String) As String
        Return System.Security.SecurityElement.Escape(parValor)
    End Function
End Class
