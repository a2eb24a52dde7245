Option Strict Off
Option Explicit On

'------------------------------------------------------------------------------
' CrystalReport1: DANFE (Documento Auxiliar da NF-e), filled by GerarDanfe.
' Sections: Section1 report header, Section2 page header with the note's fields,
' PageHeaderSection1 homologation notice (suppressed in production),
' PageHeaderSection2 item column titles, Section3 one band per ItensNfe row,
' Section4 report footer, Section5 page footer. Positions are in twips.
'------------------------------------------------------------------------------
Public Class CrystalReport1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The layout is built in code at construction, so each instance holds all seven sections and
    ''' their objects as soon as it exists.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeLayout()
    End Sub

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections(0) is S1, the report header, because InitializeLayout adds it first.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property PageHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    Private Sub InitializeLayout()
        Dim L As New LayoutRelatorio
        ' S2, PH1 and PH2 share this page-header kind, so all three print at the top of each page
        ' in the order they are added.
        Dim Area = CrystalDecisions.CrystalReports.Engine.AreaSectionKind.PageHeader
        Dim S1 As New CrystalDecisions.CrystalReports.Engine.Section("Section1", CrystalDecisions.CrystalReports.Engine.AreaSectionKind.ReportHeader)
        Dim S2 As New CrystalDecisions.CrystalReports.Engine.Section("Section2", Area)
        Dim PH1 As New CrystalDecisions.CrystalReports.Engine.Section("PageHeaderSection1", Area)
        Dim PH2 As New CrystalDecisions.CrystalReports.Engine.Section("PageHeaderSection2", Area)
        Dim S3 As New CrystalDecisions.CrystalReports.Engine.Section("Section3", CrystalDecisions.CrystalReports.Engine.AreaSectionKind.Detail)
        Dim S4 As New CrystalDecisions.CrystalReports.Engine.Section("Section4", CrystalDecisions.CrystalReports.Engine.AreaSectionKind.ReportFooter)
        Dim S5 As New CrystalDecisions.CrystalReports.Engine.Section("Section5", CrystalDecisions.CrystalReports.Engine.AreaSectionKind.PageFooter)
        ' The order of this list fixes the Sections indexes 0 to 6 that the Section1 to Section5
        ' and PageHeaderSection properties return, so reordering it means changing those indexes
        ' too.
        For Each S In {S1, S2, PH1, PH2, S3, S4, S5}
            Me.ReportDefinition.Sections.Add(S)
        Next

        ' Canhoto
        L.Campo(S2, "", "txtREcebemos", 0, 0, 420)
        ' The NF-e label sits at x 420 with width 119 and ends at 539, the right edge used
        ' throughout. Below it, txtNumNF1 (420, width 60) and txtSerie1 (480, width 59) split that
        ' same 119.
        L.Rotulo(S2, "NF-e", 420, 0, 119, 7, True)
        L.Valor(S2, "txtNumNF1", 420, 9, 60)
        L.Valor(S2, "txtSerie1", 480, 9, 59)
        ' Emitente, DANFE and access key
        L.Imagem(S2, "picLogo", "{Config.Logo}", 0, 28, 80, 60)
        ' Coordinates here are in points. The logo spans x 0 to 80, the emitente text starts at 82
        ' and ends at 260, the DANFE block runs from 262 to 352, and the image and key placed at
        ' 356 and 354 both end at 539.
        L.Valor(S2, "txtRazaoEmitente", 82, 28, 178, 9, True)
        L.Valor(S2, "txtFantasiaEmitente", 82, 50, 178)
        L.Valor(S2, "txtEnderecoEmitente", 82, 60, 178, 7)
        L.Rotulo(S2, "DANFE", 262, 28, 90, 10, True)
        L.Rotulo(S2, "DOCUMENTO AUXILIAR DA NOTA FISCAL ELETRÔNICA", 262, 39, 90, 6, False)
        L.Rotulo(S2, "0 - ENTRADA  1 - SAÍDA", 262, 61, 65, 6, False)
        ' Placed at x 330, just to the right of the entry/exit label, which ends at 327.
        L.Valor(S2, "Text15", 330, 62, 20, 10, True)
        L.Valor(S2, "txtNumNF2", 262, 76, 90, 7, True)
        L.Valor(S2, "txtSerie2", 262, 85, 90, 7, True)
        L.Imagem(S2, "picBarra", "{Usuario.PlanoFundo}", 356, 28, 183, 36)
        L.Campo(S2, "CHAVE DE ACESSO", "txtChave", 354, 66, 185)
        ' Each row of fields spans the full 539 points: 300 + 239 here and 270 + 269 on the next
        ' row, with rows 22 points apart.
        L.Campo(S2, "NATUREZA DA OPERAÇÃO", "txtNatOp", 0, 94, 300)
        L.Campo(S2, "PROTOCOLO DE AUTORIZAÇÃO DE USO", "txtProtocolo", 300, 94, 239)
        L.Campo(S2, "INSCRIÇÃO ESTADUAL", "txtIEEmitente", 0, 116, 270)
        L.Campo(S2, "CNPJ", "txtCNPJEmitente", 270, 116, 269)
        ' Destinatário
        L.Titulo(S2, "DESTINATÁRIO / REMETENTE", 140)
        ' The recipient rows at y 150, 172 and 194 each add up to 539, for example 300 + 140 + 99,
        ' and 200 + 100 + 40 + 100 + 99.
        L.Campo(S2, "NOME / RAZÃO SOCIAL", "txtRazaoDest", 0, 150, 300)
        L.Campo(S2, "CNPJ / CPF", "txtCNPJDest", 300, 150, 140)
        L.Campo(S2, "DATA DA EMISSÃO", "txtDataEmissao", 440, 150, 99)
        L.Campo(S2, "ENDEREÇO", "txtEnderecoDest", 0, 172, 240)
        L.Campo(S2, "BAIRRO / DISTRITO", "txtBairroDest", 240, 172, 120)
        L.Campo(S2, "CEP", "txtCepDest", 360, 172, 80)
        L.Campo(S2, "DATA DA SAÍDA/ENTRADA", "txtDataSaiEnt", 440, 172, 99)
        L.Campo(S2, "MUNICÍPIO", "txtCidadeDest", 0, 194, 200)
        L.Campo(S2, "FONE / FAX", "txtTelefoneDest", 200, 194, 100)
        L.Campo(S2, "UF", "txtUFDest", 300, 194, 40)
        L.Campo(S2, "INSCRIÇÃO ESTADUAL", "txtIEDest", 340, 194, 100)
        L.Campo(S2, "HORA DA SAÍDA/ENTRADA", "txtHoraSaiEnt", 440, 194, 99)
        ' Fatura
        L.Titulo(S2, "FATURA / DUPLICATAS", 218)
        ' Twelve instalment slots form a grid of four columns and three rows, using column I Mod 4
        ' and row I \ 4; four widths of 134.75 make 539. Example: I = 5 gives txtParcela6 at x
        ' 134.75, y 238.
        For I = 0 To 11
            L.Valor(S2, "txtParcela" & (I + 1), (I Mod 4) * 134.75, 228 + (I \ 4) * 10, 134.75, 6)
        Next
        ' Cálculo do imposto
        L.Titulo(S2, "CÁLCULO DO IMPOSTO", 260)
        Dim Impostos = {"BASE CÁLC. DO ICMS", "txtBCICMS", "VALOR DO ICMS", "txtValIcms", "BASE CÁLC. ICMS ST", "txtBCIcmsST", "VALOR DO ICMS ST", "txtValIcmsST", "V. APROX. TRIBUTOS", "txtValAprox", "V. TOTAL PRODUTOS", "txtValProd",
                        "VALOR DO FRETE", "txtValFrete", "VALOR DO SEGURO", "txtValSeguro", "DESCONTO", "txtDesconto", "OUTRAS DESPESAS", "txtOutraDesp", "VALOR DO IPI", "txtValIPI", "V. TOTAL DA NOTA", "txtValNF"}
        For I = 0 To 11
            L.Campo(S2, Impostos(I * 2), Impostos(I * 2 + 1), (I Mod 6) * 89.8, 270 + (I \ 6) * 22, 89.8)
        Next
        ' Transportador
        L.Titulo(S2, "TRANSPORTADOR / VOLUMES TRANSPORTADOS", 316)
        ' The transport rows also add up to 539: 180 + 80 + 70 + 60 + 30 + 119 here and 220 + 170
        ' + 30 + 119 on the row below.
        L.Campo(S2, "RAZÃO SOCIAL", "txtRazaoTransp", 0, 326, 180)
        L.Campo(S2, "FRETE POR CONTA", "txtFrete", 180, 326, 80)
        L.Campo(S2, "CÓDIGO ANTT", "txtCodigoANTT", 260, 326, 70)
        L.Campo(S2, "PLACA DO VEÍCULO", "txtPlaca", 330, 326, 60)
        L.Campo(S2, "UF", "txtUFVeiculo", 390, 326, 30)
        L.Campo(S2, "CNPJ / CPF", "txtCNPJTransp", 420, 326, 119)
        L.Campo(S2, "ENDEREÇO", "txtEnderecoTransp", 0, 348, 220)
        L.Campo(S2, "MUNICÍPIO", "txtCidadeTransp", 220, 348, 170)
        L.Campo(S2, "UF", "txtUFTransp", 390, 348, 30)
        L.Campo(S2, "INSCRIÇÃO ESTADUAL", "txtIETransp", 420, 348, 119)
        Dim Volumes = {"QUANTIDADE", "txtQtdVol", "ESPÉCIE", "txtEspVol", "MARCA", "txtMarcaVol", "NUMERAÇÃO", "txtNumVol", "PESO BRUTO", "txtPesoBruto", "PESO LÍQUIDO", "txtPesoLiq"}
        ' Uses the same pair indexing as Impostos, but in a single row of six columns at y 370,
        ' with I * 89.8 as the x position.
        For I = 0 To 5
            L.Campo(S2, Volumes(I * 2), Volumes(I * 2 + 1), I * 89.8, 370, 89.8)
        Next
        ' Dados adicionais
        L.Titulo(S2, "DADOS ADICIONAIS", 394)
        ' The two additional-data boxes split the width as 360 + 179.
        L.Campo(S2, "INFORMAÇÕES COMPLEMENTARES", "txtComplementar", 0, 404, 360)
        L.Campo(S2, "RESERVADO AO FISCO", "txtFisco", 360, 404, 179)

        ' A single full-width line at y 4 is the only content of PH1.
        L.Rotulo(PH1, "SEM VALOR FISCAL - NF-e EMITIDA EM AMBIENTE DE HOMOLOGAÇÃO", 0, 4, 539, 10, True)

        ' Dados dos produtos: titles in PageHeaderSection2, one band per item in Section3.
        L.Titulo(PH2, "DADOS DOS PRODUTOS / SERVIÇOS", 4)
        ' Colunas holds triples of ItensNfe field, column title and width in points. Because it
        ' mixes strings and integers it is an Object array, and its entries convert implicitly
        ' under Option Strict Off. The fifteen widths add up to 539, the same full width as the
        ' header fields.
        Dim Colunas = {"CodInterno", "CÓDIGO", 40, "Produto", "DESCRIÇÃO", 120, "NCM", "NCM/SH", 38, "CSTICMS", "CST", 22, "CFOP", "CFOP", 22, "uCom", "UN", 20,
                       "qCom", "QUANT.", 38, "vUnCom", "V. UNIT.", 38, "vProd", "V. TOTAL", 36, "VBCICMS", "BC ICMS", 34, "ValICMS", "V. ICMS", 30,
                       "ValIPI", "V. IPI", 30, "ICMS", "% ICMS", 20, "PerIPI", "% IPI", 20, "ValAprox", "V. TRIB.", 31}
        Dim X As Single = 0
        ' X accumulates the widths, so each title in PH2 and its field in S3 start at the same x.
        ' For example, the third column, NCM, starts at 40 + 120 = 160.
        For I = 0 To Colunas.Length - 1 Step 3
            L.Rotulo(PH2, Colunas(I + 1), X, 14, Colunas(I + 2), 5.5, True)
            ' FieldObject positions are in twips, so the point values are multiplied by 20;
            ' CÓDIGO's 40 points become 800 twips. The name gets a "1" suffix, so CodInterno1 is
            ' bound to {ItensNfe.CodInterno}, and the height of 200 twips is 10 points.
            Dim Fld As New CrystalDecisions.CrystalReports.Engine.FieldObject With {.Name = Colunas(I) & "1", .DataSource = "{ItensNfe." & Colunas(I) & "}",
                .Left = X * 20, .Top = 0, .Width = Colunas(I + 2) * 20, .Height = 200, .Font = New Font("Arial", 6.0F)}
            S3.ReportObjects.Add(Fld)
            X += Colunas(I + 2)
        Next
        ' The report footer is given 200 twips (10 points) of height and receives no objects here.
        S4.Height = 200
    End Sub

End Class
