''' <summary>
''' Defines an A4 product listing whose data comes from the tbProd table in dsProduto. The caller
''' fills the columns CodigoInterno, CodigoBarra, Nome, Qtd, ValorUnitario and Grupo, and each
''' detail cell binds to one of them as tbProd.Column, so renaming a column breaks its binding. The
''' page header holds a logo, the title and the column captions, the detail band prints one row per
''' record, and the footer shows the print time and Página x de y. Header and detail cells share the
''' same weights, so the captions line up with the values.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class relProduto
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components are disposed only on an explicit Dispose, not from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The constructor only builds the layout. The data is added to tbProd afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Report Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.tabDetalhe = New DevExpress.XtraReports.UI.XRTable
        Me.rowDetalhe = New DevExpress.XtraReports.UI.XRTableRow
        Me.celCodigoInterno = New DevExpress.XtraReports.UI.XRTableCell
        Me.celCodigoBarra = New DevExpress.XtraReports.UI.XRTableCell
        Me.celNome = New DevExpress.XtraReports.UI.XRTableCell
        Me.celQtd = New DevExpress.XtraReports.UI.XRTableCell
        Me.celValorUnitario = New DevExpress.XtraReports.UI.XRTableCell
        Me.celGrupo = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.picLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.tabCabecalho = New DevExpress.XtraReports.UI.XRTable
        Me.rowCabecalho = New DevExpress.XtraReports.UI.XRTableRow
        Me.cabCodigoInterno = New DevExpress.XtraReports.UI.XRTableCell
        Me.cabCodigoBarra = New DevExpress.XtraReports.UI.XRTableCell
        Me.cabNome = New DevExpress.XtraReports.UI.XRTableCell
        Me.cabQtd = New DevExpress.XtraReports.UI.XRTableCell
        Me.cabValorUnitario = New DevExpress.XtraReports.UI.XRTableCell
        Me.cabGrupo = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.dsProduto = New System.Data.DataSet
        Me.tbProd = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        CType(Me.tabDetalhe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabCabecalho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tabDetalhe})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tabDetalhe
        '
        Me.tabDetalhe.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.tabDetalhe.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.tabDetalhe.Location = New System.Drawing.Point(0, 0)
        Me.tabDetalhe.Name = "tabDetalhe"
        Me.tabDetalhe.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowDetalhe})
        Me.tabDetalhe.Size = New System.Drawing.Size(727, 20)
        '
        'rowDetalhe
        '
        Me.rowDetalhe.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCodigoInterno, Me.celCodigoBarra, Me.celNome, Me.celQtd, Me.celValorUnitario, Me.celGrupo})
        Me.rowDetalhe.Name = "rowDetalhe"
        Me.rowDetalhe.Weight = 1
        '
        'celCodigoInterno
        '
        Me.celCodigoInterno.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "tbProd.CodigoInterno")})
        Me.celCodigoInterno.Name = "celCodigoInterno"
        Me.celCodigoInterno.Weight = 0.1238
        '
        'celCodigoBarra
        '
        Me.celCodigoBarra.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "tbProd.CodigoBarra")})
        Me.celCodigoBarra.Name = "celCodigoBarra"
        Me.celCodigoBarra.Weight = 0.1651
        '
        'celNome
        '
        Me.celNome.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "tbProd.Nome")})
        Me.celNome.Name = "celNome"
        Me.celNome.Weight = 0.3576
        '
        'celQtd
        '
        Me.celQtd.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "tbProd.Qtd")})
        Me.celQtd.Name = "celQtd"
        Me.celQtd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.celQtd.Weight = 0.0825
        '
        'celValorUnitario
        '
        Me.celValorUnitario.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "tbProd.ValorUnitario")})
        Me.celValorUnitario.Name = "celValorUnitario"
        Me.celValorUnitario.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.celValorUnitario.Weight = 0.1238
        '
        'celGrupo
        '
        Me.celGrupo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "tbProd.Grupo")})
        Me.celGrupo.Name = "celGrupo"
        Me.celGrupo.Weight = 0.1472
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.picLogo, Me.lblTitulo, Me.tabCabecalho})
        Me.PageHeader.Height = 110
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'picLogo
        '
        Me.picLogo.Location = New System.Drawing.Point(0, 0)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(200, 75)
        Me.picLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'lblTitulo
        '
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitulo.Location = New System.Drawing.Point(217, 25)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(510, 30)
        Me.lblTitulo.Text = "Relação de Produtos"
        Me.lblTitulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tabCabecalho
        '
        Me.tabCabecalho.BackColor = System.Drawing.Color.Gainsboro
        Me.tabCabecalho.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.tabCabecalho.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tabCabecalho.Location = New System.Drawing.Point(0, 85)
        Me.tabCabecalho.Name = "tabCabecalho"
        Me.tabCabecalho.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowCabecalho})
        Me.tabCabecalho.Size = New System.Drawing.Size(727, 22)
        '
        'rowCabecalho
        '
        Me.rowCabecalho.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cabCodigoInterno, Me.cabCodigoBarra, Me.cabNome, Me.cabQtd, Me.cabValorUnitario, Me.cabGrupo})
        Me.rowCabecalho.Name = "rowCabecalho"
        Me.rowCabecalho.Weight = 1
        '
        'cabCodigoInterno
        '
        Me.cabCodigoInterno.Name = "cabCodigoInterno"
        Me.cabCodigoInterno.Text = "Código"
        Me.cabCodigoInterno.Weight = 0.1238
        '
        'cabCodigoBarra
        '
        Me.cabCodigoBarra.Name = "cabCodigoBarra"
        Me.cabCodigoBarra.Text = "Código de Barras"
        Me.cabCodigoBarra.Weight = 0.1651
        '
        'cabNome
        '
        Me.cabNome.Name = "cabNome"
        Me.cabNome.Text = "Descrição"
        Me.cabNome.Weight = 0.3576
        '
        'cabQtd
        '
        Me.cabQtd.Name = "cabQtd"
        Me.cabQtd.Text = "Qtd."
        Me.cabQtd.Weight = 0.0825
        '
        'cabValorUnitario
        '
        Me.cabValorUnitario.Name = "cabValorUnitario"
        Me.cabValorUnitario.Text = "Valor Unitário"
        Me.cabValorUnitario.Weight = 0.1238
        '
        'cabGrupo
        '
        Me.cabGrupo.Name = "cabGrupo"
        Me.cabGrupo.Text = "Grupo"
        Me.cabGrupo.Weight = 0.1472
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.PageFooter.Height = 30
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.Format = "{0:dd/MM/yyyy HH:mm}"
        Me.XrPageInfo1.Location = New System.Drawing.Point(0, 5)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo1.Size = New System.Drawing.Size(200, 20)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo2.Format = "Página {0} de {1}"
        Me.XrPageInfo2.Location = New System.Drawing.Point(527, 5)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Size = New System.Drawing.Size(200, 20)
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'dsProduto
        '
        Me.dsProduto.DataSetName = "dsProduto"
        Me.dsProduto.Tables.AddRange(New System.Data.DataTable() {Me.tbProd})
        '
        'tbProd
        '
        Me.tbProd.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6})
        Me.tbProd.TableName = "tbProd"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "CodigoInterno"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "CodigoBarra"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Nome"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "Qtd"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "ValorUnitario"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "Grupo"
        '
        'relProduto
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.DataMember = "tbProd"
        Me.DataSource = Me.dsProduto
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.tabDetalhe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabCabecalho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents picLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tabCabecalho As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowCabecalho As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' The table is 727 wide: the page width of 827 minus margins of 50 on each side. The cell
    ''' weights add up to 1.0, so Nome gets about 0.3576 × 727 ≈ 260 units.
    ''' </summary>
    Friend WithEvents tabDetalhe As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowDetalhe As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents dsProduto As System.Data.DataSet
    Friend WithEvents tbProd As System.Data.DataTable
    Friend WithEvents cabCodigoInterno As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celCodigoInterno As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cabCodigoBarra As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celCodigoBarra As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cabNome As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celNome As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cabQtd As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celQtd As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cabValorUnitario As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celValorUnitario As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cabGrupo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celGrupo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
End Class
