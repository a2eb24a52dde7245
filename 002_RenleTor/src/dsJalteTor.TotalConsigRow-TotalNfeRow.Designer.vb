Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TotalConsigRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableTotalConsig.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableTotalConsig.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustoNull() As Boolean
            Return Me.IsNull(Me.tableTotalConsig.CustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustoNull()
            Me(Me.tableTotalConsig.CustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescontoNull() As Boolean
            Return Me.IsNull(Me.tableTotalConsig.DescontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescontoNull()
            Me(Me.tableTotalConsig.DescontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntregaNull() As Boolean
            Return Me.IsNull(Me.tableTotalConsig.EntregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntregaNull()
            Me(Me.tableTotalConsig.EntregaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodFuncNull() As Boolean
            Return Me.IsNull(Me.tableTotalConsig.CodFuncColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodFuncNull()
            Me(Me.tableTotalConsig.CodFuncColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodConfigNull() As Boolean
            Return Me.IsNull(Me.tableTotalConsig.CodConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodConfigNull()
            Me(Me.tableTotalConsig.CodConfigColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TotalEntradaNFRow
        Inherits Global.System.Data.DataRow
        
        Private tableTotalEntradaNF As TotalEntradaNFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTotalEntradaNF = CType(Me.Table,TotalEntradaNFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableTotalEntradaNF.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableTotalEntradaNF.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroNF() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.NumeroNFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroNF' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.NumeroNFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodFor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.CodForColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFor' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.CodForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obs() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.ObsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obs' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.ObsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstoqueOK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.EstoqueOKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstoqueOK' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.EstoqueOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.LoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desconto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.DescontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desconto' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.DescontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValorFrete() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.ValorFreteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValorFrete' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.ValorFreteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValorSeguro() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.ValorSeguroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValorSeguro' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.ValorSeguroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutrasDespesas() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.OutrasDespesasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutrasDespesas' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.OutrasDespesasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.ICMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICMS' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.ICMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.IPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IPI' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.IPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodConfig() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTotalEntradaNF.CodConfigColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodConfig' in table 'TotalEntradaNF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalEntradaNF.CodConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FornecedorRow() As FornecedorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_Fornec")),FornecedorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_Fornec"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroNFNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.NumeroNFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroNFNull()
            Me(Me.tableTotalEntradaNF.NumeroNFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodForNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.CodForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodForNull()
            Me(Me.tableTotalEntradaNF.CodForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableTotalEntradaNF.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObsNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.ObsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObsNull()
            Me(Me.tableTotalEntradaNF.ObsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tableTotalEntradaNF.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstoqueOKNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.EstoqueOKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstoqueOKNull()
            Me(Me.tableTotalEntradaNF.EstoqueOKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.LoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoteNull()
            Me(Me.tableTotalEntradaNF.LoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescontoNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.DescontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescontoNull()
            Me(Me.tableTotalEntradaNF.DescontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableTotalEntradaNF.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableTotalEntradaNF.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorFreteNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.ValorFreteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorFreteNull()
            Me(Me.tableTotalEntradaNF.ValorFreteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorSeguroNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.ValorSeguroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorSeguroNull()
            Me(Me.tableTotalEntradaNF.ValorSeguroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutrasDespesasNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.OutrasDespesasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutrasDespesasNull()
            Me(Me.tableTotalEntradaNF.OutrasDespesasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsICMSNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.ICMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetICMSNull()
            Me(Me.tableTotalEntradaNF.ICMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIPINull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.IPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIPINull()
            Me(Me.tableTotalEntradaNF.IPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodConfigNull() As Boolean
            Return Me.IsNull(Me.tableTotalEntradaNF.CodConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodConfigNull()
            Me(Me.tableTotalEntradaNF.CodConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEntradaNFRows() As EntradaNFRow()
            If (Me.Table.ChildRelations("fk_TotNF") Is Nothing) Then
                Return New EntradaNFRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_TotNF")),EntradaNFRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TotalNfeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTotalNfe As TotalNfeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTotalNfe = CType(Me.Table,TotalNfeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableTotalNfe.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableTotalNfe.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodOrdem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.CodOrdemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodOrdem' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.CodOrdemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodNF() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.CodNFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodNF' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.CodNFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumNF() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.NumNFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumNF' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.NumNFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chave() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.ChaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chave' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.ChaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndPag() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.IndPagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndPag' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.IndPagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEmi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.DEmiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEmi' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.DEmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEntSai() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.DEntSaiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEntSai' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.DEntSaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEntSai() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.HEntSaiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HEntSai' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.HEntSaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DCont() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.DContColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCont' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.DContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HCont() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.HContColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HCont' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.HContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JustCont() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.JustContColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JustCont' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.JustContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CDV() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.CDVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CDV' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.CDVColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
