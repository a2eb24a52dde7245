Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItensConsigDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Overloads Sub AddItensConsigRow(ByVal row As ItensConsigRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddItensConsigRow( _
                    ByVal CodOrdens As Integer,  _
                    ByVal Qtd As Decimal,  _
                    ByVal CodigoProduto As String,  _
                    ByVal Produto As String,  _
                    ByVal ValorUnitario As Decimal,  _
                    ByVal ValorTotal As Decimal,  _
                    ByVal CodigoInterno As String,  _
                    ByVal Custo As Decimal,  _
                    ByVal UM As String,  _
                    ByVal Tamanho As String,  _
                    ByVal CodConfig As Integer) As ItensConsigRow
            Dim rowItensConsigRow As ItensConsigRow = CType(Me.NewRow,ItensConsigRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodOrdens, Qtd, CodigoProduto, Produto, ValorUnitario, ValorTotal, CodigoInterno, Custo, UM, Tamanho, CodConfig}
            rowItensConsigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItensConsigRow)
            Return rowItensConsigRow
        End Function
        
        Public Function FindByCodigo(ByVal Codigo As Integer) As ItensConsigRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ItensConsigRow)
        End Function
        
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItensConsigDataTable = CType(MyBase.Clone,ItensConsigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItensConsigDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodOrdens = MyBase.Columns("CodOrdens")
            Me.columnQtd = MyBase.Columns("Qtd")
            Me.columnCodigoProduto = MyBase.Columns("CodigoProduto")
            Me.columnProduto = MyBase.Columns("Produto")
            Me.columnValorUnitario = MyBase.Columns("ValorUnitario")
            Me.columnValorTotal = MyBase.Columns("ValorTotal")
            Me.columnCodigoInterno = MyBase.Columns("CodigoInterno")
            Me.columnCusto = MyBase.Columns("Custo")
            Me.columnUM = MyBase.Columns("UM")
            Me.columnTamanho = MyBase.Columns("Tamanho")
            Me.columnCodConfig = MyBase.Columns("CodConfig")
        End Sub
        
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodOrdens = New Global.System.Data.DataColumn("CodOrdens", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOrdens)
            Me.columnQtd = New Global.System.Data.DataColumn("Qtd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtd)
            Me.columnCodigoProduto = New Global.System.Data.DataColumn("CodigoProduto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoProduto)
            Me.columnProduto = New Global.System.Data.DataColumn("Produto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduto)
            Me.columnValorUnitario = New Global.System.Data.DataColumn("ValorUnitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorUnitario)
            Me.columnValorTotal = New Global.System.Data.DataColumn("ValorTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorTotal)
            Me.columnCodigoInterno = New Global.System.Data.DataColumn("CodigoInterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoInterno)
            Me.columnCusto = New Global.System.Data.DataColumn("Custo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusto)
            Me.columnUM = New Global.System.Data.DataColumn("UM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM)
            Me.columnTamanho = New Global.System.Data.DataColumn("Tamanho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanho)
            Me.columnCodConfig = New Global.System.Data.DataColumn("CodConfig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodConfig)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            Me.columnCodigoProduto.MaxLength = 10
            Me.columnProduto.MaxLength = 150
            Me.columnCodigoInterno.MaxLength = 50
            Me.columnUM.MaxLength = 2
            Me.columnTamanho.MaxLength = 10
        End Sub
        
        Public Function NewItensConsigRow() As ItensConsigRow
            Return CType(Me.NewRow,ItensConsigRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItensConsigRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItensConsigRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ItensConsigRowChangedEvent) Is Nothing) Then
                RaiseEvent ItensConsigRowChanged(Me, New ItensConsigRowChangeEvent(CType(e.Row,ItensConsigRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ItensConsigRowChangingEvent) Is Nothing) Then
                RaiseEvent ItensConsigRowChanging(Me, New ItensConsigRowChangeEvent(CType(e.Row,ItensConsigRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ItensConsigRowDeletedEvent) Is Nothing) Then
                RaiseEvent ItensConsigRowDeleted(Me, New ItensConsigRowChangeEvent(CType(e.Row,ItensConsigRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ItensConsigRowDeletingEvent) Is Nothing) Then
                RaiseEvent ItensConsigRowDeleting(Me, New ItensConsigRowChangeEvent(CType(e.Row,ItensConsigRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveItensConsigRow(ByVal row As ItensConsigRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "ItensConsigDataTable"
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
    Partial Public Class ItensNfeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnCodOrdem As Global.System.Data.DataColumn
        
        Private columnCodProd As Global.System.Data.DataColumn
        
        Private columnCodInterno As Global.System.Data.DataColumn
        
        Private columnCodBarra As Global.System.Data.DataColumn
        
        Private columnProduto As Global.System.Data.DataColumn
        
        Private columnNCM As Global.System.Data.DataColumn
        
        Private columnCFOP As Global.System.Data.DataColumn
        
        Private columnEXTIPI As Global.System.Data.DataColumn
        
        Private columnUCom As Global.System.Data.DataColumn
        
        Private columnQCom As Global.System.Data.DataColumn
        
        Private columnVUnCom As Global.System.Data.DataColumn
        
        Private columnVProd As Global.System.Data.DataColumn
        
        Private columnOrigem As Global.System.Data.DataColumn
        
        Private columnCSTICMS As Global.System.Data.DataColumn
        
        Private columnModBC As Global.System.Data.DataColumn
        
        Private columnVBCICMS As Global.System.Data.DataColumn
        
        Private columnRedBC As Global.System.Data.DataColumn
        
        Private columnICMS As Global.System.Data.DataColumn
        
        Private columnValICMS As Global.System.Data.DataColumn
        
        Private columnModBCST As Global.System.Data.DataColumn
        
        Private columnRedBCST As Global.System.Data.DataColumn
        
        Private columnVBCST As Global.System.Data.DataColumn
        
        Private columnICMSST As Global.System.Data.DataColumn
        
        Private columnValICMSST As Global.System.Data.DataColumn
        
        Private columnMVaST As Global.System.Data.DataColumn
        
        Private columnCalcCred As Global.System.Data.DataColumn
        
        Private columnCodEnq As Global.System.Data.DataColumn
        
        Private columnCSTIPI As Global.System.Data.DataColumn
        
        Private columnVBCIPI As Global.System.Data.DataColumn
        
        Private columnPerIPI As Global.System.Data.DataColumn
        
        Private columnValIPI As Global.System.Data.DataColumn
        
        Private columnCSTPIS As Global.System.Data.DataColumn
        
        Private columnVBCPIS As Global.System.Data.DataColumn
        
        Private columnPerPIS As Global.System.Data.DataColumn
        
        Private columnValPIS As Global.System.Data.DataColumn
        
        Private columnCSTCOFINS As Global.System.Data.DataColumn
        
        Private columnVCBCOFINS As Global.System.Data.DataColumn
        
        Private columnPerCOFINS As Global.System.Data.DataColumn
        
        Private columnValCOFINS As Global.System.Data.DataColumn
        
        Private columnVCalcCred As Global.System.Data.DataColumn
        
        Private columnValAprox As Global.System.Data.DataColumn
        
        Private columnCodConfig As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ItensNfe"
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
        Public ReadOnly Property CodProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodInternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodInterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodBarra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProdutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NCMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNCM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CFOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQCom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VUnComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVUnCom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTICMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTICMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModBCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModBC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VBCICMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBCICMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RedBCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedBC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ICMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValICMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValICMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModBCSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModBCST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RedBCSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedBCST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VBCSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBCST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ICMSSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICMSST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValICMSSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValICMSST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MVaSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMVaST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalcCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcCred
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodEnqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEnq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VBCIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBCIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PerIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VBCPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBCPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PerPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTCOFINSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTCOFINS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VCBCOFINSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCBCOFINS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PerCOFINSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerCOFINS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValCOFINSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValCOFINS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VCalcCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCalcCred
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValAproxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValAprox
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ItensNfeRow
            Get
                Return CType(Me.Rows(index),ItensNfeRow)
            End Get
        End Property
        
        Public Event ItensNfeRowChanging As ItensNfeRowChangeEventHandler
        
        Public Event ItensNfeRowChanged As ItensNfeRowChangeEventHandler
        
        Public Event ItensNfeRowDeleting As ItensNfeRowChangeEventHandler
        
        Public Event ItensNfeRowDeleted As ItensNfeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddItensNfeRow(ByVal row As ItensNfeRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
