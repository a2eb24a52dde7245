Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ConfigNfeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VersaoCceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersaoCce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TZDCceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTZDCce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoEventoCceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoEventoCce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescEventoCceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescEventoCce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CondUsoCceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondUsoCce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoAmbCceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAmbCce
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ConfigNfeRow
            Get
                Return CType(Me.Rows(index),ConfigNfeRow)
            End Get
        End Property
        
        Public Event ConfigNfeRowChanging As ConfigNfeRowChangeEventHandler
        
        Public Event ConfigNfeRowChanged As ConfigNfeRowChangeEventHandler
        
        Public Event ConfigNfeRowDeleting As ConfigNfeRowChangeEventHandler
        
        Public Event ConfigNfeRowDeleted As ConfigNfeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddConfigNfeRow(ByVal row As ConfigNfeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddConfigNfeRow( _
                    ByVal Razao As String,  _
                    ByVal Fantasia As String,  _
                    ByVal CNPJ As String,  _
                    ByVal IE As String,  _
                    ByVal Endereco As String,  _
                    ByVal Bairro As String,  _
                    ByVal Numero As String,  _
                    ByVal Cidade As String,  _
                    ByVal CodMun As String,  _
                    ByVal Cep As String,  _
                    ByVal UF As String,  _
                    ByVal CodUF As String,  _
                    ByVal Pais As String,  _
                    ByVal CodPais As String,  _
                    ByVal CRT As String,  _
                    ByVal Telefone As String,  _
                    ByVal NatOp As String,  _
                    ByVal _Mod As String,  _
                    ByVal Serie As String,  _
                    ByVal TipoNF As String,  _
                    ByVal TipoImp As String,  _
                    ByVal TipoEmi As String,  _
                    ByVal TipoAmb As String,  _
                    ByVal FinNfe As String,  _
                    ByVal ProcEmi As String,  _
                    ByVal VerProc As String,  _
                    ByVal ModFrete As String,  _
                    ByVal ObsCont As String,  _
                    ByVal VersaoCce As String,  _
                    ByVal TZDCce As String,  _
                    ByVal TipoEventoCce As String,  _
                    ByVal DescEventoCce As String,  _
                    ByVal CondUsoCce As String,  _
                    ByVal TipoAmbCce As String,  _
                    ByVal CodConfig As Integer) As ConfigNfeRow
            Dim rowConfigNfeRow As ConfigNfeRow = CType(Me.NewRow,ConfigNfeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Razao, Fantasia, CNPJ, IE, Endereco, Bairro, Numero, Cidade, CodMun, Cep, UF, CodUF, Pais, CodPais, CRT, Telefone, NatOp, _Mod, Serie, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, ObsCont, VersaoCce, TZDCce, TipoEventoCce, DescEventoCce, CondUsoCce, TipoAmbCce, CodConfig}
            rowConfigNfeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfigNfeRow)
            Return rowConfigNfeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As ConfigNfeRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ConfigNfeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConfigNfeDataTable = CType(MyBase.Clone,ConfigNfeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConfigNfeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnRazao = MyBase.Columns("Razao")
            Me.columnFantasia = MyBase.Columns("Fantasia")
            Me.columnCNPJ = MyBase.Columns("CNPJ")
            Me.columnIE = MyBase.Columns("IE")
            Me.columnEndereco = MyBase.Columns("Endereco")
            Me.columnBairro = MyBase.Columns("Bairro")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnCidade = MyBase.Columns("Cidade")
            Me.columnCodMun = MyBase.Columns("CodMun")
            Me.columnCep = MyBase.Columns("Cep")
            Me.columnUF = MyBase.Columns("UF")
            Me.columnCodUF = MyBase.Columns("CodUF")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnCodPais = MyBase.Columns("CodPais")
            Me.columnCRT = MyBase.Columns("CRT")
            Me.columnTelefone = MyBase.Columns("Telefone")
            Me.columnNatOp = MyBase.Columns("NatOp")
            Me.columnMod = MyBase.Columns("Mod")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnTipoNF = MyBase.Columns("TipoNF")
            Me.columnTipoImp = MyBase.Columns("TipoImp")
            Me.columnTipoEmi = MyBase.Columns("TipoEmi")
            Me.columnTipoAmb = MyBase.Columns("TipoAmb")
            Me.columnFinNfe = MyBase.Columns("FinNfe")
            Me.columnProcEmi = MyBase.Columns("ProcEmi")
            Me.columnVerProc = MyBase.Columns("VerProc")
            Me.columnModFrete = MyBase.Columns("ModFrete")
            Me.columnObsCont = MyBase.Columns("ObsCont")
            Me.columnVersaoCce = MyBase.Columns("VersaoCce")
            Me.columnTZDCce = MyBase.Columns("TZDCce")
            Me.columnTipoEventoCce = MyBase.Columns("TipoEventoCce")
            Me.columnDescEventoCce = MyBase.Columns("DescEventoCce")
            Me.columnCondUsoCce = MyBase.Columns("CondUsoCce")
            Me.columnTipoAmbCce = MyBase.Columns("TipoAmbCce")
            Me.columnCodConfig = MyBase.Columns("CodConfig")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnRazao = New Global.System.Data.DataColumn("Razao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazao)
            Me.columnFantasia = New Global.System.Data.DataColumn("Fantasia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFantasia)
            Me.columnCNPJ = New Global.System.Data.DataColumn("CNPJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNPJ)
            Me.columnIE = New Global.System.Data.DataColumn("IE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIE)
            Me.columnEndereco = New Global.System.Data.DataColumn("Endereco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndereco)
            Me.columnBairro = New Global.System.Data.DataColumn("Bairro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairro)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnCidade = New Global.System.Data.DataColumn("Cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidade)
            Me.columnCodMun = New Global.System.Data.DataColumn("CodMun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodMun)
            Me.columnCep = New Global.System.Data.DataColumn("Cep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCep)
            Me.columnUF = New Global.System.Data.DataColumn("UF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUF)
            Me.columnCodUF = New Global.System.Data.DataColumn("CodUF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUF)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnCodPais = New Global.System.Data.DataColumn("CodPais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPais)
            Me.columnCRT = New Global.System.Data.DataColumn("CRT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRT)
            Me.columnTelefone = New Global.System.Data.DataColumn("Telefone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefone)
            Me.columnNatOp = New Global.System.Data.DataColumn("NatOp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatOp)
            Me.columnMod = New Global.System.Data.DataColumn("Mod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnMod.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ModColumn")
            Me.columnMod.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnMod")
            Me.columnMod.ExtendedProperties.Add("Generator_UserColumnName", "Mod")
            MyBase.Columns.Add(Me.columnMod)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnTipoNF = New Global.System.Data.DataColumn("TipoNF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoNF)
            Me.columnTipoImp = New Global.System.Data.DataColumn("TipoImp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoImp)
            Me.columnTipoEmi = New Global.System.Data.DataColumn("TipoEmi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEmi)
            Me.columnTipoAmb = New Global.System.Data.DataColumn("TipoAmb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAmb)
            Me.columnFinNfe = New Global.System.Data.DataColumn("FinNfe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinNfe)
            Me.columnProcEmi = New Global.System.Data.DataColumn("ProcEmi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcEmi)
            Me.columnVerProc = New Global.System.Data.DataColumn("VerProc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerProc)
            Me.columnModFrete = New Global.System.Data.DataColumn("ModFrete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModFrete)
            Me.columnObsCont = New Global.System.Data.DataColumn("ObsCont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsCont)
            Me.columnVersaoCce = New Global.System.Data.DataColumn("VersaoCce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersaoCce)
            Me.columnTZDCce = New Global.System.Data.DataColumn("TZDCce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTZDCce)
            Me.columnTipoEventoCce = New Global.System.Data.DataColumn("TipoEventoCce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEventoCce)
            Me.columnDescEventoCce = New Global.System.Data.DataColumn("DescEventoCce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescEventoCce)
            Me.columnCondUsoCce = New Global.System.Data.DataColumn("CondUsoCce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondUsoCce)
            Me.columnTipoAmbCce = New Global.System.Data.DataColumn("TipoAmbCce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAmbCce)
            Me.columnCodConfig = New Global.System.Data.DataColumn("CodConfig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodConfig)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            Me.columnRazao.MaxLength = 150
            Me.columnFantasia.MaxLength = 150
            Me.columnCNPJ.MaxLength = 20
            Me.columnIE.MaxLength = 20
            Me.columnEndereco.MaxLength = 150
            Me.columnBairro.MaxLength = 100
            Me.columnNumero.MaxLength = 10
            Me.columnCidade.MaxLength = 80
            Me.columnCodMun.MaxLength = 10
            Me.columnCep.MaxLength = 12
            Me.columnUF.MaxLength = 2
            Me.columnCodUF.MaxLength = 2
            Me.columnPais.MaxLength = 50
            Me.columnCodPais.MaxLength = 10
            Me.columnCRT.MaxLength = 10
            Me.columnTelefone.MaxLength = 15
            Me.columnNatOp.MaxLength = 30
            Me.columnMod.MaxLength = 5
            Me.columnSerie.MaxLength = 3
            Me.columnTipoNF.MaxLength = 1
            Me.columnTipoImp.MaxLength = 1
            Me.columnTipoEmi.MaxLength = 1
            Me.columnTipoAmb.MaxLength = 1
            Me.columnFinNfe.MaxLength = 1
            Me.columnProcEmi.MaxLength = 1
            Me.columnVerProc.MaxLength = 20
            Me.columnModFrete.MaxLength = 1
            Me.columnObsCont.MaxLength = 2147483647
            Me.columnVersaoCce.MaxLength = 4
            Me.columnTZDCce.MaxLength = 6
            Me.columnTipoEventoCce.MaxLength = 6
            Me.columnDescEventoCce.MaxLength = 60
            Me.columnCondUsoCce.MaxLength = 2147483647
            Me.columnTipoAmbCce.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewConfigNfeRow() As ConfigNfeRow
            Return CType(Me.NewRow,ConfigNfeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConfigNfeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConfigNfeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ConfigNfeRowChanged(Me, New ConfigNfeRowChangeEvent(CType(e.Row,ConfigNfeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ConfigNfeRowChanging(Me, New ConfigNfeRowChangeEvent(CType(e.Row,ConfigNfeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ConfigNfeRowDeleted(Me, New ConfigNfeRowChangeEvent(CType(e.Row,ConfigNfeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ConfigNfeRowDeleting(Me, New ConfigNfeRowChangeEvent(CType(e.Row,ConfigNfeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveConfigNfeRow(ByVal row As ConfigNfeRow)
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
            attribute2.FixedValue = "ConfigNfeDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ContaPagarDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnCodFor As Global.System.Data.DataColumn
        
        Private columnTipoConta As Global.System.Data.DataColumn
        
        Private columnValor As Global.System.Data.DataColumn
        
        Private columnFormaPagamento As Global.System.Data.DataColumn
        
        Private columnParcelas As Global.System.Data.DataColumn
        
        Private columnValorParcela As Global.System.Data.DataColumn
        
        Private columnVencimento As Global.System.Data.DataColumn
        
        Private columnDataPagamento As Global.System.Data.DataColumn
        
        Private columnValorPago As Global.System.Data.DataColumn
        
        Private columnDescricao As Global.System.Data.DataColumn
        
        Private columnPagoOK As Global.System.Data.DataColumn
        
        Private columnPagamento As Global.System.Data.DataColumn
        
        Private columnNumeroDocumento As Global.System.Data.DataColumn
        
        Private columnTipoCusto As Global.System.Data.DataColumn
        
        Private columnBanco As Global.System.Data.DataColumn
        
        Private columnCodConfig As Global.System.Data.DataColumn
        
        Private columnCentroCusto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ContaPagar"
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
        Public ReadOnly Property CodForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoContaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoConta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor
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
        Public ReadOnly Property DataPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescricao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PagoOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagoOK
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
        Public ReadOnly Property CentroCustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCentroCusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
