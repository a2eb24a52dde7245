Imports System.Xml
Imports System.IO
Imports System.Drawing.Imaging

''' <summary>
''' Shared routines that read NF-e, event and number-voiding XML into Crystal layouts and show them
''' in frmDanfe. The plain methods query through clsFuncoes.ArquivoNfeXml; the Access methods walk
''' XmlDocument nodes with the nfe prefix.
''' </summary>
Public Class GerarDanfe
    ''' <summary>
    ''' Fills CrystalReport1 from an NF-e file. Returns False only when the file text is empty,
    ''' before anything is touched. Otherwise it exports and backs up when parLogo is True, shows
    ''' frmDanfe and returns True. Required sections missing from the XML make Rows(0) throw.
    ''' </summary>
    Public Shared Function GerarDanfe(ByVal CaminhoXml As String, ByVal parLogo As Boolean) As Boolean
        ' DtEvento is reused for every query below. Each ArquivoNfeXml call replaces the previous
        ' table, so any value a later step needs is copied into a local or a report field before
        ' the next query runs.
        Dim Barcode As BarcodeLib.Barcode
        ' A new CrystalReport1 is built on each call, so the section suppressions and field texts
        ' set here start from the layout's design every time. Its named text objects are looked up
        ' in Section2 and written one at a time.
        Dim objReportCrystal As CrystalReport1 = New CrystalReport1()
        Dim Objds As DataSet
        ' DtProd becomes the ItensNfe item table and DtLogo the barcode table, while DtItens
        ' carries the logo. DtAux pairs each nItem with the name of its ICMS group. DtDet first
        ' holds the raw det node rows and is then reused for the per-item tax queries.
        Dim DtProd As DataTable, DtLogo As DataTable, DtAux As DataTable, DtItens As DataTable, DtDet As DataTable
        ' XX is the next DtAux row to complete. It advances only when an ICMS group is stored, so
        ' it counts the items that already have both nItem and ICMS.
        Dim XX As Integer
        ' One byte buffer serves both images. It first takes the barcode JPEG and is then
        ' reassigned to the logo JPEG. Reassignment points the variable at a new array, so the row
        ' written earlier keeps the array it was given.
        Dim Array() As Byte
        Dim CNPJEmit, Immg, ModFrete As String
        Dim ANoNf, DataEmi, VersaoNfe, emailcliente, indPag, tpAmb, tpNF As String
        ' Both PictureBoxes only hold an Image here and are never placed on a form in this method.
        ' Their Size does not change the bytes that converteimagem produces from the Image.
        Dim Logomarca As System.Windows.Forms.PictureBox
        Dim LogoEmitente As System.Windows.Forms.PictureBox
        Dim DtEvento As DataTable
        ' Slots 0 to 55. A slot only holds a reference while its field is written, which is why
        ' some slots are reused.
        Dim TextObj(55) As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim xml = ""
        ' Decimo is scratch text reused for each formatted numeric column of the current product.
        ' qCom and vUnCom hold the comma-swapped source text before it is converted to Double.
        Dim Decimo, qCom, vUnCom As String

        ' The file is read once into a string, and every query in this method runs on that text.
        ' CaminhoXml itself is used again only for frmDanfe, the PDF name and the backup copies.
        xml = clsFuncoes.LerArquivo(CaminhoXml, True)
        If xml = "" Then Return False
        ' InfNfe ends up holding the access key digits. They feed the grouped txtChave text, the
        ' barcode and frmDanfe.strNumNf.
        Dim InfNfe As String = ""
        ' NomeArquivo is placed in front of every query path below, so all paths switch together
        ' between the wrapped form and the bare NFe form.
        Dim NomeArquivo As String = "/nfeProc"
        ' Authorised files wrap NFe in nfeProc; without the wrapper, paths start at NFe. Contains
        ' is a plain text search, so the word appearing anywhere in the file selects the wrapped
        ' paths.
        If Not xml.Contains("nfeProc") Then NomeArquivo = ""
        ' In the schema text each column is a name, an SQL-style type and an optional quoted path.
        ' '@Id' and '@versao' take attributes of infNFe itself. The table is overwritten right
        ' after the version is read.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe", "Id Varchar(50) '@Id', versao Varchar(5) '@versao'", "")
        ' Id is "NFe" followed by the access key. Removing the prefix leaves the digits used for
        ' the barcode and the grouped key.
        InfNfe = (DtEvento.Rows(0)("Id").ToString.Replace("NFe", ""))
        ' versao decides which date elements the ide query asks for. It also decides how the
        ' protocol receipt time is read near the end.
        VersaoNfe = DtEvento.Rows(0)("versao").ToString

        ' A missing versao is treated as the 2.00 layout, with dEmi, dSaiEnt and hSaiEnt. Every
        ' other value is read with dhEmi and dhSaiEnt, which carry time and offset.
        If VersaoNfe = "" Then VersaoNfe = "2.00"
        ' Both branches request hSaiEnt, but only the 2.00 branch reads it back. The other branch
        ' takes the exit time from dhSaiEnt.
        If VersaoNfe = "2.00" Then
            DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/ide", "nNF varchar(20), serie Varchar(10), dEmi Varchar(30), dSaiEnt Varchar(30), hSaiEnt Varchar(10), natOp Varchar(50), indPag varchar(1), tpAmb varchar(1), tpNF varchar(1)", "")
        Else
            DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/ide", "nNF varchar(20), serie Varchar(10), dhEmi Varchar(30), dhSaiEnt Varchar(30), hSaiEnt Varchar(10), natOp Varchar(50), indPag varchar(1), tpAmb varchar(1), tpNF varchar(1)", "")
        End If
        ' indPag is kept until the instalment block near the end, where "0" prints A VISTA instead
        ' of listing the dup rows.
        indPag = DtEvento.Rows(0)("indPag").ToString 'Forma de Pagamento (0-pagamento à vista; 1-pagamento à prazo; 2-outros)
        ' tpAmb is used only in the header suppression test just below.
        tpAmb = DtEvento.Rows(0)("tpAmb").ToString
        ' Pads the number to six digits: 123 becomes "000123", and longer numbers keep all their
        ' digits. CInt throws on an empty or non-numeric nNF.
        ANoNf = Format(CInt(DtEvento.Rows(0)("nNF").ToString), "000000")

        ' tpAmb is text compared with a number, so VB converts it. "1" suppresses
        ' PageHeaderSection1, other digits keep it, and an empty value throws.
        If tpAmb = 1 Then
            ' EnableSuppress hides the whole band when the report renders. Nothing else in this
            ' method changes PageHeaderSection1.
            objReportCrystal.PageHeaderSection1.SectionFormat.EnableSuppress = True
        End If
        ' tpNF is printed as its raw digit in TExt15 at the end of the method, with no label
        ' attached.
        tpNF = DtEvento.Rows(0)("tpNF").ToString 'Tipo de Saida (0-Entrada, 1-Saida)

        ' The number and series are each printed twice, in the 1 and 2 fields, so each pair
        ' receives identical text. Here nNF is converted and padded again instead of reusing
        ' ANoNf, with the same result: 45 prints as "Nº 000045".
        TextObj(0) = objReportCrystal.Section2.ReportObjects("txtNumNF1")
        TextObj(0).Text = "Nº " & Format(CInt(DtEvento.Rows(0)("nNF").ToString), "000000")
        TextObj(1) = objReportCrystal.Section2.ReportObjects("txtSerie1")
        TextObj(1).Text = "SÉRIE: " & DtEvento.Rows(0)("serie").ToString

        TextObj(2) = objReportCrystal.Section2.ReportObjects("txtNumNF2")
        TextObj(2).Text = "Nº " & Format(CInt(DtEvento.Rows(0)("nNF").ToString), "000000")
        TextObj(3) = objReportCrystal.Section2.ReportObjects("txtSerie2")
        TextObj(3).Text = "SÉRIE: " & DtEvento.Rows(0)("serie").ToString

        TextObj(4) = objReportCrystal.Section2.ReportObjects("txtNatOp") 'Cfop Descrição
        TextObj(4).Text = DtEvento.Rows(0)("NatOp").ToString

        ' txtDataEmissao is fetched before the version branch because both branches write it. The
        ' exit date and time fields are fetched only inside their empty checks, so an absent exit
        ' date leaves both with the layout's own text.
        TextObj(5) = objReportCrystal.Section2.ReportObjects("txtDataEmissao")

        If VersaoNfe <> "2.00" Then
            ' Only the first 10 characters, the yyyy-MM-dd part, are converted; time and offset
            ' are dropped.
            Dim DataEmi0 As Date = (DtEvento.Rows(0)("dhEmi").ToString).Substring(0, 10)
            TextObj(5).Text = Format(DataEmi0, "dd/MM/yyyy")
            DataEmi = Format(DataEmi0, "dd/MM/yyyy")
            If DtEvento.Rows(0)("dhSaiEnt").ToString <> "" Then
                ' Turns "yyyy-MM-ddTHH:mm:ss-03:00" into "yyyy-MM-dd HH:mm:ss" so it converts to
                ' Date. Only the -02:00, -03:00 and -04:00 offsets are removed, and the clock time
                ' is shown as written, not shifted between zones.
                Dim DataSaida As String = DtEvento.Rows(0)("dhSaiEnt").ToString.Replace("T", " ").Replace("-03:00", "").Replace("-02:00", "").Replace("-04:00", "")
                ' The implicit String-to-Date conversion throws InvalidCastException when the
                ' stripped text cannot be read as a date.
                Dim DataSaidaEntrada As Date = DataSaida
                TextObj(6) = objReportCrystal.Section2.ReportObjects("txtDataSaiEnt")
                ' One Date value feeds both fields: the date part is formatted as dd/MM/yyyy and
                ' the clock part as HH:mm:ss.
                TextObj(6).Text = Format(DataSaidaEntrada, "dd/MM/yyyy")
                TextObj(7) = objReportCrystal.Section2.ReportObjects("txtHoraSaiEnt")
                TextObj(7).Text = Format(DataSaidaEntrada, "HH:mm:ss")
            End If
        Else
            ' In the 2.00 layout the date has no time part. The column value is converted to Date
            ' by VB's implicit conversion.
            Dim DataEmi0 As Date = DtEvento.Rows(0)("dEmi")
            TextObj(5).Text = Format(DataEmi0, "dd/MM/yyyy")
            ' dSaiEnt is optional, and its absence leaves both exit fields as designed. Like dEmi,
            ' it is converted implicitly, so a value VB cannot read as a date throws.
            If DtEvento.Rows(0)("dSaiEnt").ToString <> "" Then
                TextObj(6) = objReportCrystal.Section2.ReportObjects("txtDataSaiEnt")
                Dim DataSaida As Date = DtEvento.Rows(0)("dSaiEnt")
                TextObj(6).Text = Format(DataSaida, "dd/MM/yyyy")
                TextObj(7) = objReportCrystal.Section2.ReportObjects("txtHoraSaiEnt")
                ' The 2.00 layout keeps the time separately in hSaiEnt, shown as written.
                TextObj(7).Text = DtEvento.Rows(0)("hSaiEnt").ToString
            End If
        End If
        ' The query is anchored at enderEmit, and the '../' paths lift xFant, CNPJ, xNome and IE
        ' from emit into the same row. One row therefore carries both the name data and the
        ' address.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/emit/enderEmit", "xFant varchar(100) '../xFant', CNPJ varchar(20) '../CNPJ' , xNome Varchar(100) '../xNome', IE varchar(20) '../IE', nro Varchar(10), xLgr varchar(100), xBairro varchar(80), xMun varchar(80), UF varchar(2), CEP varchar(9), fone varchar(20)", "")

        TextObj(8) = objReportCrystal.Section2.ReportObjects("txtRazaoEmitente")
        ' xNome goes to txtRazaoEmitente here and is used again below in the receipt sentence of
        ' txtREcebemos.
        TextObj(8).Text = DtEvento.Rows(0)("xNome").ToString

        TextObj(9) = objReportCrystal.Section2.ReportObjects("txtFantasiaEmitente")
        TextObj(9).Text = DtEvento.Rows(0)("xFant").ToString

        Dim Telefone = ""
        ' The FONE label is added only when a phone exists.
        If DtEvento.Rows(0)("fone").ToString <> "" Then Telefone = " FONE: " & clsFuncoes.AddPonto(DtEvento.Rows(0)("fone").ToString, "Telefone")
        ' The address is one string: street, number, district, city, state, the formatted CEP and
        ' the optional phone. The separators are always written, so an empty nro still leaves ", "
        ' directly followed by " - ".
        Dim EnderecoEmitente = DtEvento.Rows(0)("xLgr").ToString & ", " & DtEvento.Rows(0)("nro").ToString & " - " & DtEvento.Rows(0)("xBairro").ToString & " " & DtEvento.Rows(0)("xMun").ToString & " - " & DtEvento.Rows(0)("UF").ToString & " CEP: " & clsFuncoes.AddPonto(DtEvento.Rows(0)("CEP").ToString, "CEP") & Telefone
        TextObj(10) = objReportCrystal.Section2.ReportObjects("txtEnderecoEmitente")
        TextObj(10).Text = EnderecoEmitente

        ' Holds the issuer's formatted CNPJ, later handed to frmDanfe.strCNPJ.
        CNPJEmit = clsFuncoes.AddPonto(DtEvento.Rows(0)("CNPJ").ToString, "J")

        TextObj(11) = objReportCrystal.Section2.ReportObjects("txtCNPJEmitente")
        ' The text comes from the same AddPonto call, with the same input, as CNPJEmit above.
        TextObj(11).Text = clsFuncoes.AddPonto(DtEvento.Rows(0)("CNPJ").ToString, "J")

        TextObj(12) = objReportCrystal.Section2.ReportObjects("txtIEEmitente")
        TextObj(12).Text = DtEvento.Rows(0)("IE").ToString
        TextObj(13) = objReportCrystal.Section2.ReportObjects("txtREcebemos")
        ' The receipt stub sentence places the issuer's legal name between fixed Portuguese text.
        TextObj(13).Text = "RECEBEMOS DE " & DtEvento.Rows(0)("xNome").ToString & " OS PRODUTOS CONSTANTES NA NOTA FISCAL INDICADA AO LADO"

        ' The query is anchored at enderDest, with '../' paths for CPF, CNPJ, xNome, IE and email.
        ' Both CPF and CNPJ are requested because the recipient carries one of them; the empty one
        ' is tested below.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/dest/enderDest", "CPF varchar(20) '../CPF', CNPJ varchar(20) '../CNPJ' , xNome Varchar(100) '../xNome', IE varchar(20) '../IE', nro Varchar(10), xLgr varchar(100), xBairro varchar(80), xMun varchar(80), UF varchar(2), CEP varchar(9), fone varchar(20), email varchar(80) '../email', xCpl varchar(60)", "")

        TextObj(14) = objReportCrystal.Section2.ReportObjects("txtRazaoDest")
        TextObj(14).Text = DtEvento.Rows(0)("xNome").ToString
        ' DocDest starts as the raw CPF text, but both branches below replace it with a formatted
        ' value.
        Dim DocDest = DtEvento.Rows(0)("CPF").ToString

        ' A CPF, when present, is formatted as a person's document. Otherwise the CNPJ is
        ' formatted as a company's.
        If DtEvento.Rows(0)("CPF").ToString = "" Then
            DocDest = clsFuncoes.AddPonto(DtEvento.Rows(0)("CNPJ").ToString, "J")
        Else
            DocDest = clsFuncoes.AddPonto(DtEvento.Rows(0)("CPF").ToString, "F")
        End If
        TextObj(15) = objReportCrystal.Section2.ReportObjects("txtCNPJDest")
        TextObj(15).Text = DocDest
        Dim ComplEnderDestinatario As String = ""
        ' The complement and its " - " separator appear only when xCpl is present.
        If DtEvento.Rows(0)("xCpl").ToString <> "" Then ComplEnderDestinatario = " - " & DtEvento.Rows(0)("xCpl").ToString
        ' The recipient's street line holds only street, number and the optional complement.
        ' District, city, CEP and state go to fields of their own, unlike the issuer's single
        ' address field.
        Dim EnderecoDest = DtEvento.Rows(0)("xLgr").ToString & ", " & DtEvento.Rows(0)("nro").ToString & ComplEnderDestinatario
        TextObj(16) = objReportCrystal.Section2.ReportObjects("txtEnderecoDest")
        TextObj(16).Text = EnderecoDest
        TextObj(17) = objReportCrystal.Section2.ReportObjects("txtBairroDest")
        TextObj(17).Text = DtEvento.Rows(0)("xBairro").ToString
        TextObj(18) = objReportCrystal.Section2.ReportObjects("txtCidadeDest")
        TextObj(18).Text = DtEvento.Rows(0)("xMun").ToString
        TextObj(19) = objReportCrystal.Section2.ReportObjects("txtCepDest")
        ' In the recipient block only the CEP goes through AddPonto. The phone in txtTelefoneDest
        ' is copied as written, unlike the issuer's phone.
        TextObj(19).Text = clsFuncoes.AddPonto(DtEvento.Rows(0)("CEP").ToString, "CEP")
        TextObj(20) = objReportCrystal.Section2.ReportObjects("txtUFDest")
        TextObj(20).Text = DtEvento.Rows(0)("UF").ToString
        TextObj(21) = objReportCrystal.Section2.ReportObjects("txtTelefoneDest")
        TextObj(21).Text = DtEvento.Rows(0)("fone").ToString
        TextObj(22) = objReportCrystal.Section2.ReportObjects("txtIEDest")
        TextObj(22).Text = DtEvento.Rows(0)("IE").ToString
        ' The recipient's e-mail is not printed. It is handed to frmDanfe.strEmailCliente just
        ' before the form is shown.
        emailcliente = DtEvento.Rows(0)("email").ToString

        ' One ICMSTot row holds the document totals. Every value is requested as text, so it is
        ' printed exactly as stored apart from the decimal separator.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/total/ICMSTot", "vBC varchar(18), vICMS Varchar(18), vBCST varchar(18), vST varchar(18), vProd Varchar(18), vFrete Varchar(18), vSeg varchar(18), vDesc varchar(18), vIPI varchar(18), vOutro varchar(18), vNF varchar(18), vTotTrib varchar(18)", "")

        ' Slot 22 is reused; txtIEDest already holds its text.
        TextObj(22) = objReportCrystal.Section2.ReportObjects("txtBCICMS")
        ' Totals are copied as text with only the decimal point swapped, with no rounding or
        ' grouping. Example: "1234.50" becomes "1234,50".
        TextObj(22).Text = DtEvento.Rows(0)("vBC").ToString.Replace(".", ",")
        TextObj(23) = objReportCrystal.Section2.ReportObjects("txtValIcms")
        TextObj(23).Text = DtEvento.Rows(0)("vICMS").ToString.Replace(".", ",")
        TextObj(24) = objReportCrystal.Section2.ReportObjects("txtBCIcmsST")
        TextObj(24).Text = DtEvento.Rows(0)("vBCST").ToString.Replace(".", ",")
        TextObj(25) = objReportCrystal.Section2.ReportObjects("txtValIcmsST")
        TextObj(25).Text = DtEvento.Rows(0)("vST").ToString.Replace(".", ",")
        TextObj(26) = objReportCrystal.Section2.ReportObjects("txtValProd")
        TextObj(26).Text = DtEvento.Rows(0)("vProd").ToString.Replace(".", ",")
        TextObj(27) = objReportCrystal.Section2.ReportObjects("txtValFrete")
        TextObj(27).Text = DtEvento.Rows(0)("vFrete").ToString.Replace(".", ",")
        TextObj(28) = objReportCrystal.Section2.ReportObjects("txtValSeguro")
        TextObj(28).Text = DtEvento.Rows(0)("vSeg").ToString.Replace(".", ",")
        TextObj(29) = objReportCrystal.Section2.ReportObjects("txtDesconto")
        TextObj(29).Text = DtEvento.Rows(0)("vDesc").ToString.Replace(".", ",")
        TextObj(30) = objReportCrystal.Section2.ReportObjects("txtOutraDesp")
        TextObj(30).Text = DtEvento.Rows(0)("vOutro").ToString.Replace(".", ",")
        TextObj(31) = objReportCrystal.Section2.ReportObjects("txtValIPI")
        TextObj(31).Text = DtEvento.Rows(0)("vIPI").ToString.Replace(".", ",")
        TextObj(32) = objReportCrystal.Section2.ReportObjects("txtValAprox")
        ' Whatever text vTotTrib holds is shown, and no default is substituted. The per-item
        ' approximate tax below falls back to 0,00 instead.
        TextObj(32).Text = DtEvento.Rows(0)("vTotTrib").ToString.Replace(".", ",")
        TextObj(33) = objReportCrystal.Section2.ReportObjects("txtValNF")
        TextObj(33).Text = DtEvento.Rows(0)("vNF").ToString.Replace(".", ",")

        ' modFrete is read on its own first because it decides whether the transporter, vehicle
        ' and volume queries run at all.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/transp", "modFrete varchar(2)", "")
        ModFrete = DtEvento.Rows(0)("modFrete").ToString '0 - Emitente 1 – Destinatário 2 – Terceiros 9 - Sem Frete

        ' Transporter, vehicle and volume data are read only when modFrete is not 9. Any value
        ' other than 0, 2 and 9 is labelled Dest/Rem.
        If ModFrete <> "9" Then
            ' When transporta is absent the query returns no row, and the Count test below checks
            ' for that. The freight label is still written first, so it appears even without a
            ' transporter.
            DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/transp/transporta", "CNPJ Varchar(20), xNome varchar(100), IE varchar(20), xEnder Varchar(100), xMun Varchar(80), UF varchar(18)", "")
            ' txtFrete is fetched once for all three labels below. The text is always the raw code
            ' followed by its label, for example "0 - Emitente".
            TextObj(34) = objReportCrystal.Section2.ReportObjects("txtFrete")

            If ModFrete = "0" Then
                TextObj(34).Text = ModFrete & " - Emitente"
            ElseIf ModFrete = "2" Then
                TextObj(34).Text = ModFrete & " - Terceiros"
            Else
                TextObj(34).Text = ModFrete & " - Dest/Rem"
            End If

            ' transporta is optional, and the vehicle is read only when a transporter row exists.
            If DtEvento.Rows.Count > 0 Then
                TextObj(35) = objReportCrystal.Section2.ReportObjects("txtRazaoTransp")
                ' Transporter fields are copied as written. The CNPJ here does not go through
                ' AddPonto, unlike the issuer and recipient CNPJs.
                TextObj(35).Text = DtEvento.Rows(0)("xNome").ToString
                TextObj(36) = objReportCrystal.Section2.ReportObjects("txtCNPJTransp")
                TextObj(36).Text = DtEvento.Rows(0)("CNPJ").ToString
                TextObj(37) = objReportCrystal.Section2.ReportObjects("txtEnderecoTransp")
                TextObj(37).Text = DtEvento.Rows(0)("xEnder").ToString
                TextObj(38) = objReportCrystal.Section2.ReportObjects("txtCidadeTransp")
                TextObj(38).Text = DtEvento.Rows(0)("xMun").ToString
                TextObj(39) = objReportCrystal.Section2.ReportObjects("txtUFTransp")
                TextObj(39).Text = DtEvento.Rows(0)("UF").ToString
                TextObj(40) = objReportCrystal.Section2.ReportObjects("txtIETransp")
                TextObj(40).Text = DtEvento.Rows(0)("IE").ToString

                DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/transp/veicTransp", "placa varchar(7), UF Varchar(2), RNTC varchar(100)", "")

                If DtEvento.Rows.Count > 0 Then
                    TextObj(41) = objReportCrystal.Section2.ReportObjects("txtPlaca")
                    TextObj(41).Text = DtEvento.Rows(0)("placa").ToString
                    TextObj(42) = objReportCrystal.Section2.ReportObjects("txtUFVeiculo")
                    TextObj(42).Text = DtEvento.Rows(0)("UF").ToString
                    TextObj(43) = objReportCrystal.Section2.ReportObjects("txtCodigoANTT")
                    TextObj(43).Text = DtEvento.Rows(0)("RNTC").ToString
                End If
            End If
            ' Only the first vol row is shown.
            DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/transp/vol", "qVol varchar(18), esp Varchar(100), marca varchar(100), nVol varchar(100),pesoL varchar(18), pesoB varchar(18)", "")
            ' vol is read even when there is no transporter row. Quantity, weights and marks are
            ' copied without the decimal-point swap used for the totals.
            If DtEvento.Rows.Count > 0 Then

                TextObj(44) = objReportCrystal.Section2.ReportObjects("txtQtdVol")
                TextObj(44).Text = DtEvento.Rows(0)("qVol").ToString
                TextObj(45) = objReportCrystal.Section2.ReportObjects("txtEspVol")
                TextObj(45).Text = DtEvento.Rows(0)("esp").ToString
                TextObj(46) = objReportCrystal.Section2.ReportObjects("txtMarcaVol")
                TextObj(46).Text = DtEvento.Rows(0)("marca").ToString
                TextObj(47) = objReportCrystal.Section2.ReportObjects("txtNumVol")
                TextObj(47).Text = DtEvento.Rows(0)("nVol").ToString
                TextObj(48) = objReportCrystal.Section2.ReportObjects("txtPesoLiq")
                TextObj(48).Text = DtEvento.Rows(0)("pesoL").ToString
                TextObj(49) = objReportCrystal.Section2.ReportObjects("txtPesoBruto")
                TextObj(49).Text = DtEvento.Rows(0)("pesoB").ToString
            End If
        Else
            ' With modFrete 9 the transporter, vehicle and volume fields are not touched, so they
            ' keep the layout's design text.
            TextObj(34) = objReportCrystal.Section2.ReportObjects("txtFrete")
            TextObj(34).Text = ModFrete & " - Sem Frete"
        End If

        ' Any indPag other than "0", including empty, takes the instalment path. With no dup
        ' element, all instalment fields stay blank.
        If indPag = "0" Then
            ' Slot 50 is used only for this text. In the other branch the instalment lines go
            ' through slots 0 to 11.
            TextObj(50) = objReportCrystal.Section2.ReportObjects("txtParcela1")
            TextObj(50).Text = "A VISTA"
        Else
            ' Every dup row under cobr is returned, and the lines fill txtParcela1 upward in the
            ' order the table holds them.
            DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/cobr/dup", "nDup varchar(20), dVenc Varchar(20), vDup varchar(18)", "")
            Dim TextObjItens(DtEvento.Rows.Count - 1) As CrystalDecisions.CrystalReports.Engine.TextObject
            ' At most 12 instalments are shown (i from 0 to 11), in txtParcela1 to txtParcela12.
            ' Further dup rows are ignored.
            For i = 0 To DtEvento.Rows.Count - 1
                If i > 11 Then Exit For
                ' TextObj slots 0 to 11 are reused as scratch. The fields filled earlier keep
                ' their text, because only the array reference is replaced.
                TextObj(i) = objReportCrystal.Section2.ReportObjects("txtParcela" & i + 1)
                Dim Numero = DtEvento.Rows(i)("nDup").ToString
                ' CDate reads the due date using VB's text-to-date rules. A missing dVenc cannot
                ' be converted and throws InvalidCastException.
                Dim Data = Format(CDate(DtEvento.Rows(i)("dVenc")), "dd/MM/yyyy")
                Dim Valor = DtEvento.Rows(i)("vDup").ToString.Replace(".", ",")
                ' Each instalment becomes one line of text: number, value and date. Each part goes
                ' through clsFuncoes.Dir with widths 17, 10 and 15, and the parts are joined with
                ' no extra separator.
                TextObj(i).Text = clsFuncoes.Dir(Numero, 17) & clsFuncoes.Dir(Valor, 10) & clsFuncoes.Dir(Data, 15)
            Next
        End If

        ' For 2.00 the receipt time is read as smalldatetime and printed in Date's default text
        ' form. Other versions print date and time in fixed formats.
        If VersaoNfe <> "2.00" Then
            'Protocolo de Autorização
            DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/protNFe/infProt", "dhRecbto varchar(30), nProt varchar (20)", "")
            ' In this branch the receipt time is requested as text, so T and the offsets can be
            ' removed before conversion.
            TextObj(51) = objReportCrystal.Section2.ReportObjects("txtProtocolo")
            ' Strips T and the three known offsets so the receipt time converts to Date and prints
            ' as written.
            Dim dataaut = DtEvento.Rows(0)("dhRecbto").ToString.Replace("T", " ").Replace("-03:00", "").Replace("-02:00", "").Replace("-04:00", "")
            ' This is an implicit conversion again, so an empty or unreadable dhRecbto throws
            ' InvalidCastException.
            Dim DataAutoriza As Date = dataaut
            ' The protocol field reads as the protocol number, a space, the date, a space and the
            ' time.
            TextObj(51).Text = DtEvento.Rows(0)("nProt").ToString & " " & Format(DataAutoriza, "dd/MM/yyyy") & " " & Format(DataAutoriza, "HH:mm:ss")
        Else
            'Protocolo de Autorização
            DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/protNFe/infProt", "dhRecbto smalldatetime, nProt varchar (20)", "")
            TextObj(51) = objReportCrystal.Section2.ReportObjects("txtProtocolo")
            TextObj(51).Text = DtEvento.Rows(0)("nProt").ToString & " " & DtEvento.Rows(0)("dhRecbto")
        End If


        ' Chave collects the grouped key. The counter i is changed inside the loop body, which VB
        ' allows for a For counter and which the step of four depends on.
        Dim Chave As String = ""

        ' Splits the access key into blocks of four separated by spaces. The For adds 1 and the
        ' body adds 3, so i takes the values 0, 4, 8 and so on. Example: "12345678" becomes "1234
        ' 5678", and a 44-digit key gives 11 blocks. Substring(i, 4) throws when the length is not
        ' a multiple of four. An empty key leaves Chave empty.
        For i = 0 To InfNfe.Length - 1
            Dim ResultChave As String = InfNfe.Substring(i, 4)
            If i = 0 Then
                Chave = Chave & ResultChave
            Else
                Chave = Chave & " " & ResultChave
            End If
            i = i + 3
        Next

        ' txtChave shows the grouped form, while the barcode below encodes the ungrouped InfNfe
        ' digits.
        TextObj(52) = objReportCrystal.Section2.ReportObjects("txtChave")
        TextObj(52).Text = Chave

        'Dados do Produto
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/det/prod", "nItem varchar(3) '../@nItem',cProd varchar(10), cEAN varchar(15), xProd varchar(100), NCM varchar(10), CFOP varchar(5), uCom varchar(10),qCom varchar(18), vUnCom varchar(18), vProd varchar(18), vTotTrib varchar(18)", "")

        ' DtEvento now holds one row per prod element. Each row carries its det's nItem through
        ' the '../@nItem' path, and that nItem links the product to its tax rows below.
        DtProd = New DataTable

        ' With an empty schema the det subtree comes back as node rows. The loop below reads their
        ' Localname and Text columns. It assumes the row after an nItem row holds its value and
        ' the row after an ICMS row is the group element.
        DtDet = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/det", "", "")

        XX = 0

        ' DtAux maps each item number to the element name of its ICMS group, so the per-item tax
        ' query can name the right group in its path.
        DtAux = New DataTable
        DtAux.Columns.Add(New DataColumn("nItem", GetType(String)))
        DtAux.Columns.Add(New DataColumn("ICMS", GetType(String)))
        DtAux.Columns.Add(New DataColumn("Logo", GetType(Object)))

        ' Columns are added by name only, so every column is String. The names must match the
        ' layout's ItensNfe fields. CSTICMS, ICMS and the IPI columns are filled from tax data,
        ' and the rest from prod.
        DtProd.Columns.Add("CodInterno")
        DtProd.Columns.Add("Produto")
        DtProd.Columns.Add("CodBarra")
        DtProd.Columns.Add("NCM")
        DtProd.Columns.Add("CSTICMS")
        DtProd.Columns.Add("CFOP")
        DtProd.Columns.Add("uCom")
        DtProd.Columns.Add("qCom")
        DtProd.Columns.Add("vUnCom")
        DtProd.Columns.Add("vProd")
        DtProd.Columns.Add("ValAprox")
        DtProd.Columns.Add("VBCICMS")
        DtProd.Columns.Add("ValICMS")
        DtProd.Columns.Add("ValIPI")
        DtProd.Columns.Add("ICMS")
        DtProd.Columns.Add("PerIPI")

        ' A single pass over the det node rows fills DtAux. For each item nItem must come before
        ' ICMS, because the ICMS step writes into the row the nItem step added.
        For I = 0 To DtDet.Rows.Count - 1
            If I > DtDet.Rows.Count Then Exit For
            If DtDet.Rows(I)("Localname").ToString = "nItem" Then
                ' Changing the For variable here makes the next pass skip the row just consumed as
                ' the value.
                I += 1
                ' A new DtAux row is added for each nItem attribute. XX keeps pointing at it until
                ' the ICMS step advances XX.
                DtAux.Rows.Add()
                DtAux.Rows(XX)("nItem") = DtDet.Rows(I)("Text").ToString
            End If
            If DtDet.Rows(I)("Localname").ToString = "ICMS" Then
                I += 1
                ' The group name comes from the Localname of the row after ICMS, which is the name
                ' of the child group element, not its text.
                DtAux.Rows(XX)("ICMS") = DtDet.Rows(I)("Localname").ToString
                ' XX advances only after the ICMS group is stored, so DtAux.Rows(XX) still points
                ' at the row added for this item's nItem.
                XX += 1
            End If
        Next

        ' P indexes both the prod rows and the DtProd rows. They stay aligned because exactly one
        ' DtProd row is added on each pass.
        For P = 0 To DtEvento.Rows.Count - 1
            'nItem
            Immg = DtEvento.Rows(P)("nItem").ToString

            'ICMS
            Dim resultadoDtCst As DataRow() = DtAux.Select("nItem =" & "'" & Immg & "'")
            ' Every product's nItem must have a DtAux row. With no match the array is empty and
            ' resultadoDtCst(0) throws.
            Dim Imm = resultadoDtCst(0)("ICMS").ToString

            ' Queries only the det elements whose ICMS group has this name. Several items can
            ' share a group, so the Select below narrows the rows to the current nItem, which is
            ' read three levels up.
            DtDet = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/det/imposto/ICMS/" & Imm & "", "nItem Varchar(5) '../../../@nItem', vTotTrib varchar(18) '../../vTotTrib', CST varchar(5), CSOSN varchar(5), pICMS varchar(10), vBC varchar(10), vICMS varchar(10), orig varchar(2)", "")

            ' Cria filtro para buscar CST
            Dim resultadoDtTot As DataRow() = DtDet.Select("nItem =" & "'" & Immg & "'")
            ' resultadoDtTot(0) throws when the group query has no row for this nItem. orig is the
            ' origin digit that prefixes the CST or CSOSN.
            Dim origemM = resultadoDtTot(0)("orig").ToString
            Dim CSTDtProdM As String
            ' An item carries either CST or CSOSN, and either one is prefixed with the origin
            ' digit. Example: orig "0" with CST "00" gives "000"; orig "0" with CSOSN "102" gives
            ' "0102".
            If resultadoDtTot(0)("CST").ToString <> "" Then
                CSTDtProdM = origemM & resultadoDtTot(0)("CST").ToString
            Else
                CSTDtProdM = origemM & resultadoDtTot(0)("CSOSN").ToString
            End If

            ' Rows.Add() with no values appends a blank row. It is row P because rows are added
            ' only here, once per product.
            DtProd.Rows.Add()

            ' Codes and descriptions are copied as text, with no formatting.
            DtProd.Rows(P)("CodInterno") = DtEvento.Rows(P)("cProd").ToString
            DtProd.Rows(P)("Produto") = DtEvento.Rows(P)("xProd").ToString
            DtProd.Rows(P)("CodBarra") = DtEvento.Rows(P)("cEAN").ToString
            DtProd.Rows(P)("NCM") = DtEvento.Rows(P)("NCM").ToString

            'CST
            DtProd.Rows(P)("CSTICMS") = CSTDtProdM

            DtProd.Rows(P)("CFOP") = DtEvento.Rows(P)("CFOP").ToString
            DtProd.Rows(P)("uCom") = DtEvento.Rows(P)("uCom").ToString
            'qCom
            qCom = DtEvento.Rows(P)("qCom").ToString.Replace(".", ",")
            ' The XML uses a dot as decimal separator. It is swapped for a comma, and the implicit
            ' String-to-Double conversion then follows the current culture. The value is therefore
            ' read as written only where that culture's decimal separator is a comma. Example:
            ' "2.5" becomes "2,5", then 2.5, shown as "2,5000".
            Dim qaredond As Double = (qCom)
            ' The "0.0000" format rounds to four places and pads with zeros. Under a comma
            ' culture, 3 becomes "3,0000" and 1.23456 becomes "1,2346".
            Decimo = qaredond.ToString("0.0000")
            DtProd.Rows(P)("qCom") = Decimo
            'vUnCom
            vUnCom = DtEvento.Rows(P)("vUnCom").ToString.Replace(".", ",")
            ' The unit price takes the same text-to-Double route and the same four-decimal format
            ' as the quantity.
            Dim vUnComred As Double = (vUnCom)
            Decimo = vUnComred.ToString("0.0000")
            DtProd.Rows(P)("vUnCom") = Decimo
            'vProd
            Dim vProd As String = DtEvento.Rows(P)("vProd").ToString.Replace(".", ",")
            ' This is an implicit String-to-Double conversion, so an empty vProd cannot be
            ' converted and throws.
            Dim vProdred As Double = vProd
            ' Quantity and unit price keep four decimals; the line total keeps two and is rounded
            ' by the format. Example: 10.456 shows as "10,46".
            Decimo = vProdred.ToString("0.00")
            DtProd.Rows(P)("vProd") = Decimo
            'vTotTrib
            Dim ValAprox As Double = 0
            ' vTotTrib is optional per item. When it is absent the approximate tax shows as "0,00"
            ' instead of blank.
            If resultadoDtTot(0)("vTotTrib").ToString <> "" Then ValAprox = resultadoDtTot(0)("vTotTrib").ToString.Replace(".", ",")
            ' Example: a vTotTrib of "12.3" becomes "12,3", then 12.3, then "12,30".
            Decimo = ValAprox.ToString("0.00")
            DtProd.Rows(P)("ValAprox") = Decimo

            'vBC
            DtProd.Rows(P)("VBCICMS") = resultadoDtTot(0)("vBC").ToString.Replace(".", ",")
            'vICMS
            DtProd.Rows(P)("ValICMS") = resultadoDtTot(0)("vICMS").ToString.Replace(".", ",")
            'pICMS
            DtProd.Rows(P)("ICMS") = resultadoDtTot(0)("pICMS").ToString.Replace(".", ",")

            ' vIPI
            Dim contador As Integer
            ' IPI is matched by position: the P-th prod row is assumed to have nItem P + 1. Items
            ' without an IPITrib group leave ValIPI and PerIPI empty.
            contador = P + 1
            ' The fourth argument appends a where filter, so only the IPITrib row of item P + 1
            ' comes back. The path '../../../@nItem' climbs from IPITrib to the det attribute.
            DtDet = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/det/imposto/IPI/IPITrib", "nItem Varchar(5) '../../../@nItem', pIPI varchar(10), vIPI varchar(10)", " where nItem = '" & contador & "'")
            ' IPI is optional per item. With no row, both IPI columns stay empty in DtProd.
            If DtDet.Rows.Count > 0 Then
                DtProd.Rows(P)("ValIPI") = DtDet.Rows(0)("vIPI").ToString.Replace(".", ",")
                ' pIPI
                DtProd.Rows(P)("PerIPI") = DtDet.Rows(0)("pIPI").ToString.Replace(".", ",")
            End If

        Next

        ' infAdic is optional. Its two fields are written only when a row comes back; otherwise
        ' both keep the layout's text.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/infAdic", "infAdFisco varchar(Max), infCpl varchar(Max)", "")

        If DtEvento.Rows.Count > 0 Then
            TextObj(53) = objReportCrystal.Section2.ReportObjects("txtFisco")
            TextObj(53).Text = DtEvento.Rows(0)("infAdFisco").ToString
            TextObj(54) = objReportCrystal.Section2.ReportObjects("txtComplementar")
            TextObj(54).Text = DtEvento.Rows(0)("infCpl").ToString

        End If

        ' TExt15 receives the raw tpNF digit rather than a label.
        TextObj(55) = objReportCrystal.Section2.ReportObjects("TExt15")
        TextObj(55).Text = tpNF

        LogoEmitente = New System.Windows.Forms.PictureBox
        ' The box size has no effect on the image. The barcode is encoded at 300 by 150 pixels,
        ' and those pixels are what gets converted to bytes.
        LogoEmitente.Size = New Size(361, 104)
        'Gerar imagem Barcode
        Barcode = New BarcodeLib.Barcode(InfNfe, BarcodeLib.TYPE.CODE128C)
        ' Code 128 C encodes digits in pairs, so the key must be all digits. The image is
        ' requested at 300 by 150 pixels.
        LogoEmitente.Image = Barcode.Encode(BarcodeLib.TYPE.CODE128C, InfNfe, 300, 150)
        'Gerar barcode para datatable
        DtLogo = New DataTable
        ' Crystal binds tables by name. "ItensNfe", "Config" and "Usuario", and the columns
        ' PlanoFundo and Logo, must match the report's field definitions.
        DtLogo.Columns.Add(New DataColumn("PlanoFundo", GetType(Byte())))
        ' The barcode table has exactly one row and one byte-array column. The report reads the
        ' image from PlanoFundo in the table named Usuario.
        DtLogo.Rows.Add()
        Array = converteimagem(LogoEmitente.Image)
        DtLogo.Rows(0)("PlanoFundo") = Array
        ' strCaminho(0) holds the source XML path. strCaminho(1) receives the PDF path only on the
        ' export branch.
        frmDanfe.strCaminho(0) = CaminhoXml
        ' DtItens stays an empty table with no columns when no logo image is found.
        DtItens = New DataTable
        Logomarca = New System.Windows.Forms.PictureBox
        ' The logo source depends on parLogo. True takes the in-memory LogoTipo when logo.jpg
        ' exists; False loads logovazio.jpg from the same folder.
        Logomarca.Size = New Size(361, 104)

        If parLogo = True Then
            ' logo.jpg only gates the use of LogoTipo; the image itself is not read from disk
            ' here.
            If File.Exists(PastaArquivos & "\logo.jpg") Then
                Logomarca.Image = LogoTipo
            End If
        Else
            If File.Exists(PastaArquivos & "\logovazio.jpg") Then
                ' Image.FromFile keeps logovazio.jpg locked until the image is disposed below.
                Logomarca.Image = Image.FromFile(PastaArquivos & "\logovazio.jpg")
            End If
        End If

        ' Config gets a Logo column and row only when an image exists. Otherwise it goes to the
        ' report as an empty table.
        If Logomarca.Image Is Nothing = False Then
            ' The Logo column is added here rather than up front, so without an image the Config
            ' table has no columns at all.
            DtItens.Columns.Add(New DataColumn("Logo", GetType(Byte())))
            DtItens.Rows.Add()
            ' Bytes are taken before Dispose, so the report keeps its own copy of the image.
            Array = converteimagem(Logomarca.Image)
            DtItens.Rows(0)("Logo") = Array
            Logomarca.Image.Dispose()
        End If

        ' These table names are what the report layout binds to. Renaming any of them leaves its
        ' fields unfilled.
        DtProd.TableName = "ItensNfe"
        DtItens.TableName = "Config"
        DtLogo.TableName = "Usuario"
        ' Objds collects the three tables in one DataSet. SetDataSource hands all of them to the
        ' report at once, after every table is complete.
        Objds = New DataSet
        Objds.Tables.Add(DtProd)
        Objds.Tables.Add(DtItens)
        Objds.Tables.Add(DtLogo)
        objReportCrystal.SetDataSource(Objds)
        frmDanfe.strCaminho(0) = CaminhoXml

        ' Export and backups run only when parLogo is True. With False the report is only shown.
        If parLogo = True Then
            ' Export errors are caught and shown in a message box. Execution then continues to the
            ' backup copies and the viewer either way.
            Try
                ' Both option objects keep their defaults apart from the file name set below.
                Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
                Dim PdfOptions As New CrystalDecisions.Shared.PdfRtfWordFormatOptions

                ' String.Replace is case-sensitive and replaces every occurrence.
                ' "...\Autorizadas\X-procNfe.xml" becomes "...\Notas\X-procNfe.pdf", and any other
                ' "xml" or "Autorizadas" in the path changes too. The target folder must already
                ' exist.
                DiskOpts.DiskFileName = CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf")
                ' ExportOptions sends Export() to a PDF file on disk rather than to the viewer.
                With objReportCrystal.ExportOptions
                    .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                    .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                    .DestinationOptions = DiskOpts
                    .FormatOptions = PdfOptions
                End With

                objReportCrystal.Export()
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
            ' strCaminho(1) is set after the Try, so it is assigned even when Export raised an
            ' error.
            frmDanfe.strCaminho(1) = (CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"))

            ' Backups never overwrite: each copy runs only when its target is absent, and any
            ' error inside is swallowed. The target replaces PastaAutorizadas with PastaBackup. If
            ' CaminhoXml is not under PastaAutorizadas, the XML target equals the source and the
            ' copy is skipped.
            If PastaBackup <> "" Then
                ' All copies share one Try, so the first failure silently skips the copies after
                ' it.
                Try
                    ' The PDF copy takes the Notas file written by the export and places it at the
                    ' backup path, with xml replaced by pdf.
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup).Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace(PastaAutorizadas, PastaBackup)).Replace("xml", "pdf"))

                    ' The XML copy uses CaminhoXml unchanged as its source.
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup)) Then File.Copy(CaminhoXml, CaminhoXml.Replace(PastaAutorizadas, PastaBackup))

                    'Salvando na rede
                    If PastaAutorizadas.Contains("\\") Then
                        ' Contains("\\") looks for two literal backslashes, as in a network path,
                        ' because VB strings have no escape sequences. In that case extra copies
                        ' go to the path with Autorizadas replaced by Backup.
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup").Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace("Autorizadas", "Backup")).Replace("xml", "pdf"))
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup")) Then File.Copy(CaminhoXml, CaminhoXml.Replace("Autorizadas", "Backup"))
                    End If

                Catch ex As Exception
                End Try
            End If

        End If

        ' The viewer needs its ReportSource before the page navigation below can count pages.
        frmDanfe.CrystalReportViewer1.ReportSource = objReportCrystal
        ' Jumping to the last page makes the viewer report the page count. The count is stored
        ' before returning to page 1.
        frmDanfe.CrystalReportViewer1.ShowLastPage()
        Dim NumeroPaginas As Integer = frmDanfe.CrystalReportViewer1.GetCurrentPageNumber()
        ' frmDanfe's page state is written before the form is shown, starting at page 1 of
        ' NumeroPaginas.
        frmDanfe.intPageFinal = NumeroPaginas
        frmDanfe.intPageAtual = 1
        frmDanfe.CrystalReportViewer1.ShowFirstPage()
        ' The labels' Tag holds the prefix text, and the page number is appended to it.
        frmDanfe.lblPaginaAtual.Text = frmDanfe.lblPaginaAtual.Tag & "1"
        frmDanfe.lblTotalPagina.Text = frmDanfe.lblTotalPagina.Tag & NumeroPaginas
        ' BarCheckItem6 is checked in every Gerar method, right before the form's e-mail and key
        ' fields are set.
        frmDanfe.BarCheckItem6.Checked = True
        frmDanfe.strEmailCliente = emailcliente

        ' strNumNf receives the access key taken from the Id, not nNF.
        frmDanfe.strNumNf = InfNfe
        ' strCNPJ receives the formatted issuer CNPJ. strTipo is "NF-e" in every Gerar method,
        ' events and voidings included.
        frmDanfe.strCNPJ = CNPJEmit
        frmDanfe.strTipo = "NF-e"
        ' Show is called on frmDanfe's default instance, so each call refills and shows the same
        ' form.
        frmDanfe.Show()
        ' The True result tells the caller that the report was filled and the form shown.
        Return True
    End Function
    ''' <summary>
    ''' Fills CrystalReport2 from an event file, then from the authorised NF-e named by its key.
    ''' parTipoEvento selects "CCe" or "Cancelamento" texts. Always returns Nothing.
    ''' </summary>
    Public Shared Function GerarEvento(ByVal CaminhoXml As String, ByVal parLogo As Boolean, ByVal parTipoEvento As String) As Object
        Dim Barcode As BarcodeLib.Barcode
        ' CrystalReport2 is the layout shared by events and number voidings. Which sections are
        ' hidden and which fields are written depends on the method that fills it.
        Dim objReportCrystal As CrystalReport2 = New CrystalReport2()
        Dim Objds As DataSet
        Dim DtLogo As DataTable, DtItens As DataTable
        Dim Array() As Byte
        Dim Logomarca As System.Windows.Forms.PictureBox
        Dim LogoEmitente As System.Windows.Forms.PictureBox
        Dim DtEvento As DataTable
        ' The array has slots 0 to 16, and this method writes slots 0 to 15 at most.
        Dim TextObj(16) As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim XJust, xCondUso, xCorrecao, NumeroEvento, NumeroNota, ChaveNfe, dhEvento, NProt As String
        Dim xml As String = ""

        ' The event file is read into xml. The same variable is later overwritten with the
        ' authorised NF-e text, so every event value is taken out first.
        xml = clsFuncoes.LerArquivo(CaminhoXml, True)
        Dim NomeArquivo As String = "/procEventoNFe"
        ' This is the same Contains test as for the NF-e: any occurrence of procEventoNFe keeps
        ' the wrapper in every path.
        If Not xml.Contains("procEventoNFe") Then NomeArquivo = ""
        ' Only the Id attribute is read here. After its prefix is removed, it serves as the event
        ' identifier for txtChave, the barcode and frmDanfe.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/evento/infEvento", "Id Varchar(60) '@Id'", "")

        ' The event Id carries an "ID" prefix. Stripping it leaves the digits used for txtChave
        ' and the barcode.
        ChaveNfe = DtEvento.Rows(0)("Id").ToString.Replace("ID", "")

        ' The detEvento fields of both event kinds are requested in one query. Each case of the
        ' Select below prints only the ones it needs.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/evento/infEvento/detEvento", "xCorrecao varchar(max), xCondUso Varchar(Max), xJust varchar (200)", "")

        xCorrecao = DtEvento.Rows(0)("xCorrecao").ToString
        xCondUso = DtEvento.Rows(0)("xCondUso").ToString
        XJust = DtEvento.Rows(0)("xJust").ToString

        ' The return part supplies the sequence, the NF-e key, the registration time and the
        ' protocol. These come from retEvento rather than from the request.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/retEvento/infEvento", "nSeqEvento varchar(2), chNFe Varchar(50), dhRegEvento varchar(30), nProt Varchar(30)", "")

        NumeroEvento = DtEvento.Rows(0)("nSeqEvento").ToString
        ' NumeroNota is the NF-e access key. It names the authorised file to open and is printed
        ' in txtChaveNfe.
        NumeroNota = DtEvento.Rows(0)("chNFe").ToString
        dhEvento = DtEvento.Rows(0)("dhRegEvento").ToString
        ' Keeps the first 19 characters (yyyy-MM-ddTHH:mm:ss), dropping any offset, and swaps T
        ' for a space so CDate accepts it. A value shorter than 19 characters makes Substring
        ' throw.
        dhEvento = dhEvento.Substring(0, 19).Replace("T", " ")
        dhEvento = Format(CDate(dhEvento), "dd/MM/yyyy HH:mm:ss")
        ' The protocol number is printed as written in txtProtocolo.
        NProt = DtEvento.Rows(0)("nProt").ToString

        'Pegando na pasta autorizada

        Dim caminhoArquivo = PastaAutorizadas & "\" & NumeroNota & "-procNfe.xml"

        ' The authorised file is found by name alone: PastaAutorizadas, a backslash, the key and
        ' -procNfe.xml. Its text replaces the event text in xml.
        xml = clsFuncoes.LerArquivo(caminhoArquivo, True)
        NomeArquivo = "/nfeProc"
        If Not xml.Contains("nfeProc") Then NomeArquivo = ""
        ' nNF and SerieDest default to empty, so when ide is missing the number and series fields
        ' print blank.
        Dim nNF As String = ""
        Dim SerieDest As String = ""
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/ide", "nNF varchar(20), serie Varchar(10)", "")
        If DtEvento.Rows.Count > 0 Then
            ' The number is padded to six digits as on the DANFE, so 45 becomes "000045".
            nNF = Format((CInt(DtEvento.Rows(0)("nNF").ToString)), "000000")
            SerieDest = DtEvento.Rows(0)("serie").ToString
        End If
        Dim NomeEmit As String = ""
        Dim IEEmitente As String = ""
        Dim EnderecoEmitente As String = ""
        Dim cnpj As String = ""
        Dim EmailCliente As String = ""

        ' This is the same enderEmit query as the DANFE's without xFant. It is guarded by Count,
        ' so missing issuer data leaves the fields blank.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/emit/enderEmit", "CNPJ varchar(20) '../CNPJ',xNome Varchar(100) '../xNome', IE varchar(20) '../IE', nro Varchar(10), xLgr varchar(100), xBairro varchar(80), xMun varchar(80), UF varchar(2), CEP varchar(9), fone varchar(20)", "")

        If DtEvento.Rows.Count > 0 Then
            NomeEmit = DtEvento.Rows(0)("xNome").ToString
            IEEmitente = DtEvento.Rows(0)("IE").ToString
            cnpj = DtEvento.Rows(0)("CNPJ").ToString
            Dim Telefone = ""
            If DtEvento.Rows(0)("fone").ToString <> "" Then Telefone = " FONE: " & clsFuncoes.AddPonto(DtEvento.Rows(0)("fone").ToString, "Telefone")
            EnderecoEmitente = DtEvento.Rows(0)("xLgr").ToString & ", " & DtEvento.Rows(0)("nro").ToString & " - " & DtEvento.Rows(0)("xBairro").ToString & " " & DtEvento.Rows(0)("xMun").ToString & " - " & DtEvento.Rows(0)("UF").ToString & " CEP: " & clsFuncoes.AddPonto(DtEvento.Rows(0)("CEP").ToString, "CEP") & Telefone
        End If

        Dim Nome As String = ""

        ' Only the recipient's name and e-mail are needed for the event page.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/dest/enderDest", "xNome Varchar(100) '../xNome', email varchar(80) '../email'", "")
        If DtEvento.Rows.Count > 0 Then
            Nome = DtEvento.Rows(0)("xNome").ToString
            EmailCliente = DtEvento.Rows(0)("email").ToString
        End If

        ' txtChave shows the event identifier, and txtChaveNfe shows the NF-e key it refers to.
        TextObj(0) = objReportCrystal.Section1.ReportObjects("txtChave") 'Chave
        TextObj(0).Text = ChaveNfe
        TextObj(1) = objReportCrystal.Section1.ReportObjects("txtEmissao") 'Dia
        TextObj(1).Text = dhEvento
        TextObj(2) = objReportCrystal.Section1.ReportObjects("txtProtocolo") 'Protocolo
        TextObj(2).Text = NProt
        TextObj(3) = objReportCrystal.Section1.ReportObjects("txtChaveNfe") 'Referente
        TextObj(3).Text = NumeroNota
        TextObj(4) = objReportCrystal.Section1.ReportObjects("txtNumero")
        TextObj(4).Text = nNF
        TextObj(5) = objReportCrystal.Section1.ReportObjects("txtSerie")
        TextObj(5).Text = SerieDest
        TextObj(6) = objReportCrystal.Section1.ReportObjects("txtDestinatario") 'Destinatario
        TextObj(6).Text = Nome
        TextObj(7) = objReportCrystal.Section1.ReportObjects("txtRazaoEmitente") 'Emitente
        TextObj(7).Text = NomeEmit
        TextObj(8) = objReportCrystal.Section1.ReportObjects("txtEnderecoEmitente")
        TextObj(8).Text = EnderecoEmitente
        TextObj(9) = objReportCrystal.Section1.ReportObjects("txtCNPJ") 'CNPJ
        ' cnpj stays raw until here. AddPonto formats it for this field and again for
        ' frmDanfe.strCNPJ.
        TextObj(9).Text = clsFuncoes.AddPonto(cnpj, "J")
        TextObj(10) = objReportCrystal.Section1.ReportObjects("txtIE")
        TextObj(10).Text = IEEmitente
        TextObj(11) = objReportCrystal.Section1.ReportObjects("txtNumSeq")
        ' The sequence number is printed as read, for example "Nº 1", with no padding.
        TextObj(11).Text = "Nº " & NumeroEvento
        ' CCe hides header section 4, and Cancelamento hides sections 1 and 3. Any other
        ' parTipoEvento hides none and leaves title, subtitle and text as designed in the layout.
        Select Case (parTipoEvento)
            Case "CCe"
                ' A CCe fills the subtitle, the correction text, the title and the usage
                ' conditions. Slot 15 is used only in this case.
                objReportCrystal.PageHeaderSection4.SectionFormat.EnableSuppress = True
                TextObj(12) = objReportCrystal.Section1.ReportObjects("txtSubTitulo")
                TextObj(12).Text = "REF.: CONFERÊNCIA DE DOCUMENTO FISCAL E COMUNICAÇÕES DE INCORREÇÕES"
                TextObj(13) = objReportCrystal.Section1.ReportObjects("txtCorrecao")
                TextObj(13).Text = xCorrecao
                TextObj(14) = objReportCrystal.Section1.ReportObjects("txtTitulo")
                TextObj(14).Text = "Carta de Correção Eletrônica"
                TextObj(15) = objReportCrystal.Section1.ReportObjects("txtCondUso")
                TextObj(15).Text = xCondUso
            Case "Cancelamento"
                ' A cancellation fills the subtitle, the justification and the title. txtCorrecao
                ' and txtCondUso are not written on this path.
                objReportCrystal.PageHeaderSection1.SectionFormat.EnableSuppress = True
                objReportCrystal.PageHeaderSection3.SectionFormat.EnableSuppress = True
                TextObj(12) = objReportCrystal.Section1.ReportObjects("txtSubTitulo")
                TextObj(12).Text = "Evento de Cancelamento de Nota Fiscal Eletrônica."
                TextObj(13) = objReportCrystal.Section1.ReportObjects("txtJustificativa")
                TextObj(13).Text = XJust
                TextObj(14) = objReportCrystal.Section1.ReportObjects("txtTitulo")
                TextObj(14).Text = "Cancelamento de NF-e"

        End Select

        LogoEmitente = New System.Windows.Forms.PictureBox
        LogoEmitente.Size = New Size(361, 104)
        'Gerar imagem Barcode
        Barcode = New BarcodeLib.Barcode(ChaveNfe, BarcodeLib.TYPE.CODE128C)
        ' The event barcode is requested 350 pixels wide, wider than the 300 used for the DANFE
        ' and the voiding. Code 128 C needs the identifier to consist of digits.
        LogoEmitente.Image = Barcode.Encode(BarcodeLib.TYPE.CODE128C, ChaveNfe, 350, 150)
        'Gerar barcode para datatable
        DtLogo = New DataTable
        ' This is the same one-row, one-column barcode table as the DANFE's, under the name
        ' Usuario.
        DtLogo.Columns.Add(New DataColumn("PlanoFundo", GetType(Byte())))
        DtLogo.Rows.Add()
        Array = converteimagem(LogoEmitente.Image)
        DtLogo.Rows(0)("PlanoFundo") = Array
        frmDanfe.strCaminho(0) = CaminhoXml
        DtItens = New DataTable
        'Pictures
        Logomarca = New System.Windows.Forms.PictureBox
        Logomarca.Size = New Size(361, 104)
        ' Logo selection and the optional Config column follow the same rules as in GerarDanfe.
        If parLogo = True Then
            If File.Exists(PastaArquivos & "\logo.jpg") Then
                Logomarca.Image = LogoTipo
            End If
        Else
            If File.Exists(PastaArquivos & "\logovazio.jpg") Then
                Logomarca.Image = Image.FromFile(PastaArquivos & "\logovazio.jpg")
            End If
        End If
        If Logomarca.Image Is Nothing = False Then
            DtItens.Columns.Add(New DataColumn("Logo", GetType(Byte())))
            DtItens.Rows.Add()
            Array = converteimagem(Logomarca.Image)
            DtItens.Rows(0)("Logo") = Array
            Logomarca.Image.Dispose()
        End If

        DtItens.TableName = "Config"
        DtLogo.TableName = "Usuario"
        Objds = New DataSet
        ' Only Config and Usuario are supplied to this layout; there is no item table for an
        ' event.
        Objds.Tables.Add(DtItens)
        Objds.Tables.Add(DtLogo)
        objReportCrystal.SetDataSource(Objds)
        frmDanfe.strCaminho(0) = CaminhoXml

        ' Export and backups again depend only on parLogo.
        If parLogo = True Then
            Try
                Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
                Dim PdfOptions As New CrystalDecisions.Shared.PdfRtfWordFormatOptions
                Dim Caminho = (CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"))
                ' The event PDF path is built from CaminhoXml by the same two replacements.
                DiskOpts.DiskFileName = CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf")
                With objReportCrystal.ExportOptions
                    .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                    .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                    .DestinationOptions = DiskOpts
                    .FormatOptions = PdfOptions
                End With

                objReportCrystal.Export()

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
            frmDanfe.strCaminho(1) = (CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"))

            If PastaBackup <> "" Then
                Try
                    'Salvando backup
                    If Not Directory.Exists(PastaBackup) Then Directory.CreateDirectory(PastaBackup)
                    ' PastaBackup is created first when absent, but any subfolder inside the
                    ' target path must already exist for File.Copy to succeed.
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup).Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace(PastaAutorizadas, PastaBackup)).Replace("xml", "pdf"))
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup)) Then File.Copy(CaminhoXml, CaminhoXml.Replace(PastaAutorizadas, PastaBackup))

                    'Salvando na rede
                    If PastaAutorizadas.Contains("\\") Then
                        ' The network copies follow the same rule as in GerarDanfe: each is
                        ' skipped when its target already exists.
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup").Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace("Autorizadas", "Backup")).Replace("xml", "pdf"))
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup")) Then File.Copy(CaminhoXml, CaminhoXml.Replace("Autorizadas", "Backup"))
                    End If

                Catch ex As Exception

                End Try
            End If
        End If

        ' The viewer setup and the frmDanfe state follow the same order as on the DANFE path.
        frmDanfe.CrystalReportViewer1.ReportSource = objReportCrystal
        frmDanfe.CrystalReportViewer1.ShowLastPage()
        Dim NumeroPaginas As Integer = frmDanfe.CrystalReportViewer1.GetCurrentPageNumber()
        frmDanfe.intPageFinal = NumeroPaginas
        frmDanfe.intPageAtual = 1
        frmDanfe.CrystalReportViewer1.ShowFirstPage()
        frmDanfe.lblPaginaAtual.Text = frmDanfe.lblPaginaAtual.Tag & "1"
        frmDanfe.lblTotalPagina.Text = frmDanfe.lblTotalPagina.Tag & NumeroPaginas
        frmDanfe.BarCheckItem6.Checked = True
        frmDanfe.strEmailCliente = EmailCliente

        ' Here strNumNf receives the event identifier, not the NF-e key.
        frmDanfe.strNumNf = ChaveNfe

        frmDanfe.strCNPJ = clsFuncoes.AddPonto(cnpj, "J")
        frmDanfe.strTipo = "NF-e"
        frmDanfe.Show()
        ' Nothing is returned on every path; errors surface only as exceptions or as the export
        ' message box.
        Return Nothing
    End Function
    ''' <summary>
    ''' Fills CrystalReport2 from a number-voiding file, taking issuer data from an authorised file
    ''' in PastaAutorizadas. Always returns Nothing.
    ''' </summary>
    Public Shared Function GerarInutilizacao(ByVal CaminhoXml As String, ByVal parLogo As Boolean) As Object
        ' The voiding reuses CrystalReport2, the same layout as events, and relabels its fields
        ' below.
        Dim objReportCrystal As CrystalReport2 = New CrystalReport2()
        Dim xml As String = ""
        Dim DtEvento As DataTable, DtLogo As DataTable, DtItens As DataTable
        Dim Array() As Byte
        Dim Logomarca As System.Windows.Forms.PictureBox
        Dim LogoEmitente As System.Windows.Forms.PictureBox
        Dim Barcode As BarcodeLib.Barcode
        Dim Objds As DataSet

        ' Slots 0 to 20 are written, out of the 22 the array holds.
        Dim TextObj(21) As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim REFERENTE, nProt, dhEvento, xMotivo, NomeEmit, IEEmit, ChaveNfe, Email As String
        Dim CNPJEmit As String

        ' The voiding file is read first. xml is later replaced by the text of an authorised NF-e.
        xml = clsFuncoes.LerArquivo(CaminhoXml, True)
        Dim NomeArquivo As String = "/procInut"
        ' This uses the same wrapper test as the other methods, here for procInut.
        If Not xml.Contains("procInut") Then NomeArquivo = ""
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/inutNFe/infInut", "Id Varchar(50) '@Id'", "")

        ' Strips the "ID" prefix from the voiding Id, leaving the digits used for txtChave and the
        ' barcode.
        ChaveNfe = DtEvento.Rows(0)("Id").ToString.Replace("ID", "")

        ' The same infInut node is queried a second time, for the number range and the
        ' justification.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/inutNFe/infInut", "nNFIni varchar(30), nNFFin Varchar(30), xJust varchar (200)", "")

        ' REFERENTE holds the justification, which is printed in txtJustificativa.
        REFERENTE = DtEvento.Rows(0)("xJust").ToString

        ' The range ends are kept as written, with no padding, for txtNumero and txtSerie.
        Dim NumIni As String = DtEvento.Rows(0)("nNFIni").ToString
        Dim NumFinal As String = DtEvento.Rows(0)("nNFFin").ToString

        ' retInutNFe supplies the receipt time, the status text that becomes the subtitle, and the
        ' protocol number.
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/retInutNFe/infInut", "dhRecbto varchar(30), xMotivo Varchar(MAx), nProt varchar(30)", "")
        dhEvento = DtEvento.Rows(0)("dhRecbto").ToString
        ' Same trimming as for events: 19 characters, T replaced, offset dropped.
        dhEvento = dhEvento.Substring(0, 19).Replace("T", " ")
        ' The trimmed text is read with CDate and printed as dd/MM/yyyy HH:mm:ss.
        dhEvento = Format(CDate(dhEvento), "dd/MM/yyyy HH:mm:ss")
        xMotivo = DtEvento.Rows(0)("xMotivo").ToString
        nProt = DtEvento.Rows(0)("nProt").ToString

        'Pegando na pasta autorizada
        If Directory.Exists(PastaAutorizadas) Then
            ' Only the first file that GetFiles returns is used. Files are not matched to the
            ' voided range or to the issuer.
            Dim Arquivos As System.Array = Directory.GetFiles(PastaAutorizadas, "*.xml")
            For i = 0 To Arquivos.Length - 1
                Dim CaminhoFinal As String = Arquivos(i)
                ' A file is opened only if it still exists when it is reached; otherwise the loop
                ' moves on to the next one.
                If File.Exists(CaminhoFinal) Then
                    ' The reader is closed right after ReadToEnd, so the file is not held open.
                    Dim sr As New StreamReader(CaminhoFinal)
                    xml = sr.ReadToEnd
                    sr.Close()
                    ' Exit For stops the loop after the first file is read.
                    Exit For
                End If
            Next
        End If

        ' If no authorised file was read, xml still holds the voiding text and the nfeProc test
        ' runs on it.
        NomeArquivo = "/nfeProc"
        If Not xml.Contains("nfeProc") Then NomeArquivo = ""

        ' The issuer fields start empty and are filled only when the enderEmit query returns a
        ' row.
        NomeEmit = ""
        IEEmit = ""
        Dim EnderecoEmitente = ""
        CNPJEmit = ""
        Email = ""
        DtEvento = clsFuncoes.ArquivoNfeXml(xml, NomeArquivo & "/NFe/infNFe/emit/enderEmit", "CNPJ varchar(20) '../CNPJ',xNome Varchar(100) '../xNome', IE varchar(20) '../IE', nro Varchar(10), xLgr varchar(100), xBairro varchar(80), xMun varchar(80), UF varchar(2), CEP varchar(9), fone varchar(20)", "")

        If DtEvento.Rows.Count > 0 Then
            NomeEmit = DtEvento.Rows(0)("xNome").ToString
            IEEmit = DtEvento.Rows(0)("IE").ToString
            CNPJEmit = DtEvento.Rows(0)("CNPJ").ToString
            Dim Telefone = ""
            If DtEvento.Rows(0)("fone").ToString <> "" Then Telefone = " FONE: " & clsFuncoes.AddPonto(DtEvento.Rows(0)("fone").ToString, "Telefone")
            EnderecoEmitente = DtEvento.Rows(0)("xLgr").ToString & ", " & DtEvento.Rows(0)("nro").ToString & " - " & DtEvento.Rows(0)("xBairro").ToString & " " & DtEvento.Rows(0)("xMun").ToString & " - " & DtEvento.Rows(0)("UF").ToString & " CEP: " & clsFuncoes.AddPonto(DtEvento.Rows(0)("CEP").ToString, "CEP") & Telefone
        End If

        TextObj(0) = objReportCrystal.Section1.ReportObjects("txtChave") 'Chave
        TextObj(0).Text = ChaveNfe
        TextObj(1) = objReportCrystal.Section1.ReportObjects("txtEmissao") 'Dia
        TextObj(1).Text = dhEvento
        TextObj(2) = objReportCrystal.Section1.ReportObjects("txtProtocolo") 'Protocolo
        TextObj(2).Text = nProt
        TextObj(3) = objReportCrystal.Section1.ReportObjects("txtChaveNfe") 'Referente
        ' Both key fields receive the same voiding identifier, because a voiding has no separate
        ' NF-e key.
        TextObj(3).Text = ChaveNfe
        TextObj(4) = objReportCrystal.Section1.ReportObjects("txtNumero")
        ' The event layout is reused: txtNumero shows the first voided number and txtSerie the
        ' last. txtNum and txtNumFinal are relabelled below to match.
        TextObj(4).Text = NumIni
        TextObj(5) = objReportCrystal.Section1.ReportObjects("txtSerie")
        TextObj(5).Text = NumFinal
        TextObj(6) = objReportCrystal.Section1.ReportObjects("txtDestinatario") 'Destinatario
        ' The recipient and sequence fields are cleared, because a voiding has neither.
        TextObj(6).Text = ""
        TextObj(7) = objReportCrystal.Section1.ReportObjects("txtRazaoEmitente") 'Emitente
        TextObj(7).Text = NomeEmit
        TextObj(8) = objReportCrystal.Section1.ReportObjects("txtEnderecoEmitente")
        TextObj(8).Text = EnderecoEmitente
        TextObj(9) = objReportCrystal.Section1.ReportObjects("txtCNPJ") 'CNPJ
        TextObj(9).Text = clsFuncoes.AddPonto(CNPJEmit, "J")
        TextObj(10) = objReportCrystal.Section1.ReportObjects("txtIE")
        TextObj(10).Text = IEEmit
        TextObj(11) = objReportCrystal.Section1.ReportObjects("txtNumSeq")
        TextObj(11).Text = ""
        ' Hides the same header sections as the cancellation layout, 1 and 3.
        objReportCrystal.PageHeaderSection1.SectionFormat.EnableSuppress = True
        objReportCrystal.PageHeaderSection3.SectionFormat.EnableSuppress = True
        TextObj(12) = objReportCrystal.Section1.ReportObjects("txtSubTitulo")
        ' xMotivo from the return becomes the subtitle.
        TextObj(12).Text = xMotivo
        TextObj(13) = objReportCrystal.Section1.ReportObjects("txtJustificativa")
        TextObj(13).Text = REFERENTE
        TextObj(14) = objReportCrystal.Section1.ReportObjects("txtTitulo")
        TextObj(14).Text = "Inutilização de Numeração"
        TextObj(15) = objReportCrystal.Section1.ReportObjects("txtAo")
        ' The greeting fields txtAo and txtPrezado are blanked, and the section labels that follow
        ' are overwritten with voiding wording.
        TextObj(15).Text = ""
        TextObj(16) = objReportCrystal.Section1.ReportObjects("txtPrezado")
        TextObj(16).Text = ""
        TextObj(17) = objReportCrystal.Section1.ReportObjects("txtDados")
        TextObj(17).Text = "Dados Inutilização"
        TextObj(18) = objReportCrystal.Section1.ReportObjects("txtNum")
        TextObj(18).Text = "Número Inicial"
        TextObj(19) = objReportCrystal.Section1.ReportObjects("txtNumFinal")
        TextObj(19).Text = "Número Final"
        TextObj(20) = objReportCrystal.Section1.ReportObjects("txtJust")
        TextObj(20).Text = "Motivo da Inutilização"

        LogoEmitente = New System.Windows.Forms.PictureBox
        LogoEmitente.Size = New Size(361, 104)
        'Gerar imagem Barcode
        Barcode = New BarcodeLib.Barcode(ChaveNfe, BarcodeLib.TYPE.CODE128C)
        ' The barcode encodes the voiding identifier at 300 by 150 pixels, like the DANFE's.
        LogoEmitente.Image = Barcode.Encode(BarcodeLib.TYPE.CODE128C, ChaveNfe, 300, 150)
        'Gerar barcode para datatable
        DtLogo = New DataTable
        DtLogo.Columns.Add(New DataColumn("PlanoFundo", GetType(Byte())))
        DtLogo.Rows.Add()
        Array = converteimagem(LogoEmitente.Image)
        DtLogo.Rows(0)("PlanoFundo") = Array
        frmDanfe.strCaminho(0) = CaminhoXml
        DtItens = New DataTable
        'Pictures
        Logomarca = New System.Windows.Forms.PictureBox
        Logomarca.Size = New Size(361, 104)
        ' Logo selection follows the same rules as in the other methods.
        If parLogo = True Then
            If File.Exists(PastaArquivos & "\logo.jpg") Then
                Logomarca.Image = LogoTipo
            End If
        Else
            If File.Exists(PastaArquivos & "\logovazio.jpg") Then
                Logomarca.Image = Image.FromFile(PastaArquivos & "\logovazio.jpg")
            End If
        End If
        If Logomarca.Image Is Nothing = False Then
            DtItens.Columns.Add(New DataColumn("Logo", GetType(Byte())))
            DtItens.Rows.Add()
            Array = converteimagem(Logomarca.Image)
            DtItens.Rows(0)("Logo") = Array
            Logomarca.Image.Dispose()
        End If

        DtItens.TableName = "Config"
        DtLogo.TableName = "Usuario"
        Objds = New DataSet
        Objds.Tables.Add(DtItens)
        Objds.Tables.Add(DtLogo)
        objReportCrystal.SetDataSource(Objds)
        frmDanfe.strCaminho(0) = CaminhoXml

        ' Export and backups run only when parLogo is True.
        If parLogo = True Then
            Try
                Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
                Dim PdfOptions As New CrystalDecisions.Shared.PdfRtfWordFormatOptions

                ' Only PastaNotas\Inut is created here. A PDF target elsewhere needs its folder to
                ' exist already.
                If Not Directory.Exists(PastaNotas & "\Inut") Then Directory.CreateDirectory(PastaNotas & "\Inut")

                ' The voiding PDF path comes from the same two replacements. Only the Inut folder
                ' under PastaNotas is created before it.
                DiskOpts.DiskFileName = CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf")

                With objReportCrystal.ExportOptions
                    .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                    .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                    .DestinationOptions = DiskOpts
                    .FormatOptions = PdfOptions
                End With

                objReportCrystal.Export()

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
            ' As in the other methods, strCaminho(1) is set after the Try.
            frmDanfe.strCaminho(1) = (CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"))
            If PastaBackup <> "" Then
                Try
                    'Salvando backup
                    If Not Directory.Exists(PastaBackup & "\Inut") Then Directory.CreateDirectory(PastaBackup & "\Inut")
                    ' Backup copies follow the same rules as in GerarDanfe, after PastaBackup\Inut
                    ' has been created.
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup).Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace(PastaAutorizadas, PastaBackup)).Replace("xml", "pdf"))
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup)) Then File.Copy(CaminhoXml, CaminhoXml.Replace(PastaAutorizadas, PastaBackup))

                    'Salvando na rede
                    If PastaAutorizadas.Contains("\\") Then
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup").Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace("Autorizadas", "Backup")).Replace("xml", "pdf"))
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup")) Then File.Copy(CaminhoXml, CaminhoXml.Replace("Autorizadas", "Backup"))
                    End If

                Catch ex As Exception

                End Try
            End If
        End If

        ' The viewer and page state follow the same sequence as in the other methods.
        frmDanfe.CrystalReportViewer1.ReportSource = objReportCrystal
        frmDanfe.CrystalReportViewer1.ShowLastPage()
        Dim NumeroPaginas As Integer = frmDanfe.CrystalReportViewer1.GetCurrentPageNumber()
        frmDanfe.intPageFinal = NumeroPaginas
        frmDanfe.intPageAtual = 1
        frmDanfe.CrystalReportViewer1.ShowFirstPage()
        frmDanfe.lblPaginaAtual.Text = frmDanfe.lblPaginaAtual.Tag & "1"
        frmDanfe.lblTotalPagina.Text = frmDanfe.lblTotalPagina.Tag & NumeroPaginas
        frmDanfe.BarCheckItem6.Checked = True
        frmDanfe.strEmailCliente = Email

        ' strNumNf receives the voiding identifier.
        frmDanfe.strNumNf = ChaveNfe
        ' CNPJEmit is empty when no authorised file supplied issuer data, and AddPonto then
        ' receives empty text.
        frmDanfe.strCNPJ = clsFuncoes.AddPonto(CNPJEmit, "J")
        frmDanfe.strTipo = "NF-e"
        frmDanfe.Show()
        Return Nothing
    End Function
    ''' <summary>
    ''' Serialises an image to JPEG bytes for the byte-array report columns. JPEG is lossy, so the
    ''' barcode image is recompressed.
    ''' </summary>
    Public Shared Function converteimagem(ByVal Imagem As System.Drawing.Image) As Byte()
        ' Save fills the stream and ToArray reads it back. ToArray returns all written bytes
        ' regardless of the stream's position.
        Dim varMs As New MemoryStream
        ' Every image passed in, whether barcode or logo, is stored as JPEG in the report tables.
        Imagem.Save(varMs, Drawing.Imaging.ImageFormat.Jpeg)
        Return varMs.ToArray
    End Function
    ''' <summary>
    ''' Same output as GerarDanfe, read with XmlDocument and the nfe prefix. Returns False only for
    ''' empty file text; otherwise returns True after showing frmDanfe.
    ''' </summary>
    Public Shared Function GerarDanfeAccess(ByVal CaminhoXml As String, ByVal parLogo As Boolean) As Boolean
        Dim Barcode As BarcodeLib.Barcode
        ' This fills the same CrystalReport1 layout and the same named fields as GerarDanfe.
        Dim objReportCrystal As CrystalReport1 = New CrystalReport1()
        Dim Objds As DataSet
        Dim DtProd As DataTable, DtLogo As DataTable, DtItens As DataTable
        Dim Array() As Byte
        Dim VersaoNfe As String
        Dim Logomarca As System.Windows.Forms.PictureBox
        Dim LogoEmitente As System.Windows.Forms.PictureBox
        ' The array has slots 0 to 55, and some of them are reused for different fields below.
        Dim TextObj(55) As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim xml = ""
        ' The text is read only to test for emptiness. Parsing below opens the file twice more,
        ' once through ReadXml and once through XmlDocument.Load.
        xml = clsFuncoes.LerArquivo(CaminhoXml, True)
        If xml = "" Then Return False
        ' Ds1o exists only to obtain the version.
        Dim Ds1o As New DataSet

        ' DTDs are ignored and no resolver is set, so reading never fetches external resources.
        Dim Leitor As XmlReader = XmlReader.Create(CaminhoXml, New XmlReaderSettings With {.DtdProcessing = DtdProcessing.Ignore, .XmlResolver = Nothing})
        ' ReadXml builds tables from the document structure and fills them. Only the first table
        ' is used below.
        Ds1o.ReadXml(Leitor)
        ' Closing the reader ends its use of the file before xdoc.Load opens it again.
        Leitor.Close()
        ' The version comes from the second column of the first table that ReadXml infers. This
        ' assumes the root's versao attribute lands in that column.
        VersaoNfe = Ds1o.Tables(0).Rows(0)(Ds1o.Tables(0).Columns(1).ColumnName).ToString

        Dim xdoc As XmlDocument = New XmlDocument
        ' No resolver is set on the document either, so Load fetches nothing referenced by the
        ' file.
        xdoc.XmlResolver = Nothing
        Dim xnm As XmlNamespaceManager = New XmlNamespaceManager(xdoc.NameTable)
        ' NF-e elements live in this namespace, so every XPath step below needs the nfe prefix to
        ' match.
        xnm.AddNamespace("nfe", "http://www.portalfiscal.inf.br/nfe")
        ' Load reads CaminhoXml from disk. Every XPath below starts at nfe:nfeProc, so the file
        ' must be in the wrapped form.
        xdoc.Load(CaminhoXml)
        Dim Node As XmlNode

        'Ide
        Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:ide", xnm)
        ' The three date texts start empty, and each version branch fills only its own elements.
        Dim DataEmi As String = "", DataSaiEnt As String = "", HoraSaiEnt As String = ""

        ' CInt throws on an empty or non-numeric nNF.
        Dim ANoNf = CInt(Node.Item("nNF").InnerText)
        ' Node.Item returns the first child element with that name, or Nothing. Each of these
        ' elements must be present, or InnerText throws.
        Dim serie = Node.Item("serie").InnerText
        Dim indPag = Node.Item("indPag").InnerText
        Dim tpAmb = Node.Item("tpAmb").InnerText
        Dim tpNF = Node.Item("tpNF").InnerText
        Dim NatOP = Node.Item("natOp").InnerText

        ' For versions other than 2.00, both dhEmi and dhSaiEnt must exist as elements, because
        ' Item returns Nothing for an absent one. An empty dhSaiEnt is handled further down.
        If VersaoNfe <> "2.00" Then

            DataEmi = Node.Item("dhEmi").InnerText
            DataSaiEnt = Node.Item("dhSaiEnt").InnerText

        Else

            ' In the 2.00 branch, dEmi, dSaiEnt and hSaiEnt are all read unconditionally.
            DataEmi = Node.Item("dEmi").InnerText

            DataSaiEnt = Node.Item("dSaiEnt").InnerText

            HoraSaiEnt = Node.Item("hSaiEnt").InnerText

        End If


        ' Slot numbers differ from GerarDanfe for the same fields. The array only holds
        ' references, so the field names alone tie the text to the layout.
        TextObj(0) = objReportCrystal.Section2.ReportObjects("txtNumNF1")
        TextObj(0).Text = "Nº " & Format(ANoNf, "000000")
        TextObj(1) = objReportCrystal.Section2.ReportObjects("txtNumNF2")
        TextObj(1).Text = "Nº " & Format(ANoNf, "000000")
        TextObj(2) = objReportCrystal.Section2.ReportObjects("txtSerie1")
        TextObj(2).Text = "SÉRIE: " & serie
        TextObj(3) = objReportCrystal.Section2.ReportObjects("txtSerie2")
        TextObj(3).Text = "SÉRIE: " & serie
        TextObj(4) = objReportCrystal.Section2.ReportObjects("txtNatOp") 'Cfop Descrição
        TextObj(4).Text = NatOP
        ' This is the same numeric comparison on tpAmb as in GerarDanfe.
        If tpAmb = 1 Then
            objReportCrystal.PageHeaderSection1.SectionFormat.EnableSuppress = True
        End If
        TextObj(5) = objReportCrystal.Section2.ReportObjects("txtDataEmissao")

        If VersaoNfe <> "2.00" Then


            ' The whole dhEmi text, with T and the three offsets removed, goes through CDate, and
            ' only its date part is printed.
            TextObj(5).Text = Format(CDate(DataEmi.Replace("T", " ").Replace("-03:00", "").Replace("-02:00", "").Replace("-04:00", "")), "dd/MM/yyyy")

            If DataSaiEnt <> "" Then

                ' The exit time gets the same stripping before conversion, so the clock time is
                ' printed as written.
                Dim DataSaiDestino As String = DataSaiEnt.Replace("T", " ").Replace("-03:00", "").Replace("-02:00", "").Replace("-04:00", "")

                Dim DataSaidaEntrada As Date = DataSaiDestino

                TextObj(6) = objReportCrystal.Section2.ReportObjects("txtDataSaiEnt")
                TextObj(6).Text = Format(DataSaidaEntrada, "dd/MM/yyyy")
                TextObj(7) = objReportCrystal.Section2.ReportObjects("txtHoraSaiEnt")
                TextObj(7).Text = Format(DataSaidaEntrada, "HH:mm:ss")

            End If

        Else


            ' CDate reads the 2.00 date text as given.
            TextObj(5).Text = Format(CDate(DataEmi), "dd/MM/yyyy")
            If DataSaiEnt <> "" Then
                TextObj(6) = objReportCrystal.Section2.ReportObjects("txtDataSaiEnt")
                TextObj(6).Text = Format(CDate(DataSaiEnt), "dd/MM/yyyy")
                TextObj(7) = objReportCrystal.Section2.ReportObjects("txtHoraSaiEnt")
                ' hSaiEnt is printed as written, as in GerarDanfe.
                TextObj(7).Text = HoraSaiEnt

            End If

        End If



        ' ChaveNfe starts empty and is filled only from the protocol block further down.
        Dim ChaveNfe As String = ""
        ' emit must exist, because a For Each over a Nothing node throws.
        Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:emit", xnm)
        Dim xEnder As String = "", Nro As String = "", Mun As String = "", Bair As String = "", CEPEMIT As String = "", UFEMIT As String = "", foneemit As String = "", CNPJEMIT As String = ""
        Dim EnderecoEmitente As String
        ' Each field is written only when its element appears, so absent elements leave the
        ' layout's own text.
        For Each Item As XmlNode In Node
            ' Only the child elements named in the cases are used; any other child of emit is
            ' ignored.
            Select Case Item.Name
                Case "CNPJ"
                    ' CNPJEMIT keeps the formatted CNPJ for frmDanfe.strCNPJ at the end.
                    CNPJEMIT = clsFuncoes.AddPonto(Item.InnerText, "J")
                    TextObj(8) = objReportCrystal.Section2.ReportObjects("txtCNPJEmitente")
                    TextObj(8).Text = CNPJEMIT
                Case "xNome"
                    TextObj(9) = objReportCrystal.Section2.ReportObjects("txtRazaoEmitente")
                    TextObj(9).Text = Item.InnerText
                    ' The receipt sentence is written together with the legal name.
                    TextObj(10) = objReportCrystal.Section2.ReportObjects("txtREcebemos")
                    TextObj(10).Text = "RECEBEMOS DE " & Item.InnerText & " OS PRODUTOS CONSTANTES NA NOTA FISCAL INDICADA AO LADO"
                Case "xFant"
                    TextObj(11) = objReportCrystal.Section2.ReportObjects("txtFantasiaEmitente")
                    TextObj(11).Text = Item.InnerText
                Case "enderEmit"
                    ' The enderEmit parts are collected into locals and joined after the loop, so
                    ' the order of the children does not matter.
                    For Each ChildItem As XmlNode In Item.ChildNodes
                        Select Case ChildItem.Name

                            Case "fone"
                                If Item.InnerText <> "" Then
                                    ' The phone text keeps its leading " FONE: " label, so it can
                                    ' be appended directly to the address.
                                    foneemit = " FONE: " & clsFuncoes.AddPonto(ChildItem.InnerText, "Telefone")
                                End If
                            Case "xLgr"
                                xEnder = ChildItem.InnerText
                            Case "nro"
                                Nro = ChildItem.InnerText
                            Case "xBairro"
                                Bair = ChildItem.InnerText
                            Case "xMun"
                                Mun = ChildItem.InnerText
                            Case "UF"
                                UFEMIT = ChildItem.InnerText
                            Case "CEP"
                                ' The CEP is formatted as it is collected.
                                CEPEMIT = clsFuncoes.AddPonto(ChildItem.InnerText, "CEP")

                        End Select
                    Next
                Case "IE"
                    TextObj(12) = objReportCrystal.Section2.ReportObjects("txtIEEmitente")
                    TextObj(12).Text = Item.InnerText

            End Select
        Next

        ' Parts missing from enderEmit stay empty, but the separators are still printed.
        EnderecoEmitente = xEnder & ", " & Nro & " - " & Bair & " " & Mun & " - " & UFEMIT & " CEP: " & CEPEMIT & foneemit
        TextObj(13) = objReportCrystal.Section2.ReportObjects("txtEnderecoEmitente")
        TextObj(13).Text = EnderecoEmitente

        ' dest must exist as well, or the loop throws.
        Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:dest", xnm)
        Dim cpfcnpjDestinatario As String = "", ComplEndereco As String = "", xEnderdestinatario As String = "", numComp As String = "", emailcliente As String = ""
        For Each Item As XmlNode In Node
            Select Case Item.Name
                ' If both CPF and CNPJ appeared, the later one would win. Each is formatted with
                ' its own AddPonto kind, F or J.
                Case "CPF"
                    cpfcnpjDestinatario = clsFuncoes.AddPonto(Item.InnerText, "F")
                Case "CNPJ"
                    cpfcnpjDestinatario = clsFuncoes.AddPonto(Item.InnerText, "J")
                Case "xNome"
                    TextObj(14) = objReportCrystal.Section2.ReportObjects("txtRazaoDest")
                    TextObj(14).Text = Item.InnerText
                Case "enderDest"
                    For Each ChildItem As XmlNode In Item.ChildNodes
                        Select Case ChildItem.Name
                            Case "xCpl"
                                ' The complement carries its own " - " separator, so an absent
                                ' xCpl adds nothing to the street line.
                                ComplEndereco = " - " & ChildItem.InnerText
                            Case "xLgr"
                                xEnderdestinatario = ChildItem.InnerText
                            Case "nro"
                                numComp = ChildItem.InnerText
                            Case "xBairro"
                                TextObj(15) = objReportCrystal.Section2.ReportObjects("txtBairroDest")
                                TextObj(15).Text = ChildItem.InnerText
                            Case "xMun"
                                TextObj(16) = objReportCrystal.Section2.ReportObjects("txtCidadeDest")
                                TextObj(16).Text = ChildItem.InnerText
                            Case "UF"
                                TextObj(17) = objReportCrystal.Section2.ReportObjects("txtUFDest")
                                TextObj(17).Text = ChildItem.InnerText
                            Case "CEP"
                                TextObj(18) = objReportCrystal.Section2.ReportObjects("txtCepDest")
                                TextObj(18).Text = clsFuncoes.AddPonto(ChildItem.InnerText, "CEP")
                            Case "fone"
                                TextObj(19) = objReportCrystal.Section2.ReportObjects("txtTelefoneDest")
                                TextObj(19).Text = ChildItem.InnerText

                        End Select
                    Next
                Case "IE"
                    TextObj(20) = objReportCrystal.Section2.ReportObjects("txtIEDest")
                    TextObj(20).Text = Item.InnerText
                Case "email"
                    ' The e-mail is kept only for frmDanfe.
                    emailcliente = Item.InnerText
            End Select
        Next
        ' This is written after the loop, so txtCNPJDest becomes empty when neither CPF nor CNPJ
        ' exists.
        TextObj(21) = objReportCrystal.Section2.ReportObjects("txtCNPJDest")
        TextObj(21).Text = cpfcnpjDestinatario

        Dim EnderecoDest As String = xEnderdestinatario & ", " & numComp & ComplEndereco
        ' Slot 22 is used again right after, for txtBCICMS.
        TextObj(22) = objReportCrystal.Section2.ReportObjects("txtEnderecoDest")
        TextObj(22).Text = EnderecoDest

        'Total
        Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:total/nfe:ICMSTot", xnm)

        ' Totals are written for each element found, so an absent total leaves its field as
        ' designed.
        For Each Item As XmlNode In Node
            Select Case Item.Name
                Case "vBC"
                    TextObj(22) = objReportCrystal.Section2.ReportObjects("txtBCICMS")
                    TextObj(22).Text = Item.InnerText.Replace(".", ",")
                Case "vICMS"
                    TextObj(23) = objReportCrystal.Section2.ReportObjects("txtValIcms")
                    TextObj(23).Text = Item.InnerText.Replace(".", ",")
                Case "vBCST"
                    TextObj(24) = objReportCrystal.Section2.ReportObjects("txtBCIcmsST")
                    TextObj(24).Text = Item.InnerText.Replace(".", ",")
                Case "vST"
                    TextObj(25) = objReportCrystal.Section2.ReportObjects("txtValIcmsST")
                    TextObj(25).Text = Item.InnerText.Replace(".", ",")
                Case "vProd"
                    TextObj(26) = objReportCrystal.Section2.ReportObjects("txtValProd")
                    TextObj(26).Text = Item.InnerText.Replace(".", ",")
                Case "vFrete"
                    TextObj(27) = objReportCrystal.Section2.ReportObjects("txtValFrete")
                    TextObj(27).Text = Item.InnerText.Replace(".", ",")
                Case "vSeg"
                    TextObj(28) = objReportCrystal.Section2.ReportObjects("txtValSeguro")
                    TextObj(28).Text = Item.InnerText.Replace(".", ",")
                Case "vDesc"
                    TextObj(29) = objReportCrystal.Section2.ReportObjects("txtDesconto")
                    TextObj(29).Text = Item.InnerText.Replace(".", ",")
                Case "vOutro"
                    TextObj(30) = objReportCrystal.Section2.ReportObjects("txtOutraDesp")
                    TextObj(30).Text = Item.InnerText.Replace(".", ",")
                Case "vIPI"
                    TextObj(31) = objReportCrystal.Section2.ReportObjects("txtValIPI")
                    TextObj(31).Text = Item.InnerText.Replace(".", ",")
                Case "vTotTrib"
                    TextObj(32) = objReportCrystal.Section2.ReportObjects("txtValAprox")
                    TextObj(32).Text = Item.InnerText.Replace(".", ",")
                Case "vNF"
                    TextObj(33) = objReportCrystal.Section2.ReportObjects("txtValNF")
                    TextObj(33).Text = Item.InnerText.Replace(".", ",")
            End Select
        Next
        'Transportador
        Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:transp", xnm)
        ' modFrete must exist. If it is absent, Item returns Nothing and InnerText throws.
        Dim ModFrete As String = Node.Item("modFrete").InnerText

        ' The labels for the codes are the same as in GerarDanfe.
        If ModFrete <> "9" Then
            TextObj(34) = objReportCrystal.Section2.ReportObjects("txtFrete")
            If ModFrete = "0" Then
                TextObj(34).Text = ModFrete & " - Emitente"
            ElseIf ModFrete = "2" Then
                TextObj(34).Text = ModFrete & " - Terceiros"
            Else
                TextObj(34).Text = ModFrete & " - Dest/Rem"
            End If
            ' transporta is optional, and SelectSingleNode returns Nothing when it is absent.
            Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:transp/nfe:transporta", xnm)

            ' In this reading vehicle and volume are looked up even when transporta is absent.
            If Not Node Is Nothing Then

                For Each Item As XmlNode In Node
                    Select Case Item.Name
                        Case "xNome"
                            TextObj(35) = objReportCrystal.Section2.ReportObjects("txtRazaoTransp")
                            TextObj(35).Text = Item.InnerText
                        Case "CNPJ"
                            TextObj(36) = objReportCrystal.Section2.ReportObjects("txtCNPJTransp")
                            TextObj(36).Text = Item.InnerText
                        Case "xEnder"
                            TextObj(37) = objReportCrystal.Section2.ReportObjects("txtEnderecoTransp")
                            TextObj(37).Text = Item.InnerText
                        Case "xMun"
                            TextObj(38) = objReportCrystal.Section2.ReportObjects("txtCidadeTransp")
                            TextObj(38).Text = Item.InnerText
                        Case "UF"
                            TextObj(39) = objReportCrystal.Section2.ReportObjects("txtUFTransp")
                            TextObj(39).Text = Item.InnerText
                        Case "IE"
                            TextObj(40) = objReportCrystal.Section2.ReportObjects("txtIETransp")
                            TextObj(40).Text = Item.InnerText
                    End Select
                Next
            End If
            ' SelectSingleNode returns only the first veicTransp.
            Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:transp/nfe:veicTransp", xnm)

            If Not Node Is Nothing Then

                For Each Item As XmlNode In Node
                    Select Case Item.Name
                        Case "placa"
                            TextObj(41) = objReportCrystal.Section2.ReportObjects("txtPlaca")
                            TextObj(41).Text = Item.InnerText
                        Case "UF"
                            TextObj(42) = objReportCrystal.Section2.ReportObjects("txtUFVeiculo")
                            TextObj(42).Text = Item.InnerText
                        Case "RNTC"
                            TextObj(43) = objReportCrystal.Section2.ReportObjects("txtCodigoANTT")
                            TextObj(43).Text = Item.InnerText

                    End Select
                Next
            End If
            ' Only the first vol is read, as in GerarDanfe.
            Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:transp/nfe:vol", xnm)

            If Not Node Is Nothing Then

                For Each Item As XmlNode In Node
                    Select Case Item.Name
                        Case "qVol"
                            TextObj(44) = objReportCrystal.Section2.ReportObjects("txtQtdVol")
                            TextObj(44).Text = Item.InnerText
                        Case "esp"
                            TextObj(45) = objReportCrystal.Section2.ReportObjects("txtEspVol")
                            TextObj(45).Text = Item.InnerText
                        Case "marca"
                            TextObj(46) = objReportCrystal.Section2.ReportObjects("txtMarcaVol")
                            TextObj(46).Text = Item.InnerText
                        Case "nVol"
                            TextObj(47) = objReportCrystal.Section2.ReportObjects("txtNumVol")
                            TextObj(47).Text = Item.InnerText
                        Case "pesoL"
                            TextObj(48) = objReportCrystal.Section2.ReportObjects("txtPesoLiq")
                            TextObj(48).Text = Item.InnerText
                        Case "pesoB"
                            TextObj(49) = objReportCrystal.Section2.ReportObjects("txtPesoBruto")
                            TextObj(49).Text = Item.InnerText
                    End Select
                Next
            End If
        Else
            TextObj(34) = objReportCrystal.Section2.ReportObjects("txtFrete")
            TextObj(34).Text = ModFrete & " - Sem Frete"
        End If

        If indPag = "0" Then
            TextObj(50) = objReportCrystal.Section2.ReportObjects("txtParcela1")
            TextObj(50).Text = "A VISTA"
        Else
            ' cobr is optional, and without it no instalment line is written.
            Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:cobr", xnm)

            If Not Node Is Nothing Then
                Dim TextObjItens(11) As CrystalDecisions.CrystalReports.Engine.TextObject
                ' contParc counts the dup elements already printed and selects the next txtParcela
                ' field.
                Dim contParc As Integer
                contParc = 0

                ' Children of cobr other than dup are skipped by the Select.
                For Each Item As XmlNode In Node
                    Select Case Item.Name
                        Case "dup"
                            ' At most 12 instalments are shown: the loop exits once
                            ' contParc reaches 12, so slots 0 to 11 are filled.
                            If contParc > 11 Then Exit For
                            ' The three parts are reset for each dup, so a missing child leaves an
                            ' empty part rather than the previous instalment's value.
                            Dim nDup, dVenc, vDup As String
                            nDup = ""
                            dVenc = ""
                            vDup = ""

                            For Each ItemD As XmlNode In Item.ChildNodes
                                Select Case ItemD.Name
                                    Case "nDup"
                                        nDup = ItemD.InnerText
                                    Case "dVenc"
                                        ' The due date goes through CDate and is printed as
                                        ' dd/MM/yyyy.
                                        dVenc = Format(CDate(ItemD.InnerText), "dd/MM/yyyy")
                                    Case "vDup"
                                        vDup = ItemD.InnerText.Replace(".", ",")
                                End Select
                            Next

                            ' Reuses TextObj slots from 0 upward. Report fields already written
                            ' keep their text.
                            TextObj(contParc) = objReportCrystal.Section2.ReportObjects("txtParcela" & contParc + 1)

                            TextObj(contParc).Text = clsFuncoes.Dir(nDup, 17) & clsFuncoes.Dir(vDup, 10) & clsFuncoes.Dir(dVenc, 15)
                            ' The counter advances only after a line has been written.
                            contParc = contParc + 1

                    End Select

                Next
            End If
        End If
        If VersaoNfe <> "2.00" Then

            ' protNFe must exist, because a For Each over a Nothing node throws.
            Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:protNFe/nfe:infProt", xnm)

            Dim dhRecbto As String = "", nProt As String = ""

            For Each Item As XmlNode In Node

                Select Case Item.Name

                    Case "dhRecbto"
                        ' Same stripping of T and offsets before CDate below.
                        dhRecbto = Item.InnerText.Replace("T", " ").Replace("-03:00", "").Replace("-02:00", "").Replace("-04:00", "")
                    Case "nProt"
                        nProt = Item.InnerText
                    Case "chNFe"
                        ' chNFe from the protocol is the only source of the key in this method.
                        ChaveNfe = Item.InnerText

                End Select

            Next
            'Protocolo de Autorização
            TextObj(51) = objReportCrystal.Section2.ReportObjects("txtProtocolo")
            ' CDate reads the stripped text with the current culture. An empty dhRecbto throws.
            Dim DataAutoriza As Date = CDate(dhRecbto)
            ' The protocol line has the same layout as in GerarDanfe: number, date and time.
            TextObj(51).Text = nProt & " " & Format(DataAutoriza, "dd/MM/yyyy") & " " & Format(DataAutoriza, "HH:mm:ss")
        Else

            Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:protNFe/nfe:infProt", xnm)

            Dim dhRecbto As String = "", nProt As String = ""

            For Each Item As XmlNode In Node

                Select Case Item.Name

                    Case "dhRecbto"
                        ' In the 2.00 branch, dhRecbto is kept as the raw XML text.
                        dhRecbto = Item.InnerText
                    Case "nProt"
                        nProt = Item.InnerText
                    Case "chNFe"
                        ChaveNfe = Item.InnerText

                End Select

            Next
            'Protocolo de Autorização
            TextObj(51) = objReportCrystal.Section2.ReportObjects("txtProtocolo")

            ' This prints the number, a space and the raw receipt text. GerarDanfe's 2.00 branch
            ' prints a converted Date value instead.
            TextObj(51).Text = nProt & " " & dhRecbto

        End If

        ' Same grouping as in GerarDanfe: the For step plus i + 3 moves four characters at a time,
        ' and the length must be a multiple of four.
        Dim Chave As String = ""
        ' Here ChaveNfe is filled only from protNFe/infProt/chNFe. It stays empty if that element
        ' is absent.
        For i = 0 To ChaveNfe.Length - 1
            Dim ResultChave As String = ChaveNfe.Substring(i, 4)
            If i = 0 Then
                Chave = Chave & ResultChave
            Else
                Chave = Chave & " " & ResultChave
            End If
            i = i + 3
        Next
        ' The grouped key goes to txtChave, as in GerarDanfe.
        TextObj(52) = objReportCrystal.Section2.ReportObjects("txtChave")
        TextObj(52).Text = Chave

        ' These are the same ItensNfe columns as in GerarDanfe, all of type String.
        DtProd = New DataTable

        DtProd.Columns.Add("CodInterno")
        DtProd.Columns.Add("Produto")
        DtProd.Columns.Add("CodBarra")
        DtProd.Columns.Add("NCM")
        DtProd.Columns.Add("CSTICMS")
        DtProd.Columns.Add("CFOP")
        DtProd.Columns.Add("uCom")
        DtProd.Columns.Add("qCom")
        DtProd.Columns.Add("vUnCom")
        DtProd.Columns.Add("vProd")
        DtProd.Columns.Add("ValAprox")
        DtProd.Columns.Add("VBCICMS")
        DtProd.Columns.Add("ValICMS")
        DtProd.Columns.Add("ValIPI")
        DtProd.Columns.Add("ICMS")
        DtProd.Columns.Add("PerIPI")

        ' Walks infNFe children in document order. Within each det, prod adds the row and imposto
        ' completes it, so prod must come before imposto. ItN moves on only after imposto, so each
        ' det needs an imposto for its row to be closed.
        Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe", xnm)
        ' ItN is the DtProd row that the current det fills.
        Dim ItN = 0
        ' Children of infNFe other than det are ignored here.
        For Each Item As XmlNode In Node
            Dim NomeNo = Item.Name
            Select Case NomeNo

                Case "det"

                    ' Declared inside the det case, so no value carries over from the previous
                    ' item.
                    Dim cProd As String = "", cEAN As String = "", xProd As String = "", NCMPROD As String = "", CFOP As String = "", uCom As String = "", qCom As String = ""

                    Dim vUnCom As String = "", vProd As String = "", orig As String = "", vAprox As String = "", vBC As String = "", CST As String = "", vICMS As String = "", pIPI As String = ""

                    Dim vIPI As String = ""

                    Dim cEnq As String = "", pICMS As String = ""

                    ' prod and imposto are handled in the order they appear within det.
                    For Each ChildItem As XmlNode In Item.ChildNodes
                        If ChildItem.Name = "prod" Then
                            For Each item1 As XmlNode In ChildItem.ChildNodes
                                Select Case item1.Name
                                    Case "cProd"
                                        cProd = item1.InnerText
                                    Case "cEAN"
                                        cEAN = item1.InnerText
                                    Case "xProd"
                                        xProd = item1.InnerText
                                    Case "NCM"
                                        NCMPROD = item1.InnerText
                                    Case "CFOP"
                                        CFOP = item1.InnerText
                                    Case "uCom"
                                        uCom = item1.InnerText
                                    Case "qCom"
                                        qCom = item1.InnerText
                                    Case "vUnCom"
                                        vUnCom = item1.InnerText
                                    Case "vProd"
                                        vProd = item1.InnerText
                                End Select
                            Next
                            ' The row is added as soon as prod has been read and is filled at
                            ' index ItN.
                            DtProd.Rows.Add()
                            DtProd.Rows(ItN)("CodInterno") = cProd
                            DtProd.Rows(ItN)("Produto") = xProd
                            DtProd.Rows(ItN)("CodBarra") = cEAN
                            DtProd.Rows(ItN)("NCM") = NCMPROD
                            DtProd.Rows(ItN)("CFOP") = CFOP
                            DtProd.Rows(ItN)("uCom") = uCom
                            ' This uses the same comma swap and implicit conversion as GerarDanfe,
                            ' so an empty quantity text throws.
                            Dim qaredond As Double = qCom.Replace(".", ",")
                            DtProd.Rows(ItN)("qCom") = qaredond.ToString("0.0000")
                            Dim vUnComred As Double = vUnCom.Replace(".", ",")
                            DtProd.Rows(ItN)("vUnCom") = vUnComred.ToString("0.0000")
                            Dim vProdred As Double = vProd.Replace(".", ",")
                            ' vProd is printed with two decimals, while quantity and unit price
                            ' get four.
                            DtProd.Rows(ItN)("vProd") = vProdred.ToString("0.00")
                        End If
                        ' imposto fills the tax columns of the row that prod added.
                        If ChildItem.Name = "imposto" Then

                            For Each Item2 As XmlNode In ChildItem.ChildNodes
                                Select Case Item2.Name
                                    Case "vTotTrib"
                                        vAprox = Item2.InnerText
                                    Case "ICMS"
                                        ' ICMS holds one group element whose name varies. Its
                                        ' children are read whatever that name is.
                                        For Each objChildItem As XmlNode In Item2.ChildNodes

                                            For Each objChildItemS As XmlNode In objChildItem.ChildNodes

                                                Select Case objChildItemS.Name
                                                    ' CST and CSOSN fill the same variable, because an
                                                    ' item carries one or the other.
                                                    Case "CSOSN", "CST"
                                                        CST = objChildItemS.InnerText
                                                    Case "vBC"
                                                        vBC = objChildItemS.InnerText
                                                    Case "vICMS"
                                                        vICMS = objChildItemS.InnerText
                                                    Case "pICMS"
                                                        pICMS = objChildItemS.InnerText
                                                    Case "orig"
                                                        orig = objChildItemS.InnerText

                                                End Select
                                            Next

                                        Next
                                    Case "IPI"

                                        ' cEnq sits directly under IPI. vIPI and pIPI are read
                                        ' from whichever other child group holds them.
                                        For Each objChildItem As XmlNode In Item2.ChildNodes

                                            Select Case objChildItem.Name
                                                Case "cEnq"
                                                    cEnq = objChildItem.InnerText
                                                Case Else
                                                    For Each objChildItemS As XmlNode In objChildItem.ChildNodes

                                                        Select Case objChildItemS.Name
                                                            Case "vIPI"
                                                                vIPI = objChildItemS.InnerText
                                                            Case "pIPI"
                                                                pIPI = objChildItemS.InnerText

                                                        End Select
                                                    Next
                                            End Select

                                        Next

                                End Select
                            Next
                            Dim ValAprox As Double = 0
                            ' A missing vTotTrib falls back to zero, which prints with two
                            ' decimals in the current culture's format.
                            If vAprox <> "" Then ValAprox = vAprox.Replace(".", ",")
                            DtProd.Rows(ItN)("ValAprox") = ValAprox.ToString("0.00")
                            ' CST or CSOSN gets the origin digit as a prefix, as in GerarDanfe:
                            ' "0" and "102" give "0102".
                            DtProd.Rows(ItN)("CSTICMS") = orig & CST
                            DtProd.Rows(ItN)("VBCICMS") = vBC.Replace(".", ",")
                            DtProd.Rows(ItN)("ValICMS") = vICMS.Replace(".", ",")
                            DtProd.Rows(ItN)("ICMS") = pICMS.Replace(".", ",")
                            ' The IPI texts are empty when the item has no IPI group, because the
                            ' locals are reset for each det.
                            DtProd.Rows(ItN)("ValIPI") = vIPI.Replace(".", ",")
                            DtProd.Rows(ItN)("PerIPI") = pIPI.Replace(".", ",")

                            ' ItN advances only after imposto, which closes the current row.
                            ItN += 1
                        End If
                    Next
            End Select
        Next

        ' infAdic is optional, and each of its two texts is written only when present.
        Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:infAdic", xnm)

        If Not Node Is Nothing Then

            For Each Item As XmlNode In Node
                Select Case Item.Name
                    Case "infAdFisco"
                        TextObj(53) = objReportCrystal.Section2.ReportObjects("txtFisco")
                        TextObj(53).Text = Item.InnerText
                    Case "infCpl"
                        TextObj(54) = objReportCrystal.Section2.ReportObjects("txtComplementar")
                        TextObj(54).Text = Item.InnerText

                End Select
            Next
        End If

        ' TExt15 receives the raw tpNF digit, as in GerarDanfe.
        TextObj(55) = objReportCrystal.Section2.ReportObjects("TExt15")
        TextObj(55).Text = tpNF

        ' In this method Logomarca carries the barcode and LogoEmitente the logo, the reverse of
        ' the other methods. Only the table each image goes into decides what the report prints.
        Logomarca = New System.Windows.Forms.PictureBox
        Logomarca.Size = New Size(361, 104)

        ' In this method the barcode encodes ChaveNfe, taken from protNFe.
        Barcode = New BarcodeLib.Barcode(ChaveNfe, BarcodeLib.TYPE.CODE128C)

        Logomarca.Image = Barcode.Encode(BarcodeLib.TYPE.CODE128C, ChaveNfe, 300, 150)

        DtLogo = New DataTable
        DtLogo.Columns.Add(New DataColumn("PlanoFundo", GetType(Byte())))
        DtLogo.Rows.Add()
        Array = converteimagem(Logomarca.Image)

        ' The barcode bytes go into Usuario.PlanoFundo, the same place as in GerarDanfe.
        DtLogo.Rows(0)("PlanoFundo") = Array
        frmDanfe.strCaminho(0) = CaminhoXml

        DtItens = New DataTable

        LogoEmitente = New System.Windows.Forms.PictureBox
        LogoEmitente.Size = New Size(361, 104)
        If parLogo = True Then
            If File.Exists(PastaArquivos & "\logo.jpg") Then
                LogoEmitente.Image = LogoTipo
            End If
        Else
            If File.Exists(PastaArquivos & "\logovazio.jpg") Then
                LogoEmitente.Image = Image.FromFile(PastaArquivos & "\logovazio.jpg")
            End If
        End If
        ' The logo is added to Config only when an image was found, as in the other methods.
        If LogoEmitente.Image Is Nothing = False Then
            DtItens.Columns.Add(New DataColumn("Logo", GetType(Byte())))
            DtItens.Rows.Add()
            Array = converteimagem(LogoEmitente.Image)
            DtItens.Rows(0)("Logo") = Array
            LogoEmitente.Image.Dispose()
        End If


        ' The table names match GerarDanfe, so the same layout fields are filled.
        DtProd.TableName = "ItensNfe"
        DtItens.TableName = "Config"
        DtLogo.TableName = "Usuario"
        Objds = New DataSet
        Objds.Tables.Add(DtProd)
        Objds.Tables.Add(DtItens)
        Objds.Tables.Add(DtLogo)
        objReportCrystal.SetDataSource(Objds)
        frmDanfe.strCaminho(0) = CaminhoXml
        ' The export and backup steps match GerarDanfe's, and PastaBackup is created first when
        ' absent.
        If parLogo = True Then
            Try
                Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
                Dim PdfOptions As New CrystalDecisions.Shared.PdfRtfWordFormatOptions
                DiskOpts.DiskFileName = CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf")

                With objReportCrystal.ExportOptions
                    .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                    .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                    .DestinationOptions = DiskOpts
                    .FormatOptions = PdfOptions
                End With

                objReportCrystal.Export()

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
            ' strCaminho(1) is set after the Try, as in the other methods.
            frmDanfe.strCaminho(1) = (CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"))
            If PastaBackup <> "" Then
                Try
                    'Salvando backup
                    If Not Directory.Exists(PastaBackup) Then Directory.CreateDirectory(PastaBackup)
                    ' The PDF backup copies the Notas file to the backup path, with xml replaced
                    ' by pdf.
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup).Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace(PastaAutorizadas, PastaBackup)).Replace("xml", "pdf"))
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup)) Then File.Copy(CaminhoXml, CaminhoXml.Replace(PastaAutorizadas, PastaBackup))

                    'Salvando na rede
                    If PastaAutorizadas.Contains("\\") Then
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup").Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace("Autorizadas", "Backup")).Replace("xml", "pdf"))
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup")) Then File.Copy(CaminhoXml, CaminhoXml.Replace("Autorizadas", "Backup"))
                    End If

                Catch ex As Exception

                End Try
            End If
        End If

        ' The viewer and page state follow the same sequence as in GerarDanfe.
        frmDanfe.CrystalReportViewer1.ReportSource = objReportCrystal
        frmDanfe.CrystalReportViewer1.ShowLastPage()
        Dim NumeroPaginas As Integer = frmDanfe.CrystalReportViewer1.GetCurrentPageNumber()
        frmDanfe.intPageFinal = NumeroPaginas
        frmDanfe.intPageAtual = 1
        frmDanfe.CrystalReportViewer1.ShowFirstPage()
        frmDanfe.lblPaginaAtual.Text = frmDanfe.lblPaginaAtual.Tag & "1"
        frmDanfe.lblTotalPagina.Text = frmDanfe.lblTotalPagina.Tag & NumeroPaginas
        frmDanfe.BarCheckItem6.Checked = True
        frmDanfe.strEmailCliente = emailcliente

        ' strNumNf receives the key from protNFe/chNFe.
        frmDanfe.strNumNf = ChaveNfe
        frmDanfe.strCNPJ = CNPJEMIT
        frmDanfe.strTipo = "NF-e"
        frmDanfe.Show()
        Return True
    End Function
    ''' <summary>
    ''' Same output as GerarEvento, read with XmlDocument. The event key is assembled from tpEvento,
    ''' chNFe and nSeqEvento instead of the Id attribute.
    ''' </summary>
    Public Shared Function GerarEventoAccess(ByVal CaminhoXml As String, ByVal parLogo As Boolean, ByVal parTipoEvento As String) As Object

        Dim Barcode As BarcodeLib.Barcode
        Dim objReportCrystal As CrystalReport2 = New CrystalReport2()
        Dim Objds As DataSet
        Dim DtLogo As DataTable, DtItens As DataTable
        Dim Array() As Byte
        Dim Logomarca As System.Windows.Forms.PictureBox
        Dim LogoEmitente As System.Windows.Forms.PictureBox
        ' Slots 0 to 15 are written.
        Dim TextObj(16) As CrystalDecisions.CrystalReports.Engine.TextObject

        ' As in GerarDanfeAccess, no resolver is set, so loading the event file fetches nothing it
        ' references.
        Dim xdoc As XmlDocument = New XmlDocument
        xdoc.XmlResolver = Nothing
        Dim xnm As XmlNamespaceManager = New XmlNamespaceManager(xdoc.NameTable)
        xnm.AddNamespace("nfe", "http://www.portalfiscal.inf.br/nfe")
        ' The path must point at the procEventoNFe form, because both XPath queries start there.
        xdoc.Load(CaminhoXml)
        Dim Node As XmlNode

        'Evento
        Node = xdoc.SelectSingleNode("nfe:procEventoNFe/nfe:evento/nfe:infEvento", xnm)

        Dim xCorrecao As String = ""
        Dim xCondUso As String = ""
        Dim xJust As String = ""
        Dim chNFe As String = ""
        Dim tpEvento As String = ""
        Dim nSeqEvento As String = ""

        ' infEvento under procEventoNFe/evento must exist, because a For Each over Nothing throws.
        For Each Item As XmlNode In Node
            Select Case Item.Name
                ' chNFe first holds the NF-e key from the request and is then turned into the
                ' event identifier.
                Case "chNFe"
                    chNFe = Item.InnerText
                Case "tpEvento"
                    tpEvento = Item.InnerText
                Case "nSeqEvento"
                    nSeqEvento = Item.InnerText
                Case "detEvento"
                    ' Only the three text children of detEvento are read, and one pass covers both
                    ' event kinds.
                    For Each ChildItem As XmlNode In Item
                        Select Case ChildItem.Name
                            Case "xCorrecao"
                                xCorrecao = ChildItem.InnerText
                            Case "xCondUso"
                                xCondUso = ChildItem.InnerText
                            Case "xJust"
                                xJust = ChildItem.InnerText

                        End Select
                    Next
            End Select
        Next

        ' Builds the event key from event type, NF-e key and sequence padded to two digits.
        ' Example: sequence "1" becomes "01". CInt throws on an empty nSeqEvento.
        chNFe = tpEvento & chNFe & Format(CInt(nSeqEvento), "00")

        ' retEvento/infEvento supplies the printed NF-e key, sequence, time and protocol.
        Node = xdoc.SelectSingleNode("nfe:procEventoNFe/nfe:retEvento/nfe:infEvento", xnm)
        Dim NumeroEvento As String = "", NumeroNota As String = "", dhEvento As String = "", Protocolo As String = ""

        For Each Item As XmlNode In Node
            Select Case Item.Name
                Case "chNFe"
                    NumeroNota = Item.InnerText

                Case "nSeqEvento"
                    NumeroEvento = Item.InnerText
                Case "dhRegEvento"
                    dhEvento = Item.InnerText
                Case "nProt"
                    Protocolo = Item.InnerText
            End Select
        Next

        ' Same trimming: first 19 characters, T to space, so CDate reads local clock time without
        ' the offset.
        dhEvento = dhEvento.Substring(0, 19).Replace("T", " ")
        ' The trimmed text is read with CDate and printed as dd/MM/yyyy HH:mm:ss.
        dhEvento = Format(CDate(dhEvento), "dd/MM/yyyy HH:mm:ss")

        'Pegando na pasta autorizada
        Dim caminhoArquivo = PastaAutorizadas & "\" & NumeroNota & "-procNfe.xml"
        ' Adding the same prefix and namespace again leaves the mapping unchanged. xnm stays tied
        ' to xdoc's NameTable across the reload.
        xnm.AddNamespace("nfe", "http://www.portalfiscal.inf.br/nfe")
        ' xdoc is reloaded with the authorised NF-e, so event nodes are no longer reachable. Every
        ' event value must be copied out before this line.
        xdoc.Load(caminhoArquivo)

        ' This reads ide of the authorised NF-e, padding nNF to six digits, so 45 becomes
        ' "000045".
        Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:ide", xnm)
        Dim nNF As String = ""
        Dim SerieDest As String = ""

        For Each Item As XmlNode In Node
            Select Case Item.Name
                Case "nNF"
                    nNF = Format((CInt(Item.InnerText)), "000000")
                Case "serie"
                    SerieDest = Item.InnerText
            End Select
        Next

        ' The issuer fields are collected the same way as in GerarDanfeAccess.
        Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:emit", xnm)
        Dim XNome As String = "", IE As String = "", CNPJ As String = "", xLgr As String = "", Nro As String = "", Mun As String = "", Bair As String = "", CEP As String = "", Uf As String = "", fone As String = ""

        For Each Item As XmlNode In Node
            Select Case Item.Name
                Case "CNPJ"
                    CNPJ = Item.InnerText
                Case "xNome"
                    XNome = Item.InnerText
                Case "enderEmit"
                    For Each ChildItem As XmlNode In Item.ChildNodes
                        Select Case ChildItem.Name
                            Case "fone"
                                If Item.InnerText <> "" Then
                                    fone = " FONE: " & clsFuncoes.AddPonto(ChildItem.InnerText, "Telefone")
                                End If
                            Case "xLgr"
                                xLgr = ChildItem.InnerText
                            Case "nro"
                                Nro = ChildItem.InnerText
                            Case "xBairro"
                                Bair = ChildItem.InnerText
                            Case "xMun"
                                Mun = ChildItem.InnerText
                            Case "UF"
                                Uf = ChildItem.InnerText
                            Case "CEP"
                                CEP = clsFuncoes.AddPonto(ChildItem.InnerText, "CEP")
                        End Select
                    Next
                Case "IE"
                    IE = Item.InnerText
            End Select
        Next

        ' The address uses the same layout as in the other methods.
        Dim EndEmit As String = xLgr & ", " & Nro & " - " & Bair & " " & Mun & " - " & Uf & " CEP: " & CEP & fone
        Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:dest", xnm)
        ' Prezado carries the recipient's name, which is printed in txtDestinatario.
        Dim Prezado As String = "", EmailDestinatario As String = ""

        For Each Item As XmlNode In Node
            Select Case Item.Name
                Case "xNome"
                    Prezado = Item.InnerText
                Case "email"
                    EmailDestinatario = Item.InnerText

            End Select
        Next

        TextObj(0) = objReportCrystal.Section1.ReportObjects("txtChave") 'Chave
        ' The assembled event identifier fills txtChave here and frmDanfe.strNumNf at the end.
        TextObj(0).Text = chNFe
        TextObj(1) = objReportCrystal.Section1.ReportObjects("txtEmissao") 'Dia
        TextObj(1).Text = dhEvento
        TextObj(2) = objReportCrystal.Section1.ReportObjects("txtProtocolo") 'Protocolo
        TextObj(2).Text = Protocolo
        TextObj(3) = objReportCrystal.Section1.ReportObjects("txtChaveNfe") 'Referente
        TextObj(3).Text = NumeroNota
        TextObj(4) = objReportCrystal.Section1.ReportObjects("txtNumero")
        TextObj(4).Text = nNF
        TextObj(5) = objReportCrystal.Section1.ReportObjects("txtSerie")
        TextObj(5).Text = SerieDest
        TextObj(6) = objReportCrystal.Section1.ReportObjects("txtDestinatario") 'Destinatario
        TextObj(6).Text = Prezado
        TextObj(7) = objReportCrystal.Section1.ReportObjects("txtRazaoEmitente") 'Emitente
        TextObj(7).Text = XNome
        TextObj(8) = objReportCrystal.Section1.ReportObjects("txtEnderecoEmitente")
        TextObj(8).Text = EndEmit
        TextObj(9) = objReportCrystal.Section1.ReportObjects("txtCNPJ") 'CNPJ
        TextObj(9).Text = clsFuncoes.AddPonto(CNPJ, "J")
        TextObj(10) = objReportCrystal.Section1.ReportObjects("txtIE")
        TextObj(10).Text = IE
        TextObj(11) = objReportCrystal.Section1.ReportObjects("txtNumSeq")
        TextObj(11).Text = "Nº " & NumeroEvento

        ' Same section rules as GerarEvento. An unknown type suppresses nothing.
        Select Case (parTipoEvento)
            ' The section suppression and field texts match GerarEvento case by case.
            Case "CCe"
                objReportCrystal.PageHeaderSection4.SectionFormat.EnableSuppress = True
                TextObj(12) = objReportCrystal.Section1.ReportObjects("txtSubTitulo")
                TextObj(12).Text = "REF.: CONFERÊNCIA DE DOCUMENTO FISCAL E COMUNICAÇÕES DE INCORREÇÕES"
                TextObj(13) = objReportCrystal.Section1.ReportObjects("txtCorrecao")
                TextObj(13).Text = xCorrecao
                TextObj(14) = objReportCrystal.Section1.ReportObjects("txtTitulo")
                TextObj(14).Text = "Carta de Correção Eletrônica"
                TextObj(15) = objReportCrystal.Section1.ReportObjects("txtCondUso")
                TextObj(15).Text = xCondUso
            Case "Cancelamento"
                objReportCrystal.PageHeaderSection1.SectionFormat.EnableSuppress = True
                objReportCrystal.PageHeaderSection3.SectionFormat.EnableSuppress = True
                TextObj(12) = objReportCrystal.Section1.ReportObjects("txtSubTitulo")
                TextObj(12).Text = "Evento de Cancelamento de Nota Fiscal Eletrônica."
                TextObj(13) = objReportCrystal.Section1.ReportObjects("txtJustificativa")
                TextObj(13).Text = xJust
                TextObj(14) = objReportCrystal.Section1.ReportObjects("txtTitulo")
                TextObj(14).Text = "Cancelamento de NF-e"

        End Select

        LogoEmitente = New System.Windows.Forms.PictureBox
        LogoEmitente.Size = New Size(361, 104)
        'Gerar imagem Barcode
        Barcode = New BarcodeLib.Barcode(chNFe, BarcodeLib.TYPE.CODE128C)
        ' The barcode is 350 pixels wide, as in GerarEvento.
        LogoEmitente.Image = Barcode.Encode(BarcodeLib.TYPE.CODE128C, chNFe, 350, 150)
        'Gerar barcode para datatable
        DtLogo = New DataTable
        DtLogo.Columns.Add(New DataColumn("PlanoFundo", GetType(Byte())))
        DtLogo.Rows.Add()
        Array = converteimagem(LogoEmitente.Image)
        DtLogo.Rows(0)("PlanoFundo") = Array
        frmDanfe.strCaminho(0) = CaminhoXml
        DtItens = New DataTable
        'Pictures
        Logomarca = New System.Windows.Forms.PictureBox
        Logomarca.Size = New Size(361, 104)
        If parLogo = True Then
            If File.Exists(PastaArquivos & "\logo.jpg") Then
                Logomarca.Image = LogoTipo
            End If
        Else
            If File.Exists(PastaArquivos & "\logovazio.jpg") Then
                Logomarca.Image = Image.FromFile(PastaArquivos & "\logovazio.jpg")
            End If
        End If
        If Logomarca.Image Is Nothing = False Then
            DtItens.Columns.Add(New DataColumn("Logo", GetType(Byte())))
            DtItens.Rows.Add()
            Array = converteimagem(Logomarca.Image)
            DtItens.Rows(0)("Logo") = Array
            Logomarca.Image.Dispose()
        End If

        DtItens.TableName = "Config"
        DtLogo.TableName = "Usuario"
        Objds = New DataSet
        Objds.Tables.Add(DtItens)
        Objds.Tables.Add(DtLogo)
        objReportCrystal.SetDataSource(Objds)
        frmDanfe.strCaminho(0) = CaminhoXml
        If parLogo = True Then
            Try
                Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
                Dim PdfOptions As New CrystalDecisions.Shared.PdfRtfWordFormatOptions
                Dim Caminho = (CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"))

                DiskOpts.DiskFileName = CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf")
                With objReportCrystal.ExportOptions
                    .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                    .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                    .DestinationOptions = DiskOpts
                    .FormatOptions = PdfOptions
                End With

                objReportCrystal.Export()

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
            frmDanfe.strCaminho(1) = (CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"))

            If PastaBackup <> "" Then
                Try
                    'Salvando backup
                    If Not Directory.Exists(PastaBackup) Then Directory.CreateDirectory(PastaBackup)
                    ' Backup copies follow the same rules as in the other methods.
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup).Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace(PastaAutorizadas, PastaBackup)).Replace("xml", "pdf"))
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup)) Then File.Copy(CaminhoXml, CaminhoXml.Replace(PastaAutorizadas, PastaBackup))

                    'Salvando na rede
                    If PastaAutorizadas.Contains("\\") Then
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup").Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace("Autorizadas", "Backup")).Replace("xml", "pdf"))
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup")) Then File.Copy(CaminhoXml, CaminhoXml.Replace("Autorizadas", "Backup"))
                    End If

                Catch ex As Exception

                End Try
            End If
        End If

        ' The viewer and page state follow the same sequence as in the other methods.
        frmDanfe.CrystalReportViewer1.ReportSource = objReportCrystal
        frmDanfe.CrystalReportViewer1.ShowLastPage()
        Dim NumeroPaginas As Integer = frmDanfe.CrystalReportViewer1.GetCurrentPageNumber()
        frmDanfe.intPageFinal = NumeroPaginas
        frmDanfe.intPageAtual = 1
        frmDanfe.CrystalReportViewer1.ShowFirstPage()
        frmDanfe.lblPaginaAtual.Text = frmDanfe.lblPaginaAtual.Tag & "1"
        frmDanfe.lblTotalPagina.Text = frmDanfe.lblTotalPagina.Tag & NumeroPaginas
        frmDanfe.BarCheckItem6.Checked = True
        frmDanfe.strEmailCliente = EmailDestinatario

        frmDanfe.strNumNf = chNFe

        frmDanfe.strCNPJ = clsFuncoes.AddPonto(CNPJ, "J")
        frmDanfe.strTipo = "NF-e"
        frmDanfe.Show()
        Return Nothing
    End Function

    ''' <summary>
    ''' Same output as GerarInutilizacao, read with XmlDocument. The range key is assembled from the
    ''' infInut fields instead of the Id attribute.
    ''' </summary>
    Public Shared Function GerarInutilizacaoAccess(ByVal CaminhoXml As String, ByVal parLogo As Boolean) As Object

        Dim Barcode As BarcodeLib.Barcode
        Dim objReportCrystal As CrystalReport2 = New CrystalReport2()
        Dim Objds As DataSet
        Dim DtLogo As DataTable, DtItens As DataTable
        Dim Array() As Byte
        Dim Logomarca As System.Windows.Forms.PictureBox
        Dim LogoEmitente As System.Windows.Forms.PictureBox
        ' Slots 0 to 20 are written.
        Dim TextObj(21) As CrystalDecisions.CrystalReports.Engine.TextObject

        Dim xdoc As XmlDocument = New XmlDocument
        xdoc.XmlResolver = Nothing
        Dim xnm As XmlNamespaceManager = New XmlNamespaceManager(xdoc.NameTable)
        xnm.AddNamespace("nfe", "http://www.portalfiscal.inf.br/nfe")
        ' The path must point at the procInut form, because every query below starts there.
        xdoc.Load(CaminhoXml)
        Dim Node As XmlNode

        'Inutilização
        Node = xdoc.SelectSingleNode("nfe:procInut", xnm)
        ' Every identifying part of the voiding starts empty and is filled from
        ' procInut/inutNFe/infInut.
        Dim REFERENTE As String = ""
        Dim Modelo As String = ""
        Dim Serie As String = ""
        Dim cUF As String = ""
        Dim NumIni As String = ""
        Dim NumFinal As String = ""
        Dim CNPJ As String = ""
        Dim Ano As String = ""

        ' The root's children are walked by name, and only inutNFe and then infInut are entered.
        For Each Item As XmlNode In Node
            Select Case Item.Name
                Case "inutNFe"
                    For Each ChildItem As XmlNode In Item
                        Select Case ChildItem.Name
                            Case "infInut"
                                For Each ItemInut As XmlNode In ChildItem
                                    Select Case ItemInut.Name
                                        Case "cUF"
                                            cUF = ItemInut.InnerText
                                        Case "ano"
                                            Ano = ItemInut.InnerText
                                        Case "CNPJ"
                                            CNPJ = ItemInut.InnerText
                                        Case "mod"
                                            Modelo = ItemInut.InnerText
                                        Case "serie"
                                            Serie = ItemInut.InnerText
                                        Case "nNFIni"
                                            NumIni = ItemInut.InnerText
                                        Case "nNFFin"
                                            NumFinal = ItemInut.InnerText
                                        Case "xJust"
                                            REFERENTE = ItemInut.InnerText
                                    End Select
                                Next
                        End Select
                    Next
            End Select
        Next

        ' Builds the key of the voided range from cUF, ano, CNPJ and mod as written, then serie
        ' padded to 3 digits and the initial and final numbers padded to 9 each. Example: serie
        ' "1", nNFIni "15", nNFFin "20" give "001", "000000015", "000000020". CInt throws on empty
        ' values.
        Dim ChaveNfe As String = cUF & Ano & CNPJ & Modelo & Format(CInt(Serie), "000") & Format(CInt(NumIni), "000000000") & Format(CInt(NumFinal), "000000000")

        'Retorno
        Node = xdoc.SelectSingleNode("nfe:procInut", xnm)
        Dim dhEvento As String = ""
        Dim xMotivo As String = ""
        Dim nProt As String = ""

        ' A second pass over the same root picks retInutNFe/infInut for the receipt data.
        For Each Item As XmlNode In Node
            Select Case Item.Name
                Case "retInutNFe"
                    For Each ChildItem As XmlNode In Item
                        Select Case ChildItem.Name
                            Case "infInut"
                                For Each ItemRet As XmlNode In ChildItem
                                    Select Case ItemRet.Name
                                        Case "dhRecbto"
                                            dhEvento = ItemRet.InnerText
                                        Case "xMotivo"
                                            xMotivo = ItemRet.InnerText
                                        Case "nProt"
                                            nProt = ItemRet.InnerText
                                    End Select
                                Next
                        End Select
                    Next
            End Select
        Next

        ' Same trimming as the other event dates. An empty dhRecbto makes Substring throw.
        dhEvento = dhEvento.Substring(0, 19).Replace("T", " ")
        ' The trimmed text is converted for display as dd/MM/yyyy HH:mm:ss.
        dhEvento = Format(CDate(dhEvento), "dd/MM/yyyy HH:mm:ss")

        'Pegando na pasta autorizada
        Dim CaminhoFinal As String = ""
        ' Issuer data come from the first .xml file in PastaAutorizadas, whichever note it is.
        ' With no file there, CaminhoFinal stays empty and xdoc.Load throws.
        If Directory.Exists(PastaAutorizadas) Then
            ' The first path that GetFiles returns is taken, with no check of its content.
            Dim Arquivos As System.Array = Directory.GetFiles(PastaAutorizadas, "*.xml")
            For i = 0 To Arquivos.Length - 1
                Dim Arquivo As String = Arquivos(i)
                If File.Exists(Arquivo) Then
                    CaminhoFinal = Arquivo
                    Exit For
                End If
            Next
        End If

        ' Email stays empty, because a voiding has no recipient.
        Dim Email As String = ""
        ' The authorised file's elements are in the NF-e namespace too.
        xnm.AddNamespace("nfe", "http://www.portalfiscal.inf.br/nfe")
        ' xdoc is replaced by the authorised file, and procInut is no longer reachable, so its
        ' values were copied out first.
        xdoc.Load(CaminhoFinal)
        ' emit must exist in that file, because a Nothing node makes the loop throw.
        Node = xdoc.SelectSingleNode("nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:emit", xnm)
        Dim NomeEmit As String = "", IEEmit As String = "", xLgr As String = "", Nro As String = "", Mun As String = "", Bair As String = "", CEP As String = "", Uf As String = "", fone As String = ""

        For Each Item As XmlNode In Node
            Select Case Item.Name
                Case "CNPJ"
                    ' CNPJ is overwritten with the issuer's only after ChaveNfe was built. The key
                    ' therefore keeps the CNPJ from the voiding request.
                    CNPJ = Item.InnerText
                Case "xNome"
                    NomeEmit = Item.InnerText
                Case "enderEmit"
                    For Each ChildItem As XmlNode In Item.ChildNodes
                        Select Case ChildItem.Name
                            Case "fone"
                                If Item.InnerText <> "" Then
                                    fone = " FONE: " & clsFuncoes.AddPonto(ChildItem.InnerText, "Telefone")
                                End If
                            Case "xLgr"
                                xLgr = ChildItem.InnerText
                            Case "nro"
                                Nro = ChildItem.InnerText
                            Case "xBairro"
                                Bair = ChildItem.InnerText
                            Case "xMun"
                                Mun = ChildItem.InnerText
                            Case "UF"
                                Uf = ChildItem.InnerText
                            Case "CEP"
                                CEP = clsFuncoes.AddPonto(ChildItem.InnerText, "CEP")
                        End Select
                    Next
                Case "IE"
                    IEEmit = Item.InnerText
            End Select
        Next

        ' The address uses the same layout as in the other methods.
        Dim EnderecoEmitente As String = xLgr & ", " & Nro & " - " & Bair & " " & Mun & " - " & Uf & " CEP: " & CEP & fone

        TextObj(0) = objReportCrystal.Section1.ReportObjects("txtChave") 'Chave
        TextObj(0).Text = ChaveNfe
        TextObj(1) = objReportCrystal.Section1.ReportObjects("txtEmissao") 'Dia
        TextObj(1).Text = dhEvento
        TextObj(2) = objReportCrystal.Section1.ReportObjects("txtProtocolo") 'Protocolo
        TextObj(2).Text = nProt
        TextObj(3) = objReportCrystal.Section1.ReportObjects("txtChaveNfe") 'Referente
        TextObj(3).Text = ChaveNfe
        TextObj(4) = objReportCrystal.Section1.ReportObjects("txtNumero")
        ' The range ends go to txtNumero and txtSerie as written, as in GerarInutilizacao.
        TextObj(4).Text = NumIni
        TextObj(5) = objReportCrystal.Section1.ReportObjects("txtSerie")
        TextObj(5).Text = NumFinal
        TextObj(6) = objReportCrystal.Section1.ReportObjects("txtDestinatario") 'Destinatario
        TextObj(6).Text = ""
        TextObj(7) = objReportCrystal.Section1.ReportObjects("txtRazaoEmitente") 'Emitente
        TextObj(7).Text = NomeEmit
        TextObj(8) = objReportCrystal.Section1.ReportObjects("txtEnderecoEmitente")
        TextObj(8).Text = EnderecoEmitente
        TextObj(9) = objReportCrystal.Section1.ReportObjects("txtCNPJ") 'CNPJ
        TextObj(9).Text = clsFuncoes.AddPonto(CNPJ, "J")
        TextObj(10) = objReportCrystal.Section1.ReportObjects("txtIE")
        TextObj(10).Text = IEEmit
        TextObj(11) = objReportCrystal.Section1.ReportObjects("txtNumSeq")
        TextObj(11).Text = ""
        ' Sections 1 and 3 are hidden, as in GerarInutilizacao.
        objReportCrystal.PageHeaderSection1.SectionFormat.EnableSuppress = True
        objReportCrystal.PageHeaderSection3.SectionFormat.EnableSuppress = True
        TextObj(12) = objReportCrystal.Section1.ReportObjects("txtSubTitulo")
        TextObj(12).Text = xMotivo
        TextObj(13) = objReportCrystal.Section1.ReportObjects("txtJustificativa")
        TextObj(13).Text = REFERENTE
        TextObj(14) = objReportCrystal.Section1.ReportObjects("txtTitulo")
        TextObj(14).Text = "Inutilização de Numeração"
        TextObj(15) = objReportCrystal.Section1.ReportObjects("txtAo")
        TextObj(15).Text = ""
        TextObj(16) = objReportCrystal.Section1.ReportObjects("txtPrezado")
        TextObj(16).Text = ""
        TextObj(17) = objReportCrystal.Section1.ReportObjects("txtDados")
        TextObj(17).Text = "Dados Inutilização"
        TextObj(18) = objReportCrystal.Section1.ReportObjects("txtNum")
        TextObj(18).Text = "Número Inicial"
        TextObj(19) = objReportCrystal.Section1.ReportObjects("txtNumFinal")
        TextObj(19).Text = "Número Final"
        TextObj(20) = objReportCrystal.Section1.ReportObjects("txtJust")
        TextObj(20).Text = "Motivo da Inutilização"

        LogoEmitente = New System.Windows.Forms.PictureBox
        LogoEmitente.Size = New Size(361, 104)
        'Gerar imagem Barcode
        Barcode = New BarcodeLib.Barcode(ChaveNfe, BarcodeLib.TYPE.CODE128C)
        ' The barcode encodes the assembled range key at 300 by 150 pixels.
        LogoEmitente.Image = Barcode.Encode(BarcodeLib.TYPE.CODE128C, ChaveNfe, 300, 150)
        'Gerar barcode para datatable
        DtLogo = New DataTable
        DtLogo.Columns.Add(New DataColumn("PlanoFundo", GetType(Byte())))
        DtLogo.Rows.Add()
        Array = converteimagem(LogoEmitente.Image)
        DtLogo.Rows(0)("PlanoFundo") = Array
        frmDanfe.strCaminho(0) = CaminhoXml
        DtItens = New DataTable
        'Pictures
        Logomarca = New System.Windows.Forms.PictureBox
        Logomarca.Size = New Size(361, 104)
        If parLogo = True Then
            If File.Exists(PastaArquivos & "\logo.jpg") Then
                Logomarca.Image = LogoTipo
            End If
        Else
            If File.Exists(PastaArquivos & "\logovazio.jpg") Then
                Logomarca.Image = Image.FromFile(PastaArquivos & "\logovazio.jpg")
            End If
        End If
        If Logomarca.Image Is Nothing = False Then
            DtItens.Columns.Add(New DataColumn("Logo", GetType(Byte())))
            DtItens.Rows.Add()
            Array = converteimagem(Logomarca.Image)
            DtItens.Rows(0)("Logo") = Array
            Logomarca.Image.Dispose()
        End If

        DtItens.TableName = "Config"
        DtLogo.TableName = "Usuario"
        Objds = New DataSet
        Objds.Tables.Add(DtItens)
        Objds.Tables.Add(DtLogo)
        objReportCrystal.SetDataSource(Objds)
        frmDanfe.strCaminho(0) = CaminhoXml
        'Fim das imagens

        If parLogo = True Then
            Try
                Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
                Dim PdfOptions As New CrystalDecisions.Shared.PdfRtfWordFormatOptions

                Dim Caminho = (CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"))
                ' The Inut folder under PastaNotas is created before the export, as in
                ' GerarInutilizacao.
                If Not Directory.Exists(PastaNotas & "\Inut") Then Directory.CreateDirectory(PastaNotas & "\Inut")
                DiskOpts.DiskFileName = CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf")

                With objReportCrystal.ExportOptions
                    .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                    .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                    .DestinationOptions = DiskOpts
                    .FormatOptions = PdfOptions
                End With

                objReportCrystal.Export()

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
            ' strCaminho(1) is set after the Try, as in the other methods.
            frmDanfe.strCaminho(1) = (CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"))
            If PastaBackup <> "" Then
                Try
                    'Salvando backup
                    If Not Directory.Exists(PastaBackup & "\Inut") Then Directory.CreateDirectory(PastaBackup & "\Inut")
                    ' Backup copies follow the same rules as in GerarInutilizacao, after
                    ' PastaBackup\Inut has been created.
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup).Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace(PastaAutorizadas, PastaBackup)).Replace("xml", "pdf"))
                    If Not File.Exists(CaminhoXml.Replace(PastaAutorizadas, PastaBackup)) Then File.Copy(CaminhoXml, CaminhoXml.Replace(PastaAutorizadas, PastaBackup))

                    'Salvando na rede
                    If PastaAutorizadas.Contains("\\") Then
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup").Replace("xml", "pdf")) Then File.Copy(CaminhoXml.Replace("Autorizadas", "Notas").Replace("xml", "pdf"), (CaminhoXml.Replace("Autorizadas", "Backup")).Replace("xml", "pdf"))
                        If Not File.Exists(CaminhoXml.Replace("Autorizadas", "Backup")) Then File.Copy(CaminhoXml, CaminhoXml.Replace("Autorizadas", "Backup"))
                    End If

                Catch ex As Exception

                End Try
            End If
        End If

        ' The viewer and page state follow the same sequence as in the other methods.
        frmDanfe.CrystalReportViewer1.ReportSource = objReportCrystal
        frmDanfe.CrystalReportViewer1.ShowLastPage()
        Dim NumeroPaginas As Integer = frmDanfe.CrystalReportViewer1.GetCurrentPageNumber()
        frmDanfe.intPageFinal = NumeroPaginas
        frmDanfe.intPageAtual = 1
        frmDanfe.CrystalReportViewer1.ShowFirstPage()
        frmDanfe.lblPaginaAtual.Text = frmDanfe.lblPaginaAtual.Tag & "1"
        frmDanfe.lblTotalPagina.Text = frmDanfe.lblTotalPagina.Tag & NumeroPaginas
        frmDanfe.BarCheckItem6.Checked = True
        frmDanfe.strEmailCliente = Email

        ' strNumNf receives the assembled range key.
        frmDanfe.strNumNf = ChaveNfe

        frmDanfe.strCNPJ = clsFuncoes.AddPonto(CNPJ, "J")
        frmDanfe.strTipo = "NF-e"
        frmDanfe.Show()
        Return Nothing
    End Function
End Class
