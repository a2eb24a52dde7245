Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TotalEntradaNFDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnNumeroNF As Global.System.Data.DataColumn
        
        Private columnCodFor As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnObs As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnEstoqueOK As Global.System.Data.DataColumn
        
        Private columnLote As Global.System.Data.DataColumn
        
        Private columnDesconto As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnValorFrete As Global.System.Data.DataColumn
        
        Private columnValorSeguro As Global.System.Data.DataColumn
        
        Private columnOutrasDespesas As Global.System.Data.DataColumn
        
        Private columnICMS As Global.System.Data.DataColumn
        
        Private columnIPI As Global.System.Data.DataColumn
        
        Private columnCodConfig As Global.System.Data.DataColumn
        
        Public Event TotalEntradaNFRowChanging As TotalEntradaNFRowChangeEventHandler
        
        Public Event TotalEntradaNFRowChanged As TotalEntradaNFRowChangeEventHandler
        
        Public Event TotalEntradaNFRowDeleting As TotalEntradaNFRowChangeEventHandler
        
        Public Event TotalEntradaNFRowDeleted As TotalEntradaNFRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutrasDespesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutrasDespesas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ICMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIPI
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As TotalEntradaNFRow
            Get
                Return CType(Me.Rows(index),TotalEntradaNFRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTotalEntradaNFRow(ByVal row As TotalEntradaNFRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTotalEntradaNFRow( _
                    ByVal NumeroNF As String,  _
                    ByVal parentFornecedorRowByfk_Fornec As FornecedorRow,  _
                    ByVal Total As Decimal,  _
                    ByVal Obs As String,  _
                    ByVal Data As Date,  _
                    ByVal EstoqueOK As Boolean,  _
                    ByVal Lote As String,  _
                    ByVal Desconto As String,  _
                    ByVal Tipo As String,  _
                    ByVal Serie As String,  _
                    ByVal ValorFrete As String,  _
                    ByVal ValorSeguro As String,  _
                    ByVal OutrasDespesas As String,  _
                    ByVal ICMS As String,  _
                    ByVal IPI As String,  _
                    ByVal CodConfig As Integer) As TotalEntradaNFRow
            Dim rowTotalEntradaNFRow As TotalEntradaNFRow = CType(Me.NewRow,TotalEntradaNFRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NumeroNF, Nothing, Total, Obs, Data, EstoqueOK, Lote, Desconto, Tipo, Serie, ValorFrete, ValorSeguro, OutrasDespesas, ICMS, IPI, CodConfig}
            If (Not (parentFornecedorRowByfk_Fornec) Is Nothing) Then
                columnValuesArray(2) = parentFornecedorRowByfk_Fornec(0)
            End If
            rowTotalEntradaNFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTotalEntradaNFRow)
            Return rowTotalEntradaNFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As TotalEntradaNFRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),TotalEntradaNFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TotalEntradaNFDataTable = CType(MyBase.Clone,TotalEntradaNFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TotalEntradaNFDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNumeroNF = MyBase.Columns("NumeroNF")
            Me.columnCodFor = MyBase.Columns("CodFor")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnObs = MyBase.Columns("Obs")
            Me.columnData = MyBase.Columns("Data")
            Me.columnEstoqueOK = MyBase.Columns("EstoqueOK")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnDesconto = MyBase.Columns("Desconto")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnValorFrete = MyBase.Columns("ValorFrete")
            Me.columnValorSeguro = MyBase.Columns("ValorSeguro")
            Me.columnOutrasDespesas = MyBase.Columns("OutrasDespesas")
            Me.columnICMS = MyBase.Columns("ICMS")
            Me.columnIPI = MyBase.Columns("IPI")
            Me.columnCodConfig = MyBase.Columns("CodConfig")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNumeroNF = New Global.System.Data.DataColumn("NumeroNF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroNF)
            Me.columnCodFor = New Global.System.Data.DataColumn("CodFor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFor)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnObs = New Global.System.Data.DataColumn("Obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObs)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnEstoqueOK = New Global.System.Data.DataColumn("EstoqueOK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstoqueOK)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnDesconto = New Global.System.Data.DataColumn("Desconto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesconto)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnValorFrete = New Global.System.Data.DataColumn("ValorFrete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorFrete)
            Me.columnValorSeguro = New Global.System.Data.DataColumn("ValorSeguro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorSeguro)
            Me.columnOutrasDespesas = New Global.System.Data.DataColumn("OutrasDespesas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutrasDespesas)
            Me.columnICMS = New Global.System.Data.DataColumn("ICMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICMS)
            Me.columnIPI = New Global.System.Data.DataColumn("IPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPI)
            Me.columnCodConfig = New Global.System.Data.DataColumn("CodConfig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodConfig)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            Me.columnNumeroNF.MaxLength = 15
            Me.columnObs.MaxLength = 2147483647
            Me.columnLote.MaxLength = 15
            Me.columnDesconto.MaxLength = 30
            Me.columnTipo.MaxLength = 1
            Me.columnSerie.MaxLength = 4
            Me.columnValorFrete.MaxLength = 18
            Me.columnValorSeguro.MaxLength = 18
            Me.columnOutrasDespesas.MaxLength = 18
            Me.columnICMS.MaxLength = 18
            Me.columnIPI.MaxLength = 18
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTotalEntradaNFRow() As TotalEntradaNFRow
            Return CType(Me.NewRow,TotalEntradaNFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TotalEntradaNFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TotalEntradaNFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TotalEntradaNFRowChanged(Me, New TotalEntradaNFRowChangeEvent(CType(e.Row,TotalEntradaNFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TotalEntradaNFRowChanging(Me, New TotalEntradaNFRowChangeEvent(CType(e.Row,TotalEntradaNFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TotalEntradaNFRowDeleted(Me, New TotalEntradaNFRowChangeEvent(CType(e.Row,TotalEntradaNFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TotalEntradaNFRowDeleting(Me, New TotalEntradaNFRowChangeEvent(CType(e.Row,TotalEntradaNFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTotalEntradaNFRow(ByVal row As TotalEntradaNFRow)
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
            attribute2.FixedValue = "TotalEntradaNFDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TotalNfeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnCodOrdem As Global.System.Data.DataColumn
        
        Private columnCodNF As Global.System.Data.DataColumn
        
        Private columnNumNF As Global.System.Data.DataColumn
        
        Private columnChave As Global.System.Data.DataColumn
        
        Private columnIndPag As Global.System.Data.DataColumn
        
        Private columnDEmi As Global.System.Data.DataColumn
        
        Private columnDEntSai As Global.System.Data.DataColumn
        
        Private columnHEntSai As Global.System.Data.DataColumn
        
        Private columnDCont As Global.System.Data.DataColumn
        
        Private columnHCont As Global.System.Data.DataColumn
        
        Private columnJustCont As Global.System.Data.DataColumn
        
        Private columnCDV As Global.System.Data.DataColumn
        
        Private columnCodCli As Global.System.Data.DataColumn
        
        Private columnVBC As Global.System.Data.DataColumn
        
        Private columnVICMS As Global.System.Data.DataColumn
        
        Private columnVBCST As Global.System.Data.DataColumn
        
        Private columnVST As Global.System.Data.DataColumn
        
        Private columnVProd As Global.System.Data.DataColumn
        
        Private columnVFrete As Global.System.Data.DataColumn
        
        Private columnVSeg As Global.System.Data.DataColumn
        
        Private columnVDesc As Global.System.Data.DataColumn
        
        Private columnVII As Global.System.Data.DataColumn
        
        Private columnVIPI As Global.System.Data.DataColumn
        
        Private columnVPIS As Global.System.Data.DataColumn
        
        Private columnVCOFINS As Global.System.Data.DataColumn
        
        Private columnVOutro As Global.System.Data.DataColumn
        
        Private columnVNF As Global.System.Data.DataColumn
        
        Private columnNatOp As Global.System.Data.DataColumn
        
        Private columnTipoNF As Global.System.Data.DataColumn
        
        Private columnTipoImp As Global.System.Data.DataColumn
        
        Private columnTipoEmi As Global.System.Data.DataColumn
        
        Private columnTipoAmb As Global.System.Data.DataColumn
        
        Private columnFinNfe As Global.System.Data.DataColumn
        
        Private columnProcEmi As Global.System.Data.DataColumn
        
        Private columnVerProc As Global.System.Data.DataColumn
        
        Private columnModFrete As Global.System.Data.DataColumn
        
        Private columnObsFisco As Global.System.Data.DataColumn
        
        Private columnObsCont As Global.System.Data.DataColumn
        
        Private columnCodForn As Global.System.Data.DataColumn
        
        Private columnPlaca As Global.System.Data.DataColumn
        
        Private columnUFVei As Global.System.Data.DataColumn
        
        Private columnRNTC As Global.System.Data.DataColumn
        
        Private columnNomeTrans As Global.System.Data.DataColumn
        
        Private columnCNPJTrans As Global.System.Data.DataColumn
        
        Private columnIETrans As Global.System.Data.DataColumn
        
        Private columnEndTrans As Global.System.Data.DataColumn
        
        Private columnBairroTrans As Global.System.Data.DataColumn
        
        Private columnNumTrans As Global.System.Data.DataColumn
        
        Private columnUFTrans As Global.System.Data.DataColumn
        
        Private columnCidadeTrans As Global.System.Data.DataColumn
        
        Private columnCodVenda As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNumFatura As Global.System.Data.DataColumn
        
        Private columnValOrigFatura As Global.System.Data.DataColumn
        
        Private columnValDescFatura As Global.System.Data.DataColumn
        
        Private columnValLiqFatura As Global.System.Data.DataColumn
        
        Private columnDesconto As Global.System.Data.DataColumn
        
        Private columnCodConfig As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TotalNfe"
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
        Public ReadOnly Property CodNFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodNF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumNFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumNF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndPag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEmiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEmi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEntSaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEntSai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEntSaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEntSai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JustContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJustCont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CDVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCDV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodCliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VBCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VICMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVICMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VBCSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBCST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VFreteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVFrete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VSegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVSeg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVII
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VCOFINSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCOFINS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VOutroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOutro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VNFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVNF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NatOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNatOp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoNFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoNF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoImp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoEmiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoEmi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoAmbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAmb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FinNfeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinNfe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcEmiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcEmi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VerProcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerProc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModFreteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModFrete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObsFiscoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsFisco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObsContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsCont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodFornColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodForn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlacaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UFVeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFVei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RNTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRNTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CNPJTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNPJTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IETransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIETrans
            End Get
        End Property
        
    End Class
    
End Class
