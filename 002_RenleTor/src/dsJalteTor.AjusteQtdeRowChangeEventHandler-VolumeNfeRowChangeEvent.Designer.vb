Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub AjusteQtdeRowChangeEventHandler(ByVal sender As Object, ByVal e As AjusteQtdeRowChangeEvent)
    
    Public Delegate Sub AtivoConsigRowChangeEventHandler(ByVal sender As Object, ByVal e As AtivoConsigRowChangeEvent)
    
    Public Delegate Sub AtivoRowChangeEventHandler(ByVal sender As Object, ByVal e As AtivoRowChangeEvent)
    
    Public Delegate Sub BancoRowChangeEventHandler(ByVal sender As Object, ByVal e As BancoRowChangeEvent)
    
    Public Delegate Sub BloqueiosRowChangeEventHandler(ByVal sender As Object, ByVal e As BloqueiosRowChangeEvent)
    
    Public Delegate Sub CFOPRowChangeEventHandler(ByVal sender As Object, ByVal e As CFOPRowChangeEvent)
    
    Public Delegate Sub CaixaRowChangeEventHandler(ByVal sender As Object, ByVal e As CaixaRowChangeEvent)
    
    Public Delegate Sub CceRowChangeEventHandler(ByVal sender As Object, ByVal e As CceRowChangeEvent)
    
    Public Delegate Sub ChequeRowChangeEventHandler(ByVal sender As Object, ByVal e As ChequeRowChangeEvent)
    
    Public Delegate Sub CidadeRowChangeEventHandler(ByVal sender As Object, ByVal e As CidadeRowChangeEvent)
    
    Public Delegate Sub ClienteRowChangeEventHandler(ByVal sender As Object, ByVal e As ClienteRowChangeEvent)
    
    Public Delegate Sub ComandaRowChangeEventHandler(ByVal sender As Object, ByVal e As ComandaRowChangeEvent)
    
    Public Delegate Sub ComissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As ComissaoRowChangeEvent)
    
    Public Delegate Sub ConfigECFRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfigECFRowChangeEvent)
    
    Public Delegate Sub ConfigNfeRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfigNfeRowChangeEvent)
    
    Public Delegate Sub ConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfigRowChangeEvent)
    
    Public Delegate Sub ContaPagarRowChangeEventHandler(ByVal sender As Object, ByVal e As ContaPagarRowChangeEvent)
    
    Public Delegate Sub ContaReceberRowChangeEventHandler(ByVal sender As Object, ByVal e As ContaReceberRowChangeEvent)
    
    Public Delegate Sub DescarteRowChangeEventHandler(ByVal sender As Object, ByVal e As DescarteRowChangeEvent)
    
    Public Delegate Sub DevolucaoRowChangeEventHandler(ByVal sender As Object, ByVal e As DevolucaoRowChangeEvent)
    
    Public Delegate Sub DuplicataNfeRowChangeEventHandler(ByVal sender As Object, ByVal e As DuplicataNfeRowChangeEvent)
    
    Public Delegate Sub EmailRowChangeEventHandler(ByVal sender As Object, ByVal e As EmailRowChangeEvent)
    
    Public Delegate Sub EntradaNFRowChangeEventHandler(ByVal sender As Object, ByVal e As EntradaNFRowChangeEvent)
    
    Public Delegate Sub EstadoRowChangeEventHandler(ByVal sender As Object, ByVal e As EstadoRowChangeEvent)
    
    Public Delegate Sub FornecedorRowChangeEventHandler(ByVal sender As Object, ByVal e As FornecedorRowChangeEvent)
    
    Public Delegate Sub FuncionarioRowChangeEventHandler(ByVal sender As Object, ByVal e As FuncionarioRowChangeEvent)
    
    Public Delegate Sub FuturoRowChangeEventHandler(ByVal sender As Object, ByVal e As FuturoRowChangeEvent)
    
    Public Delegate Sub GrupoRowChangeEventHandler(ByVal sender As Object, ByVal e As GrupoRowChangeEvent)
    
    Public Delegate Sub ImpostoProdutoRowChangeEventHandler(ByVal sender As Object, ByVal e As ImpostoProdutoRowChangeEvent)
    
    Public Delegate Sub InutilizacaoRowChangeEventHandler(ByVal sender As Object, ByVal e As InutilizacaoRowChangeEvent)
    
    Public Delegate Sub InventarioRowChangeEventHandler(ByVal sender As Object, ByVal e As InventarioRowChangeEvent)
    
    Public Delegate Sub ItensConsigRowChangeEventHandler(ByVal sender As Object, ByVal e As ItensConsigRowChangeEvent)
    
    Public Delegate Sub ItensNfeRowChangeEventHandler(ByVal sender As Object, ByVal e As ItensNfeRowChangeEvent)
    
    Public Delegate Sub ItensReceitaRowChangeEventHandler(ByVal sender As Object, ByVal e As ItensReceitaRowChangeEvent)
    
    Public Delegate Sub LogRowChangeEventHandler(ByVal sender As Object, ByVal e As LogRowChangeEvent)
    
    Public Delegate Sub MovimentoBancarioRowChangeEventHandler(ByVal sender As Object, ByVal e As MovimentoBancarioRowChangeEvent)
    
    Public Delegate Sub NatOpeRowChangeEventHandler(ByVal sender As Object, ByVal e As NatOpeRowChangeEvent)
    
    Public Delegate Sub NfeRowChangeEventHandler(ByVal sender As Object, ByVal e As NfeRowChangeEvent)
    
    Public Delegate Sub OperadorRowChangeEventHandler(ByVal sender As Object, ByVal e As OperadorRowChangeEvent)
    
    Public Delegate Sub OrdemRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdemRowChangeEvent)
    
    Public Delegate Sub OrdemTransRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdemTransRowChangeEvent)
    
    Public Delegate Sub OrdensRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdensRowChangeEvent)
    
    Public Delegate Sub PagamentoRowChangeEventHandler(ByVal sender As Object, ByVal e As PagamentoRowChangeEvent)
    
    Public Delegate Sub PaisRowChangeEventHandler(ByVal sender As Object, ByVal e As PaisRowChangeEvent)
    
    Public Delegate Sub PedidoRowChangeEventHandler(ByVal sender As Object, ByVal e As PedidoRowChangeEvent)
    
    Public Delegate Sub ProdOpcRowChangeEventHandler(ByVal sender As Object, ByVal e As ProdOpcRowChangeEvent)
    
    Public Delegate Sub ProdutoRowChangeEventHandler(ByVal sender As Object, ByVal e As ProdutoRowChangeEvent)
    
    Public Delegate Sub QtdeRowChangeEventHandler(ByVal sender As Object, ByVal e As QtdeRowChangeEvent)
    
    Public Delegate Sub R2RowChangeEventHandler(ByVal sender As Object, ByVal e As R2RowChangeEvent)
    
    Public Delegate Sub R3RowChangeEventHandler(ByVal sender As Object, ByVal e As R3RowChangeEvent)
    
    Public Delegate Sub R4RowChangeEventHandler(ByVal sender As Object, ByVal e As R4RowChangeEvent)
    
    Public Delegate Sub R6RowChangeEventHandler(ByVal sender As Object, ByVal e As R6RowChangeEvent)
    
    Public Delegate Sub R7RowChangeEventHandler(ByVal sender As Object, ByVal e As R7RowChangeEvent)
    
    Public Delegate Sub RecebimentoRowChangeEventHandler(ByVal sender As Object, ByVal e As RecebimentoRowChangeEvent)
    
    Public Delegate Sub ReceitaRowChangeEventHandler(ByVal sender As Object, ByVal e As ReceitaRowChangeEvent)
    
    Public Delegate Sub RefNfeRowChangeEventHandler(ByVal sender As Object, ByVal e As RefNfeRowChangeEvent)
    
    Public Delegate Sub RegistroRowChangeEventHandler(ByVal sender As Object, ByVal e As RegistroRowChangeEvent)
    
    Public Delegate Sub RepresentanteRowChangeEventHandler(ByVal sender As Object, ByVal e As RepresentanteRowChangeEvent)
    
    Public Delegate Sub TabelaIBPTRowChangeEventHandler(ByVal sender As Object, ByVal e As TabelaIBPTRowChangeEvent)
    
    Public Delegate Sub TotalConsigRowChangeEventHandler(ByVal sender As Object, ByVal e As TotalConsigRowChangeEvent)
    
    Public Delegate Sub TotalEntradaNFRowChangeEventHandler(ByVal sender As Object, ByVal e As TotalEntradaNFRowChangeEvent)
    
    Public Delegate Sub TotalNfeRowChangeEventHandler(ByVal sender As Object, ByVal e As TotalNfeRowChangeEvent)
    
    Public Delegate Sub TotalRowChangeEventHandler(ByVal sender As Object, ByVal e As TotalRowChangeEvent)
    
    Public Delegate Sub TransferenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As TransferenciaRowChangeEvent)
    
    Public Delegate Sub TributosRowChangeEventHandler(ByVal sender As Object, ByVal e As TributosRowChangeEvent)
    
    Public Delegate Sub UsuarioRowChangeEventHandler(ByVal sender As Object, ByVal e As UsuarioRowChangeEvent)
    
    Public Delegate Sub VolumeNfeRowChangeEventHandler(ByVal sender As Object, ByVal e As VolumeNfeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TotalEntradaNFRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TotalEntradaNFRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TotalEntradaNFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TotalEntradaNFRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TotalNfeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TotalNfeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TotalNfeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TotalNfeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TransferenciaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TransferenciaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TransferenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TransferenciaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TributosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TributosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TributosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TributosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UsuarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As UsuarioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UsuarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UsuarioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VolumeNfeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VolumeNfeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VolumeNfeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VolumeNfeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
