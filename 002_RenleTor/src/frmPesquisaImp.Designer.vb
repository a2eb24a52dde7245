<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisaImp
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
        Me.pnlPesquisa = New DevExpress.XtraEditors.PanelControl()
        Me.lblPesquisa = New DevExpress.XtraEditors.LabelControl()
        Me.txtPesquisa = New DevExpress.XtraEditors.TextEdit()
        Me.btnPesquisar = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlBotoes = New DevExpress.XtraEditors.PanelControl()
        Me.btnSelecionar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNCM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCFOP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRegime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrigem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colICMS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRedBC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMVaST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colICMSST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCSTIPI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerIPI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCSTPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCSTCOFINS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerCOFINS = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.pnlPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPesquisa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBotoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPesquisa.SuspendLayout()
        Me.pnlBotoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlPesquisa
        '
        Me.pnlPesquisa.Controls.Add(Me.btnPesquisar)
        Me.pnlPesquisa.Controls.Add(Me.txtPesquisa)
        Me.pnlPesquisa.Controls.Add(Me.lblPesquisa)
        Me.pnlPesquisa.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPesquisa.Location = New System.Drawing.Point(0, 0)
        Me.pnlPesquisa.Name = "pnlPesquisa"
        Me.pnlPesquisa.Size = New System.Drawing.Size(884, 40)
        Me.pnlPesquisa.TabIndex = 0
        '
        'lblPesquisa
        '
        Me.lblPesquisa.Location = New System.Drawing.Point(10, 13)
        Me.lblPesquisa.Name = "lblPesquisa"
        Me.lblPesquisa.Size = New System.Drawing.Size(120, 13)
        Me.lblPesquisa.TabIndex = 0
        Me.lblPesquisa.Text = "Produto ou NCM:"
        '
        'txtPesquisa
        '
        Me.txtPesquisa.Location = New System.Drawing.Point(135, 10)
        Me.txtPesquisa.Name = "txtPesquisa"
        Me.txtPesquisa.Size = New System.Drawing.Size(300, 20)
        Me.txtPesquisa.TabIndex = 1
        '
        'btnPesquisar
        '
        Me.btnPesquisar.Location = New System.Drawing.Point(441, 8)
        Me.btnPesquisar.Name = "btnPesquisar"
        Me.btnPesquisar.Size = New System.Drawing.Size(90, 23)
        Me.btnPesquisar.TabIndex = 2
        Me.btnPesquisar.Text = "Pesquisar"
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Controls.Add(Me.btnFechar)
        Me.pnlBotoes.Controls.Add(Me.btnSelecionar)
        Me.pnlBotoes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBotoes.Location = New System.Drawing.Point(0, 421)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(884, 40)
        Me.pnlBotoes.TabIndex = 2
        '
        'btnSelecionar
        '
        Me.btnSelecionar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelecionar.Location = New System.Drawing.Point(628, 8)
        Me.btnSelecionar.Name = "btnSelecionar"
        Me.btnSelecionar.Size = New System.Drawing.Size(160, 23)
        Me.btnSelecionar.TabIndex = 0
        Me.btnSelecionar.Text = "Usar esta tributação"
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFechar.Location = New System.Drawing.Point(794, 8)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(80, 23)
        Me.btnFechar.TabIndex = 1
        Me.btnFechar.Text = "Fechar"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 40)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(884, 381)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNome, Me.colNCM, Me.colCest, Me.colCFOP, Me.colRegime, Me.colCST, Me.colOrigem, Me.colICMS, Me.colRedBC, Me.colMVaST, Me.colICMSST, Me.colCSTIPI, Me.colPerIPI, Me.colCSTPIS, Me.colPerPIS, Me.colCSTCOFINS, Me.colPerCOFINS})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colNome
        '
        Me.colNome.Caption = "Produto"
        Me.colNome.FieldName = "Nome"
        Me.colNome.Name = "colNome"
        Me.colNome.Visible = True
        Me.colNome.VisibleIndex = 0
        Me.colNome.Width = 220
        '
        'colNCM
        '
        Me.colNCM.Caption = "NCM"
        Me.colNCM.FieldName = "NCM"
        Me.colNCM.Name = "colNCM"
        Me.colNCM.Visible = True
        Me.colNCM.VisibleIndex = 1
        Me.colNCM.Width = 70
        '
        'colCest
        '
        Me.colCest.Caption = "CEST"
        Me.colCest.FieldName = "Cest"
        Me.colCest.Name = "colCest"
        Me.colCest.Visible = True
        Me.colCest.VisibleIndex = 2
        Me.colCest.Width = 60
        '
        'colCFOP
        '
        Me.colCFOP.Caption = "CFOP"
        Me.colCFOP.FieldName = "CFOP"
        Me.colCFOP.Name = "colCFOP"
        Me.colCFOP.Visible = True
        Me.colCFOP.VisibleIndex = 3
        Me.colCFOP.Width = 45
        '
        'colRegime
        '
        Me.colRegime.Caption = "Regime"
        Me.colRegime.FieldName = "Regime"
        Me.colRegime.Name = "colRegime"
        Me.colRegime.Visible = True
        Me.colRegime.VisibleIndex = 4
        Me.colRegime.Width = 100
        '
        'colCST
        '
        Me.colCST.Caption = "CST/CSOSN"
        Me.colCST.FieldName = "CST"
        Me.colCST.Name = "colCST"
        Me.colCST.Visible = True
        Me.colCST.VisibleIndex = 5
        Me.colCST.Width = 60
        '
        'colOrigem
        '
        Me.colOrigem.Caption = "Origem"
        Me.colOrigem.FieldName = "Origem"
        Me.colOrigem.Name = "colOrigem"
        Me.colOrigem.Visible = True
        Me.colOrigem.VisibleIndex = 6
        Me.colOrigem.Width = 45
        '
        'colICMS
        '
        Me.colICMS.Caption = "% ICMS"
        Me.colICMS.FieldName = "ICMS"
        Me.colICMS.Name = "colICMS"
        Me.colICMS.Visible = True
        Me.colICMS.VisibleIndex = 7
        Me.colICMS.Width = 50
        '
        'colRedBC
        '
        Me.colRedBC.Caption = "% Red. BC"
        Me.colRedBC.FieldName = "RedBC"
        Me.colRedBC.Name = "colRedBC"
        Me.colRedBC.Visible = True
        Me.colRedBC.VisibleIndex = 8
        Me.colRedBC.Width = 60
        '
        'colMVaST
        '
        Me.colMVaST.Caption = "% MVA ST"
        Me.colMVaST.FieldName = "MVaST"
        Me.colMVaST.Name = "colMVaST"
        Me.colMVaST.Visible = True
        Me.colMVaST.VisibleIndex = 9
        Me.colMVaST.Width = 60
        '
        'colICMSST
        '
        Me.colICMSST.Caption = "% ICMS ST"
        Me.colICMSST.FieldName = "ICMSST"
        Me.colICMSST.Name = "colICMSST"
        Me.colICMSST.Visible = True
        Me.colICMSST.VisibleIndex = 10
        Me.colICMSST.Width = 60
        '
        'colCSTIPI
        '
        Me.colCSTIPI.Caption = "CST IPI"
        Me.colCSTIPI.FieldName = "CSTIPI"
        Me.colCSTIPI.Name = "colCSTIPI"
        Me.colCSTIPI.Visible = True
        Me.colCSTIPI.VisibleIndex = 11
        Me.colCSTIPI.Width = 50
        '
        'colPerIPI
        '
        Me.colPerIPI.Caption = "% IPI"
        Me.colPerIPI.FieldName = "PerIPI"
        Me.colPerIPI.Name = "colPerIPI"
        Me.colPerIPI.Visible = True
        Me.colPerIPI.VisibleIndex = 12
        Me.colPerIPI.Width = 45
        '
        'colCSTPIS
        '
        Me.colCSTPIS.Caption = "CST PIS"
        Me.colCSTPIS.FieldName = "CSTPIS"
        Me.colCSTPIS.Name = "colCSTPIS"
        Me.colCSTPIS.Visible = True
        Me.colCSTPIS.VisibleIndex = 13
        Me.colCSTPIS.Width = 50
        '
        'colPerPIS
        '
        Me.colPerPIS.Caption = "% PIS"
        Me.colPerPIS.FieldName = "PerPIS"
        Me.colPerPIS.Name = "colPerPIS"
        Me.colPerPIS.Visible = True
        Me.colPerPIS.VisibleIndex = 14
        Me.colPerPIS.Width = 45
        '
        'colCSTCOFINS
        '
        Me.colCSTCOFINS.Caption = "CST COFINS"
        Me.colCSTCOFINS.FieldName = "CSTCOFINS"
        Me.colCSTCOFINS.Name = "colCSTCOFINS"
        Me.colCSTCOFINS.Visible = True
        Me.colCSTCOFINS.VisibleIndex = 15
        Me.colCSTCOFINS.Width = 65
        '
        'colPerCOFINS
        '
        Me.colPerCOFINS.Caption = "% COFINS"
        Me.colPerCOFINS.FieldName = "PerCOFINS"
        Me.colPerCOFINS.Name = "colPerCOFINS"
        Me.colPerCOFINS.Visible = True
        Me.colPerCOFINS.VisibleIndex = 16
        Me.colPerCOFINS.Width = 60
        '
        'frmPesquisaImp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnFechar
        Me.ClientSize = New System.Drawing.Size(884, 461)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Controls.Add(Me.pnlPesquisa)
        Me.Name = "frmPesquisaImp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pesquisa de Tributação"
        CType(Me.pnlPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPesquisa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBotoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPesquisa.ResumeLayout(False)
        Me.pnlBotoes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlPesquisa As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblPesquisa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPesquisa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPesquisar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlBotoes As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSelecionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNCM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCest As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCFOP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRegime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrigem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colICMS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRedBC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMVaST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colICMSST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCSTIPI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPerIPI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCSTPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPerPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCSTCOFINS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPerCOFINS As DevExpress.XtraGrid.Columns.GridColumn
End Class
