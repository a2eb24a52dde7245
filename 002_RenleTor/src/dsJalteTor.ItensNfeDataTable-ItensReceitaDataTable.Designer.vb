Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItensNfeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddItensNfeRow(ByVal CodOrdem As Integer, ByVal CodProd As Integer, ByVal CodInterno As String, ByVal CodBarra As String, ByVal Produto As String, ByVal NCM As String, ByVal CFOP As String, ByVal EXTIPI As String, ByVal UCom As String, ByVal QCom As Decimal, ByVal VUnCom As Decimal, ByVal VProd As Decimal, ByVal Origem As String, ByVal CSTICMS As String, ByVal ModBC As String, ByVal VBCICMS As String, ByVal RedBC As String, ByVal ICMS As String, ByVal ValICMS As String, ByVal ModBCST As String, ByVal RedBCST As String, ByVal VBCST As String, ByVal ICMSST As String, ByVal ValICMSST As String, ByVal MVaST As String, ByVal CalcCred As String, ByVal CodEnq As String, ByVal CSTIPI As String, ByVal VBCIPI As String, ByVal PerIPI As String, ByVal ValIPI As String, ByVal CSTPIS As String, ByVal VBCPIS As String, ByVal PerPIS As String, ByVal ValPIS As String, ByVal CSTCOFINS As String, ByVal VCBCOFINS As String, ByVal PerCOFINS As String, ByVal ValCOFINS As String, ByVal VCalcCred As String, ByVal ValAprox As String, ByVal CodConfig As Integer) As ItensNfeRow
            Dim rowItensNfeRow As ItensNfeRow = CType(Me.NewRow,ItensNfeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodOrdem, CodProd, CodInterno, CodBarra, Produto, NCM, CFOP, EXTIPI, UCom, QCom, VUnCom, VProd, Origem, CSTICMS, ModBC, VBCICMS, RedBC, ICMS, ValICMS, ModBCST, RedBCST, VBCST, ICMSST, ValICMSST, MVaST, CalcCred, CodEnq, CSTIPI, VBCIPI, PerIPI, ValIPI, CSTPIS, VBCPIS, PerPIS, ValPIS, CSTCOFINS, VCBCOFINS, PerCOFINS, ValCOFINS, VCalcCred, ValAprox, CodConfig}
            rowItensNfeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItensNfeRow)
            Return rowItensNfeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As ItensNfeRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ItensNfeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItensNfeDataTable = CType(MyBase.Clone,ItensNfeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItensNfeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodOrdem = MyBase.Columns("CodOrdem")
            Me.columnCodProd = MyBase.Columns("CodProd")
            Me.columnCodInterno = MyBase.Columns("CodInterno")
            Me.columnCodBarra = MyBase.Columns("CodBarra")
            Me.columnProduto = MyBase.Columns("Produto")
            Me.columnNCM = MyBase.Columns("NCM")
            Me.columnCFOP = MyBase.Columns("CFOP")
            Me.columnEXTIPI = MyBase.Columns("EXTIPI")
            Me.columnUCom = MyBase.Columns("UCom")
            Me.columnQCom = MyBase.Columns("QCom")
            Me.columnVUnCom = MyBase.Columns("VUnCom")
            Me.columnVProd = MyBase.Columns("VProd")
            Me.columnOrigem = MyBase.Columns("Origem")
            Me.columnCSTICMS = MyBase.Columns("CSTICMS")
            Me.columnModBC = MyBase.Columns("ModBC")
            Me.columnVBCICMS = MyBase.Columns("VBCICMS")
            Me.columnRedBC = MyBase.Columns("RedBC")
            Me.columnICMS = MyBase.Columns("ICMS")
            Me.columnValICMS = MyBase.Columns("ValICMS")
            Me.columnModBCST = MyBase.Columns("ModBCST")
            Me.columnRedBCST = MyBase.Columns("RedBCST")
            Me.columnVBCST = MyBase.Columns("VBCST")
            Me.columnICMSST = MyBase.Columns("ICMSST")
            Me.columnValICMSST = MyBase.Columns("ValICMSST")
            Me.columnMVaST = MyBase.Columns("MVaST")
            Me.columnCalcCred = MyBase.Columns("CalcCred")
            Me.columnCodEnq = MyBase.Columns("CodEnq")
            Me.columnCSTIPI = MyBase.Columns("CSTIPI")
            Me.columnVBCIPI = MyBase.Columns("VBCIPI")
            Me.columnPerIPI = MyBase.Columns("PerIPI")
            Me.columnValIPI = MyBase.Columns("ValIPI")
            Me.columnCSTPIS = MyBase.Columns("CSTPIS")
            Me.columnVBCPIS = MyBase.Columns("VBCPIS")
            Me.columnPerPIS = MyBase.Columns("PerPIS")
            Me.columnValPIS = MyBase.Columns("ValPIS")
            Me.columnCSTCOFINS = MyBase.Columns("CSTCOFINS")
            Me.columnVCBCOFINS = MyBase.Columns("VCBCOFINS")
            Me.columnPerCOFINS = MyBase.Columns("PerCOFINS")
            Me.columnValCOFINS = MyBase.Columns("ValCOFINS")
            Me.columnVCalcCred = MyBase.Columns("VCalcCred")
            Me.columnValAprox = MyBase.Columns("ValAprox")
            Me.columnCodConfig = MyBase.Columns("CodConfig")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodOrdem = New Global.System.Data.DataColumn("CodOrdem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOrdem)
            Me.columnCodProd = New Global.System.Data.DataColumn("CodProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodProd)
            Me.columnCodInterno = New Global.System.Data.DataColumn("CodInterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodInterno)
            Me.columnCodBarra = New Global.System.Data.DataColumn("CodBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodBarra)
            Me.columnProduto = New Global.System.Data.DataColumn("Produto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduto)
            Me.columnNCM = New Global.System.Data.DataColumn("NCM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCM)
            Me.columnCFOP = New Global.System.Data.DataColumn("CFOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFOP)
            Me.columnEXTIPI = New Global.System.Data.DataColumn("EXTIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTIPI)
            Me.columnUCom = New Global.System.Data.DataColumn("UCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCom)
            Me.columnQCom = New Global.System.Data.DataColumn("QCom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQCom)
            Me.columnVUnCom = New Global.System.Data.DataColumn("VUnCom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVUnCom)
            Me.columnVProd = New Global.System.Data.DataColumn("VProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVProd)
            Me.columnOrigem = New Global.System.Data.DataColumn("Origem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigem)
            Me.columnCSTICMS = New Global.System.Data.DataColumn("CSTICMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTICMS)
            Me.columnModBC = New Global.System.Data.DataColumn("ModBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModBC)
            Me.columnVBCICMS = New Global.System.Data.DataColumn("VBCICMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCICMS)
            Me.columnRedBC = New Global.System.Data.DataColumn("RedBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedBC)
            Me.columnICMS = New Global.System.Data.DataColumn("ICMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICMS)
            Me.columnValICMS = New Global.System.Data.DataColumn("ValICMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValICMS)
            Me.columnModBCST = New Global.System.Data.DataColumn("ModBCST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModBCST)
            Me.columnRedBCST = New Global.System.Data.DataColumn("RedBCST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedBCST)
            Me.columnVBCST = New Global.System.Data.DataColumn("VBCST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCST)
            Me.columnICMSST = New Global.System.Data.DataColumn("ICMSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICMSST)
            Me.columnValICMSST = New Global.System.Data.DataColumn("ValICMSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValICMSST)
            Me.columnMVaST = New Global.System.Data.DataColumn("MVaST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVaST)
            Me.columnCalcCred = New Global.System.Data.DataColumn("CalcCred", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcCred)
            Me.columnCodEnq = New Global.System.Data.DataColumn("CodEnq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEnq)
            Me.columnCSTIPI = New Global.System.Data.DataColumn("CSTIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTIPI)
            Me.columnVBCIPI = New Global.System.Data.DataColumn("VBCIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCIPI)
            Me.columnPerIPI = New Global.System.Data.DataColumn("PerIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerIPI)
            Me.columnValIPI = New Global.System.Data.DataColumn("ValIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValIPI)
            Me.columnCSTPIS = New Global.System.Data.DataColumn("CSTPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTPIS)
            Me.columnVBCPIS = New Global.System.Data.DataColumn("VBCPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCPIS)
            Me.columnPerPIS = New Global.System.Data.DataColumn("PerPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerPIS)
            Me.columnValPIS = New Global.System.Data.DataColumn("ValPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValPIS)
            Me.columnCSTCOFINS = New Global.System.Data.DataColumn("CSTCOFINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTCOFINS)
            Me.columnVCBCOFINS = New Global.System.Data.DataColumn("VCBCOFINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCBCOFINS)
            Me.columnPerCOFINS = New Global.System.Data.DataColumn("PerCOFINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerCOFINS)
            Me.columnValCOFINS = New Global.System.Data.DataColumn("ValCOFINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCOFINS)
            Me.columnVCalcCred = New Global.System.Data.DataColumn("VCalcCred", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCalcCred)
            Me.columnValAprox = New Global.System.Data.DataColumn("ValAprox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValAprox)
            Me.columnCodConfig = New Global.System.Data.DataColumn("CodConfig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodConfig)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            Me.columnCodInterno.MaxLength = 50
            Me.columnCodBarra.MaxLength = 25
            Me.columnProduto.MaxLength = 100
            Me.columnNCM.MaxLength = 8
            Me.columnCFOP.MaxLength = 4
            Me.columnEXTIPI.MaxLength = 3
            Me.columnUCom.MaxLength = 5
            Me.columnOrigem.MaxLength = 1
            Me.columnCSTICMS.MaxLength = 3
            Me.columnModBC.MaxLength = 1
            Me.columnVBCICMS.MaxLength = 18
            Me.columnRedBC.MaxLength = 10
            Me.columnICMS.MaxLength = 18
            Me.columnValICMS.MaxLength = 18
            Me.columnModBCST.MaxLength = 1
            Me.columnRedBCST.MaxLength = 10
            Me.columnVBCST.MaxLength = 18
            Me.columnICMSST.MaxLength = 18
            Me.columnValICMSST.MaxLength = 18
            Me.columnMVaST.MaxLength = 18
            Me.columnCalcCred.MaxLength = 18
            Me.columnCodEnq.MaxLength = 5
            Me.columnCSTIPI.MaxLength = 2
            Me.columnVBCIPI.MaxLength = 18
            Me.columnPerIPI.MaxLength = 18
            Me.columnValIPI.MaxLength = 18
            Me.columnCSTPIS.MaxLength = 3
            Me.columnVBCPIS.MaxLength = 18
            Me.columnPerPIS.MaxLength = 18
            Me.columnValPIS.MaxLength = 18
            Me.columnCSTCOFINS.MaxLength = 3
            Me.columnVCBCOFINS.MaxLength = 18
            Me.columnPerCOFINS.MaxLength = 18
            Me.columnValCOFINS.MaxLength = 18
            Me.columnVCalcCred.MaxLength = 18
            Me.columnValAprox.MaxLength = 18
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewItensNfeRow() As ItensNfeRow
            Return CType(Me.NewRow,ItensNfeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItensNfeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItensNfeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ItensNfeRowChanged(Me, New ItensNfeRowChangeEvent(CType(e.Row,ItensNfeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ItensNfeRowChanging(Me, New ItensNfeRowChangeEvent(CType(e.Row,ItensNfeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ItensNfeRowDeleted(Me, New ItensNfeRowChangeEvent(CType(e.Row,ItensNfeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ItensNfeRowDeleting(Me, New ItensNfeRowChangeEvent(CType(e.Row,ItensNfeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveItensNfeRow(ByVal row As ItensNfeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsJalteTor = New dsJalteTor()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ItensNfeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class ItensReceitaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnCodigoInterno As Global.System.Data.DataColumn
        
        Private columnQtd As Global.System.Data.DataColumn
        
        Private columnCodProd As Global.System.Data.DataColumn
        
        Private columnCodProdInterno As Global.System.Data.DataColumn
        
        Private columnCusto As Global.System.Data.DataColumn
        
        Private columnValor As Global.System.Data.DataColumn
        
        Private columnTipoValor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ItensReceita"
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
        Public ReadOnly Property CodigoInternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoInterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodProdInternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodProdInterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoValor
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ItensReceitaRow
            Get
                Return CType(Me.Rows(index),ItensReceitaRow)
            End Get
        End Property
        
        Public Event ItensReceitaRowChanging As ItensReceitaRowChangeEventHandler
        
        Public Event ItensReceitaRowChanged As ItensReceitaRowChangeEventHandler
        
        Public Event ItensReceitaRowDeleting As ItensReceitaRowChangeEventHandler
        
        Public Event ItensReceitaRowDeleted As ItensReceitaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddItensReceitaRow(ByVal row As ItensReceitaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddItensReceitaRow(ByVal CodigoInterno As String, ByVal Qtd As Decimal, ByVal CodProd As Integer, ByVal CodProdInterno As String, ByVal Custo As Decimal, ByVal Valor As Decimal, ByVal TipoValor As String) As ItensReceitaRow
            Dim rowItensReceitaRow As ItensReceitaRow = CType(Me.NewRow,ItensReceitaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodigoInterno, Qtd, CodProd, CodProdInterno, Custo, Valor, TipoValor}
            rowItensReceitaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItensReceitaRow)
            Return rowItensReceitaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As ItensReceitaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ItensReceitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItensReceitaDataTable = CType(MyBase.Clone,ItensReceitaDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
