Option Strict Off
Option Explicit On

'------------------------------------------------------------------------------
' CrystalReport2: event (CC-e, cancellation) and number-voiding document, filled
' by GerarDanfe. Section1 report header holds every field; PageHeaderSection1
' and PageHeaderSection3 carry the CC-e notes, PageHeaderSection4 the
' cancellation/voiding note; each is suppressed for the other documents.
' Positions are in twips.
'------------------------------------------------------------------------------
Public Class CrystalReport2
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The layout is built in code at construction, so each instance holds all nine sections and
    ''' their objects as soon as it exists.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeLayout()
    End Sub

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Indexes 0 to 8 follow the order in which InitializeLayout adds the sections (S1, S2,
            ' PH1 to PH4, S3, S4, S5). For example, PageHeaderSection3 is index 4; reordering the
            ' list changes which section each property returns.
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
    Public ReadOnly Property PageHeaderSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property PageHeaderSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    Private Sub InitializeLayout()
        Dim L As New LayoutRelatorio
        ' S2 and the four page-header sections share this kind. Only S1, PH1, PH3 and PH4 receive
        ' objects below; S2, PH2, S3, S4 and S5 stay empty.
        Dim Area = CrystalDecisions.CrystalReports.Engine.AreaSectionKind.PageHeader
        Dim S1 As New CrystalDecisions.CrystalReports.Engine.Section("Section1", CrystalDecisions.CrystalReports.Engine.AreaSectionKind.ReportHeader)
        Dim S2 As New CrystalDecisions.CrystalReports.Engine.Section("Section2", Area)
        Dim PH1 As New CrystalDecisions.CrystalReports.Engine.Section("PageHeaderSection1", Area)
        Dim PH2 As New CrystalDecisions.CrystalReports.Engine.Section("PageHeaderSection2", Area)
        Dim PH3 As New CrystalDecisions.CrystalReports.Engine.Section("PageHeaderSection3", Area)
        Dim PH4 As New CrystalDecisions.CrystalReports.Engine.Section("PageHeaderSection4", Area)
        Dim S3 As New CrystalDecisions.CrystalReports.Engine.Section("Section3", CrystalDecisions.CrystalReports.Engine.AreaSectionKind.Detail)
        Dim S4 As New CrystalDecisions.CrystalReports.Engine.Section("Section4", CrystalDecisions.CrystalReports.Engine.AreaSectionKind.ReportFooter)
        Dim S5 As New CrystalDecisions.CrystalReports.Engine.Section("Section5", CrystalDecisions.CrystalReports.Engine.AreaSectionKind.PageFooter)
        For Each S In {S1, S2, PH1, PH2, PH3, PH4, S3, S4, S5}
            Me.ReportDefinition.Sections.Add(S)
        Next

        ' Emitente and the document's key
        L.Imagem(S1, "picLogo", "{Config.Logo}", 0, 0, 90, 50)
        ' Coordinates are in points. The logo spans 0 to 90 and the emitente text 95 to 350, while
        ' the image at 356 and txtChave at 354 both end at 539.
        L.Valor(S1, "txtRazaoEmitente", 95, 0, 255, 10, True)
        L.Valor(S1, "txtEnderecoEmitente", 95, 14, 255, 7)
        L.Campo(S1, "CNPJ", "txtCNPJ", 95, 34, 125)
        L.Campo(S1, "INSCRIÇÃO ESTADUAL", "txtIE", 220, 34, 130)
        L.Imagem(S1, "picBarra", "{Usuario.PlanoFundo}", 356, 0, 183, 40)
        L.Valor(S1, "txtChave", 354, 42, 185, 7)
        ' Title
        L.Valor(S1, "txtTitulo", 0, 62, 400, 13, True).Text = "Evento da NF-e"
        ' txtNumSeq takes the remaining 139 points up to 539. It sits beside the title object,
        ' which was given the starting text "Evento da NF-e".
        L.Valor(S1, "txtNumSeq", 400, 62, 139, 11, True)
        L.Valor(S1, "txtSubTitulo", 0, 82, 539, 9)
        ' The registration date and protocol split the full width as 200 + 339.
        L.Campo(S1, "DATA/HORA DO REGISTRO", "txtEmissao", 0, 98, 200)
        L.Campo(S1, "PROTOCOLO", "txtProtocolo", 200, 98, 339)
        ' Addressee and the NF-e
        L.Rotulo(S1, "Ao", 0, 126, 30, 8, True, "txtAo")
        L.Valor(S1, "txtDestinatario", 30, 126, 509)
        ' The trailing argument gives this label the name txtPrezado, as txtAo and txtDados are
        ' named. The notes added to PH1, PH3 and PH4 pass no such name.
        L.Rotulo(S1, "Prezado(s) Senhor(es),", 0, 140, 539, 8, False, "txtPrezado")
        L.Rotulo(S1, "DADOS DA NF-e", 0, 156, 539, 7, True, "txtDados")
        ' Key, number and series split 539 as 300 + 120 + 119. NÚMERO and SÉRIE also receive the
        ' extra names txtNum and txtNumFinal.
        L.Campo(S1, "CHAVE DE ACESSO DA NF-e", "txtChaveNfe", 0, 166, 300)
        L.Campo(S1, "NÚMERO", "txtNumero", 300, 166, 120, "txtNum")
        L.Campo(S1, "SÉRIE", "txtSerie", 420, 166, 119, "txtNumFinal")
        ' Event text
        L.Campo(S1, "CORREÇÃO", "txtCorrecao", 0, 194, 539)
        ' The full-width text fields are stacked 28 points apart at y 194, 222 and 250, and
        ' JUSTIFICATIVA gets the extra name txtJust.
        L.Campo(S1, "JUSTIFICATIVA", "txtJustificativa", 0, 222, 539, "txtJust")
        L.Campo(S1, "CONDIÇÕES DE USO", "txtCondUso", 0, 250, 539)
        ' The report header height is 280 points written in twips (280 × 20 = 5600), which leaves
        ' 30 points below the top of the last field at y 250.
        S1.Height = 280 * 20

        ' Each note section holds one full-width line at y 6, so hiding a section removes its
        ' whole note.
        L.Rotulo(PH1, "As informações acima corrigem a NF-e indicada, nos termos da Carta de Correção Eletrônica registrada.", 0, 6, 539, 8, False)
        L.Rotulo(PH3, "Atenciosamente,", 0, 6, 539, 8, False)
        L.Rotulo(PH4, "Registro efetuado junto à SEFAZ; confira a situação da NF-e no portal da Nota Fiscal Eletrônica.", 0, 6, 539, 8, False)
    End Sub
End Class
