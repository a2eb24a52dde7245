' Implements the ribbon handlers of the main MDI window: skin selection saved per user, the
' NFe-named screens, report and registration forms, and a background licence check. Toggle buttons
' go through ChecarBotao, which releases every toggle, closes the docked child forms and opens the
' one that matches the pressed button. LimparTela undoes the same state and shows pnlPrincipal
' again. Throughout, NanoBanco chooses between the plain helpers, for "0", and their Access-named
' counterparts. IniciaThreadControle runs Verificar on its own thread; it reads the customer row
' online and updates bolDigitaCNPJ, the Mensalista setting and the strAviso text.
Imports BarcodeLib
Imports System.Threading
Imports System.Security.Cryptography
Imports DevExpress.XtraBars.Ribbon.Gallery
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class MDI
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Skins"
    ''' <summary>
    ''' Builds the drop-down from the in-ribbon gallery each time it opens, then adjusts only the
    ''' popup copy, so the ribbon gallery itself keeps its own settings.
    ''' </summary>
    Private Sub RibbonGalleryBarItem2_Gallery_InitDropDownGallery(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.InplaceGalleryEventArgs) Handles rgbiSkins.InitDropDownGallery
        e.PopupGallery.CreateFrom(rgbiSkins.Gallery)
        e.PopupGallery.AllowFilter = False
        ' Specify whether to show item captions
        e.PopupGallery.ShowItemText = True
        ' Specify whether to show group captions
        e.PopupGallery.ShowGroupCaption = True
        ' Disable item glyph hover effects
        e.PopupGallery.AllowHoverImages = False

        ' Assign hover images to all gallery items
        For Each group As GalleryItemGroup In e.PopupGallery.Groups
            ' With hover effects turned off, each item's normal image is replaced by its hover
            ' image so the popup still shows the larger picture.
            For Each item As GalleryItem In group.Items
                item.Image = item.HoverImage
            Next item
        Next group

        ' Specify the gallery alignment options
        e.PopupGallery.ColumnCount = 2
        ' Two columns of 70x36 thumbnails. These apply only to the popup, not to the ribbon strip.
        e.PopupGallery.ImageSize = New System.Drawing.Size(70, 36)

    End Sub

    ''' <summary>
    ''' Applies the clicked skin at once, then stores its caption in the Usuario row that matches
    ''' the current Login and Senha, so the same skin can be restored for that user.
    ''' </summary>
    Private Sub RibbonGalleryBarItem2_Gallery_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles rgbiSkins.ItemClick

        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(e.Item.Caption)
        If NanoBanco = "0" Then
            ' Single quotes are doubled in every value because the statement is built as a literal
            ' string. A caption such as O'Skin becomes O''Skin inside the SQL.
            clsFuncoes.Atualizar("Update Usuario set Skin ='" + e.Item.Caption.Replace("'", "''") + "' WHERE Login ='" + Login.Replace("'", "''") + "' and Senha ='" + Senha.Replace("'", "''") + "'")
        Else
            clsFuncoes.AtualizarAccess("Update Usuario set Skin ='" + e.Item.Caption.Replace("'", "''") + "' WHERE Login ='" + Login.Replace("'", "''") + "' and Senha ='" + Senha.Replace("'", "''") + "'")
        End If


    End Sub

    Private Sub BarButtonItem20_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem20.ItemClick
        Me.Close()
    End Sub

    Private Sub BtnSenha_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        frmSenha.ShowDialog()
    End Sub

    Private Sub btnUsu_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        frmUsuarios.Show()
    End Sub

#End Region

#Region "Menu"
    ''' <summary>
    ''' Opens the query tool for the active database mode: the SqlServer-named form when NanoBanco
    ''' is "0", otherwise the other form. btnExecutaQuery below does the same.
    ''' </summary>
    Private Sub btnQuery_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnQuery.ItemClick
        If NanoBanco = "0" Then
            frmPesquisaSqlServer.Show()
        Else
            frmPesquisaSql.Show()
        End If
    End Sub

#End Region

#Region "TelaPrincipal"

    ''' <summary>
    ''' Only when NanoBanco is "1" does this read Mensalista from the first ConfigNfe row and size
    ''' the dialog. Mensalista True keeps GroupControl1 visible at 605x590; False or no row hides it
    ''' and shrinks the dialog to 615x340. In any other mode the dialog opens with its designer
    ''' layout.
    ''' </summary>
    Private Sub ConfigNfe()
        If NanoBanco = "1" Then
            frmConfigNfe.GroupControl1.Visible = True
            frmConfigNfe.Size = New System.Drawing.Size(605, 590)
            Dim dtConfigNfe As DataTable
            dtConfigNfe = clsFuncoes.CarregarDataTable("SELECT Mensalista FROM ConfigNfe")
            If dtConfigNfe.Rows.Count > 0 Then
                ' The column text is assigned to a Boolean field, so "True"/"False" convert
                ' implicitly; any other text would throw here.
                frmConfigNfe.bolMensalista = dtConfigNfe.Rows(0).Item("Mensalista").ToString
            Else
                frmConfigNfe.bolMensalista = False
            End If
            If frmConfigNfe.bolMensalista = False Then
                frmConfigNfe.GroupControl1.Visible = False
                frmConfigNfe.Size = New System.Drawing.Size(615, 340)
            End If

        End If
        ' Passing parCheck False releases all toggles and closes the docked screens without
        ' opening one. pnlPrincipal is then shown again, because ChecarBotao hides it.
        ChecarBotao(btnConfigNfe, False, False)
        pnlPrincipal.Visible = True
        frmConfigNfe.ShowDialog()
        ' Runs only after the modal dialog closes, so changes saved there are reloaded into the
        ' main form.
        CarregaConfiguracoes()
    End Sub
    Private Sub btnConfigNfe_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConfigNfe.ItemClick
        ConfigNfe()
    End Sub
    Private Sub btnRelTotalNFE_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRelTotalNFE.ItemClick
        frmConNfeTotal.Show()
    End Sub

    Private Sub btnRelItensNFE_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRelItensNFE.ItemClick
        frmConNfeItens.Show()
    End Sub

    Private Sub btnConCce_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConCce.ItemClick
        ' frmConCce serves two reports, and the Tag picks which one: "CCe" here, "Cancelamento" in
        ' btnRelCancelamento.
        frmConCce.Tag = "CCe"
        frmConCce.Show()
    End Sub

    Private Sub btnInut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInut.ItemClick
        ' Down already holds the new state when the click is handled: pressed opens the screen,
        ' released clears everything through LimparTela.
        If btnInut.Down Then ChecarBotao(btnInut, True, False) Else LimparTela()
    End Sub

    Private Sub btnRelInut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        frmConInut.Show()
    End Sub

    Private Sub btnDanfe_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDanfe.ItemClick
        ChecarBotao(btnDanfe, False, False)
        pnlPrincipal.Visible = True
        ' FileName is reset first so that an empty name after ShowDialog means the user cancelled.
        ofdArquivo.FileName = ""
        ofdArquivo.Filter = "|*xml"
        ofdArquivo.ShowDialog()
        If ofdArquivo.FileName <> "" Then
            Dim strArquivo As String
            strArquivo = ofdArquivo.FileName
            pnlPrincipal.Visible = False

            ' The chosen file's path decides the output. "110110" is sent as a "CCe" event and
            ' "110111" as "Cancelamento". Otherwise "Inut" goes to the inutilização printout, and
            ' anything else is treated as a regular DANFE. The order matters because only the
            ' first match is used.
            If strArquivo.Contains("110110") Then
                If NanoBanco = "0" Then
                    GerarDanfe.GerarEvento(ofdArquivo.FileName, False, "CCe")
                Else
                    GerarDanfe.GerarEventoAccess(ofdArquivo.FileName, False, "CCe")
                End If
                Exit Sub
            ElseIf strArquivo.Contains("110111") Then
                If NanoBanco = "0" Then
                    GerarDanfe.GerarEvento(ofdArquivo.FileName, False, "Cancelamento")
                Else
                    GerarDanfe.GerarEventoAccess(ofdArquivo.FileName, False, "Cancelamento")
                End If
                Exit Sub
            ElseIf strArquivo.Contains("Inut") Then
                If NanoBanco = "0" Then
                    GerarDanfe.GerarInutilizacao(ofdArquivo.FileName, False)
                Else
                    GerarDanfe.GerarInutilizacaoAccess(ofdArquivo.FileName, False)
                End If

                Exit Sub
            Else
                If NanoBanco = "0" Then
                    GerarDanfe.GerarDanfe(ofdArquivo.FileName, False)
                Else
                    GerarDanfe.GerarDanfeAccess(ofdArquivo.FileName, False)
                End If
            End If


        End If
    End Sub

    ''' <summary>
    ''' Puts the work area into a single-screen state. It releases every toggle, optionally presses
    ''' parBotao, hides frmDanfe unless parDanfe is set, and closes the four docked forms. It then
    ''' reopens one of them as an MDI child based on parBotao.Name. parBotao is late-bound, so it
    ''' needs a Name member, and also Down when parCheck is True. A name not listed below, such as
    ''' btnConfigNfe, leaves all screens closed.
    ''' </summary>
    Sub ChecarBotao(ByVal parBotao As Object, ByVal parCheck As Boolean, ByVal parDanfe As Boolean)
        pnlPrincipal.Visible = False
        btnConsultaChave.Down = False
        btnConsultar.Down = False
        btnEmitir.Down = False
        btnConsultaChave2.Down = False
        btnNfeCancelar.Down = False
        btnCCe.Down = False
        btnInut.Down = False

        If parCheck Then
            parBotao.Down = True
        End If

        If Not parDanfe Then
            frmDanfe.Hide()
        End If

        ' Closing before reopening means each press gets a fresh form instance state from the
        ' default-instance pattern, even when the same button is pressed again.
        frmEmisaoNfe.Close()
        frmInutilizacao.Close()
        frmConsultaChave.Close()
        frmConsultaChave2.Close()

        Select Case parBotao.Name
            Case "btnEmitir"
                frmEmisaoNfe.Tag = "CADASTRA"
                frmEmisaoNfe.MdiParent = Me
                frmEmisaoNfe.Show()
                frmEmisaoNfe.Dock = DockStyle.Fill
            ' Consulta, cancelamento and CCe all reuse frmEmisaoNfe, and the mode is passed only
            ' through Tag. Tag must be set before Show so the form can read it when it loads.
            Case "btnConsultar", "btnNfeCancelar", "btnCCe"
                Select Case parBotao.Name
                    Case "btnConsultar"
                        frmEmisaoNfe.Tag = "CONSULTA"
                    Case "btnNfeCancelar"
                        frmEmisaoNfe.Tag = "CANCELAMENTO"
                    Case "btnCCe"
                        frmEmisaoNfe.Tag = "CCE"
                End Select
                frmEmisaoNfe.MdiParent = Me
                frmEmisaoNfe.Show()
                frmEmisaoNfe.Dock = DockStyle.Fill
            ' Unlike the other screens, frmInutilizacao is not docked to fill the MDI area.
            Case "btnInut"
                frmInutilizacao.MdiParent = Me
                frmInutilizacao.Show()

            Case "btnConsultaChave"
                frmConsultaChave.MdiParent = Me
                frmConsultaChave.Show()
                frmConsultaChave.Dock = DockStyle.Fill

            Case "btnConsultaChave2"
                frmConsultaChave2.MdiParent = Me
                frmConsultaChave2.Show()
                frmConsultaChave2.Dock = DockStyle.Fill
        End Select
    End Sub

    ''' <summary>
    ''' The reverse of ChecarBotao: every toggle is released, every docked screen is hidden or
    ''' closed, and the main panel comes back.
    ''' </summary>
    Sub LimparTela()
        btnConsultaChave2.Down = False
        btnConsultaChave.Down = False
        btnConsultar.Down = False
        btnEmitir.Down = False
        btnNfeCancelar.Down = False
        btnCCe.Down = False
        btnInut.Down = False
        frmDanfe.Hide()
        frmEmisaoNfe.Close()
        frmInutilizacao.Close()
        frmConsultaChave.Close()
        frmConsultaChave2.Close()
        pnlPrincipal.Visible = True
    End Sub

    Private Sub btnEmitir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEmitir.ItemClick
        If btnEmitir.Down Then ChecarBotao(btnEmitir, True, False) Else LimparTela()


    End Sub

    Private Sub btnConsultar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsultar.ItemClick
        If btnConsultar.Down Then ChecarBotao(btnConsultar, True, False) Else LimparTela()


    End Sub

    Private Sub btnRelCancelamento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRelCancelamento.ItemClick
        frmConCce.Tag = "Cancelamento"
        frmConCce.Show()
    End Sub

    Private Sub btnRelInutilizacao_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRelInutilizacao.ItemClick
        frmConInut.Show()
    End Sub

    Private Sub btnExecutaQuery_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExecutaQuery.ItemClick
        If NanoBanco = "0" Then
            frmPesquisaSqlServer.Show()
        Else
            frmPesquisaSql.Show()
        End If

    End Sub

    Private Sub btnNfeCancelar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNfeCancelar.ItemClick
        If btnNfeCancelar.Down Then ChecarBotao(btnNfeCancelar, True, False) Else LimparTela()
    End Sub

    Private Sub btnCCe_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCCe.ItemClick
        If btnCCe.Down Then ChecarBotao(btnCCe, True, False) Else LimparTela()
    End Sub

    Private Sub btnConsultaChave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsultaChave.ItemClick
        ' The key lookup needs internet access. Without it the screen is cleared, which also
        ' releases the button the user just pressed, so the toggle does not stay down.
        If Not clsFuncoes.ExisteConexaoInternet Then
            MsgBox("Verifique sua conexão com a internet!", MsgBoxStyle.Information)
            LimparTela()
            Exit Sub
        End If

        If btnConsultaChave.Down Then ChecarBotao(btnConsultaChave, True, False) Else LimparTela()
    End Sub

    Private Sub btnConsultaChave2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsultaChave2.ItemClick
        If Not clsFuncoes.ExisteConexaoInternet Then
            MsgBox("Verifique sua conexão com a internet!", MsgBoxStyle.Information)
            LimparTela()
            Exit Sub
        End If
        If btnConsultaChave2.Down Then ChecarBotao(btnConsultaChave2, True, False) Else LimparTela()

    End Sub

    Private Sub btnExcluirTeste_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExcluirTeste.ItemClick
        frmDesfaturar.ShowDialog()
    End Sub

    Private Sub btnAtualizarTabelas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAtualizarTabelas.ItemClick
        ' The Tag lists the tables to refresh, separated by hyphens, for frmAtualizarTabelas to
        ' read.
        frmAtualizarTabelas.Tag = "Cidade-Cfop-Pais-TabelaIBPT"
        frmAtualizarTabelas.ShowDialog()
    End Sub
#End Region

    ''' <summary>
    ''' Anchors pnlAviso near the right edge on wide windows. Width 1280 and height 768 give X =
    ''' 1280 - 430 = 850 and Y = 67. The same width at height 700 or less gives Y = 58. Widths of
    ''' 1024 or less use the fixed point (586, 58).
    ''' </summary>
    Private Sub MDI_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Dim intLargura As Integer
        Dim intAltura As Integer
        intLargura = Me.Size.Width
        intAltura = Me.Size.Height
        If intLargura > 1024 Then
            Dim intesquerda As Integer
            Dim intTopo As Integer
            intesquerda = intLargura - 430
            intTopo = 58
            If intAltura > 700 Then
                intTopo = 67
            End If
            pnlAviso.Location = New Point(intesquerda, intTopo)
        Else
            pnlAviso.Location = New Point(586, 58)
        End If

    End Sub

    Private Sub btnCadCliente_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCadCliente.ItemClick
        frmCadCliente.Show()
    End Sub

    Private Sub btnCadProduto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCadProduto.ItemClick
        frmCadProduto.Show()
    End Sub

    Private Sub btnCadFornecedor_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCadFornecedor.ItemClick
        ' frmCadFornecedor handles both suppliers and carriers, selected by Tag before it is
        ' shown.
        frmCadFornecedor.Tag = "Fornecedor"
        frmCadFornecedor.Show()
    End Sub

    Private Sub btnCadTransportadora_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCadTransportadora.ItemClick
        frmCadFornecedor.Tag = "Transportadora"
        frmCadFornecedor.Show()
    End Sub

    Private Sub btnAlterarSenha_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAlterarSenha.ItemClick
        frmSenha.ShowDialog()
    End Sub

    Private Sub btnCadUsuario_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCadUsuario.ItemClick
        frmUsuarios.Show()

    End Sub

    Private Sub btnBackup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBackup.ItemClick
        frmBackUP.Show()
    End Sub


    Private Sub btnCorrigirNfe_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCorrigirNfe.ItemClick

        ChecarBotao(btnCorrigirNfe, False, False)
        pnlPrincipal.Visible = True
        frmOrdemNfe.ShowDialog()


    End Sub

    Private Sub btnGerarArquivo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGerarArquivo.ItemClick
        ' Uses the same reset as the correction button. Since btnCorrigirNfe is not a case in
        ' ChecarBotao, this only clears the screens before the modal dialog.
        ChecarBotao(btnCorrigirNfe, False, False)
        pnlPrincipal.Visible = True
        frmGerarArquivo.ShowDialog()

    End Sub

    ''' <summary>
    ''' Starts the licence check in the background so the network lookups do not hold up the UI. The
    ''' thread reference is kept in mThreadControle, which Verificar uses when it finishes.
    ''' </summary>
    Sub IniciaThreadControle()
        mThreadControle = New Thread(AddressOf Verificar)
        mThreadControle.Start()
    End Sub

    Private Sub Verificar()
        Try
            Dim dtClientes As DataTable
            Dim strCnpj As String
            Dim intCodCliente As Integer
            Dim strTipo As String
            Dim bolAtivado As Boolean
            Dim bolMensalista As Boolean
            Dim bolInadimplente As Boolean
            Dim bolInativo As Boolean

            ' An empty CNPJEmpresa is replaced by fourteen zeros so formatting and the lookup
            ' still get a value.
            If CNPJEmpresa = "" Then
                CNPJEmpresa = "00000000000000"
            End If


            ' Eleven digits are formatted as a Cpf and any other length as a Cnpj. The formatted
            ' text must match the CPF column of the online Cliente table.
            If CNPJEmpresa.Length = 11 Then
                strTipo = "Cpf"
            Else
                strTipo = "Cnpj"
            End If
            strCnpj = clsFuncoes.FormatarDocumentoString(CNPJEmpresa, strTipo)
            dtClientes = clsFuncoes.DataTableOnline("Select Codigo, CPF, Ativado, Mensalista, Inadimplente, Inativo, Versao from Cliente where CPF ='" & strCnpj.Replace("'", "''") & "'")
            ' When the online query reports a connection error, the check stops here and leaves
            ' every local flag unchanged.
            If ErroConexaoOnline Then
                Exit Sub
            End If
            If dtClientes.Rows.Count > 0 Then
                intCodCliente = dtClientes.Rows(0).Item("Codigo").ToString
                bolAtivado = dtClientes.Rows(0).Item("Ativado")
                bolMensalista = dtClientes.Rows(0).Item("Mensalista")
                bolInadimplente = dtClientes.Rows(0).Item("Inadimplente")
                bolInativo = dtClientes.Rows(0).Item("Inativo")
                ' An inactive customer has the local ConfigNFe CNPJ reset and bolDigitaCNPJ
                ' raised, which skips the remaining steps, including the invoice check.
                If bolInativo Then
                    clsFuncoes.AtualizarAccess("Update ConfigNFe set CNPJ ='00000000000' where Codigo = 1")
                    bolDigitaCNPJ = True
                    Exit Sub
                End If

                ' Brings the local Mensalista setting in line with the online value, and shows
                ' rpgLicenca only for non-monthly customers. Nothing is written when the two
                ' values already agree.
                If Not bolMensalista Then
                    If Mensalista Then
                        clsFuncoes.AtualizarAccess("Update ConfigNFe set Mensalista =False")
                        rpgLicenca.Visible = True
                    End If
                Else
                    If Not Mensalista Then
                        clsFuncoes.AtualizarAccess("Update ConfigNFe set Mensalista =True")
                        rpgLicenca.Visible = False
                    End If
                End If

                If Not bolAtivado Then
                    clsFuncoes.ExecCmdOnline("Update Cliente set Ativado = 'True' where Codigo =" & intCodCliente)

                End If
                ' The version is the label caption minus "Versão ". The online row is updated only
                ' when it differs from what is stored, after trimming both sides.
                If Not lblVersao.Caption.Trim.Replace("Versão ", "") = dtClientes.Rows(0).Item("Versao").ToString.Trim Then
                    clsFuncoes.ExecCmdOnline("Update Cliente set Versao = '" & lblVersao.Caption.Trim.Replace("Versão ", "") & "' where Codigo =" & dtClientes.Rows(0).Item("Codigo").ToString)
                End If
            Else
                ' With no customer row found, intCodCliente stays 0, so the invoice query below
                ' runs with CodCli = 0.
                bolDigitaCNPJ = True
            End If
            Dim dtFatura As DataTable
            Dim dbValorParcela As Double
            ' Selects unpaid BOLETO invoices whose due date is earlier than three days before
            ' today. The date is concatenated into the SQL as text.
            dtFatura = clsFuncoes.DataTableOnline("Select Vencimento, ValorParcela from ContaReceber where CodCli =" & intCodCliente & " and RecebidoOK = 'False' and Pagamento ='BOLETO' and Vencimento <'" & Date.Today.AddDays(-3) & "'")
            ' strAviso gets a new heading only when overdue invoices exist; otherwise it keeps
            ' whatever value it already had.
            If dtFatura.Rows.Count > 0 Then
                strAviso = "Aviso Nano" & vbCrLf & vbCrLf
                strAviso &= "A " & NomeEmpresa + " possui débitos com a Lumora Softworks!" & vbCrLf & vbCrLf

            End If
            For intI As Integer = 0 To dtFatura.Rows.Count - 1
                dbValorParcela = dtFatura.Rows(intI).Item("ValorParcela").ToString
                ' One line per invoice: the amount with two decimals and the due date as
                ' dd/MM/yyyy. A ValorParcela of 12.5 becomes "R$ 12.50" followed by two spaces and
                ' the date.
                strAviso &= "R$ " & dbValorParcela.ToString("0.00") & "  " & Format(dtFatura.Rows(intI).Item("Vencimento"), "dd/MM/yyyy") & vbCrLf
            Next
        Catch ex As Exception

        End Try
        ' Reached after the Try block whether or not it succeeded, because the Catch discards any
        ' exception. The thread then aborts itself through the stored reference.
        mThreadControle.Abort()

    End Sub

    Private Sub btnCobrança_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCobrança.ItemClick
        frmConBol.Show()
    End Sub
End Class
