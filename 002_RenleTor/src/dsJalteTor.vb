' Declares two strongly typed DataTables nested in the dsJalteTor DataSet, Pagamento and Pais,
' each keyed by an auto-incrementing integer Codigo and holding length-limited text columns. Both
' tables share one life cycle: the public constructor builds columns in InitClass, while the
' serialization constructor and Clone let the base class supply the columns and then call InitVars
' to rebind the private column fields by name. Rows come from NewRowFromBuilder, so rows of each
' table are its typed row class, and the overridden row-change hooks re-raise the base
' notifications as typed events. Pagamento also supplies its XML schema through
' GetTypedTableSchema, which adds the DataSet schema to the caller's schema set unless a schema of
' the same namespace already passes a byte comparison.
Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PagamentoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are set by InitClass for a new table and by InitVars after deserialization
        ''' or cloning; the Column properties return them directly, so they must match the columns
        ''' actually held in Columns.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescricao As Global.System.Data.DataColumn
        
        Private columnDias As Global.System.Data.DataColumn
        
        Private columnDesconto As Global.System.Data.DataColumn
        
        Private columnPrazo As Global.System.Data.DataColumn
        
        Private columnFormaPagamento As Global.System.Data.DataColumn
        
        Private columnIrCaixa As Global.System.Data.DataColumn
        
        Private columnCodBanco As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named Pagamento; InitClass runs between BeginInit and EndInit, so
        ''' the columns and the primary-key constraint are added during initialization and EndInit
        ''' applies anything deferred.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pagamento"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table: CaseSensitive, Locale and Namespace
        ''' only when they differ from the owning DataSet's, so matching values stay inherited. The
        ''' source table must belong to a DataSet, since table.DataSet is read without a check. No
        ''' columns are created, so the column fields stay Nothing until InitVars runs.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data; running InitClass
        ''' here would add the same column names again and throw, so InitVars only looks the
        ''' restored columns up by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column accessor returns its cached field, so it returns Nothing on a table made
        ''' with the Friend constructor until InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescricao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrazoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrazo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IrCaixaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIrCaixa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Valid indexes run from 0 to Count - 1; the cast holds because NewRowFromBuilder creates
        ''' each row of this table as a PagamentoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PagamentoRow
            Get
                Return CType(Me.Rows(index),PagamentoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the OnRow overrides below, after the base notifications
        ''' and only while at least one handler is attached.
        ''' </summary>
        Public Event PagamentoRowChanging As PagamentoRowChangeEventHandler
        
        Public Event PagamentoRowChanged As PagamentoRowChangeEventHandler
        
        Public Event PagamentoRowDeleting As PagamentoRowChangeEventHandler
        
        Public Event PagamentoRowDeleted As PagamentoRowChangeEventHandler
        
        ''' <summary>
        ''' Takes a row made by NewPagamentoRow; Rows.Add enforces the unique Codigo constraint and
        ''' throws if the row already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPagamentoRow(ByVal row As PagamentoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The value array follows the column order set in InitClass (Codigo, Descricao, Dias,
        ''' Desconto, Prazo, FormaPagamento, IrCaixa, CodBanco); Nothing in the first slot leaves
        ''' Codigo at its auto-increment value. A string over its MaxLength, such as a
        ''' four-character Dias, makes the ItemArray assignment throw before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPagamentoRow(ByVal Descricao As String, ByVal Dias As String, ByVal Desconto As String, ByVal Prazo As Boolean, ByVal FormaPagamento As String, ByVal IrCaixa As String, ByVal CodBanco As Integer) As PagamentoRow
            Dim rowPagamentoRow As PagamentoRow = CType(Me.NewRow,PagamentoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Descricao, Dias, Desconto, Prazo, FormaPagamento, IrCaixa, CodBanco}
            rowPagamentoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPagamentoRow)
            Return rowPagamentoRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works because InitClass made Codigo the primary key; it returns Nothing when
        ''' no row holds that Codigo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As PagamentoRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),PagamentoRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each over the table itself walk its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars binds the copy's column fields by name to the columns the copy itself holds, so
        ''' its Column properties refer to the copy rather than to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PagamentoDataTable = CType(MyBase.Clone,PagamentoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base operations such as Clone call this to get a PagamentoDataTable rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PagamentoDataTable
        End Function
        
        ''' <summary>
        ''' Looking up a name that no column has yields Nothing rather than an error, so renaming a
        ''' column in InitClass means renaming it here too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescricao = MyBase.Columns("Descricao")
            Me.columnDias = MyBase.Columns("Dias")
            Me.columnDesconto = MyBase.Columns("Desconto")
            Me.columnPrazo = MyBase.Columns("Prazo")
            Me.columnFormaPagamento = MyBase.Columns("FormaPagamento")
            Me.columnIrCaixa = MyBase.Columns("IrCaixa")
            Me.columnCodBanco = MyBase.Columns("CodBanco")
        End Sub
        
        ''' <summary>
        ''' Column order here fixes the ItemArray order used by AddPagamentoRow. The unique
        ''' constraint is created as primary key, which FindByCodigo depends on. AutoIncrement keeps
        ''' the default seed and step, so the first new row gets Codigo 0 and the next 1; ReadOnly
        ''' blocks changing Codigo once the row is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescricao = New Global.System.Data.DataColumn("Descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescricao)
            Me.columnDias = New Global.System.Data.DataColumn("Dias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias)
            Me.columnDesconto = New Global.System.Data.DataColumn("Desconto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesconto)
            Me.columnPrazo = New Global.System.Data.DataColumn("Prazo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrazo)
            Me.columnFormaPagamento = New Global.System.Data.DataColumn("FormaPagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagamento)
            Me.columnIrCaixa = New Global.System.Data.DataColumn("IrCaixa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrCaixa)
            Me.columnCodBanco = New Global.System.Data.DataColumn("CodBanco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodBanco)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            ' MaxLength limits only the String columns, and assigning a longer string throws, so
            ' Dias accepts "123" but rejects "1234"; Prazo and CodBanco carry no length limit and
            ' allow DBNull.
            Me.columnDescricao.MaxLength = 25
            Me.columnDias.MaxLength = 3
            Me.columnDesconto.MaxLength = 5
            Me.columnFormaPagamento.MaxLength = 15
            Me.columnIrCaixa.MaxLength = 3
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose Codigo has already been drawn from the auto-increment
        ''' counter; it joins the table only when added, and a discarded row still uses up that
        ''' number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPagamentoRow() As PagamentoRow
            Return CType(Me.NewRow,PagamentoRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this for each row it creates, which is what makes the PagamentoRow casts
        ''' elsewhere in this class valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PagamentoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PagamentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base hook runs first, so base RowChanged handlers see the change before the
            ' typed handlers.
            MyBase.OnRowChanged(e)
            ' The hidden PagamentoRowChangedEvent field is Nothing while no handler is attached,
            ' so the wrapper event object is only built when someone listens.
            If (Not (Me.PagamentoRowChangedEvent) Is Nothing) Then
                RaiseEvent PagamentoRowChanged(Me, New PagamentoRowChangeEvent(CType(e.Row,PagamentoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception thrown by a handler here propagates out of the operation that is changing
        ''' the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PagamentoRowChangingEvent) Is Nothing) Then
                RaiseEvent PagamentoRowChanging(Me, New PagamentoRowChangeEvent(CType(e.Row,PagamentoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleted fires after the row state has changed, so handlers cannot read the row's current
        ''' values; only original values remain where the row had them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PagamentoRowDeletedEvent) Is Nothing) Then
                RaiseEvent PagamentoRowDeleted(Me, New PagamentoRowChangeEvent(CType(e.Row,PagamentoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleting fires before the state change, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PagamentoRowDeletingEvent) Is Nothing) Then
                RaiseEvent PagamentoRowDeleting(Me, New PagamentoRowChangeEvent(CType(e.Row,PagamentoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so the row leaves the table
        ''' without staying behind as a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePagamentoRow(ByVal row As PagamentoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the table's XML as a complex type: an optional, repeatable block of XML Schema
        ''' elements followed by a required diffgram element, plus two fixed attributes. It also
        ''' makes sure the caller's schema set holds the DataSet schema, adding it only when no
        ''' equal copy is found.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh dsJalteTor supplies the namespace for the fixed attribute and the complete
            ' DataSet schema.
            Dim ds As dsJalteTor = New dsJalteTor
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue allow the inline schema to be absent or
            ' repeated; Lax processing validates those elements only when a matching schema is
            ' known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' MinOccurs 1 makes the diffgram element required, while MaxOccurs stays at its
            ' default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            ' The fixed namespace and tableTypeName attributes tie the XML back to this DataSet
            ' and to PagamentoDataTable.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PagamentoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The check against xs avoids adding a second schema for a target namespace that
            ' already holds an equal one.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1; each candidate of the same
                    ' namespace is written into s2 after SetLength(0) clears it, so bytes from an
                    ' earlier candidate cannot leak into the comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first rejects most candidates cheaply, for example
                        ' 2048 bytes against 2050.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and the loop stops at the
                            ' first unequal pair; ending with s1 at its full length counts as a
                            ' match and returns type without touching xs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so the DataSet schema
            ' is added before type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PaisDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Set by InitClass or InitVars, like the Pagamento fields, and returned by the Column
        ''' properties below.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnSigla As Global.System.Data.DataColumn
        
        Private columnCodIBGE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named Pais, adding its columns and key constraint between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pais"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the settings that differ from the source table's DataSet and requires that
        ''' DataSet to exist; no columns are built, so the column fields remain Nothing until
        ''' InitVars.
        ''' </summary>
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
        
        ''' <summary>
        ''' Columns come back from the serialized data, so only InitVars runs here; InitClass would
        ''' add duplicate column names and throw.
        ''' </summary>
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
        Public ReadOnly Property SiglaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSigla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodIBGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodIBGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The PaisRow cast holds because NewRowFromBuilder creates this table's rows; valid
        ''' indexes are 0 to Count - 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PaisRow
            Get
                Return CType(Me.Rows(index),PaisRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by the OnRow overrides below after the base notification, and only when a handler
        ''' is attached.
        ''' </summary>
        Public Event PaisRowChanging As PaisRowChangeEventHandler
        
        Public Event PaisRowChanged As PaisRowChangeEventHandler
        
        Public Event PaisRowDeleting As PaisRowChangeEventHandler
        
        Public Event PaisRowDeleted As PaisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPaisRow(ByVal row As PaisRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values follow column order {Codigo, Nome, Sigla, CodIBGE}, with Nothing leaving Codigo
        ''' to auto-increment; AddPaisRow("Name", "AB", "1234") fits every limit, while a
        ''' three-character Sigla throws before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPaisRow(ByVal Nome As String, ByVal Sigla As String, ByVal CodIBGE As String) As PaisRow
            Dim rowPaisRow As PaisRow = CType(Me.NewRow,PaisRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nome, Sigla, CodIBGE}
            rowPaisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPaisRow)
            Return rowPaisRow
        End Function
        
        ''' <summary>
        ''' Relies on Codigo being the primary key set in InitClass; returns Nothing when no row
        ''' matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As PaisRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),PaisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars rebinds the copy's column fields to the columns the copy holds, so its Column
        ''' properties do not refer to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaisDataTable = CType(MyBase.Clone,PaisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaisDataTable
        End Function
        
        ''' <summary>
        ''' A name with no column yields Nothing, so this list must follow any column rename made in
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnSigla = MyBase.Columns("Sigla")
            Me.columnCodIBGE = MyBase.Columns("CodIBGE")
        End Sub
        
        ''' <summary>
        ''' Codigo becomes the primary key, auto-increments from 0 in steps of 1 and cannot be
        ''' changed once the row is in the table. CodIBGE is kept as a String of up to four
        ''' characters, so a value such as "0105" keeps its leading zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnSigla = New Global.System.Data.DataColumn("Sigla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigla)
            Me.columnCodIBGE = New Global.System.Data.DataColumn("CodIBGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodIBGE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            Me.columnNome.MaxLength = 50
            Me.columnSigla.MaxLength = 2
            Me.columnCodIBGE.MaxLength = 4
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that already holds the next Codigo; it enters the table only
        ''' through AddPaisRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPaisRow() As PaisRow
            Return CType(Me.NewRow,PaisRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow for every row of this table, which keeps the PaisRow casts in this
        ''' class valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base RowChanged handlers run before the typed PaisRowChanged handlers.
            MyBase.OnRowChanged(e)
            If (Not (Me.PaisRowChangedEvent) Is Nothing) Then
                RaiseEvent PaisRowChanged(Me, New PaisRowChangeEvent(CType(e.Row,PaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception from a handler here propagates out of the operation changing the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.PaisRowChangingEvent) Is Nothing) Then
                RaiseEvent PaisRowChanging(Me, New PaisRowChangeEvent(CType(e.Row,PaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After deletion the row's current values can no longer be read; only original values
            ' remain where the row had them.
            MyBase.OnRowDeleted(e)
            If (Not (Me.PaisRowDeletedEvent) Is Nothing) Then
                RaiseEvent PaisRowDeleted(Me, New PaisRowChangeEvent(CType(e.Row,PaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row's state changes, while its values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.PaisRowDeletingEvent) Is Nothing) Then
                RaiseEvent PaisRowDeleting(Me, New PaisRowChangeEvent(CType(e.Row,PaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePaisRow(ByVal row As PaisRow)
            ' Removes the row outright, deleting it and accepting that change, so no pending
            ' deletion stays behind.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
