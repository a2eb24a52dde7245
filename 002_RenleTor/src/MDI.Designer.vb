Partial Class MDI
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDI))
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItemGroup2 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConfigNfe = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCorrigirNfe = New DevExpress.XtraBars.BarButtonItem()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.btnPedidos = New DevExpress.XtraBars.BarSubItem()
        Me.btnCadPed = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAltPed = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConPed = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFatPed = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConProd = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonGalleryBarItem1 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.rgbiSkins = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.lblUser = New DevExpress.XtraBars.BarStaticItem()
        Me.btnCadCom = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConNF = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNFTotais = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCaixa = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.lblVersao = New DevExpress.XtraBars.BarStaticItem()
        Me.btnConfiguacao = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.lblLoja = New DevExpress.XtraBars.BarStaticItem()
        Me.btnMigracao = New DevExpress.XtraBars.BarButtonItem()
        Me.btnQuery = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.btnTransEnv = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransRec = New DevExpress.XtraBars.BarButtonItem()
        Me.btnControl = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGroup3 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarStaticItem5 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonGroup4 = New DevExpress.XtraBars.BarButtonGroup()
        Me.lblEra = New DevExpress.XtraBars.BarStaticItem()
        Me.lblHora = New DevExpress.XtraBars.BarStaticItem()
        Me.btnMigracao2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImpExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNfeTotais = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNfeItens = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsultarNfe = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRelTotalNFE = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRelItensNFE = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConCce = New DevExpress.XtraBars.BarButtonItem()
        Me.bsiEstLote = New DevExpress.XtraBars.BarSubItem()
        Me.btnInut = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDanfe = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEmitir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsultar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRelCancelamento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRelInutilizacao = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExecutaQuery = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNfeCancelar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCCe = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExcluirTeste = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsultaChave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsultaChave2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.btnAtualizarTabelas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCadCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCadProduto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCadFornecedor = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCadTransportadora = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAlterarSenha = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCadUsuario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBackup = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGerarArquivo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCobrança = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAtivarLicenca = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCadEmit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCorrigirNfe2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgLicenca = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.pb1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.RepositoryItemPictureEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.defaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BarButtonGroup5 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonGroup1 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonGroup2 = New DevExpress.XtraBars.BarButtonGroup()
        Me.fbdSalvar = New System.Windows.Forms.FolderBrowserDialog()
        Me.BarStaticItem4 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgMigracao = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgQuery = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpSistema = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ofdArquivo = New System.Windows.Forms.OpenFileDialog()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlPrincipal = New DevExpress.XtraEditors.PanelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnPagarAgora = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFechaAviso = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAviso = New DevExpress.XtraEditors.MemoEdit()
        Me.picAviso = New DevExpress.XtraEditors.PictureEdit()
        Me.pnlAviso = New DevExpress.XtraEditors.PanelControl()
        Me.PictureEdit3 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPrincipal.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAviso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAviso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlAviso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAviso.SuspendLayout()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl.ApplicationButtonKeyTip = ""
        resources.ApplyResources(Me.RibbonControl, "RibbonControl")
        Me.RibbonControl.Images = Me.ImageCollection1
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnPedidos, Me.btnCadPed, Me.btnAltPed, Me.btnConPed, Me.btnFatPed, Me.btnConProd, Me.RibbonGalleryBarItem1, Me.rgbiSkins, Me.BarButtonItem5, Me.BarStaticItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem11, Me.BarButtonItem20, Me.BarStaticItem2, Me.BarStaticItem3, Me.lblUser, Me.btnCadCom, Me.BarButtonItem22, Me.btnConNF, Me.btnNFTotais, Me.btnCaixa, Me.BarButtonItem24, Me.lblVersao, Me.btnConfiguacao, Me.BarButtonItem2, Me.lblLoja, Me.btnMigracao, Me.btnQuery, Me.BarSubItem3, Me.btnTransEnv, Me.btnTransRec, Me.btnControl, Me.BarButtonGroup3, Me.BarStaticItem5, Me.BarButtonGroup4, Me.lblEra, Me.lblHora, Me.btnMigracao2, Me.btnImpExcel, Me.btnConfigNfe, Me.btnNfeTotais, Me.btnNfeItens, Me.btnConsultarNfe, Me.btnRelTotalNFE, Me.btnRelItensNFE, Me.btnConCce, Me.bsiEstLote, Me.btnInut, Me.btnDanfe, Me.btnEmitir, Me.btnConsultar, Me.BarButtonItem1, Me.btnRelCancelamento, Me.btnRelInutilizacao, Me.btnExecutaQuery, Me.btnNfeCancelar, Me.btnCCe, Me.btnExcluirTeste, Me.btnConsultaChave, Me.btnConsultaChave2, Me.BarSubItem1, Me.btnAtualizarTabelas, Me.btnCadCliente, Me.btnCadProduto, Me.btnCadFornecedor, Me.btnCadTransportadora, Me.btnAlterarSenha, Me.btnCadUsuario, Me.btnBackup, Me.btnCorrigirNfe, Me.btnGerarArquivo, Me.btnCobrança, Me.btnAtivarLicenca, Me.btnCadEmit, Me.btnCorrigirNfe2})
        Me.RibbonControl.LargeImages = Me.ImageCollection1
        Me.RibbonControl.MaxItemId = 339
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.RibbonGalleryBarItem1)
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.btnCobrança)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage5, Me.RibbonPage3, Me.RibbonPage6, Me.RibbonPage4})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemPictureEdit2, Me.RepositoryItemHyperLinkEdit1, Me.pb1, Me.RepositoryItemPictureEdit3})
        Me.RibbonControl.SelectedPage = Me.RibbonPage1
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.lblUser)
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.btnAlterarSenha)
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.btnCadUsuario, True)
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.btnBackup, True)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.BottomPaneControlContainer = Nothing
        Me.ApplicationMenu1.ItemLinks.Add(Me.BarButtonItem20, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.btnConfigNfe)
        Me.ApplicationMenu1.ItemLinks.Add(Me.btnCorrigirNfe)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl
        Me.ApplicationMenu1.RightPaneControlContainer = Nothing
        Me.ApplicationMenu1.RightPaneWidth = 240
        '
        'BarButtonItem20
        '
        resources.ApplyResources(Me.BarButtonItem20, "BarButtonItem20")
        Me.BarButtonItem20.Glyph = CType(resources.GetObject("BarButtonItem20.Glyph"), System.Drawing.Image)
        Me.BarButtonItem20.Id = 62
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'btnConfigNfe
        '
        resources.ApplyResources(Me.btnConfigNfe, "btnConfigNfe")
        Me.btnConfigNfe.Glyph = My.Resources.Resources.Userar
        Me.btnConfigNfe.Id = 238
        Me.btnConfigNfe.Name = "btnConfigNfe"
        Me.btnConfigNfe.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnCorrigirNfe
        '
        resources.ApplyResources(Me.btnCorrigirNfe, "btnCorrigirNfe")
        Me.btnCorrigirNfe.Glyph = My.Resources.Resources.Giro
        Me.btnCorrigirNfe.Id = 332
        Me.btnCorrigirNfe.Name = "btnCorrigirNfe"
        Me.btnCorrigirNfe.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'ImageCollection1
        '
        resources.ApplyResources(Me.ImageCollection1, "ImageCollection1")
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'btnPedidos
        '
        resources.ApplyResources(Me.btnPedidos, "btnPedidos")
        Me.btnPedidos.Id = 1
        Me.btnPedidos.LargeGlyph = CType(resources.GetObject("btnPedidos.LargeGlyph"), System.Drawing.Image)
        Me.btnPedidos.LargeWidth = 65
        Me.btnPedidos.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnCadPed), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAltPed), New DevExpress.XtraBars.LinkPersistInfo(Me.btnConPed), New DevExpress.XtraBars.LinkPersistInfo(Me.btnFatPed, True)})
        Me.btnPedidos.Name = "btnPedidos"
        '
        'btnCadPed
        '
        resources.ApplyResources(Me.btnCadPed, "btnCadPed")
        Me.btnCadPed.Glyph = CType(resources.GetObject("btnCadPed.Glyph"), System.Drawing.Image)
        Me.btnCadPed.Id = 2
        Me.btnCadPed.Name = "btnCadPed"
        '
        'btnAltPed
        '
        resources.ApplyResources(Me.btnAltPed, "btnAltPed")
        Me.btnAltPed.Glyph = CType(resources.GetObject("btnAltPed.Glyph"), System.Drawing.Image)
        Me.btnAltPed.Id = 3
        Me.btnAltPed.Name = "btnAltPed"
        '
        'btnConPed
        '
        resources.ApplyResources(Me.btnConPed, "btnConPed")
        Me.btnConPed.Glyph = CType(resources.GetObject("btnConPed.Glyph"), System.Drawing.Image)
        Me.btnConPed.Id = 4
        Me.btnConPed.Name = "btnConPed"
        '
        'btnFatPed
        '
        resources.ApplyResources(Me.btnFatPed, "btnFatPed")
        Me.btnFatPed.Glyph = CType(resources.GetObject("btnFatPed.Glyph"), System.Drawing.Image)
        Me.btnFatPed.Id = 5
        Me.btnFatPed.Name = "btnFatPed"
        '
        'btnConProd
        '
        resources.ApplyResources(Me.btnConProd, "btnConProd")
        Me.btnConProd.Id = 15
        Me.btnConProd.LargeGlyph = CType(resources.GetObject("btnConProd.LargeGlyph"), System.Drawing.Image)
        Me.btnConProd.LargeWidth = 60
        Me.btnConProd.Name = "btnConProd"
        '
        'RibbonGalleryBarItem1
        '
        resources.ApplyResources(Me.RibbonGalleryBarItem1, "RibbonGalleryBarItem1")
        Me.RibbonGalleryBarItem1.Id = 25
        Me.RibbonGalleryBarItem1.Name = "RibbonGalleryBarItem1"
        '
        'rgbiSkins
        '
        resources.ApplyResources(Me.rgbiSkins, "rgbiSkins")
        Me.rgbiSkins.Gallery.AllowHoverImages = True
        Me.rgbiSkins.Gallery.Appearance.ItemCaption.Options.UseFont = True
        Me.rgbiSkins.Gallery.Appearance.ItemCaption.Options.UseTextOptions = True
        Me.rgbiSkins.Gallery.Appearance.ItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rgbiSkins.Gallery.CheckDrawMode = DevExpress.XtraBars.Ribbon.Gallery.CheckDrawMode.OnlyImage
        Me.rgbiSkins.Gallery.ColumnCount = 3
        Me.rgbiSkins.Gallery.FixedHoverImageSize = False
        resources.ApplyResources(GalleryItemGroup1, "GalleryItemGroup1")
        resources.ApplyResources(GalleryItemGroup2, "GalleryItemGroup2")
        Me.rgbiSkins.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1, GalleryItemGroup2})
        Me.rgbiSkins.Gallery.ImageSize = New System.Drawing.Size(32, 17)
        Me.rgbiSkins.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Right
        Me.rgbiSkins.Id = 39
        Me.rgbiSkins.Name = "rgbiSkins"
        '
        'BarButtonItem5
        '
        resources.ApplyResources(Me.BarButtonItem5, "BarButtonItem5")
        Me.BarButtonItem5.Id = 44
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarStaticItem1
        '
        resources.ApplyResources(Me.BarStaticItem1, "BarStaticItem1")
        Me.BarStaticItem1.Id = 45
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarButtonItem6
        '
        resources.ApplyResources(Me.BarButtonItem6, "BarButtonItem6")
        Me.BarButtonItem6.Id = 46
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        resources.ApplyResources(Me.BarButtonItem7, "BarButtonItem7")
        Me.BarButtonItem7.Id = 47
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem11
        '
        resources.ApplyResources(Me.BarButtonItem11, "BarButtonItem11")
        Me.BarButtonItem11.Id = 52
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarStaticItem2
        '
        resources.ApplyResources(Me.BarStaticItem2, "BarStaticItem2")
        Me.BarStaticItem2.Id = 68
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem3
        '
        resources.ApplyResources(Me.BarStaticItem3, "BarStaticItem3")
        Me.BarStaticItem3.Id = 73
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarStaticItem3.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblUser
        '
        resources.ApplyResources(Me.lblUser, "lblUser")
        Me.lblUser.Glyph = CType(resources.GetObject("lblUser.Glyph"), System.Drawing.Image)
        Me.lblUser.Id = 74
        Me.lblUser.Name = "lblUser"
        Me.lblUser.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnCadCom
        '
        resources.ApplyResources(Me.btnCadCom, "btnCadCom")
        Me.btnCadCom.Glyph = CType(resources.GetObject("btnCadCom.Glyph"), System.Drawing.Image)
        Me.btnCadCom.Id = 80
        Me.btnCadCom.Name = "btnCadCom"
        '
        'BarButtonItem22
        '
        resources.ApplyResources(Me.BarButtonItem22, "BarButtonItem22")
        Me.BarButtonItem22.Glyph = CType(resources.GetObject("BarButtonItem22.Glyph"), System.Drawing.Image)
        Me.BarButtonItem22.Id = 84
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'btnConNF
        '
        resources.ApplyResources(Me.btnConNF, "btnConNF")
        Me.btnConNF.Id = 89
        Me.btnConNF.LargeGlyph = CType(resources.GetObject("btnConNF.LargeGlyph"), System.Drawing.Image)
        Me.btnConNF.LargeWidth = 60
        Me.btnConNF.Name = "btnConNF"
        '
        'btnNFTotais
        '
        resources.ApplyResources(Me.btnNFTotais, "btnNFTotais")
        Me.btnNFTotais.Glyph = My.Resources.Resources.coins_24x24
        Me.btnNFTotais.Id = 90
        Me.btnNFTotais.LargeGlyph = CType(resources.GetObject("btnNFTotais.LargeGlyph"), System.Drawing.Image)
        Me.btnNFTotais.LargeWidth = 50
        Me.btnNFTotais.Name = "btnNFTotais"
        '
        'btnCaixa
        '
        resources.ApplyResources(Me.btnCaixa, "btnCaixa")
        Me.btnCaixa.Id = 118
        Me.btnCaixa.LargeGlyph = CType(resources.GetObject("btnCaixa.LargeGlyph"), System.Drawing.Image)
        Me.btnCaixa.LargeWidth = 40
        Me.btnCaixa.Name = "btnCaixa"
        '
        'BarButtonItem24
        '
        resources.ApplyResources(Me.BarButtonItem24, "BarButtonItem24")
        Me.BarButtonItem24.Id = 124
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'lblVersao
        '
        Me.lblVersao.Id = 129
        Me.lblVersao.Name = "lblVersao"
        Me.lblVersao.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnConfiguacao
        '
        resources.ApplyResources(Me.btnConfiguacao, "btnConfiguacao")
        Me.btnConfiguacao.Glyph = My.Resources.Resources.nf
        Me.btnConfiguacao.Id = 151
        Me.btnConfiguacao.Name = "btnConfiguacao"
        '
        'BarButtonItem2
        '
        resources.ApplyResources(Me.BarButtonItem2, "BarButtonItem2")
        Me.BarButtonItem2.Id = 161
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'lblLoja
        '
        resources.ApplyResources(Me.lblLoja, "lblLoja")
        Me.lblLoja.Id = 176
        Me.lblLoja.Name = "lblLoja"
        Me.lblLoja.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnMigracao
        '
        resources.ApplyResources(Me.btnMigracao, "btnMigracao")
        Me.btnMigracao.Id = 185
        Me.btnMigracao.LargeGlyph = My.Resources.Resources.Giro
        Me.btnMigracao.LargeWidth = 63
        Me.btnMigracao.Name = "btnMigracao"
        '
        'btnQuery
        '
        resources.ApplyResources(Me.btnQuery, "btnQuery")
        Me.btnQuery.Id = 186
        Me.btnQuery.LargeGlyph = My.Resources.Resources.nf
        Me.btnQuery.LargeWidth = 55
        Me.btnQuery.Name = "btnQuery"
        '
        'BarSubItem3
        '
        resources.ApplyResources(Me.BarSubItem3, "BarSubItem3")
        Me.BarSubItem3.Id = 198
        Me.BarSubItem3.LargeGlyph = My.Resources.Resources.randr
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnTransEnv), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTransRec, True)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'btnTransEnv
        '
        resources.ApplyResources(Me.btnTransEnv, "btnTransEnv")
        Me.btnTransEnv.Glyph = My.Resources.Resources.edit_add
        Me.btnTransEnv.Id = 199
        Me.btnTransEnv.Name = "btnTransEnv"
        '
        'btnTransRec
        '
        resources.ApplyResources(Me.btnTransRec, "btnTransRec")
        Me.btnTransRec.Glyph = My.Resources.Resources.Receber
        Me.btnTransRec.Id = 200
        Me.btnTransRec.Name = "btnTransRec"
        '
        'btnControl
        '
        resources.ApplyResources(Me.btnControl, "btnControl")
        Me.btnControl.Id = 211
        Me.btnControl.LargeGlyph = My.Resources.Resources.LogotipoEra1
        Me.btnControl.Name = "btnControl"
        '
        'BarButtonGroup3
        '
        Me.BarButtonGroup3.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        resources.ApplyResources(Me.BarButtonGroup3, "BarButtonGroup3")
        Me.BarButtonGroup3.Id = 214
        Me.BarButtonGroup3.Name = "BarButtonGroup3"
        '
        'BarStaticItem5
        '
        Me.BarStaticItem5.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        resources.ApplyResources(Me.BarStaticItem5, "BarStaticItem5")
        Me.BarStaticItem5.Id = 218
        Me.BarStaticItem5.Name = "BarStaticItem5"
        Me.BarStaticItem5.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarButtonGroup4
        '
        Me.BarButtonGroup4.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        resources.ApplyResources(Me.BarButtonGroup4, "BarButtonGroup4")
        Me.BarButtonGroup4.Id = 228
        Me.BarButtonGroup4.ItemLinks.Add(Me.lblEra)
        Me.BarButtonGroup4.Name = "BarButtonGroup4"
        '
        'lblEra
        '
        Me.lblEra.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        resources.ApplyResources(Me.lblEra, "lblEra")
        Me.lblEra.Glyph = My.Resources.Resources.LogotipoEra
        Me.lblEra.Id = 229
        Me.lblEra.Name = "lblEra"
        Me.lblEra.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblHora
        '
        Me.lblHora.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        resources.ApplyResources(Me.lblHora, "lblHora")
        Me.lblHora.Id = 230
        Me.lblHora.Name = "lblHora"
        Me.lblHora.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnMigracao2
        '
        resources.ApplyResources(Me.btnMigracao2, "btnMigracao2")
        Me.btnMigracao2.Id = 232
        Me.btnMigracao2.LargeGlyph = My.Resources.Resources.Giro
        Me.btnMigracao2.Name = "btnMigracao2"
        '
        'btnImpExcel
        '
        resources.ApplyResources(Me.btnImpExcel, "btnImpExcel")
        Me.btnImpExcel.Id = 237
        Me.btnImpExcel.LargeGlyph = My.Resources.Resources.excel8
        Me.btnImpExcel.LargeWidth = 55
        Me.btnImpExcel.Name = "btnImpExcel"
        '
        'btnNfeTotais
        '
        resources.ApplyResources(Me.btnNfeTotais, "btnNfeTotais")
        Me.btnNfeTotais.Glyph = My.Resources.Resources.coins_24x24
        Me.btnNfeTotais.Id = 243
        Me.btnNfeTotais.Name = "btnNfeTotais"
        '
        'btnNfeItens
        '
        resources.ApplyResources(Me.btnNfeItens, "btnNfeItens")
        Me.btnNfeItens.Glyph = My.Resources.Resources.Itens_24x24
        Me.btnNfeItens.Id = 244
        Me.btnNfeItens.Name = "btnNfeItens"
        '
        'btnConsultarNfe
        '
        resources.ApplyResources(Me.btnConsultarNfe, "btnConsultarNfe")
        Me.btnConsultarNfe.Glyph = My.Resources.Resources.lupa
        Me.btnConsultarNfe.Id = 247
        Me.btnConsultarNfe.Name = "btnConsultarNfe"
        '
        'btnRelTotalNFE
        '
        resources.ApplyResources(Me.btnRelTotalNFE, "btnRelTotalNFE")
        Me.btnRelTotalNFE.Id = 251
        Me.btnRelTotalNFE.LargeGlyph = My.Resources.Resources.coins
        Me.btnRelTotalNFE.LargeWidth = 50
        Me.btnRelTotalNFE.Name = "btnRelTotalNFE"
        '
        'btnRelItensNFE
        '
        resources.ApplyResources(Me.btnRelItensNFE, "btnRelItensNFE")
        Me.btnRelItensNFE.Id = 252
        Me.btnRelItensNFE.LargeGlyph = My.Resources.Resources.Itens
        Me.btnRelItensNFE.LargeWidth = 50
        Me.btnRelItensNFE.Name = "btnRelItensNFE"
        '
        'btnConCce
        '
        resources.ApplyResources(Me.btnConCce, "btnConCce")
        Me.btnConCce.Id = 255
        Me.btnConCce.LargeGlyph = My.Resources.Resources.playlist50
        Me.btnConCce.Name = "btnConCce"
        '
        'bsiEstLote
        '
        resources.ApplyResources(Me.bsiEstLote, "bsiEstLote")
        Me.bsiEstLote.Id = 257
        Me.bsiEstLote.LargeGlyph = My.Resources.Resources.blockdevice
        Me.bsiEstLote.Name = "bsiEstLote"
        '
        'btnInut
        '
        Me.btnInut.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.btnInut, "btnInut")
        Me.btnInut.Id = 292
        Me.btnInut.LargeGlyph = My.Resources.Resources.Bin__with_item_
        Me.btnInut.LargeWidth = 50
        Me.btnInut.Name = "btnInut"
        '
        'btnDanfe
        '
        resources.ApplyResources(Me.btnDanfe, "btnDanfe")
        Me.btnDanfe.Id = 305
        Me.btnDanfe.LargeGlyph = My.Resources.Resources.playlist50
        Me.btnDanfe.Name = "btnDanfe"
        '
        'btnEmitir
        '
        Me.btnEmitir.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.btnEmitir, "btnEmitir")
        Me.btnEmitir.Id = 311
        Me.btnEmitir.LargeGlyph = My.Resources.Resources.NFe36
        Me.btnEmitir.LargeWidth = 50
        Me.btnEmitir.Name = "btnEmitir"
        '
        'btnConsultar
        '
        Me.btnConsultar.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.btnConsultar, "btnConsultar")
        Me.btnConsultar.Id = 312
        Me.btnConsultar.LargeGlyph = My.Resources.Resources.viewmag
        Me.btnConsultar.LargeWidth = 55
        Me.btnConsultar.Name = "btnConsultar"
        '
        'BarButtonItem1
        '
        resources.ApplyResources(Me.BarButtonItem1, "BarButtonItem1")
        Me.BarButtonItem1.Id = 313
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnRelCancelamento
        '
        resources.ApplyResources(Me.btnRelCancelamento, "btnRelCancelamento")
        Me.btnRelCancelamento.Id = 314
        Me.btnRelCancelamento.LargeGlyph = My.Resources.Resources.cancel36
        Me.btnRelCancelamento.LargeWidth = 75
        Me.btnRelCancelamento.Name = "btnRelCancelamento"
        '
        'btnRelInutilizacao
        '
        resources.ApplyResources(Me.btnRelInutilizacao, "btnRelInutilizacao")
        Me.btnRelInutilizacao.Id = 315
        Me.btnRelInutilizacao.LargeGlyph = My.Resources.Resources.Bin__with_item_
        Me.btnRelInutilizacao.LargeWidth = 60
        Me.btnRelInutilizacao.Name = "btnRelInutilizacao"
        '
        'btnExecutaQuery
        '
        resources.ApplyResources(Me.btnExecutaQuery, "btnExecutaQuery")
        Me.btnExecutaQuery.Id = 316
        Me.btnExecutaQuery.LargeGlyph = My.Resources.Resources.nf
        Me.btnExecutaQuery.Name = "btnExecutaQuery"
        '
        'btnNfeCancelar
        '
        Me.btnNfeCancelar.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.btnNfeCancelar, "btnNfeCancelar")
        Me.btnNfeCancelar.Id = 317
        Me.btnNfeCancelar.LargeGlyph = My.Resources.Resources.cancel36
        Me.btnNfeCancelar.LargeWidth = 50
        Me.btnNfeCancelar.Name = "btnNfeCancelar"
        '
        'btnCCe
        '
        Me.btnCCe.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.btnCCe, "btnCCe")
        Me.btnCCe.Id = 318
        Me.btnCCe.LargeGlyph = My.Resources.Resources.OS1
        Me.btnCCe.Name = "btnCCe"
        '
        'btnExcluirTeste
        '
        resources.ApplyResources(Me.btnExcluirTeste, "btnExcluirTeste")
        Me.btnExcluirTeste.Id = 320
        Me.btnExcluirTeste.LargeGlyph = My.Resources.Resources.delete
        Me.btnExcluirTeste.Name = "btnExcluirTeste"
        '
        'btnConsultaChave
        '
        Me.btnConsultaChave.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.btnConsultaChave, "btnConsultaChave")
        Me.btnConsultaChave.Glyph = My.Resources.Resources.NFe
        Me.btnConsultaChave.Id = 321
        Me.btnConsultaChave.Name = "btnConsultaChave"
        '
        'btnConsultaChave2
        '
        Me.btnConsultaChave2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.btnConsultaChave2, "btnConsultaChave2")
        Me.btnConsultaChave2.Glyph = My.Resources.Resources.invoice_24x24
        Me.btnConsultaChave2.Id = 322
        Me.btnConsultaChave2.Name = "btnConsultaChave2"
        '
        'BarSubItem1
        '
        resources.ApplyResources(Me.BarSubItem1, "BarSubItem1")
        Me.BarSubItem1.Id = 323
        Me.BarSubItem1.LargeGlyph = My.Resources.Resources.Search_1
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnConsultaChave), New DevExpress.XtraBars.LinkPersistInfo(Me.btnConsultaChave2)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'btnAtualizarTabelas
        '
        resources.ApplyResources(Me.btnAtualizarTabelas, "btnAtualizarTabelas")
        Me.btnAtualizarTabelas.Id = 324
        Me.btnAtualizarTabelas.LargeGlyph = My.Resources.Resources.OS1
        Me.btnAtualizarTabelas.Name = "btnAtualizarTabelas"
        '
        'btnCadCliente
        '
        resources.ApplyResources(Me.btnCadCliente, "btnCadCliente")
        Me.btnCadCliente.Id = 325
        Me.btnCadCliente.LargeGlyph = My.Resources.Resources.cli_ente
        Me.btnCadCliente.LargeWidth = 50
        Me.btnCadCliente.Name = "btnCadCliente"
        '
        'btnCadProduto
        '
        resources.ApplyResources(Me.btnCadProduto, "btnCadProduto")
        Me.btnCadProduto.Id = 326
        Me.btnCadProduto.LargeGlyph = My.Resources.Resources.blockdevice50
        Me.btnCadProduto.LargeWidth = 50
        Me.btnCadProduto.Name = "btnCadProduto"
        '
        'btnCadFornecedor
        '
        resources.ApplyResources(Me.btnCadFornecedor, "btnCadFornecedor")
        Me.btnCadFornecedor.Id = 327
        Me.btnCadFornecedor.LargeGlyph = My.Resources.Resources.fornecedor
        Me.btnCadFornecedor.LargeWidth = 64
        Me.btnCadFornecedor.Name = "btnCadFornecedor"
        '
        'btnCadTransportadora
        '
        resources.ApplyResources(Me.btnCadTransportadora, "btnCadTransportadora")
        Me.btnCadTransportadora.Id = 328
        Me.btnCadTransportadora.LargeGlyph = My.Resources.Resources.Truck
        Me.btnCadTransportadora.LargeWidth = 85
        Me.btnCadTransportadora.Name = "btnCadTransportadora"
        '
        'btnAlterarSenha
        '
        resources.ApplyResources(Me.btnAlterarSenha, "btnAlterarSenha")
        Me.btnAlterarSenha.Glyph = My.Resources.Resources.Senha
        Me.btnAlterarSenha.Id = 329
        Me.btnAlterarSenha.Name = "btnAlterarSenha"
        resources.ApplyResources(ToolTipTitleItem1, "ToolTipTitleItem1")
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        Me.btnAlterarSenha.SuperTip = SuperToolTip1
        '
        'btnCadUsuario
        '
        resources.ApplyResources(Me.btnCadUsuario, "btnCadUsuario")
        Me.btnCadUsuario.Glyph = My.Resources.Resources.Usu
        Me.btnCadUsuario.Id = 330
        Me.btnCadUsuario.Name = "btnCadUsuario"
        resources.ApplyResources(ToolTipTitleItem2, "ToolTipTitleItem2")
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        Me.btnCadUsuario.SuperTip = SuperToolTip2
        '
        'btnBackup
        '
        resources.ApplyResources(Me.btnBackup, "btnBackup")
        Me.btnBackup.Glyph = My.Resources.Resources.Download_2
        Me.btnBackup.Id = 331
        Me.btnBackup.Name = "btnBackup"
        resources.ApplyResources(ToolTipTitleItem3, "ToolTipTitleItem3")
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        Me.btnBackup.SuperTip = SuperToolTip3
        '
        'btnGerarArquivo
        '
        resources.ApplyResources(Me.btnGerarArquivo, "btnGerarArquivo")
        Me.btnGerarArquivo.Id = 333
        Me.btnGerarArquivo.LargeGlyph = My.Resources.Resources.Cadastross
        Me.btnGerarArquivo.LargeWidth = 55
        Me.btnGerarArquivo.Name = "btnGerarArquivo"
        '
        'btnCobrança
        '
        resources.ApplyResources(Me.btnCobrança, "btnCobrança")
        Me.btnCobrança.Glyph = My.Resources.Resources.playlist50
        Me.btnCobrança.Id = 334
        Me.btnCobrança.Name = "btnCobrança"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        Me.btnCobrança.SuperTip = SuperToolTip4
        '
        'btnAtivarLicenca
        '
        resources.ApplyResources(Me.btnAtivarLicenca, "btnAtivarLicenca")
        Me.btnAtivarLicenca.Id = 336
        Me.btnAtivarLicenca.LargeGlyph = My.Resources.Resources.Password1
        Me.btnAtivarLicenca.LargeWidth = 50
        Me.btnAtivarLicenca.Name = "btnAtivarLicenca"
        '
        'btnCadEmit
        '
        resources.ApplyResources(Me.btnCadEmit, "btnCadEmit")
        Me.btnCadEmit.Id = 337
        Me.btnCadEmit.LargeGlyph = My.Resources.Resources.Userar
        Me.btnCadEmit.LargeWidth = 50
        Me.btnCadEmit.Name = "btnCadEmit"
        '
        'btnCorrigirNfe2
        '
        resources.ApplyResources(Me.btnCorrigirNfe2, "btnCorrigirNfe2")
        Me.btnCorrigirNfe2.Id = 338
        Me.btnCorrigirNfe2.LargeGlyph = My.Resources.Resources.Giro
        Me.btnCorrigirNfe2.LargeWidth = 50
        Me.btnCorrigirNfe2.Name = "btnCorrigirNfe2"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup4, Me.RibbonPageGroup7, Me.RibbonPageGroup10, Me.RibbonPageGroup8, Me.rpgLicenca, Me.RibbonPageGroup11})
        Me.RibbonPage1.KeyTip = ""
        Me.RibbonPage1.Name = "RibbonPage1"
        resources.ApplyResources(Me.RibbonPage1, "RibbonPage1")
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnEmitir)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnConsultar, True)
        Me.RibbonPageGroup3.KeyTip = ""
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnNfeCancelar)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCCe, True)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnInut, True)
        Me.RibbonPageGroup4.KeyTip = ""
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnDanfe, True)
        Me.RibbonPageGroup7.KeyTip = ""
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.ShowCaptionButton = False
        resources.ApplyResources(Me.RibbonPageGroup7, "RibbonPageGroup7")
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarSubItem1)
        Me.RibbonPageGroup10.KeyTip = ""
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.ShowCaptionButton = False
        resources.ApplyResources(Me.RibbonPageGroup10, "RibbonPageGroup10")
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnGerarArquivo)
        Me.RibbonPageGroup8.KeyTip = ""
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.ShowCaptionButton = False
        '
        'rpgLicenca
        '
        Me.rpgLicenca.ItemLinks.Add(Me.btnAtivarLicenca)
        Me.rpgLicenca.KeyTip = ""
        Me.rpgLicenca.Name = "rpgLicenca"
        Me.rpgLicenca.ShowCaptionButton = False
        resources.ApplyResources(Me.rpgLicenca, "rpgLicenca")
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.AllowMinimize = False
        Me.RibbonPageGroup11.ItemLinks.Add(Me.rgbiSkins)
        Me.RibbonPageGroup11.KeyTip = ""
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.ShowCaptionButton = False
        resources.ApplyResources(Me.RibbonPageGroup11, "RibbonPageGroup11")
        Me.RibbonPageGroup11.Visible = False
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup12})
        Me.RibbonPage5.KeyTip = ""
        Me.RibbonPage5.Name = "RibbonPage5"
        resources.ApplyResources(Me.RibbonPage5, "RibbonPage5")
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnCadCliente)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnCadProduto, True)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnCadFornecedor, True)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnCadTransportadora, True)
        Me.RibbonPageGroup12.KeyTip = ""
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.ShowCaptionButton = False
        resources.ApplyResources(Me.RibbonPageGroup12, "RibbonPageGroup12")
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14, Me.RibbonPageGroup1})
        Me.RibbonPage3.KeyTip = ""
        Me.RibbonPage3.Name = "RibbonPage3"
        resources.ApplyResources(Me.RibbonPage3, "RibbonPage3")
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRelTotalNFE)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRelItensNFE, True)
        Me.RibbonPageGroup14.KeyTip = ""
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.ShowCaptionButton = False
        resources.ApplyResources(Me.RibbonPageGroup14, "RibbonPageGroup14")
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnConCce)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRelCancelamento, True)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRelInutilizacao, True)
        Me.RibbonPageGroup1.KeyTip = ""
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup13, Me.RibbonPageGroup15})
        Me.RibbonPage6.KeyTip = ""
        Me.RibbonPage6.Name = "RibbonPage6"
        resources.ApplyResources(Me.RibbonPage6, "RibbonPage6")
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnCadEmit)
        Me.RibbonPageGroup13.KeyTip = ""
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.ShowCaptionButton = False
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnCorrigirNfe2)
        Me.RibbonPageGroup15.KeyTip = ""
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.ShowCaptionButton = False
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup9})
        Me.RibbonPage4.KeyTip = ""
        Me.RibbonPage4.Name = "RibbonPage4"
        resources.ApplyResources(Me.RibbonPage4, "RibbonPage4")
        Me.RibbonPage4.Visible = False
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnExecutaQuery)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnAtualizarTabelas, True)
        Me.RibbonPageGroup2.KeyTip = ""
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnExcluirTeste)
        Me.RibbonPageGroup9.KeyTip = ""
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.ShowCaptionButton = False
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Appearance.Image = CType(resources.GetObject("RepositoryItemPictureEdit1.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemPictureEdit1.Appearance.Options.UseImage = True
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.Image
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.EndColor = System.Drawing.Color.Lime
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        Me.RepositoryItemMarqueeProgressBar1.StartColor = System.Drawing.Color.Lime
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.Image
        '
        'RepositoryItemHyperLinkEdit1
        '
        resources.ApplyResources(Me.RepositoryItemHyperLinkEdit1, "RepositoryItemHyperLinkEdit1")
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'pb1
        '
        Me.pb1.Name = "pb1"
        '
        'RepositoryItemPictureEdit3
        '
        Me.RepositoryItemPictureEdit3.Name = "RepositoryItemPictureEdit3"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblLoja, True)
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblVersao)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarButtonGroup4)
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblHora)
        resources.ApplyResources(Me.RibbonStatusBar, "RibbonStatusBar")
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6})
        Me.RibbonPage2.KeyTip = ""
        Me.RibbonPage2.Name = "RibbonPage2"
        resources.ApplyResources(Me.RibbonPage2, "RibbonPage2")
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.KeyTip = ""
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.ShowCaptionButton = False
        resources.ApplyResources(Me.RibbonPageGroup6, "RibbonPageGroup6")
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'BarButtonGroup5
        '
        resources.ApplyResources(Me.BarButtonGroup5, "BarButtonGroup5")
        Me.BarButtonGroup5.Id = 34
        Me.BarButtonGroup5.Name = "BarButtonGroup5"
        '
        'BarButtonGroup1
        '
        resources.ApplyResources(Me.BarButtonGroup1, "BarButtonGroup1")
        Me.BarButtonGroup1.Id = 26
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        '
        'BarButtonGroup2
        '
        resources.ApplyResources(Me.BarButtonGroup2, "BarButtonGroup2")
        Me.BarButtonGroup2.Id = 28
        Me.BarButtonGroup2.Name = "BarButtonGroup2"
        '
        'BarStaticItem4
        '
        Me.BarStaticItem4.Id = 129
        Me.BarStaticItem4.Name = "BarStaticItem4"
        Me.BarStaticItem4.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarSubItem7
        '
        resources.ApplyResources(Me.BarSubItem7, "BarSubItem7")
        Me.BarSubItem7.Glyph = My.Resources.Resources.Enviar
        Me.BarSubItem7.Id = 242
        Me.BarSubItem7.Name = "BarSubItem7"
        '
        'RibbonPageGroup20
        '
        Me.RibbonPageGroup20.KeyTip = ""
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        Me.RibbonPageGroup20.ShowCaptionButton = False
        resources.ApplyResources(Me.RibbonPageGroup20, "RibbonPageGroup20")
        '
        'RibbonPageGroup19
        '
        Me.RibbonPageGroup19.KeyTip = ""
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        Me.RibbonPageGroup19.ShowCaptionButton = False
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.KeyTip = ""
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.ShowCaptionButton = False
        resources.ApplyResources(Me.RibbonPageGroup5, "RibbonPageGroup5")
        '
        'rpgMigracao
        '
        Me.rpgMigracao.KeyTip = ""
        Me.rpgMigracao.Name = "rpgMigracao"
        Me.rpgMigracao.ShowCaptionButton = False
        resources.ApplyResources(Me.rpgMigracao, "rpgMigracao")
        '
        'rpgQuery
        '
        Me.rpgQuery.KeyTip = ""
        Me.rpgQuery.Name = "rpgQuery"
        Me.rpgQuery.ShowCaptionButton = False
        resources.ApplyResources(Me.rpgQuery, "rpgQuery")
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.KeyTip = ""
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.ShowCaptionButton = False
        resources.ApplyResources(Me.RibbonPageGroup16, "RibbonPageGroup16")
        '
        'rpSistema
        '
        Me.rpSistema.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup16, Me.rpgQuery, Me.rpgMigracao, Me.RibbonPageGroup5, Me.RibbonPageGroup19, Me.RibbonPageGroup20})
        Me.rpSistema.KeyTip = ""
        Me.rpSistema.Name = "rpSistema"
        resources.ApplyResources(Me.rpSistema, "rpSistema")
        Me.rpSistema.Visible = False
        '
        'ofdArquivo
        '
        Me.ofdArquivo.FileName = "OpenFileDialog1"
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'pnlPrincipal
        '
        Me.pnlPrincipal.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPrincipal.Controls.Add(Me.PictureEdit1)
        resources.ApplyResources(Me.pnlPrincipal, "pnlPrincipal")
        Me.pnlPrincipal.Name = "pnlPrincipal"
        '
        'PictureEdit1
        '
        resources.ApplyResources(Me.PictureEdit1, "PictureEdit1")
        Me.PictureEdit1.EditValue = My.Resources.Resources.RenleTor
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        '
        'btnPagarAgora
        '
        resources.ApplyResources(Me.btnPagarAgora, "btnPagarAgora")
        Me.btnPagarAgora.Appearance.BackColor = System.Drawing.Color.LimeGreen
        Me.btnPagarAgora.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPagarAgora.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPagarAgora.Appearance.Options.UseBackColor = True
        Me.btnPagarAgora.Appearance.Options.UseFont = True
        Me.btnPagarAgora.Appearance.Options.UseForeColor = True
        Me.btnPagarAgora.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnPagarAgora.Name = "btnPagarAgora"
        '
        'btnFechaAviso
        '
        resources.ApplyResources(Me.btnFechaAviso, "btnFechaAviso")
        Me.btnFechaAviso.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.btnFechaAviso.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFechaAviso.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnFechaAviso.Appearance.Options.UseBackColor = True
        Me.btnFechaAviso.Appearance.Options.UseFont = True
        Me.btnFechaAviso.Appearance.Options.UseForeColor = True
        Me.btnFechaAviso.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnFechaAviso.Name = "btnFechaAviso"
        '
        'txtAviso
        '
        resources.ApplyResources(Me.txtAviso, "txtAviso")
        Me.txtAviso.Name = "txtAviso"
        Me.txtAviso.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtAviso.Properties.Appearance.Font = New System.Drawing.Font("Consolas", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAviso.Properties.Appearance.Options.UseBackColor = True
        Me.txtAviso.Properties.Appearance.Options.UseFont = True
        Me.txtAviso.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAviso.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtAviso.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtAviso.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        '
        'picAviso
        '
        resources.ApplyResources(Me.picAviso, "picAviso")
        Me.picAviso.EditValue = My.Resources.Resources.postit
        Me.picAviso.Name = "picAviso"
        Me.picAviso.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picAviso.Properties.Appearance.Options.UseBackColor = True
        Me.picAviso.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        '
        'pnlAviso
        '
        Me.pnlAviso.Controls.Add(Me.PictureEdit3)
        Me.pnlAviso.Controls.Add(Me.LabelControl2)
        Me.pnlAviso.Controls.Add(Me.LabelControl1)
        Me.pnlAviso.Controls.Add(Me.PictureEdit2)
        resources.ApplyResources(Me.pnlAviso, "pnlAviso")
        Me.pnlAviso.Name = "pnlAviso"
        '
        'PictureEdit3
        '
        resources.ApplyResources(Me.PictureEdit3, "PictureEdit3")
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.AllowFocused = False
        Me.PictureEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        '
        'LabelControl2
        '
        resources.ApplyResources(Me.LabelControl2, "LabelControl2")
        Me.LabelControl2.Name = "LabelControl2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        resources.ApplyResources(Me.LabelControl1, "LabelControl1")
        Me.LabelControl1.Name = "LabelControl1"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = My.Resources.Resources.aviso
        resources.ApplyResources(Me.PictureEdit2, "PictureEdit2")
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        '
        'MDI
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnPagarAgora)
        Me.Controls.Add(Me.btnFechaAviso)
        Me.Controls.Add(Me.txtAviso)
        Me.Controls.Add(Me.picAviso)
        Me.Controls.Add(Me.pnlAviso)
        Me.Controls.Add(Me.pnlPrincipal)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Name = "MDI"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPrincipal.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAviso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAviso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlAviso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAviso.ResumeLayout(False)
        Me.pnlAviso.PerformLayout()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
