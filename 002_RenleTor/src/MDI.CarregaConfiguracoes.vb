' Main MDI window of the application: on load it shows an optional logo and icon, then loads
' settings either from the Config table or from local files and the ConfigNFe table, depending on
' NanoBanco. Settings go into shared variables such as NomeEmpresa, Mensalista and
' SistemaBloqueado, which later steps read. CarregaConfiguracoes must run first, because the
' notice check, the timers and the ribbon visibility depend on those values. Timer1 then refreshes
' the clock and, for Mensalista installs, runs the control routine and shows notices. Setting
' SistemaBloqueado lets the window close without the exit prompt.
Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.Skins
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors

Partial Public Class MDI
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub MDI_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When the system has been blocked, the close goes ahead with no confirmation, so the
        ' blocking paths can simply call Me.Close.
        If SistemaBloqueado = True Then Exit Sub

        If MsgBox("Deseja realmente sair do sistema?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            For index As Integer = 0 To My.Application.OpenForms.Count - 1
                ' Closing a form removes it from OpenForms, so the collection shrinks while the
                ' loop runs; this check stops the loop at the current count.
                If index = My.Application.OpenForms.Count Then Exit For
                My.Application.OpenForms(index).Close()
                If index > 0 Then
                    index = index - 1
                End If
            Next
        Else
            ' Answering No cancels the close and keeps the main window open.
            e.Cancel = True
        End If
    End Sub

    Private Sub MDI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.F1 Then
            Try
                ' The help file path and topic are fixed; any failure to open it, including a
                ' missing file, only shows the error box.
                Help.ShowHelp(Me, "C:\NANO\Help JalteTor.chm", HelpNavigator.TopicId, "64")
            Catch ex As Exception
                MsgBox("Erro ao abrir: Ajuda do Sistema Indisponível.", MsgBoxStyle.Critical, "Erro")
            End Try
        End If

    End Sub

    Private Sub ControleInadimplenciaElviTix()
        ' Only Mensalista installs are checked, so the caller must have set Mensalista and
        ' NomeEmpresa first.
        If Mensalista = False Then Exit Sub
        If File.Exists(My.Application.Info.DirectoryPath & "\Controle.era") Then
            Dim rtb As New RichTextBox
            rtb.Rtf = Decrypt(LerArquivo(My.Application.Info.DirectoryPath & "\Controle.era", False))
            ' The decrypted text is split on commas, and each trimmed entry is matched as a
            ' substring of NomeEmpresa. For example, "LOJA A BLOQUEAR, LOJA B" gives two entries.
            ' The first blocks only if the company name contains the whole "LOJA A BLOQUEAR" text.
            ' The second only shows the debt notice.
            Dim StrInad() As String = Split(rtb.Text, ",")
            For i As Integer = 0 To StrInad.Length - 1
                Dim StrAux As String = StrInad(i).ToString
                If NomeEmpresa.Contains(StrAux.Trim) Then
                    If StrAux.Trim.Contains("BLOQUEAR") Then
                        MsgBox("O seu sistema está bloqueado, entre em contato com a ElviTix!", MsgBoxStyle.Information)
                        SistemaBloqueado = True
                        Me.Close()
                        ' Returns at once after a block, so no later entry can show another
                        ' message.
                        Exit Sub
                    Else
                        MsgBox("Você possui débitos com a ElviTix!", MsgBoxStyle.Information)
                    End If
                End If
            Next
        End If
    End Sub


    Private Sub MDI_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The logo and icon are optional, and each is loaded only if its file is in the
        ' application folder.
        If File.Exists(My.Application.Info.DirectoryPath & "\logonfe.png") = True Then
            PictureEdit1.Image = Image.FromFile(My.Application.Info.DirectoryPath & "\logonfe.png") 'IMAGE
        End If
        If File.Exists(My.Application.Info.DirectoryPath & "\iconenfe.ico") = True Then
            RibbonControl.ApplicationIcon = New Icon(My.Application.Info.DirectoryPath & "\iconenfe.ico").ToBitmap 'icone
        End If

        ' Must be set before CarregaConfiguracoes, which compares NomeEmpresa against it.
        EmpresaBeltetor = "BELTETOR"

        ' Carrega as Configuracoes do Sistema
        CarregaConfiguracoes()

        ' Permite que a Skin Escolhida Seja Mantida
        defaultLookAndFeel1.LookAndFeel.SkinName = SkinDoUsuario

        ' AMARRAÇÃO DO RIBBON
        RibbonControl.MdiMergeStyle = RibbonMdiMergeStyle.Always

        ' *******************************************************************************************************************************
        ' * ABERTURA DE TELAS SEM O MDI PAIZÃO ******************************************************************************************
        '********************************************************************************************************************************
        frmDanfe.MdiParent = Me
        ' The child form fills the MDI client area.
        frmDanfe.Dock = DockStyle.Fill
        frmDanfe.LookAndFeel.SkinName = SkinDoUsuario

        ChecarBotao(btnEmitir, True, False)

        ' Tela Backoffice
        If NanoBanco = "0" Then
            ' When NanoBanco is "0", the tools and inventory pages are hidden, along with the
            ' user, password and backup buttons.
            RibbonPage5.Visible = False 'Ferramentas
            btnAlterarSenha.Visibility = BarItemVisibility.Never
            btnCadUsuario.Visibility = BarItemVisibility.Never
            btnBackup.Visibility = BarItemVisibility.Never
            RibbonPage6.Visible = False 'Iventário
        Else
            ' 08-10-2012
            If Nivel = "USUÁRIO" Then
                ' At user level the configuration buttons stay hidden, and the sub returns before
                ' the lines that would show them.
                btnCadUsuario.Visibility = BarItemVisibility.Never
                btnConfigNfe.Visibility = BarItemVisibility.Never
                Exit Sub
            End If

            ' AJUSTA PROPRIEDADES DA TELA
            btnConfigNfe.Visibility = BarItemVisibility.Always
            btnCorrigirNfe.Visibility = BarItemVisibility.Always
        End If

    End Sub

    Private Sub CarregaConfiguracoes()
        ' Without a working connection nothing is configured: labels, the skin gallery, the notice
        ' check and both timers are all skipped.
        If TesteConexao() = False Then Exit Sub


        Ribbon.Manager.UseF10KeyForMenu = False ' DESATIVA TECLA F10

        ' Only this fixed login pair reveals the configuration and correction buttons and
        ' RibbonPage4.
        If Login = "ADM" And Senha = "SENHA_ADM_PLACEHOLDER" Then
            btnConfigNfe.Visibility = BarItemVisibility.Always
            btnCorrigirNfe.Visibility = BarItemVisibility.Always
            RibbonPage4.Visible = True
        End If

        Dim strSegmento As String = ""

        If NanoBanco = "0" Then
            rpgLicenca.Visible = False
            btnCobrança.Visibility = BarItemVisibility.Never
            Dim dtConfig As DataTable = CarregarDataTable("Select * from Config")
            If dtConfig.Rows.Count > 0 Then
                ' QtdeLoja counts every Config row; if the table is empty it keeps its previous
                ' value.
                QtdeLoja = dtConfig.Rows.Count
            End If
            dtConfig = CarregarDataTable("Select * from Config where Codigo =" & CodConfig)
            If dtConfig.Rows.Count > 0 Then
                NomeEmpresa = dtConfig.Rows(0).Item("Empresa").ToString
                ' Mensalista is only ever cleared here, so for other company names it keeps
                ' whatever value it already had.
                If NomeEmpresa.Contains(EmpresaBeltetor) Then Mensalista = False
                If NomeEmpresa.Contains("PRIBEDEX") Then Mensalista = False
                PastaCliProdEmissor = dtConfig.Rows(0).Item("CaminhoPastaNfe").ToString
                ImpostoPorItem = dtConfig.Rows(0).Item("ImpostoPorItem").ToString
                PastaRemessas = dtConfig.Rows(0).Item("CaminhoPastaNotaNfe").ToString
                EstoqueSomado = False
                If NanoSegmento = "0" Then
                    Try
                        ' Read only for segment "0". Any read or conversion error leaves
                        ' EstoqueSomado False.
                        EstoqueSomado = dtConfig.Rows(0).Item("EstoqueSomado")
                    Catch ex As Exception
                    End Try
                End If
                PorValorAproximado = dtConfig.Rows(0).Item("PorValorAproximado").ToString
                DeOlhoNoImposto = dtConfig.Rows(0).Item("ValorAproximado")
            Else
                MsgBox("CONFIGURE A TABELA CONFIG DO BANCO DE DADOS!", MsgBoxStyle.Information)
                ' With no Config row for CodConfig, the system is marked blocked so the close
                ' skips the exit prompt.
                SistemaBloqueado = True
                Me.Close()
                Exit Sub
            End If
            ' The suffix goes on the version label: "0" gives " - Automotivo" (or " - Beltetor"
            ' for that company), "1" gives " - Commerce", and any other value leaves it empty.
            Select Case NanoSegmento
                Case "0"
                    strSegmento = " - Automotivo"
                    If NomeEmpresa.Contains(EmpresaBeltetor) Then
                        strSegmento = " - Beltetor"
                    End If
                Case "1"
                    strSegmento = " - Commerce"
            End Select
        Else
            NomeEmpresa = ""
            PastaCliProdEmissor = ""
            ImpostoPorItem = True
            PastaRemessas = "C:\RenleTor\Remessas"
            If File.Exists(My.Application.Info.DirectoryPath & "\PastaRemessas.txt") Then
                ' When PastaRemessas.txt exists, its contents replace the default folder.
                PastaRemessas = LerArquivo(My.Application.Info.DirectoryPath & "\PastaRemessas.txt", True)
            End If
            DescricaoEmpresa = "MATRIZ"
            PorValorAproximado = ""
            Try
                ' The logo folder is derived from the shipment folder, for example
                ' C:\RenleTor\Remessas gives C:\RenleTor\Arquivos\logo.jpg. Every occurrence of
                ' "Remessas" in the path is replaced. If loading fails, LogoTipo keeps its
                ' previous value.
                LogoTipo = Image.FromFile(PastaRemessas.Replace("Remessas", "Arquivos") & "\logo.jpg")
            Catch ex As Exception
            End Try


            DeOlhoNoImposto = True

            strSegmento = ""
            Dim dtb As DataTable = CarregarDataTable("SELECT Mensalista, CNPJ FROM ConfigNFe where Codigo = 1")

            If dtb.Rows.Count > 0 Then
                Mensalista = dtb.Rows(0).Item("Mensalista")
                ' Dots, slashes and hyphens are removed, so "12.345.678/0001-90" becomes
                ' "12345678000190".
                CNPJEmpresa = dtb.Rows(0).Item("CNPJ").ToString.Replace(".", "").Replace("/", "").Replace("-", "")
            End If
            If Mensalista Then
                rpgLicenca.Visible = False
                ' Only the exact trimmed value sets bolDigitaCNPJ, and Timer1 then asks for the
                ' CNPJ.
                If CNPJEmpresa.Trim = "00000000000" Then bolDigitaCNPJ = True
            Else
                ' Non-Mensalista installs show the license group but hide the billing button.
                rpgLicenca.Visible = True
                btnCobrança.Visibility = BarItemVisibility.Never
            End If
        End If
        lblVersao.Caption = "Versão " & VersaoDoSistemaProjeto & strSegmento

        lblLoja.Caption = DescricaoEmpresa
        Me.Text = NomeSistema

        InitSkinGallery()
        lblUser.Caption = UserNano & "        "

        ' Runs after Mensalista and NomeEmpresa are final, and may close the form before the
        ' timers start.
        ControleInadimplenciaElviTix()

        ' INICIALIZA O TIMER
        Timer1.Start()
        ' Timer1 always starts; Timer2 starts only for non-Mensalista installs.
        If Mensalista = False Then Timer2.Start()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblHora.Caption = My.Computer.Clock.LocalTime

        If Mensalista Then

            ' These counters advance only for Mensalista installs.
            intContControle = intContControle + 1
            intCont = intCont + 1

            ' The first control run happens on the tenth tick. After that, intCont restarts the
            ' routine every 1800 ticks.
            If intContControle = 10 Then
                IniciaThreadControle()
            End If
            If intCont = 1800 Then
                IniciaThreadControle()
                intCont = 0
            End If

            If bolDigitaCNPJ Then
                ' The flag is cleared before the modal dialog, because the timer keeps ticking
                ' while the dialog is open; this keeps the prompt from appearing twice.
                bolDigitaCNPJ = False

                Try
                    MsgBox("O seu sistema está bloqueado!" & vbCrLf & "Favor entrar em contato pelo e-mail contato@empresa.example!", MsgBoxStyle.Critical)

                    frmDigitaCnpj.ShowDialog()

                    If frmDigitaCnpj.bolOK = False Then
                        ' If the dialog does not report success, the system is blocked and the
                        ' check just below closes the window.
                        SistemaBloqueado = True
                    End If
                    If Mensalista Then
                        rpgLicenca.Visible = False
                    Else
                        rpgLicenca.Visible = True
                    End If
                Catch ex As Exception
                End Try

            End If

            If SistemaBloqueado Then
                Me.Close()
            End If

            If strAviso.Trim <> "" Then
                btnPagarAgora.Visible = True
                txtAviso.Visible = True
                btnFechaAviso.Visible = True
                picAviso.Visible = True

                txtAviso.Text = strAviso
                ' Clearing strAviso makes the notice controls appear once, rather than being reset
                ' on every tick.
                strAviso = ""
            End If

        End If


    End Sub

    Private Sub InitSkinGallery()
        ' A single button is reused: its skin is switched before each thumbnail is drawn, so each
        ' image shows the skin of the current loop pass.
        Dim button As New SimpleButton()
        For Each cnt As SkinContainer In SkinManager.Default.Skins
            button.LookAndFeel.SetSkinStyle(cnt.SkinName)
            Dim galleryItem As New GalleryItem()
            Dim galleryGroupIndex As Integer = 0
            ' Skins with "Office" in the name go to group 1, and all others go to group 0.
            If cnt.SkinName.IndexOf("Office") > -1 Then
                galleryGroupIndex = 1
            End If
            rgbiSkins.Gallery.Groups(galleryGroupIndex).Items.Add(galleryItem)
            galleryItem.Caption = cnt.SkinName
            ' Two renders per skin: 32x17 with a 2-pixel inset for the item, and 70x36 with a
            ' 5-pixel inset for hover.
            galleryItem.Image = GetSkinImage(button, 32, 17, 2)
            galleryItem.HoverImage = GetSkinImage(button, 70, 36, 5)
            galleryItem.Caption = cnt.SkinName
            galleryItem.Hint = cnt.SkinName
            ' Group 1 is hidden, so Office skins are added but never shown.
            rgbiSkins.Gallery.Groups(1).Visible = False
        Next
    End Sub
    ''' <summary>
    ''' The group panel and border are painted over the whole bitmap, then the button is painted
    ''' inset by indent on every side. For 32x17 with indent 2, the button rectangle is (2,2,28,13).
    ''' </summary>
    Private Function GetSkinImage(ByVal button As SimpleButton, ByVal width As Integer, ByVal height As Integer, ByVal indent As Integer) As Bitmap
        Dim res As New Bitmap(width, height)
        Using g As Graphics = Graphics.FromImage(res)
            Dim cache As New GraphicsCache(g)
            Dim skinEl As New DevExpress.Utils.Drawing.StyleObjectInfoArgs(cache)
            skinEl.Bounds = New Rectangle(0, 0, width, height)
            button.LookAndFeel.Painter.GroupPanel.DrawObject(skinEl)
            button.LookAndFeel.Painter.Border.DrawObject(skinEl)
            skinEl.Bounds = New Rectangle(indent, indent, width - indent * 2, height - indent * 2)
            button.LookAndFeel.Painter.Button.DrawObject(skinEl)
            ' The cache wraps g and is disposed before the Using block disposes the Graphics.
            cache.Dispose()
        End Using
        Return res
    End Function

End Class
