<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConNfeTotal
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnImprimir = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFechar = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicial = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.btnPesquisar = New DevExpress.XtraEditors.SimpleButton()
        Me.lblEmitente = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNumNF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerie = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDEmi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNomeDest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCPFDest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVProd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVFrete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVICMS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVIPI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVNF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.salvar = New System.Windows.Forms.SaveFileDialog()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.dtInicial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnImprimir, Me.BarSubItem1, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.btnFechar})
        Me.BarManager1.MaxItemId = 7
        '
        'Bar1
        '
        Me.Bar1.BarName = "Ferramentas"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnImprimir, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarSubItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnFechar, True, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.Text = "Ferramentas"
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "&Imprimir"
        Me.btnImprimir.Glyph = My.Resources.Resources.Impressora
        Me.btnImprimir.Id = 0
        Me.btnImprimir.Name = "btnImprimir"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "E&xportar"
        Me.BarSubItem1.Glyph = My.Resources.Resources.Exportar
        Me.BarSubItem1.Id = 1
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Documento RTF"
        Me.BarButtonItem1.Glyph = My.Resources.Resources.word8
        Me.BarButtonItem1.Id = 2
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Planilha Excel (XLS)"
        Me.BarButtonItem2.Glyph = My.Resources.Resources.excel8
        Me.BarButtonItem2.Id = 3
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Documento PDF"
        Me.BarButtonItem3.Glyph = My.Resources.Resources.acroread
        Me.BarButtonItem3.Id = 4
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Página HTML"
        Me.BarButtonItem4.Glyph = My.Resources.Resources.HTTP
        Me.BarButtonItem4.Id = 5
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'btnFechar
        '
        Me.btnFechar.Caption = "&Fechar"
        Me.btnFechar.Glyph = My.Resources.Resources.Comando_Fechar_32x32
        Me.btnFechar.Id = 6
        Me.btnFechar.Name = "btnFechar"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(900, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 560)
        Me.barDockControlBottom.Size = New System.Drawing.Size(900, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 534)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(900, 26)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 534)
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.dtInicial)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.dtFinal)
        Me.PanelControl1.Controls.Add(Me.btnPesquisar)
        Me.PanelControl1.Controls.Add(Me.lblEmitente)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(900, 44)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Período:"
        '
        'dtInicial
        '
        Me.dtInicial.Location = New System.Drawing.Point(68, 12)
        Me.dtInicial.Name = "dtInicial"
        Me.dtInicial.Size = New System.Drawing.Size(100, 20)
        Me.dtInicial.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(176, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "até"
        '
        'dtFinal
        '
        Me.dtFinal.Location = New System.Drawing.Point(200, 12)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Size = New System.Drawing.Size(100, 20)
        Me.dtFinal.TabIndex = 3
        '
        'btnPesquisar
        '
        Me.btnPesquisar.Location = New System.Drawing.Point(310, 10)
        Me.btnPesquisar.Name = "btnPesquisar"
        Me.btnPesquisar.Size = New System.Drawing.Size(90, 24)
        Me.btnPesquisar.TabIndex = 4
        Me.btnPesquisar.Text = "&Pesquisar"
        '
        'lblEmitente
        '
        Me.lblEmitente.Location = New System.Drawing.Point(420, 15)
        Me.lblEmitente.Name = "lblEmitente"
        Me.lblEmitente.TabIndex = 5
        Me.lblEmitente.Text = "Emitente:"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNumNF, Me.colSerie, Me.colDEmi, Me.colNomeDest, Me.colCPFDest, Me.colVProd, Me.colVDesc, Me.colVFrete, Me.colVICMS, Me.colVST, Me.colVIPI, Me.colVNF, Me.colChave})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colNumNF
        '
        Me.colNumNF.Caption = "Número"
        Me.colNumNF.FieldName = "NumNF"
        Me.colNumNF.Name = "colNumNF"
        Me.colNumNF.SummaryItem.DisplayFormat = "{0} NF-e"
        Me.colNumNF.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.colNumNF.Visible = True
        Me.colNumNF.VisibleIndex = 0
        Me.colNumNF.Width = 70
        '
        'colSerie
        '
        Me.colSerie.Caption = "Série"
        Me.colSerie.FieldName = "Serie"
        Me.colSerie.Name = "colSerie"
        Me.colSerie.Visible = True
        Me.colSerie.VisibleIndex = 1
        Me.colSerie.Width = 40
        '
        'colDEmi
        '
        Me.colDEmi.Caption = "Emissão"
        Me.colDEmi.DisplayFormat.FormatString = "d"
        Me.colDEmi.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDEmi.FieldName = "DEmi"
        Me.colDEmi.Name = "colDEmi"
        Me.colDEmi.Visible = True
        Me.colDEmi.VisibleIndex = 2
        Me.colDEmi.Width = 75
        '
        'colNomeDest
        '
        Me.colNomeDest.Caption = "Destinatário"
        Me.colNomeDest.FieldName = "NomeDest"
        Me.colNomeDest.Name = "colNomeDest"
        Me.colNomeDest.Visible = True
        Me.colNomeDest.VisibleIndex = 3
        Me.colNomeDest.Width = 200
        '
        'colCPFDest
        '
        Me.colCPFDest.Caption = "CNPJ/CPF"
        Me.colCPFDest.FieldName = "CPFDest"
        Me.colCPFDest.Name = "colCPFDest"
        Me.colCPFDest.Visible = True
        Me.colCPFDest.VisibleIndex = 4
        Me.colCPFDest.Width = 110
        '
        'colVProd
        '
        Me.colVProd.Caption = "Produtos"
        Me.colVProd.DisplayFormat.FormatString = "n2"
        Me.colVProd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVProd.FieldName = "VProd"
        Me.colVProd.Name = "colVProd"
        Me.colVProd.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colVProd.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colVProd.Visible = True
        Me.colVProd.VisibleIndex = 5
        Me.colVProd.Width = 80
        '
        'colVDesc
        '
        Me.colVDesc.Caption = "Desconto"
        Me.colVDesc.DisplayFormat.FormatString = "n2"
        Me.colVDesc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVDesc.FieldName = "VDesc"
        Me.colVDesc.Name = "colVDesc"
        Me.colVDesc.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colVDesc.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colVDesc.Visible = True
        Me.colVDesc.VisibleIndex = 6
        Me.colVDesc.Width = 70
        '
        'colVFrete
        '
        Me.colVFrete.Caption = "Frete"
        Me.colVFrete.DisplayFormat.FormatString = "n2"
        Me.colVFrete.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVFrete.FieldName = "VFrete"
        Me.colVFrete.Name = "colVFrete"
        Me.colVFrete.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colVFrete.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colVFrete.Visible = True
        Me.colVFrete.VisibleIndex = 7
        Me.colVFrete.Width = 65
        '
        'colVICMS
        '
        Me.colVICMS.Caption = "ICMS"
        Me.colVICMS.DisplayFormat.FormatString = "n2"
        Me.colVICMS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVICMS.FieldName = "VICMS"
        Me.colVICMS.Name = "colVICMS"
        Me.colVICMS.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colVICMS.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colVICMS.Visible = True
        Me.colVICMS.VisibleIndex = 8
        Me.colVICMS.Width = 65
        '
        'colVST
        '
        Me.colVST.Caption = "ICMS ST"
        Me.colVST.DisplayFormat.FormatString = "n2"
        Me.colVST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVST.FieldName = "VST"
        Me.colVST.Name = "colVST"
        Me.colVST.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colVST.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colVST.Visible = True
        Me.colVST.VisibleIndex = 9
        Me.colVST.Width = 65
        '
        'colVIPI
        '
        Me.colVIPI.Caption = "IPI"
        Me.colVIPI.DisplayFormat.FormatString = "n2"
        Me.colVIPI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVIPI.FieldName = "VIPI"
        Me.colVIPI.Name = "colVIPI"
        Me.colVIPI.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colVIPI.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colVIPI.Visible = True
        Me.colVIPI.VisibleIndex = 10
        Me.colVIPI.Width = 65
        '
        'colVNF
        '
        Me.colVNF.Caption = "Total NF-e"
        Me.colVNF.DisplayFormat.FormatString = "n2"
        Me.colVNF.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVNF.FieldName = "VNF"
        Me.colVNF.Name = "colVNF"
        Me.colVNF.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colVNF.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colVNF.Visible = True
        Me.colVNF.VisibleIndex = 11
        Me.colVNF.Width = 85
        '
        'colChave
        '
        Me.colChave.Caption = "Chave de acesso"
        Me.colChave.FieldName = "Chave"
        Me.colChave.Name = "colChave"
        Me.colChave.Visible = True
        Me.colChave.VisibleIndex = 12
        Me.colChave.Width = 280
        '
        'salvar
        '
        Me.salvar.Filter = "Todos os arquivos|*.*"
        Me.salvar.Title = "Exportar relatório de NF-e emitidas"
        '
        'frmConNfeTotal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmConNfeTotal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório de NF-e Emitidas"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.dtInicial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFechar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtInicial As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnPesquisar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEmitente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNumNF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSerie As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDEmi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNomeDest As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCPFDest As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVProd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVFrete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVICMS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVIPI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVNF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChave As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents salvar As System.Windows.Forms.SaveFileDialog
End Class
