Imports System.Data.SqlClient
Imports System.Threading
Imports RenleTor

' The program's database work through the SQL Server stand-in (stubs/SqlServer, started by
' stubs/services.sh): clsFuncoes' functions, a TableAdapter, clsBanco.GerenciaTabelas on a new
' database made from Schema.sql, ArquivoNfeXml's OPENXML batch, SQL errors and the online server.
<Collection("Programa")>
Public Class SqlServerTests

    ''' <summary>
    ''' A tag unique to this run: "T" plus the first 8 of the 32 hex digits of a new GUID. Every row
    ''' and database these tests create carries it, so runs sharing one server don't touch each
    ''' other's data, and cleanup deletes only this run's rows.
    ''' </summary>
    Private Shared ReadOnly Marca As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 8)

    ''' <summary>
    ''' Reaches the program's settings object by reflection. It loads the type
    ''' RenleTor.My.MySettings from the assembly that holds dsJalteTor and reads its shared Default
    ''' property. The settings are indexed by name, which lets a test read and overwrite
    ''' "StringMySQL".
    ''' </summary>
    Private Shared Function Ajustes() As System.Configuration.ApplicationSettingsBase
        Return CType(GetType(dsJalteTor).Assembly.GetType("RenleTor.My.MySettings").GetProperty("Default").GetValue(Nothing),
                     System.Configuration.ApplicationSettingsBase)
    End Function

    ''' <summary>
    ''' Climbs from the test binary's folder to the first ancestor that has stubs/services.sh, the
    ''' repository root where Schema.sql is found. If no ancestor has it, d becomes Nothing and
    ''' d.FullName throws.
    ''' </summary>
    Private Shared Function Repo() As String
        Dim d = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(d.FullName, "stubs", "services.sh"))
            d = d.Parent
        Loop
        Return d.FullName
    End Function

    ''' <summary>
    ''' Opens its own connection and runs sql as one batch, discarding any results. It bypasses the
    ''' program's error dialogs, so a failing statement throws here. Using closes the connection
    ''' even when it throws.
    ''' </summary>
    Private Shared Sub Executar(conexao As String, sql As String)
        Using cn As New SqlConnection(conexao), cmd As New SqlCommand(sql, cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Runs body on an STA thread. A failing statement shows a message box (ExecutaSQL, CriarBancoSQL) or
    ' frmErro (clsFuncoes' functions): those are recorded and closed; other windows are left alone.
    Private Shared Function Dialogos(body As Action) As List(Of String)
        ' Filled inside Invoke, so on the thread that owns the forms, and read only after Sta has
        ' returned.
        Dim vistos As New List(Of String)
        ' Set in the Finally so the watcher's loop ends whether body passes or throws. The thread
        ' is a background thread, so it cannot keep the test process alive.
        Dim fim = False
        Dim vigia As New Thread(Sub()
                                    Do Until fim
                                        Thread.Sleep(150)
                                        Try
                                            ' Every 150 ms it takes a snapshot of the open forms
                                            ' that are either named frmErro or whose type name
                                            ' contains MessageBox. ToArray is needed because
                                            ' closing a form changes OpenForms during the loop.
                                            ' Any exception, such as a form disposed between the
                                            ' snapshot and Invoke, is swallowed, and the next poll
                                            ' tries again.
                                            For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Name = "frmErro" OrElse x.GetType().Name.Contains("MessageBox")).ToArray()
                                                f.Invoke(Sub()
                                                             ' The text comes from the private field msgbox_text
                                                             ' when the form has one, otherwise from the caption.
                                                             ' Close ends the modal call, so body can continue
                                                             ' past the failing statement.
                                                             If f.Visible Then vistos.Add(If(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)?.GetValue(f), f.Text).ToString()) : f.Close()
                                                         End Sub)
                                            Next
                                        Catch
                                        End Try
                                    Loop
                                End Sub) With {.IsBackground = True}
        vigia.Start()
        Try
            Sta(body)
        Finally
            fim = True
        End Try
        ' Tests assert this list is empty, so any error dialog fails the test and its text shows
        ' in the failure.
        Return vistos
    End Function

    <Fact>
    Public Sub CarregarDataTable_LeDataBitEDecimalGravadosPorInserirEAtualizar()
        modFuncoes.NanoBanco = "0"
        Dim dt As DataTable = Nothing
        Try
            Assert.Empty(Dialogos(Sub()
                                      ' The asserts below expect the quoted literals to be read
                                      ' day before month, and the Date concatenated through its
                                      ' default string form to come back unchanged.
                                      Assert.True(clsFuncoes.Inserir("INSERT INTO Cheque (CodPed, Cliente, Valor, Vencimento, Data, RecebidoOK, CodConfig) " &
                                                                     "VALUES ('1', '" & Marca & "', 1234.56, '05/03/2026', '" & New Date(2026, 2, 1) & "', 'False', 1)"))
                                      ' The filter on RecebidoOK = 'False' matches only the row
                                      ' just inserted. The Recebimento literal carries a time,
                                      ' which must survive as the hour and minute checked below.
                                      Assert.True(clsFuncoes.Atualizar("UPDATE Cheque SET RecebidoOK = 'True', Recebimento = '07/03/2026 14:30:00' " &
                                                                       "WHERE Cliente = '" & Marca & "' AND RecebidoOK = 'False'"))
                                      ' dt is assigned inside the lambda and read after Dialogos
                                      ' returns, once the thread running body has finished.
                                      dt = clsFuncoes.CarregarDataTable("SELECT Valor, Vencimento, Data, RecebidoOK, Recebimento FROM Cheque WHERE Cliente = '" & Marca & "'")
                                  End Sub))

            Assert.Equal(1, dt.Rows.Count)
            ' Each column comes back as its stored type: decimal, date and bit convert back
            ' without loss.
            Assert.Equal(1234.56D, CDec(dt.Rows(0)("Valor")))
            Assert.Equal(New Date(2026, 3, 5), CDate(dt.Rows(0)("Vencimento")))
            Assert.Equal(New Date(2026, 2, 1), CDate(dt.Rows(0)("Data")))
            Assert.True(CBool(dt.Rows(0)("RecebidoOK")))
            Assert.Equal(New Date(2026, 3, 7, 14, 30, 0), CDate(dt.Rows(0)("Recebimento")))
        Finally
            ' Runs even when an assert fails, and goes through Executar so a failing DELETE throws
            ' instead of opening a dialog.
            Executar(modFuncoes.StringDeConexao, "DELETE FROM Cheque WHERE Cliente = '" & Marca & "'")
        End Try
    End Sub

    <Fact>
    Public Sub ChequeTableAdapter_InsereLeAlteraEExclui()
        Dim ta As New dsJalteTorTableAdapters.ChequeTableAdapter()
        Dim venc = New Date(2026, 4, 10)
        ' The return value is the number of rows inserted. The "TA" suffix keeps this row apart
        ' from the other tests' rows with the same tag, and Nothing for Recebimento is stored as
        ' NULL.
        Assert.Equal(1, ta.Insert("2", Marca & "TA", 10.5D, venc, Date.Today, "DOC", "BANCO", "QUEM", False, Nothing, 1))

        Dim tabela = ta.GetData()
        ' IsClienteNull is tested first because reading Cliente from a null cell of a typed row
        ' throws. Single fails on zero or several matches.
        Dim linha = tabela.Rows.Cast(Of dsJalteTor.ChequeRow)().Where(Function(r) Not r.IsClienteNull AndAlso r.Cliente = Marca & "TA").Single()
        Assert.Equal(10.5D, linha.Valor)
        Assert.Equal(venc, linha.Vencimento)
        Assert.True(linha.IsRecebimentoNull)

        linha.RecebidoOK = True
        linha.Valor = 11.25D
        ' Changing a row's fields marks it Modified, so Update sends one UPDATE and returns the
        ' rows affected.
        Assert.Equal(1, ta.Update(linha))
        ' A fresh GetData reads from the server again, so the value checked is the stored one, not
        ' the row held in memory.
        Assert.Equal(11.25D, ta.GetData().FindByCodigo(linha.Codigo).Valor)

        Dim t2 = ta.GetData()
        ' Delete only marks the row; Update(t2) then sends the DELETE, which also removes this
        ' test's row.
        t2.FindByCodigo(linha.Codigo).Delete()
        Assert.Equal(1, ta.Update(t2))
        ' FindByCodigo gives Nothing when the key is gone.
        Assert.Null(ta.GetData().FindByCodigo(linha.Codigo))
    End Sub

    <Fact>
    Public Sub ErroDoBanco_ChegaAoChamadorComoSqlException()
        Dim ta As New dsJalteTorTableAdapters.ChequeTableAdapter()
        ' CodPed is varchar(10)
        Dim ex = Assert.Throws(Of SqlException)(Sub() ta.Insert("12345678901", Marca, 1D, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, 1))
        ' The number SQL Server reports when string data would be truncated.
        Assert.Equal(8152, ex.Number)
        Assert.Contains("CodPed", ex.Message)
    End Sub

    <Fact>
    Public Sub ServidorOnline_RecusaTodoLogin()
        ' Cleared first so that True afterwards proves the failed login set it. The online
        ' functions report the refusal through this flag, an empty table and False instead of
        ' throwing.
        modFuncoes.ErroConexaoOnline = False
        Dim dt = clsFuncoes.DataTableOnline("SELECT 1 AS Um")
        Assert.True(modFuncoes.ErroConexaoOnline)
        Assert.Equal(0, dt.Rows.Count)
        Assert.False(clsFuncoes.ExecCmdOnline("SELECT 1"))
    End Sub

    <Fact>
    Public Sub ArquivoNfeXml_DevolveLinhasEColunasDoXml()
        ' Two items: item 2 has a cProd longer than 10 characters, and each item has a different
        ' ICMS group, ICMS00 and ICMSSN102.
        Dim xml = "<?xml version=""1.0"" encoding=""UTF-8""?><nfeProc xmlns=""http://www.portalfiscal.inf.br/nfe"" versao=""3.10"">" &
                  "<NFe xmlns=""http://www.portalfiscal.inf.br/nfe""><infNFe Id=""NFe35260511222333000181550010000000011000000010"" versao=""3.10"">" &
                  "<det nItem=""1""><prod><cProd>A1</cProd><xProd>PARAFUSO</xProd><vProd>10.00</vProd></prod>" &
                  "<imposto><ICMS><ICMS00><orig>0</orig><CST>00</CST></ICMS00></ICMS></imposto></det>" &
                  "<det nItem=""2""><prod><cProd>B2-CODIGO-LONGO</cProd><xProd>PORCA</xProd><vProd>2.50</vProd></prod>" &
                  "<imposto><ICMS><ICMSSN102><orig>0</orig><CSOSN>102</CSOSN></ICMSSN102></ICMS></imposto></det></infNFe></NFe></nfeProc>"

        Dim prod As DataTable = Nothing, det As DataTable = Nothing
        Assert.Empty(Dialogos(Sub()
                                  ' The third argument is an OPENXML WITH schema: nItem comes from
                                  ' the parent det's attribute through '../@nItem', and cProd
                                  ' varchar(10) cuts "B2-CODIGO-LONGO" to its first 10 characters,
                                  ' "B2-CODIGO-". The fourth argument is appended as a filter that
                                  ' keeps only item 2.
                                  prod = clsFuncoes.ArquivoNfeXml(xml, "/nfeProc/NFe/infNFe/det/prod", "nItem varchar(3) '../@nItem', cProd varchar(10), xProd varchar(100), vProd varchar(18)", " where nItem = '2'")
                                  ' With an empty schema and filter, the result is OPENXML's edge
                                  ' table, one row per node.
                                  det = clsFuncoes.ArquivoNfeXml(xml, "/nfeProc/NFe/infNFe/det", "", "")
                              End Sub))
        Assert.Equal({"nItem", "cProd", "xProd", "vProd"}, prod.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal(1, prod.Rows.Count)
        ' Every value is text because each column is declared varchar, so vProd keeps "2.50" as
        ' written.
        Assert.Equal({"2", "B2-CODIGO-", "PORCA", "2.50"}, prod.Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray())

        ' Without WITH: the edge table GerarDanfe walks (an attribute's value on the next row; an ICMS group's name on the row after ICMS)
        Dim nomes = det.Rows.Cast(Of DataRow).Select(Function(r) r("localname").ToString()).ToList()
        ' The first IndexOf finds item 1's nItem attribute; searching again from the next row
        ' finds item 2's. If the first is at row 5, the second search starts at 6.
        Dim i = nomes.IndexOf("nItem", nomes.IndexOf("nItem") + 1)
        Assert.Equal("2", CStr(det.Rows(i + 1)("text")))
        ' The last ICMS element belongs to item 2, so the row after it names ICMSSN102.
        Assert.Equal("ICMSSN102", nomes(nomes.LastIndexOf("ICMS") + 1))
    End Sub

    <Fact>
    Public Sub GerenciaTabelas_LevaBancoNovoDoSchemaAte205()
        Dim banco = "RenleTorMig" & Marca
        ' Saved so the Finally can restore them; other tests in the "Programa" collection read the
        ' same globals and setting.
        Dim conexao0 = modFuncoes.StringDeConexao, nome0 = modFuncoes.NomeDoBancoSql, mysql0 = Ajustes()("StringMySQL")
        ' Points the connection at the new database by swapping the catalog name. This works only
        ' if the string contains "Catalog=" followed by that exact name; otherwise it still points
        ' at the original database.
        Dim conexao = conexao0.Replace("Catalog=" & nome0, "Catalog=" & banco)
        modFuncoes.NanoBanco = "0"
        modFuncoes.NanoSegmento = "0"
        Assert.Empty(Dialogos(Sub() Assert.True(clsFuncoes.CriarBancoSQL("CREATE DATABASE " & banco))))
        Try
            Executar(conexao, File.ReadAllText(Path.Combine(Repo(), "002_RenleTor", "src", "Schema.sql")))
            ' GerenciaTabelas and CarregarDataTable below go through these globals, which is why
            ' they are set before the calls and put back afterwards.
            modFuncoes.StringDeConexao = conexao
            modFuncoes.NomeDoBancoSql = banco
            modFuncoes.VersaoDoSistemaBanco = "1.0.0"
            Ajustes()("StringMySQL") = "server=127.0.0.1;port=3306;User Id=app_user;Password=YOUR_PASSWORD;database=renletor_mysql"
            Assert.Empty(Dialogos(Sub() clsBanco.GerenciaTabelas()))

            ' Keys are "TABLE.COLUMN" in upper case, so the checks below ignore the letter case
            ' the schema used.
            Dim colunas = clsFuncoes.CarregarDataTable("SELECT TABLE_NAME, COLUMN_NAME, DATA_TYPE FROM INFORMATION_SCHEMA.COLUMNS").Rows.Cast(Of DataRow) _
                          .ToDictionary(Function(c) (c(0) & "." & c(1)).ToUpperInvariant(), Function(c) c(2).ToString())
            For Each c In {"ConfigNfe.Email", "Inutilizacao.CodConfig", "Ordens.CodEmitente", "Nfe.UFComb", "ItensNfe.UniSemDesc",
                           "Total.CodNFe", "RefNfe.NumCOO", "ConfigNfe.IndPres", "TotalNfe.AutXml", "Config.EmitentePadrao",
                           "ItensNfe.ValICMSUFRemet", "Nfe.Cest", "TabelaIBPT.Tipo", "TotalNfe.EmailDest", "ItensNfe.NumItemCompra",
                           "Cce.StatusEmitente", "TotalNfe.CodOrdemPed", "Nfe.PerICMSUF", "ConfigNfe.LogoTipo"}
                ' The column name is the failure message, so a failing test names the column that
                ' is missing.
                Assert.True(colunas.ContainsKey(c.ToUpperInvariant()), c)
            Next
            Assert.Equal("longtext", colunas("TOTALNFE.CODVENDA"))

            ' Exactly one ConfigNfe row is expected, holding the defaults the update writes.
            Dim emitente = clsFuncoes.CarregarDataTable("SELECT Codigo, VerProc, Padrao, TZDCce, VersaoXml FROM ConfigNfe")
            Assert.Equal(1, emitente.Rows.Count)
            Assert.Equal("2.0.5", CStr(emitente.Rows(0)("VerProc")))
            Assert.True(CBool(emitente.Rows(0)("Padrao")))
            Assert.Equal("-02:00", CStr(emitente.Rows(0)("TZDCce")))
            Assert.Equal("3.10", CStr(emitente.Rows(0)("VersaoXml")))
            ' Config row 1 must point at that ConfigNfe row. Both sides are compared as text, so
            ' the column types need not match.
            Assert.Equal(emitente.Rows(0)("Codigo").ToString(), CStr(clsFuncoes.CarregarDataTable("SELECT EmitentePadrao FROM Config WHERE Codigo = 1").Rows(0)(0)))
            ' This client row is dated the day the update ran.
            Assert.Equal(Date.Today, CDate(clsFuncoes.CarregarDataTable("SELECT Data FROM Cliente WHERE Nome LIKE 'NF-E EMITIDA EM AMBIENTE DE HOMOLOGACAO%'").Rows(0)(0)))
            Assert.True(CInt(clsFuncoes.CarregarDataTable("SELECT COUNT(*) FROM CFOP").Rows(0)(0)) > 500)
        Finally
            modFuncoes.StringDeConexao = conexao0
            modFuncoes.NomeDoBancoSql = nome0
            Ajustes()("StringMySQL") = mysql0
            ' Dropped from master, because SQL Server cannot drop the database a connection is
            ' using. If CriarBancoSQL fails, the Try is never entered and nothing is dropped.
            Executar(conexao0.Replace("Catalog=" & nome0, "Catalog=master"), "DROP DATABASE " & banco)
        End Try
    End Sub

End Class
