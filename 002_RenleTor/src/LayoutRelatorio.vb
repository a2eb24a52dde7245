''' <summary>
''' Places the text, caption and image objects of the report classes (CrystalReport1,
''' CrystalReport2). Positions are given in points and stored in twips.
''' </summary>
Public Class LayoutRelatorio
    Private intRotulo As Integer

    ''' <summary>
    ''' A boxed cell: a small caption above its value object. The caption is named NomeLegenda
    ''' when given, otherwise TextN.
    ''' </summary>
    Public Sub Campo(ByVal Secao As CrystalDecisions.CrystalReports.Engine.Section, ByVal Legenda As String, ByVal Nome As String, ByVal X As Single, ByVal Y As Single, ByVal Largura As Single, Optional ByVal NomeLegenda As String = "")
        Dim Caixa = Rotulo(Secao, Legenda, X, Y, Largura, 5.5, False, NomeLegenda)
        Caixa.Height = 22 * 20
        Caixa.Border = True
        Valor(Secao, Nome, X, Y + 7, Largura, 7.5)
    End Sub

    Public Sub Titulo(ByVal Secao As CrystalDecisions.CrystalReports.Engine.Section, ByVal Texto As String, ByVal Y As Single)
        Rotulo(Secao, Texto, 0, Y, 539, 7, True)
    End Sub

    ''' <summary>A fixed text. Unnamed ones are numbered Text1, Text2... skipping Text15, the
    ''' tpNF field of the DANFE.</summary>
    Public Function Rotulo(ByVal Secao As CrystalDecisions.CrystalReports.Engine.Section, ByVal Texto As String, ByVal X As Single, ByVal Y As Single, ByVal Largura As Single, ByVal Tamanho As Single, ByVal Negrito As Boolean, Optional ByVal Nome As String = "") As CrystalDecisions.CrystalReports.Engine.TextObject
        If Nome = "" Then
            intRotulo += 1
            If intRotulo = 15 Then intRotulo += 1
            Nome = "Text" & intRotulo
        End If
        Rotulo = Valor(Secao, Nome, X, Y, Largura, Tamanho, Negrito)
        Rotulo.Text = Texto
    End Function

    Public Function Valor(ByVal Secao As CrystalDecisions.CrystalReports.Engine.Section, ByVal Nome As String, ByVal X As Single, ByVal Y As Single, ByVal Largura As Single, Optional ByVal Tamanho As Single = 8.0F, Optional ByVal Negrito As Boolean = False) As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim Obj As New CrystalDecisions.CrystalReports.Engine.TextObject With {.Name = Nome, .Left = X * 20, .Top = Y * 20, .Width = Largura * 20, .Height = Tamanho * 25,
            .Font = New Font("Arial", Tamanho, If(Negrito, FontStyle.Bold, FontStyle.Regular))}
        Secao.ReportObjects.Add(Obj)
        Return Obj
    End Function

    Public Sub Imagem(ByVal Secao As CrystalDecisions.CrystalReports.Engine.Section, ByVal Nome As String, ByVal Campo As String, ByVal X As Single, ByVal Y As Single, ByVal Largura As Single, ByVal Altura As Single)
        Secao.ReportObjects.Add(New CrystalDecisions.CrystalReports.Engine.BlobFieldObject With {.Name = Nome, .DataSource = Campo, .Left = X * 20, .Top = Y * 20, .Width = Largura * 20, .Height = Altura * 20})
    End Sub
End Class
