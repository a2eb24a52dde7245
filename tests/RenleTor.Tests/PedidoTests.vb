' An invoiced order of the back-office (Total, its Pedido items, ContaReceber installments) brought
' into the NF-e screen in its default "Pedido" mode, segment "0": typing its number in Nº Pedido and
' leaving the field loads the customer, the items with their taxes and the installments.
<Collection("Programa")>
Public Class PedidoTests

    Private Shared ReadOnly Sorteio As New Random()
    Private Shared ReadOnly Pasta As String = Path.Combine(Path.GetTempPath(), "renletor-ped-" & Guid.NewGuid().ToString("N").Substring(0, 8))

    Private Class Cenario
        Public CodConfig As Integer
        Public CodEmitente As Integer
        Public CodPedido As Integer
        Public CodigoAut As String
    End Class

    ' A valid CPF of its own, with its mask: the order finds its customer by it.
    Private Shared Function NovoCpf() As String
        Dim d = Sorteio.Next(100000000, 999999999).ToString()
        For n = 0 To 1
            Dim soma = 0
            For i = 0 To d.Length - 1
                soma += Val(d(i)) * (d.Length + 1 - i)
            Next
            d &= If(soma Mod 11 < 2, 0, 11 - soma Mod 11)
        Next
        Return d.Substring(0, 3) & "." & d.Substring(3, 3) & "." & d.Substring(6, 3) & "-" & d.Substring(9)
    End Function

    ' A store with its issuer (the test certificate), a customer, a product with its tax rows (keyed by
    ' CodigoAut) and an invoiced order of two units at 12,50 with two installments.
    Private Shared Sub Preparar(c As Cenario, Optional codigoBarra As String = "")
        Dim marca = "PED" & Sorteio.Next(100000, 999999)
        c.CodConfig = LojaDeTeste(marca, Sorteio.Next(100, 900), Pasta, c.CodEmitente)
        Dim cpf = NovoCpf()
        Sql("INSERT INTO Cliente (Nome, RG, CPF, Endereco, Numero, Bairro, Cep, Cidade, Estado, Telefone, CodMunicipio, CodPais, NomePais, CodConfig, Inativo) " &
            "VALUES (@p0, '', @p1, 'RUA DOS TESTES', '123', 'CENTRO', '13330-250', 'INDAIATUBA', 'SP', '1933330000', '3520509', '1058', 'BRASIL', @p2, 0)", "JOAO " & marca, cpf, c.CodConfig)
        c.CodigoAut = CStr(Sorteio.Next(900000000, 999999999))
        Dim produto = ProdutoDeTeste(marca, 12.5D, codigoBarra, c.CodConfig, marca, c.CodigoAut, "73181500")
        Sql("INSERT INTO Total (Data, Total, Desconto, CodConfig, Status, CPF, CodigoPedido) VALUES (@p0, 25, '', @p1, 'Faturado', @p2, @p3)", Date.Today, c.CodConfig, cpf, marca)
        c.CodPedido = CInt(Sql("SELECT Codigo FROM Total WHERE CodigoPedido = @p0", marca))
        Sql("INSERT INTO Pedido (Cod, Qtd, Produto, ValorUnitario, ValorTotal, CodigoPeca, CodigoProduto, Autorizado, CodConfig) VALUES (@p0, 2, @p1, 12.5, 25, @p1, @p2, 1, @p3)",
            c.CodPedido, marca, CStr(produto), c.CodConfig)
        For i = 1 To 2
            Sql("INSERT INTO ContaReceber (Cod, Vencimeto, ValorParcela, CodConfig) VALUES (@p0, @p1, 12.5, @p2)", c.CodPedido, Date.Today.AddMonths(i), c.CodConfig)
        Next
    End Sub

    Private Shared Sub Apagar(c As Cenario)
        ApagarEmitente(c.CodEmitente)
        Sql("DELETE FROM Tributos WHERE CodProd = @p0", CInt(c.CodigoAut))
        Sql("DELETE FROM Nfe WHERE CodProd = @p0", CInt(c.CodigoAut))
        For Each tabela In {"Produto", "Cliente", "Total", "Pedido", "ContaReceber", "Config"}
            Sql("DELETE FROM " & tabela & If(tabela = "Config", " WHERE Codigo = @p0", " WHERE CodConfig = @p0"), c.CodConfig)
        Next
    End Sub

    ' Nº Pedido typed and left, as a user does.
    Private Shared Sub Digitar(f As RenleTor.frmEmisaoNfe, c As Cenario)
        Membro(f, "txtCodPed").Text = CStr(c.CodPedido)
        Evento(f, "txtCodPed_Leave")
    End Sub

    ' The order brings its customer, its item with its taxes, the total and the two installments,
    ' with no message on the way.
    <Fact>
    Public Sub PedidoDigitado_TrazClienteItensTotalEParcelas()
        Sta(Sub()
                Dim c As New Cenario
                Try
                    Preparar(c)
                    Using r As New Respondedor("OK")
                        Dim f = TelaDeEmissao()
                        Digitar(f, c)
                        Assert.Equal("", r.Todas())
                        Assert.StartsWith("JOAO PED", Membro(f, "txtNomeCli").Text)
                        Assert.Equal(Sql("SELECT CPF FROM Total WHERE Codigo = @p0", c.CodPedido), Membro(f, "txtCPF").Text)
                        Dim itens = CType(Membro(f, "tbItens"), DataTable)
                        Assert.Equal(1, itens.Rows.Count)
                        Assert.Equal(c.CodigoAut, itens.Rows(0)("CodigoProduto").ToString)
                        Assert.Equal(25.0, CDbl(itens.Rows(0)("ValorTotal")))
                        Assert.Equal("OK", itens.Rows(0)("Ok").ToString)
                        Assert.Equal(25.0, CDbl(Membro(f, "txtTotalNota").Text))
                        Assert.Equal(1, Membro(f, "cboIndPag").SelectedIndex)
                        Dim parcelas = CType(Membro(f, "tbDup"), DataTable)
                        Assert.Equal(2, parcelas.Rows.Count)
                        Assert.Equal(Date.Today.AddMonths(2).ToString("dd/MM/yyyy"), parcelas.Rows(1)("Data").ToString)
                        Assert.Equal(12.5, CDbl(parcelas.Rows(1)("Valor")))
                    End Using
                Finally
                    Apagar(c)
                End Try
            End Sub)
    End Sub

    ' Emitir gets the order's NF-e authorised by SEFAZ; the same order typed again is refused as used.
    <Fact>
    Public Sub PedidoEmitido_AutorizadoEDepoisRecusadoComoJaUsado()
        Sta(Sub()
                Dim c As New Cenario
                Try
                    Preparar(c)
                    Using r As New Respondedor("Fechar", "OK")
                        Dim f = TelaDeEmissao()
                        Digitar(f, c)
                        Evento(f, "btnEmitir_ItemClick")
                        Assert.Equal("OK", Sql("SELECT Status FROM TotalNfe WHERE CodEmitente = @p0", c.CodEmitente))
                        r.Mensagens.Clear()
                        Dim g = TelaDeEmissao()
                        Digitar(g, c)
                        Assert.Contains("Pedido Nº " & c.CodPedido & " já usado em uma NF-e!", r.Todas())
                        Assert.Equal("", Membro(g, "txtCodPed").Text)
                        Assert.Equal(0, CType(Membro(g, "tbItens"), DataTable).Rows.Count)
                    End Using
                Finally
                    Apagar(c)
                End Try
            End Sub)
    End Sub

    ' An item whose barcode fails the GTIN check asks through frmCodBarraInvalido: Não clears the
    ' screen, Sim keeps the item without the barcode.
    <Fact>
    Public Sub CodigoDeBarrasInvalido_NaoLimpaSimMantemSemOCodigo()
        Sta(Sub()
                Dim c As New Cenario
                Try
                    Preparar(c, "7891234567890")
                    Dim f = TelaDeEmissao()
                    Using r As New Respondedor("Não", "OK")
                        Digitar(f, c)
                        Assert.Contains("Código de Barras Inválido", r.Todas())
                        Assert.Equal(0, CType(Membro(f, "tbItens"), DataTable).Rows.Count)
                    End Using
                    Using r As New Respondedor("Sim", "OK")
                        Digitar(f, c)
                        Dim itens = CType(Membro(f, "tbItens"), DataTable)
                        Assert.Equal(1, itens.Rows.Count)
                        Assert.Equal("", itens.Rows(0)("CodigoBarra").ToString)
                    End Using
                Finally
                    Apagar(c)
                End Try
            End Sub)
    End Sub

End Class
