' Defines strongly typed row classes for several tables of the dsJalteTor DataSet, each of which
' reads and writes its fields through the DataRow indexer using column objects held by its owning
' typed table. The row classes whose constructors appear here cast the row's Table once to the
' typed table class and keep that reference, so every accessor reaches its column without a name
' lookup. Most columns come with IsXNull and SetXNull methods that test for and store DBNull.
' Getters on those columns turn the cast failure on DBNull into a StrongTypingException, so
' callers check IsXNull before reading. DevolucaoRow also reaches a parent ClienteRow through the
' relation named fk_Devolucao.
Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DescarteRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Marks ValorUnitario as empty by writing DBNull through the row's Descarte table column;
        ''' like any assignment through the DataRow indexer it raises the table's column-change
        ''' events and moves an Unchanged row to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorUnitarioNull()
            Me(Me.tableDescarte.ValorUnitarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull reads the row's default version, which is the proposed value while an
        ''' edit is open and the current value otherwise, so the answer follows pending edits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotivoNull() As Boolean
            Return Me.IsNull(Me.tableDescarte.MotivoColumn)
        End Function
        
        ''' <summary>
        ''' DBNull is the marker DataRow uses for an absent value, and it is exactly what
        ''' IsMotivoNull tests for, so this pair of methods round-trips: after this call
        ''' IsMotivoNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotivoNull()
            Me(Me.tableDescarte.MotivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A Date column has no in-range empty value, so this check is the only way to tell an
        ''' unset Data from a real date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableDescarte.DataColumn)
        End Function
        
        ''' <summary>
        ''' Clearing Data is a normal column change, so a later AcceptChanges or RejectChanges on
        ''' the row keeps or undoes it like any other edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tableDescarte.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull; a stored zero is a value and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodFuncNull() As Boolean
            Return Me.IsNull(Me.tableDescarte.CodFuncColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsCodFuncNull returns True until a new value is assigned to CodFunc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodFuncNull()
            Me(Me.tableDescarte.CodFuncColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same DBNull test as the other IsXNull methods, applied to the CodConfig column of the
        ''' Descarte table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodConfigNull() As Boolean
            Return Me.IsNull(Me.tableDescarte.CodConfigColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into CodConfig; whether the table accepts that depends on the column's
        ''' AllowDBNull setting, which is defined on the table, not on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodConfigNull()
            Me(Me.tableDescarte.CodConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Tamanho holds DBNull; a string column can also hold an empty text, which this
        ''' method does not treat as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTamanhoNull() As Boolean
            Return Me.IsNull(Me.tableDescarte.TamanhoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Tamanho, the last of the nullable Descarte columns handled here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTamanhoNull()
            Me(Me.tableDescarte.TamanhoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DevolucaoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning DevolucaoDataTable, set once in the constructor; every
        ''' property resolves its DataColumn through it rather than looking the column up by name.
        ''' </summary>
        Private tableDevolucao As DevolucaoDataTable
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can build this row; the DataTable supplies the
        ''' DataRowBuilder when it creates rows, which is the only way a DataRow is constructed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast assumes the row belongs to a DevolucaoDataTable and throws
            ' InvalidCastException otherwise; caching it here spares each accessor the repeated
            ' cast.
            Me.tableDevolucao = CType(Me.Table,DevolucaoDataTable)
        End Sub
        
        ''' <summary>
        ''' Codigo has no Try or IsCodigoNull pair, so if it ever held DBNull the getter would
        ''' surface a plain InvalidCastException from CType rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableDevolucao.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableDevolucao.CodigoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: after SetCodProdNull, reading CodProd makes CType fail on DBNull and the catch
        ''' rethrows it as a StrongTypingException naming column CodProd and table Devolucao, with
        ''' the cast error as inner exception; after CodProd = 42, IsCodProdNull is False and the
        ''' getter returns 42.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodProd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDevolucao.CodProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodProd' in table 'Devolucao' is DBNull.", e)
                End Try
            End Get
            Set
                ' The indexer converts the Integer to the column's DataType and raises
                ' ColumnChanging and ColumnChanged before the value is stored.
                Me(Me.tableDevolucao.CodProdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Qtde is Decimal, so a fractional quantity such as 2.5 is stored and read back exactly as
        ''' 2.5, without floating-point rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qtde() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDevolucao.QtdeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qtde' in table 'Devolucao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDevolucao.QtdeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CodCli is read and written as a plain Integer column here; whether it takes part in
        ''' fk_Devolucao is set by the relation's definition, not by this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodCli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDevolucao.CodCliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodCli' in table 'Devolucao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDevolucao.CodCliColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored Date as is, time part included; nothing here truncates it
        ''' to a day.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDevolucao.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data' in table 'Devolucao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDevolucao.DataColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapping as the other nullable getters: a DBNull CodFunc raises
        ''' StrongTypingException, so check IsCodFuncNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodFunc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDevolucao.CodFuncColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFunc' in table 'Devolucao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDevolucao.CodFuncColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Even though a String can hold Nothing, Visual Basic's CType from DBNull to String still
        ''' throws InvalidCastException, so the same catch is needed for text columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Motivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDevolucao.MotivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo' in table 'Devolucao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDevolucao.MotivoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Valor is Decimal in this table, so amounts such as 19.90 keep both decimal places
        ''' exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDevolucao.ValorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor' in table 'Devolucao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDevolucao.ValorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tamanho is text, so the getter returns the stored string without any conversion; only
        ''' DBNull makes it throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tamanho() As String
            Get
                Try 
                    Return CType(Me(Me.tableDevolucao.TamanhoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tamanho' in table 'Devolucao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDevolucao.TamanhoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other nullable properties, CodConfig pairs with IsCodConfigNull and
        ''' SetCodConfigNull below for reading and clearing safely.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodConfig() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDevolucao.CodConfigColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodConfig' in table 'Devolucao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDevolucao.CodConfigColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Looks up the relation named fk_Devolucao among the table's parent relations;
        ''' GetParentRow returns Nothing when no parent row has matching key values, so callers
        ''' check for Nothing before use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteRow() As ClienteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_Devolucao")),ClienteRow)
            End Get
            Set
                ' SetParentRow copies the given parent's key values into this row's child columns
                ' of the relation, so changing ClienteRow also changes those columns.
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_Devolucao"))
            End Set
        End Property
        
        ''' <summary>
        ''' Call this before reading CodProd; it is the only check that avoids the
        ''' StrongTypingException the getter raises on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodProdNull() As Boolean
            Return Me.IsNull(Me.tableDevolucao.CodProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodProdNull()
            ' Writing DBNull is a recorded change, so RejectChanges on the row can restore the
            ' previous CodProd.
            Me(Me.tableDevolucao.CodProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtdeNull() As Boolean
            ' Example: a new row whose Qtde was never set holds DBNull unless the column has a
            ' default, so this returns True until Qtde is assigned.
            Return Me.IsNull(Me.tableDevolucao.QtdeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtdeNull()
            ' Clears Qtde; reading the Qtde property afterwards throws until a new Decimal is
            ' assigned.
            Me(Me.tableDevolucao.QtdeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodCliNull() As Boolean
            ' Tests only CodCli itself; it says nothing about whether ClienteRow finds a parent.
            Return Me.IsNull(Me.tableDevolucao.CodCliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodCliNull()
            ' Clearing CodCli can leave this row without a parent under fk_Devolucao if that
            ' column is part of the relation's key.
            Me(Me.tableDevolucao.CodCliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            ' Data stores DBNull for an unknown date, since Date has no null value of its own.
            Return Me.IsNull(Me.tableDevolucao.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            ' After this call the Data getter throws StrongTypingException naming column Data and
            ' table Devolucao.
            Me(Me.tableDevolucao.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodFuncNull() As Boolean
            ' Same DBNull test as the other IsXNull methods, applied to CodFunc.
            Return Me.IsNull(Me.tableDevolucao.CodFuncColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodFuncNull()
            ' Stores DBNull in CodFunc through the typed column reference cached by the
            ' constructor.
            Me(Me.tableDevolucao.CodFuncColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotivoNull() As Boolean
            ' An empty text is a stored value, so only DBNull makes this return True.
            Return Me.IsNull(Me.tableDevolucao.MotivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotivoNull()
            ' Clears Motivo; the Motivo getter throws until a new string is assigned.
            Me(Me.tableDevolucao.MotivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorNull() As Boolean
            ' A stored zero is a value and returns False here; only DBNull counts as null.
            Return Me.IsNull(Me.tableDevolucao.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorNull()
            ' Clears Valor; the change goes through the indexer and fires the same column-change
            ' events as the Valor setter.
            Me(Me.tableDevolucao.ValorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTamanhoNull() As Boolean
            ' Test this before reading Tamanho, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableDevolucao.TamanhoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTamanhoNull()
            ' Stores DBNull in Tamanho for this row only; other rows in the table are unaffected.
            Me(Me.tableDevolucao.TamanhoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodConfigNull() As Boolean
            ' Same DBNull test as the other IsXNull methods, applied to CodConfig.
            Return Me.IsNull(Me.tableDevolucao.CodConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodConfigNull()
            ' Last of the clear methods in DevolucaoRow; like the others it accepts any row state
            ' in which the row can still be edited.
            Me(Me.tableDevolucao.CodConfigColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DuplicataNfeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning DuplicataNfeDataTable, assigned once in the constructor
        ''' and used by every accessor to reach its column.
        ''' </summary>
        Private tableDuplicataNfe As DuplicataNfeDataTable
        
        ''' <summary>
        ''' Built by the DataTable through a DataRowBuilder; Friend scope keeps construction inside
        ''' the assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not a DuplicataNfeDataTable.
            Me.tableDuplicataNfe = CType(Me.Table,DuplicataNfeDataTable)
        End Sub
        
        ''' <summary>
        ''' Like the other Codigo properties, this getter has no Try, so DBNull would surface as a
        ''' plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableDuplicataNfe.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableDuplicataNfe.CodigoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with CodOrdem = 7 the getter returns 7; after SetCodOrdemNull it throws
        ''' StrongTypingException naming column CodOrdem and table DuplicataNfe.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodOrdem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDuplicataNfe.CodOrdemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodOrdem' in table 'DuplicataNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDuplicataNfe.CodOrdemColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Numero is text, so leading zeros or other characters are kept exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero() As String
            Get
                Try 
                    Return CType(Me(Me.tableDuplicataNfe.NumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DuplicataNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDuplicataNfe.NumeroColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored Date unchanged; DBNull raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDuplicataNfe.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data' in table 'DuplicataNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDuplicataNfe.DataColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Valor here is a String, unlike the Decimal Valor in DevolucaoRow, so no numeric
        ''' conversion happens here and the text is returned as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valor() As String
            Get
                Try 
                    Return CType(Me(Me.tableDuplicataNfe.ValorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor' in table 'DuplicataNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDuplicataNfe.ValorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CodConfig follows the same read, wrap and write pattern as in the other row classes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodConfig() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDuplicataNfe.CodConfigColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodConfig' in table 'DuplicataNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDuplicataNfe.CodConfigColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this before reading CodOrdem to avoid the exception its getter raises on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodOrdemNull() As Boolean
            Return Me.IsNull(Me.tableDuplicataNfe.CodOrdemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodOrdemNull()
            ' Stores DBNull in CodOrdem; IsCodOrdemNull then returns True.
            Me(Me.tableDuplicataNfe.CodOrdemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroNull() As Boolean
            ' An empty Numero text is a value; only DBNull returns True.
            Return Me.IsNull(Me.tableDuplicataNfe.NumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroNull()
            ' Clears Numero through the typed column; the Numero getter throws until it is set
            ' again.
            Me(Me.tableDuplicataNfe.NumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            ' True when Data holds DBNull, the only empty marker a Date column has.
            Return Me.IsNull(Me.tableDuplicataNfe.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            ' Clears Data; like all indexer writes it is recorded as a change to the row.
            Me(Me.tableDuplicataNfe.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorNull() As Boolean
            ' Because Valor is text, an empty string and DBNull differ: only DBNull returns True.
            Return Me.IsNull(Me.tableDuplicataNfe.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorNull()
            ' Clears Valor by storing DBNull rather than an empty text.
            Me(Me.tableDuplicataNfe.ValorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodConfigNull() As Boolean
            ' Same DBNull test as the other IsXNull methods, applied to CodConfig.
            Return Me.IsNull(Me.tableDuplicataNfe.CodConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodConfigNull()
            ' Clears CodConfig; reading it afterwards throws StrongTypingException until it is
            ' assigned.
            Me(Me.tableDuplicataNfe.CodConfigColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning EmailDataTable, cached by the constructor for the
        ''' accessors.
        ''' </summary>
        Private tableEmail As EmailDataTable
        
        ''' <summary>
        ''' Created by the DataTable through its DataRowBuilder, as with the other row classes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not an EmailDataTable.
            Me.tableEmail = CType(Me.Table,EmailDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try here, so DBNull in Codigo would surface as a plain InvalidCastException from
        ''' CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableEmail.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableEmail.CodigoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Servidor is returned as the stored text; DBNull raises StrongTypingException naming
        ''' column Servidor and table Email.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Servidor() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmail.ServidorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Servidor' in table 'Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmail.ServidorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with the class's Email column and table; it reads and
        ''' writes only the EmailColumn of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmail.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmail.EmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Senha is read and written as plain text through the indexer; no transformation is
        ''' applied in either direction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Senha() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmail.SenhaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Senha' in table 'Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmail.SenhaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this before reading Servidor; its getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServidorNull() As Boolean
            Return Me.IsNull(Me.tableEmail.ServidorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServidorNull()
            ' Stores DBNull in Servidor; IsServidorNull then returns True.
            Me(Me.tableEmail.ServidorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            ' Only DBNull returns True; an empty address text is a stored value.
            Return Me.IsNull(Me.tableEmail.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            ' Clears the Email column of this row by storing DBNull.
            Me(Me.tableEmail.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSenhaNull() As Boolean
            ' True when Senha holds DBNull; call it before reading Senha to avoid the exception.
            Return Me.IsNull(Me.tableEmail.SenhaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSenhaNull()
            ' Stores DBNull in Senha, so the stored text is replaced rather than left in the row's
            ' current version.
            Me(Me.tableEmail.SenhaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EntradaNFRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Built by the DataTable through a DataRowBuilder like the other rows; the next lines
        ''' cache the typed table reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not an EntradaNFDataTable; every
            ' accessor below relies on this reference.
            Me.tableEntradaNF = CType(Me.Table,EntradaNFDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try here, so DBNull in Codigo would surface as a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableEntradaNF.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableEntradaNF.CodigoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with CodTotNF = 15 the getter returns 15; if the column holds DBNull it throws
        ''' StrongTypingException naming column CodTotNF and table EntradaNF.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodTotNF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEntradaNF.CodTotNFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodTotNF' in table 'EntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntradaNF.CodTotNFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CodProd is an Integer column; CodProdInterno below is a separate text column, and
        ''' neither property reads the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodProd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEntradaNF.CodProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodProd' in table 'EntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntradaNF.CodProdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tamanho is returned as the stored text without conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tamanho() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntradaNF.TamanhoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tamanho' in table 'EntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntradaNF.TamanhoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Qtd is Decimal, so fractional quantities such as 0.75 are kept exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qtd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEntradaNF.QtdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qtd' in table 'EntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntradaNF.QtdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValorUnitario is Decimal and returned as stored; DBNull raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValorUnitario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEntradaNF.ValorUnitarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValorUnitario' in table 'EntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntradaNF.ValorUnitarioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValorTotal is a stored column, read and written as given; nothing here derives it from
        ''' Qtd and ValorUnitario, so the code that sets them decides whether they agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValorTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEntradaNF.ValorTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValorTotal' in table 'EntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntradaNF.ValorTotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Produto is text and returned as stored; DBNull raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Produto() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntradaNF.ProdutoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Produto' in table 'EntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntradaNF.ProdutoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CodProdInterno is text, so a code with letters or leading zeros keeps its exact form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodProdInterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntradaNF.CodProdInternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodProdInterno' in table 'EntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntradaNF.CodProdInternoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ICMS is held as a String, so this row does no numeric conversion of it; the stored text
        ''' is returned as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntradaNF.ICMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICMS' in table 'EntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntradaNF.ICMSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Desconto is a String like ICMS, not a Decimal like ValorUnitario, so any arithmetic on
        ''' it needs an explicit conversion by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desconto() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntradaNF.DescontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desconto' in table 'EntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntradaNF.DescontoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
