Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet

    Partial Public Class EntradaNFDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Event EntradaNFRowDeleted As EntradaNFRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddEntradaNFRow(ByVal row As EntradaNFRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddEntradaNFRow(ByVal parentTotalEntradaNFRowByfk_TotNF As TotalEntradaNFRow, ByVal CodProd As Integer, ByVal Tamanho As String, ByVal Qtd As Decimal, ByVal ValorUnitario As Decimal, ByVal ValorTotal As Decimal, ByVal Produto As String, ByVal CodProdInterno As String, ByVal ICMS As String, ByVal Desconto As String, ByVal IPI As String, ByVal UnitarioImposto As Decimal, ByVal CodConfig As Integer, ByVal QtdTotal As String, ByVal UM As String, ByVal ValProd As Decimal, ByVal PorProd As Decimal, ByVal Setor As String, ByVal Grupo As String, ByVal MVaST As String, ByVal PorICMS As String, ByVal TipoProduto As String) As EntradaNFRow
            Dim rowEntradaNFRow As EntradaNFRow = CType(Me.NewRow, EntradaNFRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, CodProd, Tamanho, Qtd, ValorUnitario, ValorTotal, Produto, CodProdInterno, ICMS, Desconto, IPI, UnitarioImposto, CodConfig, QtdTotal, UM, ValProd, PorProd, Setor, Grupo, MVaST, PorICMS, TipoProduto}
            If (Not (parentTotalEntradaNFRowByfk_TotNF) Is Nothing) Then
                columnValuesArray(1) = parentTotalEntradaNFRowByfk_TotNF(0)
            End If
            rowEntradaNFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEntradaNFRow)
            Return rowEntradaNFRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByCodigo(ByVal Codigo As Integer) As EntradaNFRow
            Return CType(Me.Rows.Find(New Object() {Codigo}), EntradaNFRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EntradaNFDataTable = CType(MyBase.Clone, EntradaNFDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EntradaNFDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodTotNF = MyBase.Columns("CodTotNF")
            Me.columnCodProd = MyBase.Columns("CodProd")
            Me.columnTamanho = MyBase.Columns("Tamanho")
            Me.columnQtd = MyBase.Columns("Qtd")
            Me.columnValorUnitario = MyBase.Columns("ValorUnitario")
            Me.columnValorTotal = MyBase.Columns("ValorTotal")
            Me.columnProduto = MyBase.Columns("Produto")
            Me.columnCodProdInterno = MyBase.Columns("CodProdInterno")
            Me.columnICMS = MyBase.Columns("ICMS")
            Me.columnDesconto = MyBase.Columns("Desconto")
            Me.columnIPI = MyBase.Columns("IPI")
            Me.columnUnitarioImposto = MyBase.Columns("UnitarioImposto")
            Me.columnCodConfig = MyBase.Columns("CodConfig")
            Me.columnQtdTotal = MyBase.Columns("QtdTotal")
            Me.columnUM = MyBase.Columns("UM")
            Me.columnValProd = MyBase.Columns("ValProd")
            Me.columnPorProd = MyBase.Columns("PorProd")
            Me.columnSetor = MyBase.Columns("Setor")
            Me.columnGrupo = MyBase.Columns("Grupo")
            Me.columnMVaST = MyBase.Columns("MVaST")
            Me.columnPorICMS = MyBase.Columns("PorICMS")
            Me.columnTipoProduto = MyBase.Columns("TipoProduto")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodTotNF = New Global.System.Data.DataColumn("CodTotNF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodTotNF)
            Me.columnCodProd = New Global.System.Data.DataColumn("CodProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodProd)
            Me.columnTamanho = New Global.System.Data.DataColumn("Tamanho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanho)
            Me.columnQtd = New Global.System.Data.DataColumn("Qtd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtd)
            Me.columnValorUnitario = New Global.System.Data.DataColumn("ValorUnitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorUnitario)
            Me.columnValorTotal = New Global.System.Data.DataColumn("ValorTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorTotal)
            Me.columnProduto = New Global.System.Data.DataColumn("Produto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduto)
            Me.columnCodProdInterno = New Global.System.Data.DataColumn("CodProdInterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodProdInterno)
            Me.columnICMS = New Global.System.Data.DataColumn("ICMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICMS)
            Me.columnDesconto = New Global.System.Data.DataColumn("Desconto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesconto)
            Me.columnIPI = New Global.System.Data.DataColumn("IPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPI)
            Me.columnUnitarioImposto = New Global.System.Data.DataColumn("UnitarioImposto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitarioImposto)
            Me.columnCodConfig = New Global.System.Data.DataColumn("CodConfig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodConfig)
            Me.columnQtdTotal = New Global.System.Data.DataColumn("QtdTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtdTotal)
            Me.columnUM = New Global.System.Data.DataColumn("UM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM)
            Me.columnValProd = New Global.System.Data.DataColumn("ValProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValProd)
            Me.columnPorProd = New Global.System.Data.DataColumn("PorProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorProd)
            Me.columnSetor = New Global.System.Data.DataColumn("Setor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetor)
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.columnMVaST = New Global.System.Data.DataColumn("MVaST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVaST)
            Me.columnPorICMS = New Global.System.Data.DataColumn("PorICMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorICMS)
            Me.columnTipoProduto = New Global.System.Data.DataColumn("TipoProduto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProduto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, True))
            Me.columnCodigo.AutoIncrement = True
            Me.columnCodigo.AllowDBNull = False
            Me.columnCodigo.ReadOnly = True
            Me.columnCodigo.Unique = True
            Me.columnTamanho.MaxLength = 4
            Me.columnProduto.MaxLength = 100
            Me.columnCodProdInterno.MaxLength = 50
            Me.columnICMS.MaxLength = 18
            Me.columnDesconto.MaxLength = 18
            Me.columnIPI.MaxLength = 18
            Me.columnQtdTotal.MaxLength = 18
            Me.columnUM.MaxLength = 2
            Me.columnSetor.MaxLength = 80
            Me.columnGrupo.MaxLength = 80
            Me.columnMVaST.MaxLength = 18
            Me.columnPorICMS.MaxLength = 18
            Me.columnTipoProduto.MaxLength = 10
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewEntradaNFRow() As EntradaNFRow
            Return CType(Me.NewRow, EntradaNFRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EntradaNFRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EntradaNFRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EntradaNFRowChangedEvent) Is Nothing) Then
                RaiseEvent EntradaNFRowChanged(Me, New EntradaNFRowChangeEvent(CType(e.Row, EntradaNFRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EntradaNFRowChangingEvent) Is Nothing) Then
                RaiseEvent EntradaNFRowChanging(Me, New EntradaNFRowChangeEvent(CType(e.Row, EntradaNFRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EntradaNFRowDeletedEvent) Is Nothing) Then
                RaiseEvent EntradaNFRowDeleted(Me, New EntradaNFRowChangeEvent(CType(e.Row, EntradaNFRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EntradaNFRowDeletingEvent) Is Nothing) Then
                RaiseEvent EntradaNFRowDeleting(Me, New EntradaNFRowChangeEvent(CType(e.Row, EntradaNFRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveEntradaNFRow(ByVal row As EntradaNFRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "EntradaNFDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class EstadoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNome As Global.System.Data.DataColumn

        Private columnUF As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Estado"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstadoRow
            Get
                Return CType(Me.Rows(index), EstadoRow)
            End Get
        End Property

        Public Event EstadoRowChanging As EstadoRowChangeEventHandler

        Public Event EstadoRowChanged As EstadoRowChangeEventHandler

        Public Event EstadoRowDeleting As EstadoRowChangeEventHandler

        Public Event EstadoRowDeleted As EstadoRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddEstadoRow(ByVal row As EstadoRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddEstadoRow(ByVal Nome As String, ByVal UF As String) As EstadoRow
            Dim rowEstadoRow As EstadoRow = CType(Me.NewRow, EstadoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nome, UF}
            rowEstadoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstadoRow)
            Return rowEstadoRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByCodigo(ByVal Codigo As Integer) As EstadoRow
            Return CType(Me.Rows.Find(New Object() {Codigo}), EstadoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstadoDataTable = CType(MyBase.Clone, EstadoDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstadoDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnUF = MyBase.Columns("UF")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnUF = New Global.System.Data.DataColumn("UF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUF)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, True))
            Me.columnCodigo.AutoIncrement = True
            Me.columnCodigo.AllowDBNull = False
            Me.columnCodigo.ReadOnly = True
            Me.columnCodigo.Unique = True
            Me.columnNome.MaxLength = 50
            Me.columnUF.MaxLength = 2
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewEstadoRow() As EstadoRow
            Return CType(Me.NewRow, EstadoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstadoRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstadoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EstadoRowChangedEvent) Is Nothing) Then
                RaiseEvent EstadoRowChanged(Me, New EstadoRowChangeEvent(CType(e.Row, EstadoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EstadoRowChangingEvent) Is Nothing) Then
                RaiseEvent EstadoRowChanging(Me, New EstadoRowChangeEvent(CType(e.Row, EstadoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EstadoRowDeletedEvent) Is Nothing) Then
                RaiseEvent EstadoRowDeleted(Me, New EstadoRowChangeEvent(CType(e.Row, EstadoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EstadoRowDeletingEvent) Is Nothing) Then
                RaiseEvent EstadoRowDeleting(Me, New EstadoRowChangeEvent(CType(e.Row, EstadoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveEstadoRow(ByVal row As EstadoRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
