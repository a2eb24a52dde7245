<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadProduto
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodBarra = New Campos.NanoCampo()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodInt = New Campos.NanoCampo()
        Me.chkAlterar = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNome = New Campos.NanoCampo()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboUniMed = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkInativar = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cboGrp = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnCadGrp = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cboSet = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnCadSet = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboFabricante = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnCadFor = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLoc = New Campos.NanoCampo()
        Me.lblValCus = New DevExpress.XtraEditors.LabelControl()
        Me.txtValCus = New Campos.NanoCampo()
        Me.txtPor1 = New Campos.NanoCampo()
        Me.grpCalc = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVal = New Campos.NanoCampo()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObs = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cboRegime = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCST = New DevExpress.XtraEditors.LabelControl()
        Me.lblCSOSN = New DevExpress.XtraEditors.LabelControl()
        Me.cboNfeCST = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.cboOrigem = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cboModBC = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNfeICMS = New Campos.NanoCampo()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRedBC = New Campos.NanoCampo()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCalcCred = New Campos.NanoCampo()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.cboModBCST = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRedBCST = New Campos.NanoCampo()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMVAST = New Campos.NanoCampo()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtICMSST = New Campos.NanoCampo()
        Me.btnAddNfe = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.btnExcluirNfe = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCSTIPI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodEnq = New Campos.NanoCampo()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAliquotaIPI = New Campos.NanoCampo()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMIPI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEXTIPI = New Campos.NanoCampo()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGenero = New Campos.NanoCampo()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtQtdN = New Campos.NanoCampo()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCSTPIS = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAliquotaPIS = New Campos.NanoCampo()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCSTCOFINS = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAliquotaCOFINS = New Campos.NanoCampo()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.lueCFOP = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNfeNCM = New Campos.NanoCampo()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCest = New Campos.NanoCampo()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPerICMSUF = New Campos.NanoCampo()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPerFCPUF = New Campos.NanoCampo()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUniCom = New Campos.NanoCampo()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValCom = New Campos.NanoCampo()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUniTrib = New Campos.NanoCampo()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.txtQtdTrib = New Campos.NanoCampo()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValTrib = New Campos.NanoCampo()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCodigoANP = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.cboUF = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnTribPadrao = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInsNfeTodos = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.txtQtdPro = New DevExpress.XtraEditors.TextEdit()
        Me.btnManter = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPadrao = New DevExpress.XtraEditors.SimpleButton()
        Me.tabICMS = New DevExpress.XtraTab.XtraTabPage()
        Me.tabIPI = New DevExpress.XtraTab.XtraTabPage()
        Me.tabPIS = New DevExpress.XtraTab.XtraTabPage()
        Me.tabCOFINS = New DevExpress.XtraTab.XtraTabPage()
        Me.tabDadosNfe = New DevExpress.XtraTab.XtraTabPage()
        Me.pagProduto = New DevExpress.XtraTab.XtraTabPage()
        Me.pagImpostos = New DevExpress.XtraTab.XtraTabPage()
        Me.tabImpostos = New DevExpress.XtraTab.XtraTabControl()
        Me.tabProd = New DevExpress.XtraTab.XtraTabControl()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoInterno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoBarra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnidadeMedida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtd1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorCusto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentagens = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSetor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFabricante = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocacao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInativo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRegime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrigem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModBC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIcms = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRedBC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCalculoCred = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModBCST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRedBCST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMVaST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIcmsST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtAlterar = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.txtAltNfe = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.grd1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.grd3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tbNfe = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.pnlTopo = New DevExpress.XtraEditors.PanelControl()
        Me.grpProd = New DevExpress.XtraEditors.GroupControl()
        Me.DsJalteTor = New RenleTor.dsJalteTor()
        Me.CFOPTableAdapter = New RenleTor.dsJalteTorTableAdapters.CFOPTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.salvar = New System.Windows.Forms.SaveFileDialog()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnSalvar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAlterar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLimpar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExcluir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVisualizar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRelCust = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPesquisa = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        CType(Me.txtCodBarra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodInt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAlterar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUniMed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInativar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGrp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFabricante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValCus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPor1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRegime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNfeCST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOrigem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboModBC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNfeICMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRedBC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalcCred.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboModBCST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRedBCST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMVAST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtICMSST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCSTIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodEnq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAliquotaIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEXTIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtdN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCSTPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAliquotaPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCSTCOFINS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAliquotaCOFINS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueCFOP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNfeNCM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPerICMSUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPerFCPUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUniCom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValCom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUniTrib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtdTrib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValTrib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCodigoANP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtdPro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabImpostos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlterar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltNfe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbNfe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTopo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsJalteTor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc.SuspendLayout()
        Me.tabProd.SuspendLayout()
        Me.pagProduto.SuspendLayout()
        Me.pagImpostos.SuspendLayout()
        Me.tabImpostos.SuspendLayout()
        Me.tabICMS.SuspendLayout()
        Me.tabIPI.SuspendLayout()
        Me.tabPIS.SuspendLayout()
        Me.tabCOFINS.SuspendLayout()
        Me.tabDadosNfe.SuspendLayout()
        Me.grpProd.SuspendLayout()
        Me.pnlTopo.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Código de barras"
        '
        'txtCodBarra
        '
        Me.txtCodBarra.Location = New System.Drawing.Point(10, 26)
        Me.txtCodBarra.Name = "txtCodBarra"
        Me.txtCodBarra.Properties.MaxLength = 14
        Me.txtCodBarra.Size = New System.Drawing.Size(150, 20)
        Me.txtCodBarra.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(170, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Código"
        '
        'txtCodInt
        '
        Me.txtCodInt.Location = New System.Drawing.Point(170, 26)
        Me.txtCodInt.Name = "txtCodInt"
        Me.txtCodInt.Properties.MaxLength = 20
        Me.txtCodInt.Enabled = False
        Me.txtCodInt.Size = New System.Drawing.Size(100, 20)
        Me.txtCodInt.TabIndex = 2
        '
        'chkAlterar
        '
        Me.chkAlterar.Location = New System.Drawing.Point(274, 26)
        Me.chkAlterar.Name = "chkAlterar"
        Me.chkAlterar.Properties.Caption = "Alterar"
        Me.chkAlterar.Size = New System.Drawing.Size(66, 19)
        Me.chkAlterar.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(350, 10)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Descrição"
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(350, 26)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Properties.MaxLength = 120
        Me.txtNome.Size = New System.Drawing.Size(400, 20)
        Me.txtNome.TabIndex = 3
        Me.txtNome.Tag = "Descrição"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(760, 10)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "Unidade"
        '
        'cboUniMed
        '
        Me.cboUniMed.Location = New System.Drawing.Point(760, 26)
        Me.cboUniMed.Name = "cboUniMed"
        Me.cboUniMed.Properties.Items.AddRange(New Object() {"UNIDADE", "JOGO", "KIT", "PESO", "LÍTRO", "METRO", "HORA", "PAR"})
        Me.cboUniMed.Size = New System.Drawing.Size(120, 20)
        Me.cboUniMed.TabIndex = 4
        Me.cboUniMed.Tag = "Unidade"
        '
        'chkInativar
        '
        Me.chkInativar.Location = New System.Drawing.Point(890, 26)
        Me.chkInativar.Name = "chkInativar"
        Me.chkInativar.Properties.Caption = "Inativo"
        Me.chkInativar.Size = New System.Drawing.Size(80, 19)
        Me.chkInativar.TabIndex = 7
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(10, 54)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "Grupo"
        '
        'cboGrp
        '
        Me.cboGrp.Location = New System.Drawing.Point(10, 70)
        Me.cboGrp.Name = "cboGrp"
        Me.cboGrp.Size = New System.Drawing.Size(200, 20)
        Me.cboGrp.TabIndex = 5
        Me.cboGrp.Tag = "Grupo"
        '
        'btnCadGrp
        '
        Me.btnCadGrp.Location = New System.Drawing.Point(212, 69)
        Me.btnCadGrp.Name = "btnCadGrp"
        Me.btnCadGrp.Size = New System.Drawing.Size(24, 22)
        Me.btnCadGrp.TabIndex = 6
        Me.btnCadGrp.Text = "+"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(245, 54)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "Setor"
        '
        'cboSet
        '
        Me.cboSet.Location = New System.Drawing.Point(245, 70)
        Me.cboSet.Name = "cboSet"
        Me.cboSet.Size = New System.Drawing.Size(200, 20)
        Me.cboSet.TabIndex = 7
        '
        'btnCadSet
        '
        Me.btnCadSet.Location = New System.Drawing.Point(447, 69)
        Me.btnCadSet.Name = "btnCadSet"
        Me.btnCadSet.Size = New System.Drawing.Size(24, 22)
        Me.btnCadSet.TabIndex = 8
        Me.btnCadSet.Text = "+"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(480, 54)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "Fabricante"
        '
        'cboFabricante
        '
        Me.cboFabricante.Location = New System.Drawing.Point(480, 70)
        Me.cboFabricante.Name = "cboFabricante"
        Me.cboFabricante.Size = New System.Drawing.Size(250, 20)
        Me.cboFabricante.TabIndex = 9
        '
        'btnCadFor
        '
        Me.btnCadFor.Location = New System.Drawing.Point(732, 69)
        Me.btnCadFor.Name = "btnCadFor"
        Me.btnCadFor.Size = New System.Drawing.Size(24, 22)
        Me.btnCadFor.TabIndex = 10
        Me.btnCadFor.Text = "+"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(765, 54)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "Locação"
        '
        'txtLoc
        '
        Me.txtLoc.Location = New System.Drawing.Point(765, 70)
        Me.txtLoc.Name = "txtLoc"
        Me.txtLoc.Properties.MaxLength = 50
        Me.txtLoc.Size = New System.Drawing.Size(115, 20)
        Me.txtLoc.TabIndex = 11
        '
        'lblValCus
        '
        Me.lblValCus.Location = New System.Drawing.Point(10, 98)
        Me.lblValCus.Name = "lblValCus"
        Me.lblValCus.Size = New System.Drawing.Size(70, 13)
        Me.lblValCus.TabIndex = 0
        Me.lblValCus.Text = "Valor de custo"
        '
        'txtValCus
        '
        Me.txtValCus.Location = New System.Drawing.Point(10, 114)
        Me.txtValCus.Name = "txtValCus"
        Me.txtValCus.Size = New System.Drawing.Size(100, 20)
        Me.txtValCus.TabIndex = 12
        Me.txtValCus.Tag = "Valor de custo"
        '
        'txtPor1
        '
        Me.txtPor1.Location = New System.Drawing.Point(5, 22)
        Me.txtPor1.Name = "txtPor1"
        Me.txtPor1.Size = New System.Drawing.Size(110, 20)
        Me.txtPor1.TabIndex = 13
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(255, 98)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl9.TabIndex = 0
        Me.LabelControl9.Text = "Valor de venda"
        '
        'txtVal
        '
        Me.txtVal.Location = New System.Drawing.Point(255, 114)
        Me.txtVal.Name = "txtVal"
        Me.txtVal.Size = New System.Drawing.Size(100, 20)
        Me.txtVal.TabIndex = 14
        Me.txtVal.Tag = "Valor de venda"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(370, 98)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "Observação"
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(370, 114)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(510, 40)
        Me.txtObs.TabIndex = 15
        '
        'grpCalc
        '
        Me.grpCalc.Controls.Add(Me.txtPor1)
        Me.grpCalc.Location = New System.Drawing.Point(120, 94)
        Me.grpCalc.Name = "grpCalc"
        Me.grpCalc.Size = New System.Drawing.Size(125, 48)
        Me.grpCalc.TabIndex = 20
        Me.grpCalc.Text = "Margem de lucro (%)"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(10, 8)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl11.TabIndex = 0
        Me.LabelControl11.Text = "Regime"
        '
        'cboRegime
        '
        Me.cboRegime.Location = New System.Drawing.Point(10, 24)
        Me.cboRegime.Name = "cboRegime"
        Me.cboRegime.Properties.Items.AddRange(New Object() {"Tributação Normal", "Simples Nacional"})
        Me.cboRegime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboRegime.Size = New System.Drawing.Size(150, 20)
        Me.cboRegime.TabIndex = 16
        Me.cboRegime.Tag = "Regime"
        '
        'lblCST
        '
        Me.lblCST.Location = New System.Drawing.Point(170, 8)
        Me.lblCST.Name = "lblCST"
        Me.lblCST.Size = New System.Drawing.Size(30, 13)
        Me.lblCST.TabIndex = 0
        Me.lblCST.Text = "CST"
        Me.lblCST.Visible = False
        '
        'lblCSOSN
        '
        Me.lblCSOSN.Location = New System.Drawing.Point(170, 8)
        Me.lblCSOSN.Name = "lblCSOSN"
        Me.lblCSOSN.Size = New System.Drawing.Size(40, 13)
        Me.lblCSOSN.TabIndex = 0
        Me.lblCSOSN.Text = "CSOSN"
        '
        'cboNfeCST
        '
        Me.cboNfeCST.Location = New System.Drawing.Point(170, 24)
        Me.cboNfeCST.Name = "cboNfeCST"
        Me.cboNfeCST.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboNfeCST.Size = New System.Drawing.Size(330, 20)
        Me.cboNfeCST.TabIndex = 17
        Me.cboNfeCST.Tag = "CST/CSOSN"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(510, 8)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "Origem"
        '
        'cboOrigem
        '
        Me.cboOrigem.Location = New System.Drawing.Point(510, 24)
        Me.cboOrigem.Name = "cboOrigem"
        Me.cboOrigem.Properties.Items.AddRange(New Object() {"", "0 - Nacional, exceto as indicadas nos códigos 3, 4, 5 e 8", "1 - Estrangeira - Importação direta, exceto a indicada no código 6", "2 - Estrangeira - Adquirida no mercado interno, exceto a indicada no código 7", "3 - Nacional, com Conteúdo de Importação superior a 40% e inferior ou igual a 70%", "4 - Nacional, produzida conforme os processos produtivos básicos", "5 - Nacional, com Conteúdo de Importação inferior ou igual a 40%", "6 - Estrangeira - Importação direta, sem similar nacional, da lista da CAMEX", "7 - Estrangeira - Adquirida no mercado interno, sem similar nacional, da lista da CAMEX", "8 - Nacional, com Conteúdo de Importação superior a 70%"})
        Me.cboOrigem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboOrigem.Size = New System.Drawing.Size(355, 20)
        Me.cboOrigem.TabIndex = 18
        Me.cboOrigem.Tag = "Origem"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(10, 50)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl13.TabIndex = 0
        Me.LabelControl13.Text = "Modalidade BC"
        '
        'cboModBC
        '
        Me.cboModBC.Location = New System.Drawing.Point(10, 66)
        Me.cboModBC.Name = "cboModBC"
        Me.cboModBC.Properties.Items.AddRange(New Object() {"", "0 - Margem Valor Agregado (%)", "1 - Pauta (valor)", "2 - Preço Tabelado Máximo (valor)", "3 - Valor da operação"})
        Me.cboModBC.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboModBC.Size = New System.Drawing.Size(150, 20)
        Me.cboModBC.TabIndex = 19
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(170, 50)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl14.TabIndex = 0
        Me.LabelControl14.Text = "% ICMS"
        '
        'txtNfeICMS
        '
        Me.txtNfeICMS.Location = New System.Drawing.Point(170, 66)
        Me.txtNfeICMS.Name = "txtNfeICMS"
        Me.txtNfeICMS.Properties.MaxLength = 10
        Me.txtNfeICMS.Size = New System.Drawing.Size(70, 20)
        Me.txtNfeICMS.TabIndex = 20
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(250, 50)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl15.TabIndex = 0
        Me.LabelControl15.Text = "% Red. BC"
        '
        'txtRedBC
        '
        Me.txtRedBC.Location = New System.Drawing.Point(250, 66)
        Me.txtRedBC.Name = "txtRedBC"
        Me.txtRedBC.Properties.MaxLength = 10
        Me.txtRedBC.Size = New System.Drawing.Size(70, 20)
        Me.txtRedBC.TabIndex = 21
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(330, 50)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl16.TabIndex = 0
        Me.LabelControl16.Text = "% Crédito SN"
        '
        'txtCalcCred
        '
        Me.txtCalcCred.Location = New System.Drawing.Point(330, 66)
        Me.txtCalcCred.Name = "txtCalcCred"
        Me.txtCalcCred.Properties.MaxLength = 10
        Me.txtCalcCred.Size = New System.Drawing.Size(70, 20)
        Me.txtCalcCred.TabIndex = 22
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(10, 92)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl17.TabIndex = 0
        Me.LabelControl17.Text = "Modalidade BC ST"
        '
        'cboModBCST
        '
        Me.cboModBCST.Location = New System.Drawing.Point(10, 108)
        Me.cboModBCST.Name = "cboModBCST"
        Me.cboModBCST.Properties.Items.AddRange(New Object() {"", "0 - Preço tabelado ou máximo sugerido", "1 - Lista Negativa (valor)", "2 - Lista Positiva (valor)", "3 - Lista Neutra (valor)", "4 - Margem Valor Agregado (%)", "5 - Pauta (valor)"})
        Me.cboModBCST.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboModBCST.Size = New System.Drawing.Size(150, 20)
        Me.cboModBCST.TabIndex = 23
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(170, 92)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl18.TabIndex = 0
        Me.LabelControl18.Text = "% Red. BC ST"
        '
        'txtRedBCST
        '
        Me.txtRedBCST.Location = New System.Drawing.Point(170, 108)
        Me.txtRedBCST.Name = "txtRedBCST"
        Me.txtRedBCST.Properties.MaxLength = 10
        Me.txtRedBCST.Size = New System.Drawing.Size(70, 20)
        Me.txtRedBCST.TabIndex = 24
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(250, 92)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl19.TabIndex = 0
        Me.LabelControl19.Text = "% MVA ST"
        '
        'txtMVAST
        '
        Me.txtMVAST.Location = New System.Drawing.Point(250, 108)
        Me.txtMVAST.Name = "txtMVAST"
        Me.txtMVAST.Properties.MaxLength = 10
        Me.txtMVAST.Size = New System.Drawing.Size(70, 20)
        Me.txtMVAST.TabIndex = 25
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(330, 92)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl20.TabIndex = 0
        Me.LabelControl20.Text = "% ICMS ST"
        '
        'txtICMSST
        '
        Me.txtICMSST.Location = New System.Drawing.Point(330, 108)
        Me.txtICMSST.Name = "txtICMSST"
        Me.txtICMSST.Properties.MaxLength = 10
        Me.txtICMSST.Size = New System.Drawing.Size(70, 20)
        Me.txtICMSST.TabIndex = 26
        '
        'btnAddNfe
        '
        Me.btnAddNfe.Location = New System.Drawing.Point(410, 106)
        Me.btnAddNfe.Name = "btnAddNfe"
        Me.btnAddNfe.Size = New System.Drawing.Size(90, 23)
        Me.btnAddNfe.TabIndex = 27
        Me.btnAddNfe.Text = "Adicionar"
        Me.btnAddNfe.Image = My.Resources.Resources.edit_add
        '
        'btnExcluirNfe
        '
        Me.btnExcluirNfe.Location = New System.Drawing.Point(775, 146)
        Me.btnExcluirNfe.Name = "btnExcluirNfe"
        Me.btnExcluirNfe.Size = New System.Drawing.Size(90, 23)
        Me.btnExcluirNfe.TabIndex = 28
        Me.btnExcluirNfe.Text = "Excluir"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(10, 8)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl21.TabIndex = 0
        Me.LabelControl21.Text = "CST do IPI"
        '
        'cboCSTIPI
        '
        Me.cboCSTIPI.Location = New System.Drawing.Point(10, 24)
        Me.cboCSTIPI.Name = "cboCSTIPI"
        Me.cboCSTIPI.Properties.Items.AddRange(New Object() {"", "00 - Entrada com recuperação de crédito", "01 - Entrada tributada com alíquota zero", "02 - Entrada isenta", "03 - Entrada não-tributada", "04 - Entrada imune", "05 - Entrada com suspensão", "49 - Outras entradas", "50 - Saída tributada", "51 - Saída tributada com alíquota zero", "52 - Saída isenta", "53 - Saída não-tributada", "54 - Saída imune", "55 - Saída com suspensão", "99 - Outras saídas"})
        Me.cboCSTIPI.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboCSTIPI.Size = New System.Drawing.Size(300, 20)
        Me.cboCSTIPI.TabIndex = 29
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(320, 8)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl22.TabIndex = 0
        Me.LabelControl22.Text = "Cód. enquadramento"
        '
        'txtCodEnq
        '
        Me.txtCodEnq.Location = New System.Drawing.Point(320, 24)
        Me.txtCodEnq.Name = "txtCodEnq"
        Me.txtCodEnq.Properties.MaxLength = 3
        Me.txtCodEnq.Size = New System.Drawing.Size(100, 20)
        Me.txtCodEnq.TabIndex = 30
        Me.txtCodEnq.Tag = "Código de enquadramento do IPI"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(430, 8)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl23.TabIndex = 0
        Me.LabelControl23.Text = "% IPI"
        '
        'txtAliquotaIPI
        '
        Me.txtAliquotaIPI.Location = New System.Drawing.Point(430, 24)
        Me.txtAliquotaIPI.Name = "txtAliquotaIPI"
        Me.txtAliquotaIPI.Properties.MaxLength = 10
        Me.txtAliquotaIPI.Size = New System.Drawing.Size(70, 20)
        Me.txtAliquotaIPI.TabIndex = 31
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(510, 8)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl24.TabIndex = 0
        Me.LabelControl24.Text = "Modalidade"
        '
        'cboMIPI
        '
        Me.cboMIPI.Location = New System.Drawing.Point(510, 24)
        Me.cboMIPI.Name = "cboMIPI"
        Me.cboMIPI.Size = New System.Drawing.Size(80, 20)
        Me.cboMIPI.TabIndex = 32
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(10, 50)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl25.TabIndex = 0
        Me.LabelControl25.Text = "EX TIPI"
        '
        'txtEXTIPI
        '
        Me.txtEXTIPI.Location = New System.Drawing.Point(10, 66)
        Me.txtEXTIPI.Name = "txtEXTIPI"
        Me.txtEXTIPI.Properties.MaxLength = 3
        Me.txtEXTIPI.Size = New System.Drawing.Size(60, 20)
        Me.txtEXTIPI.TabIndex = 33
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(80, 50)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl26.TabIndex = 0
        Me.LabelControl26.Text = "Gênero"
        '
        'txtGenero
        '
        Me.txtGenero.Location = New System.Drawing.Point(80, 66)
        Me.txtGenero.Name = "txtGenero"
        Me.txtGenero.Properties.MaxLength = 2
        Me.txtGenero.Size = New System.Drawing.Size(50, 20)
        Me.txtGenero.TabIndex = 34
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(140, 50)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl27.TabIndex = 0
        Me.LabelControl27.Text = "Qtd. unidade"
        '
        'txtQtdN
        '
        Me.txtQtdN.Location = New System.Drawing.Point(140, 66)
        Me.txtQtdN.Name = "txtQtdN"
        Me.txtQtdN.Properties.MaxLength = 12
        Me.txtQtdN.Size = New System.Drawing.Size(80, 20)
        Me.txtQtdN.TabIndex = 35
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(10, 8)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl28.TabIndex = 0
        Me.LabelControl28.Text = "CST do PIS"
        '
        'cboCSTPIS
        '
        Me.cboCSTPIS.Location = New System.Drawing.Point(10, 24)
        Me.cboCSTPIS.Name = "cboCSTPIS"
        Me.cboCSTPIS.Properties.Items.AddRange(New Object() {"", "01 - Operação Tributável com Alíquota Básica", "02 - Operação Tributável com Alíquota Diferenciada", "03 - Operação Tributável com Alíquota por Unidade de Medida", "04 - Operação Tributável Monofásica - Revenda a Alíquota Zero", "05 - Operação Tributável por Substituição Tributária", "06 - Operação Tributável a Alíquota Zero", "07 - Operação Isenta da Contribuição", "08 - Operação sem Incidência da Contribuição", "09 - Operação com Suspensão da Contribuição", "49 - Outras Operações de Saída", "50 - Operação com Direito a Crédito - Vinculada Exclusivamente a Receita Tributada no Mercado Interno", "70 - Operação de Aquisição sem Direito a Crédito", "98 - Outras Operações de Entrada", "99 - Outras Operações"})
        Me.cboCSTPIS.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboCSTPIS.Size = New System.Drawing.Size(450, 20)
        Me.cboCSTPIS.TabIndex = 36
        Me.cboCSTPIS.Tag = "CST do PIS"
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(470, 8)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl29.TabIndex = 0
        Me.LabelControl29.Text = "% PIS"
        '
        'txtAliquotaPIS
        '
        Me.txtAliquotaPIS.Location = New System.Drawing.Point(470, 24)
        Me.txtAliquotaPIS.Name = "txtAliquotaPIS"
        Me.txtAliquotaPIS.Properties.MaxLength = 10
        Me.txtAliquotaPIS.Size = New System.Drawing.Size(70, 20)
        Me.txtAliquotaPIS.TabIndex = 37
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(10, 8)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl30.TabIndex = 0
        Me.LabelControl30.Text = "CST do COFINS"
        '
        'cboCSTCOFINS
        '
        Me.cboCSTCOFINS.Location = New System.Drawing.Point(10, 24)
        Me.cboCSTCOFINS.Name = "cboCSTCOFINS"
        Me.cboCSTCOFINS.Properties.Items.AddRange(New Object() {"", "01 - Operação Tributável com Alíquota Básica", "02 - Operação Tributável com Alíquota Diferenciada", "03 - Operação Tributável com Alíquota por Unidade de Medida", "04 - Operação Tributável Monofásica - Revenda a Alíquota Zero", "05 - Operação Tributável por Substituição Tributária", "06 - Operação Tributável a Alíquota Zero", "07 - Operação Isenta da Contribuição", "08 - Operação sem Incidência da Contribuição", "09 - Operação com Suspensão da Contribuição", "49 - Outras Operações de Saída", "50 - Operação com Direito a Crédito - Vinculada Exclusivamente a Receita Tributada no Mercado Interno", "70 - Operação de Aquisição sem Direito a Crédito", "98 - Outras Operações de Entrada", "99 - Outras Operações"})
        Me.cboCSTCOFINS.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboCSTCOFINS.Size = New System.Drawing.Size(450, 20)
        Me.cboCSTCOFINS.TabIndex = 38
        Me.cboCSTCOFINS.Tag = "CST do COFINS"
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(470, 8)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl31.TabIndex = 0
        Me.LabelControl31.Text = "% COFINS"
        '
        'txtAliquotaCOFINS
        '
        Me.txtAliquotaCOFINS.Location = New System.Drawing.Point(470, 24)
        Me.txtAliquotaCOFINS.Name = "txtAliquotaCOFINS"
        Me.txtAliquotaCOFINS.Properties.MaxLength = 10
        Me.txtAliquotaCOFINS.Size = New System.Drawing.Size(70, 20)
        Me.txtAliquotaCOFINS.TabIndex = 39
        '
        'LabelControl32
        '
        Me.LabelControl32.Location = New System.Drawing.Point(10, 8)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl32.TabIndex = 0
        Me.LabelControl32.Text = "CFOP"
        '
        'lueCFOP
        '
        Me.lueCFOP.Location = New System.Drawing.Point(10, 24)
        Me.lueCFOP.Name = "lueCFOP"
        Me.lueCFOP.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CFOP", "CFOP", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NatOper", "Natureza da operação", 250)})
        Me.lueCFOP.Properties.DisplayMember = "CFOP"
        Me.lueCFOP.Properties.ValueMember = "CFOP"
        Me.lueCFOP.Properties.NullText = ""
        Me.lueCFOP.Properties.DataSource = Me.DsJalteTor.CFOP
        Me.lueCFOP.Size = New System.Drawing.Size(300, 20)
        Me.lueCFOP.TabIndex = 40
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(320, 8)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl33.TabIndex = 0
        Me.LabelControl33.Text = "NCM"
        '
        'txtNfeNCM
        '
        Me.txtNfeNCM.Location = New System.Drawing.Point(320, 24)
        Me.txtNfeNCM.Name = "txtNfeNCM"
        Me.txtNfeNCM.Properties.MaxLength = 8
        Me.txtNfeNCM.Size = New System.Drawing.Size(90, 20)
        Me.txtNfeNCM.TabIndex = 41
        Me.txtNfeNCM.Tag = "NCM"
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(420, 8)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl34.TabIndex = 0
        Me.LabelControl34.Text = "CEST"
        '
        'txtCest
        '
        Me.txtCest.Location = New System.Drawing.Point(420, 24)
        Me.txtCest.Name = "txtCest"
        Me.txtCest.Properties.MaxLength = 7
        Me.txtCest.Size = New System.Drawing.Size(80, 20)
        Me.txtCest.TabIndex = 42
        '
        'LabelControl35
        '
        Me.LabelControl35.Location = New System.Drawing.Point(510, 8)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl35.TabIndex = 0
        Me.LabelControl35.Text = "% ICMS UF destino"
        '
        'txtPerICMSUF
        '
        Me.txtPerICMSUF.Location = New System.Drawing.Point(510, 24)
        Me.txtPerICMSUF.Name = "txtPerICMSUF"
        Me.txtPerICMSUF.Properties.MaxLength = 18
        Me.txtPerICMSUF.Size = New System.Drawing.Size(100, 20)
        Me.txtPerICMSUF.TabIndex = 43
        '
        'LabelControl36
        '
        Me.LabelControl36.Location = New System.Drawing.Point(620, 8)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl36.TabIndex = 0
        Me.LabelControl36.Text = "% FCP UF destino"
        '
        'txtPerFCPUF
        '
        Me.txtPerFCPUF.Location = New System.Drawing.Point(620, 24)
        Me.txtPerFCPUF.Name = "txtPerFCPUF"
        Me.txtPerFCPUF.Properties.MaxLength = 18
        Me.txtPerFCPUF.Size = New System.Drawing.Size(100, 20)
        Me.txtPerFCPUF.TabIndex = 44
        '
        'LabelControl37
        '
        Me.LabelControl37.Location = New System.Drawing.Point(10, 50)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl37.TabIndex = 0
        Me.LabelControl37.Text = "Unid. comercial"
        '
        'txtUniCom
        '
        Me.txtUniCom.Location = New System.Drawing.Point(10, 66)
        Me.txtUniCom.Name = "txtUniCom"
        Me.txtUniCom.Properties.MaxLength = 6
        Me.txtUniCom.Size = New System.Drawing.Size(90, 20)
        Me.txtUniCom.TabIndex = 45
        '
        'LabelControl38
        '
        Me.LabelControl38.Location = New System.Drawing.Point(110, 50)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl38.TabIndex = 0
        Me.LabelControl38.Text = "Valor comercial"
        '
        'txtValCom
        '
        Me.txtValCom.Location = New System.Drawing.Point(110, 66)
        Me.txtValCom.Name = "txtValCom"
        Me.txtValCom.Properties.MaxLength = 16
        Me.txtValCom.Size = New System.Drawing.Size(90, 20)
        Me.txtValCom.TabIndex = 46
        '
        'LabelControl39
        '
        Me.LabelControl39.Location = New System.Drawing.Point(210, 50)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl39.TabIndex = 0
        Me.LabelControl39.Text = "Unid. tributável"
        '
        'txtUniTrib
        '
        Me.txtUniTrib.Location = New System.Drawing.Point(210, 66)
        Me.txtUniTrib.Name = "txtUniTrib"
        Me.txtUniTrib.Properties.MaxLength = 6
        Me.txtUniTrib.Size = New System.Drawing.Size(90, 20)
        Me.txtUniTrib.TabIndex = 47
        '
        'LabelControl40
        '
        Me.LabelControl40.Location = New System.Drawing.Point(310, 50)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl40.TabIndex = 0
        Me.LabelControl40.Text = "Qtd. tributável"
        '
        'txtQtdTrib
        '
        Me.txtQtdTrib.Location = New System.Drawing.Point(310, 66)
        Me.txtQtdTrib.Name = "txtQtdTrib"
        Me.txtQtdTrib.Properties.MaxLength = 12
        Me.txtQtdTrib.Size = New System.Drawing.Size(90, 20)
        Me.txtQtdTrib.TabIndex = 48
        '
        'LabelControl41
        '
        Me.LabelControl41.Location = New System.Drawing.Point(410, 50)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl41.TabIndex = 0
        Me.LabelControl41.Text = "Valor tributável"
        '
        'txtValTrib
        '
        Me.txtValTrib.Location = New System.Drawing.Point(410, 66)
        Me.txtValTrib.Name = "txtValTrib"
        Me.txtValTrib.Properties.MaxLength = 16
        Me.txtValTrib.Size = New System.Drawing.Size(90, 20)
        Me.txtValTrib.TabIndex = 49
        '
        'LabelControl42
        '
        Me.LabelControl42.Location = New System.Drawing.Point(10, 92)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl42.TabIndex = 0
        Me.LabelControl42.Text = "Código ANP"
        '
        'cboCodigoANP
        '
        Me.cboCodigoANP.Location = New System.Drawing.Point(10, 108)
        Me.cboCodigoANP.Name = "cboCodigoANP"
        Me.cboCodigoANP.Properties.MaxLength = 9
        Me.cboCodigoANP.Enabled = False
        Me.cboCodigoANP.Size = New System.Drawing.Size(150, 20)
        Me.cboCodigoANP.TabIndex = 50
        '
        'LabelControl43
        '
        Me.LabelControl43.Location = New System.Drawing.Point(170, 92)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl43.TabIndex = 0
        Me.LabelControl43.Text = "UF de consumo"
        '
        'cboUF
        '
        Me.cboUF.Location = New System.Drawing.Point(170, 108)
        Me.cboUF.Name = "cboUF"
        Me.cboUF.Properties.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.cboUF.Enabled = False
        Me.cboUF.Size = New System.Drawing.Size(70, 20)
        Me.cboUF.TabIndex = 51
        '
        'btnTribPadrao
        '
        Me.btnTribPadrao.Location = New System.Drawing.Point(885, 12)
        Me.btnTribPadrao.Name = "btnTribPadrao"
        Me.btnTribPadrao.Size = New System.Drawing.Size(115, 23)
        Me.btnTribPadrao.TabIndex = 52
        Me.btnTribPadrao.Text = "Tributação padrão"
        '
        'btnInsNfeTodos
        '
        Me.btnInsNfeTodos.Location = New System.Drawing.Point(885, 42)
        Me.btnInsNfeTodos.Name = "btnInsNfeTodos"
        Me.btnInsNfeTodos.Size = New System.Drawing.Size(115, 23)
        Me.btnInsNfeTodos.TabIndex = 53
        Me.btnInsNfeTodos.Text = "Aplicar a todos"
        '
        'LabelControl44
        '
        Me.LabelControl44.Location = New System.Drawing.Point(8, 9)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl44.TabIndex = 0
        Me.LabelControl44.Text = "Produtos listados:"
        '
        'txtQtdPro
        '
        Me.txtQtdPro.Location = New System.Drawing.Point(100, 6)
        Me.txtQtdPro.Name = "txtQtdPro"
        Me.txtQtdPro.Properties.ReadOnly = True
        Me.txtQtdPro.Size = New System.Drawing.Size(60, 20)
        Me.txtQtdPro.TabIndex = 54
        '
        'btnManter
        '
        Me.btnManter.Location = New System.Drawing.Point(175, 4)
        Me.btnManter.Name = "btnManter"
        Me.btnManter.Size = New System.Drawing.Size(140, 23)
        Me.btnManter.TabIndex = 55
        Me.btnManter.Text = "Salvar layout da grade"
        '
        'btnPadrao
        '
        Me.btnPadrao.Location = New System.Drawing.Point(320, 4)
        Me.btnPadrao.Name = "btnPadrao"
        Me.btnPadrao.Size = New System.Drawing.Size(110, 23)
        Me.btnPadrao.TabIndex = 56
        Me.btnPadrao.Text = "Layout padrão"
        Me.btnPadrao.Enabled = False
        '
        'tabICMS
        '
        Me.tabICMS.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl11, Me.cboRegime, Me.lblCST, Me.lblCSOSN, Me.cboNfeCST, Me.LabelControl12, Me.cboOrigem, Me.LabelControl13, Me.cboModBC, Me.LabelControl14, Me.txtNfeICMS, Me.LabelControl15, Me.txtRedBC, Me.LabelControl16, Me.txtCalcCred, Me.LabelControl17, Me.cboModBCST, Me.LabelControl18, Me.txtRedBCST, Me.LabelControl19, Me.txtMVAST, Me.LabelControl20, Me.txtICMSST, Me.btnAddNfe, Me.GridControl3, Me.btnExcluirNfe})
        Me.tabICMS.Name = "tabICMS"
        Me.tabICMS.Size = New System.Drawing.Size(873, 178)
        Me.tabICMS.Text = "ICMS"
        '
        'tabIPI
        '
        Me.tabIPI.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl21, Me.cboCSTIPI, Me.LabelControl22, Me.txtCodEnq, Me.LabelControl23, Me.txtAliquotaIPI, Me.LabelControl24, Me.cboMIPI, Me.LabelControl25, Me.txtEXTIPI, Me.LabelControl26, Me.txtGenero, Me.LabelControl27, Me.txtQtdN})
        Me.tabIPI.Name = "tabIPI"
        Me.tabIPI.Size = New System.Drawing.Size(873, 178)
        Me.tabIPI.Text = "IPI"
        '
        'tabPIS
        '
        Me.tabPIS.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl28, Me.cboCSTPIS, Me.LabelControl29, Me.txtAliquotaPIS})
        Me.tabPIS.Name = "tabPIS"
        Me.tabPIS.Size = New System.Drawing.Size(873, 178)
        Me.tabPIS.Text = "PIS"
        '
        'tabCOFINS
        '
        Me.tabCOFINS.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl30, Me.cboCSTCOFINS, Me.LabelControl31, Me.txtAliquotaCOFINS})
        Me.tabCOFINS.Name = "tabCOFINS"
        Me.tabCOFINS.Size = New System.Drawing.Size(873, 178)
        Me.tabCOFINS.Text = "COFINS"
        '
        'tabDadosNfe
        '
        Me.tabDadosNfe.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl32, Me.lueCFOP, Me.LabelControl33, Me.txtNfeNCM, Me.LabelControl34, Me.txtCest, Me.LabelControl35, Me.txtPerICMSUF, Me.LabelControl36, Me.txtPerFCPUF, Me.LabelControl37, Me.txtUniCom, Me.LabelControl38, Me.txtValCom, Me.LabelControl39, Me.txtUniTrib, Me.LabelControl40, Me.txtQtdTrib, Me.LabelControl41, Me.txtValTrib, Me.LabelControl42, Me.cboCodigoANP, Me.LabelControl43, Me.cboUF})
        Me.tabDadosNfe.Name = "tabDadosNfe"
        Me.tabDadosNfe.Size = New System.Drawing.Size(873, 178)
        Me.tabDadosNfe.Text = "Dados da NF-e"
        '
        'tabImpostos
        '
        Me.tabImpostos.Location = New System.Drawing.Point(5, 5)
        Me.tabImpostos.Name = "tabImpostos"
        Me.tabImpostos.SelectedTabPage = Me.tabICMS
        Me.tabImpostos.Size = New System.Drawing.Size(875, 205)
        Me.tabImpostos.TabIndex = 0
        Me.tabImpostos.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabICMS, Me.tabIPI, Me.tabPIS, Me.tabCOFINS, Me.tabDadosNfe})
        '
        'pagProduto
        '
        Me.pagProduto.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl1, Me.txtCodBarra, Me.LabelControl2, Me.txtCodInt, Me.chkAlterar, Me.LabelControl3, Me.txtNome, Me.LabelControl4, Me.cboUniMed, Me.chkInativar, Me.LabelControl5, Me.cboGrp, Me.btnCadGrp, Me.LabelControl6, Me.cboSet, Me.btnCadSet, Me.LabelControl7, Me.cboFabricante, Me.btnCadFor, Me.LabelControl8, Me.txtLoc, Me.lblValCus, Me.txtValCus, Me.grpCalc, Me.LabelControl9, Me.txtVal, Me.LabelControl10, Me.txtObs})
        Me.pagProduto.Name = "pagProduto"
        Me.pagProduto.Size = New System.Drawing.Size(1006, 171)
        Me.pagProduto.Text = "Produto"
        '
        'pagImpostos
        '
        Me.pagImpostos.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabImpostos, Me.btnTribPadrao, Me.btnInsNfeTodos})
        Me.pagImpostos.Name = "pagImpostos"
        Me.pagImpostos.Size = New System.Drawing.Size(1006, 239)
        Me.pagImpostos.Text = "Impostos da NF-e"
        '
        'tabProd
        '
        Me.tabProd.Dock = System.Windows.Forms.DockStyle.Top
        Me.tabProd.Location = New System.Drawing.Point(0, 24)
        Me.tabProd.Name = "tabProd"
        Me.tabProd.SelectedTabPage = Me.pagProduto
        Me.tabProd.Size = New System.Drawing.Size(1008, 199)
        Me.tabProd.TabIndex = 0
        Me.tabProd.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pagProduto, Me.pagImpostos})
        '
        'colCodigo
        '
        Me.colCodigo.Caption = "Registro"
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.ColumnEdit = Me.txtAlterar
        Me.colCodigo.Width = 60
        '
        'colCodigoInterno
        '
        Me.colCodigoInterno.Caption = "Código"
        Me.colCodigoInterno.FieldName = "CodigoInterno"
        Me.colCodigoInterno.Name = "colCodigoInterno"
        Me.colCodigoInterno.ColumnEdit = Me.txtAlterar
        Me.colCodigoInterno.Visible = True
        Me.colCodigoInterno.VisibleIndex = 0
        Me.colCodigoInterno.Width = 70
        '
        'colCodigoBarra
        '
        Me.colCodigoBarra.Caption = "Código de barras"
        Me.colCodigoBarra.FieldName = "CodigoBarra"
        Me.colCodigoBarra.Name = "colCodigoBarra"
        Me.colCodigoBarra.ColumnEdit = Me.txtAlterar
        Me.colCodigoBarra.Visible = True
        Me.colCodigoBarra.VisibleIndex = 1
        Me.colCodigoBarra.Width = 110
        '
        'colNome
        '
        Me.colNome.Caption = "Descrição"
        Me.colNome.FieldName = "Nome"
        Me.colNome.Name = "colNome"
        Me.colNome.ColumnEdit = Me.txtAlterar
        Me.colNome.Visible = True
        Me.colNome.VisibleIndex = 2
        Me.colNome.Width = 260
        '
        'colUnidadeMedida
        '
        Me.colUnidadeMedida.Caption = "Unidade"
        Me.colUnidadeMedida.FieldName = "UnidadeMedida"
        Me.colUnidadeMedida.Name = "colUnidadeMedida"
        Me.colUnidadeMedida.ColumnEdit = Me.txtAlterar
        Me.colUnidadeMedida.Visible = True
        Me.colUnidadeMedida.VisibleIndex = 3
        Me.colUnidadeMedida.Width = 70
        '
        'colQtd1
        '
        Me.colQtd1.Caption = "Qtd"
        Me.colQtd1.DisplayFormat.FormatString = "0.###"
        Me.colQtd1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQtd1.FieldName = "Qtd"
        Me.colQtd1.Name = "colQtd1"
        Me.colQtd1.ColumnEdit = Me.txtAlterar
        Me.colQtd1.Visible = True
        Me.colQtd1.VisibleIndex = 4
        Me.colQtd1.Width = 60
        '
        'colValorCusto
        '
        Me.colValorCusto.Caption = "Custo"
        Me.colValorCusto.DisplayFormat.FormatString = "0.00"
        Me.colValorCusto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colValorCusto.FieldName = "ValorCusto"
        Me.colValorCusto.Name = "colValorCusto"
        Me.colValorCusto.ColumnEdit = Me.txtAlterar
        Me.colValorCusto.Visible = True
        Me.colValorCusto.VisibleIndex = 5
        Me.colValorCusto.Width = 75
        '
        'colPorcentagens
        '
        Me.colPorcentagens.Caption = "Margem (%)"
        Me.colPorcentagens.FieldName = "Porcentagens"
        Me.colPorcentagens.Name = "colPorcentagens"
        Me.colPorcentagens.ColumnEdit = Me.txtAlterar
        Me.colPorcentagens.Visible = True
        Me.colPorcentagens.VisibleIndex = 6
        Me.colPorcentagens.Width = 70
        '
        'colValor
        '
        Me.colValor.Caption = "Valor"
        Me.colValor.DisplayFormat.FormatString = "0.00"
        Me.colValor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colValor.FieldName = "Valor"
        Me.colValor.Name = "colValor"
        Me.colValor.ColumnEdit = Me.txtAlterar
        Me.colValor.Visible = True
        Me.colValor.VisibleIndex = 7
        Me.colValor.Width = 75
        '
        'colGrupo
        '
        Me.colGrupo.Caption = "Grupo"
        Me.colGrupo.FieldName = "Grupo"
        Me.colGrupo.Name = "colGrupo"
        Me.colGrupo.ColumnEdit = Me.txtAlterar
        Me.colGrupo.Visible = True
        Me.colGrupo.VisibleIndex = 8
        Me.colGrupo.Width = 110
        '
        'colSetor
        '
        Me.colSetor.Caption = "Setor"
        Me.colSetor.FieldName = "Setor"
        Me.colSetor.Name = "colSetor"
        Me.colSetor.ColumnEdit = Me.txtAlterar
        Me.colSetor.Visible = True
        Me.colSetor.VisibleIndex = 9
        Me.colSetor.Width = 100
        '
        'colFabricante
        '
        Me.colFabricante.Caption = "Fabricante"
        Me.colFabricante.FieldName = "Fabricante"
        Me.colFabricante.Name = "colFabricante"
        Me.colFabricante.ColumnEdit = Me.txtAlterar
        Me.colFabricante.Visible = True
        Me.colFabricante.VisibleIndex = 10
        Me.colFabricante.Width = 120
        '
        'colLocacao
        '
        Me.colLocacao.Caption = "Locação"
        Me.colLocacao.FieldName = "Locacao"
        Me.colLocacao.Name = "colLocacao"
        Me.colLocacao.ColumnEdit = Me.txtAlterar
        Me.colLocacao.Visible = True
        Me.colLocacao.VisibleIndex = 11
        Me.colLocacao.Width = 70
        '
        'colObs
        '
        Me.colObs.Caption = "Observação"
        Me.colObs.FieldName = "Obs"
        Me.colObs.Name = "colObs"
        Me.colObs.ColumnEdit = Me.txtAlterar
        Me.colObs.Width = 150
        '
        'colInativo
        '
        Me.colInativo.Caption = "Inativo"
        Me.colInativo.FieldName = "Inativo"
        Me.colInativo.Name = "colInativo"
        Me.colInativo.Visible = True
        Me.colInativo.VisibleIndex = 12
        Me.colInativo.Width = 50
        '
        'colCodigo1
        '
        Me.colCodigo1.Caption = "Registro"
        Me.colCodigo1.FieldName = "Codigo"
        Me.colCodigo1.Name = "colCodigo1"
        Me.colCodigo1.ColumnEdit = Me.txtAltNfe
        Me.colCodigo1.Width = 50
        '
        'colRegime
        '
        Me.colRegime.Caption = "Regime"
        Me.colRegime.FieldName = "Regime"
        Me.colRegime.Name = "colRegime"
        Me.colRegime.ColumnEdit = Me.txtAltNfe
        Me.colRegime.Visible = True
        Me.colRegime.VisibleIndex = 0
        Me.colRegime.Width = 90
        '
        'colCST
        '
        Me.colCST.Caption = "CST"
        Me.colCST.FieldName = "CST"
        Me.colCST.Name = "colCST"
        Me.colCST.ColumnEdit = Me.txtAltNfe
        Me.colCST.Visible = True
        Me.colCST.VisibleIndex = 1
        Me.colCST.Width = 40
        '
        'colOrigem
        '
        Me.colOrigem.Caption = "Origem"
        Me.colOrigem.FieldName = "Origem"
        Me.colOrigem.Name = "colOrigem"
        Me.colOrigem.ColumnEdit = Me.txtAltNfe
        Me.colOrigem.Visible = True
        Me.colOrigem.VisibleIndex = 2
        Me.colOrigem.Width = 45
        '
        'colModBC
        '
        Me.colModBC.Caption = "Mod. BC"
        Me.colModBC.FieldName = "ModBC"
        Me.colModBC.Name = "colModBC"
        Me.colModBC.ColumnEdit = Me.txtAltNfe
        Me.colModBC.Visible = True
        Me.colModBC.VisibleIndex = 3
        Me.colModBC.Width = 50
        '
        'colIcms
        '
        Me.colIcms.Caption = "% ICMS"
        Me.colIcms.FieldName = "Icms"
        Me.colIcms.Name = "colIcms"
        Me.colIcms.ColumnEdit = Me.txtAltNfe
        Me.colIcms.Visible = True
        Me.colIcms.VisibleIndex = 4
        Me.colIcms.Width = 50
        '
        'colRedBC
        '
        Me.colRedBC.Caption = "% Red. BC"
        Me.colRedBC.FieldName = "RedBC"
        Me.colRedBC.Name = "colRedBC"
        Me.colRedBC.ColumnEdit = Me.txtAltNfe
        Me.colRedBC.Visible = True
        Me.colRedBC.VisibleIndex = 5
        Me.colRedBC.Width = 55
        '
        'colCalculoCred
        '
        Me.colCalculoCred.Caption = "% Créd."
        Me.colCalculoCred.FieldName = "CalculoCred"
        Me.colCalculoCred.Name = "colCalculoCred"
        Me.colCalculoCred.ColumnEdit = Me.txtAltNfe
        Me.colCalculoCred.Visible = True
        Me.colCalculoCred.VisibleIndex = 6
        Me.colCalculoCred.Width = 50
        '
        'colModBCST
        '
        Me.colModBCST.Caption = "Mod. BC ST"
        Me.colModBCST.FieldName = "ModBCST"
        Me.colModBCST.Name = "colModBCST"
        Me.colModBCST.ColumnEdit = Me.txtAltNfe
        Me.colModBCST.Visible = True
        Me.colModBCST.VisibleIndex = 7
        Me.colModBCST.Width = 60
        '
        'colRedBCST
        '
        Me.colRedBCST.Caption = "% Red. BC ST"
        Me.colRedBCST.FieldName = "RedBCST"
        Me.colRedBCST.Name = "colRedBCST"
        Me.colRedBCST.ColumnEdit = Me.txtAltNfe
        Me.colRedBCST.Visible = True
        Me.colRedBCST.VisibleIndex = 8
        Me.colRedBCST.Width = 65
        '
        'colMVaST
        '
        Me.colMVaST.Caption = "% MVA ST"
        Me.colMVaST.FieldName = "MVaST"
        Me.colMVaST.Name = "colMVaST"
        Me.colMVaST.ColumnEdit = Me.txtAltNfe
        Me.colMVaST.Visible = True
        Me.colMVaST.VisibleIndex = 9
        Me.colMVaST.Width = 55
        '
        'colIcmsST
        '
        Me.colIcmsST.Caption = "% ICMS ST"
        Me.colIcmsST.FieldName = "IcmsST"
        Me.colIcmsST.Name = "colIcmsST"
        Me.colIcmsST.ColumnEdit = Me.txtAltNfe
        Me.colIcmsST.Visible = True
        Me.colIcmsST.VisibleIndex = 10
        Me.colIcmsST.Width = 60
        '
        'txtAlterar
        '
        Me.txtAlterar.AutoHeight = False
        Me.txtAlterar.Name = "txtAlterar"
        Me.txtAlterar.ReadOnly = True
        '
        'txtAltNfe
        '
        Me.txtAltNfe.AutoHeight = False
        Me.txtAltNfe.Name = "txtAltNfe"
        Me.txtAltNfe.ReadOnly = True
        '
        'grd1
        '
        Me.grd1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo, Me.colCodigoInterno, Me.colCodigoBarra, Me.colNome, Me.colUnidadeMedida, Me.colQtd1, Me.colValorCusto, Me.colPorcentagens, Me.colValor, Me.colGrupo, Me.colSetor, Me.colFabricante, Me.colLocacao, Me.colObs, Me.colInativo})
        Me.grd1.GridControl = Me.GridControl2
        Me.grd1.Name = "grd1"
        Me.grd1.OptionsView.ColumnAutoWidth = False
        Me.grd1.OptionsView.ShowAutoFilterRow = True
        Me.grd1.OptionsView.ShowGroupPanel = False
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 52)
        Me.GridControl2.MainView = Me.grd1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtAlterar})
        Me.GridControl2.Size = New System.Drawing.Size(1004, 360)
        Me.GridControl2.TabIndex = 1
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd1})
        '
        'grd3
        '
        Me.grd3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo1, Me.colRegime, Me.colCST, Me.colOrigem, Me.colModBC, Me.colIcms, Me.colRedBC, Me.colCalculoCred, Me.colModBCST, Me.colRedBCST, Me.colMVaST, Me.colIcmsST})
        Me.grd3.GridControl = Me.GridControl3
        Me.grd3.Name = "grd3"
        Me.grd3.OptionsView.ColumnAutoWidth = False
        Me.grd3.OptionsView.ShowGroupPanel = False
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.tbNfe
        Me.GridControl3.Location = New System.Drawing.Point(505, 50)
        Me.GridControl3.MainView = Me.grd3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtAltNfe})
        Me.GridControl3.Size = New System.Drawing.Size(360, 92)
        Me.GridControl3.TabIndex = 30
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd3})
        '
        'tbNfe
        '
        Me.tbNfe.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12})
        Me.tbNfe.TableName = "tbNfe"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Codigo"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "CST"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Regime"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "Origem"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "CalculoCred"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "ModBC"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "RedBC"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "Icms"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "ModBCST"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "RedBCST"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "MVaST"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "IcmsST"
        '
        'pnlTopo
        '
        Me.pnlTopo.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl44, Me.txtQtdPro, Me.btnManter, Me.btnPadrao})
        Me.pnlTopo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTopo.Location = New System.Drawing.Point(2, 20)
        Me.pnlTopo.Name = "pnlTopo"
        Me.pnlTopo.Size = New System.Drawing.Size(1004, 32)
        Me.pnlTopo.TabIndex = 0
        '
        'grpProd
        '
        Me.grpProd.Controls.Add(Me.GridControl2)
        Me.grpProd.Controls.Add(Me.pnlTopo)
        Me.grpProd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpProd.Location = New System.Drawing.Point(0, 223)
        Me.grpProd.Name = "grpProd"
        Me.grpProd.Size = New System.Drawing.Size(1008, 414)
        Me.grpProd.TabIndex = 1
        Me.grpProd.Text = "Produtos cadastrados"
        '
        'DsJalteTor
        '
        Me.DsJalteTor.DataSetName = "dsJalteTor"
        Me.DsJalteTor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CFOPTableAdapter
        '
        Me.CFOPTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'salvar
        '
        Me.salvar.Filter = "Todos os arquivos|*.*"
        Me.salvar.Title = "Exportar lista de produtos"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalvar, Me.btnAlterar, Me.btnLimpar, Me.btnExcluir, Me.BarSubItem1, Me.btnVisualizar, Me.btnRelCust, Me.BarSubItem2, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.btnPesquisa, Me.btnCancelar})
        Me.BarManager1.MaxItemId = 14
        '
        'Bar1
        '
        Me.Bar1.BarName = "Ferramentas"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSalvar, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAlterar, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnLimpar, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnExcluir, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarSubItem1, True, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarSubItem2, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnPesquisa, True, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnCancelar, True, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.Text = "Ferramentas"
        '
        'btnSalvar
        '
        Me.btnSalvar.Caption = "&Salvar"
        Me.btnSalvar.Glyph = My.Resources.Resources.Comando_Gravar_32x32
        Me.btnSalvar.Id = 0
        Me.btnSalvar.Name = "btnSalvar"
        '
        'btnAlterar
        '
        Me.btnAlterar.Caption = "&Alterar"
        Me.btnAlterar.Glyph = My.Resources.Resources.Alterar_18x18
        Me.btnAlterar.Id = 1
        Me.btnAlterar.Name = "btnAlterar"
        '
        'btnLimpar
        '
        Me.btnLimpar.Caption = "&Limpar"
        Me.btnLimpar.Glyph = My.Resources.Resources.Comando_Limpar_32x32
        Me.btnLimpar.Id = 2
        Me.btnLimpar.Name = "btnLimpar"
        '
        'btnExcluir
        '
        Me.btnExcluir.Caption = "&Excluir"
        Me.btnExcluir.Glyph = My.Resources.Resources.delete
        Me.btnExcluir.Id = 3
        Me.btnExcluir.Name = "btnExcluir"
        '
        'btnVisualizar
        '
        Me.btnVisualizar.Caption = "Lista de &produtos"
        Me.btnVisualizar.Glyph = My.Resources.Resources.Prevew
        Me.btnVisualizar.Id = 5
        Me.btnVisualizar.Name = "btnVisualizar"
        '
        'btnRelCust
        '
        Me.btnRelCust.Caption = "&Imprimir grade"
        Me.btnRelCust.Glyph = My.Resources.Resources.Impressora
        Me.btnRelCust.Id = 6
        Me.btnRelCust.Name = "btnRelCust"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Documento RTF"
        Me.BarButtonItem1.Glyph = My.Resources.Resources.word8
        Me.BarButtonItem1.Id = 8
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Planilha Excel (XLS)"
        Me.BarButtonItem2.Glyph = My.Resources.Resources.excel8
        Me.BarButtonItem2.Id = 9
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Documento PDF"
        Me.BarButtonItem3.Glyph = My.Resources.Resources.acroread
        Me.BarButtonItem3.Id = 10
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Página HTML"
        Me.BarButtonItem4.Glyph = My.Resources.Resources.HTTP
        Me.BarButtonItem4.Id = 11
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'btnPesquisa
        '
        Me.btnPesquisa.Caption = "Pesquisar &tributação"
        Me.btnPesquisa.Glyph = My.Resources.Resources.find
        Me.btnPesquisa.Id = 12
        Me.btnPesquisa.Name = "btnPesquisa"
        '
        'btnCancelar
        '
        Me.btnCancelar.Caption = "&Fechar"
        Me.btnCancelar.Glyph = My.Resources.Resources.Comando_Fechar_32x32
        Me.btnCancelar.Id = 13
        Me.btnCancelar.Name = "btnCancelar"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "&Relatórios"
        Me.BarSubItem1.Glyph = My.Resources.Resources.Print24
        Me.BarSubItem1.Id = 4
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnVisualizar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRelCust)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "E&xportar"
        Me.BarSubItem2.Glyph = My.Resources.Resources.Exportar
        Me.BarSubItem2.Id = 7
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        '
        'frmCadProduto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 637)
        Me.Controls.Add(Me.grpProd)
        Me.Controls.Add(Me.tabProd)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 600)
        Me.Name = "frmCadProduto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Produtos"
        CType(Me.txtCodBarra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodInt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAlterar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUniMed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInativar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGrp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFabricante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValCus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPor1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRegime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNfeCST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOrigem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboModBC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNfeICMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRedBC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcCred.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboModBCST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRedBCST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMVAST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtICMSST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCSTIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodEnq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAliquotaIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEXTIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtdN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCSTPIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAliquotaPIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCSTCOFINS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAliquotaCOFINS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueCFOP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNfeNCM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPerICMSUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPerFCPUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUniCom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValCom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUniTrib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtdTrib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValTrib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCodigoANP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtdPro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabImpostos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlterar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltNfe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbNfe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTopo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsJalteTor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCalc.ResumeLayout(False)
        Me.tabProd.ResumeLayout(False)
        Me.pagProduto.ResumeLayout(False)
        Me.pagImpostos.ResumeLayout(False)
        Me.tabImpostos.ResumeLayout(False)
        Me.tabICMS.ResumeLayout(False)
        Me.tabIPI.ResumeLayout(False)
        Me.tabPIS.ResumeLayout(False)
        Me.tabCOFINS.ResumeLayout(False)
        Me.tabDadosNfe.ResumeLayout(False)
        Me.grpProd.ResumeLayout(False)
        Me.pnlTopo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtAlterar As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtAltNfe As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents btnCancelar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPesquisa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVisualizar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRelCust As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCadGrp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCadSet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCadFor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnExcluirNfe As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnTribPadrao As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInsNfeTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnManter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabICMS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabIPI As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabPIS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabCOFINS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDadosNfe As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pagProduto As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pagImpostos As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents pnlTopo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
End Class
