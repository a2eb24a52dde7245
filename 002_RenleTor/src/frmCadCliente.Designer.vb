<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadCliente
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
        Me.lblPesquisa = New DevExpress.XtraEditors.LabelControl()
        Me.txtPesquisa = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCPF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCidade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelefone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grpDados = New DevExpress.XtraEditors.GroupControl()
        Me.rdgDocumento = New DevExpress.XtraEditors.RadioGroup()
        Me.lblNome = New DevExpress.XtraEditors.LabelControl()
        Me.lblCPF = New DevExpress.XtraEditors.LabelControl()
        Me.lblIE = New DevExpress.XtraEditors.LabelControl()
        Me.lblCep = New DevExpress.XtraEditors.LabelControl()
        Me.lblEndereco = New DevExpress.XtraEditors.LabelControl()
        Me.lblNumero = New DevExpress.XtraEditors.LabelControl()
        Me.lblComplemento = New DevExpress.XtraEditors.LabelControl()
        Me.lblBairro = New DevExpress.XtraEditors.LabelControl()
        Me.lblUF = New DevExpress.XtraEditors.LabelControl()
        Me.lblCidade = New DevExpress.XtraEditors.LabelControl()
        Me.lblCodMunicipio = New DevExpress.XtraEditors.LabelControl()
        Me.lblCodPais = New DevExpress.XtraEditors.LabelControl()
        Me.lblPais = New DevExpress.XtraEditors.LabelControl()
        Me.lblTelefone = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.txtNome = New DevExpress.XtraEditors.TextEdit()
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit()
        Me.txtIE = New DevExpress.XtraEditors.TextEdit()
        Me.txtCep = New DevExpress.XtraEditors.TextEdit()
        Me.txtEndereco = New DevExpress.XtraEditors.TextEdit()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.txtComplemento = New DevExpress.XtraEditors.TextEdit()
        Me.txtBairro = New DevExpress.XtraEditors.TextEdit()
        Me.cboUF = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboCidade = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtCodMunicipio = New DevExpress.XtraEditors.TextEdit()
        Me.txtCodPais = New DevExpress.XtraEditors.TextEdit()
        Me.txtNomePais = New DevExpress.XtraEditors.TextEdit()
        Me.txtTelefone = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.btnNovo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAlterar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExcluir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelecionar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtPesquisa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgDocumento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndereco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodMunicipio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomePais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDados.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPesquisa
        '
        Me.lblPesquisa.Location = New System.Drawing.Point(12, 15)
        Me.lblPesquisa.Name = "lblPesquisa"
        Me.lblPesquisa.TabIndex = 0
        Me.lblPesquisa.Text = "Pesquisar"
        '
        'txtPesquisa
        '
        Me.txtPesquisa.Location = New System.Drawing.Point(80, 12)
        Me.txtPesquisa.Name = "txtPesquisa"
        Me.txtPesquisa.Size = New System.Drawing.Size(420, 20)
        Me.txtPesquisa.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(12, 40)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(756, 200)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo, Me.colNome, Me.colCPF, Me.colCidade, Me.colEstado, Me.colTelefone})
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
        'colNome
        '
        Me.colNome.Caption = "Nome"
        Me.colNome.FieldName = "Nome"
        Me.colNome.Name = "colNome"
        Me.colNome.Visible = True
        Me.colNome.VisibleIndex = 1
        Me.colNome.Width = 260
        '
        'colCPF
        '
        Me.colCPF.Caption = "CPF/CNPJ"
        Me.colCPF.FieldName = "CPF"
        Me.colCPF.Name = "colCPF"
        Me.colCPF.Visible = True
        Me.colCPF.VisibleIndex = 2
        Me.colCPF.Width = 130
        '
        'colCidade
        '
        Me.colCidade.Caption = "Cidade"
        Me.colCidade.FieldName = "Cidade"
        Me.colCidade.Name = "colCidade"
        Me.colCidade.Visible = True
        Me.colCidade.VisibleIndex = 3
        Me.colCidade.Width = 140
        '
        'colEstado
        '
        Me.colEstado.Caption = "UF"
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.Visible = True
        Me.colEstado.VisibleIndex = 4
        Me.colEstado.Width = 40
        '
        'colTelefone
        '
        Me.colTelefone.Caption = "Telefone"
        Me.colTelefone.FieldName = "Telefone"
        Me.colTelefone.Name = "colTelefone"
        Me.colTelefone.Visible = True
        Me.colTelefone.VisibleIndex = 5
        Me.colTelefone.Width = 110
        '
        'grpDados
        '
        Me.grpDados.Controls.AddRange(New System.Windows.Forms.Control() {Me.rdgDocumento, Me.lblNome, Me.txtNome, Me.lblCPF, Me.txtCPF, Me.lblIE, Me.txtIE, Me.lblCep, Me.txtCep, Me.lblEndereco, Me.txtEndereco, Me.lblNumero, Me.txtNumero, Me.lblComplemento, Me.txtComplemento, Me.lblBairro, Me.txtBairro, Me.lblUF, Me.cboUF, Me.lblCidade, Me.cboCidade, Me.lblCodMunicipio, Me.txtCodMunicipio, Me.lblCodPais, Me.txtCodPais, Me.lblPais, Me.txtNomePais, Me.lblTelefone, Me.txtTelefone, Me.lblEmail, Me.txtEmail})
        Me.grpDados.Location = New System.Drawing.Point(12, 250)
        Me.grpDados.Name = "grpDados"
        Me.grpDados.Size = New System.Drawing.Size(756, 235)
        Me.grpDados.TabIndex = 3
        Me.grpDados.Text = "Dados do cliente"
        '
        'rdgDocumento
        '
        Me.rdgDocumento.Location = New System.Drawing.Point(500, 27)
        Me.rdgDocumento.Name = "rdgDocumento"
        Me.rdgDocumento.Properties.Columns = 2
        Me.rdgDocumento.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Cpf", "CPF"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Cnpj", "CNPJ")})
        Me.rdgDocumento.Size = New System.Drawing.Size(140, 26)
        Me.rdgDocumento.TabIndex = 4
        '
        'lblNome
        '
        Me.lblNome.Location = New System.Drawing.Point(10, 33)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.TabIndex = 5
        Me.lblNome.Text = "Nome"
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(90, 30)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Properties.MaxLength = 150
        Me.txtNome.Size = New System.Drawing.Size(400, 20)
        Me.txtNome.TabIndex = 6
        Me.txtNome.Tag = "Nome"
        '
        'lblCPF
        '
        Me.lblCPF.Location = New System.Drawing.Point(10, 61)
        Me.lblCPF.Name = "lblCPF"
        Me.lblCPF.TabIndex = 7
        Me.lblCPF.Text = "CPF/CNPJ"
        '
        'txtCPF
        '
        Me.txtCPF.Location = New System.Drawing.Point(90, 58)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Properties.MaxLength = 18
        Me.txtCPF.Size = New System.Drawing.Size(150, 20)
        Me.txtCPF.TabIndex = 8
        Me.txtCPF.Tag = "CPF/CNPJ"
        '
        'lblIE
        '
        Me.lblIE.Location = New System.Drawing.Point(260, 61)
        Me.lblIE.Name = "lblIE"
        Me.lblIE.TabIndex = 9
        Me.lblIE.Text = "RG/IE"
        '
        'txtIE
        '
        Me.txtIE.Location = New System.Drawing.Point(320, 58)
        Me.txtIE.Name = "txtIE"
        Me.txtIE.Properties.MaxLength = 15
        Me.txtIE.Size = New System.Drawing.Size(170, 20)
        Me.txtIE.TabIndex = 10
        Me.txtIE.Tag = "RG/IE"
        '
        'lblCep
        '
        Me.lblCep.Location = New System.Drawing.Point(10, 89)
        Me.lblCep.Name = "lblCep"
        Me.lblCep.TabIndex = 11
        Me.lblCep.Text = "CEP"
        '
        'txtCep
        '
        Me.txtCep.Location = New System.Drawing.Point(90, 86)
        Me.txtCep.Name = "txtCep"
        Me.txtCep.Properties.MaxLength = 10
        Me.txtCep.Size = New System.Drawing.Size(100, 20)
        Me.txtCep.TabIndex = 12
        Me.txtCep.Tag = "CEP"
        '
        'lblEndereco
        '
        Me.lblEndereco.Location = New System.Drawing.Point(200, 89)
        Me.lblEndereco.Name = "lblEndereco"
        Me.lblEndereco.TabIndex = 13
        Me.lblEndereco.Text = "Endereço"
        '
        'txtEndereco
        '
        Me.txtEndereco.Location = New System.Drawing.Point(260, 86)
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Properties.MaxLength = 150
        Me.txtEndereco.Size = New System.Drawing.Size(330, 20)
        Me.txtEndereco.TabIndex = 14
        Me.txtEndereco.Tag = "Endereço"
        '
        'lblNumero
        '
        Me.lblNumero.Location = New System.Drawing.Point(600, 89)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.TabIndex = 15
        Me.lblNumero.Text = "Número"
        '
        'txtNumero
        '
        Me.txtNumero.Location = New System.Drawing.Point(650, 86)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.MaxLength = 10
        Me.txtNumero.Size = New System.Drawing.Size(90, 20)
        Me.txtNumero.TabIndex = 16
        Me.txtNumero.Tag = "Número"
        '
        'lblComplemento
        '
        Me.lblComplemento.Location = New System.Drawing.Point(10, 117)
        Me.lblComplemento.Name = "lblComplemento"
        Me.lblComplemento.TabIndex = 17
        Me.lblComplemento.Text = "Complemento"
        '
        'txtComplemento
        '
        Me.txtComplemento.Location = New System.Drawing.Point(90, 114)
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Properties.MaxLength = 75
        Me.txtComplemento.Size = New System.Drawing.Size(230, 20)
        Me.txtComplemento.TabIndex = 18
        Me.txtComplemento.Tag = "Complemento"
        '
        'lblBairro
        '
        Me.lblBairro.Location = New System.Drawing.Point(330, 117)
        Me.lblBairro.Name = "lblBairro"
        Me.lblBairro.TabIndex = 19
        Me.lblBairro.Text = "Bairro"
        '
        'txtBairro
        '
        Me.txtBairro.Location = New System.Drawing.Point(380, 114)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Properties.MaxLength = 100
        Me.txtBairro.Size = New System.Drawing.Size(360, 20)
        Me.txtBairro.TabIndex = 20
        Me.txtBairro.Tag = "Bairro"
        '
        'lblUF
        '
        Me.lblUF.Location = New System.Drawing.Point(10, 145)
        Me.lblUF.Name = "lblUF"
        Me.lblUF.TabIndex = 21
        Me.lblUF.Text = "UF"
        '
        'cboUF
        '
        Me.cboUF.Location = New System.Drawing.Point(90, 142)
        Me.cboUF.Name = "cboUF"
        Me.cboUF.Properties.MaxLength = 2
        Me.cboUF.Properties.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO", "EX"})
        Me.cboUF.Size = New System.Drawing.Size(60, 20)
        Me.cboUF.TabIndex = 22
        Me.cboUF.Tag = "UF"
        '
        'lblCidade
        '
        Me.lblCidade.Location = New System.Drawing.Point(160, 145)
        Me.lblCidade.Name = "lblCidade"
        Me.lblCidade.TabIndex = 23
        Me.lblCidade.Text = "Cidade"
        '
        'cboCidade
        '
        Me.cboCidade.Location = New System.Drawing.Point(210, 142)
        Me.cboCidade.Name = "cboCidade"
        Me.cboCidade.Properties.MaxLength = 80
        Me.cboCidade.Size = New System.Drawing.Size(280, 20)
        Me.cboCidade.TabIndex = 24
        Me.cboCidade.Tag = "Cidade"
        '
        'lblCodMunicipio
        '
        Me.lblCodMunicipio.Location = New System.Drawing.Point(500, 145)
        Me.lblCodMunicipio.Name = "lblCodMunicipio"
        Me.lblCodMunicipio.TabIndex = 25
        Me.lblCodMunicipio.Text = "Cód. Município"
        '
        'txtCodMunicipio
        '
        Me.txtCodMunicipio.Location = New System.Drawing.Point(590, 142)
        Me.txtCodMunicipio.Name = "txtCodMunicipio"
        Me.txtCodMunicipio.Properties.MaxLength = 7
        Me.txtCodMunicipio.Size = New System.Drawing.Size(150, 20)
        Me.txtCodMunicipio.TabIndex = 26
        Me.txtCodMunicipio.Tag = "Cód. Município"
        '
        'lblCodPais
        '
        Me.lblCodPais.Location = New System.Drawing.Point(10, 173)
        Me.lblCodPais.Name = "lblCodPais"
        Me.lblCodPais.TabIndex = 27
        Me.lblCodPais.Text = "Cód. País"
        '
        'txtCodPais
        '
        Me.txtCodPais.Location = New System.Drawing.Point(90, 170)
        Me.txtCodPais.Name = "txtCodPais"
        Me.txtCodPais.Properties.MaxLength = 4
        Me.txtCodPais.Size = New System.Drawing.Size(60, 20)
        Me.txtCodPais.TabIndex = 28
        Me.txtCodPais.Tag = "Cód. País"
        '
        'lblPais
        '
        Me.lblPais.Location = New System.Drawing.Point(160, 173)
        Me.lblPais.Name = "lblPais"
        Me.lblPais.TabIndex = 29
        Me.lblPais.Text = "País"
        '
        'txtNomePais
        '
        Me.txtNomePais.Location = New System.Drawing.Point(210, 170)
        Me.txtNomePais.Name = "txtNomePais"
        Me.txtNomePais.Properties.MaxLength = 60
        Me.txtNomePais.Size = New System.Drawing.Size(280, 20)
        Me.txtNomePais.TabIndex = 30
        Me.txtNomePais.Tag = "País"
        '
        'lblTelefone
        '
        Me.lblTelefone.Location = New System.Drawing.Point(10, 201)
        Me.lblTelefone.Name = "lblTelefone"
        Me.lblTelefone.TabIndex = 31
        Me.lblTelefone.Text = "Telefone"
        '
        'txtTelefone
        '
        Me.txtTelefone.Location = New System.Drawing.Point(90, 198)
        Me.txtTelefone.Name = "txtTelefone"
        Me.txtTelefone.Properties.MaxLength = 18
        Me.txtTelefone.Size = New System.Drawing.Size(150, 20)
        Me.txtTelefone.TabIndex = 32
        Me.txtTelefone.Tag = "Telefone"
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(260, 201)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.TabIndex = 33
        Me.lblEmail.Text = "E-mail"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(320, 198)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.MaxLength = 50
        Me.txtEmail.Size = New System.Drawing.Size(420, 20)
        Me.txtEmail.TabIndex = 34
        Me.txtEmail.Tag = "E-mail"
        '
        'btnNovo
        '
        Me.btnNovo.Location = New System.Drawing.Point(12, 495)
        Me.btnNovo.Name = "btnNovo"
        Me.btnNovo.Size = New System.Drawing.Size(80, 28)
        Me.btnNovo.TabIndex = 35
        Me.btnNovo.Text = "Novo"
        '
        'btnAlterar
        '
        Me.btnAlterar.Location = New System.Drawing.Point(98, 495)
        Me.btnAlterar.Name = "btnAlterar"
        Me.btnAlterar.Size = New System.Drawing.Size(80, 28)
        Me.btnAlterar.TabIndex = 36
        Me.btnAlterar.Text = "Alterar"
        '
        'btnSalvar
        '
        Me.btnSalvar.Location = New System.Drawing.Point(184, 495)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(80, 28)
        Me.btnSalvar.TabIndex = 37
        Me.btnSalvar.Text = "Salvar"
        '
        'btnExcluir
        '
        Me.btnExcluir.Location = New System.Drawing.Point(270, 495)
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.Size = New System.Drawing.Size(80, 28)
        Me.btnExcluir.TabIndex = 38
        Me.btnExcluir.Text = "Excluir"
        '
        'btnSelecionar
        '
        Me.btnSelecionar.Location = New System.Drawing.Point(600, 495)
        Me.btnSelecionar.Name = "btnSelecionar"
        Me.btnSelecionar.Size = New System.Drawing.Size(80, 28)
        Me.btnSelecionar.TabIndex = 39
        Me.btnSelecionar.Text = "Selecionar"
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(688, 495)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(80, 28)
        Me.btnFechar.TabIndex = 40
        Me.btnFechar.Text = "Fechar"
        '
        'frmCadCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 535)
        Me.Controls.Add(Me.lblPesquisa)
        Me.Controls.Add(Me.txtPesquisa)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.grpDados)
        Me.Controls.Add(Me.btnNovo)
        Me.Controls.Add(Me.btnAlterar)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.btnExcluir)
        Me.Controls.Add(Me.btnSelecionar)
        Me.Controls.Add(Me.btnFechar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadCliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Clientes"
        CType(Me.txtPesquisa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndereco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodMunicipio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomePais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDados.ResumeLayout(False)
        Me.grpDados.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPesquisa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPesquisa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCPF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCidade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTelefone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grpDados As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rdgDocumento As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblNome As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCPF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblIE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCep As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEndereco As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNumero As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblComplemento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBairro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCidade As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCodMunicipio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCodPais As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPais As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTelefone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCep As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEndereco As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtComplemento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBairro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboUF As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboCidade As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtCodMunicipio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCodPais As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNomePais As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTelefone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnNovo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelecionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
End Class
