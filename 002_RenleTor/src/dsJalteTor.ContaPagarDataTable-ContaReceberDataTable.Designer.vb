Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContaPagarDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContaPagarRow
            Get
                Return CType(Me.Rows(index),ContaPagarRow)
            End Get
        End Property
        
        Public Event ContaPagarRowChanging As ContaPagarRowChangeEventHandler
        
        Public Event ContaPagarRowChanged As ContaPagarRowChangeEventHandler
        
        Public Event ContaPagarRowDeleting As ContaPagarRowChangeEventHandler
        
        Public Event ContaPagarRowDeleted As ContaPagarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContaPagarRow(ByVal row As ContaPagarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContaPagarRow(ByVal parentFornecedorRowByfk_ForContaPagar As FornecedorRow, ByVal TipoConta As String, ByVal Valor As Decimal, ByVal FormaPagamento As String, ByVal Parcelas As String, ByVal ValorParcela As Decimal, ByVal Vencimento As Date, ByVal DataPagamento As Date, ByVal ValorPago As Decimal, ByVal Descricao As String, ByVal PagoOK As Boolean, ByVal Pagamento As String, ByVal NumeroDocumento As String, ByVal TipoCusto As String, ByVal Banco As String, ByVal CodConfig As Integer, ByVal CentroCusto As String) As ContaPagarRow
            Dim rowContaPagarRow As ContaPagarRow = CType(Me.NewRow,ContaPagarRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, TipoConta, Valor, FormaPagamento, Parcelas, ValorParcela, Vencimento, DataPagamento, ValorPago, Descricao, PagoOK, Pagamento, NumeroDocumento, TipoCusto, Banco, CodConfig, CentroCusto}
            If (Not (parentFornecedorRowByfk_ForContaPagar) Is Nothing) Then
                columnValuesArray(1) = parentFornecedorRowByfk_ForContaPagar(0)
            End If
            rowContaPagarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContaPagarRow)
            Return rowContaPagarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As ContaPagarRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ContaPagarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContaPagarDataTable = CType(MyBase.Clone,ContaPagarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContaPagarDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodFor = MyBase.Columns("CodFor")
            Me.columnTipoConta = MyBase.Columns("TipoConta")
            Me.columnValor = MyBase.Columns("Valor")
            Me.columnFormaPagamento = MyBase.Columns("FormaPagamento")
            Me.columnParcelas = MyBase.Columns("Parcelas")
            Me.columnValorParcela = MyBase.Columns("ValorParcela")
            Me.columnVencimento = MyBase.Columns("Vencimento")
            Me.columnDataPagamento = MyBase.Columns("DataPagamento")
            Me.columnValorPago = MyBase.Columns("ValorPago")
            Me.columnDescricao = MyBase.Columns("Descricao")
            Me.columnPagoOK = MyBase.Columns("PagoOK")
            Me.columnPagamento = MyBase.Columns("Pagamento")
            Me.columnNumeroDocumento = MyBase.Columns("NumeroDocumento")
            Me.columnTipoCusto = MyBase.Columns("TipoCusto")
            Me.columnBanco = MyBase.Columns("Banco")
            Me.columnCodConfig = MyBase.Columns("CodConfig")
            Me.columnCentroCusto = MyBase.Columns("CentroCusto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodFor = New Global.System.Data.DataColumn("CodFor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFor)
            Me.columnTipoConta = New Global.System.Data.DataColumn("TipoConta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoConta)
            Me.columnValor = New Global.System.Data.DataColumn("Valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor)
            Me.columnFormaPagamento = New Global.System.Data.DataColumn("FormaPagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagamento)
            Me.columnParcelas = New Global.System.Data.DataColumn("Parcelas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelas)
            Me.columnValorParcela = New Global.System.Data.DataColumn("ValorParcela", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorParcela)
            Me.columnVencimento = New Global.System.Data.DataColumn("Vencimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVencimento)
            Me.columnDataPagamento = New Global.System.Data.DataColumn("DataPagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPagamento)
            Me.columnValorPago = New Global.System.Data.DataColumn("ValorPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorPago)
            Me.columnDescricao = New Global.System.Data.DataColumn("Descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescricao)
            Me.columnPagoOK = New Global.System.Data.DataColumn("PagoOK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagoOK)
            Me.columnPagamento = New Global.System.Data.DataColumn("Pagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagamento)
            Me.columnNumeroDocumento = New Global.System.Data.DataColumn("NumeroDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumento)
            Me.columnTipoCusto = New Global.System.Data.DataColumn("TipoCusto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCusto)
            Me.columnBanco = New Global.System.Data.DataColumn("Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanco)
            Me.columnCodConfig = New Global.System.Data.DataColumn("CodConfig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodConfig)
            Me.columnCentroCusto = New Global.System.Data.DataColumn("CentroCusto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentroCusto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            Me.columnTipoConta.MaxLength = 25
            Me.columnFormaPagamento.MaxLength = 25
            Me.columnParcelas.MaxLength = 2
            Me.columnDescricao.MaxLength = 2147483647
            Me.columnPagamento.MaxLength = 25
            Me.columnNumeroDocumento.MaxLength = 25
            Me.columnTipoCusto.MaxLength = 1
            Me.columnBanco.MaxLength = 50
            Me.columnCentroCusto.MaxLength = 80
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContaPagarRow() As ContaPagarRow
            Return CType(Me.NewRow,ContaPagarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContaPagarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContaPagarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ContaPagarRowChanged(Me, New ContaPagarRowChangeEvent(CType(e.Row,ContaPagarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ContaPagarRowChanging(Me, New ContaPagarRowChangeEvent(CType(e.Row,ContaPagarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ContaPagarRowDeleted(Me, New ContaPagarRowChangeEvent(CType(e.Row,ContaPagarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ContaPagarRowDeleting(Me, New ContaPagarRowChangeEvent(CType(e.Row,ContaPagarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContaPagarRow(ByVal row As ContaPagarRow)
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
            attribute2.FixedValue = "ContaPagarDataTable"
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
    Partial Public Class ContaReceberDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnCodOrdem As Global.System.Data.DataColumn
        
        Private columnDataVenda As Global.System.Data.DataColumn
        
        Private columnCodCli As Global.System.Data.DataColumn
        
        Private columnObs As Global.System.Data.DataColumn
        
        Private columnFormaPagamento As Global.System.Data.DataColumn
        
        Private columnParcelas As Global.System.Data.DataColumn
        
        Private columnValorParcela As Global.System.Data.DataColumn
        
        Private columnVencimento As Global.System.Data.DataColumn
        
        Private columnValorVenda As Global.System.Data.DataColumn
        
        Private columnValorRecebido As Global.System.Data.DataColumn
        
        Private columnRecebimento As Global.System.Data.DataColumn
        
        Private columnRecebidoOK As Global.System.Data.DataColumn
        
        Private columnPagamento As Global.System.Data.DataColumn
        
        Private columnNumeroDocumento As Global.System.Data.DataColumn
        
        Private columnTipoCusto As Global.System.Data.DataColumn
        
        Private columnBanco As Global.System.Data.DataColumn
        
        Private columnCodConfig As Global.System.Data.DataColumn
        
        Private columnCodLojaBaixa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ContaReceber"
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
        Public ReadOnly Property CodOrdemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOrdem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodCliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParcelasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcelas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorParcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorParcela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVencimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorRecebidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorRecebido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecebimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecebimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecebidoOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecebidoOK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoCustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodConfigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodConfig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodLojaBaixaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodLojaBaixa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContaReceberRow
            Get
                Return CType(Me.Rows(index),ContaReceberRow)
            End Get
        End Property
        
        Public Event ContaReceberRowChanging As ContaReceberRowChangeEventHandler
        
        Public Event ContaReceberRowChanged As ContaReceberRowChangeEventHandler
        
        Public Event ContaReceberRowDeleting As ContaReceberRowChangeEventHandler
        
        Public Event ContaReceberRowDeleted As ContaReceberRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContaReceberRow(ByVal row As ContaReceberRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContaReceberRow(ByVal CodOrdem As Integer, ByVal DataVenda As String, ByVal parentClienteRowByfk_CliContRec As ClienteRow, ByVal Obs As String, ByVal FormaPagamento As String, ByVal Parcelas As String, ByVal ValorParcela As Decimal, ByVal Vencimento As Date, ByVal ValorVenda As Decimal, ByVal ValorRecebido As Decimal, ByVal Recebimento As Date, ByVal RecebidoOK As Boolean, ByVal Pagamento As String, ByVal NumeroDocumento As String, ByVal TipoCusto As String, ByVal Banco As String, ByVal CodConfig As Integer, ByVal CodLojaBaixa As Integer) As ContaReceberRow
            Dim rowContaReceberRow As ContaReceberRow = CType(Me.NewRow,ContaReceberRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodOrdem, DataVenda, Nothing, Obs, FormaPagamento, Parcelas, ValorParcela, Vencimento, ValorVenda, ValorRecebido, Recebimento, RecebidoOK, Pagamento, NumeroDocumento, TipoCusto, Banco, CodConfig, CodLojaBaixa}
            If (Not (parentClienteRowByfk_CliContRec) Is Nothing) Then
                columnValuesArray(3) = parentClienteRowByfk_CliContRec(0)
            End If
            rowContaReceberRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContaReceberRow)
            Return rowContaReceberRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As ContaReceberRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ContaReceberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContaReceberDataTable = CType(MyBase.Clone,ContaReceberDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContaReceberDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodOrdem = MyBase.Columns("CodOrdem")
            Me.columnDataVenda = MyBase.Columns("DataVenda")
            Me.columnCodCli = MyBase.Columns("CodCli")
            Me.columnObs = MyBase.Columns("Obs")
            Me.columnFormaPagamento = MyBase.Columns("FormaPagamento")
            Me.columnParcelas = MyBase.Columns("Parcelas")
            Me.columnValorParcela = MyBase.Columns("ValorParcela")
            Me.columnVencimento = MyBase.Columns("Vencimento")
            Me.columnValorVenda = MyBase.Columns("ValorVenda")
            Me.columnValorRecebido = MyBase.Columns("ValorRecebido")
            Me.columnRecebimento = MyBase.Columns("Recebimento")
            Me.columnRecebidoOK = MyBase.Columns("RecebidoOK")
            Me.columnPagamento = MyBase.Columns("Pagamento")
            Me.columnNumeroDocumento = MyBase.Columns("NumeroDocumento")
            Me.columnTipoCusto = MyBase.Columns("TipoCusto")
            Me.columnBanco = MyBase.Columns("Banco")
            Me.columnCodConfig = MyBase.Columns("CodConfig")
            Me.columnCodLojaBaixa = MyBase.Columns("CodLojaBaixa")
        End Sub
        
    End Class
    
End Class
