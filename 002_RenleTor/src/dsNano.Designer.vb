Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsNano"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsNano
    Inherits Global.System.Data.DataSet

    Private tableBanco As BancoDataTable

    Private tableBloqueios As BloqueiosDataTable

    Private tableCFOP As CFOPDataTable

    Private tableCidade As CidadeDataTable

    Private tableCliente As ClienteDataTable

    Private tableComissao As ComissaoDataTable

    Private tableConfig As ConfigDataTable

    Private tableContaPagar As ContaPagarDataTable

    Private tableContaReceber As ContaReceberDataTable

    Private tableDuplicata As DuplicataDataTable

    Private tableEstado As EstadoDataTable

    Private tableFornecedor As FornecedorDataTable

    Private tableFuncionario As FuncionarioDataTable

    Private tableFuturo As FuturoDataTable

    Private tableGrupo As GrupoDataTable

    Private tableImpostoProduto As ImpostoProdutoDataTable

    Private tableLancamentos As LancamentosDataTable

    Private tableOrdem As OrdemDataTable

    Private tablePagamento As PagamentoDataTable

    Private tablePedido As PedidoDataTable

    Private tableProduto As ProdutoDataTable

    Private tableQtde As QtdeDataTable

    Private tableRecebimento As RecebimentoDataTable

    Private tableRepresentante As RepresentanteDataTable

    Private tableTotal As TotalDataTable

    Private tableTotalEntradaNF As TotalEntradaNFDataTable

    Private tableUsuario As UsuarioDataTable

    Private tableDevolucao As DevolucaoDataTable

    Private tableEntradaNF As EntradaNFDataTable

    Private tableLog As LogDataTable

    Private tableCaixa As CaixaDataTable

    Private tableRegistro As RegistroDataTable

    Private tableItensConsig As ItensConsigDataTable

    Private tableTotalConsig As TotalConsigDataTable

    Private tableMovimentoBancario As MovimentoBancarioDataTable

    Private tableDescarte As DescarteDataTable

    Private tableReceita As ReceitaDataTable

    Private tableItensReceita As ItensReceitaDataTable

    Private tableComanda As ComandaDataTable

    Private tableOrdens As OrdensDataTable

    Private relationfk_Ordem1 As Global.System.Data.DataRelation

    Private relationfk_Ordem2 As Global.System.Data.DataRelation

    Private relationfk_Futuro As Global.System.Data.DataRelation

    Private relationfk_Ordem5 As Global.System.Data.DataRelation

    Private relationfk_Produto As Global.System.Data.DataRelation

    Private relationfk_Prod As Global.System.Data.DataRelation

    Private relationfk_Ordem3 As Global.System.Data.DataRelation

    Private relationfk_Fornece As Global.System.Data.DataRelation

    Private relationfk_Cliente2 As Global.System.Data.DataRelation

    Private relationfk_Ordem6 As Global.System.Data.DataRelation

    Private relationfk_Fornec As Global.System.Data.DataRelation

    Private relationfk_ImpostoProduto As Global.System.Data.DataRelation

    Private relationfk_Devolucao As Global.System.Data.DataRelation

    Private relationfk_CliContRec As Global.System.Data.DataRelation

    Private relationFornecedorContaPagar As Global.System.Data.DataRelation

    Private relationTotalEntradaNFEntradaNF As Global.System.Data.DataRelation

    Private relationfk_Log1 As Global.System.Data.DataRelation

    Private relationfk_Movimento As Global.System.Data.DataRelation

    Private relationfk_CodConfig As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Banco")) Is Nothing) Then
                MyBase.Tables.Add(New BancoDataTable(ds.Tables("Banco")))
            End If
            If (Not (ds.Tables("Bloqueios")) Is Nothing) Then
                MyBase.Tables.Add(New BloqueiosDataTable(ds.Tables("Bloqueios")))
            End If
            If (Not (ds.Tables("CFOP")) Is Nothing) Then
                MyBase.Tables.Add(New CFOPDataTable(ds.Tables("CFOP")))
            End If
            If (Not (ds.Tables("Cidade")) Is Nothing) Then
                MyBase.Tables.Add(New CidadeDataTable(ds.Tables("Cidade")))
            End If
            If (Not (ds.Tables("Cliente")) Is Nothing) Then
                MyBase.Tables.Add(New ClienteDataTable(ds.Tables("Cliente")))
            End If
            If (Not (ds.Tables("Comissao")) Is Nothing) Then
                MyBase.Tables.Add(New ComissaoDataTable(ds.Tables("Comissao")))
            End If
            If (Not (ds.Tables("Config")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigDataTable(ds.Tables("Config")))
            End If
            If (Not (ds.Tables("ContaPagar")) Is Nothing) Then
                MyBase.Tables.Add(New ContaPagarDataTable(ds.Tables("ContaPagar")))
            End If
            If (Not (ds.Tables("ContaReceber")) Is Nothing) Then
                MyBase.Tables.Add(New ContaReceberDataTable(ds.Tables("ContaReceber")))
            End If
            If (Not (ds.Tables("Duplicata")) Is Nothing) Then
                MyBase.Tables.Add(New DuplicataDataTable(ds.Tables("Duplicata")))
            End If
            If (Not (ds.Tables("Estado")) Is Nothing) Then
                MyBase.Tables.Add(New EstadoDataTable(ds.Tables("Estado")))
            End If
            If (Not (ds.Tables("Fornecedor")) Is Nothing) Then
                MyBase.Tables.Add(New FornecedorDataTable(ds.Tables("Fornecedor")))
            End If
            If (Not (ds.Tables("Funcionario")) Is Nothing) Then
                MyBase.Tables.Add(New FuncionarioDataTable(ds.Tables("Funcionario")))
            End If
            If (Not (ds.Tables("Futuro")) Is Nothing) Then
                MyBase.Tables.Add(New FuturoDataTable(ds.Tables("Futuro")))
            End If
            If (Not (ds.Tables("Grupo")) Is Nothing) Then
                MyBase.Tables.Add(New GrupoDataTable(ds.Tables("Grupo")))
            End If
            If (Not (ds.Tables("ImpostoProduto")) Is Nothing) Then
                MyBase.Tables.Add(New ImpostoProdutoDataTable(ds.Tables("ImpostoProduto")))
            End If
            If (Not (ds.Tables("Lancamentos")) Is Nothing) Then
                MyBase.Tables.Add(New LancamentosDataTable(ds.Tables("Lancamentos")))
            End If
            If (Not (ds.Tables("Ordem")) Is Nothing) Then
                MyBase.Tables.Add(New OrdemDataTable(ds.Tables("Ordem")))
            End If
            If (Not (ds.Tables("Pagamento")) Is Nothing) Then
                MyBase.Tables.Add(New PagamentoDataTable(ds.Tables("Pagamento")))
            End If
            If (Not (ds.Tables("Pedido")) Is Nothing) Then
                MyBase.Tables.Add(New PedidoDataTable(ds.Tables("Pedido")))
            End If
            If (Not (ds.Tables("Produto")) Is Nothing) Then
                MyBase.Tables.Add(New ProdutoDataTable(ds.Tables("Produto")))
            End If
            If (Not (ds.Tables("Qtde")) Is Nothing) Then
                MyBase.Tables.Add(New QtdeDataTable(ds.Tables("Qtde")))
            End If
            If (Not (ds.Tables("Recebimento")) Is Nothing) Then
                MyBase.Tables.Add(New RecebimentoDataTable(ds.Tables("Recebimento")))
            End If
            If (Not (ds.Tables("Representante")) Is Nothing) Then
                MyBase.Tables.Add(New RepresentanteDataTable(ds.Tables("Representante")))
            End If
            If (Not (ds.Tables("Total")) Is Nothing) Then
                MyBase.Tables.Add(New TotalDataTable(ds.Tables("Total")))
            End If
            If (Not (ds.Tables("TotalEntradaNF")) Is Nothing) Then
                MyBase.Tables.Add(New TotalEntradaNFDataTable(ds.Tables("TotalEntradaNF")))
            End If
            If (Not (ds.Tables("Usuario")) Is Nothing) Then
                MyBase.Tables.Add(New UsuarioDataTable(ds.Tables("Usuario")))
            End If
            If (Not (ds.Tables("Devolucao")) Is Nothing) Then
                MyBase.Tables.Add(New DevolucaoDataTable(ds.Tables("Devolucao")))
            End If
            If (Not (ds.Tables("EntradaNF")) Is Nothing) Then
                MyBase.Tables.Add(New EntradaNFDataTable(ds.Tables("EntradaNF")))
            End If
            If (Not (ds.Tables("Log")) Is Nothing) Then
                MyBase.Tables.Add(New LogDataTable(ds.Tables("Log")))
            End If
            If (Not (ds.Tables("Caixa")) Is Nothing) Then
                MyBase.Tables.Add(New CaixaDataTable(ds.Tables("Caixa")))
            End If
            If (Not (ds.Tables("Registro")) Is Nothing) Then
                MyBase.Tables.Add(New RegistroDataTable(ds.Tables("Registro")))
            End If
            If (Not (ds.Tables("ItensConsig")) Is Nothing) Then
                MyBase.Tables.Add(New ItensConsigDataTable(ds.Tables("ItensConsig")))
            End If
            If (Not (ds.Tables("TotalConsig")) Is Nothing) Then
                MyBase.Tables.Add(New TotalConsigDataTable(ds.Tables("TotalConsig")))
            End If
            If (Not (ds.Tables("MovimentoBancario")) Is Nothing) Then
                MyBase.Tables.Add(New MovimentoBancarioDataTable(ds.Tables("MovimentoBancario")))
            End If
            If (Not (ds.Tables("Descarte")) Is Nothing) Then
                MyBase.Tables.Add(New DescarteDataTable(ds.Tables("Descarte")))
            End If
            If (Not (ds.Tables("Receita")) Is Nothing) Then
                MyBase.Tables.Add(New ReceitaDataTable(ds.Tables("Receita")))
            End If
            If (Not (ds.Tables("ItensReceita")) Is Nothing) Then
                MyBase.Tables.Add(New ItensReceitaDataTable(ds.Tables("ItensReceita")))
            End If
            If (Not (ds.Tables("Comanda")) Is Nothing) Then
                MyBase.Tables.Add(New ComandaDataTable(ds.Tables("Comanda")))
            End If
            If (Not (ds.Tables("Ordens")) Is Nothing) Then
                MyBase.Tables.Add(New OrdensDataTable(ds.Tables("Ordens")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Banco() As BancoDataTable
        Get
            Return Me.tableBanco
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bloqueios() As BloqueiosDataTable
        Get
            Return Me.tableBloqueios
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFOP() As CFOPDataTable
        Get
            Return Me.tableCFOP
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cidade() As CidadeDataTable
        Get
            Return Me.tableCidade
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cliente() As ClienteDataTable
        Get
            Return Me.tableCliente
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comissao() As ComissaoDataTable
        Get
            Return Me.tableComissao
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config() As ConfigDataTable
        Get
            Return Me.tableConfig
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContaPagar() As ContaPagarDataTable
        Get
            Return Me.tableContaPagar
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContaReceber() As ContaReceberDataTable
        Get
            Return Me.tableContaReceber
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Duplicata() As DuplicataDataTable
        Get
            Return Me.tableDuplicata
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Estado() As EstadoDataTable
        Get
            Return Me.tableEstado
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fornecedor() As FornecedorDataTable
        Get
            Return Me.tableFornecedor
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Funcionario() As FuncionarioDataTable
        Get
            Return Me.tableFuncionario
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Futuro() As FuturoDataTable
        Get
            Return Me.tableFuturo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Grupo() As GrupoDataTable
        Get
            Return Me.tableGrupo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImpostoProduto() As ImpostoProdutoDataTable
        Get
            Return Me.tableImpostoProduto
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lancamentos() As LancamentosDataTable
        Get
            Return Me.tableLancamentos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ordem() As OrdemDataTable
        Get
            Return Me.tableOrdem
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pagamento() As PagamentoDataTable
        Get
            Return Me.tablePagamento
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pedido() As PedidoDataTable
        Get
            Return Me.tablePedido
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Produto() As ProdutoDataTable
        Get
            Return Me.tableProduto
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qtde() As QtdeDataTable
        Get
            Return Me.tableQtde
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Recebimento() As RecebimentoDataTable
        Get
            Return Me.tableRecebimento
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Representante() As RepresentanteDataTable
        Get
            Return Me.tableRepresentante
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Total() As TotalDataTable
        Get
            Return Me.tableTotal
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TotalEntradaNF() As TotalEntradaNFDataTable
        Get
            Return Me.tableTotalEntradaNF
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Usuario() As UsuarioDataTable
        Get
            Return Me.tableUsuario
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Devolucao() As DevolucaoDataTable
        Get
            Return Me.tableDevolucao
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EntradaNF() As EntradaNFDataTable
        Get
            Return Me.tableEntradaNF
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Log() As LogDataTable
        Get
            Return Me.tableLog
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Caixa() As CaixaDataTable
        Get
            Return Me.tableCaixa
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Registro() As RegistroDataTable
        Get
            Return Me.tableRegistro
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ItensConsig() As ItensConsigDataTable
        Get
            Return Me.tableItensConsig
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TotalConsig() As TotalConsigDataTable
        Get
            Return Me.tableTotalConsig
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MovimentoBancario() As MovimentoBancarioDataTable
        Get
            Return Me.tableMovimentoBancario
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Descarte() As DescarteDataTable
        Get
            Return Me.tableDescarte
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Receita() As ReceitaDataTable
        Get
            Return Me.tableReceita
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ItensReceita() As ItensReceitaDataTable
        Get
            Return Me.tableItensReceita
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comanda() As ComandaDataTable
        Get
            Return Me.tableComanda
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ordens() As OrdensDataTable
        Get
            Return Me.tableOrdens
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsNano = CType(MyBase.Clone,dsNano)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

End Class
