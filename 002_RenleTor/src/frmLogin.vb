Imports System.IO
Imports System.Data.SqlClient

''' <summary>
''' Tela de entrada do sistema (MainForm da aplicação). Lê o modo do banco em ConfigBanco.txt,
''' valida usuário e senha, atualiza a estrutura do banco e abre o MDI. Fica oculta enquanto o
''' MDI estiver aberto e fecha junto com ele, encerrando a aplicação.
''' </summary>
Public Class frmLogin

    Private Sub frmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Formato gravado por clsBanco: "SQL = 0, ACCESS = 1|" na primeira linha e o modo
        ' seguido de "|" na segunda.
        Dim strArquivo As String = My.Application.Info.DirectoryPath & "\ConfigBanco.txt"
        If File.Exists(strArquivo) Then
            Dim strLinhas() As String = Split(LerArquivo(strArquivo, False).Replace(vbCr, ""), vbLf)
            If strLinhas.Length > 1 AndAlso strLinhas(1).Split("|"c)(0).Trim <> "" Then
                NanoBanco = strLinhas(1).Split("|"c)(0).Trim
            End If
        End If
    End Sub

    Private Sub btnEntrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEntrar.Click
        ' ValidarUsuario preenche CodUser, Login, Senha, UserNano, Nivel, CodConfig, SkinDoUsuario,
        ' DescricaoEmpresa e Master; quando falha já avisa "Usuário ou Senha Inválido!".
        If Not ValidarUsuario(txtLogin, txtSenha) Then Exit Sub

        If NanoBanco = "0" Then
            Mensalista = LerMensalista()
        End If

        ' Versão da estrutura do banco. Um banco novo ainda não tem a linha de ConfigNfe e
        ' recebe todas as atualizações a partir da 1.0.1.
        VersaoDoSistemaBanco = "1.0.0"
        Dim dtVersao As DataTable = CarregarDataTable("SELECT VerProc FROM ConfigNfe")
        If dtVersao IsNot Nothing AndAlso dtVersao.Rows.Count > 0 Then
            If dtVersao.Rows(0)("VerProc").ToString.Trim <> "" Then
                VersaoDoSistemaBanco = dtVersao.Rows(0)("VerProc").ToString.Trim
            End If
        End If
        clsBanco.GerenciaTabelas()

        Me.Hide()
        AddHandler MDI.FormClosed, AddressOf MDI_FormClosed
        MDI.Show()
    End Sub

    ''' <summary>Config.Mensalista da loja do usuário (modo SQL Server).</summary>
    Private Function LerMensalista() As Boolean
        Try
            Using cn As New SqlConnection(StringDeConexao)
                Using cmd As New SqlCommand("SELECT Mensalista FROM Config WHERE Codigo = @Codigo", cn)
                    cmd.Parameters.AddWithValue("@Codigo", CodConfig)
                    cn.Open()
                    Dim objValor As Object = cmd.ExecuteScalar()
                    If objValor Is Nothing OrElse IsDBNull(objValor) Then Return False
                    Return CBool(objValor)
                End Using
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub MDI_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        If Not Me.IsDisposed Then Me.Close()
    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub

End Class
