''' <summary>
''' Issuer settings: the ConfigNfe rows the NF-e screen reads (identification, address, series,
''' environment, CRT, certificate serial, XML version), the e-mail account of table Email, the
''' shipment and backup folders and the default issuer. The list of issuers (GroupControl1) is the
''' subscriber's part: MDI hides it and shrinks the window for a non-subscriber in Access mode, who
''' always issues as issuer 1.
''' </summary>
Public Class frmConfigNfe

    Public bolMensalista As Boolean = False

    ' Codigo of the issuer being edited; 0 while a new one is being typed.
    Private intCodigo As Integer
    ' The issuer shown before "Novo emitente"; the new row takes its NF-e settings.
    Private intModelo As Integer
    ' Codigo of the Email row; 0 when the table has none.
    Private intEmail As Integer
    Private bolCarregando As Boolean

    Private Sub frmConfigNfe_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Shown as the default instance, so everything is read again at each opening.
        If Not Visible Then Exit Sub
        XtraTabControl1.SelectedTabPage = tabIdentificacao
        CarregarEmail()
        txtPastaRemessas.Text = PastaRemessas
        CarregarLista()

        Dim intInicial As Integer = 0
        If NanoBanco = "1" And Not bolMensalista Then
            intInicial = 1
        ElseIf Val(CodEmitente) > 0 Then
            intInicial = CInt(Val(CodEmitente))
        End If
        For i As Integer = 0 To GridView1.RowCount - 1
            If intInicial = 0 And GridView1.GetRowCellValue(i, colPadrao).ToString = "True" Then intInicial = CInt(GridView1.GetRowCellValue(i, colCodigo))
        Next
        If intInicial = 0 And GridView1.RowCount > 0 Then intInicial = CInt(GridView1.GetRowCellValue(0, colCodigo))
        Carregar(intInicial)
    End Sub

    Private Sub CarregarLista()
        bolCarregando = True
        GridControl1.DataSource = clsSqlParametros.CarregarTabela("SELECT Codigo, Razao, CNPJ, Padrao FROM ConfigNfe order by Codigo").DefaultView
        bolCarregando = False
    End Sub

    Private Sub CarregarEmail()
        intEmail = 0
        txtServidor.ResetText()
        txtEmail.ResetText()
        txtSenha.ResetText()
        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT Codigo, Servidor, Email, Senha FROM Email order by Codigo")
        If dt.Rows.Count > 0 Then
            intEmail = CInt(dt.Rows(0)("Codigo"))
            txtServidor.Text = dt.Rows(0)("Servidor").ToString
            txtEmail.Text = dt.Rows(0)("Email").ToString
            txtSenha.Text = dt.Rows(0)("Senha").ToString
        End If
    End Sub

    ''' <summary>Shows issuer parCodigo; with no such row the fields stay as they are.</summary>
    Private Sub Carregar(ByVal parCodigo As Integer)
        Dim dt As DataTable = clsSqlParametros.CarregarTabela("SELECT Codigo, Razao, Fantasia, CNPJ, IE, Telefone, CRT, Endereco, Numero, Bairro, Cidade, CodMun, Cep, UF, Pais, CodPais, " &
                                                              "Serie, TipoAmb, VersaoXml, NatOp, SerialName, Email, PastaBackup, Padrao FROM ConfigNfe where Codigo = @p0", parCodigo)
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = dt.Rows(0)
        intCodigo = CInt(r("Codigo"))
        txtRazao.Text = r("Razao").ToString
        txtFantasia.Text = r("Fantasia").ToString
        txtCNPJ.Text = r("CNPJ").ToString
        txtIE.Text = r("IE").ToString
        txtTelefone.Text = r("Telefone").ToString
        SelecionarCodigo(cboCRT, r("CRT").ToString)
        chkPadrao.Checked = r("Padrao").ToString = "True"
        txtEndereco.Text = r("Endereco").ToString
        txtNumero.Text = r("Numero").ToString
        txtBairro.Text = r("Bairro").ToString
        txtCidade.Text = r("Cidade").ToString
        txtCodMun.Text = r("CodMun").ToString
        txtCep.Text = r("Cep").ToString
        SelecionarCodigo(cboUF, r("UF").ToString)
        txtPais.Text = r("Pais").ToString
        txtCodPais.Text = r("CodPais").ToString
        txtSerie.Text = r("Serie").ToString
        SelecionarCodigo(cboTipoAmb, r("TipoAmb").ToString)
        SelecionarCodigo(cboVersaoXml, r("VersaoXml").ToString)
        txtNatOp.Text = r("NatOp").ToString
        txtSerialName.Text = r("SerialName").ToString
        chkEmail.Checked = r("Email").ToString = "True"
        txtPastaBackup.Text = r("PastaBackup").ToString

        ' The list follows the issuer shown.
        bolCarregando = True
        For i As Integer = 0 To GridView1.RowCount - 1
            If CInt(GridView1.GetRowCellValue(i, colCodigo)) = intCodigo Then GridView1.FocusedRowHandle = i
        Next
        bolCarregando = False
    End Sub

    ''' <summary>Selects the item whose code (the text before " - ") is parCodigo; none when no item has it.</summary>
    Private Shared Sub SelecionarCodigo(ByVal parCombo As DevExpress.XtraEditors.ComboBoxEdit, ByVal parCodigo As String)
        parCombo.SelectedIndex = -1
        For i As Integer = 0 To parCombo.Properties.Items.Count - 1
            If parCombo.Properties.Items(i).ToString.Split(" "c)(0) = parCodigo.Trim Then parCombo.SelectedIndex = i
        Next
    End Sub

    Private Shared Function Codigo(ByVal parCombo As DevExpress.XtraEditors.ComboBoxEdit) As String
        Return parCombo.Text.Split(" "c)(0)
    End Function

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If bolCarregando Or e.FocusedRowHandle < 0 Then Exit Sub
        Carregar(CInt(GridView1.GetRowCellValue(e.FocusedRowHandle, colCodigo)))
    End Sub

    Private Sub btnNovo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovo.Click
        ' Identification and address are cleared; the NF-e settings shown stay as the new issuer's.
        intModelo = intCodigo
        intCodigo = 0
        For Each c As DevExpress.XtraEditors.TextEdit In New DevExpress.XtraEditors.TextEdit() {txtRazao, txtFantasia, txtCNPJ, txtIE, txtTelefone, txtEndereco, txtNumero, txtBairro, txtCidade, txtCodMun, txtCep, txtSerialName}
            c.ResetText()
        Next
        chkPadrao.Checked = False
        XtraTabControl1.SelectedTabPage = tabIdentificacao
        txtRazao.Focus()
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        For Each c As Object In New Object() {txtRazao, txtCNPJ, txtIE, cboCRT, cboUF, txtSerie, cboTipoAmb, cboVersaoXml, txtPastaRemessas}
            If Not Validar(c) Then Exit Sub
        Next
        If txtCodMun.Text.Trim = "" Then txtCodMun.Text = CodigoMunicipio(txtCidade.Text.Trim, cboUF.Text)

        If intCodigo = 0 Then
            ' A new issuer starts as a copy of the NF-e settings of the one shown before (numbering,
            ' CC-e texts, indicators), then takes the fields typed here.
            If intModelo = 0 Then Exit Sub
            If Not clsSqlParametros.Executar("INSERT INTO ConfigNfe (Pais, CodPais, CRT, NatOp, [Mod], Serie, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, VersaoCce, TZDCce, " &
                                             "TipoEventoCce, DescEventoCce, CondUsoCce, TipoAmbCce, Email, VersaoXml, IndFinal, IndPres, IdDest, Mensalista, Padrao, CodConfig) " &
                                             "SELECT Pais, CodPais, CRT, NatOp, [Mod], Serie, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, VersaoCce, TZDCce, " &
                                             "TipoEventoCce, DescEventoCce, CondUsoCce, TipoAmbCce, Email, VersaoXml, IndFinal, IndPres, IdDest, Mensalista, @p0, @p1 FROM ConfigNfe where Codigo = @p2", False, CodConfig, intModelo) Then Exit Sub
            intCodigo = CInt(clsSqlParametros.CarregarTabela("SELECT MAX(Codigo) AS Codigo FROM ConfigNfe").Rows(0)("Codigo"))
        End If

        If Not clsSqlParametros.Executar("UPDATE ConfigNfe SET Razao = @p0, Fantasia = @p1, CNPJ = @p2, IE = @p3, Telefone = @p4, CRT = @p5, Endereco = @p6, Numero = @p7, Bairro = @p8, " &
                                         "Cidade = @p9, CodMun = @p10, Cep = @p11, UF = @p12, CodUF = @p13, Pais = @p14, CodPais = @p15, Serie = @p16, TipoAmb = @p17, VersaoXml = @p18, " &
                                         "NatOp = @p19, SerialName = @p20, Email = @p21, PastaBackup = @p22 where Codigo = @p23",
                                         txtRazao.Text.Trim, txtFantasia.Text.Trim, txtCNPJ.Text.Trim, txtIE.Text.Trim, txtTelefone.Text.Trim, Codigo(cboCRT), txtEndereco.Text.Trim, txtNumero.Text.Trim, txtBairro.Text.Trim,
                                         txtCidade.Text.Trim, txtCodMun.Text.Trim, txtCep.Text.Trim, cboUF.Text, SelecionarCodigoUF(cboUF.Text), txtPais.Text.Trim, txtCodPais.Text.Trim, txtSerie.Text.Trim, Codigo(cboTipoAmb), cboVersaoXml.Text,
                                         txtNatOp.Text.Trim, txtSerialName.Text.Trim, chkEmail.Checked, txtPastaBackup.Text.Trim, intCodigo) Then Exit Sub

        ' One default issuer: the others are cleared first, as the NF-e screen does; in SQL Server
        ' mode the store's Config row points at it too.
        If chkPadrao.Checked Then
            clsSqlParametros.Executar("UPDATE ConfigNfe SET Padrao = @p0", False)
            If NanoBanco = "0" Then clsSqlParametros.Executar("UPDATE Config SET EmitentePadrao = @p0 where Codigo = @p1", CStr(intCodigo), CodConfig)
        End If
        clsSqlParametros.Executar("UPDATE ConfigNfe SET Padrao = @p0 where Codigo = @p1", chkPadrao.Checked, intCodigo)

        If intEmail > 0 Then
            clsSqlParametros.Executar("UPDATE Email SET Servidor = @p0, Email = @p1, Senha = @p2 where Codigo = @p3", txtServidor.Text.Trim, txtEmail.Text.Trim, txtSenha.Text, intEmail)
        ElseIf txtServidor.Text.Trim <> "" Or txtEmail.Text.Trim <> "" Then
            clsSqlParametros.Executar("INSERT INTO Email (Servidor, Email, Senha) VALUES (@p0, @p1, @p2)", txtServidor.Text.Trim, txtEmail.Text.Trim, txtSenha.Text)
        End If

        ' The shipment folder (the others are derived from it) lives in Config in SQL Server mode and
        ' in PastaRemessas.txt beside the program in Access mode; MDI reads it again on closing.
        If txtPastaRemessas.Text.Trim <> PastaRemessas Then
            If NanoBanco = "0" Then
                clsSqlParametros.Executar("UPDATE Config SET CaminhoPastaNotaNfe = @p0 where Codigo = @p1", txtPastaRemessas.Text.Trim, CodConfig)
            Else
                ExcreveArquivo(My.Application.Info.DirectoryPath & "\PastaRemessas.txt", txtPastaRemessas.Text.Trim)
            End If
            PastaRemessas = txtPastaRemessas.Text.Trim
        End If

        MsgBox("Configurações do emitente salvas com sucesso!", MsgBoxStyle.Information)
        CarregarEmail()
        CarregarLista()
        Carregar(intCodigo)
    End Sub

    Private Sub btnLogo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLogo.Click
        Using frm As New frmLogo
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Close()
    End Sub

End Class
