<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDanfe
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
        Me.btnPrimeira = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnterior = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProxima = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUltima = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckItem6 = New DevExpress.XtraBars.BarCheckItem()
        Me.btnFechar = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.pnlPaginas = New DevExpress.XtraEditors.PanelControl()
        Me.lblPaginaAtual = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalPagina = New DevExpress.XtraEditors.LabelControl()
        Me.pnlEmail = New DevExpress.XtraEditors.PanelControl()
        Me.lblPara = New DevExpress.XtraEditors.LabelControl()
        Me.txtPara = New DevExpress.XtraEditors.TextEdit()
        Me.lblAssunto = New DevExpress.XtraEditors.LabelControl()
        Me.txtAssunto = New DevExpress.XtraEditors.TextEdit()
        Me.lblMensagem = New DevExpress.XtraEditors.LabelControl()
        Me.txtMensagem = New DevExpress.XtraEditors.MemoEdit()
        Me.btnEnviarEmail = New DevExpress.XtraEditors.SimpleButton()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlPaginas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPaginas.SuspendLayout()
        CType(Me.pnlEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEmail.SuspendLayout()
        CType(Me.txtPara.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAssunto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMensagem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnPrimeira, Me.btnAnterior, Me.btnProxima, Me.btnUltima, Me.BarCheckItem6, Me.btnFechar})
        Me.BarManager1.MaxItemId = 6
        '
        'Bar1
        '
        Me.Bar1.BarName = "Ferramentas"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrimeira), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAnterior), New DevExpress.XtraBars.LinkPersistInfo(Me.btnProxima), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUltima), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem6, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnFechar, True)})
        Me.Bar1.Text = "Ferramentas"
        '
        'btnPrimeira
        '
        Me.btnPrimeira.Caption = "Primeira Página"
        Me.btnPrimeira.Id = 0
        Me.btnPrimeira.Name = "btnPrimeira"
        '
        'btnAnterior
        '
        Me.btnAnterior.Caption = "Página Anterior"
        Me.btnAnterior.Id = 1
        Me.btnAnterior.Name = "btnAnterior"
        '
        'btnProxima
        '
        Me.btnProxima.Caption = "Próxima Página"
        Me.btnProxima.Id = 2
        Me.btnProxima.Name = "btnProxima"
        '
        'btnUltima
        '
        Me.btnUltima.Caption = "Última Página"
        Me.btnUltima.Id = 3
        Me.btnUltima.Name = "btnUltima"
        '
        'BarCheckItem6
        '
        Me.BarCheckItem6.Caption = "Enviar por E-mail"
        Me.BarCheckItem6.Id = 4
        Me.BarCheckItem6.Name = "BarCheckItem6"
        '
        'btnFechar
        '
        Me.btnFechar.Caption = "Fechar"
        Me.btnFechar.Id = 5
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 600)
        Me.barDockControlBottom.Size = New System.Drawing.Size(900, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 574)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(900, 26)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 574)
        '
        'pnlPaginas
        '
        Me.pnlPaginas.Controls.Add(Me.lblPaginaAtual)
        Me.pnlPaginas.Controls.Add(Me.lblTotalPagina)
        Me.pnlPaginas.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPaginas.Location = New System.Drawing.Point(0, 26)
        Me.pnlPaginas.Name = "pnlPaginas"
        Me.pnlPaginas.Size = New System.Drawing.Size(900, 28)
        Me.pnlPaginas.TabIndex = 0
        '
        'lblPaginaAtual
        '
        Me.lblPaginaAtual.Location = New System.Drawing.Point(12, 7)
        Me.lblPaginaAtual.Name = "lblPaginaAtual"
        Me.lblPaginaAtual.Size = New System.Drawing.Size(150, 13)
        Me.lblPaginaAtual.TabIndex = 0
        Me.lblPaginaAtual.Tag = "Página: "
        Me.lblPaginaAtual.Text = "Página: "
        '
        'lblTotalPagina
        '
        Me.lblTotalPagina.Location = New System.Drawing.Point(180, 7)
        Me.lblTotalPagina.Name = "lblTotalPagina"
        Me.lblTotalPagina.Size = New System.Drawing.Size(150, 13)
        Me.lblTotalPagina.TabIndex = 1
        Me.lblTotalPagina.Tag = "Total de Páginas: "
        Me.lblTotalPagina.Text = "Total de Páginas: "
        '
        'pnlEmail
        '
        Me.pnlEmail.Controls.Add(Me.lblPara)
        Me.pnlEmail.Controls.Add(Me.txtPara)
        Me.pnlEmail.Controls.Add(Me.lblAssunto)
        Me.pnlEmail.Controls.Add(Me.txtAssunto)
        Me.pnlEmail.Controls.Add(Me.lblMensagem)
        Me.pnlEmail.Controls.Add(Me.txtMensagem)
        Me.pnlEmail.Controls.Add(Me.btnEnviarEmail)
        Me.pnlEmail.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlEmail.Location = New System.Drawing.Point(620, 54)
        Me.pnlEmail.Name = "pnlEmail"
        Me.pnlEmail.Size = New System.Drawing.Size(280, 546)
        Me.pnlEmail.TabIndex = 1
        Me.pnlEmail.Visible = False
        '
        'lblPara
        '
        Me.lblPara.Location = New System.Drawing.Point(10, 10)
        Me.lblPara.Name = "lblPara"
        Me.lblPara.Size = New System.Drawing.Size(100, 13)
        Me.lblPara.TabIndex = 0
        Me.lblPara.Text = "Para:"
        '
        'txtPara
        '
        Me.txtPara.Location = New System.Drawing.Point(10, 28)
        Me.txtPara.Name = "txtPara"
        Me.txtPara.Size = New System.Drawing.Size(258, 20)
        Me.txtPara.TabIndex = 1
        '
        'lblAssunto
        '
        Me.lblAssunto.Location = New System.Drawing.Point(10, 58)
        Me.lblAssunto.Name = "lblAssunto"
        Me.lblAssunto.Size = New System.Drawing.Size(100, 13)
        Me.lblAssunto.TabIndex = 2
        Me.lblAssunto.Text = "Assunto:"
        '
        'txtAssunto
        '
        Me.txtAssunto.Location = New System.Drawing.Point(10, 76)
        Me.txtAssunto.Name = "txtAssunto"
        Me.txtAssunto.Size = New System.Drawing.Size(258, 20)
        Me.txtAssunto.TabIndex = 3
        '
        'lblMensagem
        '
        Me.lblMensagem.Location = New System.Drawing.Point(10, 106)
        Me.lblMensagem.Name = "lblMensagem"
        Me.lblMensagem.Size = New System.Drawing.Size(100, 13)
        Me.lblMensagem.TabIndex = 4
        Me.lblMensagem.Text = "Mensagem:"
        '
        'txtMensagem
        '
        Me.txtMensagem.Location = New System.Drawing.Point(10, 124)
        Me.txtMensagem.Name = "txtMensagem"
        Me.txtMensagem.Size = New System.Drawing.Size(258, 150)
        Me.txtMensagem.TabIndex = 5
        '
        'btnEnviarEmail
        '
        Me.btnEnviarEmail.Location = New System.Drawing.Point(168, 284)
        Me.btnEnviarEmail.Name = "btnEnviarEmail"
        Me.btnEnviarEmail.Size = New System.Drawing.Size(100, 25)
        Me.btnEnviarEmail.TabIndex = 6
        Me.btnEnviarEmail.Text = "Enviar"
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.DisplayToolbar = False
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 54)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(620, 546)
        Me.CrystalReportViewer1.TabIndex = 2
        '
        'frmDanfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.pnlEmail)
        Me.Controls.Add(Me.pnlPaginas)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.ControlBox = False
        Me.Name = "frmDanfe"
        Me.Text = "DANFE"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlPaginas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPaginas.ResumeLayout(False)
        Me.pnlPaginas.PerformLayout()
        CType(Me.pnlEmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEmail.ResumeLayout(False)
        Me.pnlEmail.PerformLayout()
        CType(Me.txtPara.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAssunto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMensagem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnPrimeira As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnterior As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProxima As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUltima As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCheckItem6 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnFechar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pnlPaginas As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblPaginaAtual As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotalPagina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlEmail As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblPara As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPara As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAssunto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAssunto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMensagem As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMensagem As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnEnviarEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
