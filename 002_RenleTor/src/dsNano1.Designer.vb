Option Strict Off
Option Explicit On

Partial Public Class dsNano
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsNano"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsNano.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBanco = New BancoDataTable
        MyBase.Tables.Add(Me.tableBanco)
        Me.tableBloqueios = New BloqueiosDataTable
        MyBase.Tables.Add(Me.tableBloqueios)
        Me.tableCFOP = New CFOPDataTable
        MyBase.Tables.Add(Me.tableCFOP)
        Me.tableCidade = New CidadeDataTable
        MyBase.Tables.Add(Me.tableCidade)
        Me.tableCliente = New ClienteDataTable
        MyBase.Tables.Add(Me.tableCliente)
        Me.tableComissao = New ComissaoDataTable
        MyBase.Tables.Add(Me.tableComissao)
        Me.tableConfig = New ConfigDataTable
        MyBase.Tables.Add(Me.tableConfig)
        Me.tableContaPagar = New ContaPagarDataTable
        MyBase.Tables.Add(Me.tableContaPagar)
        Me.tableContaReceber = New ContaReceberDataTable
        MyBase.Tables.Add(Me.tableContaReceber)
        Me.tableDuplicata = New DuplicataDataTable
        MyBase.Tables.Add(Me.tableDuplicata)
        Me.tableEstado = New EstadoDataTable
        MyBase.Tables.Add(Me.tableEstado)
        Me.tableFornecedor = New FornecedorDataTable
        MyBase.Tables.Add(Me.tableFornecedor)
        Me.tableFuncionario = New FuncionarioDataTable
        MyBase.Tables.Add(Me.tableFuncionario)
        Me.tableFuturo = New FuturoDataTable
        MyBase.Tables.Add(Me.tableFuturo)
        Me.tableGrupo = New GrupoDataTable
        MyBase.Tables.Add(Me.tableGrupo)
        Me.tableImpostoProduto = New ImpostoProdutoDataTable
        MyBase.Tables.Add(Me.tableImpostoProduto)
        Me.tableLancamentos = New LancamentosDataTable
        MyBase.Tables.Add(Me.tableLancamentos)
        Me.tableOrdem = New OrdemDataTable
        MyBase.Tables.Add(Me.tableOrdem)
        Me.tablePagamento = New PagamentoDataTable
        MyBase.Tables.Add(Me.tablePagamento)
        Me.tablePedido = New PedidoDataTable
        MyBase.Tables.Add(Me.tablePedido)
        Me.tableProduto = New ProdutoDataTable
        MyBase.Tables.Add(Me.tableProduto)
        Me.tableQtde = New QtdeDataTable
        MyBase.Tables.Add(Me.tableQtde)
        Me.tableRecebimento = New RecebimentoDataTable
        MyBase.Tables.Add(Me.tableRecebimento)
        Me.tableRepresentante = New RepresentanteDataTable
        MyBase.Tables.Add(Me.tableRepresentante)
        Me.tableTotal = New TotalDataTable
        MyBase.Tables.Add(Me.tableTotal)
        Me.tableTotalEntradaNF = New TotalEntradaNFDataTable
        MyBase.Tables.Add(Me.tableTotalEntradaNF)
        Me.tableUsuario = New UsuarioDataTable
        MyBase.Tables.Add(Me.tableUsuario)
        Me.tableDevolucao = New DevolucaoDataTable
        MyBase.Tables.Add(Me.tableDevolucao)
        Me.tableEntradaNF = New EntradaNFDataTable
        MyBase.Tables.Add(Me.tableEntradaNF)
        Me.tableLog = New LogDataTable
        MyBase.Tables.Add(Me.tableLog)
        Me.tableCaixa = New CaixaDataTable
        MyBase.Tables.Add(Me.tableCaixa)
        Me.tableRegistro = New RegistroDataTable
        MyBase.Tables.Add(Me.tableRegistro)
        Me.tableItensConsig = New ItensConsigDataTable
        MyBase.Tables.Add(Me.tableItensConsig)
        Me.tableTotalConsig = New TotalConsigDataTable
        MyBase.Tables.Add(Me.tableTotalConsig)
        Me.tableMovimentoBancario = New MovimentoBancarioDataTable
        MyBase.Tables.Add(Me.tableMovimentoBancario)
        Me.tableDescarte = New DescarteDataTable
        MyBase.Tables.Add(Me.tableDescarte)
        Me.tableReceita = New ReceitaDataTable
        MyBase.Tables.Add(Me.tableReceita)
        Me.tableItensReceita = New ItensReceitaDataTable
        MyBase.Tables.Add(Me.tableItensReceita)
        Me.tableComanda = New ComandaDataTable
        MyBase.Tables.Add(Me.tableComanda)
        Me.tableOrdens = New OrdensDataTable
        MyBase.Tables.Add(Me.tableOrdens)
        Me.relationfk_Ordem1 = New Global.System.Data.DataRelation("fk_Ordem1", New Global.System.Data.DataColumn() {Me.tableOrdem.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableComissao.CodOrdemColumn}, false)
        Me.Relations.Add(Me.relationfk_Ordem1)
        Me.relationfk_Ordem2 = New Global.System.Data.DataRelation("fk_Ordem2", New Global.System.Data.DataColumn() {Me.tableOrdem.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableContaReceber.CodOrdemColumn}, false)
        Me.Relations.Add(Me.relationfk_Ordem2)
        Me.relationfk_Futuro = New Global.System.Data.DataRelation("fk_Futuro", New Global.System.Data.DataColumn() {Me.tableOrdem.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableFuturo.CodOrdemColumn}, false)
        Me.Relations.Add(Me.relationfk_Futuro)
        Me.relationfk_Ordem5 = New Global.System.Data.DataRelation("fk_Ordem5", New Global.System.Data.DataColumn() {Me.tableOrdem.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tablePedido.CodOrdemColumn}, false)
        Me.Relations.Add(Me.relationfk_Ordem5)
        Me.relationfk_Produto = New Global.System.Data.DataRelation("fk_Produto", New Global.System.Data.DataColumn() {Me.tableGrupo.NomeColumn}, New Global.System.Data.DataColumn() {Me.tableProduto.GrupoColumn}, false)
        Me.Relations.Add(Me.relationfk_Produto)
        Me.relationfk_Prod = New Global.System.Data.DataRelation("fk_Prod", New Global.System.Data.DataColumn() {Me.tableProduto.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableQtde.CodProdColumn}, false)
        Me.Relations.Add(Me.relationfk_Prod)
        Me.relationfk_Ordem3 = New Global.System.Data.DataRelation("fk_Ordem3", New Global.System.Data.DataColumn() {Me.tableOrdem.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableRecebimento.CodOrdemColumn}, false)
        Me.Relations.Add(Me.relationfk_Ordem3)
        Me.relationfk_Fornece = New Global.System.Data.DataRelation("fk_Fornece", New Global.System.Data.DataColumn() {Me.tableFornecedor.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableRepresentante.CodForColumn}, false)
        Me.Relations.Add(Me.relationfk_Fornece)
        Me.relationfk_Cliente2 = New Global.System.Data.DataRelation("fk_Cliente2", New Global.System.Data.DataColumn() {Me.tableCliente.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableTotal.CodCliColumn}, false)
        Me.Relations.Add(Me.relationfk_Cliente2)
        Me.relationfk_Ordem6 = New Global.System.Data.DataRelation("fk_Ordem6", New Global.System.Data.DataColumn() {Me.tableOrdem.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableTotal.CodOrdemColumn}, false)
        Me.Relations.Add(Me.relationfk_Ordem6)
        Me.relationfk_Fornec = New Global.System.Data.DataRelation("fk_Fornec", New Global.System.Data.DataColumn() {Me.tableFornecedor.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableTotalEntradaNF.CodForColumn}, false)
        Me.Relations.Add(Me.relationfk_Fornec)
        Me.relationfk_ImpostoProduto = New Global.System.Data.DataRelation("fk_ImpostoProduto", New Global.System.Data.DataColumn() {Me.tableProduto.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableImpostoProduto.CodProdColumn}, false)
        Me.Relations.Add(Me.relationfk_ImpostoProduto)
        Me.relationfk_Devolucao = New Global.System.Data.DataRelation("fk_Devolucao", New Global.System.Data.DataColumn() {Me.tableCliente.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableDevolucao.CodCliColumn}, false)
        Me.Relations.Add(Me.relationfk_Devolucao)
        Me.relationfk_CliContRec = New Global.System.Data.DataRelation("fk_CliContRec", New Global.System.Data.DataColumn() {Me.tableCliente.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableContaReceber.CodCliColumn}, false)
        Me.Relations.Add(Me.relationfk_CliContRec)
        Me.relationFornecedorContaPagar = New Global.System.Data.DataRelation("FornecedorContaPagar", New Global.System.Data.DataColumn() {Me.tableFornecedor.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableContaPagar.CodForColumn}, false)
        Me.Relations.Add(Me.relationFornecedorContaPagar)
        Me.relationTotalEntradaNFEntradaNF = New Global.System.Data.DataRelation("TotalEntradaNFEntradaNF", New Global.System.Data.DataColumn() {Me.tableTotalEntradaNF.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableEntradaNF.CodTotNFColumn}, false)
        Me.Relations.Add(Me.relationTotalEntradaNFEntradaNF)
        Me.relationfk_Log1 = New Global.System.Data.DataRelation("fk_Log1", New Global.System.Data.DataColumn() {Me.tableUsuario.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableLog.CodUserColumn}, false)
        Me.Relations.Add(Me.relationfk_Log1)
        Me.relationfk_Movimento = New Global.System.Data.DataRelation("fk_Movimento", New Global.System.Data.DataColumn() {Me.tableBanco.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableMovimentoBancario.CodBancoColumn}, false)
        Me.Relations.Add(Me.relationfk_Movimento)
        Me.relationfk_CodConfig = New Global.System.Data.DataRelation("fk_CodConfig", New Global.System.Data.DataColumn() {Me.tableConfig.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableUsuario.CodConfigColumn}, false)
        Me.Relations.Add(Me.relationfk_CodConfig)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBanco() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBloqueios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCFOP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCidade() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeComissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContaPagar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContaReceber() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDuplicata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEstado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFornecedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFuncionario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFuturo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGrupo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeImpostoProduto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLancamentos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePagamento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePedido() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProduto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQtde() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRecebimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRepresentante() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTotal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTotalEntradaNF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsuario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDevolucao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEntradaNF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCaixa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRegistro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItensConsig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTotalConsig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMovimentoBancario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDescarte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReceita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItensReceita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeComanda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsNano = New dsNano
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BancoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnSaldo As Global.System.Data.DataColumn
        
        Private columnCodConfig As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Banco"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodConfigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodConfig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BancoRow
            Get
                Return CType(Me.Rows(index),BancoRow)
            End Get
        End Property
        
        Public Event BancoRowChanging As BancoRowChangeEventHandler
        
        Public Event BancoRowChanged As BancoRowChangeEventHandler
        
        Public Event BancoRowDeleting As BancoRowChangeEventHandler
        
        Public Event BancoRowDeleted As BancoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBancoRow(ByVal row As BancoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBancoRow(ByVal Nome As String, ByVal Saldo As String, ByVal CodConfig As Integer) As BancoRow
            Dim rowBancoRow As BancoRow = CType(Me.NewRow,BancoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nome, Saldo, CodConfig}
            rowBancoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBancoRow)
            Return rowBancoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As BancoRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),BancoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BancoDataTable = CType(MyBase.Clone,BancoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BancoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnSaldo = MyBase.Columns("Saldo")
            Me.columnCodConfig = MyBase.Columns("CodConfig")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.columnCodConfig = New Global.System.Data.DataColumn("CodConfig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodConfig)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnNome.MaxLength = 50
            Me.columnSaldo.MaxLength = 18
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBancoRow() As BancoRow
            Return CType(Me.NewRow,BancoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BancoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BancoRow)
        End Function
        
    End Class
    
End Class
