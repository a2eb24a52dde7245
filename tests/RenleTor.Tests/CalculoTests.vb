Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Threading

' The NF-e screen's tax work: an item typed in (frmEmisaoNfe.btnAdd) takes its IPI, PIS, COFINS, ICMS
' and interstate share from the product's Tributos/Nfe rows through the calculators; the item detail
' (btnDetalhar -> frmDetProduto) recomputes an item and writes it back to the screen's grid; the product
' picker, the nature-of-operation register and the additional-information text feed the screen.
<Collection("Programa")>
Public Class CalculoTests

    ''' <summary>
    ''' The mark is "CALC" followed by lower-case hex, and it is unique per instance. The picker
    ''' test searches with it lower-cased.
    ''' </summary>
    Private ReadOnly CodInterno As String = "CALC" & Guid.NewGuid().ToString("N").Substring(0, 8)
    ''' <summary>
    ''' Rodar fills this in from the inserted product. Produto and Apagar key on it, so they are
    ''' called only inside Rodar.
    ''' </summary>
    Private CodProd As Integer

    ' The product's tax rows as frmCadProduto stores them (codes and rates as text).
    Private Sub Produto(cstIpi As String, perIpi As String, cstPis As String, perPis As String, cstCofins As String, perCofins As String,
                        cst As String, icms As String, redBC As String, mvaST As String, icmsST As String, Optional perICMSUF As String = "", Optional perFCPUF As String = "")
        ' Removes the earlier rows first, so each case leaves exactly one Tributos row and one Nfe
        ' row for the product.
        Apagar()
        Sql("INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS) VALUES (@p0,@p1,@p2,'999',@p3,@p4,@p5,@p6)",
                 CodProd, cstIpi, perIpi, cstPis, perPis, cstCofins, perCofins)
        ' @p6 fills PerFCPUF and @p7 fills PerICMSUF, following the column list; the method's
        ' optional parameters come in the other order.
        Sql("INSERT INTO Nfe (CodProd, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, CFOP, ICMSST, NCM, Cest, PerFCPUF, PerICMSUF) " &
                 "VALUES (@p0,@p1,'0','3',@p2,@p3,'4','',@p4,'5102',@p5,'84713012','0100100',@p6,@p7)",
                 CodProd, cst, icms, redBC, mvaST, icmsST, perFCPUF, perICMSUF)
    End Sub

    Private Sub Apagar()
        Sql("DELETE FROM Tributos WHERE CodProd = @p0", CodProd)
        Sql("DELETE FROM Nfe WHERE CodProd = @p0", CodProd)
    End Sub

    ' The screen as the program reaches it: the default instance on this (STA) thread.
    Private Shared Function Tela() As Object
        Return FormPadrao("frmEmisaoNfe")
    End Function


    ' Types the test product's code (1000,00 each), quantity 1 and presses Adicionar; returns the item.
    Private Function Item(f As Object, crt As String) As DataRow
        ' CRT is set per item: "3" for the CST cases and "1" for the CSOSN cases.
        Membro(f, "txtCRT").Text = crt
        Membro(f, "txtCodPro").Text = CodInterno
        ' The Leave event runs before the quantity is typed, so the product's price and tax rows
        ' are loaded when btnAdd runs.
        Evento(f, "txtCodPro_Leave")
        Membro(f, "txtQtd").Text = "1"
        Evento(f, "btnAdd_Click")
        Dim tb As DataTable = Membro(f, "tbItens")
        ' Items pile up on one screen across cases, so the last row is the one just added.
        Return tb.Rows(tb.Rows.Count - 1)
    End Function

    Private Shared Function V(r As DataRow, coluna As String) As Decimal
        ' Goes through text, and CDec parses a string with the current culture.
        Return CDec(r(coluna).ToString)
    End Function


    ' Runs a test on the screen (Commerce segment) with a product of its own.
    Private Sub Rodar(corpo As Action(Of Object))
        RenleTor.modFuncoes.NanoBanco = "0"
        RenleTor.modFuncoes.NanoSegmento = "1"
        ' Valor 1000 with quantity 1 makes every base below 1000 before any reduction or MVA.
        Sql("INSERT INTO Produto (Nome, UnidadeMedida, Valor, CodigoInterno, CodigoBarra, Tipo, CodConfig) VALUES ('Produto de teste', 'UN', 1000, @p0, '', 'VENDA', 1)", CodInterno)
        CodProd = CInt(Sql("SELECT Codigo FROM Produto WHERE CodigoInterno = @p0", CodInterno))
        Try
            Sta(Sub()
                    Dim f = Tela()
                    Try
                        corpo(f)
                    Finally
                        f.Dispose()
                    End Try
                End Sub)
        Finally
            ' Runs even when an assertion fails. It removes the tax rows before the product row.
            Apagar()
            Sql("DELETE FROM Produto WHERE Codigo = @p0", CodProd)
        End Try
    End Sub

    <Fact>
    Public Sub IPI_TributadoNaBaseEIsentoSemValor()
        Rodar(Sub(f)
                  ' IPI CST 50 at 10 %: base 1000, value 1000 × 10 % = 100.
                  Produto("50", "10", "01", "0", "01", "0", "00", "18", "", "", "")
                  Dim r = Item(f, "3")
                  Assert.Equal({1000D, 10D, 100D}, {V(r, "VBCIPI"), V(r, "PerIPI"), V(r, "ValIPI")})
                  ' IPI does not enter the own ICMS base of a sale between taxpayers.
                  Assert.Equal(1000D, V(r, "VBCICMS"))

                  ' CST 52 with the same 10 % rate must leave base, rate and value at zero.
                  Produto("52", "10", "01", "0", "01", "0", "00", "18", "", "", "")
                  r = Item(f, "3")
                  Assert.Equal({0D, 0D, 0D}, {V(r, "VBCIPI"), V(r, "PerIPI"), V(r, "ValIPI")})
              End Sub)
    End Sub

    <Fact>
    Public Sub PISeCOFINS_AliquotaSoNosCSTsTributados()
        Rodar(Sub(f)
                  ' CST 01 and 99 give PIS 1000 × 1,65 % = 16,50 and COFINS 1000 × 7,6 % = 76. CST
                  ' 06 gives a zero base and zero values.
                  For Each caso In {({"01", "1,65", "7,6"}, {1000D, 16.5D, 1000D, 76D}),
                                    ({"99", "1,65", "7,6"}, {1000D, 16.5D, 1000D, 76D}),
                                    ({"06", "1,65", "7,6"}, {0D, 0D, 0D, 0D})}
                      Dim p = caso.Item1
                      Produto("", "", p(0), p(1), p(0), p(2), "00", "18", "", "", "")
                      Dim r = Item(f, "3")
                      Assert.Equal(caso.Item2, {V(r, "VBCPIS"), V(r, "valPIS"), V(r, "VBCCOFINS"), V(r, "valCOFINS")})
                  Next
              End Sub)
    End Sub

    <Fact>
    Public Sub ICMS_PorCSTeCSOSN()
        Rodar(Sub(f)
                  ' CST/CSOSN, CRT, ICMS %, base reduction %, MVA-ST %, ICMS-ST %, IPI % -> vBC, vICMS, vBCST, vICMSST
                  Dim casos = {({"00", "3", "18", "", "", "", ""}, {1000D, 180D, 0D, 0D}),
                               ({"10", "3", "18", "", "40", "18", ""}, {1000D, 180D, 1400D, 72D}),
                               ({"10", "3", "18", "", "40", "18", "10"}, {1000D, 180D, 1540D, 97.2D}),
                               ({"20", "3", "18", "10", "", "", ""}, {900D, 162D, 0D, 0D}),
                               ({"30", "3", "", "", "40", "18", ""}, {0D, 0D, 1400D, 252D}),
                               ({"40", "3", "18", "", "", "", ""}, {0D, 0D, 0D, 0D}),
                               ({"60", "3", "18", "", "40", "18", ""}, {0D, 0D, 0D, 0D}),
                               ({"70", "3", "18", "10", "40", "18", ""}, {900D, 162D, 1400D, 90D}),
                               ({"101", "1", "18", "", "", "", ""}, {0D, 0D, 0D, 0D}),
                               ({"201", "1", "12", "", "40", "18", ""}, {0D, 0D, 1400D, 132D}),
                               ({"900", "1", "18", "", "", "", ""}, {1000D, 180D, 0D, 0D})}
                  ' CST 10 with MVA 40 gives an ST base of 1000 × 1,40 = 1400 and ST of 1400 × 18
                  ' % − 180 own = 72. With IPI 10 % the ST base is 1100 × 1,40 = 1540, giving
                  ' 277,20 − 180 = 97,20. CST 20 reduces the base by 10 % to 900, so ICMS is 162.
                  ' CST 70 gives 252 − 162 = 90. CST 30 has no own rate, so ST is the full 252.
                  ' CSOSN 201 gives 252 − 1000 × 12 % = 132.
                  For Each caso In casos
                      Dim p = caso.Item1
                      ' The IPI CST is 50 only when the case carries an IPI rate; otherwise IPI is
                      ' left blank.
                      Produto(If(p(6) = "", "", "50"), p(6), "01", "0", "01", "0", p(0), p(2), p(3), p(4), p(5))
                      Dim r = Item(f, p(1))
                      Assert.Equal(p(0), r("CSTICMS").ToString)
                      ' All eleven items stay on the screen, so the txtICMS total checked after
                      ' the loop is 180+180+180+162+162+180 = 1044.
                      Assert.Equal(caso.Item2, {V(r, "VBCICMS"), V(r, "ValICMS"), V(r, "VBCST"), V(r, "ValICMSST")})
                  Next
                  ' The screen's totals follow the items.
                  Assert.Equal(180D + 180 + 180 + 162 + 162 + 180, CDec(Membro(f, "txtICMS").Text))
              End Sub)
    End Sub

    <Fact>
    Public Sub DIFAL_AliquotaInterestadualEPartilha()
        Rodar(Sub(f)
                  ' Own rate 12, destination internal rate 18 (PerICMSUF) and FCP 2 (PerFCPUF).
                  Produto("", "", "01", "0", "01", "0", "00", "12", "", "", "", "18", "2")
                  ' These three choices are made once and hold for every case in the loop.
                  Membro(f, "cboIdDest").SelectedIndex = 1
                  Membro(f, "cboIndIEDest").SelectedIndex = 2
                  Membro(f, "cboIndFinal").SelectedIndex = 1
                  ' From the Southeast to the Northeast 7 %, the other way 12 %; from 2019 on the whole
                  ' difference goes to the destination.
                  For Each caso In {({"SP", "BA"}, {7D, 100D, 130D, 0D}),
                                    ({"BA", "SP"}, {12D, 100D, 80D, 0D}),
                                    ({"SP", "ES"}, {7D, 100D, 130D, 0D})}
                      Membro(f, "cboUF").Text = caso.Item1(0)
                      Membro(f, "cboUFCli").Text = caso.Item1(1)
                      Dim r = Item(f, "3")
                      ' SP to BA uses 7 %: 1000 × (18 + 2 − 7) % = 130. BA to SP uses 12 %: 1000 ×
                      ' 8 % = 80. The share is 100 %, so the origin state gets 0.
                      Assert.Equal(caso.Item2, {V(r, "PerICMSInter"), V(r, "PerICMSInterPart"), V(r, "ValICMSUFDest"), V(r, "ValICMSUFRemet")})
                      ' FCP is 2 % of 1000, which is 20 in every case.
                      Assert.Equal(20D, V(r, "ValFCPUFDest"))
                  Next
              End Sub)
    End Sub

    <Fact>
    Public Sub DetalheDoItem_AlteraAliquotaEGravaNaGrade()
        Rodar(Sub(f)
                  Produto("", "", "01", "0", "01", "0", "00", "18", "", "", "")
                  Membro(f, "cboTipoAmb").Text = "2 - Homologação"
                  Item(f, "3")
                  ' Row 0 is the only item, and it is the one btnDetalhar opens.
                  Membro(f, "grd1").FocusedRowHandle = 0

                  ' The user opens the detail, changes the ICMS rate to 12 % and saves.
                  Dim vista As String = Nothing
                  Dim u = Usuario(Of RenleTor.frmDetProduto)(
                      Sub(d)
                          ' Records what the dialog shows before any edit: base and value with dot
                          ' thousands and comma decimals, the CFOP stored in Nfe, and the first
                          ' two characters of the CST choice.
                          vista = Membro(d, "txtBCIMCS").Text & "|" & Membro(d, "txtValICMS").Text & "|" & Membro(d, "lueCFOP").EditValue.ToString & "|" & Membro(d, "cboNfeCST").Text.Substring(0, 2)
                          Membro(d, "txtNfeICMS").Text = "12"
                          Membro(d, "btnSalvar").PerformClick()
                      End Sub)
                  Evento(f, "btnDetalhar_Click")
                  ' This wait is bounded. If the dialog action has not finished, vista stays
                  ' Nothing and the next assertion fails instead of the test hanging.
                  u.Join(5000)

                  Assert.Equal("1.000,00|180,00|5102|00", vista)
                  Dim r As DataRow = CType(Membro(f, "tbItens"), DataTable).Rows(0)
                  ' The new 12 % on the unchanged 1000 base gives 120.
                  Assert.Equal({12D, 1000D, 120D}, {V(r, "ICMS"), V(r, "VBCICMS"), V(r, "ValICMS")})
                  ' f is typed Object, so strCFOPDet is reached late-bound.
                  Assert.Equal("5102", f.strCFOPDet)
                  ' Calcular ran after the dialog: the invoice total of ICMS follows.
                  Assert.Equal(120D, CDec(Membro(f, "txtICMS").Text))
              End Sub)
    End Sub

    <Fact>
    Public Sub Produto_EscolhidoNaPesquisaEntraNoItem()
        Rodar(Sub(f)
                  Dim u = Usuario(Of RenleTor.frmProduto)(
                      Sub(d)
                          ' "CALC" is upper case in the stored code, so finding the product by the
                          ' lower-cased text shows the search ignores case.
                          Membro(d, "txtPesquisa").Text = CodInterno.ToLower
                          Membro(d, "GridView1").FocusedRowHandle = 0
                          Membro(d, "btnSelecionar").PerformClick()
                      End Sub)
                  Evento(f, "txtCodPro_ButtonClick")
                  u.Join(5000)
                  ' The price comes back formatted as "1000,00".
                  Assert.Equal({CodInterno, "Produto de teste", "1000,00"}, {Membro(f, "txtCodPro").Text, Membro(f, "txtNomePro").Text, Membro(f, "txtValor").Text})
              End Sub)
    End Sub

    <Fact>
    Public Sub NaturezaEDadosAdicionais_GravadosNosDialogosChegamATela()
        Dim natureza = "VENDA " & CodInterno
        ' The first emitter row. Its ObsCont is kept so the Finally block can put it back.
        Dim emitente = Sql("SELECT MIN(Codigo) FROM ConfigNfe")
        Dim obs0 = Sql("SELECT ObsCont FROM ConfigNfe WHERE Codigo = @p0", emitente)
        Try
            Rodar(Sub(f)
                      Dim u = Usuario(Of RenleTor.frmCadNatOpe)(
                          Sub(d)
                              Membro(d, "txtDescricao").Text = natureza
                              Membro(d, "btnSalvar").PerformClick()
                              ' Closing after saving returns to btnNatOpe_Click, and after that
                              ' cboNat must list the new description.
                              Membro(d, "btnFechar").PerformClick()
                          End Sub)
                      Evento(f, "btnNatOpe_Click")
                      u.Join(5000)
                      Dim itens As IEnumerable = Membro(f, "cboNat").Properties.Items
                      Assert.Contains(natureza, itens.Cast(Of Object).Select(Function(x) x.ToString))

                      ' Points the additional-information dialog at the emitter row read above.
                      RenleTor.modFuncoes.CodEmitente = CStr(emitente)
                      u = Usuario(Of RenleTor.frmDadosAdicionais)(
                          Sub(d)
                              Membro(d, "memObsCont").Text = "Texto " & natureza
                              Membro(d, "btnSalvar").PerformClick()
                          End Sub)
                      Evento(f, "btnCadInf_Click")
                      u.Join(5000)
                      ' Checks both the stored text and the screen field.
                      Assert.Equal("Texto " & natureza, Sql("SELECT ObsCont FROM ConfigNfe WHERE Codigo = @p0", emitente))
                      Assert.Equal("Texto " & natureza, Membro(f, "memContribuinte").Text)
                  End Sub)
        Finally
            ' This cleanup sits outside Rodar, so it still runs when Rodar throws.
            Sql("DELETE FROM NatOpe WHERE Descricao = @p0", natureza)
            ' If the first read gave Nothing, NULL is written back instead.
            Sql("UPDATE ConfigNfe SET ObsCont = @p0 WHERE Codigo = @p1", If(obs0, DBNull.Value), emitente)
        End Try
    End Sub

End Class
