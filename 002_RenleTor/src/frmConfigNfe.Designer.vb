<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigNfe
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
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabIdentificacao = New DevExpress.XtraTab.XtraTabPage()
        Me.lblRazao = New DevExpress.XtraEditors.LabelControl()
        Me.txtRazao = New DevExpress.XtraEditors.TextEdit()
        Me.lblFantasia = New DevExpress.XtraEditors.LabelControl()
        Me.txtFantasia = New DevExpress.XtraEditors.TextEdit()
        Me.lblCNPJ = New DevExpress.XtraEditors.LabelControl()
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit()
        Me.lblIE = New DevExpress.XtraEditors.LabelControl()
        Me.txtIE = New DevExpress.XtraEditors.TextEdit()
        Me.lblTelefone = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelefone = New DevExpress.XtraEditors.TextEdit()
        Me.lblCRT = New DevExpress.XtraEditors.LabelControl()
        Me.cboCRT = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkPadrao = New DevExpress.XtraEditors.CheckEdit()
        Me.tabEndereco = New DevExpress.XtraTab.XtraTabPage()
        Me.lblEndereco = New DevExpress.XtraEditors.LabelControl()
        Me.txtEndereco = New DevExpress.XtraEditors.TextEdit()
        Me.lblNumero = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.lblBairro = New DevExpress.XtraEditors.LabelControl()
        Me.txtBairro = New DevExpress.XtraEditors.TextEdit()
        Me.lblCidade = New DevExpress.XtraEditors.LabelControl()
        Me.txtCidade = New DevExpress.XtraEditors.TextEdit()
        Me.lblCodMun = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodMun = New DevExpress.XtraEditors.TextEdit()
        Me.lblCep = New DevExpress.XtraEditors.LabelControl()
        Me.txtCep = New DevExpress.XtraEditors.TextEdit()
        Me.lblUF = New DevExpress.XtraEditors.LabelControl()
        Me.cboUF = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblPais = New DevExpress.XtraEditors.LabelControl()
        Me.txtPais = New DevExpress.XtraEditors.TextEdit()
        Me.lblCodPais = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodPais = New DevExpress.XtraEditors.TextEdit()
        Me.tabNfe = New DevExpress.XtraTab.XtraTabPage()
        Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerie = New DevExpress.XtraEditors.TextEdit()
        Me.lblTipoAmb = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipoAmb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblVersaoXml = New DevExpress.XtraEditors.LabelControl()
        Me.cboVersaoXml = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblNatOp = New DevExpress.XtraEditors.LabelControl()
        Me.txtNatOp = New DevExpress.XtraEditors.TextEdit()
        Me.lblSerialName = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerialName = New DevExpress.XtraEditors.TextEdit()
        Me.tabEmail = New DevExpress.XtraTab.XtraTabPage()
        Me.chkEmail = New DevExpress.XtraEditors.CheckEdit()
        Me.lblServidor = New DevExpress.XtraEditors.LabelControl()
        Me.txtServidor = New DevExpress.XtraEditors.TextEdit()
        Me.lblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.lblSenha = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenha = New DevExpress.XtraEditors.TextEdit()
        Me.lblPastaRemessas = New DevExpress.XtraEditors.LabelControl()
        Me.txtPastaRemessas = New DevExpress.XtraEditors.TextEdit()
        Me.lblPastaBackup = New DevExpress.XtraEditors.LabelControl()
        Me.txtPastaBackup = New DevExpress.XtraEditors.TextEdit()
        Me.btnLogo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRazao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCNPJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPadrao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnNovo = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFantasia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCRT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPadrao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndereco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodMun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoAmb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVersaoXml.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNatOp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerialName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServidor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPastaRemessas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPastaBackup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabIdentificacao.SuspendLayout()
        Me.tabEndereco.SuspendLayout()
        Me.tabNfe.SuspendLayout()
        Me.tabEmail.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(8, 8)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabIdentificacao
        Me.XtraTabControl1.Size = New System.Drawing.Size(573, 250)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabIdentificacao, Me.tabEndereco, Me.tabNfe, Me.tabEmail})
        '
        'tabIdentificacao
        '
        Me.tabIdentificacao.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkPadrao, Me.cboCRT, Me.lblCRT, Me.txtTelefone, Me.lblTelefone, Me.txtIE, Me.lblIE, Me.txtCNPJ, Me.lblCNPJ, Me.txtFantasia, Me.lblFantasia, Me.txtRazao, Me.lblRazao})
        Me.tabIdentificacao.Name = "tabIdentificacao"
        Me.tabIdentificacao.Size = New System.Drawing.Size(566, 221)
        Me.tabIdentificacao.Text = "Identificação"
        '
        'lblRazao
        '
        Me.lblRazao.Location = New System.Drawing.Point(10, 15)
        Me.lblRazao.Name = "lblRazao"
        Me.lblRazao.Size = New System.Drawing.Size(134, 13)
        Me.lblRazao.Text = "Razão social:"
        '
        'txtRazao
        '
        Me.txtRazao.Location = New System.Drawing.Point(150, 12)
        Me.txtRazao.Name = "txtRazao"
        Me.txtRazao.Properties.MaxLength = 150
        Me.txtRazao.Size = New System.Drawing.Size(400, 20)
        Me.txtRazao.TabIndex = 3
        Me.txtRazao.Tag = "Razão social"
        '
        'lblFantasia
        '
        Me.lblFantasia.Location = New System.Drawing.Point(10, 42)
        Me.lblFantasia.Name = "lblFantasia"
        Me.lblFantasia.Size = New System.Drawing.Size(134, 13)
        Me.lblFantasia.Text = "Nome fantasia:"
        '
        'txtFantasia
        '
        Me.txtFantasia.Location = New System.Drawing.Point(150, 39)
        Me.txtFantasia.Name = "txtFantasia"
        Me.txtFantasia.Properties.MaxLength = 150
        Me.txtFantasia.Size = New System.Drawing.Size(400, 20)
        Me.txtFantasia.TabIndex = 5
        '
        'lblCNPJ
        '
        Me.lblCNPJ.Location = New System.Drawing.Point(10, 69)
        Me.lblCNPJ.Name = "lblCNPJ"
        Me.lblCNPJ.Size = New System.Drawing.Size(134, 13)
        Me.lblCNPJ.Text = "CNPJ:"
        '
        'txtCNPJ
        '
        Me.txtCNPJ.Location = New System.Drawing.Point(150, 66)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Properties.MaxLength = 20
        Me.txtCNPJ.Size = New System.Drawing.Size(160, 20)
        Me.txtCNPJ.TabIndex = 7
        Me.txtCNPJ.Tag = "CNPJ"
        '
        'lblIE
        '
        Me.lblIE.Location = New System.Drawing.Point(10, 96)
        Me.lblIE.Name = "lblIE"
        Me.lblIE.Size = New System.Drawing.Size(134, 13)
        Me.lblIE.Text = "Inscrição estadual:"
        '
        'txtIE
        '
        Me.txtIE.Location = New System.Drawing.Point(150, 93)
        Me.txtIE.Name = "txtIE"
        Me.txtIE.Properties.MaxLength = 20
        Me.txtIE.Size = New System.Drawing.Size(160, 20)
        Me.txtIE.TabIndex = 9
        Me.txtIE.Tag = "Inscrição estadual"
        '
        'lblTelefone
        '
        Me.lblTelefone.Location = New System.Drawing.Point(10, 123)
        Me.lblTelefone.Name = "lblTelefone"
        Me.lblTelefone.Size = New System.Drawing.Size(134, 13)
        Me.lblTelefone.Text = "Telefone:"
        '
        'txtTelefone
        '
        Me.txtTelefone.Location = New System.Drawing.Point(150, 120)
        Me.txtTelefone.Name = "txtTelefone"
        Me.txtTelefone.Properties.MaxLength = 15
        Me.txtTelefone.Size = New System.Drawing.Size(160, 20)
        Me.txtTelefone.TabIndex = 11
        '
        'lblCRT
        '
        Me.lblCRT.Location = New System.Drawing.Point(10, 150)
        Me.lblCRT.Name = "lblCRT"
        Me.lblCRT.Size = New System.Drawing.Size(134, 13)
        Me.lblCRT.Text = "Regime tributário:"
        '
        'cboCRT
        '
        Me.cboCRT.Location = New System.Drawing.Point(150, 147)
        Me.cboCRT.Name = "cboCRT"
        Me.cboCRT.Properties.Items.AddRange(New Object() {"1 - Simples Nacional", "2 - Simples Nacional - excesso de sublimite", "3 - Regime Normal"})
        Me.cboCRT.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboCRT.Size = New System.Drawing.Size(300, 20)
        Me.cboCRT.TabIndex = 13
        Me.cboCRT.Tag = "Regime tributário"
        '
        'chkPadrao
        '
        Me.chkPadrao.Location = New System.Drawing.Point(148, 174)
        Me.chkPadrao.Name = "chkPadrao"
        Me.chkPadrao.Properties.Caption = "Emitente padrão"
        Me.chkPadrao.Size = New System.Drawing.Size(300, 19)
        Me.chkPadrao.TabIndex = 14
        '
        'tabEndereco
        '
        Me.tabEndereco.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtCodPais, Me.lblCodPais, Me.txtPais, Me.lblPais, Me.cboUF, Me.lblUF, Me.txtCep, Me.lblCep, Me.txtCodMun, Me.lblCodMun, Me.txtCidade, Me.lblCidade, Me.txtBairro, Me.lblBairro, Me.txtNumero, Me.lblNumero, Me.txtEndereco, Me.lblEndereco})
        Me.tabEndereco.Name = "tabEndereco"
        Me.tabEndereco.Size = New System.Drawing.Size(566, 221)
        Me.tabEndereco.Text = "Endereço"
        '
        'lblEndereco
        '
        Me.lblEndereco.Location = New System.Drawing.Point(10, 15)
        Me.lblEndereco.Name = "lblEndereco"
        Me.lblEndereco.Size = New System.Drawing.Size(134, 13)
        Me.lblEndereco.Text = "Endereço:"
        '
        'txtEndereco
        '
        Me.txtEndereco.Location = New System.Drawing.Point(150, 12)
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Properties.MaxLength = 150
        Me.txtEndereco.Size = New System.Drawing.Size(400, 20)
        Me.txtEndereco.TabIndex = 17
        '
        'lblNumero
        '
        Me.lblNumero.Location = New System.Drawing.Point(10, 42)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Size = New System.Drawing.Size(134, 13)
        Me.lblNumero.Text = "Número:"
        '
        'txtNumero
        '
        Me.txtNumero.Location = New System.Drawing.Point(150, 39)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.MaxLength = 10
        Me.txtNumero.Size = New System.Drawing.Size(80, 20)
        Me.txtNumero.TabIndex = 19
        '
        'lblBairro
        '
        Me.lblBairro.Location = New System.Drawing.Point(10, 69)
        Me.lblBairro.Name = "lblBairro"
        Me.lblBairro.Size = New System.Drawing.Size(134, 13)
        Me.lblBairro.Text = "Bairro:"
        '
        'txtBairro
        '
        Me.txtBairro.Location = New System.Drawing.Point(150, 66)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Properties.MaxLength = 100
        Me.txtBairro.Size = New System.Drawing.Size(250, 20)
        Me.txtBairro.TabIndex = 21
        '
        'lblCidade
        '
        Me.lblCidade.Location = New System.Drawing.Point(10, 96)
        Me.lblCidade.Name = "lblCidade"
        Me.lblCidade.Size = New System.Drawing.Size(134, 13)
        Me.lblCidade.Text = "Cidade:"
        '
        'txtCidade
        '
        Me.txtCidade.Location = New System.Drawing.Point(150, 93)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Properties.MaxLength = 80
        Me.txtCidade.Size = New System.Drawing.Size(250, 20)
        Me.txtCidade.TabIndex = 23
        '
        'lblCodMun
        '
        Me.lblCodMun.Location = New System.Drawing.Point(405, 96)
        Me.lblCodMun.Name = "lblCodMun"
        Me.lblCodMun.Size = New System.Drawing.Size(79, 13)
        Me.lblCodMun.Text = "Cód. município:"
        '
        'txtCodMun
        '
        Me.txtCodMun.Location = New System.Drawing.Point(490, 93)
        Me.txtCodMun.Name = "txtCodMun"
        Me.txtCodMun.Properties.MaxLength = 10
        Me.txtCodMun.Size = New System.Drawing.Size(66, 20)
        Me.txtCodMun.TabIndex = 25
        '
        'lblCep
        '
        Me.lblCep.Location = New System.Drawing.Point(10, 123)
        Me.lblCep.Name = "lblCep"
        Me.lblCep.Size = New System.Drawing.Size(134, 13)
        Me.lblCep.Text = "CEP:"
        '
        'txtCep
        '
        Me.txtCep.Location = New System.Drawing.Point(150, 120)
        Me.txtCep.Name = "txtCep"
        Me.txtCep.Properties.MaxLength = 12
        Me.txtCep.Size = New System.Drawing.Size(100, 20)
        Me.txtCep.TabIndex = 27
        '
        'lblUF
        '
        Me.lblUF.Location = New System.Drawing.Point(10, 150)
        Me.lblUF.Name = "lblUF"
        Me.lblUF.Size = New System.Drawing.Size(134, 13)
        Me.lblUF.Text = "UF:"
        '
        'cboUF
        '
        Me.cboUF.Location = New System.Drawing.Point(150, 147)
        Me.cboUF.Name = "cboUF"
        Me.cboUF.Properties.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.cboUF.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboUF.Size = New System.Drawing.Size(60, 20)
        Me.cboUF.TabIndex = 29
        Me.cboUF.Tag = "UF"
        '
        'lblPais
        '
        Me.lblPais.Location = New System.Drawing.Point(10, 177)
        Me.lblPais.Name = "lblPais"
        Me.lblPais.Size = New System.Drawing.Size(134, 13)
        Me.lblPais.Text = "País:"
        '
        'txtPais
        '
        Me.txtPais.Location = New System.Drawing.Point(150, 174)
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Properties.MaxLength = 50
        Me.txtPais.Size = New System.Drawing.Size(250, 20)
        Me.txtPais.TabIndex = 31
        '
        'lblCodPais
        '
        Me.lblCodPais.Location = New System.Drawing.Point(405, 177)
        Me.lblCodPais.Name = "lblCodPais"
        Me.lblCodPais.Size = New System.Drawing.Size(79, 13)
        Me.lblCodPais.Text = "Cód. país:"
        '
        'txtCodPais
        '
        Me.txtCodPais.Location = New System.Drawing.Point(490, 174)
        Me.txtCodPais.Name = "txtCodPais"
        Me.txtCodPais.Properties.MaxLength = 10
        Me.txtCodPais.Size = New System.Drawing.Size(66, 20)
        Me.txtCodPais.TabIndex = 33
        '
        'tabNfe
        '
        Me.tabNfe.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtSerialName, Me.lblSerialName, Me.txtNatOp, Me.lblNatOp, Me.cboVersaoXml, Me.lblVersaoXml, Me.cboTipoAmb, Me.lblTipoAmb, Me.txtSerie, Me.lblSerie})
        Me.tabNfe.Name = "tabNfe"
        Me.tabNfe.Size = New System.Drawing.Size(566, 221)
        Me.tabNfe.Text = "NF-e"
        '
        'lblSerie
        '
        Me.lblSerie.Location = New System.Drawing.Point(10, 15)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(134, 13)
        Me.lblSerie.Text = "Série:"
        '
        'txtSerie
        '
        Me.txtSerie.Location = New System.Drawing.Point(150, 12)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Properties.MaxLength = 3
        Me.txtSerie.Size = New System.Drawing.Size(60, 20)
        Me.txtSerie.TabIndex = 36
        Me.txtSerie.Tag = "Série"
        '
        'lblTipoAmb
        '
        Me.lblTipoAmb.Location = New System.Drawing.Point(10, 42)
        Me.lblTipoAmb.Name = "lblTipoAmb"
        Me.lblTipoAmb.Size = New System.Drawing.Size(134, 13)
        Me.lblTipoAmb.Text = "Ambiente:"
        '
        'cboTipoAmb
        '
        Me.cboTipoAmb.Location = New System.Drawing.Point(150, 39)
        Me.cboTipoAmb.Name = "cboTipoAmb"
        Me.cboTipoAmb.Properties.Items.AddRange(New Object() {"1 - Produção", "2 - Homologação"})
        Me.cboTipoAmb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTipoAmb.Size = New System.Drawing.Size(200, 20)
        Me.cboTipoAmb.TabIndex = 38
        Me.cboTipoAmb.Tag = "Ambiente"
        '
        'lblVersaoXml
        '
        Me.lblVersaoXml.Location = New System.Drawing.Point(10, 69)
        Me.lblVersaoXml.Name = "lblVersaoXml"
        Me.lblVersaoXml.Size = New System.Drawing.Size(134, 13)
        Me.lblVersaoXml.Text = "Versão do XML:"
        '
        'cboVersaoXml
        '
        Me.cboVersaoXml.Location = New System.Drawing.Point(150, 66)
        Me.cboVersaoXml.Name = "cboVersaoXml"
        Me.cboVersaoXml.Properties.Items.AddRange(New Object() {"2.00", "3.10"})
        Me.cboVersaoXml.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboVersaoXml.Size = New System.Drawing.Size(80, 20)
        Me.cboVersaoXml.TabIndex = 40
        Me.cboVersaoXml.Tag = "Versão do XML"
        '
        'lblNatOp
        '
        Me.lblNatOp.Location = New System.Drawing.Point(10, 96)
        Me.lblNatOp.Name = "lblNatOp"
        Me.lblNatOp.Size = New System.Drawing.Size(134, 13)
        Me.lblNatOp.Text = "Natureza da operação:"
        '
        'txtNatOp
        '
        Me.txtNatOp.Location = New System.Drawing.Point(150, 93)
        Me.txtNatOp.Name = "txtNatOp"
        Me.txtNatOp.Properties.MaxLength = 60
        Me.txtNatOp.Size = New System.Drawing.Size(300, 20)
        Me.txtNatOp.TabIndex = 42
        '
        'lblSerialName
        '
        Me.lblSerialName.Location = New System.Drawing.Point(10, 123)
        Me.lblSerialName.Name = "lblSerialName"
        Me.lblSerialName.Size = New System.Drawing.Size(134, 13)
        Me.lblSerialName.Text = "Certificado (nº de série):"
        '
        'txtSerialName
        '
        Me.txtSerialName.Location = New System.Drawing.Point(150, 120)
        Me.txtSerialName.Name = "txtSerialName"
        Me.txtSerialName.Properties.MaxLength = 100
        Me.txtSerialName.Size = New System.Drawing.Size(400, 20)
        Me.txtSerialName.TabIndex = 44
        '
        'tabEmail
        '
        Me.tabEmail.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtPastaBackup, Me.lblPastaBackup, Me.txtPastaRemessas, Me.lblPastaRemessas, Me.txtSenha, Me.lblSenha, Me.txtEmail, Me.lblEmail, Me.txtServidor, Me.lblServidor, Me.chkEmail})
        Me.tabEmail.Name = "tabEmail"
        Me.tabEmail.Size = New System.Drawing.Size(566, 221)
        Me.tabEmail.Text = "E-mail e pastas"
        '
        'chkEmail
        '
        Me.chkEmail.Location = New System.Drawing.Point(148, 12)
        Me.chkEmail.Name = "chkEmail"
        Me.chkEmail.Properties.Caption = "Enviar a NF-e ao destinatário por e-mail"
        Me.chkEmail.Size = New System.Drawing.Size(400, 19)
        Me.chkEmail.TabIndex = 46
        '
        'lblServidor
        '
        Me.lblServidor.Location = New System.Drawing.Point(10, 42)
        Me.lblServidor.Name = "lblServidor"
        Me.lblServidor.Size = New System.Drawing.Size(134, 13)
        Me.lblServidor.Text = "Servidor SMTP:"
        '
        'txtServidor
        '
        Me.txtServidor.Location = New System.Drawing.Point(150, 39)
        Me.txtServidor.Name = "txtServidor"
        Me.txtServidor.Properties.MaxLength = 200
        Me.txtServidor.Size = New System.Drawing.Size(300, 20)
        Me.txtServidor.TabIndex = 48
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(10, 69)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(134, 13)
        Me.lblEmail.Text = "E-mail:"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(150, 66)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.MaxLength = 200
        Me.txtEmail.Size = New System.Drawing.Size(300, 20)
        Me.txtEmail.TabIndex = 50
        '
        'lblSenha
        '
        Me.lblSenha.Location = New System.Drawing.Point(10, 96)
        Me.lblSenha.Name = "lblSenha"
        Me.lblSenha.Size = New System.Drawing.Size(134, 13)
        Me.lblSenha.Text = "Senha:"
        '
        'txtSenha
        '
        Me.txtSenha.Location = New System.Drawing.Point(150, 93)
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.Properties.MaxLength = 15
        Me.txtSenha.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSenha.Size = New System.Drawing.Size(150, 20)
        Me.txtSenha.TabIndex = 52
        '
        'lblPastaRemessas
        '
        Me.lblPastaRemessas.Location = New System.Drawing.Point(10, 123)
        Me.lblPastaRemessas.Name = "lblPastaRemessas"
        Me.lblPastaRemessas.Size = New System.Drawing.Size(134, 13)
        Me.lblPastaRemessas.Text = "Pasta das remessas:"
        '
        'txtPastaRemessas
        '
        Me.txtPastaRemessas.Location = New System.Drawing.Point(150, 120)
        Me.txtPastaRemessas.Name = "txtPastaRemessas"
        Me.txtPastaRemessas.Size = New System.Drawing.Size(400, 20)
        Me.txtPastaRemessas.TabIndex = 54
        Me.txtPastaRemessas.Tag = "Pasta das remessas"
        '
        'lblPastaBackup
        '
        Me.lblPastaBackup.Location = New System.Drawing.Point(10, 150)
        Me.lblPastaBackup.Name = "lblPastaBackup"
        Me.lblPastaBackup.Size = New System.Drawing.Size(134, 13)
        Me.lblPastaBackup.Text = "Pasta de backup:"
        '
        'txtPastaBackup
        '
        Me.txtPastaBackup.Location = New System.Drawing.Point(150, 147)
        Me.txtPastaBackup.Name = "txtPastaBackup"
        Me.txtPastaBackup.Properties.MaxLength = 100
        Me.txtPastaBackup.Size = New System.Drawing.Size(400, 20)
        Me.txtPastaBackup.TabIndex = 56
        '
        'btnLogo
        '
        Me.btnLogo.Location = New System.Drawing.Point(8, 266)
        Me.btnLogo.Name = "btnLogo"
        Me.btnLogo.Size = New System.Drawing.Size(90, 23)
        Me.btnLogo.TabIndex = 57
        Me.btnLogo.Text = "Logotipo"
        '
        'btnSalvar
        '
        Me.btnSalvar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSalvar.Location = New System.Drawing.Point(410, 266)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(80, 23)
        Me.btnSalvar.TabIndex = 58
        Me.btnSalvar.Text = "Salvar"
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.Location = New System.Drawing.Point(500, 266)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(80, 23)
        Me.btnFechar.TabIndex = 59
        Me.btnFechar.Text = "Fechar"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnNovo, Me.GridControl1})
        Me.GroupControl1.Location = New System.Drawing.Point(8, 300)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(573, 243)
        Me.GroupControl1.TabIndex = 60
        Me.GroupControl1.Text = "Emitentes"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(8, 24)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(557, 180)
        Me.GridControl1.TabIndex = 61
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo, Me.colRazao, Me.colCNPJ, Me.colPadrao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colCodigo
        '
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 0
        Me.colCodigo.Width = 60
        '
        'colRazao
        '
        Me.colRazao.Caption = "Razão social"
        Me.colRazao.FieldName = "Razao"
        Me.colRazao.Name = "colRazao"
        Me.colRazao.Visible = True
        Me.colRazao.VisibleIndex = 1
        Me.colRazao.Width = 250
        '
        'colCNPJ
        '
        Me.colCNPJ.Caption = "CNPJ"
        Me.colCNPJ.FieldName = "CNPJ"
        Me.colCNPJ.Name = "colCNPJ"
        Me.colCNPJ.Visible = True
        Me.colCNPJ.VisibleIndex = 2
        Me.colCNPJ.Width = 140
        '
        'colPadrao
        '
        Me.colPadrao.Caption = "Padrão"
        Me.colPadrao.FieldName = "Padrao"
        Me.colPadrao.Name = "colPadrao"
        Me.colPadrao.Visible = True
        Me.colPadrao.VisibleIndex = 3
        Me.colPadrao.Width = 60
        '
        'btnNovo
        '
        Me.btnNovo.Location = New System.Drawing.Point(8, 212)
        Me.btnNovo.Name = "btnNovo"
        Me.btnNovo.Size = New System.Drawing.Size(110, 23)
        Me.btnNovo.TabIndex = 67
        Me.btnNovo.Text = "Novo emitente"
        '
        'frmConfigNfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnFechar
        Me.ClientSize = New System.Drawing.Size(589, 551)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.btnLogo)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConfigNfe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuração do Emitente"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFantasia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCRT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPadrao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndereco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodMun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoAmb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVersaoXml.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNatOp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerialName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServidor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPastaRemessas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPastaBackup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabIdentificacao.ResumeLayout(False)
        Me.tabEndereco.ResumeLayout(False)
        Me.tabNfe.ResumeLayout(False)
        Me.tabEmail.ResumeLayout(False)
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabIdentificacao As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblRazao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRazao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFantasia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFantasia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCNPJ As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTelefone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTelefone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCRT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCRT As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkPadrao As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tabEndereco As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblEndereco As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEndereco As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNumero As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBairro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBairro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCidade As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCidade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCodMun As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodMun As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCep As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCep As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboUF As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblPais As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPais As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCodPais As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodPais As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tabNfe As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTipoAmb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTipoAmb As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblVersaoXml As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboVersaoXml As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblNatOp As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNatOp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSerialName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerialName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tabEmail As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents chkEmail As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblServidor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtServidor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSenha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenha As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPastaRemessas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPastaRemessas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPastaBackup As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPastaBackup As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnLogo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRazao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCNPJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPadrao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNovo As DevExpress.XtraEditors.SimpleButton
End Class
