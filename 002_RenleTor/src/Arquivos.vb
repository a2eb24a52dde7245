Imports System.IO
Imports System.Text

''' <summary>
''' Gravação dos arquivos de texto gerados pelo sistema (XML da NF-e, de eventos e de
''' inutilização). O conteúdo é gravado em UTF-8, a codificação declarada no cabeçalho dos XML.
''' </summary>
Public Class Arquivos

    ''' <summary>
    ''' Grava parConteudo em parCaminho. Com parAcrescentar = False o arquivo é substituído; com
    ''' True o texto é acrescentado ao final. A pasta é criada quando ainda não existe.
    ''' </summary>
    Public Shared Sub SalvarArquivo(ByVal parConteudo As String, ByVal parCaminho As String, ByVal parAcrescentar As Boolean)
        Dim strPasta As String = Path.GetDirectoryName(parCaminho)
        If strPasta <> "" AndAlso Not Directory.Exists(strPasta) Then
            Directory.CreateDirectory(strPasta)
        End If
        Using sw As New StreamWriter(parCaminho, parAcrescentar, New UTF8Encoding(False))
            sw.Write(parConteudo)
        End Using
    End Sub

End Class
