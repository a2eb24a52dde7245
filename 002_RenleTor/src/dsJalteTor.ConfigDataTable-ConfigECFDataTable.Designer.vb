Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ConfigDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event ConfigRowDeleted As ConfigRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddConfigRow(ByVal row As ConfigRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddConfigRow( _
                    ByVal Empresa As String,  _
                    ByVal Telefone As String,  _
                    ByVal Endereco As String,  _
                    ByVal CNPJ As String,  _
                    ByVal OrigemRelease As String,  _
                    ByVal Logo() As Byte,  _
                    ByVal VersaoNano As String,  _
                    ByVal EmiteCupom As String,  _
                    ByVal UsaTEF As String,  _
                    ByVal CaminhoDaPastaRemessa As String,  _
                    ByVal NumArqRM As Integer,  _
                    ByVal TemImpressora As Boolean,  _
                    ByVal Cidade As String,  _
                    ByVal ModeloCarne As String,  _
                    ByVal TipoNano As String,  _
                    ByVal PastaSinc As String,  _
                    ByVal Descricao As String,  _
                    ByVal GerarComissao As Boolean,  _
                    ByVal ValidarCPF As Boolean,  _
                    ByVal TemGuilhotina As Boolean,  _
                    ByVal NomePCImpressora As String,  _
                    ByVal Tolerancia As Decimal,  _
                    ByVal Juros As Decimal,  _
                    ByVal EstoqueZerado As Boolean,  _
                    ByVal AlterarParcelas As Boolean,  _
                    ByVal Impressora As String,  _
                    ByVal Porta As String,  _
                    ByVal JurosParcela As Decimal,  _
                    ByVal TipoDesc As String,  _
                    ByVal ImpCodBarra As String,  _
                    ByVal ValidarCep As Boolean,  _
                    ByVal Credito As String,  _
                    ByVal PortaImpCodBarra As String,  _
                    ByVal TemGaveta As Boolean,  _
                    ByVal DescontoMaximo As String,  _
                    ByVal Mensalista As Boolean,  _
                    ByVal UsaNfe As Boolean,  _
                    ByVal CaminhoPastaNfe As String,  _
                    ByVal ImpostoPorItem As Boolean,  _
                    ByVal ImportarNfe As Boolean,  _
                    ByVal CaminhoPastaNotaNfe As String,  _
                    ByVal SegViaRecibo As Boolean,  _
                    ByVal BaixaPorLote As Boolean,  _
                    ByVal CaminhoPastaXML As String,  _
                    ByVal CaminhoPastaPDF As String,  _
                    ByVal PafEcfNano As Boolean,  _
                    ByVal ZeroCodProd As Boolean,  _
                    ByVal ValorAproximado As Boolean,  _
                    ByVal BalancaPor As String,  _
                    ByVal AltPrecoPedido As Boolean,  _
                    ByVal DescricaoPedido As String,  _
                    ByVal AltNomePedido As Boolean,  _
                    ByVal TrocoCaixa As Boolean,  _
                    ByVal PedidoCompleto As Boolean,  _
                    ByVal OcultarAutorizacao As Boolean,  _
                    ByVal EstoqueSomado As Boolean,  _
                    ByVal PorValorAproximado As String) As ConfigRow
            Dim rowConfigRow As ConfigRow = CType(Me.NewRow,ConfigRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Empresa, Telefone, Endereco, CNPJ, OrigemRelease, Logo, VersaoNano, EmiteCupom, UsaTEF, CaminhoDaPastaRemessa, NumArqRM, TemImpressora, Cidade, ModeloCarne, TipoNano, PastaSinc, Descricao, GerarComissao, ValidarCPF, TemGuilhotina, NomePCImpressora, Tolerancia, Juros, EstoqueZerado, AlterarParcelas, Impressora, Porta, JurosParcela, TipoDesc, ImpCodBarra, ValidarCep, Credito, PortaImpCodBarra, TemGaveta, DescontoMaximo, Mensalista, UsaNfe, CaminhoPastaNfe, ImpostoPorItem, ImportarNfe, CaminhoPastaNotaNfe, SegViaRecibo, BaixaPorLote, CaminhoPastaXML, CaminhoPastaPDF, PafEcfNano, ZeroCodProd, ValorAproximado, BalancaPor, AltPrecoPedido, DescricaoPedido, AltNomePedido, TrocoCaixa, PedidoCompleto, OcultarAutorizacao, EstoqueSomado, PorValorAproximado}
            rowConfigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfigRow)
            Return rowConfigRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As ConfigRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConfigDataTable = CType(MyBase.Clone,ConfigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConfigDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnEmpresa = MyBase.Columns("Empresa")
            Me.columnTelefone = MyBase.Columns("Telefone")
            Me.columnEndereco = MyBase.Columns("Endereco")
            Me.columnCNPJ = MyBase.Columns("CNPJ")
            Me.columnOrigemRelease = MyBase.Columns("OrigemRelease")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnVersaoNano = MyBase.Columns("VersaoNano")
            Me.columnEmiteCupom = MyBase.Columns("EmiteCupom")
            Me.columnUsaTEF = MyBase.Columns("UsaTEF")
            Me.columnCaminhoDaPastaRemessa = MyBase.Columns("CaminhoDaPastaRemessa")
            Me.columnNumArqRM = MyBase.Columns("NumArqRM")
            Me.columnTemImpressora = MyBase.Columns("TemImpressora")
            Me.columnCidade = MyBase.Columns("Cidade")
            Me.columnModeloCarne = MyBase.Columns("ModeloCarne")
            Me.columnTipoNano = MyBase.Columns("TipoNano")
            Me.columnPastaSinc = MyBase.Columns("PastaSinc")
            Me.columnDescricao = MyBase.Columns("Descricao")
            Me.columnGerarComissao = MyBase.Columns("GerarComissao")
            Me.columnValidarCPF = MyBase.Columns("ValidarCPF")
            Me.columnTemGuilhotina = MyBase.Columns("TemGuilhotina")
            Me.columnNomePCImpressora = MyBase.Columns("NomePCImpressora")
            Me.columnTolerancia = MyBase.Columns("Tolerancia")
            Me.columnJuros = MyBase.Columns("Juros")
            Me.columnEstoqueZerado = MyBase.Columns("EstoqueZerado")
            Me.columnAlterarParcelas = MyBase.Columns("AlterarParcelas")
            Me.columnImpressora = MyBase.Columns("Impressora")
            Me.columnPorta = MyBase.Columns("Porta")
            Me.columnJurosParcela = MyBase.Columns("JurosParcela")
            Me.columnTipoDesc = MyBase.Columns("TipoDesc")
            Me.columnImpCodBarra = MyBase.Columns("ImpCodBarra")
            Me.columnValidarCep = MyBase.Columns("ValidarCep")
            Me.columnCredito = MyBase.Columns("Credito")
            Me.columnPortaImpCodBarra = MyBase.Columns("PortaImpCodBarra")
            Me.columnTemGaveta = MyBase.Columns("TemGaveta")
            Me.columnDescontoMaximo = MyBase.Columns("DescontoMaximo")
            Me.columnMensalista = MyBase.Columns("Mensalista")
            Me.columnUsaNfe = MyBase.Columns("UsaNfe")
            Me.columnCaminhoPastaNfe = MyBase.Columns("CaminhoPastaNfe")
            Me.columnImpostoPorItem = MyBase.Columns("ImpostoPorItem")
            Me.columnImportarNfe = MyBase.Columns("ImportarNfe")
            Me.columnCaminhoPastaNotaNfe = MyBase.Columns("CaminhoPastaNotaNfe")
            Me.columnSegViaRecibo = MyBase.Columns("SegViaRecibo")
            Me.columnBaixaPorLote = MyBase.Columns("BaixaPorLote")
            Me.columnCaminhoPastaXML = MyBase.Columns("CaminhoPastaXML")
            Me.columnCaminhoPastaPDF = MyBase.Columns("CaminhoPastaPDF")
            Me.columnPafEcfNano = MyBase.Columns("PafEcfNano")
            Me.columnZeroCodProd = MyBase.Columns("ZeroCodProd")
            Me.columnValorAproximado = MyBase.Columns("ValorAproximado")
            Me.columnBalancaPor = MyBase.Columns("BalancaPor")
            Me.columnAltPrecoPedido = MyBase.Columns("AltPrecoPedido")
            Me.columnDescricaoPedido = MyBase.Columns("DescricaoPedido")
            Me.columnAltNomePedido = MyBase.Columns("AltNomePedido")
            Me.columnTrocoCaixa = MyBase.Columns("TrocoCaixa")
            Me.columnPedidoCompleto = MyBase.Columns("PedidoCompleto")
            Me.columnOcultarAutorizacao = MyBase.Columns("OcultarAutorizacao")
            Me.columnEstoqueSomado = MyBase.Columns("EstoqueSomado")
            Me.columnPorValorAproximado = MyBase.Columns("PorValorAproximado")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnEmpresa = New Global.System.Data.DataColumn("Empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpresa)
            Me.columnTelefone = New Global.System.Data.DataColumn("Telefone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefone)
            Me.columnEndereco = New Global.System.Data.DataColumn("Endereco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndereco)
            Me.columnCNPJ = New Global.System.Data.DataColumn("CNPJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNPJ)
            Me.columnOrigemRelease = New Global.System.Data.DataColumn("OrigemRelease", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigemRelease)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnVersaoNano = New Global.System.Data.DataColumn("VersaoNano", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersaoNano)
            Me.columnEmiteCupom = New Global.System.Data.DataColumn("EmiteCupom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmiteCupom)
            Me.columnUsaTEF = New Global.System.Data.DataColumn("UsaTEF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsaTEF)
            Me.columnCaminhoDaPastaRemessa = New Global.System.Data.DataColumn("CaminhoDaPastaRemessa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaminhoDaPastaRemessa)
            Me.columnNumArqRM = New Global.System.Data.DataColumn("NumArqRM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumArqRM)
            Me.columnTemImpressora = New Global.System.Data.DataColumn("TemImpressora", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemImpressora)
            Me.columnCidade = New Global.System.Data.DataColumn("Cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidade)
            Me.columnModeloCarne = New Global.System.Data.DataColumn("ModeloCarne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModeloCarne)
            Me.columnTipoNano = New Global.System.Data.DataColumn("TipoNano", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoNano)
            Me.columnPastaSinc = New Global.System.Data.DataColumn("PastaSinc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPastaSinc)
            Me.columnDescricao = New Global.System.Data.DataColumn("Descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescricao)
            Me.columnGerarComissao = New Global.System.Data.DataColumn("GerarComissao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGerarComissao)
            Me.columnValidarCPF = New Global.System.Data.DataColumn("ValidarCPF", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidarCPF)
            Me.columnTemGuilhotina = New Global.System.Data.DataColumn("TemGuilhotina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemGuilhotina)
            Me.columnNomePCImpressora = New Global.System.Data.DataColumn("NomePCImpressora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomePCImpressora)
            Me.columnTolerancia = New Global.System.Data.DataColumn("Tolerancia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTolerancia)
            Me.columnJuros = New Global.System.Data.DataColumn("Juros", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuros)
            Me.columnEstoqueZerado = New Global.System.Data.DataColumn("EstoqueZerado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstoqueZerado)
            Me.columnAlterarParcelas = New Global.System.Data.DataColumn("AlterarParcelas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlterarParcelas)
            Me.columnImpressora = New Global.System.Data.DataColumn("Impressora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpressora)
            Me.columnPorta = New Global.System.Data.DataColumn("Porta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorta)
            Me.columnJurosParcela = New Global.System.Data.DataColumn("JurosParcela", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJurosParcela)
            Me.columnTipoDesc = New Global.System.Data.DataColumn("TipoDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDesc)
            Me.columnImpCodBarra = New Global.System.Data.DataColumn("ImpCodBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpCodBarra)
            Me.columnValidarCep = New Global.System.Data.DataColumn("ValidarCep", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidarCep)
            Me.columnCredito = New Global.System.Data.DataColumn("Credito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredito)
            Me.columnPortaImpCodBarra = New Global.System.Data.DataColumn("PortaImpCodBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortaImpCodBarra)
            Me.columnTemGaveta = New Global.System.Data.DataColumn("TemGaveta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemGaveta)
            Me.columnDescontoMaximo = New Global.System.Data.DataColumn("DescontoMaximo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoMaximo)
            Me.columnMensalista = New Global.System.Data.DataColumn("Mensalista", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensalista)
            Me.columnUsaNfe = New Global.System.Data.DataColumn("UsaNfe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsaNfe)
            Me.columnCaminhoPastaNfe = New Global.System.Data.DataColumn("CaminhoPastaNfe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaminhoPastaNfe)
            Me.columnImpostoPorItem = New Global.System.Data.DataColumn("ImpostoPorItem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostoPorItem)
            Me.columnImportarNfe = New Global.System.Data.DataColumn("ImportarNfe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportarNfe)
            Me.columnCaminhoPastaNotaNfe = New Global.System.Data.DataColumn("CaminhoPastaNotaNfe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaminhoPastaNotaNfe)
            Me.columnSegViaRecibo = New Global.System.Data.DataColumn("SegViaRecibo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegViaRecibo)
            Me.columnBaixaPorLote = New Global.System.Data.DataColumn("BaixaPorLote", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaixaPorLote)
            Me.columnCaminhoPastaXML = New Global.System.Data.DataColumn("CaminhoPastaXML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaminhoPastaXML)
            Me.columnCaminhoPastaPDF = New Global.System.Data.DataColumn("CaminhoPastaPDF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaminhoPastaPDF)
            Me.columnPafEcfNano = New Global.System.Data.DataColumn("PafEcfNano", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPafEcfNano)
            Me.columnZeroCodProd = New Global.System.Data.DataColumn("ZeroCodProd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroCodProd)
            Me.columnValorAproximado = New Global.System.Data.DataColumn("ValorAproximado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorAproximado)
            Me.columnBalancaPor = New Global.System.Data.DataColumn("BalancaPor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalancaPor)
            Me.columnAltPrecoPedido = New Global.System.Data.DataColumn("AltPrecoPedido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltPrecoPedido)
            Me.columnDescricaoPedido = New Global.System.Data.DataColumn("DescricaoPedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescricaoPedido)
            Me.columnAltNomePedido = New Global.System.Data.DataColumn("AltNomePedido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltNomePedido)
            Me.columnTrocoCaixa = New Global.System.Data.DataColumn("TrocoCaixa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrocoCaixa)
            Me.columnPedidoCompleto = New Global.System.Data.DataColumn("PedidoCompleto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoCompleto)
            Me.columnOcultarAutorizacao = New Global.System.Data.DataColumn("OcultarAutorizacao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOcultarAutorizacao)
            Me.columnEstoqueSomado = New Global.System.Data.DataColumn("EstoqueSomado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstoqueSomado)
            Me.columnPorValorAproximado = New Global.System.Data.DataColumn("PorValorAproximado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorValorAproximado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            Me.columnEmpresa.MaxLength = 100
            Me.columnTelefone.MaxLength = 100
            Me.columnEndereco.MaxLength = 100
            Me.columnCNPJ.MaxLength = 14
            Me.columnOrigemRelease.MaxLength = 100
            Me.columnVersaoNano.MaxLength = 5
            Me.columnEmiteCupom.MaxLength = 1
            Me.columnUsaTEF.MaxLength = 1
            Me.columnCaminhoDaPastaRemessa.MaxLength = 150
            Me.columnCidade.MaxLength = 80
            Me.columnModeloCarne.MaxLength = 1
            Me.columnTipoNano.MaxLength = 1
            Me.columnPastaSinc.MaxLength = 150
            Me.columnDescricao.MaxLength = 100
            Me.columnNomePCImpressora.MaxLength = 80
            Me.columnImpressora.MaxLength = 50
            Me.columnPorta.MaxLength = 20
            Me.columnTipoDesc.MaxLength = 10
            Me.columnImpCodBarra.MaxLength = 40
            Me.columnCredito.MaxLength = 18
            Me.columnPortaImpCodBarra.MaxLength = 70
            Me.columnDescontoMaximo.MaxLength = 18
            Me.columnCaminhoPastaNfe.MaxLength = 150
            Me.columnCaminhoPastaNotaNfe.MaxLength = 150
            Me.columnCaminhoPastaXML.MaxLength = 100
            Me.columnCaminhoPastaPDF.MaxLength = 100
            Me.columnBalancaPor.MaxLength = 20
            Me.columnDescricaoPedido.MaxLength = 2147483647
            Me.columnPorValorAproximado.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewConfigRow() As ConfigRow
            Return CType(Me.NewRow,ConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConfigRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ConfigRowChangedEvent) Is Nothing) Then
                RaiseEvent ConfigRowChanged(Me, New ConfigRowChangeEvent(CType(e.Row,ConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ConfigRowChangingEvent) Is Nothing) Then
                RaiseEvent ConfigRowChanging(Me, New ConfigRowChangeEvent(CType(e.Row,ConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ConfigRowDeletedEvent) Is Nothing) Then
                RaiseEvent ConfigRowDeleted(Me, New ConfigRowChangeEvent(CType(e.Row,ConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ConfigRowDeletingEvent) Is Nothing) Then
                RaiseEvent ConfigRowDeleting(Me, New ConfigRowChangeEvent(CType(e.Row,ConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveConfigRow(ByVal row As ConfigRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsJalteTor = New dsJalteTor
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ConfigDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ConfigECFDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnCNPJ As Global.System.Data.DataColumn
        
        Private columnIE As Global.System.Data.DataColumn
        
        Private columnCliche As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnNumeroSerie As Global.System.Data.DataColumn
        
        Private columnNumeroECF As Global.System.Data.DataColumn
        
        Private columnVersaoSB As Global.System.Data.DataColumn
        
        Private columnDataSB As Global.System.Data.DataColumn
        
        Private columnMFAdicional As Global.System.Data.DataColumn
        
        Private columnChavePublica As Global.System.Data.DataColumn
        
        Private columnChavePrivada As Global.System.Data.DataColumn
        
        Private columnCodigoEquipamento As Global.System.Data.DataColumn
        
        Private columnCodConfig As Global.System.Data.DataColumn
        
        Private columnImpressora As Global.System.Data.DataColumn
        
        Private columnComputador As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ConfigECF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class
    
End Class
