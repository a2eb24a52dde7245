Option Strict Off
Option Explicit On

Partial Public Class dsNano
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GrupoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGrupo.CodigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Grupo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupo.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome() As String
            Get
                Return CType(Me(Me.tableGrupo.NomeColumn),String)
            End Get
            Set
                Me(Me.tableGrupo.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGrupo.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Grupo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupo.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableGrupo.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableGrupo.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableGrupo.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableGrupo.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProdutoRows() As ProdutoRow()
            If (Me.Table.ChildRelations("fk_Produto") Is Nothing) Then
                Return New ProdutoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Produto")),ProdutoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ImpostoProdutoRow
        Inherits Global.System.Data.DataRow
        
        Private tableImpostoProduto As ImpostoProdutoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImpostoProduto = CType(Me.Table,ImpostoProdutoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableImpostoProduto.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableImpostoProduto.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpostoProduto.ICMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICMS' in table 'ImpostoProduto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpostoProduto.ICMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpostoProduto.IPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IPI' in table 'ImpostoProduto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpostoProduto.IPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodProd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableImpostoProduto.CodProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodProd' in table 'ImpostoProduto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpostoProduto.CodProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tributacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpostoProduto.TributacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tributacao' in table 'ImpostoProduto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpostoProduto.TributacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cst() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpostoProduto.CstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cst' in table 'ImpostoProduto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpostoProduto.CstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrigemICMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpostoProduto.OrigemICMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigemICMS' in table 'ImpostoProduto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpostoProduto.OrigemICMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IPPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpostoProduto.IPPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IPPT' in table 'ImpostoProduto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpostoProduto.IPPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pesavel() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpostoProduto.PesavelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pesavel' in table 'ImpostoProduto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpostoProduto.PesavelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoFIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpostoProduto.TipoFIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoFIA' in table 'ImpostoProduto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpostoProduto.TipoFIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProdutoRow() As ProdutoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_ImpostoProduto")),ProdutoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_ImpostoProduto"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsICMSNull() As Boolean
            Return Me.IsNull(Me.tableImpostoProduto.ICMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetICMSNull()
            Me(Me.tableImpostoProduto.ICMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIPINull() As Boolean
            Return Me.IsNull(Me.tableImpostoProduto.IPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIPINull()
            Me(Me.tableImpostoProduto.IPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodProdNull() As Boolean
            Return Me.IsNull(Me.tableImpostoProduto.CodProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodProdNull()
            Me(Me.tableImpostoProduto.CodProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTributacaoNull() As Boolean
            Return Me.IsNull(Me.tableImpostoProduto.TributacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTributacaoNull()
            Me(Me.tableImpostoProduto.TributacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCstNull() As Boolean
            Return Me.IsNull(Me.tableImpostoProduto.CstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCstNull()
            Me(Me.tableImpostoProduto.CstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigemICMSNull() As Boolean
            Return Me.IsNull(Me.tableImpostoProduto.OrigemICMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigemICMSNull()
            Me(Me.tableImpostoProduto.OrigemICMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIPPTNull() As Boolean
            Return Me.IsNull(Me.tableImpostoProduto.IPPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIPPTNull()
            Me(Me.tableImpostoProduto.IPPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesavelNull() As Boolean
            Return Me.IsNull(Me.tableImpostoProduto.PesavelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesavelNull()
            Me(Me.tableImpostoProduto.PesavelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoFIANull() As Boolean
            Return Me.IsNull(Me.tableImpostoProduto.TipoFIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoFIANull()
            Me(Me.tableImpostoProduto.TipoFIAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LancamentosRow
        Inherits Global.System.Data.DataRow
        
        Private tableLancamentos As LancamentosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLancamentos = CType(Me.Table,LancamentosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableLancamentos.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableLancamentos.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableLancamentos.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'Lancamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLancamentos.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLancamentos.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Lancamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLancamentos.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableLancamentos.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableLancamentos.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableLancamentos.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableLancamentos.TipoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OrdemRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrdem As OrdemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrdem = CType(Me.Table,OrdemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableOrdem.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableOrdem.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodConfig() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdem.CodConfigColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodConfig' in table 'Ordem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdem.CodConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodConfigNull() As Boolean
            Return Me.IsNull(Me.tableOrdem.CodConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodConfigNull()
            Me(Me.tableOrdem.CodConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetComissaoRows() As ComissaoRow()
            If (Me.Table.ChildRelations("fk_Ordem1") Is Nothing) Then
                Return New ComissaoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Ordem1")),ComissaoRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetContaReceberRows() As ContaReceberRow()
            If (Me.Table.ChildRelations("fk_Ordem2") Is Nothing) Then
                Return New ContaReceberRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Ordem2")),ContaReceberRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFuturoRows() As FuturoRow()
            If (Me.Table.ChildRelations("fk_Futuro") Is Nothing) Then
                Return New FuturoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Futuro")),FuturoRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPedidoRows() As PedidoRow()
            If (Me.Table.ChildRelations("fk_Ordem5") Is Nothing) Then
                Return New PedidoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Ordem5")),PedidoRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRecebimentoRows() As RecebimentoRow()
            If (Me.Table.ChildRelations("fk_Ordem3") Is Nothing) Then
                Return New RecebimentoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Ordem3")),RecebimentoRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTotalRows() As TotalRow()
            If (Me.Table.ChildRelations("fk_Ordem6") Is Nothing) Then
                Return New TotalRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Ordem6")),TotalRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PagamentoRow
        Inherits Global.System.Data.DataRow
        
        Private tablePagamento As PagamentoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePagamento = CType(Me.Table,PagamentoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tablePagamento.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tablePagamento.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagamento.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'Pagamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamento.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dias() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagamento.DiasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias' in table 'Pagamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamento.DiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desconto() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagamento.DescontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desconto' in table 'Pagamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamento.DescontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prazo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePagamento.PrazoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prazo' in table 'Pagamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamento.PrazoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPagamento() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagamento.FormaPagamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPagamento' in table 'Pagamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamento.FormaPagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IrCaixa() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagamento.IrCaixaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IrCaixa' in table 'Pagamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamento.IrCaixaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tablePagamento.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tablePagamento.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasNull() As Boolean
            Return Me.IsNull(Me.tablePagamento.DiasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasNull()
            Me(Me.tablePagamento.DiasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescontoNull() As Boolean
            Return Me.IsNull(Me.tablePagamento.DescontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescontoNull()
            Me(Me.tablePagamento.DescontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazoNull() As Boolean
            Return Me.IsNull(Me.tablePagamento.PrazoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazoNull()
            Me(Me.tablePagamento.PrazoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaPagamentoNull() As Boolean
            Return Me.IsNull(Me.tablePagamento.FormaPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaPagamentoNull()
            Me(Me.tablePagamento.FormaPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIrCaixaNull() As Boolean
            Return Me.IsNull(Me.tablePagamento.IrCaixaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIrCaixaNull()
            Me(Me.tablePagamento.IrCaixaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PedidoRow
        Inherits Global.System.Data.DataRow
        
        Private tablePedido As PedidoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedido = CType(Me.Table,PedidoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tablePedido.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tablePedido.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodOrdem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePedido.CodOrdemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodOrdem' in table 'Pedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedido.CodOrdemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qtd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedido.QtdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qtd' in table 'Pedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedido.QtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodProd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePedido.CodProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodProd' in table 'Pedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedido.CodProdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
