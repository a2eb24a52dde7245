Imports System.Reflection
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Every test class runs against the shared database as the first login leaves it.
<CollectionDefinition("Programa")>
Public Class ColecaoPrograma
    Implements ICollectionFixture(Of BancoDoPrograma)
End Class

Public Class BancoDoPrograma
    Public Sub New()
        BancoAtualizado()
    End Sub
End Class

' What the tests share: running the program's forms on a thread of their own, and answering its modal
' dialogs (MsgBox, ShowDialog) from outside, as a user would.
Public Module TestSupport

    ' Runs a test body on a new STA thread (fresh default form instances), rethrowing its failure; a
    ' body still running after the limit fails the test and is left behind (background thread).
    Public Sub Sta(body As Action, Optional segundos As Integer = 180)
        Dim erro As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    erro = ex
                                End Try
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromSeconds(segundos)) Then Throw New TimeoutException("test body did not finish")
        If erro IsNot Nothing Then Throw New Exception(erro.Message, erro)
    End Sub

    ' The shared database brought up to date once, as frmLogin does at the first login
    ' (clsBanco.GerenciaTabelas, with the reference tables read from this machine's MariaDB).
    Public Sub BancoAtualizado()
        RenleTor.modFuncoes.NanoBanco = "0"
        Dim versao = RenleTor.clsFuncoes.CarregarDataTable("SELECT VerProc FROM ConfigNfe WHERE Codigo = 1")
        If versao.Rows.Count > 0 AndAlso versao.Rows(0)(0).ToString = "2.0.5" Then Exit Sub
        Dim ajustes = CType(GetType(RenleTor.dsJalteTor).Assembly.GetType("RenleTor.My.MySettings").GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
        ajustes("StringMySQL") = "server=127.0.0.1;port=3306;User Id=app_user;Password=YOUR_PASSWORD;database=renletor_mysql"
        RenleTor.modFuncoes.VersaoDoSistemaBanco = If(versao.Rows.Count > 0 AndAlso versao.Rows(0)(0).ToString <> "", versao.Rows(0)(0).ToString, "1.0.0")
        Using r As New Respondedor("OK")
            Sta(Sub() RenleTor.clsBanco.GerenciaTabelas())
        End Using
    End Sub

    ' The user, on another thread: acts once on the first visible form of type T. A failure there is
    ' reported and left to the test's own checks, so it can't end the whole run.
    Public Function Usuario(Of T As Form)(acao As Action(Of T)) As Thread
        Dim th As New Thread(Sub()
                                 For tentativa = 1 To 100
                                     Thread.Sleep(100)
                                     Try
                                         Dim d = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                         ' Mono turns Visible on before the window is mapped and raises Load only then.
                                         If d Is Nothing OrElse Not d.Visible OrElse Not CBool(Membro(d, "shown_raised")) Then Continue For
                                         d.Invoke(Sub() acao(d))
                                     Catch ex As Exception
                                         Console.Error.WriteLine("Usuario(" & GetType(T).Name & "): " & ex.ToString())
                                     End Try
                                     Exit For
                                 Next
                             End Sub) With {.IsBackground = True}
        th.Start()
        Return th
    End Function

    ' The serial of the test certificate that stubs/services.sh put in the user's store.
    Public Function SerieDoCertificado() As String
        Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
        store.Open(OpenFlags.ReadOnly)
        Try
            Return store.Certificates.Cast(Of X509Certificate2)().First(Function(x) x.Subject.Contains("Certificado de teste")).SerialNumber
        Finally
            store.Close()
        End Try
    End Function

    ' A new ConfigNfe row named razao (homologation, layout 3.10, series serie, the test certificate),
    ' made the default issuer of store codConfig; returns its Codigo.
    Public Function EmitenteDeTeste(razao As String, codConfig As Integer, serie As Integer) As Integer
        Sql("INSERT INTO ConfigNfe (Razao, Fantasia, CNPJ, IE, Endereco, Bairro, Numero, Cidade, CodMun, Cep, UF, CodUF, Pais, CodPais, CRT, Telefone, NatOp, Mod, Serie, " &
            "TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, TZDCce, SerialName, CodConfig, Padrao, VersaoXml, IndFinal, IndPres, IdDest, PastaBackup) " &
            "VALUES (@p0, 'TESTE', '11.222.333/0001-81', '123.456.789.110', 'RUA UM', 'CENTRO', '10', 'INDAIATUBA', '3520509', '13330-000', 'SP', '35', 'BRASIL', '1058', '1', " &
            "'1933330000', 'VENDA', '55', @p3, '1', '1', '1', '2', '1', '0', '2.0.5', '9', '-03:00', @p1, @p2, 0, '3.10', '1', '1', '1', '')", razao, SerieDoCertificado(), codConfig, serie.ToString())
        Dim codigo = CInt(Sql("SELECT Codigo FROM ConfigNfe WHERE Razao = @p0", razao))
        Sql("UPDATE Config SET EmitentePadrao = @p0 WHERE Codigo = @p1", CStr(codigo), codConfig)
        Return codigo
    End Function

    ' A store (Config) named marca whose default issuer is a new test issuer of series serie, with the
    ' globals a login to it leaves and the web-service lists the NF-e screen reads under pasta.
    ' Returns the store's code; the issuer's goes to codEmitente.
    Public Function LojaDeTeste(marca As String, serie As Integer, pasta As String, ByRef codEmitente As Integer) As Integer
        Sql("INSERT INTO Config (Empresa, Descricao, CaminhoPastaNotaNfe, Mensalista, EstoqueSomado, ValorAproximado) VALUES ('EMPRESA TESTE', @p0, '', 0, 0, 0)", marca)
        Dim codConfig = CInt(Sql("SELECT Codigo FROM Config WHERE Descricao = @p0", marca))
        codEmitente = EmitenteDeTeste(marca, codConfig, serie)
        RenleTor.modFuncoes.CodConfig = codConfig
        RenleTor.modFuncoes.NanoBanco = "0"
        RenleTor.modFuncoes.NanoSegmento = "0"
        RenleTor.modFuncoes.NomeEmpresa = "EMPRESA TESTE"
        RenleTor.modFuncoes.EmpresaBeltetor = "BELTETOR"
        RenleTor.modFuncoes.DeOlhoNoImposto = False
        RenleTor.modFuncoes.PorValorAproximado = ""
        RenleTor.modFuncoes.PastaRemessas = pasta & "/Remessas"
        ' The program joins folders with "\": the web-service list is read from that exact name.
        Directory.CreateDirectory(pasta & "/WebServices")
        For Each nome In {"WebServices.xml", "WebServices_3.10.xml"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nome), pasta & "/WebServices\" & nome, True)
        Next
        Return codConfig
    End Function

    ' A product of store codConfig with the tax rows keyed by its CodigoAut (ICMS CSOSN 102, CFOP 5102,
    ' PIS and COFINS 01); returns its Codigo.
    Public Function ProdutoDeTeste(nome As String, valor As Decimal, codigoBarra As String, codConfig As Integer, codigoPeca As String, codigoAut As String, ncm As String) As Integer
        Sql("INSERT INTO Produto (Nome, UnidadeMedida, Valor, ValorCusto, CodigoBarra, Desconto, Tipo, TipoProduto, CodConfig, CodigoPeca, CodigoAut, Inativo) " &
            "VALUES (@p0, 'UN', @p1, 0, @p2, 0, 'REVENDA', @p3, @p4, @p5, @p6, 0)", nome, valor, codigoBarra, RenleTor.clsFuncoes.TipoDoProduto(), codConfig, codigoPeca, codigoAut)
        Sql("INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS) VALUES (@p0, '', '', '', '01', '1,65', '01', '7,60')", CInt(codigoAut))
        Sql("INSERT INTO Nfe (CodProd, EXTIPI, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, ICMSST, NCM, CFOP, Cest, CalculoCred) " &
            "VALUES (@p0, '', '102', '0', '3', '0', '', '4', '', '', '', @p1, '5102', '', '')", CInt(codigoAut), ncm)
        Return CInt(Sql("SELECT Codigo FROM Produto WHERE CodigoAut = @p0", codigoAut))
    End Function

    ' Removes a test issuer with the NF-e rows it issued.
    Public Sub ApagarEmitente(codEmitente As Integer)
        For Each tabela In {"TotalNfe", "ItensNfe", "RefNfe", "VolumeNfe", "DuplicataNfe", "Ordens", "ConfigNfe"}
            Sql("DELETE FROM " & tabela & If(tabela = "ConfigNfe", " WHERE Codigo = @p0", " WHERE CodEmitente = @p0"), codEmitente)
        Next
    End Sub

    ' A form's default instance on the running thread (My.Forms), as the program's own code reaches it.
    Public Function FormPadrao(nome As String) As Object
        Dim meu = GetType(RenleTor.MDI).Assembly.GetType("RenleTor.My.MyProject")
        Dim forms = meu.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        Return forms.GetType().GetProperty(nome).GetValue(forms)
    End Function

    ' The NF-e screen as MDI.ChecarBotao opens it from "Emitir NF-e" (default instance, Tag CADASTRA).
    Public Function TelaDeEmissao() As RenleTor.frmEmisaoNfe
        Dim f As RenleTor.frmEmisaoNfe = FormPadrao("frmEmisaoNfe")
        f.Tag = "CADASTRA"
        f.Show()
        Return f
    End Function

    ' A statement on the program's database with its values as @p0, @p1...; the first value it returns.
    Public Function Sql(comando As String, ParamArray valores() As Object) As Object
        Using cn As New SqlClient.SqlConnection(RenleTor.modFuncoes.StringDeConexao), cmd As New SqlClient.SqlCommand(comando, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Runs one of a form's event handlers, as its control would.
    Public Sub Evento(f As Object, handler As String)
        f.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {Nothing, Nothing})
    End Sub

    ' A Friend member (control, field or property) of the program's forms, as the form's own code sees it.
    Public Function Membro(o As Object, nome As String) As Object
        Dim flags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase
        Dim t = o.GetType()
        Do While t IsNot Nothing
            Dim p = t.GetProperty(nome, flags Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return p.GetValue(o)
            Dim f = t.GetField(nome, flags Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return f.GetValue(o)
            t = t.BaseType
        Loop
        Throw New MissingMemberException(o.GetType().Name, nome)
    End Function

    ' Presses, on each modal dialog that opens while it runs, the first button whose caption is one of
    ' the given ones, and records the dialog's text. Dispose stops it.
    Public Class Respondedor
        Implements IDisposable
        Public ReadOnly Mensagens As New List(Of String)
        Private ReadOnly botoes() As String
        Private parar As Boolean
        Private ReadOnly th As Thread

        Public Sub New(ParamArray botoes() As String)
            Me.botoes = botoes
            th = New Thread(AddressOf Rodar) With {.IsBackground = True}
            th.Start()
        End Sub

        Private Sub Rodar()
            Do Until parar
                Thread.Sleep(150)
                Dim forms() As Form
                Try
                    forms = Application.OpenForms.Cast(Of Form)().ToArray()
                Catch
                    Continue Do
                End Try
                For Each f In forms
                    Try
                        If Not f.Visible OrElse Not f.Modal Then Continue For
                        Dim alvo = f
                        f.Invoke(Sub() Responder(alvo))
                    Catch
                    End Try
                Next
            Loop
        End Sub

        Private Sub Responder(f As Form)
            If Not f.Visible Then Exit Sub
            SyncLock Mensagens
                Mensagens.Add(TextoDe(f))
            End SyncLock
            For Each nome In botoes
                Dim b = Botao(f, nome)
                If b IsNot Nothing Then b.PerformClick() : Exit Sub
            Next
            f.DialogResult = DialogResult.Cancel
        End Sub

        Private Shared Function Botao(c As Control, nome As String) As Button
            For Each filho As Control In c.Controls
                If TypeOf filho Is Button AndAlso filho.Text.Replace("&", "") = nome Then Return filho
                Dim b = Botao(filho, nome)
                If b IsNot Nothing Then Return b
            Next
            Return Nothing
        End Function

        ' The text a dialog shows: Mono's message box keeps it in a field; other forms in their controls.
        Private Shared Function TextoDe(f As Form) As String
            Dim campo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If campo IsNot Nothing Then Return CStr(campo.GetValue(f))
            Dim partes As New List(Of String) From {f.Text}
            For Each c As Control In f.Controls
                partes.Add(c.Text)
            Next
            Return String.Join(" | ", partes)
        End Function

        Public Function Todas() As String
            SyncLock Mensagens
                Return String.Join(vbLf, Mensagens)
            End SyncLock
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            parar = True
            th.Join(2000)
        End Sub
    End Class

End Module
