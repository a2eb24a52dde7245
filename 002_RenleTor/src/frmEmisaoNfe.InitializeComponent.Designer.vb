Partial Class frmEmisaoNfe

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnSalvar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEmitir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVisualizarDanfe = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGerarXml = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelamento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCce = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.btnVoltar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAvancar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFechar = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.rdgNfe = New DevExpress.XtraEditors.RadioGroup()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblCodPed = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodPed = New DevExpress.XtraEditors.TextEdit()
        Me.btnConsulta = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabEmitente = New DevExpress.XtraTab.XtraTabPage()
        Me.lblEmitente = New DevExpress.XtraEditors.LabelControl()
        Me.btnSelecionar = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlEmitente = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPadrao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRazao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndereco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBairro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCidade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodMun = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCep = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPais = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodPais = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelefone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNatOp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoNF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoImp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoEmi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoAmb = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFinNfe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProcEmi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVerProc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModFrete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObsCont = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVersaoCce = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTZDCce = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoEventoCce = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescEventoCce = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCondUsoCce = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoAmbCce = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPastaBackup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCertificadoDigital = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVencimentoCertificado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerialName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkPadrao = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.txtAlterar = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNome = New Campos.NanoCampo()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFant = New Campos.NanoCampo()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCNPJ = New Campos.NanoCampo()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIE = New Campos.NanoCampo()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCRT = New Campos.NanoCampo()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEnd = New Campos.NanoCampo()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNum = New Campos.NanoCampo()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBairro = New Campos.NanoCampo()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCep = New Campos.NanoCampo()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cboUF = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCidade = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodMun = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPais = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodPais = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTel1 = New Campos.NanoCampo()
        Me.pnlCont = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.dtCont = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHCont = New DevExpress.XtraEditors.TimeEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.memJustCont = New DevExpress.XtraEditors.MemoEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtModelo = New Campos.NanoCampo()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerie = New Campos.NanoCampo()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumNF = New Campos.NanoCampo()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodNF = New Campos.NanoCampo()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDV = New Campos.NanoCampo()
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl()
        Me.txtChaveDeAcesso = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDEmi = New DevExpress.XtraEditors.DateEdit()
        Me.chkDataEmissao = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl95 = New DevExpress.XtraEditors.LabelControl()
        Me.dtEntSai = New DevExpress.XtraEditors.DateEdit()
        Me.chkDataEntSai = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl()
        Me.cboIndPag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVersaoProc = New Campos.NanoCampo()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipoNf = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipoImp = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipoEmi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipoAmb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.cboFinalidade = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.cboNat = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnNatOpe = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProcEmi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl93 = New DevExpress.XtraEditors.LabelControl()
        Me.cboIdDest = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl94 = New DevExpress.XtraEditors.LabelControl()
        Me.cboIndFinal = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl92 = New DevExpress.XtraEditors.LabelControl()
        Me.cboIndPres = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.rdgDestinatario = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNomeCli = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnCadCli = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl103 = New DevExpress.XtraEditors.LabelControl()
        Me.rdgDocCli = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCPF = New Campos.NanoCampo()
        Me.chkCPF = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIECli = New Campos.NanoCampo()
        Me.LabelControl96 = New DevExpress.XtraEditors.LabelControl()
        Me.cboIndIEDest = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEndCli = New Campos.NanoCampo()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumCli = New Campos.NanoCampo()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBairroCli = New Campos.NanoCampo()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCepCli = New Campos.NanoCampo()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.cboUFCli = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCidadeCli = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodMunCli = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPaisCli = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodPaisCli = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelCli = New Campos.NanoCampo()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl101 = New DevExpress.XtraEditors.LabelControl()
        Me.txtComplementoCli = New Campos.NanoCampo()
        Me.LabelControl102 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmailCli = New Campos.NanoCampo()
        Me.btnSalvarCli = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.grpItens = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl104 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodPro = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl105 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNomePro = New Campos.NanoCampo()
        Me.LabelControl106 = New DevExpress.XtraEditors.LabelControl()
        Me.txtQtd = New Campos.NanoCampo()
        Me.LabelControl107 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValor = New Campos.NanoCampo()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDetalhar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCadProd = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl117 = New DevExpress.XtraEditors.LabelControl()
        Me.GaugeControl1 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.txtTotal = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.LabelControl118 = New DevExpress.XtraEditors.LabelControl()
        Me.gauMobra = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.txtTotalItens = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge()
        Me.DigitalBackgroundLayerComponent3 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.lblTotalAproximado = New DevExpress.XtraEditors.LabelControl()
        Me.GaugeControl3 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.txtTotalAproximado = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge()
        Me.DigitalBackgroundLayerComponent4 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.GaugeControl2 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.txtTotProd = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge()
        Me.DigitalBackgroundLayerComponent2 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.pcLinha = New DevExpress.XtraEditors.PanelControl()
        Me.grpVal = New DevExpress.XtraEditors.GroupControl()
        Me.lblDesc = New System.Windows.Forms.Label()
        Me.txtDesconto = New DevExpress.XtraEditors.TextEdit()
        Me.lblPor = New DevExpress.XtraEditors.LabelControl()
        Me.lblValDesc = New DevExpress.XtraEditors.LabelControl()
        Me.txtValorDesconto = New DevExpress.XtraEditors.TextEdit()
        Me.PedidoGridControl = New DevExpress.XtraGrid.GridControl()
        Me.grd1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigoPeca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProduto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorUnitario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOk = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNCM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCFOP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrigem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCSTICMS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModBC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVBCICMS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRedBC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colICMS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValICMS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModBCST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRedBCST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMVaST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVBCST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colICMSST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValICMSST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCalcCred = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVCalcCred = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCSTIPI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodEnq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVBCIPI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerIPI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValIPI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCSTPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVBCPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCSTCOFINS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVBCCOFINS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerCOFINS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValCOFINS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXTIPI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValAprox = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUniSemDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoANP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUFComb = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValBCUFDest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerFCPUFDest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerICMSUFDest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerICMSInter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerICMSInterPart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValFCPUFDest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValICMSUFDest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValICMSUFRemet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPedCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumItemCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoProduto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodInterno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoBarra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodPedAut = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTabelaPreco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCusto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtAlt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipoRef = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        Me.txtChaveRef = New Campos.WelterenCampo()
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerieRef = New Campos.WelterenCampo()
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumRef = New Campos.WelterenCampo()
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl()
        Me.cboUFRef = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCNPJRef = New Campos.NanoCampo()
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMesAnoRef = New Campos.WelterenCampo()
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl()
        Me.txtModeloRef = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl90 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumECF = New Campos.NanoCampo()
        Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumCOO = New Campos.NanoCampo()
        Me.btnAddRef = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExcluirRef = New DevExpress.XtraEditors.SimpleButton()
        Me.txtValidaRef = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.grd2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodOrdem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerie = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCNPJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumECF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumCOO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.cboModFrete = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNomeTrans = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnCadTransp = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCNPJTrans = New Campos.NanoCampo()
        Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIETrans = New Campos.NanoCampo()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEndTrans = New Campos.NanoCampo()
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumTrans = New Campos.NanoCampo()
        Me.LabelControl78 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBairroTrans = New Campos.NanoCampo()
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl()
        Me.cboUFTrans = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCidadeTrans = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPlacaTrans = New Campos.NanoCampo()
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl()
        Me.cboUFVeiculo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRNTC = New Campos.NanoCampo()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl79 = New DevExpress.XtraEditors.LabelControl()
        Me.txtQtdeVol = New Campos.NanoCampo()
        Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEspVol = New Campos.NanoCampo()
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMarcaVol = New Campos.NanoCampo()
        Me.LabelControl85 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumVol = New Campos.NanoCampo()
        Me.LabelControl86 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPesoLiqVol = New Campos.NanoCampo()
        Me.LabelControl87 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPesoBrutoVol = New Campos.NanoCampo()
        Me.btnAddVol = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExcluirVol = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.grd3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEspecie = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumero1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPesoLiq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPesoBruto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalProduto = New Campos.NanoCampo()
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBC = New Campos.NanoCampo()
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl()
        Me.txtICMS = New Campos.NanoCampo()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBCST = New Campos.NanoCampo()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.txtICMSST = New Campos.NanoCampo()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIPI = New Campos.NanoCampo()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPIS = New Campos.NanoCampo()
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCOFINS = New Campos.NanoCampo()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.txtII = New Campos.NanoCampo()
        Me.LabelControl97 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalFCP = New Campos.NanoCampo()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFrete = New Campos.NanoCampo()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSeguro = New Campos.NanoCampo()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDespesas = New Campos.NanoCampo()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValDesc = New Campos.NanoCampo()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalNota = New Campos.NanoCampo()
        Me.LabelControl98 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalICMSUFDest = New Campos.NanoCampo()
        Me.LabelControl99 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalICMSUFRemet = New Campos.NanoCampo()
        Me.pnlFatura = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl108 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumFatura = New Campos.NanoCampo()
        Me.LabelControl109 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValOrigFatura = New Campos.NanoCampo()
        Me.LabelControl110 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValDescFatura = New Campos.NanoCampo()
        Me.LabelControl111 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValLiqFatura = New Campos.NanoCampo()
        Me.LabelControl112 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDataDup = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl100 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDias = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl113 = New DevExpress.XtraEditors.LabelControl()
        Me.seParcela = New DevExpress.XtraEditors.SpinEdit()
        Me.pnlDuplicata = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl114 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumDuplicata = New Campos.NanoCampo()
        Me.LabelControl115 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValDuplicata = New Campos.NanoCampo()
        Me.btnAddDup = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExcluirDup = New DevExpress.XtraEditors.SimpleButton()
        Me.txtValidaDup = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.grd4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumero2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colData = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dtDataVenDup = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.txtValDup = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl()
        Me.memFisco = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl()
        Me.memContribuinte = New DevExpress.XtraEditors.MemoEdit()
        Me.btnCadInf = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.rdgDoc = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl116 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCPFAut = New Campos.NanoCampo()
        Me.btnAddCPF = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExcluirCPF = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.grd5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCPF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dsItens = New System.Data.DataSet()
        Me.tbItens = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.DataColumn34 = New System.Data.DataColumn()
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.DataColumn37 = New System.Data.DataColumn()
        Me.DataColumn38 = New System.Data.DataColumn()
        Me.DataColumn39 = New System.Data.DataColumn()
        Me.DataColumn40 = New System.Data.DataColumn()
        Me.DataColumn41 = New System.Data.DataColumn()
        Me.DataColumn42 = New System.Data.DataColumn()
        Me.DataColumn43 = New System.Data.DataColumn()
        Me.DataColumn44 = New System.Data.DataColumn()
        Me.DataColumn62 = New System.Data.DataColumn()
        Me.DataColumn67 = New System.Data.DataColumn()
        Me.DataColumn74 = New System.Data.DataColumn()
        Me.DataColumn75 = New System.Data.DataColumn()
        Me.DataColumn80 = New System.Data.DataColumn()
        Me.DataColumn81 = New System.Data.DataColumn()
        Me.DataColumn82 = New System.Data.DataColumn()
        Me.DataColumn83 = New System.Data.DataColumn()
        Me.DataColumn84 = New System.Data.DataColumn()
        Me.DataColumn85 = New System.Data.DataColumn()
        Me.DataColumn86 = New System.Data.DataColumn()
        Me.DataColumn87 = New System.Data.DataColumn()
        Me.DataColumn88 = New System.Data.DataColumn()
        Me.DataColumn89 = New System.Data.DataColumn()
        Me.DataColumn90 = New System.Data.DataColumn()
        Me.DataColumn91 = New System.Data.DataColumn()
        Me.tbRef = New System.Data.DataTable()
        Me.DataColumn45 = New System.Data.DataColumn()
        Me.DataColumn46 = New System.Data.DataColumn()
        Me.DataColumn47 = New System.Data.DataColumn()
        Me.DataColumn48 = New System.Data.DataColumn()
        Me.DataColumn49 = New System.Data.DataColumn()
        Me.DataColumn50 = New System.Data.DataColumn()
        Me.DataColumn51 = New System.Data.DataColumn()
        Me.DataColumn52 = New System.Data.DataColumn()
        Me.DataColumn53 = New System.Data.DataColumn()
        Me.DataColumn54 = New System.Data.DataColumn()
        Me.DataColumn76 = New System.Data.DataColumn()
        Me.DataColumn77 = New System.Data.DataColumn()
        Me.tbVol = New System.Data.DataTable()
        Me.DataColumn55 = New System.Data.DataColumn()
        Me.DataColumn56 = New System.Data.DataColumn()
        Me.DataColumn57 = New System.Data.DataColumn()
        Me.DataColumn58 = New System.Data.DataColumn()
        Me.DataColumn59 = New System.Data.DataColumn()
        Me.DataColumn60 = New System.Data.DataColumn()
        Me.DataColumn61 = New System.Data.DataColumn()
        Me.tbDup = New System.Data.DataTable()
        Me.DataColumn63 = New System.Data.DataColumn()
        Me.DataColumn64 = New System.Data.DataColumn()
        Me.DataColumn65 = New System.Data.DataColumn()
        Me.DataColumn66 = New System.Data.DataColumn()
        Me.tbEmitente = New System.Data.DataTable()
        Me.DataColumn68 = New System.Data.DataColumn()
        Me.DataColumn69 = New System.Data.DataColumn()
        Me.DataColumn70 = New System.Data.DataColumn()
        Me.DataColumn71 = New System.Data.DataColumn()
        Me.DataColumn72 = New System.Data.DataColumn()
        Me.DataColumn73 = New System.Data.DataColumn()
        Me.tbAut = New System.Data.DataTable()
        Me.DataColumn78 = New System.Data.DataColumn()
        Me.DataColumn79 = New System.Data.DataColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.sfdXml = New System.Windows.Forms.SaveFileDialog()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgNfe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlEmitente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPadrao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlterar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCRT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodMun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTel1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlCont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHCont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memJustCont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtModelo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumNF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodNF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChaveDeAcesso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDEmi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDataEmissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEntSai.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDataEntSai.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIndPag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVersaoProc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoNf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoImp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoEmi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoAmb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFinalidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProcEmi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIdDest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIndFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIndPres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgDestinatario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomeCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgDocCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIECli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIndIEDest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBairroCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCepCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUFCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCidadeCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodMunCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPaisCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPaisCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComplementoCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailCli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpItens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomePro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalItens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAproximado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcLinha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesconto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValorDesconto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PedidoGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChaveRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerieRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUFRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCNPJRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMesAnoRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtModeloRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumECF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumCOO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidaRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboModFrete.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomeTrans.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCNPJTrans.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIETrans.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndTrans.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumTrans.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBairroTrans.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUFTrans.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCidadeTrans.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlacaTrans.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUFVeiculo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRNTC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtdeVol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEspVol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarcaVol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumVol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPesoLiqVol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPesoBrutoVol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalProduto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtICMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtICMSST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCOFINS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalFCP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrete.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeguro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDespesas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalNota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalICMSUFDest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalICMSUFRemet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlFatura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumFatura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValOrigFatura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValDescFatura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValLiqFatura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataDup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seParcela.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDuplicata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumDuplicata.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValDuplicata.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidaDup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataVenDup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValDup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memFisco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memContribuinte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCPFAut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsItens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbItens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbVol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbDup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbEmitente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbAut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabEmitente.SuspendLayout()
        Me.pnlEmitente.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.PanelControl5.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.pnlCont.SuspendLayout()
        Me.PanelControl2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.PanelControl4.SuspendLayout()
        Me.PanelControl3.SuspendLayout()
        Me.PanelControl13.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.grpItens.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.pcLinha.SuspendLayout()
        Me.grpVal.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.PanelControl6.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        Me.PanelControl8.SuspendLayout()
        Me.PanelControl7.SuspendLayout()
        Me.PanelControl9.SuspendLayout()
        Me.PanelControl10.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        Me.GroupControl3.SuspendLayout()
        Me.pnlFatura.SuspendLayout()
        Me.pnlDuplicata.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        Me.PanelControl12.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalvar, Me.btnFechar, Me.btnEmitir, Me.btnVisualizarDanfe, Me.btnGerarXml, Me.btnCancelamento, Me.btnCce, Me.BarSubItem1, Me.btnVoltar, Me.btnAvancar})
        Me.BarManager1.MaxItemId = 10
        '
        'Bar3
        '
        Me.Bar3.BarName = "Ferramentas"
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalvar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEmitir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVisualizarDanfe), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGerarXml), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCancelamento), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCce), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnFechar, True)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Ferramentas"
        '
        'btnSalvar
        '
        Me.btnSalvar.Caption = "Salvar"
        Me.btnSalvar.Id = 0
        Me.btnSalvar.Name = "btnSalvar"
        '
        'btnEmitir
        '
        Me.btnEmitir.Caption = "Emitir NF-e"
        Me.btnEmitir.Id = 2
        Me.btnEmitir.Name = "btnEmitir"
        '
        'btnVisualizarDanfe
        '
        Me.btnVisualizarDanfe.Caption = "Visualizar DANFE"
        Me.btnVisualizarDanfe.Id = 3
        Me.btnVisualizarDanfe.Name = "btnVisualizarDanfe"
        Me.btnVisualizarDanfe.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnGerarXml
        '
        Me.btnGerarXml.Caption = "Gerar XML"
        Me.btnGerarXml.Id = 4
        Me.btnGerarXml.Name = "btnGerarXml"
        Me.btnGerarXml.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnCancelamento
        '
        Me.btnCancelamento.Caption = "Cancelar NF-e"
        Me.btnCancelamento.Id = 5
        Me.btnCancelamento.Name = "btnCancelamento"
        Me.btnCancelamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnCce
        '
        Me.btnCce.Caption = "Carta de correção"
        Me.btnCce.Id = 6
        Me.btnCce.Name = "btnCce"
        Me.btnCce.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Navegar"
        Me.BarSubItem1.Id = 7
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnVoltar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAvancar)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'btnVoltar
        '
        Me.btnVoltar.Caption = "Voltar"
        Me.btnVoltar.Id = 8
        Me.btnVoltar.Name = "btnVoltar"
        '
        'btnAvancar
        '
        Me.btnAvancar.Caption = "Avançar"
        Me.btnAvancar.Id = 9
        Me.btnAvancar.Name = "btnAvancar"
        '
        'btnFechar
        '
        Me.btnFechar.Caption = "Fechar"
        Me.btnFechar.Id = 1
        Me.btnFechar.Name = "btnFechar"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1010, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 660)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1010, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 634)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1010, 26)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 634)
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.Panel1)
        Me.PanelControl11.Controls.Add(Me.btnConsulta)
        Me.PanelControl11.Controls.Add(Me.txtCodPed)
        Me.PanelControl11.Controls.Add(Me.lblCodPed)
        Me.PanelControl11.Controls.Add(Me.Panel2)
        Me.PanelControl11.Controls.Add(Me.rdgNfe)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(1010, 46)
        Me.PanelControl11.TabIndex = 0
        '
        'rdgNfe
        '
        Me.rdgNfe.Location = New System.Drawing.Point(10, 8)
        Me.rdgNfe.Name = "rdgNfe"
        Me.rdgNfe.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Venda"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Consignação"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Manual")})
        Me.rdgNfe.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rdgNfe.Properties.Appearance.Options.UseBackColor = True
        Me.rdgNfe.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rdgNfe.Size = New System.Drawing.Size(220, 24)
        Me.rdgNfe.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(244, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(2, 26)
        Me.Panel2.TabIndex = 1
        '
        'lblCodPed
        '
        Me.lblCodPed.Location = New System.Drawing.Point(260, 13)
        Me.lblCodPed.Name = "lblCodPed"
        Me.lblCodPed.Size = New System.Drawing.Size(60, 13)
        Me.lblCodPed.Text = "Nº Venda"
        '
        'txtCodPed
        '
        Me.txtCodPed.Location = New System.Drawing.Point(324, 10)
        Me.txtCodPed.Name = "txtCodPed"
        Me.txtCodPed.Size = New System.Drawing.Size(150, 20)
        Me.txtCodPed.TabIndex = 2
        '
        'btnConsulta
        '
        Me.btnConsulta.Location = New System.Drawing.Point(488, 9)
        Me.btnConsulta.Name = "btnConsulta"
        Me.btnConsulta.Size = New System.Drawing.Size(30, 23)
        Me.btnConsulta.TabIndex = 3
        Me.btnConsulta.Text = "..."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(532, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(2, 26)
        Me.Panel1.TabIndex = 4
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 72)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(1010, 560)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabEmitente, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage5, Me.XtraTabPage4, Me.XtraTabPage7, Me.XtraTabPage6, Me.XtraTabPage8, Me.XtraTabPage9})
        '
        'tabEmitente
        '
        Me.tabEmitente.Controls.Add(Me.pnlEmitente)
        Me.tabEmitente.Controls.Add(Me.btnSelecionar)
        Me.tabEmitente.Controls.Add(Me.lblEmitente)
        Me.tabEmitente.Name = "tabEmitente"
        Me.tabEmitente.Size = New System.Drawing.Size(1004, 532)
        Me.tabEmitente.Text = "Emitentes"
        '
        'lblEmitente
        '
        Me.lblEmitente.Location = New System.Drawing.Point(10, 13)
        Me.lblEmitente.Name = "lblEmitente"
        Me.lblEmitente.Size = New System.Drawing.Size(314, 13)
        Me.lblEmitente.Text = "Marque o emitente padrão e clique em Selecionar."
        '
        'btnSelecionar
        '
        Me.btnSelecionar.Location = New System.Drawing.Point(10, 37)
        Me.btnSelecionar.Name = "btnSelecionar"
        Me.btnSelecionar.Size = New System.Drawing.Size(90, 23)
        Me.btnSelecionar.TabIndex = 0
        Me.btnSelecionar.Text = "Selecionar"
        '
        'pnlEmitente
        '
        Me.pnlEmitente.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlEmitente.Controls.Add(Me.GroupControl2)
        Me.pnlEmitente.Location = New System.Drawing.Point(10, 71)
        Me.pnlEmitente.Name = "pnlEmitente"
        Me.pnlEmitente.Size = New System.Drawing.Size(980, 451)
        Me.pnlEmitente.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.GridControl4)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(400, 300)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Emitentes cadastrados"
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.tbEmitente
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(0, 0)
        Me.GridControl4.MainView = Me.GridView1
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkPadrao, Me.RepositoryItemCheckEdit2, Me.txtAlterar})
        Me.GridControl4.Size = New System.Drawing.Size(400, 200)
        Me.GridControl4.TabIndex = 0
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPadrao, Me.GridColumn1, Me.colRazao, Me.GridColumn2, Me.colIE, Me.colCRT, Me.colFantasia, Me.colEndereco, Me.colBairro, Me.GridColumn3, Me.colCidade, Me.colCodMun, Me.colCep, Me.GridColumn4, Me.colCodUF, Me.colPais, Me.colCodPais, Me.colTelefone, Me.colNatOp, Me.colMod, Me.GridColumn5, Me.colTipoNF, Me.colTipoImp, Me.colTipoEmi, Me.colTipoAmb, Me.colFinNfe, Me.colProcEmi, Me.colVerProc, Me.colModFrete, Me.colObsCont, Me.colVersaoCce, Me.colTZDCce, Me.colTipoEventoCce, Me.colDescEventoCce, Me.colCondUsoCce, Me.colTipoAmbCce, Me.colPastaBackup, Me.colEmail, Me.colCertificadoDigital, Me.colVencimentoCertificado, Me.colSerialName})
        Me.GridView1.GridControl = Me.GridControl4
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colPadrao
        '
        Me.colPadrao.Caption = "Padrão"
        Me.colPadrao.ColumnEdit = Me.chkPadrao
        Me.colPadrao.FieldName = "Padrao"
        Me.colPadrao.Name = "colPadrao"
        Me.colPadrao.Visible = True
        Me.colPadrao.VisibleIndex = 0
        Me.colPadrao.Width = 50
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Código"
        Me.GridColumn1.FieldName = "Codigo"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 50
        '
        'colRazao
        '
        Me.colRazao.Caption = "Razão social"
        Me.colRazao.ColumnEdit = Me.txtAlterar
        Me.colRazao.FieldName = "Razao"
        Me.colRazao.Name = "colRazao"
        Me.colRazao.OptionsColumn.AllowEdit = False
        Me.colRazao.Visible = True
        Me.colRazao.VisibleIndex = 2
        Me.colRazao.Width = 300
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "CNPJ"
        Me.GridColumn2.FieldName = "CNPJ"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 130
        '
        'colIE
        '
        Me.colIE.Caption = "IE"
        Me.colIE.FieldName = "IE"
        Me.colIE.Name = "colIE"
        Me.colIE.OptionsColumn.AllowEdit = False
        Me.colIE.Visible = True
        Me.colIE.VisibleIndex = 4
        Me.colIE.Width = 110
        '
        'colCRT
        '
        Me.colCRT.Caption = "CRT"
        Me.colCRT.FieldName = "CRT"
        Me.colCRT.Name = "colCRT"
        Me.colCRT.OptionsColumn.AllowEdit = False
        Me.colCRT.Visible = True
        Me.colCRT.VisibleIndex = 5
        Me.colCRT.Width = 40
        '
        'colFantasia
        '
        Me.colFantasia.Caption = "Fantasia"
        Me.colFantasia.FieldName = "Fantasia"
        Me.colFantasia.Name = "colFantasia"
        Me.colFantasia.Width = 80
        '
        'colEndereco
        '
        Me.colEndereco.Caption = "Endereco"
        Me.colEndereco.FieldName = "Endereco"
        Me.colEndereco.Name = "colEndereco"
        Me.colEndereco.Width = 80
        '
        'colBairro
        '
        Me.colBairro.Caption = "Bairro"
        Me.colBairro.FieldName = "Bairro"
        Me.colBairro.Name = "colBairro"
        Me.colBairro.Width = 80
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Numero"
        Me.GridColumn3.FieldName = "Numero"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Width = 80
        '
        'colCidade
        '
        Me.colCidade.Caption = "Cidade"
        Me.colCidade.FieldName = "Cidade"
        Me.colCidade.Name = "colCidade"
        Me.colCidade.Width = 80
        '
        'colCodMun
        '
        Me.colCodMun.Caption = "CodMun"
        Me.colCodMun.FieldName = "CodMun"
        Me.colCodMun.Name = "colCodMun"
        Me.colCodMun.Width = 80
        '
        'colCep
        '
        Me.colCep.Caption = "Cep"
        Me.colCep.FieldName = "Cep"
        Me.colCep.Name = "colCep"
        Me.colCep.Width = 80
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "UF"
        Me.GridColumn4.FieldName = "UF"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Width = 80
        '
        'colCodUF
        '
        Me.colCodUF.Caption = "CodUF"
        Me.colCodUF.FieldName = "CodUF"
        Me.colCodUF.Name = "colCodUF"
        Me.colCodUF.Width = 80
        '
        'colPais
        '
        Me.colPais.Caption = "Pais"
        Me.colPais.FieldName = "Pais"
        Me.colPais.Name = "colPais"
        Me.colPais.Width = 80
        '
        'colCodPais
        '
        Me.colCodPais.Caption = "CodPais"
        Me.colCodPais.FieldName = "CodPais"
        Me.colCodPais.Name = "colCodPais"
        Me.colCodPais.Width = 80
        '
        'colTelefone
        '
        Me.colTelefone.Caption = "Telefone"
        Me.colTelefone.FieldName = "Telefone"
        Me.colTelefone.Name = "colTelefone"
        Me.colTelefone.Width = 80
        '
        'colNatOp
        '
        Me.colNatOp.Caption = "NatOp"
        Me.colNatOp.FieldName = "NatOp"
        Me.colNatOp.Name = "colNatOp"
        Me.colNatOp.Width = 80
        '
        'colMod
        '
        Me.colMod.Caption = "Mod"
        Me.colMod.FieldName = "Mod"
        Me.colMod.Name = "colMod"
        Me.colMod.Width = 80
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Serie"
        Me.GridColumn5.FieldName = "Serie"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Width = 80
        '
        'colTipoNF
        '
        Me.colTipoNF.Caption = "TipoNF"
        Me.colTipoNF.FieldName = "TipoNF"
        Me.colTipoNF.Name = "colTipoNF"
        Me.colTipoNF.Width = 80
        '
        'colTipoImp
        '
        Me.colTipoImp.Caption = "TipoImp"
        Me.colTipoImp.FieldName = "TipoImp"
        Me.colTipoImp.Name = "colTipoImp"
        Me.colTipoImp.Width = 80
        '
        'colTipoEmi
        '
        Me.colTipoEmi.Caption = "TipoEmi"
        Me.colTipoEmi.FieldName = "TipoEmi"
        Me.colTipoEmi.Name = "colTipoEmi"
        Me.colTipoEmi.Width = 80
        '
        'colTipoAmb
        '
        Me.colTipoAmb.Caption = "TipoAmb"
        Me.colTipoAmb.FieldName = "TipoAmb"
        Me.colTipoAmb.Name = "colTipoAmb"
        Me.colTipoAmb.Width = 80
        '
        'colFinNfe
        '
        Me.colFinNfe.Caption = "FinNfe"
        Me.colFinNfe.FieldName = "FinNfe"
        Me.colFinNfe.Name = "colFinNfe"
        Me.colFinNfe.Width = 80
        '
        'colProcEmi
        '
        Me.colProcEmi.Caption = "ProcEmi"
        Me.colProcEmi.FieldName = "ProcEmi"
        Me.colProcEmi.Name = "colProcEmi"
        Me.colProcEmi.Width = 80
        '
        'colVerProc
        '
        Me.colVerProc.Caption = "VerProc"
        Me.colVerProc.FieldName = "VerProc"
        Me.colVerProc.Name = "colVerProc"
        Me.colVerProc.Width = 80
        '
        'colModFrete
        '
        Me.colModFrete.Caption = "ModFrete"
        Me.colModFrete.FieldName = "ModFrete"
        Me.colModFrete.Name = "colModFrete"
        Me.colModFrete.Width = 80
        '
        'colObsCont
        '
        Me.colObsCont.Caption = "ObsCont"
        Me.colObsCont.FieldName = "ObsCont"
        Me.colObsCont.Name = "colObsCont"
        Me.colObsCont.Width = 80
        '
        'colVersaoCce
        '
        Me.colVersaoCce.Caption = "VersaoCce"
        Me.colVersaoCce.FieldName = "VersaoCce"
        Me.colVersaoCce.Name = "colVersaoCce"
        Me.colVersaoCce.Width = 80
        '
        'colTZDCce
        '
        Me.colTZDCce.Caption = "TZDCce"
        Me.colTZDCce.FieldName = "TZDCce"
        Me.colTZDCce.Name = "colTZDCce"
        Me.colTZDCce.Width = 80
        '
        'colTipoEventoCce
        '
        Me.colTipoEventoCce.Caption = "TipoEventoCce"
        Me.colTipoEventoCce.FieldName = "TipoEventoCce"
        Me.colTipoEventoCce.Name = "colTipoEventoCce"
        Me.colTipoEventoCce.Width = 80
        '
        'colDescEventoCce
        '
        Me.colDescEventoCce.Caption = "DescEventoCce"
        Me.colDescEventoCce.FieldName = "DescEventoCce"
        Me.colDescEventoCce.Name = "colDescEventoCce"
        Me.colDescEventoCce.Width = 80
        '
        'colCondUsoCce
        '
        Me.colCondUsoCce.Caption = "CondUsoCce"
        Me.colCondUsoCce.FieldName = "CondUsoCce"
        Me.colCondUsoCce.Name = "colCondUsoCce"
        Me.colCondUsoCce.Width = 80
        '
        'colTipoAmbCce
        '
        Me.colTipoAmbCce.Caption = "TipoAmbCce"
        Me.colTipoAmbCce.FieldName = "TipoAmbCce"
        Me.colTipoAmbCce.Name = "colTipoAmbCce"
        Me.colTipoAmbCce.Width = 80
        '
        'colPastaBackup
        '
        Me.colPastaBackup.Caption = "PastaBackup"
        Me.colPastaBackup.FieldName = "PastaBackup"
        Me.colPastaBackup.Name = "colPastaBackup"
        Me.colPastaBackup.Width = 80
        '
        'colEmail
        '
        Me.colEmail.Caption = "Email"
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Width = 80
        '
        'colCertificadoDigital
        '
        Me.colCertificadoDigital.Caption = "CertificadoDigital"
        Me.colCertificadoDigital.FieldName = "CertificadoDigital"
        Me.colCertificadoDigital.Name = "colCertificadoDigital"
        Me.colCertificadoDigital.Width = 80
        '
        'colVencimentoCertificado
        '
        Me.colVencimentoCertificado.Caption = "VencimentoCertificado"
        Me.colVencimentoCertificado.FieldName = "VencimentoCertificado"
        Me.colVencimentoCertificado.Name = "colVencimentoCertificado"
        Me.colVencimentoCertificado.Width = 80
        '
        'colSerialName
        '
        Me.colSerialName.Caption = "SerialName"
        Me.colSerialName.FieldName = "SerialName"
        Me.colSerialName.Name = "colSerialName"
        Me.colSerialName.Width = 80
        '
        'chkPadrao
        '
        Me.chkPadrao.AutoHeight = False
        Me.chkPadrao.Name = "chkPadrao"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'txtAlterar
        '
        Me.txtAlterar.AutoHeight = False
        Me.txtAlterar.Name = "txtAlterar"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage2.Controls.Add(Me.pnlCont)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1004, 532)
        Me.XtraTabPage2.Text = "Nota Fiscal"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.txtCRT)
        Me.PanelControl5.Controls.Add(Me.LabelControl4)
        Me.PanelControl5.Controls.Add(Me.txtIE)
        Me.PanelControl5.Controls.Add(Me.LabelControl3)
        Me.PanelControl5.Controls.Add(Me.txtCNPJ)
        Me.PanelControl5.Controls.Add(Me.LabelControl2)
        Me.PanelControl5.Controls.Add(Me.txtFant)
        Me.PanelControl5.Controls.Add(Me.LabelControl5)
        Me.PanelControl5.Controls.Add(Me.txtNome)
        Me.PanelControl5.Controls.Add(Me.LabelControl1)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(1004, 40)
        Me.PanelControl5.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl1.Text = "Razão social"
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(94, 10)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(240, 20)
        Me.txtNome.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(348, 13)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl5.Text = "Fantasia"
        '
        'txtFant
        '
        Me.txtFant.Location = New System.Drawing.Point(411, 10)
        Me.txtFant.Name = "txtFant"
        Me.txtFant.Size = New System.Drawing.Size(160, 20)
        Me.txtFant.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(585, 13)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl2.Text = "CNPJ"
        '
        'txtCNPJ
        '
        Me.txtCNPJ.Location = New System.Drawing.Point(626, 10)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Size = New System.Drawing.Size(120, 20)
        Me.txtCNPJ.TabIndex = 2
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(760, 13)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl3.Text = "IE"
        '
        'txtIE
        '
        Me.txtIE.Location = New System.Drawing.Point(780, 10)
        Me.txtIE.Name = "txtIE"
        Me.txtIE.Size = New System.Drawing.Size(100, 20)
        Me.txtIE.TabIndex = 3
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(894, 13)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl4.Text = "CRT"
        '
        'txtCRT
        '
        Me.txtCRT.Location = New System.Drawing.Point(927, 10)
        Me.txtCRT.Name = "txtCRT"
        Me.txtCRT.Size = New System.Drawing.Size(30, 20)
        Me.txtCRT.TabIndex = 4
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.txtTel1)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.txtCodPais)
        Me.PanelControl1.Controls.Add(Me.LabelControl44)
        Me.PanelControl1.Controls.Add(Me.cboPais)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.txtCodMun)
        Me.PanelControl1.Controls.Add(Me.LabelControl43)
        Me.PanelControl1.Controls.Add(Me.cboCidade)
        Me.PanelControl1.Controls.Add(Me.LabelControl15)
        Me.PanelControl1.Controls.Add(Me.cboUF)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.txtCep)
        Me.PanelControl1.Controls.Add(Me.LabelControl45)
        Me.PanelControl1.Controls.Add(Me.txtBairro)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.txtNum)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.txtEnd)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1004, 68)
        Me.PanelControl1.TabIndex = 1
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl11.Text = "Endereço"
        '
        'txtEnd
        '
        Me.txtEnd.Location = New System.Drawing.Point(76, 10)
        Me.txtEnd.Name = "txtEnd"
        Me.txtEnd.Size = New System.Drawing.Size(300, 20)
        Me.txtEnd.TabIndex = 0
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(390, 13)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl6.Text = "Número"
        '
        'txtNum
        '
        Me.txtNum.Location = New System.Drawing.Point(446, 10)
        Me.txtNum.Name = "txtNum"
        Me.txtNum.Size = New System.Drawing.Size(60, 20)
        Me.txtNum.TabIndex = 1
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(520, 13)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl16.Text = "Bairro"
        '
        'txtBairro
        '
        Me.txtBairro.Location = New System.Drawing.Point(568, 10)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Size = New System.Drawing.Size(170, 20)
        Me.txtBairro.TabIndex = 2
        '
        'LabelControl45
        '
        Me.LabelControl45.Location = New System.Drawing.Point(752, 13)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl45.Text = "CEP"
        '
        'txtCep
        '
        Me.txtCep.Location = New System.Drawing.Point(785, 10)
        Me.txtCep.Name = "txtCep"
        Me.txtCep.Size = New System.Drawing.Size(75, 20)
        Me.txtCep.TabIndex = 3
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(874, 13)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl14.Text = "UF"
        '
        'cboUF
        '
        Me.cboUF.Location = New System.Drawing.Point(898, 10)
        Me.cboUF.Name = "cboUF"
        Me.cboUF.Properties.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.cboUF.Size = New System.Drawing.Size(45, 20)
        Me.cboUF.TabIndex = 4
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(10, 41)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl15.Text = "Cidade"
        '
        'cboCidade
        '
        Me.cboCidade.Location = New System.Drawing.Point(58, 38)
        Me.cboCidade.Name = "cboCidade"
        Me.cboCidade.Size = New System.Drawing.Size(180, 20)
        Me.cboCidade.TabIndex = 5
        '
        'LabelControl43
        '
        Me.LabelControl43.Location = New System.Drawing.Point(252, 41)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl43.Text = "Cód. município"
        '
        'txtCodMun
        '
        Me.txtCodMun.Location = New System.Drawing.Point(351, 38)
        Me.txtCodMun.Name = "txtCodMun"
        Me.txtCodMun.Size = New System.Drawing.Size(65, 20)
        Me.txtCodMun.TabIndex = 6
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(430, 41)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl13.Text = "País"
        '
        'cboPais
        '
        Me.cboPais.Location = New System.Drawing.Point(468, 38)
        Me.cboPais.Name = "cboPais"
        Me.cboPais.Properties.Items.AddRange(New Object() {"BRASIL"})
        Me.cboPais.Size = New System.Drawing.Size(110, 20)
        Me.cboPais.TabIndex = 7
        '
        'LabelControl44
        '
        Me.LabelControl44.Location = New System.Drawing.Point(592, 41)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl44.Text = "Cód. país"
        '
        'txtCodPais
        '
        Me.txtCodPais.Location = New System.Drawing.Point(658, 38)
        Me.txtCodPais.Name = "txtCodPais"
        Me.txtCodPais.Size = New System.Drawing.Size(45, 20)
        Me.txtCodPais.TabIndex = 8
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(717, 41)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl21.Text = "Telefone"
        '
        'txtTel1
        '
        Me.txtTel1.Location = New System.Drawing.Point(780, 38)
        Me.txtTel1.Name = "txtTel1"
        Me.txtTel1.Size = New System.Drawing.Size(100, 20)
        Me.txtTel1.TabIndex = 9
        '
        'pnlCont
        '
        Me.pnlCont.Controls.Add(Me.memJustCont)
        Me.pnlCont.Controls.Add(Me.LabelControl38)
        Me.pnlCont.Controls.Add(Me.txtHCont)
        Me.pnlCont.Controls.Add(Me.LabelControl60)
        Me.pnlCont.Controls.Add(Me.dtCont)
        Me.pnlCont.Controls.Add(Me.LabelControl39)
        Me.pnlCont.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlCont.Name = "pnlCont"
        Me.pnlCont.Size = New System.Drawing.Size(1004, 40)
        Me.pnlCont.TabIndex = 2
        '
        'LabelControl39
        '
        Me.LabelControl39.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(120, 13)
        Me.LabelControl39.Text = "Contingência: data"
        '
        'dtCont
        '
        Me.dtCont.Location = New System.Drawing.Point(134, 10)
        Me.dtCont.Name = "dtCont"
        Me.dtCont.Properties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.dtCont.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtCont.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.dtCont.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtCont.Properties.Mask.EditMask = "dd/MM/yyyy"
        Me.dtCont.Size = New System.Drawing.Size(90, 20)
        Me.dtCont.TabIndex = 0
        '
        'LabelControl60
        '
        Me.LabelControl60.Location = New System.Drawing.Point(238, 13)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl60.Text = "Hora"
        '
        'txtHCont
        '
        Me.txtHCont.EditValue = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.txtHCont.Location = New System.Drawing.Point(276, 10)
        Me.txtHCont.Name = "txtHCont"
        Me.txtHCont.Size = New System.Drawing.Size(75, 20)
        Me.txtHCont.TabIndex = 1
        '
        'LabelControl38
        '
        Me.LabelControl38.Location = New System.Drawing.Point(365, 13)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl38.Text = "Justificativa"
        '
        'memJustCont
        '
        Me.memJustCont.Location = New System.Drawing.Point(457, 10)
        Me.memJustCont.Name = "memJustCont"
        Me.memJustCont.Properties.MaxLength = 256
        Me.memJustCont.Size = New System.Drawing.Size(470, 20)
        Me.memJustCont.TabIndex = 2
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cboIndPres)
        Me.PanelControl2.Controls.Add(Me.LabelControl92)
        Me.PanelControl2.Controls.Add(Me.cboIndFinal)
        Me.PanelControl2.Controls.Add(Me.LabelControl94)
        Me.PanelControl2.Controls.Add(Me.cboIdDest)
        Me.PanelControl2.Controls.Add(Me.LabelControl93)
        Me.PanelControl2.Controls.Add(Me.cboProcEmi)
        Me.PanelControl2.Controls.Add(Me.LabelControl20)
        Me.PanelControl2.Controls.Add(Me.btnNatOpe)
        Me.PanelControl2.Controls.Add(Me.cboNat)
        Me.PanelControl2.Controls.Add(Me.LabelControl27)
        Me.PanelControl2.Controls.Add(Me.cboFinalidade)
        Me.PanelControl2.Controls.Add(Me.LabelControl19)
        Me.PanelControl2.Controls.Add(Me.cboTipoAmb)
        Me.PanelControl2.Controls.Add(Me.LabelControl18)
        Me.PanelControl2.Controls.Add(Me.cboTipoEmi)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.cboTipoImp)
        Me.PanelControl2.Controls.Add(Me.LabelControl12)
        Me.PanelControl2.Controls.Add(Me.cboTipoNf)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Controls.Add(Me.txtVersaoProc)
        Me.PanelControl2.Controls.Add(Me.LabelControl22)
        Me.PanelControl2.Controls.Add(Me.cboIndPag)
        Me.PanelControl2.Controls.Add(Me.LabelControl88)
        Me.PanelControl2.Controls.Add(Me.chkDataEntSai)
        Me.PanelControl2.Controls.Add(Me.dtEntSai)
        Me.PanelControl2.Controls.Add(Me.LabelControl95)
        Me.PanelControl2.Controls.Add(Me.chkDataEmissao)
        Me.PanelControl2.Controls.Add(Me.dtDEmi)
        Me.PanelControl2.Controls.Add(Me.LabelControl26)
        Me.PanelControl2.Controls.Add(Me.txtChaveDeAcesso)
        Me.PanelControl2.Controls.Add(Me.LabelControl89)
        Me.PanelControl2.Controls.Add(Me.txtDV)
        Me.PanelControl2.Controls.Add(Me.LabelControl25)
        Me.PanelControl2.Controls.Add(Me.txtCodNF)
        Me.PanelControl2.Controls.Add(Me.LabelControl24)
        Me.PanelControl2.Controls.Add(Me.txtNumNF)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.txtSerie)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.txtModelo)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1004, 155)
        Me.PanelControl2.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl7.Text = "Modelo"
        '
        'txtModelo
        '
        Me.txtModelo.Location = New System.Drawing.Point(61, 10)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Properties.ReadOnly = True
        Me.txtModelo.Size = New System.Drawing.Size(30, 20)
        Me.txtModelo.TabIndex = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(105, 13)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl8.Text = "Série"
        '
        'txtSerie
        '
        Me.txtSerie.Location = New System.Drawing.Point(146, 10)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New System.Drawing.Size(35, 20)
        Me.txtSerie.TabIndex = 1
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(195, 13)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl9.Text = "Número NF"
        '
        'txtNumNF
        '
        Me.txtNumNF.Location = New System.Drawing.Point(271, 10)
        Me.txtNumNF.Name = "txtNumNF"
        Me.txtNumNF.Size = New System.Drawing.Size(80, 20)
        Me.txtNumNF.TabIndex = 2
        Me.txtNumNF.Tag = "Número NF"
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(365, 13)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl24.Text = "Código NF"
        '
        'txtCodNF
        '
        Me.txtCodNF.Location = New System.Drawing.Point(434, 10)
        Me.txtCodNF.Name = "txtCodNF"
        Me.txtCodNF.Size = New System.Drawing.Size(70, 20)
        Me.txtCodNF.TabIndex = 3
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(518, 13)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl25.Text = "DV"
        '
        'txtDV
        '
        Me.txtDV.Location = New System.Drawing.Point(542, 10)
        Me.txtDV.Name = "txtDV"
        Me.txtDV.Size = New System.Drawing.Size(30, 20)
        Me.txtDV.TabIndex = 4
        '
        'LabelControl89
        '
        Me.LabelControl89.Location = New System.Drawing.Point(586, 13)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(106, 13)
        Me.LabelControl89.Text = "Chave de acesso"
        '
        'txtChaveDeAcesso
        '
        Me.txtChaveDeAcesso.Location = New System.Drawing.Point(696, 10)
        Me.txtChaveDeAcesso.Name = "txtChaveDeAcesso"
        Me.txtChaveDeAcesso.Properties.ReadOnly = True
        Me.txtChaveDeAcesso.Size = New System.Drawing.Size(250, 20)
        Me.txtChaveDeAcesso.TabIndex = 5
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(10, 41)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl26.Text = "Emissão"
        '
        'dtDEmi
        '
        Me.dtDEmi.Location = New System.Drawing.Point(69, 38)
        Me.dtDEmi.Name = "dtDEmi"
        Me.dtDEmi.Properties.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.dtDEmi.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDEmi.Properties.EditFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.dtDEmi.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDEmi.Properties.Mask.EditMask = "dd/MM/yyyy HH:mm:ss"
        Me.dtDEmi.Size = New System.Drawing.Size(140, 20)
        Me.dtDEmi.TabIndex = 6
        '
        'chkDataEmissao
        '
        Me.chkDataEmissao.Location = New System.Drawing.Point(223, 38)
        Me.chkDataEmissao.Name = "chkDataEmissao"
        Me.chkDataEmissao.Properties.Caption = "Fixar"
        Me.chkDataEmissao.Size = New System.Drawing.Size(50, 19)
        Me.chkDataEmissao.TabIndex = 7
        '
        'LabelControl95
        '
        Me.LabelControl95.Location = New System.Drawing.Point(287, 41)
        Me.LabelControl95.Name = "LabelControl95"
        Me.LabelControl95.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl95.Text = "Entrada/saída"
        '
        'dtEntSai
        '
        Me.dtEntSai.Location = New System.Drawing.Point(391, 38)
        Me.dtEntSai.Name = "dtEntSai"
        Me.dtEntSai.Properties.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm"
        Me.dtEntSai.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtEntSai.Properties.EditFormat.FormatString = "dd/MM/yyyy HH:mm"
        Me.dtEntSai.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtEntSai.Properties.Mask.EditMask = "dd/MM/yyyy HH:mm"
        Me.dtEntSai.Size = New System.Drawing.Size(120, 20)
        Me.dtEntSai.TabIndex = 8
        '
        'chkDataEntSai
        '
        Me.chkDataEntSai.Location = New System.Drawing.Point(525, 38)
        Me.chkDataEntSai.Name = "chkDataEntSai"
        Me.chkDataEntSai.Properties.Caption = "Fixar"
        Me.chkDataEntSai.Size = New System.Drawing.Size(50, 19)
        Me.chkDataEntSai.TabIndex = 9
        '
        'LabelControl88
        '
        Me.LabelControl88.Location = New System.Drawing.Point(589, 41)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl88.Text = "Pagamento"
        '
        'cboIndPag
        '
        Me.cboIndPag.Location = New System.Drawing.Point(666, 38)
        Me.cboIndPag.Name = "cboIndPag"
        Me.cboIndPag.Properties.Items.AddRange(New Object() {"0 - A VISTA", "1 - A PRAZO", "2 - OUTROS"})
        Me.cboIndPag.Size = New System.Drawing.Size(95, 20)
        Me.cboIndPag.TabIndex = 10
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(775, 41)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl22.Text = "Versão proc."
        '
        'txtVersaoProc
        '
        Me.txtVersaoProc.Location = New System.Drawing.Point(863, 38)
        Me.txtVersaoProc.Name = "txtVersaoProc"
        Me.txtVersaoProc.Size = New System.Drawing.Size(50, 20)
        Me.txtVersaoProc.TabIndex = 11
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(10, 69)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl10.Text = "Tipo"
        '
        'cboTipoNf
        '
        Me.cboTipoNf.Location = New System.Drawing.Point(44, 66)
        Me.cboTipoNf.Name = "cboTipoNf"
        Me.cboTipoNf.Properties.Items.AddRange(New Object() {"0 - Entrada", "1 - Saída"})
        Me.cboTipoNf.Size = New System.Drawing.Size(95, 20)
        Me.cboTipoNf.TabIndex = 12
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(153, 69)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl12.Text = "Impressão"
        '
        'cboTipoImp
        '
        Me.cboTipoImp.Location = New System.Drawing.Point(225, 66)
        Me.cboTipoImp.Name = "cboTipoImp"
        Me.cboTipoImp.Properties.Items.AddRange(New Object() {"1 - Retrato", "2 - Paisagem"})
        Me.cboTipoImp.Size = New System.Drawing.Size(95, 20)
        Me.cboTipoImp.TabIndex = 13
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(334, 69)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl17.Text = "Emissão"
        '
        'cboTipoEmi
        '
        Me.cboTipoEmi.Location = New System.Drawing.Point(393, 66)
        Me.cboTipoEmi.Name = "cboTipoEmi"
        Me.cboTipoEmi.Properties.Items.AddRange(New Object() {"1 - Normal", "2 - Contingência FS", "3 - Contingência SCAN", "4 - Contingência DPEC", "5 - Contingência FS-DA", "6 - Contingência SVC-AN", "7 - Contingência SVC-RS"})
        Me.cboTipoEmi.Size = New System.Drawing.Size(140, 20)
        Me.cboTipoEmi.TabIndex = 14
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(547, 69)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl18.Text = "Ambiente"
        '
        'cboTipoAmb
        '
        Me.cboTipoAmb.Location = New System.Drawing.Point(613, 66)
        Me.cboTipoAmb.Name = "cboTipoAmb"
        Me.cboTipoAmb.Properties.Items.AddRange(New Object() {"1 - Produção", "2 - Homologação"})
        Me.cboTipoAmb.Size = New System.Drawing.Size(120, 20)
        Me.cboTipoAmb.TabIndex = 15
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(747, 69)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl19.Text = "Finalidade"
        '
        'cboFinalidade
        '
        Me.cboFinalidade.Location = New System.Drawing.Point(817, 66)
        Me.cboFinalidade.Name = "cboFinalidade"
        Me.cboFinalidade.Properties.Items.AddRange(New Object() {"1 - NF-e normal", "2 - NF-e complementar", "3 - NF-e de ajuste"})
        Me.cboFinalidade.Size = New System.Drawing.Size(140, 20)
        Me.cboFinalidade.TabIndex = 16
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(10, 97)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(142, 13)
        Me.LabelControl27.Text = "Natureza da operação"
        '
        'cboNat
        '
        Me.cboNat.Location = New System.Drawing.Point(156, 94)
        Me.cboNat.Name = "cboNat"
        Me.cboNat.Size = New System.Drawing.Size(330, 20)
        Me.cboNat.TabIndex = 17
        '
        'btnNatOpe
        '
        Me.btnNatOpe.Location = New System.Drawing.Point(500, 93)
        Me.btnNatOpe.Name = "btnNatOpe"
        Me.btnNatOpe.Size = New System.Drawing.Size(30, 23)
        Me.btnNatOpe.TabIndex = 18
        Me.btnNatOpe.Text = "..."
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(544, 97)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl20.Text = "Processo"
        '
        'cboProcEmi
        '
        Me.cboProcEmi.Location = New System.Drawing.Point(610, 94)
        Me.cboProcEmi.Name = "cboProcEmi"
        Me.cboProcEmi.Properties.Items.AddRange(New Object() {"0 - Aplicativo do contribuinte", "1 - Avulsa pelo Fisco", "2 - Avulsa pelo contribuinte no site do Fisco", "3 - Aplicativo fornecido pelo Fisco"})
        Me.cboProcEmi.Size = New System.Drawing.Size(300, 20)
        Me.cboProcEmi.TabIndex = 19
        '
        'LabelControl93
        '
        Me.LabelControl93.Location = New System.Drawing.Point(10, 128)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl93.Text = "Destino"
        '
        'cboIdDest
        '
        Me.cboIdDest.Location = New System.Drawing.Point(66, 125)
        Me.cboIdDest.Name = "cboIdDest"
        Me.cboIdDest.Properties.Items.AddRange(New Object() {"1 - Operação interna", "2 - Operação interestadual", "3 - Operação com exterior"})
        Me.cboIdDest.Size = New System.Drawing.Size(180, 20)
        Me.cboIdDest.TabIndex = 20
        Me.cboIdDest.Tag = "Destino da operação"
        '
        'LabelControl94
        '
        Me.LabelControl94.Location = New System.Drawing.Point(260, 128)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl94.Text = "Consumidor final"
        '
        'cboIndFinal
        '
        Me.cboIndFinal.Location = New System.Drawing.Point(373, 125)
        Me.cboIndFinal.Name = "cboIndFinal"
        Me.cboIndFinal.Properties.Items.AddRange(New Object() {"0 - Não", "1 - Consumidor final"})
        Me.cboIndFinal.Size = New System.Drawing.Size(120, 20)
        Me.cboIndFinal.TabIndex = 21
        Me.cboIndFinal.Tag = "Consumidor final"
        '
        'LabelControl92
        '
        Me.LabelControl92.Location = New System.Drawing.Point(507, 128)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl92.Text = "Presença"
        '
        'cboIndPres
        '
        Me.cboIndPres.Location = New System.Drawing.Point(573, 125)
        Me.cboIndPres.Name = "cboIndPres"
        Me.cboIndPres.Properties.Items.AddRange(New Object() {"0 - Não se aplica", "1 - Operação presencial", "2 - Não presencial, pela Internet", "3 - Não presencial, teleatendimento", "9 - Não presencial, outros"})
        Me.cboIndPres.Size = New System.Drawing.Size(240, 20)
        Me.cboIndPres.TabIndex = 22
        Me.cboIndPres.Tag = "Presença do comprador"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.PanelControl13)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1004, 532)
        Me.XtraTabPage3.Text = "Destinatário"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cboIndIEDest)
        Me.PanelControl4.Controls.Add(Me.LabelControl96)
        Me.PanelControl4.Controls.Add(Me.txtIECli)
        Me.PanelControl4.Controls.Add(Me.LabelControl40)
        Me.PanelControl4.Controls.Add(Me.chkCPF)
        Me.PanelControl4.Controls.Add(Me.txtCPF)
        Me.PanelControl4.Controls.Add(Me.LabelControl41)
        Me.PanelControl4.Controls.Add(Me.rdgDocCli)
        Me.PanelControl4.Controls.Add(Me.LabelControl103)
        Me.PanelControl4.Controls.Add(Me.btnCadCli)
        Me.PanelControl4.Controls.Add(Me.txtNomeCli)
        Me.PanelControl4.Controls.Add(Me.LabelControl42)
        Me.PanelControl4.Controls.Add(Me.rdgDestinatario)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1004, 76)
        Me.PanelControl4.TabIndex = 0
        '
        'rdgDestinatario
        '
        Me.rdgDestinatario.Location = New System.Drawing.Point(10, 8)
        Me.rdgDestinatario.Name = "rdgDestinatario"
        Me.rdgDestinatario.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Cliente"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Fornecedor")})
        Me.rdgDestinatario.Size = New System.Drawing.Size(180, 24)
        Me.rdgDestinatario.TabIndex = 0
        '
        'LabelControl42
        '
        Me.LabelControl42.Location = New System.Drawing.Point(204, 13)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl42.Text = "Nome"
        '
        'txtNomeCli
        '
        Me.txtNomeCli.Location = New System.Drawing.Point(245, 10)
        Me.txtNomeCli.Name = "txtNomeCli"
        Me.txtNomeCli.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtNomeCli.Properties.MaxLength = 60
        Me.txtNomeCli.Size = New System.Drawing.Size(360, 20)
        Me.txtNomeCli.TabIndex = 1
        Me.txtNomeCli.Tag = "Nome do destinatário"
        '
        'btnCadCli
        '
        Me.btnCadCli.Location = New System.Drawing.Point(619, 9)
        Me.btnCadCli.Name = "btnCadCli"
        Me.btnCadCli.Size = New System.Drawing.Size(75, 23)
        Me.btnCadCli.TabIndex = 2
        Me.btnCadCli.Text = "Cadastrar"
        '
        'LabelControl103
        '
        Me.LabelControl103.Location = New System.Drawing.Point(708, 13)
        Me.LabelControl103.Name = "LabelControl103"
        Me.LabelControl103.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl103.Text = "F10 pesquisa"
        '
        'rdgDocCli
        '
        Me.rdgDocCli.EditValue = 0
        Me.rdgDocCli.Location = New System.Drawing.Point(10, 40)
        Me.rdgDocCli.Name = "rdgDocCli"
        Me.rdgDocCli.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "CPF"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "CNPJ")})
        Me.rdgDocCli.Size = New System.Drawing.Size(120, 24)
        Me.rdgDocCli.TabIndex = 3
        '
        'LabelControl41
        '
        Me.LabelControl41.Location = New System.Drawing.Point(144, 45)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl41.Text = "CPF/CNPJ"
        '
        'txtCPF
        '
        Me.txtCPF.Location = New System.Drawing.Point(219, 42)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Size = New System.Drawing.Size(140, 20)
        Me.txtCPF.TabIndex = 4
        Me.txtCPF.Tag = "CPF/CNPJ"
        '
        'chkCPF
        '
        Me.chkCPF.Location = New System.Drawing.Point(373, 42)
        Me.chkCPF.Name = "chkCPF"
        Me.chkCPF.Properties.Caption = "Alterar"
        Me.chkCPF.Size = New System.Drawing.Size(65, 19)
        Me.chkCPF.TabIndex = 5
        Me.chkCPF.Visible = False
        '
        'LabelControl40
        '
        Me.LabelControl40.Location = New System.Drawing.Point(452, 45)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl40.Text = "IE"
        '
        'txtIECli
        '
        Me.txtIECli.Location = New System.Drawing.Point(472, 42)
        Me.txtIECli.Name = "txtIECli"
        Me.txtIECli.Size = New System.Drawing.Size(120, 20)
        Me.txtIECli.TabIndex = 6
        '
        'LabelControl96
        '
        Me.LabelControl96.Location = New System.Drawing.Point(606, 45)
        Me.LabelControl96.Name = "LabelControl96"
        Me.LabelControl96.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl96.Text = "Contribuinte"
        '
        'cboIndIEDest
        '
        Me.cboIndIEDest.Location = New System.Drawing.Point(694, 42)
        Me.cboIndIEDest.Name = "cboIndIEDest"
        Me.cboIndIEDest.Properties.Items.AddRange(New Object() {"1 - Contribuinte ICMS", "2 - Contribuinte isento", "9 - Não contribuinte"})
        Me.cboIndIEDest.Size = New System.Drawing.Size(170, 20)
        Me.cboIndIEDest.TabIndex = 7
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.txtTelCli)
        Me.PanelControl3.Controls.Add(Me.LabelControl32)
        Me.PanelControl3.Controls.Add(Me.txtCodPaisCli)
        Me.PanelControl3.Controls.Add(Me.LabelControl37)
        Me.PanelControl3.Controls.Add(Me.cboPaisCli)
        Me.PanelControl3.Controls.Add(Me.LabelControl34)
        Me.PanelControl3.Controls.Add(Me.txtCodMunCli)
        Me.PanelControl3.Controls.Add(Me.LabelControl36)
        Me.PanelControl3.Controls.Add(Me.cboCidadeCli)
        Me.PanelControl3.Controls.Add(Me.LabelControl29)
        Me.PanelControl3.Controls.Add(Me.cboUFCli)
        Me.PanelControl3.Controls.Add(Me.LabelControl31)
        Me.PanelControl3.Controls.Add(Me.txtCepCli)
        Me.PanelControl3.Controls.Add(Me.LabelControl28)
        Me.PanelControl3.Controls.Add(Me.txtBairroCli)
        Me.PanelControl3.Controls.Add(Me.LabelControl30)
        Me.PanelControl3.Controls.Add(Me.txtNumCli)
        Me.PanelControl3.Controls.Add(Me.LabelControl35)
        Me.PanelControl3.Controls.Add(Me.txtEndCli)
        Me.PanelControl3.Controls.Add(Me.LabelControl33)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1004, 96)
        Me.PanelControl3.TabIndex = 1
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl33.Text = "Endereço"
        '
        'txtEndCli
        '
        Me.txtEndCli.Location = New System.Drawing.Point(76, 10)
        Me.txtEndCli.Name = "txtEndCli"
        Me.txtEndCli.Properties.MaxLength = 60
        Me.txtEndCli.Size = New System.Drawing.Size(330, 20)
        Me.txtEndCli.TabIndex = 0
        Me.txtEndCli.Tag = "Endereço"
        '
        'LabelControl35
        '
        Me.LabelControl35.Location = New System.Drawing.Point(420, 13)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl35.Text = "Número"
        '
        'txtNumCli
        '
        Me.txtNumCli.Location = New System.Drawing.Point(476, 10)
        Me.txtNumCli.Name = "txtNumCli"
        Me.txtNumCli.Properties.MaxLength = 60
        Me.txtNumCli.Size = New System.Drawing.Size(60, 20)
        Me.txtNumCli.TabIndex = 1
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(10, 41)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl30.Text = "Bairro"
        '
        'txtBairroCli
        '
        Me.txtBairroCli.Location = New System.Drawing.Point(58, 38)
        Me.txtBairroCli.Name = "txtBairroCli"
        Me.txtBairroCli.Properties.MaxLength = 60
        Me.txtBairroCli.Size = New System.Drawing.Size(180, 20)
        Me.txtBairroCli.TabIndex = 2
        Me.txtBairroCli.Tag = "Bairro"
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(252, 41)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl28.Text = "CEP"
        '
        'txtCepCli
        '
        Me.txtCepCli.Location = New System.Drawing.Point(285, 38)
        Me.txtCepCli.Name = "txtCepCli"
        Me.txtCepCli.Properties.MaxLength = 10
        Me.txtCepCli.Size = New System.Drawing.Size(80, 20)
        Me.txtCepCli.TabIndex = 3
        Me.txtCepCli.Tag = "CEP"
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(379, 41)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl31.Text = "UF"
        '
        'cboUFCli
        '
        Me.cboUFCli.Location = New System.Drawing.Point(403, 38)
        Me.cboUFCli.Name = "cboUFCli"
        Me.cboUFCli.Properties.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.cboUFCli.Size = New System.Drawing.Size(50, 20)
        Me.cboUFCli.TabIndex = 4
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(467, 41)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl29.Text = "Cidade"
        '
        'cboCidadeCli
        '
        Me.cboCidadeCli.Location = New System.Drawing.Point(515, 38)
        Me.cboCidadeCli.Name = "cboCidadeCli"
        Me.cboCidadeCli.Size = New System.Drawing.Size(200, 20)
        Me.cboCidadeCli.TabIndex = 5
        Me.cboCidadeCli.Tag = "Cidade"
        '
        'LabelControl36
        '
        Me.LabelControl36.Location = New System.Drawing.Point(10, 69)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl36.Text = "Cód. município"
        '
        'txtCodMunCli
        '
        Me.txtCodMunCli.Location = New System.Drawing.Point(109, 66)
        Me.txtCodMunCli.Name = "txtCodMunCli"
        Me.txtCodMunCli.Size = New System.Drawing.Size(70, 20)
        Me.txtCodMunCli.TabIndex = 6
        Me.txtCodMunCli.Tag = "Código do município"
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(193, 69)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl34.Text = "País"
        '
        'cboPaisCli
        '
        Me.cboPaisCli.Location = New System.Drawing.Point(231, 66)
        Me.cboPaisCli.Name = "cboPaisCli"
        Me.cboPaisCli.Properties.Items.AddRange(New Object() {"BRASIL"})
        Me.cboPaisCli.Size = New System.Drawing.Size(120, 20)
        Me.cboPaisCli.TabIndex = 7
        Me.cboPaisCli.Tag = "País"
        '
        'LabelControl37
        '
        Me.LabelControl37.Location = New System.Drawing.Point(365, 69)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl37.Text = "Cód. país"
        '
        'txtCodPaisCli
        '
        Me.txtCodPaisCli.Location = New System.Drawing.Point(431, 66)
        Me.txtCodPaisCli.Name = "txtCodPaisCli"
        Me.txtCodPaisCli.Size = New System.Drawing.Size(50, 20)
        Me.txtCodPaisCli.TabIndex = 8
        Me.txtCodPaisCli.Tag = "Código do país"
        '
        'LabelControl32
        '
        Me.LabelControl32.Location = New System.Drawing.Point(495, 69)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl32.Text = "Telefone"
        '
        'txtTelCli
        '
        Me.txtTelCli.Location = New System.Drawing.Point(558, 66)
        Me.txtTelCli.Name = "txtTelCli"
        Me.txtTelCli.Size = New System.Drawing.Size(110, 20)
        Me.txtTelCli.TabIndex = 9
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.btnSalvarCli)
        Me.PanelControl13.Controls.Add(Me.txtEmailCli)
        Me.PanelControl13.Controls.Add(Me.LabelControl102)
        Me.PanelControl13.Controls.Add(Me.txtComplementoCli)
        Me.PanelControl13.Controls.Add(Me.LabelControl101)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(1004, 71)
        Me.PanelControl13.TabIndex = 2
        '
        'LabelControl101
        '
        Me.LabelControl101.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl101.Name = "LabelControl101"
        Me.LabelControl101.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl101.Text = "Complemento"
        '
        'txtComplementoCli
        '
        Me.txtComplementoCli.Location = New System.Drawing.Point(102, 10)
        Me.txtComplementoCli.Name = "txtComplementoCli"
        Me.txtComplementoCli.Properties.MaxLength = 60
        Me.txtComplementoCli.Size = New System.Drawing.Size(250, 20)
        Me.txtComplementoCli.TabIndex = 0
        '
        'LabelControl102
        '
        Me.LabelControl102.Location = New System.Drawing.Point(366, 13)
        Me.LabelControl102.Name = "LabelControl102"
        Me.LabelControl102.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl102.Text = "E-mail"
        '
        'txtEmailCli
        '
        Me.txtEmailCli.Location = New System.Drawing.Point(414, 10)
        Me.txtEmailCli.Name = "txtEmailCli"
        Me.txtEmailCli.Properties.MaxLength = 100
        Me.txtEmailCli.Size = New System.Drawing.Size(300, 20)
        Me.txtEmailCli.TabIndex = 1
        '
        'btnSalvarCli
        '
        Me.btnSalvarCli.Location = New System.Drawing.Point(10, 37)
        Me.btnSalvarCli.Name = "btnSalvarCli"
        Me.btnSalvarCli.Size = New System.Drawing.Size(130, 23)
        Me.btnSalvarCli.TabIndex = 2
        Me.btnSalvarCli.Text = "Salvar destinatário"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.PedidoGridControl)
        Me.XtraTabPage5.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage5.Controls.Add(Me.grpItens)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1004, 532)
        Me.XtraTabPage5.Text = "Produtos"
        '
        'grpItens
        '
        Me.grpItens.Controls.Add(Me.btnCadProd)
        Me.grpItens.Controls.Add(Me.btnDetalhar)
        Me.grpItens.Controls.Add(Me.btnDelete)
        Me.grpItens.Controls.Add(Me.btnAdd)
        Me.grpItens.Controls.Add(Me.txtValor)
        Me.grpItens.Controls.Add(Me.LabelControl107)
        Me.grpItens.Controls.Add(Me.txtQtd)
        Me.grpItens.Controls.Add(Me.LabelControl106)
        Me.grpItens.Controls.Add(Me.txtNomePro)
        Me.grpItens.Controls.Add(Me.LabelControl105)
        Me.grpItens.Controls.Add(Me.txtCodPro)
        Me.grpItens.Controls.Add(Me.LabelControl104)
        Me.grpItens.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpItens.Name = "grpItens"
        Me.grpItens.Size = New System.Drawing.Size(1004, 61)
        Me.grpItens.TabIndex = 0
        Me.grpItens.Text = "Item"
        '
        'LabelControl104
        '
        Me.LabelControl104.Location = New System.Drawing.Point(10, 31)
        Me.LabelControl104.Name = "LabelControl104"
        Me.LabelControl104.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl104.Text = "Código"
        '
        'txtCodPro
        '
        Me.txtCodPro.Location = New System.Drawing.Point(58, 28)
        Me.txtCodPro.Name = "txtCodPro"
        Me.txtCodPro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtCodPro.Size = New System.Drawing.Size(90, 20)
        Me.txtCodPro.TabIndex = 0
        Me.txtCodPro.Tag = "Código do produto"
        '
        'LabelControl105
        '
        Me.LabelControl105.Location = New System.Drawing.Point(162, 31)
        Me.LabelControl105.Name = "LabelControl105"
        Me.LabelControl105.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl105.Text = "Produto"
        '
        'txtNomePro
        '
        Me.txtNomePro.Location = New System.Drawing.Point(221, 28)
        Me.txtNomePro.Name = "txtNomePro"
        Me.txtNomePro.Size = New System.Drawing.Size(170, 20)
        Me.txtNomePro.TabIndex = 1
        Me.txtNomePro.Tag = "Produto"
        '
        'LabelControl106
        '
        Me.LabelControl106.Location = New System.Drawing.Point(405, 31)
        Me.LabelControl106.Name = "LabelControl106"
        Me.LabelControl106.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl106.Text = "Qtd."
        '
        'txtQtd
        '
        Me.txtQtd.Location = New System.Drawing.Point(439, 28)
        Me.txtQtd.Name = "txtQtd"
        Me.txtQtd.Size = New System.Drawing.Size(55, 20)
        Me.txtQtd.TabIndex = 2
        Me.txtQtd.Tag = "Quantidade"
        '
        'LabelControl107
        '
        Me.LabelControl107.Location = New System.Drawing.Point(508, 31)
        Me.LabelControl107.Name = "LabelControl107"
        Me.LabelControl107.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl107.Text = "Valor"
        '
        'txtValor
        '
        Me.txtValor.Location = New System.Drawing.Point(549, 28)
        Me.txtValor.Name = "txtValor"
        Me.txtValor.Size = New System.Drawing.Size(65, 20)
        Me.txtValor.TabIndex = 3
        Me.txtValor.Tag = "Valor"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(628, 27)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(58, 23)
        Me.btnAdd.TabIndex = 4
        Me.btnAdd.Text = "Incluir"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 27)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(58, 23)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "Excluir"
        '
        'btnDetalhar
        '
        Me.btnDetalhar.Location = New System.Drawing.Point(772, 27)
        Me.btnDetalhar.Name = "btnDetalhar"
        Me.btnDetalhar.Size = New System.Drawing.Size(62, 23)
        Me.btnDetalhar.TabIndex = 6
        Me.btnDetalhar.Text = "Detalhar"
        '
        'btnCadProd
        '
        Me.btnCadProd.Location = New System.Drawing.Point(848, 27)
        Me.btnCadProd.Name = "btnCadProd"
        Me.btnCadProd.Size = New System.Drawing.Size(66, 23)
        Me.btnCadProd.TabIndex = 7
        Me.btnCadProd.Text = "Cadastrar"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.grpVal)
        Me.GroupControl1.Controls.Add(Me.pcLinha)
        Me.GroupControl1.Controls.Add(Me.GaugeControl2)
        Me.GroupControl1.Controls.Add(Me.GaugeControl3)
        Me.GroupControl1.Controls.Add(Me.lblTotalAproximado)
        Me.GroupControl1.Controls.Add(Me.gauMobra)
        Me.GroupControl1.Controls.Add(Me.LabelControl118)
        Me.GroupControl1.Controls.Add(Me.GaugeControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl117)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(232, 400)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Valores"
        '
        'LabelControl117
        '
        Me.LabelControl117.Location = New System.Drawing.Point(10, 28)
        Me.LabelControl117.Name = "LabelControl117"
        Me.LabelControl117.Size = New System.Drawing.Size(124, 13)
        Me.LabelControl117.Text = "Total dos produtos"
        '
        'GaugeControl1
        '
        Me.GaugeControl1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GaugeControl1.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.txtTotal})
        Me.GaugeControl1.Location = New System.Drawing.Point(10, 44)
        Me.GaugeControl1.Name = "GaugeControl1"
        Me.GaugeControl1.Size = New System.Drawing.Size(210, 34)
        Me.GaugeControl1.TabIndex = 0
        '
        'txtTotal
        '
        Me.txtTotal.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent() {Me.DigitalBackgroundLayerComponent1})
        Me.txtTotal.Bounds = New System.Drawing.Rectangle(0, 0, 210, 34)
        Me.txtTotal.DigitCount = 9
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Text = "0,00"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.Name = "DigitalBackgroundLayerComponent1"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style1
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'LabelControl118
        '
        Me.LabelControl118.Location = New System.Drawing.Point(10, 82)
        Me.LabelControl118.Name = "LabelControl118"
        Me.LabelControl118.Size = New System.Drawing.Size(127, 13)
        Me.LabelControl118.Text = "Quantidade de itens"
        '
        'gauMobra
        '
        Me.gauMobra.BackColor = System.Drawing.Color.Transparent
        Me.gauMobra.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gauMobra.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.txtTotalItens})
        Me.gauMobra.Location = New System.Drawing.Point(10, 98)
        Me.gauMobra.Name = "gauMobra"
        Me.gauMobra.Size = New System.Drawing.Size(210, 34)
        Me.gauMobra.TabIndex = 1
        '
        'txtTotalItens
        '
        Me.txtTotalItens.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent() {Me.DigitalBackgroundLayerComponent3})
        Me.txtTotalItens.Bounds = New System.Drawing.Rectangle(0, 0, 210, 34)
        Me.txtTotalItens.DigitCount = 6
        Me.txtTotalItens.Name = "txtTotalItens"
        Me.txtTotalItens.Text = "0"
        '
        'DigitalBackgroundLayerComponent3
        '
        Me.DigitalBackgroundLayerComponent3.Name = "DigitalBackgroundLayerComponent3"
        Me.DigitalBackgroundLayerComponent3.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style1
        Me.DigitalBackgroundLayerComponent3.ZOrder = 1000
        '
        'lblTotalAproximado
        '
        Me.lblTotalAproximado.Location = New System.Drawing.Point(10, 136)
        Me.lblTotalAproximado.Name = "lblTotalAproximado"
        Me.lblTotalAproximado.Size = New System.Drawing.Size(142, 13)
        Me.lblTotalAproximado.Text = "Tributos aproximados"
        '
        'GaugeControl3
        '
        Me.GaugeControl3.BackColor = System.Drawing.Color.Transparent
        Me.GaugeControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GaugeControl3.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.txtTotalAproximado})
        Me.GaugeControl3.Location = New System.Drawing.Point(10, 152)
        Me.GaugeControl3.Name = "GaugeControl3"
        Me.GaugeControl3.Size = New System.Drawing.Size(210, 34)
        Me.GaugeControl3.TabIndex = 2
        '
        'txtTotalAproximado
        '
        Me.txtTotalAproximado.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent() {Me.DigitalBackgroundLayerComponent4})
        Me.txtTotalAproximado.Bounds = New System.Drawing.Rectangle(0, 0, 210, 34)
        Me.txtTotalAproximado.DigitCount = 9
        Me.txtTotalAproximado.Name = "txtTotalAproximado"
        Me.txtTotalAproximado.Text = "0,00"
        '
        'DigitalBackgroundLayerComponent4
        '
        Me.DigitalBackgroundLayerComponent4.Name = "DigitalBackgroundLayerComponent4"
        Me.DigitalBackgroundLayerComponent4.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style1
        Me.DigitalBackgroundLayerComponent4.ZOrder = 1000
        '
        'GaugeControl2
        '
        Me.GaugeControl2.BackColor = System.Drawing.Color.Transparent
        Me.GaugeControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GaugeControl2.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.txtTotProd})
        Me.GaugeControl2.Location = New System.Drawing.Point(10, 206)
        Me.GaugeControl2.Name = "GaugeControl2"
        Me.GaugeControl2.Size = New System.Drawing.Size(210, 34)
        Me.GaugeControl2.TabIndex = 3
        Me.GaugeControl2.Visible = False
        '
        'txtTotProd
        '
        Me.txtTotProd.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent() {Me.DigitalBackgroundLayerComponent2})
        Me.txtTotProd.Bounds = New System.Drawing.Rectangle(0, 0, 210, 34)
        Me.txtTotProd.DigitCount = 9
        Me.txtTotProd.Name = "txtTotProd"
        Me.txtTotProd.Text = "0,00"
        '
        'DigitalBackgroundLayerComponent2
        '
        Me.DigitalBackgroundLayerComponent2.Name = "DigitalBackgroundLayerComponent2"
        Me.DigitalBackgroundLayerComponent2.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style1
        Me.DigitalBackgroundLayerComponent2.ZOrder = 1000
        '
        'pcLinha
        '
        Me.pcLinha.Location = New System.Drawing.Point(10, 244)
        Me.pcLinha.Name = "pcLinha"
        Me.pcLinha.Size = New System.Drawing.Size(210, 2)
        Me.pcLinha.TabIndex = 4
        '
        'grpVal
        '
        Me.grpVal.Controls.Add(Me.txtValorDesconto)
        Me.grpVal.Controls.Add(Me.lblValDesc)
        Me.grpVal.Controls.Add(Me.lblPor)
        Me.grpVal.Controls.Add(Me.txtDesconto)
        Me.grpVal.Controls.Add(Me.lblDesc)
        Me.grpVal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grpVal.Name = "grpVal"
        Me.grpVal.Size = New System.Drawing.Size(228, 86)
        Me.grpVal.TabIndex = 5
        Me.grpVal.Text = "Desconto"
        '
        'lblDesc
        '
        Me.lblDesc.AutoSize = True
        Me.lblDesc.BackColor = System.Drawing.Color.Transparent
        Me.lblDesc.Location = New System.Drawing.Point(10, 31)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(89, 13)
        Me.lblDesc.Text = "Desconto (%)"
        '
        'txtDesconto
        '
        Me.txtDesconto.Location = New System.Drawing.Point(109, 28)
        Me.txtDesconto.Name = "txtDesconto"
        Me.txtDesconto.Size = New System.Drawing.Size(60, 20)
        Me.txtDesconto.TabIndex = 0
        '
        'lblPor
        '
        Me.lblPor.Location = New System.Drawing.Point(10, 59)
        Me.lblPor.Name = "lblPor"
        Me.lblPor.Size = New System.Drawing.Size(18, 13)
        Me.lblPor.Text = "ou"
        '
        'lblValDesc
        '
        Me.lblValDesc.Location = New System.Drawing.Point(38, 59)
        Me.lblValDesc.Name = "lblValDesc"
        Me.lblValDesc.Size = New System.Drawing.Size(96, 13)
        Me.lblValDesc.Text = "Desconto (R$)"
        '
        'txtValorDesconto
        '
        Me.txtValorDesconto.Location = New System.Drawing.Point(144, 56)
        Me.txtValorDesconto.Name = "txtValorDesconto"
        Me.txtValorDesconto.Size = New System.Drawing.Size(70, 20)
        Me.txtValorDesconto.TabIndex = 1
        '
        'PedidoGridControl
        '
        Me.PedidoGridControl.DataSource = Me.tbItens
        Me.PedidoGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PedidoGridControl.Location = New System.Drawing.Point(0, 0)
        Me.PedidoGridControl.MainView = Me.grd1
        Me.PedidoGridControl.Name = "PedidoGridControl"
        Me.PedidoGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtAlt})
        Me.PedidoGridControl.Size = New System.Drawing.Size(400, 200)
        Me.PedidoGridControl.TabIndex = 2
        Me.PedidoGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd1})
        '
        'grd1
        '
        Me.grd1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigoPeca, Me.colProduto, Me.colUM, Me.colQtd, Me.colValorUnitario, Me.colValorTotal, Me.colOk, Me.colNCM, Me.colCest, Me.colCFOP, Me.colOrigem, Me.colCSTICMS, Me.colModBC, Me.colVBCICMS, Me.colRedBC, Me.colICMS, Me.colValICMS, Me.colModBCST, Me.colRedBCST, Me.colMVaST, Me.colVBCST, Me.colICMSST, Me.colValICMSST, Me.colCalcCred, Me.colVCalcCred, Me.colCSTIPI, Me.colCodEnq, Me.colVBCIPI, Me.colPerIPI, Me.colValIPI, Me.colCSTPIS, Me.colVBCPIS, Me.colPerPIS, Me.colValPIS, Me.colCSTCOFINS, Me.colVBCCOFINS, Me.colPerCOFINS, Me.colValCOFINS, Me.colEXTIPI, Me.colValAprox, Me.colUniSemDesc, Me.colCodigoANP, Me.colUFComb, Me.colValBCUFDest, Me.colPerFCPUFDest, Me.colPerICMSUFDest, Me.colPerICMSInter, Me.colPerICMSInterPart, Me.colValFCPUFDest, Me.colValICMSUFDest, Me.colValICMSUFRemet, Me.colPedCompra, Me.colNumItemCompra, Me.colCodigoProduto, Me.colCodInterno, Me.colCodigoBarra, Me.colCodPedAut, Me.colTabelaPreco, Me.colCusto})
        Me.grd1.GridControl = Me.PedidoGridControl
        Me.grd1.Name = "grd1"
        Me.grd1.OptionsBehavior.Editable = False
        Me.grd1.OptionsView.ColumnAutoWidth = False
        Me.grd1.OptionsView.ShowGroupPanel = False
        '
        'colCodigoPeca
        '
        Me.colCodigoPeca.Caption = "Código"
        Me.colCodigoPeca.FieldName = "CodigoInterno"
        Me.colCodigoPeca.Name = "colCodigoPeca"
        Me.colCodigoPeca.Visible = True
        Me.colCodigoPeca.VisibleIndex = 0
        Me.colCodigoPeca.Width = 80
        '
        'colProduto
        '
        Me.colProduto.Caption = "Produto"
        Me.colProduto.FieldName = "Produto"
        Me.colProduto.Name = "colProduto"
        Me.colProduto.Visible = True
        Me.colProduto.VisibleIndex = 1
        Me.colProduto.Width = 220
        '
        'colUM
        '
        Me.colUM.Caption = "UM"
        Me.colUM.FieldName = "UM"
        Me.colUM.Name = "colUM"
        Me.colUM.Visible = True
        Me.colUM.VisibleIndex = 2
        Me.colUM.Width = 35
        '
        'colQtd
        '
        Me.colQtd.Caption = "Qtd."
        Me.colQtd.ColumnEdit = Me.txtAlt
        Me.colQtd.FieldName = "Qtd"
        Me.colQtd.Name = "colQtd"
        Me.colQtd.Visible = True
        Me.colQtd.VisibleIndex = 3
        Me.colQtd.Width = 60
        '
        'colValorUnitario
        '
        Me.colValorUnitario.Caption = "Vl. unitário"
        Me.colValorUnitario.FieldName = "ValorUnitario"
        Me.colValorUnitario.Name = "colValorUnitario"
        Me.colValorUnitario.Visible = True
        Me.colValorUnitario.VisibleIndex = 4
        Me.colValorUnitario.Width = 75
        '
        'colValorTotal
        '
        Me.colValorTotal.Caption = "Vl. total"
        Me.colValorTotal.FieldName = "ValorTotal"
        Me.colValorTotal.Name = "colValorTotal"
        Me.colValorTotal.Visible = True
        Me.colValorTotal.VisibleIndex = 5
        Me.colValorTotal.Width = 75
        '
        'colOk
        '
        Me.colOk.Caption = "Situação"
        Me.colOk.FieldName = "Ok"
        Me.colOk.Name = "colOk"
        Me.colOk.Visible = True
        Me.colOk.VisibleIndex = 6
        Me.colOk.Width = 55
        '
        'colNCM
        '
        Me.colNCM.Caption = "NCM"
        Me.colNCM.FieldName = "NCM"
        Me.colNCM.Name = "colNCM"
        Me.colNCM.Visible = True
        Me.colNCM.VisibleIndex = 7
        Me.colNCM.Width = 70
        '
        'colCest
        '
        Me.colCest.Caption = "CEST"
        Me.colCest.FieldName = "Cest"
        Me.colCest.Name = "colCest"
        Me.colCest.Visible = True
        Me.colCest.VisibleIndex = 8
        Me.colCest.Width = 60
        '
        'colCFOP
        '
        Me.colCFOP.Caption = "CFOP"
        Me.colCFOP.FieldName = "CFOP"
        Me.colCFOP.Name = "colCFOP"
        Me.colCFOP.Visible = True
        Me.colCFOP.VisibleIndex = 9
        Me.colCFOP.Width = 45
        '
        'colOrigem
        '
        Me.colOrigem.Caption = "Origem"
        Me.colOrigem.FieldName = "Origem"
        Me.colOrigem.Name = "colOrigem"
        Me.colOrigem.Visible = True
        Me.colOrigem.VisibleIndex = 10
        Me.colOrigem.Width = 45
        '
        'colCSTICMS
        '
        Me.colCSTICMS.Caption = "CST ICMS"
        Me.colCSTICMS.FieldName = "CSTICMS"
        Me.colCSTICMS.Name = "colCSTICMS"
        Me.colCSTICMS.Visible = True
        Me.colCSTICMS.VisibleIndex = 11
        Me.colCSTICMS.Width = 55
        '
        'colModBC
        '
        Me.colModBC.Caption = "Mod. BC"
        Me.colModBC.FieldName = "ModBC"
        Me.colModBC.Name = "colModBC"
        Me.colModBC.Visible = True
        Me.colModBC.VisibleIndex = 12
        Me.colModBC.Width = 50
        '
        'colVBCICMS
        '
        Me.colVBCICMS.Caption = "BC ICMS"
        Me.colVBCICMS.FieldName = "VBCICMS"
        Me.colVBCICMS.Name = "colVBCICMS"
        Me.colVBCICMS.Visible = True
        Me.colVBCICMS.VisibleIndex = 13
        Me.colVBCICMS.Width = 70
        '
        'colRedBC
        '
        Me.colRedBC.Caption = "% Red. BC"
        Me.colRedBC.FieldName = "RedBC"
        Me.colRedBC.Name = "colRedBC"
        Me.colRedBC.Visible = True
        Me.colRedBC.VisibleIndex = 14
        Me.colRedBC.Width = 60
        '
        'colICMS
        '
        Me.colICMS.Caption = "% ICMS"
        Me.colICMS.FieldName = "ICMS"
        Me.colICMS.Name = "colICMS"
        Me.colICMS.Visible = True
        Me.colICMS.VisibleIndex = 15
        Me.colICMS.Width = 50
        '
        'colValICMS
        '
        Me.colValICMS.Caption = "Vl. ICMS"
        Me.colValICMS.FieldName = "ValICMS"
        Me.colValICMS.Name = "colValICMS"
        Me.colValICMS.Visible = True
        Me.colValICMS.VisibleIndex = 16
        Me.colValICMS.Width = 65
        '
        'colModBCST
        '
        Me.colModBCST.Caption = "Mod. BC ST"
        Me.colModBCST.FieldName = "ModBCST"
        Me.colModBCST.Name = "colModBCST"
        Me.colModBCST.Visible = True
        Me.colModBCST.VisibleIndex = 17
        Me.colModBCST.Width = 60
        '
        'colRedBCST
        '
        Me.colRedBCST.Caption = "% Red. BC ST"
        Me.colRedBCST.FieldName = "RedBCST"
        Me.colRedBCST.Name = "colRedBCST"
        Me.colRedBCST.Visible = True
        Me.colRedBCST.VisibleIndex = 18
        Me.colRedBCST.Width = 70
        '
        'colMVaST
        '
        Me.colMVaST.Caption = "% MVA ST"
        Me.colMVaST.FieldName = "MVaST"
        Me.colMVaST.Name = "colMVaST"
        Me.colMVaST.Visible = True
        Me.colMVaST.VisibleIndex = 19
        Me.colMVaST.Width = 55
        '
        'colVBCST
        '
        Me.colVBCST.Caption = "BC ICMS ST"
        Me.colVBCST.FieldName = "VBCST"
        Me.colVBCST.Name = "colVBCST"
        Me.colVBCST.Visible = True
        Me.colVBCST.VisibleIndex = 20
        Me.colVBCST.Width = 70
        '
        'colICMSST
        '
        Me.colICMSST.Caption = "% ICMS ST"
        Me.colICMSST.FieldName = "ICMSST"
        Me.colICMSST.Name = "colICMSST"
        Me.colICMSST.Visible = True
        Me.colICMSST.VisibleIndex = 21
        Me.colICMSST.Width = 60
        '
        'colValICMSST
        '
        Me.colValICMSST.Caption = "Vl. ICMS ST"
        Me.colValICMSST.FieldName = "ValICMSST"
        Me.colValICMSST.Name = "colValICMSST"
        Me.colValICMSST.Visible = True
        Me.colValICMSST.VisibleIndex = 22
        Me.colValICMSST.Width = 70
        '
        'colCalcCred
        '
        Me.colCalcCred.Caption = "% Créd. SN"
        Me.colCalcCred.FieldName = "CalcCred"
        Me.colCalcCred.Name = "colCalcCred"
        Me.colCalcCred.Visible = True
        Me.colCalcCred.VisibleIndex = 23
        Me.colCalcCred.Width = 60
        '
        'colVCalcCred
        '
        Me.colVCalcCred.Caption = "Vl. créd. SN"
        Me.colVCalcCred.FieldName = "VCalcCred"
        Me.colVCalcCred.Name = "colVCalcCred"
        Me.colVCalcCred.Visible = True
        Me.colVCalcCred.VisibleIndex = 24
        Me.colVCalcCred.Width = 70
        '
        'colCSTIPI
        '
        Me.colCSTIPI.Caption = "CST IPI"
        Me.colCSTIPI.FieldName = "CSTIPI"
        Me.colCSTIPI.Name = "colCSTIPI"
        Me.colCSTIPI.Visible = True
        Me.colCSTIPI.VisibleIndex = 25
        Me.colCSTIPI.Width = 50
        '
        'colCodEnq
        '
        Me.colCodEnq.Caption = "Enq. IPI"
        Me.colCodEnq.FieldName = "CodEnq"
        Me.colCodEnq.Name = "colCodEnq"
        Me.colCodEnq.Visible = True
        Me.colCodEnq.VisibleIndex = 26
        Me.colCodEnq.Width = 55
        '
        'colVBCIPI
        '
        Me.colVBCIPI.Caption = "BC IPI"
        Me.colVBCIPI.FieldName = "VBCIPI"
        Me.colVBCIPI.Name = "colVBCIPI"
        Me.colVBCIPI.Visible = True
        Me.colVBCIPI.VisibleIndex = 27
        Me.colVBCIPI.Width = 65
        '
        'colPerIPI
        '
        Me.colPerIPI.Caption = "% IPI"
        Me.colPerIPI.FieldName = "PerIPI"
        Me.colPerIPI.Name = "colPerIPI"
        Me.colPerIPI.Visible = True
        Me.colPerIPI.VisibleIndex = 28
        Me.colPerIPI.Width = 45
        '
        'colValIPI
        '
        Me.colValIPI.Caption = "Vl. IPI"
        Me.colValIPI.FieldName = "ValIPI"
        Me.colValIPI.Name = "colValIPI"
        Me.colValIPI.Visible = True
        Me.colValIPI.VisibleIndex = 29
        Me.colValIPI.Width = 60
        '
        'colCSTPIS
        '
        Me.colCSTPIS.Caption = "CST PIS"
        Me.colCSTPIS.FieldName = "CSTPIS"
        Me.colCSTPIS.Name = "colCSTPIS"
        Me.colCSTPIS.Visible = True
        Me.colCSTPIS.VisibleIndex = 30
        Me.colCSTPIS.Width = 50
        '
        'colVBCPIS
        '
        Me.colVBCPIS.Caption = "BC PIS"
        Me.colVBCPIS.FieldName = "VBCPIS"
        Me.colVBCPIS.Name = "colVBCPIS"
        Me.colVBCPIS.Visible = True
        Me.colVBCPIS.VisibleIndex = 31
        Me.colVBCPIS.Width = 65
        '
        'colPerPIS
        '
        Me.colPerPIS.Caption = "% PIS"
        Me.colPerPIS.FieldName = "PerPIS"
        Me.colPerPIS.Name = "colPerPIS"
        Me.colPerPIS.Visible = True
        Me.colPerPIS.VisibleIndex = 32
        Me.colPerPIS.Width = 45
        '
        'colValPIS
        '
        Me.colValPIS.Caption = "Vl. PIS"
        Me.colValPIS.FieldName = "ValPIS"
        Me.colValPIS.Name = "colValPIS"
        Me.colValPIS.Visible = True
        Me.colValPIS.VisibleIndex = 33
        Me.colValPIS.Width = 60
        '
        'colCSTCOFINS
        '
        Me.colCSTCOFINS.Caption = "CST COFINS"
        Me.colCSTCOFINS.FieldName = "CSTCOFINS"
        Me.colCSTCOFINS.Name = "colCSTCOFINS"
        Me.colCSTCOFINS.Visible = True
        Me.colCSTCOFINS.VisibleIndex = 34
        Me.colCSTCOFINS.Width = 65
        '
        'colVBCCOFINS
        '
        Me.colVBCCOFINS.Caption = "BC COFINS"
        Me.colVBCCOFINS.FieldName = "VBCCOFINS"
        Me.colVBCCOFINS.Name = "colVBCCOFINS"
        Me.colVBCCOFINS.Visible = True
        Me.colVBCCOFINS.VisibleIndex = 35
        Me.colVBCCOFINS.Width = 65
        '
        'colPerCOFINS
        '
        Me.colPerCOFINS.Caption = "% COFINS"
        Me.colPerCOFINS.FieldName = "PerCOFINS"
        Me.colPerCOFINS.Name = "colPerCOFINS"
        Me.colPerCOFINS.Visible = True
        Me.colPerCOFINS.VisibleIndex = 36
        Me.colPerCOFINS.Width = 55
        '
        'colValCOFINS
        '
        Me.colValCOFINS.Caption = "Vl. COFINS"
        Me.colValCOFINS.FieldName = "ValCOFINS"
        Me.colValCOFINS.Name = "colValCOFINS"
        Me.colValCOFINS.Visible = True
        Me.colValCOFINS.VisibleIndex = 37
        Me.colValCOFINS.Width = 65
        '
        'colEXTIPI
        '
        Me.colEXTIPI.Caption = "EX TIPI"
        Me.colEXTIPI.FieldName = "EXTIPI"
        Me.colEXTIPI.Name = "colEXTIPI"
        Me.colEXTIPI.Visible = True
        Me.colEXTIPI.VisibleIndex = 38
        Me.colEXTIPI.Width = 50
        '
        'colValAprox
        '
        Me.colValAprox.Caption = "Tributos aprox."
        Me.colValAprox.FieldName = "ValAprox"
        Me.colValAprox.Name = "colValAprox"
        Me.colValAprox.Visible = True
        Me.colValAprox.VisibleIndex = 39
        Me.colValAprox.Width = 80
        '
        'colUniSemDesc
        '
        Me.colUniSemDesc.Caption = "Unit. sem desc."
        Me.colUniSemDesc.FieldName = "UniSemDesc"
        Me.colUniSemDesc.Name = "colUniSemDesc"
        Me.colUniSemDesc.Visible = True
        Me.colUniSemDesc.VisibleIndex = 40
        Me.colUniSemDesc.Width = 80
        '
        'colCodigoANP
        '
        Me.colCodigoANP.Caption = "Cód. ANP"
        Me.colCodigoANP.FieldName = "CodigoANP"
        Me.colCodigoANP.Name = "colCodigoANP"
        Me.colCodigoANP.Visible = True
        Me.colCodigoANP.VisibleIndex = 41
        Me.colCodigoANP.Width = 70
        '
        'colUFComb
        '
        Me.colUFComb.Caption = "UF comb."
        Me.colUFComb.FieldName = "UFComb"
        Me.colUFComb.Name = "colUFComb"
        Me.colUFComb.Visible = True
        Me.colUFComb.VisibleIndex = 42
        Me.colUFComb.Width = 50
        '
        'colValBCUFDest
        '
        Me.colValBCUFDest.Caption = "BC UF dest."
        Me.colValBCUFDest.FieldName = "ValBCUFDest"
        Me.colValBCUFDest.Name = "colValBCUFDest"
        Me.colValBCUFDest.Visible = True
        Me.colValBCUFDest.VisibleIndex = 43
        Me.colValBCUFDest.Width = 70
        '
        'colPerFCPUFDest
        '
        Me.colPerFCPUFDest.Caption = "% FCP UF dest."
        Me.colPerFCPUFDest.FieldName = "PerFCPUFDest"
        Me.colPerFCPUFDest.Name = "colPerFCPUFDest"
        Me.colPerFCPUFDest.Visible = True
        Me.colPerFCPUFDest.VisibleIndex = 44
        Me.colPerFCPUFDest.Width = 75
        '
        'colPerICMSUFDest
        '
        Me.colPerICMSUFDest.Caption = "% ICMS UF dest."
        Me.colPerICMSUFDest.FieldName = "PerICMSUFDest"
        Me.colPerICMSUFDest.Name = "colPerICMSUFDest"
        Me.colPerICMSUFDest.Visible = True
        Me.colPerICMSUFDest.VisibleIndex = 45
        Me.colPerICMSUFDest.Width = 80
        '
        'colPerICMSInter
        '
        Me.colPerICMSInter.Caption = "% ICMS inter."
        Me.colPerICMSInter.FieldName = "PerICMSInter"
        Me.colPerICMSInter.Name = "colPerICMSInter"
        Me.colPerICMSInter.Visible = True
        Me.colPerICMSInter.VisibleIndex = 46
        Me.colPerICMSInter.Width = 70
        '
        'colPerICMSInterPart
        '
        Me.colPerICMSInterPart.Caption = "% partilha"
        Me.colPerICMSInterPart.FieldName = "PerICMSInterPart"
        Me.colPerICMSInterPart.Name = "colPerICMSInterPart"
        Me.colPerICMSInterPart.Visible = True
        Me.colPerICMSInterPart.VisibleIndex = 47
        Me.colPerICMSInterPart.Width = 65
        '
        'colValFCPUFDest
        '
        Me.colValFCPUFDest.Caption = "Vl. FCP UF dest."
        Me.colValFCPUFDest.FieldName = "ValFCPUFDest"
        Me.colValFCPUFDest.Name = "colValFCPUFDest"
        Me.colValFCPUFDest.Visible = True
        Me.colValFCPUFDest.VisibleIndex = 48
        Me.colValFCPUFDest.Width = 85
        '
        'colValICMSUFDest
        '
        Me.colValICMSUFDest.Caption = "Vl. ICMS UF dest."
        Me.colValICMSUFDest.FieldName = "ValICMSUFDest"
        Me.colValICMSUFDest.Name = "colValICMSUFDest"
        Me.colValICMSUFDest.Visible = True
        Me.colValICMSUFDest.VisibleIndex = 49
        Me.colValICMSUFDest.Width = 90
        '
        'colValICMSUFRemet
        '
        Me.colValICMSUFRemet.Caption = "Vl. ICMS UF remet."
        Me.colValICMSUFRemet.FieldName = "ValICMSUFRemet"
        Me.colValICMSUFRemet.Name = "colValICMSUFRemet"
        Me.colValICMSUFRemet.Visible = True
        Me.colValICMSUFRemet.VisibleIndex = 50
        Me.colValICMSUFRemet.Width = 95
        '
        'colPedCompra
        '
        Me.colPedCompra.Caption = "Pedido de compra"
        Me.colPedCompra.FieldName = "PedCompra"
        Me.colPedCompra.Name = "colPedCompra"
        Me.colPedCompra.Visible = True
        Me.colPedCompra.VisibleIndex = 51
        Me.colPedCompra.Width = 90
        '
        'colNumItemCompra
        '
        Me.colNumItemCompra.Caption = "Item do pedido"
        Me.colNumItemCompra.FieldName = "NumItemCompra"
        Me.colNumItemCompra.Name = "colNumItemCompra"
        Me.colNumItemCompra.Visible = True
        Me.colNumItemCompra.VisibleIndex = 52
        Me.colNumItemCompra.Width = 80
        '
        'colCodigoProduto
        '
        Me.colCodigoProduto.Caption = "Cód. cadastro"
        Me.colCodigoProduto.FieldName = "CodigoProduto"
        Me.colCodigoProduto.Name = "colCodigoProduto"
        Me.colCodigoProduto.Visible = True
        Me.colCodigoProduto.VisibleIndex = 53
        Me.colCodigoProduto.Width = 75
        '
        'colCodInterno
        '
        Me.colCodInterno.Caption = "Cód. interno"
        Me.colCodInterno.FieldName = "CodInterno"
        Me.colCodInterno.Name = "colCodInterno"
        Me.colCodInterno.Visible = True
        Me.colCodInterno.VisibleIndex = 54
        Me.colCodInterno.Width = 75
        '
        'colCodigoBarra
        '
        Me.colCodigoBarra.Caption = "Código de barras"
        Me.colCodigoBarra.FieldName = "CodigoBarra"
        Me.colCodigoBarra.Name = "colCodigoBarra"
        Me.colCodigoBarra.Visible = True
        Me.colCodigoBarra.VisibleIndex = 55
        Me.colCodigoBarra.Width = 95
        '
        'colCodPedAut
        '
        Me.colCodPedAut.Caption = "Item do pedido de venda"
        Me.colCodPedAut.FieldName = "CodPedAut"
        Me.colCodPedAut.Name = "colCodPedAut"
        Me.colCodPedAut.Visible = True
        Me.colCodPedAut.VisibleIndex = 56
        Me.colCodPedAut.Width = 110
        '
        'colTabelaPreco
        '
        Me.colTabelaPreco.Caption = "Tabela de preço"
        Me.colTabelaPreco.FieldName = "TabelaPreco"
        Me.colTabelaPreco.Name = "colTabelaPreco"
        Me.colTabelaPreco.Visible = True
        Me.colTabelaPreco.VisibleIndex = 57
        Me.colTabelaPreco.Width = 85
        '
        'colCusto
        '
        Me.colCusto.Caption = "Custo"
        Me.colCusto.FieldName = "Custo"
        Me.colCusto.Name = "colCusto"
        Me.colCusto.Visible = True
        Me.colCusto.VisibleIndex = 58
        Me.colCusto.Width = 60
        '
        'txtAlt
        '
        Me.txtAlt.AutoHeight = False
        Me.txtAlt.Name = "txtAlt"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GridControl1)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1004, 532)
        Me.XtraTabPage4.Text = "Referências"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.txtValidaRef)
        Me.PanelControl6.Controls.Add(Me.btnExcluirRef)
        Me.PanelControl6.Controls.Add(Me.btnAddRef)
        Me.PanelControl6.Controls.Add(Me.txtNumCOO)
        Me.PanelControl6.Controls.Add(Me.LabelControl91)
        Me.PanelControl6.Controls.Add(Me.txtNumECF)
        Me.PanelControl6.Controls.Add(Me.LabelControl90)
        Me.PanelControl6.Controls.Add(Me.txtModeloRef)
        Me.PanelControl6.Controls.Add(Me.LabelControl66)
        Me.PanelControl6.Controls.Add(Me.txtMesAnoRef)
        Me.PanelControl6.Controls.Add(Me.LabelControl67)
        Me.PanelControl6.Controls.Add(Me.txtCNPJRef)
        Me.PanelControl6.Controls.Add(Me.LabelControl68)
        Me.PanelControl6.Controls.Add(Me.cboUFRef)
        Me.PanelControl6.Controls.Add(Me.LabelControl65)
        Me.PanelControl6.Controls.Add(Me.txtNumRef)
        Me.PanelControl6.Controls.Add(Me.LabelControl64)
        Me.PanelControl6.Controls.Add(Me.txtSerieRef)
        Me.PanelControl6.Controls.Add(Me.LabelControl63)
        Me.PanelControl6.Controls.Add(Me.txtChaveRef)
        Me.PanelControl6.Controls.Add(Me.LabelControl61)
        Me.PanelControl6.Controls.Add(Me.cboTipoRef)
        Me.PanelControl6.Controls.Add(Me.LabelControl62)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(1004, 99)
        Me.PanelControl6.TabIndex = 0
        '
        'LabelControl62
        '
        Me.LabelControl62.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl62.Text = "Tipo"
        '
        'cboTipoRef
        '
        Me.cboTipoRef.Location = New System.Drawing.Point(44, 10)
        Me.cboTipoRef.Name = "cboTipoRef"
        Me.cboTipoRef.Properties.Items.AddRange(New Object() {"", "NF-e", "Nota Fiscal", "ECF", "NFC-e"})
        Me.cboTipoRef.Size = New System.Drawing.Size(110, 20)
        Me.cboTipoRef.TabIndex = 0
        Me.cboTipoRef.Tag = "Tipo"
        '
        'LabelControl61
        '
        Me.LabelControl61.Location = New System.Drawing.Point(168, 13)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl61.Text = "Chave"
        '
        'txtChaveRef
        '
        Me.txtChaveRef.Location = New System.Drawing.Point(213, 10)
        Me.txtChaveRef.Name = "txtChaveRef"
        Me.txtChaveRef.Properties.MaxLength = 44
        Me.txtChaveRef.Size = New System.Drawing.Size(320, 20)
        Me.txtChaveRef.TabIndex = 1
        Me.txtChaveRef.Tag = "Chave"
        '
        'LabelControl63
        '
        Me.LabelControl63.Location = New System.Drawing.Point(10, 41)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl63.Text = "Série"
        '
        'txtSerieRef
        '
        Me.txtSerieRef.Location = New System.Drawing.Point(51, 38)
        Me.txtSerieRef.Name = "txtSerieRef"
        Me.txtSerieRef.Size = New System.Drawing.Size(40, 20)
        Me.txtSerieRef.TabIndex = 2
        Me.txtSerieRef.Tag = "Série"
        '
        'LabelControl64
        '
        Me.LabelControl64.Location = New System.Drawing.Point(105, 41)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl64.Text = "Número"
        '
        'txtNumRef
        '
        Me.txtNumRef.Location = New System.Drawing.Point(161, 38)
        Me.txtNumRef.Name = "txtNumRef"
        Me.txtNumRef.Size = New System.Drawing.Size(80, 20)
        Me.txtNumRef.TabIndex = 3
        Me.txtNumRef.Tag = "Número"
        '
        'LabelControl65
        '
        Me.LabelControl65.Location = New System.Drawing.Point(255, 41)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl65.Text = "UF"
        '
        'cboUFRef
        '
        Me.cboUFRef.Location = New System.Drawing.Point(279, 38)
        Me.cboUFRef.Name = "cboUFRef"
        Me.cboUFRef.Properties.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.cboUFRef.Size = New System.Drawing.Size(50, 20)
        Me.cboUFRef.TabIndex = 4
        Me.cboUFRef.Tag = "UF"
        '
        'LabelControl68
        '
        Me.LabelControl68.Location = New System.Drawing.Point(343, 41)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl68.Text = "CNPJ"
        '
        'txtCNPJRef
        '
        Me.txtCNPJRef.Location = New System.Drawing.Point(384, 38)
        Me.txtCNPJRef.Name = "txtCNPJRef"
        Me.txtCNPJRef.Size = New System.Drawing.Size(140, 20)
        Me.txtCNPJRef.TabIndex = 5
        Me.txtCNPJRef.Tag = "CNPJ"
        '
        'LabelControl67
        '
        Me.LabelControl67.Location = New System.Drawing.Point(538, 41)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl67.Text = "Mês/Ano"
        '
        'txtMesAnoRef
        '
        Me.txtMesAnoRef.Location = New System.Drawing.Point(602, 38)
        Me.txtMesAnoRef.Name = "txtMesAnoRef"
        Me.txtMesAnoRef.Size = New System.Drawing.Size(60, 20)
        Me.txtMesAnoRef.TabIndex = 6
        Me.txtMesAnoRef.Tag = "Mês/Ano"
        '
        'LabelControl66
        '
        Me.LabelControl66.Location = New System.Drawing.Point(10, 69)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl66.Text = "Modelo"
        '
        'txtModeloRef
        '
        Me.txtModeloRef.Location = New System.Drawing.Point(61, 66)
        Me.txtModeloRef.Name = "txtModeloRef"
        Me.txtModeloRef.Properties.Items.AddRange(New Object() {"01", "02", "2B", "2C", "2D"})
        Me.txtModeloRef.Size = New System.Drawing.Size(60, 20)
        Me.txtModeloRef.TabIndex = 7
        Me.txtModeloRef.Tag = "Modelo"
        '
        'LabelControl90
        '
        Me.LabelControl90.Location = New System.Drawing.Point(135, 69)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl90.Text = "Nº ECF"
        '
        'txtNumECF
        '
        Me.txtNumECF.Location = New System.Drawing.Point(187, 66)
        Me.txtNumECF.Name = "txtNumECF"
        Me.txtNumECF.Size = New System.Drawing.Size(60, 20)
        Me.txtNumECF.TabIndex = 8
        Me.txtNumECF.Tag = "Nº ECF"
        '
        'LabelControl91
        '
        Me.LabelControl91.Location = New System.Drawing.Point(261, 69)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl91.Text = "Nº COO"
        '
        'txtNumCOO
        '
        Me.txtNumCOO.Location = New System.Drawing.Point(313, 66)
        Me.txtNumCOO.Name = "txtNumCOO"
        Me.txtNumCOO.Size = New System.Drawing.Size(80, 20)
        Me.txtNumCOO.TabIndex = 9
        Me.txtNumCOO.Tag = "Nº COO"
        '
        'btnAddRef
        '
        Me.btnAddRef.Location = New System.Drawing.Point(407, 65)
        Me.btnAddRef.Name = "btnAddRef"
        Me.btnAddRef.Size = New System.Drawing.Size(70, 23)
        Me.btnAddRef.TabIndex = 10
        Me.btnAddRef.Text = "Incluir"
        '
        'btnExcluirRef
        '
        Me.btnExcluirRef.Location = New System.Drawing.Point(491, 65)
        Me.btnExcluirRef.Name = "btnExcluirRef"
        Me.btnExcluirRef.Size = New System.Drawing.Size(70, 23)
        Me.btnExcluirRef.TabIndex = 11
        Me.btnExcluirRef.Text = "Excluir"
        '
        'txtValidaRef
        '
        Me.txtValidaRef.EditValue = "Informe o documento referenciado!"
        Me.txtValidaRef.Location = New System.Drawing.Point(575, 66)
        Me.txtValidaRef.Name = "txtValidaRef"
        Me.txtValidaRef.Properties.ReadOnly = True
        Me.txtValidaRef.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtValidaRef.Properties.Appearance.Options.UseForeColor = True
        Me.txtValidaRef.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtValidaRef.Size = New System.Drawing.Size(200, 20)
        Me.txtValidaRef.TabIndex = 12
        Me.txtValidaRef.Visible = False
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.tbRef
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.grd2
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(400, 200)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd2})
        '
        'grd2
        '
        Me.grd2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo, Me.colCodOrdem, Me.colTipo, Me.colChave, Me.colSerie, Me.colNumero, Me.colModelo, Me.colUF, Me.colCNPJ, Me.colEmissao, Me.colNumECF, Me.colNumCOO})
        Me.grd2.GridControl = Me.GridControl1
        Me.grd2.Name = "grd2"
        Me.grd2.OptionsBehavior.Editable = False
        Me.grd2.OptionsView.ShowGroupPanel = False
        '
        'colCodigo
        '
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.Width = 70
        '
        'colCodOrdem
        '
        Me.colCodOrdem.Caption = "Ordem"
        Me.colCodOrdem.FieldName = "CodOrdem"
        Me.colCodOrdem.Name = "colCodOrdem"
        Me.colCodOrdem.Width = 70
        '
        'colTipo
        '
        Me.colTipo.Caption = "Tipo"
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.Name = "colTipo"
        Me.colTipo.Visible = True
        Me.colTipo.VisibleIndex = 0
        Me.colTipo.Width = 80
        '
        'colChave
        '
        Me.colChave.Caption = "Chave"
        Me.colChave.FieldName = "Chave"
        Me.colChave.Name = "colChave"
        Me.colChave.Visible = True
        Me.colChave.VisibleIndex = 1
        Me.colChave.Width = 290
        '
        'colSerie
        '
        Me.colSerie.Caption = "Série"
        Me.colSerie.FieldName = "Serie"
        Me.colSerie.Name = "colSerie"
        Me.colSerie.Visible = True
        Me.colSerie.VisibleIndex = 2
        Me.colSerie.Width = 45
        '
        'colNumero
        '
        Me.colNumero.Caption = "Número"
        Me.colNumero.FieldName = "Numero"
        Me.colNumero.Name = "colNumero"
        Me.colNumero.Visible = True
        Me.colNumero.VisibleIndex = 3
        Me.colNumero.Width = 70
        '
        'colModelo
        '
        Me.colModelo.Caption = "Modelo"
        Me.colModelo.FieldName = "Modelo"
        Me.colModelo.Name = "colModelo"
        Me.colModelo.Visible = True
        Me.colModelo.VisibleIndex = 4
        Me.colModelo.Width = 50
        '
        'colUF
        '
        Me.colUF.Caption = "UF"
        Me.colUF.FieldName = "UF"
        Me.colUF.Name = "colUF"
        Me.colUF.Visible = True
        Me.colUF.VisibleIndex = 5
        Me.colUF.Width = 35
        '
        'colCNPJ
        '
        Me.colCNPJ.Caption = "CNPJ"
        Me.colCNPJ.FieldName = "CNPJ"
        Me.colCNPJ.Name = "colCNPJ"
        Me.colCNPJ.Visible = True
        Me.colCNPJ.VisibleIndex = 6
        Me.colCNPJ.Width = 120
        '
        'colEmissao
        '
        Me.colEmissao.Caption = "Mês/Ano"
        Me.colEmissao.FieldName = "Emissao"
        Me.colEmissao.Name = "colEmissao"
        Me.colEmissao.Visible = True
        Me.colEmissao.VisibleIndex = 7
        Me.colEmissao.Width = 60
        '
        'colNumECF
        '
        Me.colNumECF.Caption = "Nº ECF"
        Me.colNumECF.FieldName = "NumECF"
        Me.colNumECF.Name = "colNumECF"
        Me.colNumECF.Visible = True
        Me.colNumECF.VisibleIndex = 8
        Me.colNumECF.Width = 60
        '
        'colNumCOO
        '
        Me.colNumCOO.Caption = "Nº COO"
        Me.colNumCOO.FieldName = "NumCOO"
        Me.colNumCOO.Name = "colNumCOO"
        Me.colNumCOO.Visible = True
        Me.colNumCOO.VisibleIndex = 9
        Me.colNumCOO.Width = 70
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.GridControl2)
        Me.XtraTabPage7.Controls.Add(Me.PanelControl10)
        Me.XtraTabPage7.Controls.Add(Me.PanelControl9)
        Me.XtraTabPage7.Controls.Add(Me.PanelControl7)
        Me.XtraTabPage7.Controls.Add(Me.PanelControl8)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(1004, 532)
        Me.XtraTabPage7.Text = "Transporte"
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.txtIETrans)
        Me.PanelControl8.Controls.Add(Me.LabelControl81)
        Me.PanelControl8.Controls.Add(Me.txtCNPJTrans)
        Me.PanelControl8.Controls.Add(Me.LabelControl82)
        Me.PanelControl8.Controls.Add(Me.btnCadTransp)
        Me.PanelControl8.Controls.Add(Me.txtNomeTrans)
        Me.PanelControl8.Controls.Add(Me.LabelControl83)
        Me.PanelControl8.Controls.Add(Me.cboModFrete)
        Me.PanelControl8.Controls.Add(Me.LabelControl23)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(1004, 99)
        Me.PanelControl8.TabIndex = 0
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl23.Text = "Modalidade do frete"
        '
        'cboModFrete
        '
        Me.cboModFrete.Location = New System.Drawing.Point(144, 10)
        Me.cboModFrete.Name = "cboModFrete"
        Me.cboModFrete.Properties.Items.AddRange(New Object() {"0 - Por conta do emitente", "1 - Por conta do destinatário/remetente", "2 - Por conta de terceiros", "9 - Sem frete"})
        Me.cboModFrete.Size = New System.Drawing.Size(250, 20)
        Me.cboModFrete.TabIndex = 0
        '
        'LabelControl83
        '
        Me.LabelControl83.Location = New System.Drawing.Point(10, 41)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(106, 13)
        Me.LabelControl83.Text = "Transportadora"
        '
        'txtNomeTrans
        '
        Me.txtNomeTrans.Location = New System.Drawing.Point(120, 38)
        Me.txtNomeTrans.Name = "txtNomeTrans"
        Me.txtNomeTrans.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtNomeTrans.Properties.MaxLength = 60
        Me.txtNomeTrans.Size = New System.Drawing.Size(330, 20)
        Me.txtNomeTrans.TabIndex = 1
        '
        'btnCadTransp
        '
        Me.btnCadTransp.Location = New System.Drawing.Point(464, 37)
        Me.btnCadTransp.Name = "btnCadTransp"
        Me.btnCadTransp.Size = New System.Drawing.Size(75, 23)
        Me.btnCadTransp.TabIndex = 2
        Me.btnCadTransp.Text = "Cadastrar"
        '
        'LabelControl82
        '
        Me.LabelControl82.Location = New System.Drawing.Point(10, 72)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl82.Text = "CNPJ/CPF"
        '
        'txtCNPJTrans
        '
        Me.txtCNPJTrans.Location = New System.Drawing.Point(85, 69)
        Me.txtCNPJTrans.Name = "txtCNPJTrans"
        Me.txtCNPJTrans.Size = New System.Drawing.Size(140, 20)
        Me.txtCNPJTrans.TabIndex = 3
        '
        'LabelControl81
        '
        Me.LabelControl81.Location = New System.Drawing.Point(239, 72)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl81.Text = "IE"
        '
        'txtIETrans
        '
        Me.txtIETrans.Location = New System.Drawing.Point(259, 69)
        Me.txtIETrans.Name = "txtIETrans"
        Me.txtIETrans.Size = New System.Drawing.Size(120, 20)
        Me.txtIETrans.TabIndex = 4
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.cboCidadeTrans)
        Me.PanelControl7.Controls.Add(Me.LabelControl73)
        Me.PanelControl7.Controls.Add(Me.cboUFTrans)
        Me.PanelControl7.Controls.Add(Me.LabelControl72)
        Me.PanelControl7.Controls.Add(Me.txtBairroTrans)
        Me.PanelControl7.Controls.Add(Me.LabelControl78)
        Me.PanelControl7.Controls.Add(Me.txtNumTrans)
        Me.PanelControl7.Controls.Add(Me.LabelControl77)
        Me.PanelControl7.Controls.Add(Me.txtEndTrans)
        Me.PanelControl7.Controls.Add(Me.LabelControl76)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(1004, 68)
        Me.PanelControl7.TabIndex = 1
        '
        'LabelControl76
        '
        Me.LabelControl76.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl76.Text = "Endereço"
        '
        'txtEndTrans
        '
        Me.txtEndTrans.Location = New System.Drawing.Point(76, 10)
        Me.txtEndTrans.Name = "txtEndTrans"
        Me.txtEndTrans.Size = New System.Drawing.Size(330, 20)
        Me.txtEndTrans.TabIndex = 0
        '
        'LabelControl77
        '
        Me.LabelControl77.Location = New System.Drawing.Point(420, 13)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl77.Text = "Número"
        '
        'txtNumTrans
        '
        Me.txtNumTrans.Location = New System.Drawing.Point(476, 10)
        Me.txtNumTrans.Name = "txtNumTrans"
        Me.txtNumTrans.Size = New System.Drawing.Size(60, 20)
        Me.txtNumTrans.TabIndex = 1
        '
        'LabelControl78
        '
        Me.LabelControl78.Location = New System.Drawing.Point(550, 13)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl78.Text = "Bairro"
        '
        'txtBairroTrans
        '
        Me.txtBairroTrans.Location = New System.Drawing.Point(598, 10)
        Me.txtBairroTrans.Name = "txtBairroTrans"
        Me.txtBairroTrans.Size = New System.Drawing.Size(160, 20)
        Me.txtBairroTrans.TabIndex = 2
        '
        'LabelControl72
        '
        Me.LabelControl72.Location = New System.Drawing.Point(10, 41)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl72.Text = "UF"
        '
        'cboUFTrans
        '
        Me.cboUFTrans.Location = New System.Drawing.Point(34, 38)
        Me.cboUFTrans.Name = "cboUFTrans"
        Me.cboUFTrans.Properties.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.cboUFTrans.Size = New System.Drawing.Size(50, 20)
        Me.cboUFTrans.TabIndex = 3
        '
        'LabelControl73
        '
        Me.LabelControl73.Location = New System.Drawing.Point(98, 41)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl73.Text = "Cidade"
        '
        'cboCidadeTrans
        '
        Me.cboCidadeTrans.Location = New System.Drawing.Point(146, 38)
        Me.cboCidadeTrans.Name = "cboCidadeTrans"
        Me.cboCidadeTrans.Size = New System.Drawing.Size(200, 20)
        Me.cboCidadeTrans.TabIndex = 4
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.txtRNTC)
        Me.PanelControl9.Controls.Add(Me.LabelControl75)
        Me.PanelControl9.Controls.Add(Me.cboUFVeiculo)
        Me.PanelControl9.Controls.Add(Me.LabelControl71)
        Me.PanelControl9.Controls.Add(Me.txtPlacaTrans)
        Me.PanelControl9.Controls.Add(Me.LabelControl74)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(1004, 40)
        Me.PanelControl9.TabIndex = 2
        '
        'LabelControl74
        '
        Me.LabelControl74.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(106, 13)
        Me.LabelControl74.Text = "Placa do veículo"
        '
        'txtPlacaTrans
        '
        Me.txtPlacaTrans.Location = New System.Drawing.Point(120, 10)
        Me.txtPlacaTrans.Name = "txtPlacaTrans"
        Me.txtPlacaTrans.Properties.MaxLength = 7
        Me.txtPlacaTrans.Size = New System.Drawing.Size(80, 20)
        Me.txtPlacaTrans.TabIndex = 0
        '
        'LabelControl71
        '
        Me.LabelControl71.Location = New System.Drawing.Point(214, 13)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl71.Text = "UF"
        '
        'cboUFVeiculo
        '
        Me.cboUFVeiculo.Location = New System.Drawing.Point(238, 10)
        Me.cboUFVeiculo.Name = "cboUFVeiculo"
        Me.cboUFVeiculo.Properties.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.cboUFVeiculo.Size = New System.Drawing.Size(50, 20)
        Me.cboUFVeiculo.TabIndex = 1
        '
        'LabelControl75
        '
        Me.LabelControl75.Location = New System.Drawing.Point(302, 13)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl75.Text = "RNTC"
        '
        'txtRNTC
        '
        Me.txtRNTC.Location = New System.Drawing.Point(343, 10)
        Me.txtRNTC.Name = "txtRNTC"
        Me.txtRNTC.Properties.MaxLength = 20
        Me.txtRNTC.Size = New System.Drawing.Size(120, 20)
        Me.txtRNTC.TabIndex = 2
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.btnExcluirVol)
        Me.PanelControl10.Controls.Add(Me.btnAddVol)
        Me.PanelControl10.Controls.Add(Me.txtPesoBrutoVol)
        Me.PanelControl10.Controls.Add(Me.LabelControl87)
        Me.PanelControl10.Controls.Add(Me.txtPesoLiqVol)
        Me.PanelControl10.Controls.Add(Me.LabelControl86)
        Me.PanelControl10.Controls.Add(Me.txtNumVol)
        Me.PanelControl10.Controls.Add(Me.LabelControl85)
        Me.PanelControl10.Controls.Add(Me.txtMarcaVol)
        Me.PanelControl10.Controls.Add(Me.LabelControl84)
        Me.PanelControl10.Controls.Add(Me.txtEspVol)
        Me.PanelControl10.Controls.Add(Me.LabelControl80)
        Me.PanelControl10.Controls.Add(Me.txtQtdeVol)
        Me.PanelControl10.Controls.Add(Me.LabelControl79)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(1004, 71)
        Me.PanelControl10.TabIndex = 3
        '
        'LabelControl79
        '
        Me.LabelControl79.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl79.Text = "Qtde"
        '
        'txtQtdeVol
        '
        Me.txtQtdeVol.Location = New System.Drawing.Point(48, 10)
        Me.txtQtdeVol.Name = "txtQtdeVol"
        Me.txtQtdeVol.Size = New System.Drawing.Size(50, 20)
        Me.txtQtdeVol.TabIndex = 0
        Me.txtQtdeVol.Tag = "Quantidade"
        '
        'LabelControl80
        '
        Me.LabelControl80.Location = New System.Drawing.Point(112, 13)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl80.Text = "Espécie"
        '
        'txtEspVol
        '
        Me.txtEspVol.Location = New System.Drawing.Point(168, 10)
        Me.txtEspVol.Name = "txtEspVol"
        Me.txtEspVol.Size = New System.Drawing.Size(100, 20)
        Me.txtEspVol.TabIndex = 1
        Me.txtEspVol.Tag = "Espécie"
        '
        'LabelControl84
        '
        Me.LabelControl84.Location = New System.Drawing.Point(282, 13)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl84.Text = "Marca"
        '
        'txtMarcaVol
        '
        Me.txtMarcaVol.Location = New System.Drawing.Point(329, 10)
        Me.txtMarcaVol.Name = "txtMarcaVol"
        Me.txtMarcaVol.Size = New System.Drawing.Size(100, 20)
        Me.txtMarcaVol.TabIndex = 2
        '
        'LabelControl85
        '
        Me.LabelControl85.Location = New System.Drawing.Point(443, 13)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl85.Text = "Numeração"
        '
        'txtNumVol
        '
        Me.txtNumVol.Location = New System.Drawing.Point(520, 10)
        Me.txtNumVol.Name = "txtNumVol"
        Me.txtNumVol.Size = New System.Drawing.Size(80, 20)
        Me.txtNumVol.TabIndex = 3
        Me.txtNumVol.Tag = "Numeração"
        '
        'LabelControl86
        '
        Me.LabelControl86.Location = New System.Drawing.Point(614, 13)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl86.Text = "Peso líq."
        '
        'txtPesoLiqVol
        '
        Me.txtPesoLiqVol.Location = New System.Drawing.Point(677, 10)
        Me.txtPesoLiqVol.Name = "txtPesoLiqVol"
        Me.txtPesoLiqVol.Size = New System.Drawing.Size(70, 20)
        Me.txtPesoLiqVol.TabIndex = 4
        '
        'LabelControl87
        '
        Me.LabelControl87.Location = New System.Drawing.Point(761, 13)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl87.Text = "Peso bruto"
        '
        'txtPesoBrutoVol
        '
        Me.txtPesoBrutoVol.Location = New System.Drawing.Point(838, 10)
        Me.txtPesoBrutoVol.Name = "txtPesoBrutoVol"
        Me.txtPesoBrutoVol.Size = New System.Drawing.Size(70, 20)
        Me.txtPesoBrutoVol.TabIndex = 5
        '
        'btnAddVol
        '
        Me.btnAddVol.Location = New System.Drawing.Point(10, 37)
        Me.btnAddVol.Name = "btnAddVol"
        Me.btnAddVol.Size = New System.Drawing.Size(70, 23)
        Me.btnAddVol.TabIndex = 6
        Me.btnAddVol.Text = "Incluir"
        '
        'btnExcluirVol
        '
        Me.btnExcluirVol.Location = New System.Drawing.Point(94, 37)
        Me.btnExcluirVol.Name = "btnExcluirVol"
        Me.btnExcluirVol.Size = New System.Drawing.Size(70, 23)
        Me.btnExcluirVol.TabIndex = 7
        Me.btnExcluirVol.Text = "Excluir"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.tbVol
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.grd3
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(400, 200)
        Me.GridControl2.TabIndex = 4
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd3})
        '
        'grd3
        '
        Me.grd3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo1, Me.colQtde, Me.colEspecie, Me.colMarca, Me.colNumero1, Me.colPesoLiq, Me.colPesoBruto})
        Me.grd3.GridControl = Me.GridControl2
        Me.grd3.Name = "grd3"
        Me.grd3.OptionsBehavior.Editable = False
        Me.grd3.OptionsView.ShowGroupPanel = False
        '
        'colCodigo1
        '
        Me.colCodigo1.Caption = "Código"
        Me.colCodigo1.FieldName = "Codigo"
        Me.colCodigo1.Name = "colCodigo1"
        Me.colCodigo1.Width = 70
        '
        'colQtde
        '
        Me.colQtde.Caption = "Qtde"
        Me.colQtde.FieldName = "Qtde"
        Me.colQtde.Name = "colQtde"
        Me.colQtde.Visible = True
        Me.colQtde.VisibleIndex = 0
        Me.colQtde.Width = 70
        '
        'colEspecie
        '
        Me.colEspecie.Caption = "Espécie"
        Me.colEspecie.FieldName = "Especie"
        Me.colEspecie.Name = "colEspecie"
        Me.colEspecie.Visible = True
        Me.colEspecie.VisibleIndex = 1
        Me.colEspecie.Width = 120
        '
        'colMarca
        '
        Me.colMarca.Caption = "Marca"
        Me.colMarca.FieldName = "Marca"
        Me.colMarca.Name = "colMarca"
        Me.colMarca.Visible = True
        Me.colMarca.VisibleIndex = 2
        Me.colMarca.Width = 120
        '
        'colNumero1
        '
        Me.colNumero1.Caption = "Numeração"
        Me.colNumero1.FieldName = "Numero"
        Me.colNumero1.Name = "colNumero1"
        Me.colNumero1.Visible = True
        Me.colNumero1.VisibleIndex = 3
        Me.colNumero1.Width = 70
        '
        'colPesoLiq
        '
        Me.colPesoLiq.Caption = "Peso líquido"
        Me.colPesoLiq.FieldName = "PesoLiq"
        Me.colPesoLiq.Name = "colPesoLiq"
        Me.colPesoLiq.Visible = True
        Me.colPesoLiq.VisibleIndex = 4
        Me.colPesoLiq.Width = 70
        '
        'colPesoBruto
        '
        Me.colPesoBruto.Caption = "Peso bruto"
        Me.colPesoBruto.FieldName = "PesoBruto"
        Me.colPesoBruto.Name = "colPesoBruto"
        Me.colPesoBruto.Visible = True
        Me.colPesoBruto.VisibleIndex = 5
        Me.colPesoBruto.Width = 70
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.GridControl3)
        Me.XtraTabPage6.Controls.Add(Me.pnlDuplicata)
        Me.XtraTabPage6.Controls.Add(Me.pnlFatura)
        Me.XtraTabPage6.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(1004, 532)
        Me.XtraTabPage6.Text = "Totais e cobrança"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.txtTotalICMSUFRemet)
        Me.GroupControl3.Controls.Add(Me.LabelControl99)
        Me.GroupControl3.Controls.Add(Me.txtTotalICMSUFDest)
        Me.GroupControl3.Controls.Add(Me.LabelControl98)
        Me.GroupControl3.Controls.Add(Me.txtTotalNota)
        Me.GroupControl3.Controls.Add(Me.LabelControl48)
        Me.GroupControl3.Controls.Add(Me.txtValDesc)
        Me.GroupControl3.Controls.Add(Me.LabelControl46)
        Me.GroupControl3.Controls.Add(Me.txtDespesas)
        Me.GroupControl3.Controls.Add(Me.LabelControl49)
        Me.GroupControl3.Controls.Add(Me.txtSeguro)
        Me.GroupControl3.Controls.Add(Me.LabelControl53)
        Me.GroupControl3.Controls.Add(Me.txtFrete)
        Me.GroupControl3.Controls.Add(Me.LabelControl54)
        Me.GroupControl3.Controls.Add(Me.txtTotalFCP)
        Me.GroupControl3.Controls.Add(Me.LabelControl97)
        Me.GroupControl3.Controls.Add(Me.txtII)
        Me.GroupControl3.Controls.Add(Me.LabelControl52)
        Me.GroupControl3.Controls.Add(Me.txtCOFINS)
        Me.GroupControl3.Controls.Add(Me.LabelControl59)
        Me.GroupControl3.Controls.Add(Me.txtPIS)
        Me.GroupControl3.Controls.Add(Me.LabelControl50)
        Me.GroupControl3.Controls.Add(Me.txtIPI)
        Me.GroupControl3.Controls.Add(Me.LabelControl51)
        Me.GroupControl3.Controls.Add(Me.txtICMSST)
        Me.GroupControl3.Controls.Add(Me.LabelControl47)
        Me.GroupControl3.Controls.Add(Me.txtBCST)
        Me.GroupControl3.Controls.Add(Me.LabelControl56)
        Me.GroupControl3.Controls.Add(Me.txtICMS)
        Me.GroupControl3.Controls.Add(Me.LabelControl57)
        Me.GroupControl3.Controls.Add(Me.txtBC)
        Me.GroupControl3.Controls.Add(Me.LabelControl58)
        Me.GroupControl3.Controls.Add(Me.txtTotalProduto)
        Me.GroupControl3.Controls.Add(Me.LabelControl55)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1004, 142)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Totais da nota"
        '
        'LabelControl55
        '
        Me.LabelControl55.Location = New System.Drawing.Point(10, 31)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl55.Text = "Total produtos"
        '
        'txtTotalProduto
        '
        Me.txtTotalProduto.Location = New System.Drawing.Point(112, 28)
        Me.txtTotalProduto.Name = "txtTotalProduto"
        Me.txtTotalProduto.Size = New System.Drawing.Size(90, 20)
        Me.txtTotalProduto.TabIndex = 0
        '
        'LabelControl58
        '
        Me.LabelControl58.Location = New System.Drawing.Point(216, 31)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl58.Text = "Base ICMS"
        '
        'txtBC
        '
        Me.txtBC.Location = New System.Drawing.Point(288, 28)
        Me.txtBC.Name = "txtBC"
        Me.txtBC.Size = New System.Drawing.Size(90, 20)
        Me.txtBC.TabIndex = 1
        '
        'LabelControl57
        '
        Me.LabelControl57.Location = New System.Drawing.Point(392, 31)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl57.Text = "ICMS"
        '
        'txtICMS
        '
        Me.txtICMS.Location = New System.Drawing.Point(431, 28)
        Me.txtICMS.Name = "txtICMS"
        Me.txtICMS.Size = New System.Drawing.Size(90, 20)
        Me.txtICMS.TabIndex = 2
        '
        'LabelControl56
        '
        Me.LabelControl56.Location = New System.Drawing.Point(535, 31)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl56.Text = "Base ICMS ST"
        '
        'txtBCST
        '
        Me.txtBCST.Location = New System.Drawing.Point(628, 28)
        Me.txtBCST.Name = "txtBCST"
        Me.txtBCST.Size = New System.Drawing.Size(90, 20)
        Me.txtBCST.TabIndex = 3
        '
        'LabelControl47
        '
        Me.LabelControl47.Location = New System.Drawing.Point(732, 31)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl47.Text = "ICMS ST"
        '
        'txtICMSST
        '
        Me.txtICMSST.Location = New System.Drawing.Point(791, 28)
        Me.txtICMSST.Name = "txtICMSST"
        Me.txtICMSST.Size = New System.Drawing.Size(90, 20)
        Me.txtICMSST.TabIndex = 4
        '
        'LabelControl51
        '
        Me.LabelControl51.Location = New System.Drawing.Point(10, 59)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl51.Text = "IPI"
        '
        'txtIPI
        '
        Me.txtIPI.Location = New System.Drawing.Point(33, 56)
        Me.txtIPI.Name = "txtIPI"
        Me.txtIPI.Size = New System.Drawing.Size(90, 20)
        Me.txtIPI.TabIndex = 5
        '
        'LabelControl50
        '
        Me.LabelControl50.Location = New System.Drawing.Point(137, 59)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl50.Text = "PIS"
        '
        'txtPIS
        '
        Me.txtPIS.Location = New System.Drawing.Point(165, 56)
        Me.txtPIS.Name = "txtPIS"
        Me.txtPIS.Size = New System.Drawing.Size(90, 20)
        Me.txtPIS.TabIndex = 6
        '
        'LabelControl59
        '
        Me.LabelControl59.Location = New System.Drawing.Point(269, 59)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl59.Text = "COFINS"
        '
        'txtCOFINS
        '
        Me.txtCOFINS.Location = New System.Drawing.Point(322, 56)
        Me.txtCOFINS.Name = "txtCOFINS"
        Me.txtCOFINS.Size = New System.Drawing.Size(90, 20)
        Me.txtCOFINS.TabIndex = 7
        '
        'LabelControl52
        '
        Me.LabelControl52.Location = New System.Drawing.Point(426, 59)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(11, 13)
        Me.LabelControl52.Text = "II"
        '
        'txtII
        '
        Me.txtII.Location = New System.Drawing.Point(441, 56)
        Me.txtII.Name = "txtII"
        Me.txtII.Size = New System.Drawing.Size(90, 20)
        Me.txtII.TabIndex = 8
        '
        'LabelControl97
        '
        Me.LabelControl97.Location = New System.Drawing.Point(545, 59)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl97.Text = "FCP UF destino"
        '
        'txtTotalFCP
        '
        Me.txtTotalFCP.Location = New System.Drawing.Point(649, 56)
        Me.txtTotalFCP.Name = "txtTotalFCP"
        Me.txtTotalFCP.Size = New System.Drawing.Size(90, 20)
        Me.txtTotalFCP.TabIndex = 9
        '
        'LabelControl54
        '
        Me.LabelControl54.Location = New System.Drawing.Point(10, 87)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl54.Text = "Frete"
        '
        'txtFrete
        '
        Me.txtFrete.Location = New System.Drawing.Point(55, 84)
        Me.txtFrete.Name = "txtFrete"
        Me.txtFrete.Size = New System.Drawing.Size(90, 20)
        Me.txtFrete.TabIndex = 10
        '
        'LabelControl53
        '
        Me.LabelControl53.Location = New System.Drawing.Point(159, 87)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl53.Text = "Seguro"
        '
        'txtSeguro
        '
        Me.txtSeguro.Location = New System.Drawing.Point(211, 84)
        Me.txtSeguro.Name = "txtSeguro"
        Me.txtSeguro.Size = New System.Drawing.Size(90, 20)
        Me.txtSeguro.TabIndex = 11
        '
        'LabelControl49
        '
        Me.LabelControl49.Location = New System.Drawing.Point(315, 87)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl49.Text = "Outras despesas"
        '
        'txtDespesas
        '
        Me.txtDespesas.Location = New System.Drawing.Point(428, 84)
        Me.txtDespesas.Name = "txtDespesas"
        Me.txtDespesas.Size = New System.Drawing.Size(90, 20)
        Me.txtDespesas.TabIndex = 12
        '
        'LabelControl46
        '
        Me.LabelControl46.Location = New System.Drawing.Point(532, 87)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl46.Text = "Desconto"
        '
        'txtValDesc
        '
        Me.txtValDesc.Location = New System.Drawing.Point(598, 84)
        Me.txtValDesc.Name = "txtValDesc"
        Me.txtValDesc.Size = New System.Drawing.Size(90, 20)
        Me.txtValDesc.TabIndex = 13
        '
        'LabelControl48
        '
        Me.LabelControl48.Location = New System.Drawing.Point(702, 87)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl48.Text = "Total da nota"
        '
        'txtTotalNota
        '
        Me.txtTotalNota.Location = New System.Drawing.Point(794, 84)
        Me.txtTotalNota.Name = "txtTotalNota"
        Me.txtTotalNota.Size = New System.Drawing.Size(90, 20)
        Me.txtTotalNota.TabIndex = 14
        '
        'LabelControl98
        '
        Me.LabelControl98.Location = New System.Drawing.Point(10, 115)
        Me.LabelControl98.Name = "LabelControl98"
        Me.LabelControl98.Size = New System.Drawing.Size(106, 13)
        Me.LabelControl98.Text = "ICMS UF destino"
        '
        'txtTotalICMSUFDest
        '
        Me.txtTotalICMSUFDest.Location = New System.Drawing.Point(120, 112)
        Me.txtTotalICMSUFDest.Name = "txtTotalICMSUFDest"
        Me.txtTotalICMSUFDest.Size = New System.Drawing.Size(90, 20)
        Me.txtTotalICMSUFDest.TabIndex = 15
        '
        'LabelControl99
        '
        Me.LabelControl99.Location = New System.Drawing.Point(224, 115)
        Me.LabelControl99.Name = "LabelControl99"
        Me.LabelControl99.Size = New System.Drawing.Size(127, 13)
        Me.LabelControl99.Text = "ICMS UF remetente"
        '
        'txtTotalICMSUFRemet
        '
        Me.txtTotalICMSUFRemet.Location = New System.Drawing.Point(355, 112)
        Me.txtTotalICMSUFRemet.Name = "txtTotalICMSUFRemet"
        Me.txtTotalICMSUFRemet.Size = New System.Drawing.Size(90, 20)
        Me.txtTotalICMSUFRemet.TabIndex = 16
        '
        'pnlFatura
        '
        Me.pnlFatura.Controls.Add(Me.seParcela)
        Me.pnlFatura.Controls.Add(Me.LabelControl113)
        Me.pnlFatura.Controls.Add(Me.txtDias)
        Me.pnlFatura.Controls.Add(Me.LabelControl100)
        Me.pnlFatura.Controls.Add(Me.dtDataDup)
        Me.pnlFatura.Controls.Add(Me.LabelControl112)
        Me.pnlFatura.Controls.Add(Me.txtValLiqFatura)
        Me.pnlFatura.Controls.Add(Me.LabelControl111)
        Me.pnlFatura.Controls.Add(Me.txtValDescFatura)
        Me.pnlFatura.Controls.Add(Me.LabelControl110)
        Me.pnlFatura.Controls.Add(Me.txtValOrigFatura)
        Me.pnlFatura.Controls.Add(Me.LabelControl109)
        Me.pnlFatura.Controls.Add(Me.txtNumFatura)
        Me.pnlFatura.Controls.Add(Me.LabelControl108)
        Me.pnlFatura.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFatura.Name = "pnlFatura"
        Me.pnlFatura.Size = New System.Drawing.Size(1004, 68)
        Me.pnlFatura.TabIndex = 1
        '
        'LabelControl108
        '
        Me.LabelControl108.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl108.Name = "LabelControl108"
        Me.LabelControl108.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl108.Text = "Nº fatura"
        '
        'txtNumFatura
        '
        Me.txtNumFatura.Location = New System.Drawing.Point(80, 10)
        Me.txtNumFatura.Name = "txtNumFatura"
        Me.txtNumFatura.Size = New System.Drawing.Size(90, 20)
        Me.txtNumFatura.TabIndex = 0
        '
        'LabelControl109
        '
        Me.LabelControl109.Location = New System.Drawing.Point(184, 13)
        Me.LabelControl109.Name = "LabelControl109"
        Me.LabelControl109.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl109.Text = "Valor original"
        '
        'txtValOrigFatura
        '
        Me.txtValOrigFatura.Location = New System.Drawing.Point(276, 10)
        Me.txtValOrigFatura.Name = "txtValOrigFatura"
        Me.txtValOrigFatura.Size = New System.Drawing.Size(90, 20)
        Me.txtValOrigFatura.TabIndex = 1
        '
        'LabelControl110
        '
        Me.LabelControl110.Location = New System.Drawing.Point(380, 13)
        Me.LabelControl110.Name = "LabelControl110"
        Me.LabelControl110.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl110.Text = "Desconto"
        '
        'txtValDescFatura
        '
        Me.txtValDescFatura.Location = New System.Drawing.Point(446, 10)
        Me.txtValDescFatura.Name = "txtValDescFatura"
        Me.txtValDescFatura.Size = New System.Drawing.Size(90, 20)
        Me.txtValDescFatura.TabIndex = 2
        '
        'LabelControl111
        '
        Me.LabelControl111.Location = New System.Drawing.Point(550, 13)
        Me.LabelControl111.Name = "LabelControl111"
        Me.LabelControl111.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl111.Text = "Valor líquido"
        '
        'txtValLiqFatura
        '
        Me.txtValLiqFatura.Location = New System.Drawing.Point(638, 10)
        Me.txtValLiqFatura.Name = "txtValLiqFatura"
        Me.txtValLiqFatura.Size = New System.Drawing.Size(90, 20)
        Me.txtValLiqFatura.TabIndex = 3
        '
        'LabelControl112
        '
        Me.LabelControl112.Location = New System.Drawing.Point(10, 41)
        Me.LabelControl112.Name = "LabelControl112"
        Me.LabelControl112.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl112.Text = "Vencimento"
        '
        'dtDataDup
        '
        Me.dtDataDup.Location = New System.Drawing.Point(91, 38)
        Me.dtDataDup.Name = "dtDataDup"
        Me.dtDataDup.Properties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.dtDataDup.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDataDup.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.dtDataDup.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDataDup.Properties.Mask.EditMask = "dd/MM/yyyy"
        Me.dtDataDup.Size = New System.Drawing.Size(100, 20)
        Me.dtDataDup.TabIndex = 4
        '
        'LabelControl100
        '
        Me.LabelControl100.Location = New System.Drawing.Point(205, 41)
        Me.LabelControl100.Name = "LabelControl100"
        Me.LabelControl100.Size = New System.Drawing.Size(127, 13)
        Me.LabelControl100.Text = "Dias entre parcelas"
        '
        'txtDias
        '
        Me.txtDias.Location = New System.Drawing.Point(336, 38)
        Me.txtDias.Name = "txtDias"
        Me.txtDias.Size = New System.Drawing.Size(50, 20)
        Me.txtDias.TabIndex = 5
        Me.txtDias.Text = "30"
        '
        'LabelControl113
        '
        Me.LabelControl113.Location = New System.Drawing.Point(400, 41)
        Me.LabelControl113.Name = "LabelControl113"
        Me.LabelControl113.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl113.Text = "Parcelas"
        '
        'seParcela
        '
        Me.seParcela.Location = New System.Drawing.Point(463, 38)
        Me.seParcela.Name = "seParcela"
        Me.seParcela.Properties.IsFloatValue = False
        Me.seParcela.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.seParcela.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seParcela.Size = New System.Drawing.Size(60, 20)
        Me.seParcela.TabIndex = 6
        '
        'pnlDuplicata
        '
        Me.pnlDuplicata.Controls.Add(Me.txtValidaDup)
        Me.pnlDuplicata.Controls.Add(Me.btnExcluirDup)
        Me.pnlDuplicata.Controls.Add(Me.btnAddDup)
        Me.pnlDuplicata.Controls.Add(Me.txtValDuplicata)
        Me.pnlDuplicata.Controls.Add(Me.LabelControl115)
        Me.pnlDuplicata.Controls.Add(Me.txtNumDuplicata)
        Me.pnlDuplicata.Controls.Add(Me.LabelControl114)
        Me.pnlDuplicata.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDuplicata.Name = "pnlDuplicata"
        Me.pnlDuplicata.Size = New System.Drawing.Size(1004, 43)
        Me.pnlDuplicata.TabIndex = 2
        '
        'LabelControl114
        '
        Me.LabelControl114.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl114.Name = "LabelControl114"
        Me.LabelControl114.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl114.Text = "Nº duplicata"
        '
        'txtNumDuplicata
        '
        Me.txtNumDuplicata.Location = New System.Drawing.Point(94, 10)
        Me.txtNumDuplicata.Name = "txtNumDuplicata"
        Me.txtNumDuplicata.Size = New System.Drawing.Size(90, 20)
        Me.txtNumDuplicata.TabIndex = 0
        '
        'LabelControl115
        '
        Me.LabelControl115.Location = New System.Drawing.Point(198, 13)
        Me.LabelControl115.Name = "LabelControl115"
        Me.LabelControl115.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl115.Text = "Valor"
        '
        'txtValDuplicata
        '
        Me.txtValDuplicata.Location = New System.Drawing.Point(239, 10)
        Me.txtValDuplicata.Name = "txtValDuplicata"
        Me.txtValDuplicata.Size = New System.Drawing.Size(90, 20)
        Me.txtValDuplicata.TabIndex = 1
        Me.txtValDuplicata.Tag = "Valor"
        '
        'btnAddDup
        '
        Me.btnAddDup.Location = New System.Drawing.Point(343, 9)
        Me.btnAddDup.Name = "btnAddDup"
        Me.btnAddDup.Size = New System.Drawing.Size(70, 23)
        Me.btnAddDup.TabIndex = 2
        Me.btnAddDup.Text = "Incluir"
        '
        'btnExcluirDup
        '
        Me.btnExcluirDup.Location = New System.Drawing.Point(427, 9)
        Me.btnExcluirDup.Name = "btnExcluirDup"
        Me.btnExcluirDup.Size = New System.Drawing.Size(70, 23)
        Me.btnExcluirDup.TabIndex = 3
        Me.btnExcluirDup.Text = "Excluir"
        '
        'txtValidaDup
        '
        Me.txtValidaDup.EditValue = "Informe as duplicatas!"
        Me.txtValidaDup.Location = New System.Drawing.Point(511, 10)
        Me.txtValidaDup.Name = "txtValidaDup"
        Me.txtValidaDup.Properties.ReadOnly = True
        Me.txtValidaDup.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtValidaDup.Properties.Appearance.Options.UseForeColor = True
        Me.txtValidaDup.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtValidaDup.Size = New System.Drawing.Size(200, 20)
        Me.txtValidaDup.TabIndex = 4
        Me.txtValidaDup.Visible = False
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.tbDup
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.grd4
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.dtDataVenDup, Me.txtValDup})
        Me.GridControl3.Size = New System.Drawing.Size(400, 200)
        Me.GridControl3.TabIndex = 3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd4})
        '
        'grd4
        '
        Me.grd4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo2, Me.colNumero2, Me.colData, Me.colValor})
        Me.grd4.GridControl = Me.GridControl3
        Me.grd4.Name = "grd4"
        Me.grd4.OptionsView.ShowGroupPanel = False
        '
        'colCodigo2
        '
        Me.colCodigo2.Caption = "Código"
        Me.colCodigo2.FieldName = "Codigo"
        Me.colCodigo2.Name = "colCodigo2"
        Me.colCodigo2.Width = 70
        '
        'colNumero2
        '
        Me.colNumero2.Caption = "Número"
        Me.colNumero2.FieldName = "Numero"
        Me.colNumero2.Name = "colNumero2"
        Me.colNumero2.Visible = True
        Me.colNumero2.VisibleIndex = 0
        Me.colNumero2.Width = 120
        '
        'colData
        '
        Me.colData.Caption = "Vencimento"
        Me.colData.ColumnEdit = Me.dtDataVenDup
        Me.colData.FieldName = "Data"
        Me.colData.Name = "colData"
        Me.colData.Visible = True
        Me.colData.VisibleIndex = 1
        Me.colData.Width = 90
        '
        'colValor
        '
        Me.colValor.Caption = "Valor"
        Me.colValor.ColumnEdit = Me.txtValDup
        Me.colValor.FieldName = "Valor"
        Me.colValor.Name = "colValor"
        Me.colValor.Visible = True
        Me.colValor.VisibleIndex = 2
        Me.colValor.Width = 90
        '
        'dtDataVenDup
        '
        Me.dtDataVenDup.AutoHeight = False
        Me.dtDataVenDup.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.dtDataVenDup.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDataVenDup.Mask.EditMask = "dd/MM/yyyy"
        Me.dtDataVenDup.Name = "dtDataVenDup"
        '
        'txtValDup
        '
        Me.txtValDup.AutoHeight = False
        Me.txtValDup.Name = "txtValDup"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.btnCadInf)
        Me.XtraTabPage8.Controls.Add(Me.memContribuinte)
        Me.XtraTabPage8.Controls.Add(Me.LabelControl70)
        Me.XtraTabPage8.Controls.Add(Me.memFisco)
        Me.XtraTabPage8.Controls.Add(Me.LabelControl69)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(1004, 532)
        Me.XtraTabPage8.Text = "Informações adicionais"
        '
        'LabelControl69
        '
        Me.LabelControl69.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(220, 13)
        Me.LabelControl69.Text = "Informações de interesse do fisco"
        '
        'memFisco
        '
        Me.memFisco.Location = New System.Drawing.Point(234, 10)
        Me.memFisco.Name = "memFisco"
        Me.memFisco.Properties.MaxLength = 2000
        Me.memFisco.Size = New System.Drawing.Size(700, 110)
        Me.memFisco.TabIndex = 0
        '
        'LabelControl70
        '
        Me.LabelControl70.Location = New System.Drawing.Point(10, 131)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(191, 13)
        Me.LabelControl70.Text = "Informações complementares"
        '
        'memContribuinte
        '
        Me.memContribuinte.Location = New System.Drawing.Point(205, 128)
        Me.memContribuinte.Name = "memContribuinte"
        Me.memContribuinte.Properties.MaxLength = 5000
        Me.memContribuinte.Size = New System.Drawing.Size(700, 150)
        Me.memContribuinte.TabIndex = 1
        '
        'btnCadInf
        '
        Me.btnCadInf.Location = New System.Drawing.Point(10, 285)
        Me.btnCadInf.Name = "btnCadInf"
        Me.btnCadInf.Size = New System.Drawing.Size(120, 23)
        Me.btnCadInf.TabIndex = 2
        Me.btnCadInf.Text = "Dados adicionais..."
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.GridControl5)
        Me.XtraTabPage9.Controls.Add(Me.PanelControl12)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(1004, 532)
        Me.XtraTabPage9.Text = "Autorizados a obter o XML"
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.btnExcluirCPF)
        Me.PanelControl12.Controls.Add(Me.btnAddCPF)
        Me.PanelControl12.Controls.Add(Me.txtCPFAut)
        Me.PanelControl12.Controls.Add(Me.LabelControl116)
        Me.PanelControl12.Controls.Add(Me.rdgDoc)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(1004, 44)
        Me.PanelControl12.TabIndex = 0
        '
        'rdgDoc
        '
        Me.rdgDoc.EditValue = 0
        Me.rdgDoc.Location = New System.Drawing.Point(10, 8)
        Me.rdgDoc.Name = "rdgDoc"
        Me.rdgDoc.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "CPF"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "CNPJ")})
        Me.rdgDoc.Size = New System.Drawing.Size(120, 24)
        Me.rdgDoc.TabIndex = 0
        '
        'LabelControl116
        '
        Me.LabelControl116.Location = New System.Drawing.Point(144, 13)
        Me.LabelControl116.Name = "LabelControl116"
        Me.LabelControl116.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl116.Text = "CPF/CNPJ"
        '
        'txtCPFAut
        '
        Me.txtCPFAut.Location = New System.Drawing.Point(219, 10)
        Me.txtCPFAut.Name = "txtCPFAut"
        Me.txtCPFAut.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFAut.TabIndex = 1
        '
        'btnAddCPF
        '
        Me.btnAddCPF.Location = New System.Drawing.Point(373, 9)
        Me.btnAddCPF.Name = "btnAddCPF"
        Me.btnAddCPF.Size = New System.Drawing.Size(70, 23)
        Me.btnAddCPF.TabIndex = 2
        Me.btnAddCPF.Text = "Incluir"
        '
        'btnExcluirCPF
        '
        Me.btnExcluirCPF.Location = New System.Drawing.Point(457, 9)
        Me.btnExcluirCPF.Name = "btnExcluirCPF"
        Me.btnExcluirCPF.Size = New System.Drawing.Size(70, 23)
        Me.btnExcluirCPF.TabIndex = 3
        Me.btnExcluirCPF.Text = "Excluir"
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.tbAut
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(0, 0)
        Me.GridControl5.MainView = Me.grd5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(400, 200)
        Me.GridControl5.TabIndex = 1
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd5})
        '
        'grd5
        '
        Me.grd5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItem, Me.colCPF})
        Me.grd5.GridControl = Me.GridControl5
        Me.grd5.Name = "grd5"
        Me.grd5.OptionsBehavior.Editable = False
        Me.grd5.OptionsView.ShowGroupPanel = False
        '
        'colItem
        '
        Me.colItem.Caption = "Item"
        Me.colItem.FieldName = "Item"
        Me.colItem.Name = "colItem"
        Me.colItem.Visible = True
        Me.colItem.VisibleIndex = 0
        Me.colItem.Width = 50
        '
        'colCPF
        '
        Me.colCPF.Caption = "CPF/CNPJ"
        Me.colCPF.FieldName = "CPF"
        Me.colCPF.Name = "colCPF"
        Me.colCPF.Visible = True
        Me.colCPF.VisibleIndex = 1
        Me.colCPF.Width = 200
        '
        'dsItens
        '
        Me.dsItens.DataSetName = "dsItens"
        Me.dsItens.Tables.AddRange(New System.Data.DataTable() {Me.tbItens, Me.tbRef, Me.tbVol, Me.tbDup, Me.tbEmitente, Me.tbAut})
        '
        'tbItens
        '
        Me.tbItens.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn10, Me.DataColumn11, Me.DataColumn9, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn62, Me.DataColumn67, Me.DataColumn74, Me.DataColumn75, Me.DataColumn80, Me.DataColumn81, Me.DataColumn82, Me.DataColumn83, Me.DataColumn84, Me.DataColumn85, Me.DataColumn86, Me.DataColumn87, Me.DataColumn88, Me.DataColumn89, Me.DataColumn90, Me.DataColumn91})
        Me.tbItens.TableName = "tbItens"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Qtd"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "CodigoProduto"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Produto"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ValorUnitario"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "ValorTotal"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "TabelaPreco"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "CodigoInterno"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "CodPedAut"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "Custo"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "UM"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "CodInterno"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "CodigoBarra"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "NCM"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "CFOP"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "EXTIPI"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "Origem"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "CSTICMS"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "ModBC"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "VBCICMS"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "RedBC"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "ICMS"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "ValICMS"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "ModBCST"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "RedBCST"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "VBCST"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "ICMSST"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "ValICMSST"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "MVaST"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "CalcCred"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "CodEnq"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "CSTIPI"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "VBCIPI"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "PerIPI"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "ValIPI"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "CSTPIS"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "VBCPIS"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "PerPIS"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "ValPIS"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "CSTCOFINS"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "VBCCOFINS"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "PerCOFINS"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "ValCOFINS"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "ValAprox"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "Codigo"
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "VCalcCred"
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "UniSemDesc"
        '
        'DataColumn74
        '
        Me.DataColumn74.ColumnName = "CodigoANP"
        '
        'DataColumn75
        '
        Me.DataColumn75.ColumnName = "UFComb"
        '
        'DataColumn80
        '
        Me.DataColumn80.ColumnName = "Cest"
        '
        'DataColumn81
        '
        Me.DataColumn81.ColumnName = "ValBCUFDest"
        '
        'DataColumn82
        '
        Me.DataColumn82.ColumnName = "PerFCPUFDest"
        '
        'DataColumn83
        '
        Me.DataColumn83.ColumnName = "PerICMSUFDest"
        '
        'DataColumn84
        '
        Me.DataColumn84.ColumnName = "PerICMSInter"
        '
        'DataColumn85
        '
        Me.DataColumn85.ColumnName = "PerICMSInterPart"
        '
        'DataColumn86
        '
        Me.DataColumn86.ColumnName = "ValFCPUFDest"
        '
        'DataColumn87
        '
        Me.DataColumn87.ColumnName = "ValICMSUFDest"
        '
        'DataColumn88
        '
        Me.DataColumn88.ColumnName = "ValICMSUFRemet"
        '
        'DataColumn89
        '
        Me.DataColumn89.ColumnName = "Ok"
        '
        'DataColumn90
        '
        Me.DataColumn90.ColumnName = "PedCompra"
        '
        'DataColumn91
        '
        Me.DataColumn91.ColumnName = "NumItemCompra"
        '
        'tbRef
        '
        Me.tbRef.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn76, Me.DataColumn77})
        Me.tbRef.TableName = "tbRef"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "Codigo"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "CodOrdem"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "Tipo"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "Chave"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "UF"
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "Emissao"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "Serie"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "Modelo"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "Numero"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "CNPJ"
        '
        'DataColumn76
        '
        Me.DataColumn76.ColumnName = "NumECF"
        '
        'DataColumn77
        '
        Me.DataColumn77.ColumnName = "NumCOO"
        '
        'tbVol
        '
        Me.tbVol.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61})
        Me.tbVol.TableName = "tbVol"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "Codigo"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "Qtde"
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "Especie"
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "Marca"
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "Numero"
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "PesoLiq"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "PesoBruto"
        '
        'tbDup
        '
        Me.tbDup.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66})
        Me.tbDup.TableName = "tbDup"
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "Codigo"
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "Numero"
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "Data"
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "Valor"
        '
        'tbEmitente
        '
        Me.tbEmitente.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn68, Me.DataColumn69, Me.DataColumn70, Me.DataColumn71, Me.DataColumn72, Me.DataColumn73})
        Me.tbEmitente.TableName = "tbEmitente"
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "Codigo"
        '
        'DataColumn69
        '
        Me.DataColumn69.ColumnName = "Padrao"
        Me.DataColumn69.DataType = GetType(Boolean)
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "Razao"
        '
        'DataColumn71
        '
        Me.DataColumn71.ColumnName = "CNPJ"
        '
        'DataColumn72
        '
        Me.DataColumn72.ColumnName = "IE"
        '
        'DataColumn73
        '
        Me.DataColumn73.ColumnName = "CRT"
        '
        'tbAut
        '
        Me.tbAut.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn78, Me.DataColumn79})
        Me.tbAut.TableName = "tbAut"
        '
        'DataColumn78
        '
        Me.DataColumn78.ColumnName = "Item"
        '
        'DataColumn79
        '
        Me.DataColumn79.ColumnName = "CPF"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 100
        '
        'sfdXml
        '
        Me.sfdXml.DefaultExt = "xml"
        '
        'frmEmisaoNfe
        '
        Me.ClientSize = New System.Drawing.Size(1010, 660)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl11)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmEmisaoNfe"
        Me.Text = "Emissão de NF-e"
        CType(Me.tbAut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbEmitente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbDup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbVol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbItens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsItens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCPFAut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memContribuinte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memFisco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValDup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataVenDup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidaDup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValDuplicata.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumDuplicata.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDuplicata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seParcela.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataDup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValLiqFatura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValDescFatura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValOrigFatura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumFatura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlFatura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalICMSUFRemet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalICMSUFDest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalNota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDespesas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeguro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrete.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalFCP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCOFINS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtICMSST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtICMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalProduto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPesoBrutoVol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPesoLiqVol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumVol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarcaVol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEspVol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtdeVol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRNTC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUFVeiculo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPlacaTrans.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCidadeTrans.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUFTrans.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBairroTrans.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumTrans.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndTrans.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIETrans.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCNPJTrans.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomeTrans.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboModFrete.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidaRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumCOO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumECF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtModeloRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMesAnoRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCNPJRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUFRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerieRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChaveRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PedidoGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValorDesconto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesconto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcLinha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAproximado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalItens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomePro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpItens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComplementoCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPaisCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPaisCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodMunCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCidadeCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUFCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCepCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBairroCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIndIEDest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIECli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgDocCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomeCli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgDestinatario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIndPres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIndFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIdDest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProcEmi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFinalidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoAmb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoEmi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoImp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoNf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVersaoProc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIndPag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDataEntSai.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEntSai.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDataEmissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDEmi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChaveDeAcesso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodNF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumNF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtModelo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memJustCont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHCont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlCont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTel1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodMun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCRT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlterar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPadrao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlEmitente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgNfe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        Me.XtraTabPage9.ResumeLayout(False)
        Me.XtraTabPage8.ResumeLayout(False)
        Me.pnlDuplicata.ResumeLayout(False)
        Me.pnlFatura.ResumeLayout(False)
        Me.GroupControl3.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        Me.PanelControl10.ResumeLayout(False)
        Me.PanelControl9.ResumeLayout(False)
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl8.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        Me.PanelControl6.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        Me.grpVal.ResumeLayout(False)
        Me.pcLinha.ResumeLayout(False)
        Me.GroupControl1.ResumeLayout(False)
        Me.grpItens.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.PanelControl13.ResumeLayout(False)
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl4.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.PanelControl2.ResumeLayout(False)
        Me.pnlCont.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl5.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.pnlEmitente.ResumeLayout(False)
        Me.tabEmitente.ResumeLayout(False)
        Me.XtraTabControl1.ResumeLayout(False)
        Me.PanelControl11.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl104 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl105 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl106 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl107 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl108 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl109 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl110 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl111 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl112 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl113 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl114 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl115 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl116 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl117 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl118 As DevExpress.XtraEditors.LabelControl
End Class
