' The NF-e lists (frmConNfeTotal, frmConNfeItens, frmConCce, frmConInut), each through its own search
' against the SQL Server stand-in, with rows of an issuer of their own in March 2001 and one in April.
<Collection("Programa")>
Public Class ListasTests
    Implements IDisposable

    ''' <summary>
    ''' A random issuer code per instance; the rows carry it, so Dispose deletes only this test's
    ''' rows, and no ConfigNfe row is needed.
    ''' </summary>
    Private ReadOnly Emitente As Integer = New Random().Next(700000000, 799999999)
    Private ReadOnly Marco As Date = #3/1/2001#
    ''' <summary>
    ''' Same snapshot and restore of modFuncoes' public fields as in the constructor and Dispose
    ''' pair of EventoTests.
    ''' </summary>
    Private ReadOnly globais As Dictionary(Of Reflection.FieldInfo, Object) =
        GetType(RenleTor.modFuncoes).GetFields().ToDictionary(Function(f) f, Function(f) f.GetValue(Nothing))

    Public Sub New()
        RenleTor.modFuncoes.NanoBanco = "0"
        RenleTor.modFuncoes.CodEmitente = Emitente.ToString()
        RenleTor.modFuncoes.StatusEmitente = "HOMOLOGAÇÃO"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each tabela In {"TotalNfe", "ItensNfe", "Cce", "Inutilizacao"}
            Sql("DELETE FROM " & tabela & " WHERE CodEmitente = @p0", Emitente)
        Next
        For Each g In globais
            g.Key.SetValue(Nothing, g.Value)
        Next
    End Sub

    ' Shows the list, searches March 2001 (or the month given) and hands the grid's view to the check.
    Private Sub Listar(f As Form, verificar As Action(Of Object), Optional inicio As Date = Nothing)
        ' A Date left as Nothing is #1/1/0001#, so the comparison holds exactly when no month was
        ' passed.
        If inicio = Nothing Then inicio = Marco
        Sta(Sub()
                f.Show()
                Application.DoEvents()
                Membro(f, "dtInicial").DateTime = inicio
                ' One month on, less a day: 3/1/2001 gives 3/31/2001; note 102, at 3/31 15:00, is
                ' still listed, so the search takes in the whole last day.
                Membro(f, "dtFinal").DateTime = inicio.AddMonths(1).AddDays(-1)
                Membro(f, "btnPesquisar").PerformClick()
                Application.DoEvents()
                Try
                    ' The grid view is handed over as Object, so the checks call RowCount,
                    ' GetRowCellValue and Columns late-bound.
                    verificar(Membro(f, "GridView1"))
                Finally
                    ' The form closes even when a check fails.
                    f.Close()
                End Try
            End Sub)
    End Sub

    ' An NF-e of this issuer with one item; situacao "OK" = authorised, "PENDENTE" = a draft.
    Private Sub Nota(codOrdem As Integer, numero As String, emissao As Date, valor As Decimal, Optional status As String = "HOMOLOGAÇÃO", Optional situacao As String = "OK")
        ' VProd and VNF both take the value, so the note total equals the item total.
        Sql("INSERT INTO TotalNfe (CodOrdem, NumNF, Serie, DEmi, NomeDest, VProd, VNF, CodConfig, CodEmitente, StatusEmitente, Status) VALUES (@p0, @p1, '1', @p2, 'CLIENTE', @p3, @p3, 1, @p4, @p5, @p6)",
            codOrdem, numero, emissao, valor, Emitente, status, situacao)
        ' Quantity 2 at half the value each, so the item's VProd equals the note's value.
        Sql("INSERT INTO ItensNfe (CodOrdem, Produto, QCom, VUnCom, VProd, CodConfig, CodEmitente, StatusEmitente) VALUES (@p0, @p1, 2, @p2, @p3, 1, @p4, @p5)",
            codOrdem, "PRODUTO " & numero, valor / 2, valor, Emitente, status)
    End Sub

    <Fact>
    Public Sub TotaisListamAsNotasDoMesComASoma()
        ' Only 101 and 102 should list: 103 is in April, 104 is of the other environment and 105
        ' is a draft; the VNF sum is 100.5 + 200 = 300.5.
        Nota(1, "101", Marco.AddDays(4), 100.5D)
        Nota(2, "102", Marco.AddDays(30).AddHours(15), 200D)
        Nota(3, "103", Marco.AddMonths(1).AddDays(2), 999D)
        Nota(4, "104", Marco.AddDays(10), 50D, "PRODUÇÃO")
        Nota(5, "105", Marco.AddDays(12), 70D, situacao:="PENDENTE")
        Listar(New RenleTor.frmConNfeTotal(), Sub(v)
                                                  Assert.Equal(2, v.RowCount)
                                                  Assert.Equal("101", v.GetRowCellValue(0, "NumNF"))
                                                  Assert.Equal("102", v.GetRowCellValue(1, "NumNF"))
                                                  Assert.Equal(300.5D, CDec(v.Columns("VNF").SummaryItem.SummaryValue))
                                              End Sub)
        ' January 2001 holds none of this issuer's notes, so the grid is empty.
        Listar(New RenleTor.frmConNfeTotal(), Sub(v) Assert.Equal(0, v.RowCount), #1/1/2001#)
    End Sub

    <Fact>
    Public Sub ItensListamOsItensDasNotasDoMes()
        Nota(1, "201", Marco.AddDays(4), 80D)
        Nota(2, "202", Marco.AddMonths(1), 999D)
        ' The draft's item is left out like the April one, so only note 201's item remains.
        Nota(3, "203", Marco.AddDays(8), 70D, situacao:="PENDENTE")
        Listar(New RenleTor.frmConNfeItens(), Sub(v)
                                                  Assert.Equal(1, v.RowCount)
                                                  Assert.Equal("PRODUTO 201", v.GetRowCellValue(0, "Produto"))
                                                  Assert.Equal(80D, CDec(v.Columns("VProd").SummaryItem.SummaryValue))
                                              End Sub)
    End Sub

    <Fact>
    Public Sub EventosListamCartasOuCancelamentosConformeATag()
        For Each ev In {New With {.Desc = "Carta de Correcao", .Dia = Marco.AddDays(1), .Texto = "CORRIGE ENDERECO"},
                        New With {.Desc = "Carta de Correcao", .Dia = Marco.AddMonths(1), .Texto = "FORA DO PERIODO"},
                        New With {.Desc = "Cancelamento", .Dia = Marco.AddDays(2), .Texto = "ERRO DE DIGITACAO"}}
            ' Two letters (one of them in April) and one cancellation, all for the same order and
            ' key.
            Sql("INSERT INTO Cce (CodOrdem, Chave, DEmi, HEmi, NumSeqEvento, DescEvento, Correcao, CodEmitente, StatusEmitente) VALUES (1, '3501', @p0, '10:00:00', '1', @p1, @p2, @p3, 'HOMOLOGAÇÃO')",
                ev.Dia, ev.Desc, ev.Texto, Emitente)
        Next
        For Each caso In {New With {.Tag = "CCe", .Texto = "CORRIGE ENDERECO"}, New With {.Tag = "Cancelamento", .Texto = "ERRO DE DIGITACAO"}}
            ' The form's Tag picks which kind of event the list shows; within March each kind has
            ' exactly one row.
            Listar(New RenleTor.frmConCce() With {.Tag = caso.Tag}, Sub(v)
                                                                       Assert.Equal(1, v.RowCount)
                                                                       Assert.Equal(caso.Texto, v.GetRowCellValue(0, "Correcao"))
                                                                   End Sub)
        Next
    End Sub

    <Fact>
    Public Sub InutilizacoesListamAsFaixasDoMesComOsNumeros()
        For Each faixa In {New With {.Ini = 10, .Fim = 12, .Dia = Marco.AddDays(5)},
                           New With {.Ini = 20, .Fim = 20, .Dia = Marco.AddDays(6)},
                           New With {.Ini = 30, .Fim = 39, .Dia = Marco.AddMonths(1)}}
            Sql("INSERT INTO Inutilizacao (NumInicial, NumFinal, Data, Serie, Motivo, CodEmitente, StatusEmitente) VALUES (@p0, @p1, @p2, '1', 'NUMERACAO PULADA', @p3, 'HOMOLOGAÇÃO')",
                faixa.Ini, faixa.Fim, faixa.Dia, Emitente)
        Next
        Listar(New RenleTor.frmConInut(), Sub(v)
                                              Assert.Equal(2, v.RowCount)
                                              ' Qtd sums the numbers in each range: 10 to 12 gives
                                              ' 3 and 20 to 20 gives 1, for 4; the April range 30
                                              ' to 39 stays out.
                                              Assert.Equal(4, CInt(v.Columns("Qtd").SummaryItem.SummaryValue))
                                          End Sub)
    End Sub

End Class
