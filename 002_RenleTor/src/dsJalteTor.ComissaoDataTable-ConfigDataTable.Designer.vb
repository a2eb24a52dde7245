Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ComissaoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event ComissaoRowDeleted As ComissaoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddComissaoRow(ByVal row As ComissaoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddComissaoRow(ByVal CodOrdem As Integer, ByVal CodFunc As Integer, ByVal Funcionario As String, ByVal ValorProduto As Decimal, ByVal Porcentagem As Decimal, ByVal ValorComissao As Decimal, ByVal Data As Date, ByVal Motivo As String, ByVal Tipo As String, ByVal CodConfig As Integer) As ComissaoRow
            Dim rowComissaoRow As ComissaoRow = CType(Me.NewRow,ComissaoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodOrdem, CodFunc, Funcionario, ValorProduto, Porcentagem, ValorComissao, Data, Motivo, Tipo, CodConfig}
            rowComissaoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComissaoRow)
            Return rowComissaoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As ComissaoRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ComissaoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComissaoDataTable = CType(MyBase.Clone,ComissaoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComissaoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodOrdem = MyBase.Columns("CodOrdem")
            Me.columnCodFunc = MyBase.Columns("CodFunc")
            Me.columnFuncionario = MyBase.Columns("Funcionario")
            Me.columnValorProduto = MyBase.Columns("ValorProduto")
            Me.columnPorcentagem = MyBase.Columns("Porcentagem")
            Me.columnValorComissao = MyBase.Columns("ValorComissao")
            Me.columnData = MyBase.Columns("Data")
            Me.columnMotivo = MyBase.Columns("Motivo")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCodConfig = MyBase.Columns("CodConfig")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodOrdem = New Global.System.Data.DataColumn("CodOrdem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOrdem)
            Me.columnCodFunc = New Global.System.Data.DataColumn("CodFunc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFunc)
            Me.columnFuncionario = New Global.System.Data.DataColumn("Funcionario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncionario)
            Me.columnValorProduto = New Global.System.Data.DataColumn("ValorProduto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorProduto)
            Me.columnPorcentagem = New Global.System.Data.DataColumn("Porcentagem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentagem)
            Me.columnValorComissao = New Global.System.Data.DataColumn("ValorComissao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorComissao)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnMotivo = New Global.System.Data.DataColumn("Motivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnCodConfig = New Global.System.Data.DataColumn("CodConfig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodConfig)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            Me.columnFuncionario.MaxLength = 100
            Me.columnMotivo.MaxLength = 150
            Me.columnTipo.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewComissaoRow() As ComissaoRow
            Return CType(Me.NewRow,ComissaoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComissaoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComissaoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ComissaoRowChanged(Me, New ComissaoRowChangeEvent(CType(e.Row,ComissaoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ComissaoRowChanging(Me, New ComissaoRowChangeEvent(CType(e.Row,ComissaoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ComissaoRowDeleted(Me, New ComissaoRowChangeEvent(CType(e.Row,ComissaoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ComissaoRowDeleting(Me, New ComissaoRowChangeEvent(CType(e.Row,ComissaoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveComissaoRow(ByVal row As ComissaoRow)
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
            attribute2.FixedValue = "ComissaoDataTable"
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
    Partial Public Class ConfigDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnEmpresa As Global.System.Data.DataColumn
        
        Private columnTelefone As Global.System.Data.DataColumn
        
        Private columnEndereco As Global.System.Data.DataColumn
        
        Private columnCNPJ As Global.System.Data.DataColumn
        
        Private columnOrigemRelease As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        Private columnVersaoNano As Global.System.Data.DataColumn
        
        Private columnEmiteCupom As Global.System.Data.DataColumn
        
        Private columnUsaTEF As Global.System.Data.DataColumn
        
        Private columnCaminhoDaPastaRemessa As Global.System.Data.DataColumn
        
        Private columnNumArqRM As Global.System.Data.DataColumn
        
        Private columnTemImpressora As Global.System.Data.DataColumn
        
        Private columnCidade As Global.System.Data.DataColumn
        
        Private columnModeloCarne As Global.System.Data.DataColumn
        
        Private columnTipoNano As Global.System.Data.DataColumn
        
        Private columnPastaSinc As Global.System.Data.DataColumn
        
        Private columnDescricao As Global.System.Data.DataColumn
        
        Private columnGerarComissao As Global.System.Data.DataColumn
        
        Private columnValidarCPF As Global.System.Data.DataColumn
        
        Private columnTemGuilhotina As Global.System.Data.DataColumn
        
        Private columnNomePCImpressora As Global.System.Data.DataColumn
        
        Private columnTolerancia As Global.System.Data.DataColumn
        
        Private columnJuros As Global.System.Data.DataColumn
        
        Private columnEstoqueZerado As Global.System.Data.DataColumn
        
        Private columnAlterarParcelas As Global.System.Data.DataColumn
        
        Private columnImpressora As Global.System.Data.DataColumn
        
        Private columnPorta As Global.System.Data.DataColumn
        
        Private columnJurosParcela As Global.System.Data.DataColumn
        
        Private columnTipoDesc As Global.System.Data.DataColumn
        
        Private columnImpCodBarra As Global.System.Data.DataColumn
        
        Private columnValidarCep As Global.System.Data.DataColumn
        
        Private columnCredito As Global.System.Data.DataColumn
        
        Private columnPortaImpCodBarra As Global.System.Data.DataColumn
        
        Private columnTemGaveta As Global.System.Data.DataColumn
        
        Private columnDescontoMaximo As Global.System.Data.DataColumn
        
        Private columnMensalista As Global.System.Data.DataColumn
        
        Private columnUsaNfe As Global.System.Data.DataColumn
        
        Private columnCaminhoPastaNfe As Global.System.Data.DataColumn
        
        Private columnImpostoPorItem As Global.System.Data.DataColumn
        
        Private columnImportarNfe As Global.System.Data.DataColumn
        
        Private columnCaminhoPastaNotaNfe As Global.System.Data.DataColumn
        
        Private columnSegViaRecibo As Global.System.Data.DataColumn
        
        Private columnBaixaPorLote As Global.System.Data.DataColumn
        
        Private columnCaminhoPastaXML As Global.System.Data.DataColumn
        
        Private columnCaminhoPastaPDF As Global.System.Data.DataColumn
        
        Private columnPafEcfNano As Global.System.Data.DataColumn
        
        Private columnZeroCodProd As Global.System.Data.DataColumn
        
        Private columnValorAproximado As Global.System.Data.DataColumn
        
        Private columnBalancaPor As Global.System.Data.DataColumn
        
        Private columnAltPrecoPedido As Global.System.Data.DataColumn
        
        Private columnDescricaoPedido As Global.System.Data.DataColumn
        
        Private columnAltNomePedido As Global.System.Data.DataColumn
        
        Private columnTrocoCaixa As Global.System.Data.DataColumn
        
        Private columnPedidoCompleto As Global.System.Data.DataColumn
        
        Private columnOcultarAutorizacao As Global.System.Data.DataColumn
        
        Private columnEstoqueSomado As Global.System.Data.DataColumn
        
        Private columnPorValorAproximado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Config"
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
        Public ReadOnly Property EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnderecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndereco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CNPJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNPJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigemReleaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigemRelease
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VersaoNanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersaoNano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmiteCupomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmiteCupom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsaTEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsaTEF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaminhoDaPastaRemessaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaminhoDaPastaRemessa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumArqRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumArqRM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemImpressoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemImpressora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModeloCarneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModeloCarne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoNanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoNano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PastaSincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPastaSinc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescricao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GerarComissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGerarComissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValidarCPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidarCPF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemGuilhotinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemGuilhotina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomePCImpressoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomePCImpressora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToleranciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTolerancia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JurosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuros
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstoqueZeradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstoqueZerado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlterarParcelasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlterarParcelas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpressoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpressora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JurosParcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJurosParcela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpCodBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpCodBarra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValidarCepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidarCep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCredito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortaImpCodBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortaImpCodBarra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemGavetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemGaveta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescontoMaximoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoMaximo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MensalistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMensalista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsaNfeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsaNfe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaminhoPastaNfeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaminhoPastaNfe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpostoPorItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpostoPorItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportarNfeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportarNfe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaminhoPastaNotaNfeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaminhoPastaNotaNfe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SegViaReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegViaRecibo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BaixaPorLoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaixaPorLote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaminhoPastaXMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaminhoPastaXML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaminhoPastaPDFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaminhoPastaPDF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PafEcfNanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPafEcfNano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZeroCodProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeroCodProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorAproximadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorAproximado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalancaPorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalancaPor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltPrecoPedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltPrecoPedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescricaoPedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescricaoPedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltNomePedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltNomePedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrocoCaixaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrocoCaixa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PedidoCompletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoCompleto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OcultarAutorizacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOcultarAutorizacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstoqueSomadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstoqueSomado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorValorAproximadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorValorAproximado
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ConfigRow
            Get
                Return CType(Me.Rows(index),ConfigRow)
            End Get
        End Property
        
        Public Event ConfigRowChanging As ConfigRowChangeEventHandler
        
        Public Event ConfigRowChanged As ConfigRowChangeEventHandler
        
        Public Event ConfigRowDeleting As ConfigRowChangeEventHandler
        
    End Class
    
End Class
