' Runs the main window's notice panel, a few toolbar actions and a rotating pair of advertisement
' pictures. Timer2 drives the rotation. While PictureEdit3 has no image, it starts a background
' download once, guarded by bolAvisoImagem. That download fills tImage and tImage2 from URLs in
' settings, and every tenth tick swaps which one is shown. The second image also sets a hand
' cursor, which PictureEdit3_Click checks before opening the contract link.
Imports System.IO
Imports System.Threading
Imports System.Net
Imports System.Security.Permissions
Imports DevExpress.XtraBars
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Columns
Imports Microsoft.Win32

Partial Public Class MDI
#Region "Varíaveis"

#End Region


#Region "Mensagem Click"
    ''' <summary>
    ''' Hides the picture, text and both buttons together so no part of the notice stays on screen
    ''' alone.
    ''' </summary>
    Private Sub btnFechaAviso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechaAviso.Click
        picAviso.Visible = False
        txtAviso.Visible = False
        btnPagarAgora.Visible = False
        btnFechaAviso.Visible = False
    End Sub

    Private Sub btnPagarAgora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagarAgora.Click
        frmConBol.Show()
    End Sub
#End Region

#Region "Botões Linha de comando"

    Private Sub btnCadEmit_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCadEmit.ItemClick
        ConfigNfe()
    End Sub

    Private Sub btnCorrigirNfe2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCorrigirNfe2.ItemClick
        ChecarBotao(btnCorrigirNfe, False, False)
        pnlPrincipal.Visible = True
        frmOrdemNfe.ShowDialog()
    End Sub

    Private Sub btnAtivarLicenca_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAtivarLicenca.ItemClick
        ChecarBotao(btnAtivarLicenca, False, False)
        pnlPrincipal.Visible = True
        ' ShowDialog blocks, so the configuration reload below runs only after the CNPJ dialog is
        ' closed and sees whatever it saved.
        frmDigitaCnpj.ShowDialog()
        CarregaConfiguracoes()
    End Sub
#End Region

#Region "Inicio Thread de Imagens"
    Public Sub IniciaThreadImagem1()
        mThreadImagem1 = New Thread(AddressOf AvisosImagem1)
        mThreadImagem1.Start()
    End Sub
    ''' <summary>
    ''' Downloads both images in sequence on the worker thread; until they arrive, the timer assigns
    ''' Nothing and the picture is not made visible.
    ''' </summary>
    Private Sub AvisosImagem1()
        Dim wcImage As New WebClient
        '  'ler imagem do servidor
        tImage = Image.FromStream(New MemoryStream(wcImage.DownloadData(My.Settings.AvisoImagem1)))
        tImage2 = Image.FromStream(New MemoryStream(wcImage.DownloadData(My.Settings.AvisoImagem2)))
        mThreadImagem1.Abort()
    End Sub
#End Region

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        intContImagem = intContImagem + 1
        If PictureEdit3.Image Is Nothing Then
            ' The flag stops a new download thread being started on every tick while the image is
            ' still empty.
            If bolAvisoImagem = False Then
                bolAvisoImagem = True
                IniciaThreadImagem1()
            End If
        End If
        ' Example: ticks 10 and 20 show tImage then tImage2, and the reset to 0 restarts the
        ' cycle, so each image shows for ten ticks.
        Select Case intContImagem
            Case 10
                PictureEdit3.Image = tImage
                If PictureEdit3.Image Is Nothing = False Then
                    PictureEdit3.Visible = True
                    PictureEdit3.Cursor = Cursors.Default
                End If
            Case 20
                PictureEdit3.Image = tImage2
                If PictureEdit3.Image Is Nothing = False Then
                    PictureEdit3.Visible = True
                    PictureEdit3.Cursor = Cursors.Hand
                End If
                intContImagem = 0
        End Select
    End Sub

    Private Sub PictureEdit3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureEdit3.Click
        ' The hand cursor is set only at tick 20, so clicks act only while the second image is
        ' showing.
        If PictureEdit3.Cursor = Cursors.Hand Then
            System.Diagnostics.Process.Start(My.Settings.AvisoContratar)
        End If
    End Sub
End Class
