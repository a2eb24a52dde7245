' Lets the user pick a logo picture, shows it fitted into a 180 by 151 box on a white background,
' and saves it as logo.jpg in the folder made by replacing "Remessas" with "Arquivos" in
' PastaRemessas. The load handler reads that same path back, so the save and load paths must stay
' identical. ResizeImage does the fitting and keeps the source proportions.
Imports DevExpress.XtraEditors

Public Class frmLogo

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

        ' Clearing the name first means an empty FileName after the dialog signals a cancel,
        ' leaving the current picture in place.
        ofdImagem.FileName = ""
        ofdImagem.ShowDialog()


        If ofdImagem.FileName <> "" Then
            If picLogo.Image IsNot Nothing Then picLogo.Image.Dispose()
            picLogo.Image = Image.FromFile(ofdImagem.FileName)
        End If


        ' Runs even after a cancel, so whatever picture is shown is re-fitted to the 180 by 151
        ' box.
        If picLogo.Image IsNot Nothing Then picLogo.Image = ResizeImage(picLogo.Image, 180, 151)
        picLogo.BackColor = Color.White

    End Sub


    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        ' A picture must be shown before saving, since its copy becomes the saved file.
        Dim img As New Bitmap(picLogo.Image)
        ' The folder goes through VerificarPasta before the save, built with the same expression
        ' as the load path.
        VerificarPasta(PastaRemessas.Replace("Remessas", "Arquivos"))
        img.Save(PastaRemessas.Replace("Remessas", "Arquivos") & "\logo.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)

    End Sub
    Private Sub frmLogo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If System.IO.File.Exists(PastaRemessas.Replace("Remessas", "Arquivos") & "\logo.jpg") Then picLogo.Image = Image.FromFile(PastaRemessas.Replace("Remessas", "Arquivos") & "\logo.jpg")

    End Sub

    Public Shared Function ResizeImage(ByVal bmSource As Bitmap, ByVal TargetWidth As Integer, ByVal TargetHeight As Integer) As Bitmap

        Dim bmDest As Bitmap = New Bitmap(TargetWidth, TargetHeight, System.Drawing.Imaging.PixelFormat.Format32bppArgb)

        Dim nSourceAspectRatio = CDbl(bmSource.Width) / CDbl(bmSource.Height)
        Dim nDestAspectRatio = CDbl(bmDest.Width) / CDbl(bmDest.Height)

        Dim NewX = 0
        Dim NewY = 0
        Dim NewWidth = bmDest.Width
        Dim NewHeight = bmDest.Height
        ' Equal ratios keep the full box, so the image fills it with no bands.
        If nDestAspectRatio = nSourceAspectRatio Then

        ElseIf nDestAspectRatio > nSourceAspectRatio Then
            ' A taller source, for example 100 by 200 (ratio 0.5), gives NewWidth = floor(0.5 ×
            ' 151) = 75 and NewX = floor((180 − 75) / 2) = 52, centring it horizontally.
            NewWidth = Convert.ToInt32(Math.Floor(nSourceAspectRatio * NewHeight))
            NewX = Convert.ToInt32(Math.Floor((bmDest.Width - NewWidth) / 2))
        Else
            ' A wider source, for example 400 by 200 (ratio 2), gives NewHeight = floor(180 / 2) =
            ' 90 and NewY = floor((151 − 90) / 2) = 30, centring it vertically.
            NewHeight = Convert.ToInt32(Math.Floor(1 / nSourceAspectRatio * NewWidth))
            NewY = Convert.ToInt32(Math.Floor((bmDest.Height - NewHeight) / 2))
        End If

        Dim black = Color.Red

        ' Return color as a Win32 color value.
        Dim win32Black As Integer = System.Drawing.ColorTranslator.ToWin32(black)
        Dim imgAttrib As New Imaging.ImageAttributes()
        imgAttrib.SetColorKey(Color.FromArgb(127, 255, 0), Color.FromArgb(127, 255, 0))
        Dim myCallBack As System.Drawing.Graphics.DrawImageAbort = New System.Drawing.Graphics.DrawImageAbort(AddressOf DrawImageCallback2)
        Dim myCallBackPointer As System.IntPtr = New System.IntPtr(1)

        Dim DestinationRectangle As Rectangle = New Rectangle(NewX, NewY, NewWidth, NewHeight)

        ' sets a specific color to be transparent
        Dim OldColor As Color = System.Drawing.Color.FromArgb(245, 0, 0)
        Dim NewColor As Color = System.Drawing.Color.FromArgb(255, 0, 0)
        Dim miA As New System.Drawing.Imaging.ImageAttributes
        miA.SetColorKey(OldColor, NewColor, Imaging.ColorAdjustType.Default)

        Using grPhoto = System.Drawing.Graphics.FromImage(bmDest)

            With grPhoto
                ' The white clear fills the bands left around the fitted image.
                .Clear(Color.White)
                .CompositingQuality = Drawing2D.CompositingQuality.HighQuality
                .InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                .PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
                .SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                .CompositingMode = Drawing2D.CompositingMode.SourceOver
                .DrawImage(bmSource, NewX, NewY, NewWidth, NewHeight)
            End With

        End Using

        Return bmDest

    End Function
    ' Entire draw operation will be aborted if this function returns true after being called
    Private Shared Function DrawImageCallback2(ByVal callBackData As IntPtr) As Boolean
        If (callBackData.Equals(System.IntPtr.Zero)) Then
            Return True
        End If
        Return False
    End Function

End Class
