Partial Public Class dsNano
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ComissaoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.columnValorProduto = New Global.System.Data.DataColumn("ValorProduto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorProduto)
            Me.columnPorcentagem = New Global.System.Data.DataColumn("Porcentagem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentagem)
            Me.columnValorComissao = New Global.System.Data.DataColumn("ValorComissao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorComissao)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnMotivo = New Global.System.Data.DataColumn("Motivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnFuncionario.MaxLength = 100
            Me.columnValorProduto.MaxLength = 15
            Me.columnPorcentagem.MaxLength = 10
            Me.columnValorComissao.MaxLength = 18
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
            Dim ds As dsNano = New dsNano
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
        
        Private columnOrigemRelease As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        Private columnVersaoNano As Global.System.Data.DataColumn
        
        Private columnEmiteCupom As Global.System.Data.DataColumn
        
        Private columnUsaTEF As Global.System.Data.DataColumn
        
        Private columnCaminhoDaPastaRemessa As Global.System.Data.DataColumn
        
        Private columnNumArqRM As Global.System.Data.DataColumn
        
        Private columnCNPJ As Global.System.Data.DataColumn
        
        Private columnTemImpressora As Global.System.Data.DataColumn
        
        Private columnCidade As Global.System.Data.DataColumn
        
        Private columnModeloCarne As Global.System.Data.DataColumn
        
        Private columnTipoNano As Global.System.Data.DataColumn
        
        Private columnDescricao As Global.System.Data.DataColumn
        
        Private columnPastaSinc As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property CNPJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNPJ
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
        Public ReadOnly Property DescricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescricao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PastaSincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPastaSinc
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
                    ByVal OrigemRelease As String,  _
                    ByVal Logo() As Byte,  _
                    ByVal VersaoNano As String,  _
                    ByVal EmiteCupom As String,  _
                    ByVal UsaTEF As String,  _
                    ByVal CaminhoDaPastaRemessa As String,  _
                    ByVal NumArqRM As Integer,  _
                    ByVal CNPJ As String,  _
                    ByVal TemImpressora As Boolean,  _
                    ByVal Cidade As String,  _
                    ByVal ModeloCarne As String,  _
                    ByVal TipoNano As String,  _
                    ByVal Descricao As String,  _
                    ByVal PastaSinc As String,  _
                    ByVal GerarComissao As Boolean,  _
                    ByVal ValidarCPF As Boolean,  _
                    ByVal TemGuilhotina As Boolean,  _
                    ByVal NomePCImpressora As String,  _
                    ByVal Tolerancia As String,  _
                    ByVal Juros As String,  _
                    ByVal EstoqueZerado As Boolean,  _
                    ByVal AlterarParcelas As Boolean,  _
                    ByVal Impressora As String,  _
                    ByVal Porta As String,  _
                    ByVal JurosParcela As String,  _
                    ByVal TipoDesc As String,  _
                    ByVal ImpCodBarra As String) As ConfigRow
            Dim rowConfigRow As ConfigRow = CType(Me.NewRow,ConfigRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Empresa, Telefone, Endereco, OrigemRelease, Logo, VersaoNano, EmiteCupom, UsaTEF, CaminhoDaPastaRemessa, NumArqRM, CNPJ, TemImpressora, Cidade, ModeloCarne, TipoNano, Descricao, PastaSinc, GerarComissao, ValidarCPF, TemGuilhotina, NomePCImpressora, Tolerancia, Juros, EstoqueZerado, AlterarParcelas, Impressora, Porta, JurosParcela, TipoDesc, ImpCodBarra}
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
            Dim dt As ConfigDataTable = CType(MyBase.Clone,ConfigDataTable)
            dt.InitVars
            Return dt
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
            Me.columnOrigemRelease = MyBase.Columns("OrigemRelease")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnVersaoNano = MyBase.Columns("VersaoNano")
            Me.columnEmiteCupom = MyBase.Columns("EmiteCupom")
            Me.columnUsaTEF = MyBase.Columns("UsaTEF")
            Me.columnCaminhoDaPastaRemessa = MyBase.Columns("CaminhoDaPastaRemessa")
            Me.columnNumArqRM = MyBase.Columns("NumArqRM")
            Me.columnCNPJ = MyBase.Columns("CNPJ")
            Me.columnTemImpressora = MyBase.Columns("TemImpressora")
            Me.columnCidade = MyBase.Columns("Cidade")
            Me.columnModeloCarne = MyBase.Columns("ModeloCarne")
            Me.columnTipoNano = MyBase.Columns("TipoNano")
            Me.columnDescricao = MyBase.Columns("Descricao")
            Me.columnPastaSinc = MyBase.Columns("PastaSinc")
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
        End Sub
        
    End Class
    
End Class
