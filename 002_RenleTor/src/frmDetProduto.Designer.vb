<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetProduto
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Me.btnSalvar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFechar = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabProduto = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodProduto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtProduto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lueCFOP = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNfeNCM = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCest = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEXTIPI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUniCom = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtQtdCom = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValCom = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUniTrib = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtQtdTrib = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValTrib = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPedCompra = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumItem = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCodigoANP = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.cboUF = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tabICMS = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.cboRegime = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCST = New DevExpress.XtraEditors.LabelControl()
        Me.cboNfeCST = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cboOrigem = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.cboModBC = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNfeICMS = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRedBC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBCIMCS = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValICMS = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.cboModBCST = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRedBCST = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMVAST = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtICMSST = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBCICMSST = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValICMSST = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCalcCred = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCredAprov = New DevExpress.XtraEditors.TextEdit()
        Me.tabIPI = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCSTIPI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodEnq = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAliquotaIPI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBCIPI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValIPI = New DevExpress.XtraEditors.TextEdit()
        Me.tabPIS = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCSTPIS = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAliquotaPIS = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBCPIS = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValPIS = New DevExpress.XtraEditors.TextEdit()
        Me.tabCOFINS = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCSTCOFINS = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAliquotaCOFINS = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBCCOFINS = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValCOFINS = New DevExpress.XtraEditors.TextEdit()
        Me.tabUFDest = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBCUFDest = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPerFCPUFDest = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPerICMSUFDest = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPerICMSInter = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPerICMSInterPart = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValFCPUFDest = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValICMSUFDest = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValICMSUFRemet = New DevExpress.XtraEditors.TextEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        CType(Me.txtCodProduto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProduto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueCFOP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNfeNCM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEXTIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUniCom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtdCom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValCom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUniTrib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtdTrib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValTrib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCodigoANP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRegime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNfeCST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOrigem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboModBC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNfeICMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRedBC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCIMCS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValICMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboModBCST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRedBCST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMVAST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtICMSST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCICMSST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValICMSST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalcCred.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCredAprov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCSTIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodEnq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAliquotaIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCSTPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAliquotaPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCSTCOFINS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAliquotaCOFINS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCCOFINS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValCOFINS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCUFDest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPerFCPUFDest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPerICMSUFDest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPerICMSInter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPerICMSInterPart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValFCPUFDest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValICMSUFDest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValICMSUFRemet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalvar, Me.btnFechar})
        Me.BarManager1.MaxItemId = 2
        '
        'Bar1
        '
        Me.Bar1.BarName = "Ferramentas"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalvar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnFechar)})
        Me.Bar1.Text = "Ferramentas"
        '
        'btnSalvar
        '
        Me.btnSalvar.Caption = "Salvar"
        Me.btnSalvar.Id = 0
        Me.btnSalvar.Name = "btnSalvar"
        '
        'btnFechar
        '
        Me.btnFechar.Caption = "Fechar"
        Me.btnFechar.Id = 1
        Me.btnFechar.Name = "btnFechar"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 32)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabProduto
        Me.XtraTabControl1.Size = New System.Drawing.Size(680, 278)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabProduto, Me.tabICMS, Me.tabIPI, Me.tabPIS, Me.tabCOFINS, Me.tabUFDest})
        '
        'tabProduto
        '
        Me.tabProduto.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl1, Me.txtCodProduto, Me.LabelControl2, Me.txtProduto, Me.LabelControl3, Me.lueCFOP, Me.LabelControl4, Me.txtNfeNCM, Me.LabelControl5, Me.txtCest, Me.LabelControl6, Me.txtEXTIPI, Me.LabelControl7, Me.txtUniCom, Me.LabelControl8, Me.txtQtdCom, Me.LabelControl9, Me.txtValCom, Me.LabelControl10, Me.txtUniTrib, Me.LabelControl11, Me.txtQtdTrib, Me.LabelControl12, Me.txtValTrib, Me.LabelControl13, Me.txtPedCompra, Me.LabelControl14, Me.txtNumItem, Me.LabelControl15, Me.cboCodigoANP, Me.LabelControl16, Me.cboUF})
        Me.tabProduto.Name = "tabProduto"
        Me.tabProduto.Size = New System.Drawing.Size(674, 250)
        Me.tabProduto.Text = "Produto"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Código"
        '
        'txtCodProduto
        '
        Me.txtCodProduto.Location = New System.Drawing.Point(152, 14)
        Me.txtCodProduto.Name = "txtCodProduto"
        Me.txtCodProduto.Properties.ReadOnly = True
        Me.txtCodProduto.Size = New System.Drawing.Size(170, 20)
        Me.txtCodProduto.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(342, 17)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Produto"
        '
        'txtProduto
        '
        Me.txtProduto.Location = New System.Drawing.Point(482, 14)
        Me.txtProduto.Name = "txtProduto"
        Me.txtProduto.Properties.ReadOnly = True
        Me.txtProduto.Size = New System.Drawing.Size(500, 20)
        Me.txtProduto.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 45)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "CFOP"
        '
        'lueCFOP
        '
        Me.lueCFOP.Location = New System.Drawing.Point(152, 42)
        Me.lueCFOP.Name = "lueCFOP"
        Me.lueCFOP.Properties.DisplayMember = "CFOP"
        Me.lueCFOP.Properties.ValueMember = "CFOP"
        Me.lueCFOP.Properties.NullText = ""
        Me.lueCFOP.Size = New System.Drawing.Size(170, 20)
        Me.lueCFOP.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(342, 45)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "NCM"
        '
        'txtNfeNCM
        '
        Me.txtNfeNCM.Location = New System.Drawing.Point(482, 42)
        Me.txtNfeNCM.Name = "txtNfeNCM"
        Me.txtNfeNCM.Size = New System.Drawing.Size(170, 20)
        Me.txtNfeNCM.TabIndex = 7
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(12, 73)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "CEST"
        '
        'txtCest
        '
        Me.txtCest.Location = New System.Drawing.Point(152, 70)
        Me.txtCest.Name = "txtCest"
        Me.txtCest.Size = New System.Drawing.Size(170, 20)
        Me.txtCest.TabIndex = 9
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(342, 73)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "EX TIPI"
        '
        'txtEXTIPI
        '
        Me.txtEXTIPI.Location = New System.Drawing.Point(482, 70)
        Me.txtEXTIPI.Name = "txtEXTIPI"
        Me.txtEXTIPI.Size = New System.Drawing.Size(170, 20)
        Me.txtEXTIPI.TabIndex = 11
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(12, 101)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "Unid. Comercial"
        '
        'txtUniCom
        '
        Me.txtUniCom.Location = New System.Drawing.Point(152, 98)
        Me.txtUniCom.Name = "txtUniCom"
        Me.txtUniCom.Properties.ReadOnly = True
        Me.txtUniCom.Size = New System.Drawing.Size(170, 20)
        Me.txtUniCom.TabIndex = 13
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(342, 101)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Qtd. Comercial"
        '
        'txtQtdCom
        '
        Me.txtQtdCom.Location = New System.Drawing.Point(482, 98)
        Me.txtQtdCom.Name = "txtQtdCom"
        Me.txtQtdCom.Properties.ReadOnly = True
        Me.txtQtdCom.Size = New System.Drawing.Size(170, 20)
        Me.txtQtdCom.TabIndex = 15
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(12, 129)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.TabIndex = 16
        Me.LabelControl9.Text = "Valor Unit. Comercial"
        '
        'txtValCom
        '
        Me.txtValCom.Location = New System.Drawing.Point(152, 126)
        Me.txtValCom.Name = "txtValCom"
        Me.txtValCom.Properties.ReadOnly = True
        Me.txtValCom.Size = New System.Drawing.Size(170, 20)
        Me.txtValCom.TabIndex = 17
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(342, 129)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.TabIndex = 18
        Me.LabelControl10.Text = "Unid. Tributável"
        '
        'txtUniTrib
        '
        Me.txtUniTrib.Location = New System.Drawing.Point(482, 126)
        Me.txtUniTrib.Name = "txtUniTrib"
        Me.txtUniTrib.Properties.ReadOnly = True
        Me.txtUniTrib.Size = New System.Drawing.Size(170, 20)
        Me.txtUniTrib.TabIndex = 19
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(12, 157)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.TabIndex = 20
        Me.LabelControl11.Text = "Qtd. Tributável"
        '
        'txtQtdTrib
        '
        Me.txtQtdTrib.Location = New System.Drawing.Point(152, 154)
        Me.txtQtdTrib.Name = "txtQtdTrib"
        Me.txtQtdTrib.Properties.ReadOnly = True
        Me.txtQtdTrib.Size = New System.Drawing.Size(170, 20)
        Me.txtQtdTrib.TabIndex = 21
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(342, 157)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.TabIndex = 22
        Me.LabelControl12.Text = "Valor Unit. Tributável"
        '
        'txtValTrib
        '
        Me.txtValTrib.Location = New System.Drawing.Point(482, 154)
        Me.txtValTrib.Name = "txtValTrib"
        Me.txtValTrib.Properties.ReadOnly = True
        Me.txtValTrib.Size = New System.Drawing.Size(170, 20)
        Me.txtValTrib.TabIndex = 23
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(12, 185)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.TabIndex = 24
        Me.LabelControl13.Text = "Pedido de Compra"
        '
        'txtPedCompra
        '
        Me.txtPedCompra.Location = New System.Drawing.Point(152, 182)
        Me.txtPedCompra.Name = "txtPedCompra"
        Me.txtPedCompra.Size = New System.Drawing.Size(170, 20)
        Me.txtPedCompra.TabIndex = 25
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(342, 185)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.TabIndex = 26
        Me.LabelControl14.Text = "Item do Pedido"
        '
        'txtNumItem
        '
        Me.txtNumItem.Location = New System.Drawing.Point(482, 182)
        Me.txtNumItem.Name = "txtNumItem"
        Me.txtNumItem.Size = New System.Drawing.Size(170, 20)
        Me.txtNumItem.TabIndex = 27
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(12, 213)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.TabIndex = 28
        Me.LabelControl15.Text = "Código ANP"
        '
        'cboCodigoANP
        '
        Me.cboCodigoANP.Location = New System.Drawing.Point(152, 210)
        Me.cboCodigoANP.Name = "cboCodigoANP"
        Me.cboCodigoANP.Size = New System.Drawing.Size(170, 20)
        Me.cboCodigoANP.TabIndex = 29
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(342, 213)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.TabIndex = 30
        Me.LabelControl16.Text = "UF de Consumo"
        '
        'cboUF
        '
        Me.cboUF.Location = New System.Drawing.Point(482, 210)
        Me.cboUF.Name = "cboUF"
        Me.cboUF.Properties.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.cboUF.Size = New System.Drawing.Size(170, 20)
        Me.cboUF.TabIndex = 31
        '
        'tabICMS
        '
        Me.tabICMS.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl17, Me.cboRegime, Me.lblCST, Me.cboNfeCST, Me.LabelControl18, Me.cboOrigem, Me.LabelControl19, Me.cboModBC, Me.LabelControl20, Me.txtNfeICMS, Me.LabelControl21, Me.txtRedBC, Me.LabelControl22, Me.txtBCIMCS, Me.LabelControl23, Me.txtValICMS, Me.LabelControl24, Me.cboModBCST, Me.LabelControl25, Me.txtRedBCST, Me.LabelControl26, Me.txtMVAST, Me.LabelControl27, Me.txtICMSST, Me.LabelControl28, Me.txtBCICMSST, Me.LabelControl29, Me.txtValICMSST, Me.LabelControl30, Me.txtCalcCred, Me.LabelControl31, Me.txtCredAprov})
        Me.tabICMS.Name = "tabICMS"
        Me.tabICMS.Size = New System.Drawing.Size(674, 250)
        Me.tabICMS.Text = "ICMS"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(12, 17)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.TabIndex = 32
        Me.LabelControl17.Text = "Regime"
        '
        'cboRegime
        '
        Me.cboRegime.Location = New System.Drawing.Point(152, 14)
        Me.cboRegime.Name = "cboRegime"
        Me.cboRegime.Enabled = False
        Me.cboRegime.Properties.Items.AddRange(New Object() {"Tributação Normal", "Simples Nacional"})
        Me.cboRegime.Size = New System.Drawing.Size(170, 20)
        Me.cboRegime.TabIndex = 33
        '
        'lblCST
        '
        Me.lblCST.Location = New System.Drawing.Point(342, 17)
        Me.lblCST.Name = "lblCST"
        Me.lblCST.TabIndex = 34
        Me.lblCST.Text = "CST"
        '
        'cboNfeCST
        '
        Me.cboNfeCST.Location = New System.Drawing.Point(482, 14)
        Me.cboNfeCST.Name = "cboNfeCST"
        Me.cboNfeCST.Size = New System.Drawing.Size(170, 20)
        Me.cboNfeCST.TabIndex = 35
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(12, 45)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.TabIndex = 36
        Me.LabelControl18.Text = "Origem"
        '
        'cboOrigem
        '
        Me.cboOrigem.Location = New System.Drawing.Point(152, 42)
        Me.cboOrigem.Name = "cboOrigem"
        Me.cboOrigem.Properties.Items.AddRange(New Object() {"0 - Nacional, exceto as indicadas nos códigos 3, 4, 5 e 8", "1 - Estrangeira - Importação direta, exceto a indicada no código 6", "2 - Estrangeira - Adquirida no mercado interno, exceto a indicada no código 7", "3 - Nacional, com Conteúdo de Importação superior a 40% e inferior ou igual a 70%", "4 - Nacional, produzida conforme os processos produtivos básicos", "5 - Nacional, com Conteúdo de Importação inferior ou igual a 40%", "6 - Estrangeira - Importação direta, sem similar nacional, da lista da CAMEX", "7 - Estrangeira - Adquirida no mercado interno, sem similar nacional, da lista da CAMEX", "8 - Nacional, com Conteúdo de Importação superior a 70%"})
        Me.cboOrigem.Size = New System.Drawing.Size(170, 20)
        Me.cboOrigem.TabIndex = 37
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(342, 45)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.TabIndex = 38
        Me.LabelControl19.Text = "Modalidade BC"
        '
        'cboModBC
        '
        Me.cboModBC.Location = New System.Drawing.Point(482, 42)
        Me.cboModBC.Name = "cboModBC"
        Me.cboModBC.Properties.Items.AddRange(New Object() {"0 - Margem Valor Agregado (%)", "1 - Pauta (valor)", "2 - Preço Tabelado Máximo (valor)", "3 - Valor da operação"})
        Me.cboModBC.Size = New System.Drawing.Size(170, 20)
        Me.cboModBC.TabIndex = 39
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(12, 73)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.TabIndex = 40
        Me.LabelControl20.Text = "Alíquota ICMS (%)"
        '
        'txtNfeICMS
        '
        Me.txtNfeICMS.Location = New System.Drawing.Point(152, 70)
        Me.txtNfeICMS.Name = "txtNfeICMS"
        Me.txtNfeICMS.Size = New System.Drawing.Size(170, 20)
        Me.txtNfeICMS.TabIndex = 41
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(342, 73)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.TabIndex = 42
        Me.LabelControl21.Text = "Redução BC (%)"
        '
        'txtRedBC
        '
        Me.txtRedBC.Location = New System.Drawing.Point(482, 70)
        Me.txtRedBC.Name = "txtRedBC"
        Me.txtRedBC.Size = New System.Drawing.Size(170, 20)
        Me.txtRedBC.TabIndex = 43
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(12, 101)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.TabIndex = 44
        Me.LabelControl22.Text = "BC ICMS"
        '
        'txtBCIMCS
        '
        Me.txtBCIMCS.Location = New System.Drawing.Point(152, 98)
        Me.txtBCIMCS.Name = "txtBCIMCS"
        Me.txtBCIMCS.Properties.ReadOnly = True
        Me.txtBCIMCS.Size = New System.Drawing.Size(170, 20)
        Me.txtBCIMCS.TabIndex = 45
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(342, 101)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.TabIndex = 46
        Me.LabelControl23.Text = "Valor ICMS"
        '
        'txtValICMS
        '
        Me.txtValICMS.Location = New System.Drawing.Point(482, 98)
        Me.txtValICMS.Name = "txtValICMS"
        Me.txtValICMS.Properties.ReadOnly = True
        Me.txtValICMS.Size = New System.Drawing.Size(170, 20)
        Me.txtValICMS.TabIndex = 47
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(12, 129)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.TabIndex = 48
        Me.LabelControl24.Text = "Modalidade BC ST"
        '
        'cboModBCST
        '
        Me.cboModBCST.Location = New System.Drawing.Point(152, 126)
        Me.cboModBCST.Name = "cboModBCST"
        Me.cboModBCST.Properties.Items.AddRange(New Object() {"0 - Preço tabelado ou máximo sugerido", "1 - Lista Negativa (valor)", "2 - Lista Positiva (valor)", "3 - Lista Neutra (valor)", "4 - Margem Valor Agregado (%)", "5 - Pauta (valor)"})
        Me.cboModBCST.Size = New System.Drawing.Size(170, 20)
        Me.cboModBCST.TabIndex = 49
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(342, 129)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.TabIndex = 50
        Me.LabelControl25.Text = "Redução BC ST (%)"
        '
        'txtRedBCST
        '
        Me.txtRedBCST.Location = New System.Drawing.Point(482, 126)
        Me.txtRedBCST.Name = "txtRedBCST"
        Me.txtRedBCST.Size = New System.Drawing.Size(170, 20)
        Me.txtRedBCST.TabIndex = 51
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(12, 157)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.TabIndex = 52
        Me.LabelControl26.Text = "MVA ST (%)"
        '
        'txtMVAST
        '
        Me.txtMVAST.Location = New System.Drawing.Point(152, 154)
        Me.txtMVAST.Name = "txtMVAST"
        Me.txtMVAST.Size = New System.Drawing.Size(170, 20)
        Me.txtMVAST.TabIndex = 53
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(342, 157)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.TabIndex = 54
        Me.LabelControl27.Text = "Alíquota ICMS ST (%)"
        '
        'txtICMSST
        '
        Me.txtICMSST.Location = New System.Drawing.Point(482, 154)
        Me.txtICMSST.Name = "txtICMSST"
        Me.txtICMSST.Size = New System.Drawing.Size(170, 20)
        Me.txtICMSST.TabIndex = 55
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(12, 185)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.TabIndex = 56
        Me.LabelControl28.Text = "BC ICMS ST"
        '
        'txtBCICMSST
        '
        Me.txtBCICMSST.Location = New System.Drawing.Point(152, 182)
        Me.txtBCICMSST.Name = "txtBCICMSST"
        Me.txtBCICMSST.Properties.ReadOnly = True
        Me.txtBCICMSST.Size = New System.Drawing.Size(170, 20)
        Me.txtBCICMSST.TabIndex = 57
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(342, 185)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.TabIndex = 58
        Me.LabelControl29.Text = "Valor ICMS ST"
        '
        'txtValICMSST
        '
        Me.txtValICMSST.Location = New System.Drawing.Point(482, 182)
        Me.txtValICMSST.Name = "txtValICMSST"
        Me.txtValICMSST.Properties.ReadOnly = True
        Me.txtValICMSST.Size = New System.Drawing.Size(170, 20)
        Me.txtValICMSST.TabIndex = 59
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(12, 213)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.TabIndex = 60
        Me.LabelControl30.Text = "Alíquota Crédito SN (%)"
        '
        'txtCalcCred
        '
        Me.txtCalcCred.Location = New System.Drawing.Point(152, 210)
        Me.txtCalcCred.Name = "txtCalcCred"
        Me.txtCalcCred.Size = New System.Drawing.Size(170, 20)
        Me.txtCalcCred.TabIndex = 61
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(342, 213)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.TabIndex = 62
        Me.LabelControl31.Text = "Crédito Aproveitável"
        '
        'txtCredAprov
        '
        Me.txtCredAprov.Location = New System.Drawing.Point(482, 210)
        Me.txtCredAprov.Name = "txtCredAprov"
        Me.txtCredAprov.Properties.ReadOnly = True
        Me.txtCredAprov.Size = New System.Drawing.Size(170, 20)
        Me.txtCredAprov.TabIndex = 63
        '
        'tabIPI
        '
        Me.tabIPI.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl32, Me.cboCSTIPI, Me.LabelControl33, Me.txtCodEnq, Me.LabelControl34, Me.txtAliquotaIPI, Me.LabelControl35, Me.txtBCIPI, Me.LabelControl36, Me.txtValIPI})
        Me.tabIPI.Name = "tabIPI"
        Me.tabIPI.Size = New System.Drawing.Size(674, 250)
        Me.tabIPI.Text = "IPI"
        '
        'LabelControl32
        '
        Me.LabelControl32.Location = New System.Drawing.Point(12, 17)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.TabIndex = 64
        Me.LabelControl32.Text = "CST IPI"
        '
        'cboCSTIPI
        '
        Me.cboCSTIPI.Location = New System.Drawing.Point(152, 14)
        Me.cboCSTIPI.Name = "cboCSTIPI"
        Me.cboCSTIPI.Properties.Items.AddRange(New Object() {"00 - Entrada com recuperação de crédito", "01 - Entrada tributada com alíquota zero", "02 - Entrada isenta", "03 - Entrada não-tributada", "04 - Entrada imune", "05 - Entrada com suspensão", "49 - Outras entradas", "50 - Saída tributada", "51 - Saída tributada com alíquota zero", "52 - Saída isenta", "53 - Saída não-tributada", "54 - Saída imune", "55 - Saída com suspensão", "99 - Outras saídas"})
        Me.cboCSTIPI.Size = New System.Drawing.Size(170, 20)
        Me.cboCSTIPI.TabIndex = 65
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(342, 17)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.TabIndex = 66
        Me.LabelControl33.Text = "Cód. Enquadramento"
        '
        'txtCodEnq
        '
        Me.txtCodEnq.Location = New System.Drawing.Point(482, 14)
        Me.txtCodEnq.Name = "txtCodEnq"
        Me.txtCodEnq.Size = New System.Drawing.Size(170, 20)
        Me.txtCodEnq.TabIndex = 67
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(12, 45)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.TabIndex = 68
        Me.LabelControl34.Text = "Alíquota IPI (%)"
        '
        'txtAliquotaIPI
        '
        Me.txtAliquotaIPI.Location = New System.Drawing.Point(152, 42)
        Me.txtAliquotaIPI.Name = "txtAliquotaIPI"
        Me.txtAliquotaIPI.Size = New System.Drawing.Size(170, 20)
        Me.txtAliquotaIPI.TabIndex = 69
        '
        'LabelControl35
        '
        Me.LabelControl35.Location = New System.Drawing.Point(342, 45)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.TabIndex = 70
        Me.LabelControl35.Text = "BC IPI"
        '
        'txtBCIPI
        '
        Me.txtBCIPI.Location = New System.Drawing.Point(482, 42)
        Me.txtBCIPI.Name = "txtBCIPI"
        Me.txtBCIPI.Properties.ReadOnly = True
        Me.txtBCIPI.Size = New System.Drawing.Size(170, 20)
        Me.txtBCIPI.TabIndex = 71
        '
        'LabelControl36
        '
        Me.LabelControl36.Location = New System.Drawing.Point(12, 73)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.TabIndex = 72
        Me.LabelControl36.Text = "Valor IPI"
        '
        'txtValIPI
        '
        Me.txtValIPI.Location = New System.Drawing.Point(152, 70)
        Me.txtValIPI.Name = "txtValIPI"
        Me.txtValIPI.Properties.ReadOnly = True
        Me.txtValIPI.Size = New System.Drawing.Size(170, 20)
        Me.txtValIPI.TabIndex = 73
        '
        'tabPIS
        '
        Me.tabPIS.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl37, Me.cboCSTPIS, Me.LabelControl38, Me.txtAliquotaPIS, Me.LabelControl39, Me.txtBCPIS, Me.LabelControl40, Me.txtValPIS})
        Me.tabPIS.Name = "tabPIS"
        Me.tabPIS.Size = New System.Drawing.Size(674, 250)
        Me.tabPIS.Text = "PIS"
        '
        'LabelControl37
        '
        Me.LabelControl37.Location = New System.Drawing.Point(12, 17)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.TabIndex = 74
        Me.LabelControl37.Text = "CST PIS"
        '
        'cboCSTPIS
        '
        Me.cboCSTPIS.Location = New System.Drawing.Point(152, 14)
        Me.cboCSTPIS.Name = "cboCSTPIS"
        Me.cboCSTPIS.Properties.Items.AddRange(New Object() {"01 - Operação Tributável com Alíquota Básica", "02 - Operação Tributável com Alíquota Diferenciada", "03 - Operação Tributável com Alíquota por Unidade de Medida", "04 - Operação Tributável Monofásica - Revenda a Alíquota Zero", "05 - Operação Tributável por Substituição Tributária", "06 - Operação Tributável a Alíquota Zero", "07 - Operação Isenta da Contribuição", "08 - Operação sem Incidência da Contribuição", "09 - Operação com Suspensão da Contribuição", "49 - Outras Operações de Saída", "50 - Operação com Direito a Crédito - Receita Tributada no Mercado Interno", "70 - Operação de Aquisição sem Direito a Crédito", "98 - Outras Operações de Entrada", "99 - Outras Operações"})
        Me.cboCSTPIS.Size = New System.Drawing.Size(170, 20)
        Me.cboCSTPIS.TabIndex = 75
        '
        'LabelControl38
        '
        Me.LabelControl38.Location = New System.Drawing.Point(342, 17)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.TabIndex = 76
        Me.LabelControl38.Text = "Alíquota PIS (%)"
        '
        'txtAliquotaPIS
        '
        Me.txtAliquotaPIS.Location = New System.Drawing.Point(482, 14)
        Me.txtAliquotaPIS.Name = "txtAliquotaPIS"
        Me.txtAliquotaPIS.Size = New System.Drawing.Size(170, 20)
        Me.txtAliquotaPIS.TabIndex = 77
        '
        'LabelControl39
        '
        Me.LabelControl39.Location = New System.Drawing.Point(12, 45)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.TabIndex = 78
        Me.LabelControl39.Text = "BC PIS"
        '
        'txtBCPIS
        '
        Me.txtBCPIS.Location = New System.Drawing.Point(152, 42)
        Me.txtBCPIS.Name = "txtBCPIS"
        Me.txtBCPIS.Properties.ReadOnly = True
        Me.txtBCPIS.Size = New System.Drawing.Size(170, 20)
        Me.txtBCPIS.TabIndex = 79
        '
        'LabelControl40
        '
        Me.LabelControl40.Location = New System.Drawing.Point(342, 45)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.TabIndex = 80
        Me.LabelControl40.Text = "Valor PIS"
        '
        'txtValPIS
        '
        Me.txtValPIS.Location = New System.Drawing.Point(482, 42)
        Me.txtValPIS.Name = "txtValPIS"
        Me.txtValPIS.Properties.ReadOnly = True
        Me.txtValPIS.Size = New System.Drawing.Size(170, 20)
        Me.txtValPIS.TabIndex = 81
        '
        'tabCOFINS
        '
        Me.tabCOFINS.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl41, Me.cboCSTCOFINS, Me.LabelControl42, Me.txtAliquotaCOFINS, Me.LabelControl43, Me.txtBCCOFINS, Me.LabelControl44, Me.txtValCOFINS})
        Me.tabCOFINS.Name = "tabCOFINS"
        Me.tabCOFINS.Size = New System.Drawing.Size(674, 250)
        Me.tabCOFINS.Text = "COFINS"
        '
        'LabelControl41
        '
        Me.LabelControl41.Location = New System.Drawing.Point(12, 17)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.TabIndex = 82
        Me.LabelControl41.Text = "CST COFINS"
        '
        'cboCSTCOFINS
        '
        Me.cboCSTCOFINS.Location = New System.Drawing.Point(152, 14)
        Me.cboCSTCOFINS.Name = "cboCSTCOFINS"
        Me.cboCSTCOFINS.Properties.Items.AddRange(New Object() {"01 - Operação Tributável com Alíquota Básica", "02 - Operação Tributável com Alíquota Diferenciada", "03 - Operação Tributável com Alíquota por Unidade de Medida", "04 - Operação Tributável Monofásica - Revenda a Alíquota Zero", "05 - Operação Tributável por Substituição Tributária", "06 - Operação Tributável a Alíquota Zero", "07 - Operação Isenta da Contribuição", "08 - Operação sem Incidência da Contribuição", "09 - Operação com Suspensão da Contribuição", "49 - Outras Operações de Saída", "50 - Operação com Direito a Crédito - Receita Tributada no Mercado Interno", "70 - Operação de Aquisição sem Direito a Crédito", "98 - Outras Operações de Entrada", "99 - Outras Operações"})
        Me.cboCSTCOFINS.Size = New System.Drawing.Size(170, 20)
        Me.cboCSTCOFINS.TabIndex = 83
        '
        'LabelControl42
        '
        Me.LabelControl42.Location = New System.Drawing.Point(342, 17)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.TabIndex = 84
        Me.LabelControl42.Text = "Alíquota COFINS (%)"
        '
        'txtAliquotaCOFINS
        '
        Me.txtAliquotaCOFINS.Location = New System.Drawing.Point(482, 14)
        Me.txtAliquotaCOFINS.Name = "txtAliquotaCOFINS"
        Me.txtAliquotaCOFINS.Size = New System.Drawing.Size(170, 20)
        Me.txtAliquotaCOFINS.TabIndex = 85
        '
        'LabelControl43
        '
        Me.LabelControl43.Location = New System.Drawing.Point(12, 45)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.TabIndex = 86
        Me.LabelControl43.Text = "BC COFINS"
        '
        'txtBCCOFINS
        '
        Me.txtBCCOFINS.Location = New System.Drawing.Point(152, 42)
        Me.txtBCCOFINS.Name = "txtBCCOFINS"
        Me.txtBCCOFINS.Properties.ReadOnly = True
        Me.txtBCCOFINS.Size = New System.Drawing.Size(170, 20)
        Me.txtBCCOFINS.TabIndex = 87
        '
        'LabelControl44
        '
        Me.LabelControl44.Location = New System.Drawing.Point(342, 45)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.TabIndex = 88
        Me.LabelControl44.Text = "Valor COFINS"
        '
        'txtValCOFINS
        '
        Me.txtValCOFINS.Location = New System.Drawing.Point(482, 42)
        Me.txtValCOFINS.Name = "txtValCOFINS"
        Me.txtValCOFINS.Properties.ReadOnly = True
        Me.txtValCOFINS.Size = New System.Drawing.Size(170, 20)
        Me.txtValCOFINS.TabIndex = 89
        '
        'tabUFDest
        '
        Me.tabUFDest.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl45, Me.txtBCUFDest, Me.LabelControl46, Me.txtPerFCPUFDest, Me.LabelControl47, Me.txtPerICMSUFDest, Me.LabelControl48, Me.txtPerICMSInter, Me.LabelControl49, Me.txtPerICMSInterPart, Me.LabelControl50, Me.txtValFCPUFDest, Me.LabelControl51, Me.txtValICMSUFDest, Me.LabelControl52, Me.txtValICMSUFRemet})
        Me.tabUFDest.Name = "tabUFDest"
        Me.tabUFDest.Size = New System.Drawing.Size(674, 250)
        Me.tabUFDest.Text = "ICMS UF Destino"
        '
        'LabelControl45
        '
        Me.LabelControl45.Location = New System.Drawing.Point(12, 17)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.TabIndex = 90
        Me.LabelControl45.Text = "BC UF Destino"
        '
        'txtBCUFDest
        '
        Me.txtBCUFDest.Location = New System.Drawing.Point(152, 14)
        Me.txtBCUFDest.Name = "txtBCUFDest"
        Me.txtBCUFDest.Properties.ReadOnly = True
        Me.txtBCUFDest.Size = New System.Drawing.Size(170, 20)
        Me.txtBCUFDest.TabIndex = 91
        '
        'LabelControl46
        '
        Me.LabelControl46.Location = New System.Drawing.Point(342, 17)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.TabIndex = 92
        Me.LabelControl46.Text = "FCP UF Destino (%)"
        '
        'txtPerFCPUFDest
        '
        Me.txtPerFCPUFDest.Location = New System.Drawing.Point(482, 14)
        Me.txtPerFCPUFDest.Name = "txtPerFCPUFDest"
        Me.txtPerFCPUFDest.Size = New System.Drawing.Size(170, 20)
        Me.txtPerFCPUFDest.TabIndex = 93
        '
        'LabelControl47
        '
        Me.LabelControl47.Location = New System.Drawing.Point(12, 45)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.TabIndex = 94
        Me.LabelControl47.Text = "Alíquota UF Destino (%)"
        '
        'txtPerICMSUFDest
        '
        Me.txtPerICMSUFDest.Location = New System.Drawing.Point(152, 42)
        Me.txtPerICMSUFDest.Name = "txtPerICMSUFDest"
        Me.txtPerICMSUFDest.Size = New System.Drawing.Size(170, 20)
        Me.txtPerICMSUFDest.TabIndex = 95
        '
        'LabelControl48
        '
        Me.LabelControl48.Location = New System.Drawing.Point(342, 45)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.TabIndex = 96
        Me.LabelControl48.Text = "Alíquota Interestadual (%)"
        '
        'txtPerICMSInter
        '
        Me.txtPerICMSInter.Location = New System.Drawing.Point(482, 42)
        Me.txtPerICMSInter.Name = "txtPerICMSInter"
        Me.txtPerICMSInter.Properties.ReadOnly = True
        Me.txtPerICMSInter.Size = New System.Drawing.Size(170, 20)
        Me.txtPerICMSInter.TabIndex = 97
        '
        'LabelControl49
        '
        Me.LabelControl49.Location = New System.Drawing.Point(12, 73)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.TabIndex = 98
        Me.LabelControl49.Text = "Partilha Destino (%)"
        '
        'txtPerICMSInterPart
        '
        Me.txtPerICMSInterPart.Location = New System.Drawing.Point(152, 70)
        Me.txtPerICMSInterPart.Name = "txtPerICMSInterPart"
        Me.txtPerICMSInterPart.Properties.ReadOnly = True
        Me.txtPerICMSInterPart.Size = New System.Drawing.Size(170, 20)
        Me.txtPerICMSInterPart.TabIndex = 99
        '
        'LabelControl50
        '
        Me.LabelControl50.Location = New System.Drawing.Point(342, 73)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.TabIndex = 100
        Me.LabelControl50.Text = "Valor FCP UF Destino"
        '
        'txtValFCPUFDest
        '
        Me.txtValFCPUFDest.Location = New System.Drawing.Point(482, 70)
        Me.txtValFCPUFDest.Name = "txtValFCPUFDest"
        Me.txtValFCPUFDest.Properties.ReadOnly = True
        Me.txtValFCPUFDest.Size = New System.Drawing.Size(170, 20)
        Me.txtValFCPUFDest.TabIndex = 101
        '
        'LabelControl51
        '
        Me.LabelControl51.Location = New System.Drawing.Point(12, 101)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.TabIndex = 102
        Me.LabelControl51.Text = "Valor ICMS UF Destino"
        '
        'txtValICMSUFDest
        '
        Me.txtValICMSUFDest.Location = New System.Drawing.Point(152, 98)
        Me.txtValICMSUFDest.Name = "txtValICMSUFDest"
        Me.txtValICMSUFDest.Properties.ReadOnly = True
        Me.txtValICMSUFDest.Size = New System.Drawing.Size(170, 20)
        Me.txtValICMSUFDest.TabIndex = 103
        '
        'LabelControl52
        '
        Me.LabelControl52.Location = New System.Drawing.Point(342, 101)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.TabIndex = 104
        Me.LabelControl52.Text = "Valor ICMS UF Remetente"
        '
        'txtValICMSUFRemet
        '
        Me.txtValICMSUFRemet.Location = New System.Drawing.Point(482, 98)
        Me.txtValICMSUFRemet.Name = "txtValICMSUFRemet"
        Me.txtValICMSUFRemet.Properties.ReadOnly = True
        Me.txtValICMSUFRemet.Size = New System.Drawing.Size(170, 20)
        Me.txtValICMSUFRemet.TabIndex = 105
        '
        'frmDetProduto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 318)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDetProduto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Detalhes do Item"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        CType(Me.txtCodProduto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProduto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueCFOP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNfeNCM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEXTIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUniCom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtdCom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValCom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUniTrib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtdTrib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValTrib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCodigoANP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRegime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNfeCST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOrigem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboModBC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNfeICMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRedBC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCIMCS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValICMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboModBCST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRedBCST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMVAST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtICMSST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCICMSST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValICMSST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcCred.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCredAprov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCSTIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodEnq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAliquotaIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCSTPIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAliquotaPIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCPIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValPIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCSTCOFINS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAliquotaCOFINS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCCOFINS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValCOFINS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCUFDest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPerFCPUFDest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPerICMSUFDest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPerICMSInter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPerICMSInterPart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValFCPUFDest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValICMSUFDest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValICMSUFRemet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnSalvar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFechar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabProduto As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodProduto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProduto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueCFOP As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNfeNCM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCest As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEXTIPI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUniCom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtQtdCom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValCom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUniTrib As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtQtdTrib As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValTrib As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPedCompra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNumItem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCodigoANP As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboUF As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents tabICMS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboRegime As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblCST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboNfeCST As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOrigem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboModBC As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNfeICMS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRedBC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBCIMCS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValICMS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboModBCST As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRedBCST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMVAST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtICMSST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBCICMSST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValICMSST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCalcCred As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCredAprov As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tabIPI As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCSTIPI As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodEnq As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAliquotaIPI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBCIPI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValIPI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tabPIS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCSTPIS As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAliquotaPIS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBCPIS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValPIS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tabCOFINS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCSTCOFINS As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAliquotaCOFINS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBCCOFINS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValCOFINS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tabUFDest As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBCUFDest As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPerFCPUFDest As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl47 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPerICMSUFDest As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPerICMSInter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPerICMSInterPart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValFCPUFDest As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValICMSUFDest As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValICMSUFRemet As DevExpress.XtraEditors.TextEdit
End Class
