Imports System.IO
Imports System.IO.Compression

Public Class frmUpdate

    ''' <summary>
    ''' Not read or written anywhere in this class's shown methods.
    ''' </summary>
    Dim strNomeArq, strOrigem, strDestino As String
    Dim intPos, intMax, intCont As Integer
    ''' <summary>
    ''' Set by descompactaArquivo for each call and closed in its Finally block.
    ''' </summary>
    Dim streamFonte As FileStream
    Dim streamDestino As FileStream
    Dim streamCompactado As GZipStream
    Dim streamDescompactado As GZipStream
    ''' <summary>
    ''' The background worker writes these flags and Timer1_Tick reads them on the UI thread. bolOK
    ''' becomes True only after both passes finish with no exception. Any failing step sets bolErro.
    ''' </summary>
    Dim bolOK As Boolean = False
    Dim bolErro As Boolean = False

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Each tick moves the caption one step through zero to three dots, as a busy indicator. It
    ''' then checks the worker's flags: success turns the button into "&amp;Concluído", which
    ''' btnok_Click uses to relaunch the program, and an error closes the form. A caption outside
    ''' these cases stays as it is.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Select Case Me.Text
            Case "Atualizador de Versão", "Atualizando"
                Me.Text = "Atualizando ."
            Case "Atualizando ."
                Me.Text = "Atualizando .."
            Case "Atualizando .."
                Me.Text = "Atualizando ..."
            Case "Atualizando ..."
                Me.Text = "Atualizando"
        End Select

        If bolOK Then
            lblAviso.Visible = True
            lblAviso.Text = "Sistema atualizado com sucesso!"
            btnok.Text = "&Concluído"
            pb.Visible = False
        End If

        If bolErro Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' True when at least one process named RenleTor is running. btnIniciar_Click will not start
    ''' while it is, since the update deletes and rewrites that executable.
    ''' </summary>
    Public Shared Function VerificarNano() As Boolean
        If Process.GetProcessesByName("RenleTor").Length > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Copies the gzip data at arquivoOrigem into arquivoDestino in chunks until Read returns 0.
    ''' Errors show a message box and set bolErro rather than propagating, so the caller's Catch
    ''' never sees them. The caller's next iteration stops on the flag instead.
    ''' </summary>
    Public Sub descompactaArquivo(ByVal arquivoOrigem As String, ByVal arquivoDestino As String)
        Try

            'carrega o arquivo fonte em um Stream
            streamFonte = New FileStream(arquivoOrigem, FileMode.Open, FileAccess.Read)

            'cria o arquivo de destino
            streamDestino = New FileStream(arquivoDestino, FileMode.Create, FileAccess.Write)

            'descomprime os bytes para o arquivo
            streamDescompactado = New GZipStream(streamFonte, CompressionMode.Decompress, True)

            ' A VB array bound is the top index, so this has 4097 elements, of which each Read
            ' fills at most 4096.
            Dim arquivoResultante(4096) As Byte
            Dim bytesLidos As Integer
            Do
                bytesLidos = streamDescompactado.Read(arquivoResultante, 0, 4096)

                If bytesLidos = 0 Then
                    Exit Do
                End If

                ' Writes only bytesLidos bytes because the last read can return less than a full
                ' buffer.
                streamDestino.Write(arquivoResultante, 0, bytesLidos)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
            bolErro = True
        Finally
            ' Each stream is closed only if it was created; closing the destination flushes it to
            ' disk.
            If streamFonte IsNot Nothing Then streamFonte.Close()
            If streamDescompactado IsNot Nothing Then streamDescompactado.Close()
            If streamDestino IsNot Nothing Then streamDestino.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the BackgroundWorker thread. In both loops, index 0 matches no Case, so only 1 to 3
    ''' act. The first pass downloads the three .gz files, deleting any old copy first. A failed
    ''' download sets bolErro, but the loop still tries the others.
    ''' </summary>
    Private Sub bwWork_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwWork.DoWork

        Dim intContador As Integer
        Dim WC As New System.Net.WebClient

        For intContador = 0 To 3
            Try
                Select Case intContador
                    Case 1
                        IO.File.Delete(My.Application.Info.DirectoryPath & "\RenleTor.exe.gz")
                        ' The address is plain concatenation, so the setting must already end with
                        ' the path separator.
                        WC.DownloadFile(My.Settings.EnderecoAtualizacao & "RenleTor.exe.gz?attredirects=0&d=1", My.Application.Info.DirectoryPath & "\RenleTor.exe.gz")
                    Case 2
                        IO.File.Delete(My.Application.Info.DirectoryPath & "\RenleTor.pdb.gz")
                        WC.DownloadFile(My.Settings.EnderecoAtualizacao & "RenleTor.pdb.gz?attredirects=0&d=1", My.Application.Info.DirectoryPath & "\RenleTor.pdb.gz")
                    Case 3
                        IO.File.Delete(My.Application.Info.DirectoryPath & "\RenleTor.xml.gz")
                        WC.DownloadFile(My.Settings.EnderecoAtualizacao & "RenleTor.xml.gz?attredirects=0&d=1", My.Application.Info.DirectoryPath & "\RenleTor.xml.gz")
                End Select
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information)
                bolErro = True
            End Try
        Next

        ' The second pass runs only if every download succeeded, and it stops at the first error.
        ' For example, a failed .exe step leaves the .pdb and .xml untouched.
        For intContador = 0 To 3
            If bolErro Then Exit For
            Try
                Select Case intContador
                    Case 1
                        ' File.Delete does not throw for a missing file, so this also works when
                        ' no earlier copy exists.
                        IO.File.Delete(My.Application.Info.DirectoryPath & "\RenleTor.exe")
                        descompactaArquivo(My.Application.Info.DirectoryPath & "\RenleTor.exe.gz", My.Application.Info.DirectoryPath & "\RenleTor.exe")
                    Case 2
                        IO.File.Delete(My.Application.Info.DirectoryPath & "\RenleTor.pdb")
                        descompactaArquivo(My.Application.Info.DirectoryPath & "\RenleTor.pdb.gz", My.Application.Info.DirectoryPath & "\RenleTor.pdb")
                    Case 3
                        IO.File.Delete(My.Application.Info.DirectoryPath & "\RenleTor.xml")
                        descompactaArquivo(My.Application.Info.DirectoryPath & "\RenleTor.xml.gz", My.Application.Info.DirectoryPath & "\RenleTor.xml")
                End Select
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information)
                bolErro = True
            End Try
        Next

        ' Runs whether or not the update succeeded.
        IO.File.Delete(My.Application.Info.DirectoryPath & "\RenleTor.exe.gz")
        IO.File.Delete(My.Application.Info.DirectoryPath & "\RenleTor.pdb.gz")
        IO.File.Delete(My.Application.Info.DirectoryPath & "\RenleTor.xml.gz")

        If Not bolErro Then
            ' Timer1_Tick picks this up on its next tick.
            bolOK = True

            MsgBox("O sistema foi atualizado com sucesso!", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        ' The caption doubles as state: it reads "&Concluído" only after success, and only then is
        ' the new executable started.
        If btnok.Text = "&Concluído" Then
            Try
                Process.Start(My.Application.Info.DirectoryPath & "\RenleTor.exe")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information)
            End Try
        End If
        Me.Close()
    End Sub

    Private Sub btnIniciar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIniciar.Click
        If VerificarNano() Then
            MsgBox("O Nano está aberto, feche-o e em seguida clique em 'Iniciar' novamente!", MsgBoxStyle.Information)
        Else
            ' The timer starts before the worker so the caption animates at once. Hiding
            ' btnIniciar prevents a second RunWorkerAsync while the worker is busy, which would
            ' throw.
            Timer1.Start()
            lblStatus.Visible = True
            lblAviso.Visible = False
            pb.Visible = True
            bwWork.RunWorkerAsync()
            btnIniciar.Visible = False
        End If
    End Sub
End Class
