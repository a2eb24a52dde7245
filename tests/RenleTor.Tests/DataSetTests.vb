Imports System.Data.SqlClient

' The typed DataSet's one job in the program: frmCadProduto fills its CFOP list with
' CFOPTableAdapter.Fill(DsJalteTor.CFOP), reading the CFOP table of the program's database.
<Collection("Programa")>
Public Class DataSetTests

    ''' <summary>
    ''' Reads the connection string stored under "dsJalteTor" in the program's
    ''' My.MySettings.Default, by reflection on the assembly that holds dsJalteTor.
    ''' </summary>
    Private Shared Function Conexao() As String
        Dim ajustes = GetType(RenleTor.dsJalteTor).Assembly.GetType("RenleTor.My.MySettings").GetProperty("Default").GetValue(Nothing)
        Return CStr(CType(ajustes, System.Configuration.ApplicationSettingsBase)("dsJalteTor"))
    End Function

    Private Shared Sub Executar(sql As String, ParamArray valores() As Object)
        Using cn As New SqlConnection(Conexao()), cmd As New SqlCommand(sql, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub CFOPTableAdapter_Fill_EncheDsJalteTorCFOP()
        ' The random eight-character suffix keeps this run's NatOper values apart from any other
        ' row, so the filter and the LIKE delete below touch only these two.
        Dim natureza = "Teste CFOP " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Executar("INSERT INTO CFOP (NatOper, CFOP) VALUES (@p0, @p1)", natureza & " venda", "5.102")
        Executar("INSERT INTO CFOP (NatOper, CFOP) VALUES (@p0, @p1)", natureza & " compra", "1.102")
        Try
            Dim DsJalteTor As New RenleTor.dsJalteTor()
            Dim CFOPTableAdapter As New RenleTor.dsJalteTorTableAdapters.CFOPTableAdapter()
            CFOPTableAdapter.Fill(DsJalteTor.CFOP)

            Dim nossas = DsJalteTor.CFOP.Cast(Of RenleTor.dsJalteTor.CFOPRow)().Where(Function(r) Not r.IsNatOperNull AndAlso r.NatOper.StartsWith(natureza)).OrderBy(Function(r) r.Codigo).ToList()
            ' Ordered by Codigo, the "venda" row, inserted first, is expected before "compra".
            Assert.Equal({"5.102", "1.102"}, nossas.Select(Function(r) r.CFOP).ToArray())
            Assert.Equal(natureza & " venda", nossas(0).NatOper)
            Assert.Same(nossas(1), DsJalteTor.CFOP.FindByCodigo(nossas(1).Codigo))
        Finally
            ' Runs in Finally so both rows go even when an assertion fails; the "%" matches either
            ' suffix.
            Executar("DELETE FROM CFOP WHERE NatOper LIKE @p0", natureza & "%")
        End Try
    End Sub

End Class
