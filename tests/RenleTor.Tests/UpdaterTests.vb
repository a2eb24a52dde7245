Imports System.IO.Compression
Imports System.Net

' The updater's job from its start button: download the three .gz files from the address in its
' settings (pointed here at a local server), unpack them beside it, remove the .gz.
<Collection("Programa")>
Public Class UpdaterTests

    ''' <summary>
    ''' Compresses into a memory stream; the inner Using must close the GZipStream before ToArray,
    ''' because only closing writes the gzip footer, and reading earlier would give a truncated file
    ''' the updater could not unpack.
    ''' </summary>
    Private Shared Function Gzip(dados As Byte()) As Byte()
        Using ms As New MemoryStream()
            Using gz As New GZipStream(ms, CompressionMode.Compress)
                gz.Write(dados, 0, dados.Length)
            End Using
            Return ms.ToArray()
        End Using
    End Function

    ' The updater's download address (its EnderecoAtualizacao setting).
    Private Shared Sub Endereco(url As String)
        ' The settings class is reached by reflection because it is not visible from here; the
        ' value is set in memory for this process only, as nothing saves it.
        Dim ajustes = CType(GetType(UpdateRenleTor.frmUpdate).Assembly.GetType("UpdateRenleTor.My.MySettings").GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
        ajustes("EnderecoAtualizacao") = url
    End Sub

    <Fact>
    Public Sub Iniciar_BaixaDescompactaERemoveOsGz()
        ' The update unpacks into this same output folder, which is where the files are compared
        ' at the end.
        Dim pasta = AppDomain.CurrentDomain.BaseDirectory
        GetType(RenleTor.clsFuncoes).Assembly.GetTypes() ' the program is loaded before the update rewrites its files
        Dim servida = Path.Combine(Path.GetTempPath(), "renletor-update-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(servida)
        Dim esperado As New Dictionary(Of String, Byte())
        For Each nome In {"RenleTor.exe", "RenleTor.pdb", "RenleTor.xml"}
            Dim origem = Path.Combine(pasta, nome)
            ' When a file is absent from the output folder, its content becomes the UTF-8 text
            ' <doc>name</doc>, so each of the three names always has known bytes to compare
            ' afterwards.
            esperado(nome) = If(File.Exists(origem), File.ReadAllBytes(origem), Text.Encoding.UTF8.GetBytes("<doc>" & nome & "</doc>"))
            File.WriteAllBytes(Path.Combine(servida, nome & ".gz"), Gzip(esperado(nome)))
        Next
        ' python3 serves the temporary folder on loopback port 18765, the port given to Endereco
        ' below, so each name.gz is downloadable beside the address.
        Dim servidor = Process.Start(New ProcessStartInfo("python3", "-m http.server 18765 --bind 127.0.0.1 --directory " & servida) With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
        Endereco("http://127.0.0.1:18765/")
        Try
            ' There is no readiness check on the server: this pause is all that stands between its
            ' start and the first download.
            Threading.Thread.Sleep(1500)
            Sta(Sub()
                    Using r As New Respondedor("OK")
                        Dim f As New UpdateRenleTor.frmUpdate()
                        f.Show()
                        ' The click runs the start handler on this STA thread, so the form's
                        ' progress is only seen through its controls afterwards.
                        CType(Membro(f, "btnIniciar"), Button).PerformClick()
                        Dim limite = Now.AddSeconds(60)
                        ' DoEvents keeps this thread's messages flowing so the form can update and
                        ' its dialogs can be answered; after 60 seconds the loop gives up and the
                        ' assertion below reports the wrong caption.
                        Do Until CType(Membro(f, "btnok"), Button).Text = "&Concluído" OrElse Now > limite
                            Application.DoEvents()
                            Threading.Thread.Sleep(50)
                        Loop
                        Assert.Equal("&Concluído", CType(Membro(f, "btnok"), Button).Text)
                        Assert.Contains("O sistema foi atualizado com sucesso!", r.Todas())
                        f.Close()
                    End Using
                End Sub)
            ' Checked after the STA thread returns: every unpacked file must equal the bytes that
            ' were compressed, and its .gz must be gone.
            For Each par In esperado
                Assert.Equal(par.Value, File.ReadAllBytes(Path.Combine(pasta, par.Key)))
                Assert.False(File.Exists(Path.Combine(pasta, par.Key & ".gz")))
            Next
        Finally
            ' In Finally so the server process ends even when an assertion fails.
            servidor.Kill()
        End Try
    End Sub

    ' A download that fails (no server at the address) leaves the installed program as it was.
    <Fact>
    Public Sub Iniciar_DownloadFalha_MantemOProgramaInstalado()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RenleTor.exe")
        ' The installed executable's bytes before the attempt, compared at the end.
        Dim antes = File.ReadAllBytes(exe)
        ' Nothing listens on this port, so every download fails.
        Endereco("http://127.0.0.1:18766/")
        Sta(Sub()
                Using r As New Respondedor("OK")
                    Dim f As New UpdateRenleTor.frmUpdate()
                    f.Show()
                    CType(Membro(f, "btnIniciar"), Button).PerformClick()
                    ' The worker reports the three failed downloads on its own thread; once they are
                    ' answered, the screen's timer closes the window on the error.
                    Dim limite = Now.AddSeconds(60)
                    ' Mensagens.Count is read here without the responder's lock; the 60-second
                    ' limit is shared with the next loop.
                    Do While r.Mensagens.Count < 3 AndAlso Now < limite
                        Threading.Thread.Sleep(50)
                    Loop
                    ' Gives the last dialog time to close before waiting for the window.
                    Threading.Thread.Sleep(500)
                    ' The timer that closes the window only ticks while this thread pumps
                    ' messages, hence DoEvents.
                    Do Until f.IsDisposed OrElse Now > limite
                        Application.DoEvents()
                        Threading.Thread.Sleep(50)
                    Loop
                    Assert.DoesNotContain("O sistema foi atualizado com sucesso!", r.Todas())
                    ' Closes the window if the timer never did, so the thread can end.
                    If Not f.IsDisposed Then f.Close()
                End Using
            End Sub)
        Assert.Equal(antes, File.ReadAllBytes(exe))
    End Sub

    <Fact>
    Public Sub Iniciar_ComORenleTorAberto_Recusa()
        ' A copy of /bin/sleep named RenleTor, run for 30 seconds, puts a running process of that
        ' name beside the updater.
        Dim falso = Path.Combine(Path.GetTempPath(), "RenleTor")
        File.Copy("/bin/sleep", falso, True)
        Dim p = Process.Start(falso, "30")
        Try
            Threading.Thread.Sleep(300)
            Sta(Sub()
                    Using r As New Respondedor("OK")
                        Dim f As New UpdateRenleTor.frmUpdate()
                        f.Show()
                        CType(Membro(f, "btnIniciar"), Button).PerformClick()
                        ' Read right after the click: the refusal is expected to be shown and
                        ' answered within the click handler itself.
                        Assert.Contains("feche-o", r.Todas())
                        ' The start button staying visible shows the update did not begin.
                        Assert.True(CType(Membro(f, "btnIniciar"), Button).Visible)
                        f.Close()
                    End Using
                End Sub)
        Finally
            ' Ends the sleep process even when the test fails.
            p.Kill()
        End Try
    End Sub
End Class
