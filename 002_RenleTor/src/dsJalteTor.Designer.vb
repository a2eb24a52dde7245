'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsJalteTor"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Private tableAjusteQtde As AjusteQtdeDataTable
    
    Private tableAtivo As AtivoDataTable
    
    Private tableAtivoConsig As AtivoConsigDataTable
    
    Private tableBanco As BancoDataTable
    
    Private tableBloqueios As BloqueiosDataTable
    
    Private tableCaixa As CaixaDataTable
    
    Private tableCce As CceDataTable
    
    Private tableCFOP As CFOPDataTable
    
    Private tableCheque As ChequeDataTable
    
    Private tableCidade As CidadeDataTable
    
    Private tableCliente As ClienteDataTable
    
    Private tableComanda As ComandaDataTable
    
    Private tableComissao As ComissaoDataTable
    
    Private tableConfig As ConfigDataTable
    
    Private tableConfigECF As ConfigECFDataTable
    
    Private tableConfigNfe As ConfigNfeDataTable
    
    Private tableContaPagar As ContaPagarDataTable
    
    Private tableContaReceber As ContaReceberDataTable
    
    Private tableDescarte As DescarteDataTable
    
    Private tableDevolucao As DevolucaoDataTable
    
    Private tableDuplicataNfe As DuplicataNfeDataTable
    
    Private tableEmail As EmailDataTable
    
    Private tableEntradaNF As EntradaNFDataTable
    
    Private tableEstado As EstadoDataTable
    
    Private tableFornecedor As FornecedorDataTable
    
    Private tableFuncionario As FuncionarioDataTable
    
    Private tableFuturo As FuturoDataTable
    
    Private tableGrupo As GrupoDataTable
    
    Private tableImpostoProduto As ImpostoProdutoDataTable
    
    Private tableInutilizacao As InutilizacaoDataTable
    
    Private tableInventario As InventarioDataTable
    
    Private tableItensConsig As ItensConsigDataTable
    
    Private tableItensNfe As ItensNfeDataTable
    
    Private tableItensReceita As ItensReceitaDataTable
    
    Private tableLog As LogDataTable
    
    Private tableMovimentoBancario As MovimentoBancarioDataTable
    
    Private tableNatOpe As NatOpeDataTable
    
    Private tableNfe As NfeDataTable
    
    Private tableOperador As OperadorDataTable
    
    Private tableOrdem As OrdemDataTable
    
    Private tableOrdemTrans As OrdemTransDataTable
    
    Private tableOrdens As OrdensDataTable
    
    Private tablePagamento As PagamentoDataTable
    
    Private tablePais As PaisDataTable
    
    Private tablePedido As PedidoDataTable
    
    Private tableProdOpc As ProdOpcDataTable
    
    Private tableProduto As ProdutoDataTable
    
    Private tableQtde As QtdeDataTable
    
    Private tableR2 As R2DataTable
    
    Private tableR3 As R3DataTable
    
    Private tableR4 As R4DataTable
    
    Private tableR6 As R6DataTable
    
    Private tableR7 As R7DataTable
    
    Private tableRecebimento As RecebimentoDataTable
    
    Private tableReceita As ReceitaDataTable
    
    Private tableRefNfe As RefNfeDataTable
    
    Private tableRegistro As RegistroDataTable
    
    Private tableRepresentante As RepresentanteDataTable
    
    Private tableTabelaIBPT As TabelaIBPTDataTable
    
    Private tableTotal As TotalDataTable
    
    Private tableTotalConsig As TotalConsigDataTable
    
    Private tableTotalEntradaNF As TotalEntradaNFDataTable
    
    Private tableTotalNfe As TotalNfeDataTable
    
    Private tableTransferencia As TransferenciaDataTable
    
    Private tableTributos As TributosDataTable
    
    Private tableUsuario As UsuarioDataTable
    
    Private tableVolumeNfe As VolumeNfeDataTable
    
    Private relationfk_ForContaPagar As Global.System.Data.DataRelation
    
    Private relationfk_CliContRec As Global.System.Data.DataRelation
    
    Private relationfk_Devolucao As Global.System.Data.DataRelation
    
    Private relationfk_TotNF As Global.System.Data.DataRelation
    
    Private relationfk_ImpostoProduto As Global.System.Data.DataRelation
    
    Private relationfk_Log1 As Global.System.Data.DataRelation
    
    Private relationfk_Movimento As Global.System.Data.DataRelation
    
    Private relationfk_Produto2 As Global.System.Data.DataRelation
    
    Private relationfk_Prod As Global.System.Data.DataRelation
    
    Private relationfk_Fornece As Global.System.Data.DataRelation
    
    Private relationfk_Cliente2 As Global.System.Data.DataRelation
    
    Private relationfk_Fornec As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AjusteQtde")) Is Nothing) Then
                MyBase.Tables.Add(New AjusteQtdeDataTable(ds.Tables("AjusteQtde")))
            End If
            If (Not (ds.Tables("Ativo")) Is Nothing) Then
                MyBase.Tables.Add(New AtivoDataTable(ds.Tables("Ativo")))
            End If
            If (Not (ds.Tables("AtivoConsig")) Is Nothing) Then
                MyBase.Tables.Add(New AtivoConsigDataTable(ds.Tables("AtivoConsig")))
            End If
            If (Not (ds.Tables("Banco")) Is Nothing) Then
                MyBase.Tables.Add(New BancoDataTable(ds.Tables("Banco")))
            End If
            If (Not (ds.Tables("Bloqueios")) Is Nothing) Then
                MyBase.Tables.Add(New BloqueiosDataTable(ds.Tables("Bloqueios")))
            End If
            If (Not (ds.Tables("Caixa")) Is Nothing) Then
                MyBase.Tables.Add(New CaixaDataTable(ds.Tables("Caixa")))
            End If
            If (Not (ds.Tables("Cce")) Is Nothing) Then
                MyBase.Tables.Add(New CceDataTable(ds.Tables("Cce")))
            End If
            If (Not (ds.Tables("CFOP")) Is Nothing) Then
                MyBase.Tables.Add(New CFOPDataTable(ds.Tables("CFOP")))
            End If
            If (Not (ds.Tables("Cheque")) Is Nothing) Then
                MyBase.Tables.Add(New ChequeDataTable(ds.Tables("Cheque")))
            End If
            If (Not (ds.Tables("Cidade")) Is Nothing) Then
                MyBase.Tables.Add(New CidadeDataTable(ds.Tables("Cidade")))
            End If
            If (Not (ds.Tables("Cliente")) Is Nothing) Then
                MyBase.Tables.Add(New ClienteDataTable(ds.Tables("Cliente")))
            End If
            If (Not (ds.Tables("Comanda")) Is Nothing) Then
                MyBase.Tables.Add(New ComandaDataTable(ds.Tables("Comanda")))
            End If
            If (Not (ds.Tables("Comissao")) Is Nothing) Then
                MyBase.Tables.Add(New ComissaoDataTable(ds.Tables("Comissao")))
            End If
            If (Not (ds.Tables("Config")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigDataTable(ds.Tables("Config")))
            End If
            If (Not (ds.Tables("ConfigECF")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigECFDataTable(ds.Tables("ConfigECF")))
            End If
            If (Not (ds.Tables("ConfigNfe")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigNfeDataTable(ds.Tables("ConfigNfe")))
            End If
            If (Not (ds.Tables("ContaPagar")) Is Nothing) Then
                MyBase.Tables.Add(New ContaPagarDataTable(ds.Tables("ContaPagar")))
            End If
            If (Not (ds.Tables("ContaReceber")) Is Nothing) Then
                MyBase.Tables.Add(New ContaReceberDataTable(ds.Tables("ContaReceber")))
            End If
            If (Not (ds.Tables("Descarte")) Is Nothing) Then
                MyBase.Tables.Add(New DescarteDataTable(ds.Tables("Descarte")))
            End If
            If (Not (ds.Tables("Devolucao")) Is Nothing) Then
                MyBase.Tables.Add(New DevolucaoDataTable(ds.Tables("Devolucao")))
            End If
            If (Not (ds.Tables("DuplicataNfe")) Is Nothing) Then
                MyBase.Tables.Add(New DuplicataNfeDataTable(ds.Tables("DuplicataNfe")))
            End If
            If (Not (ds.Tables("Email")) Is Nothing) Then
                MyBase.Tables.Add(New EmailDataTable(ds.Tables("Email")))
            End If
            If (Not (ds.Tables("EntradaNF")) Is Nothing) Then
                MyBase.Tables.Add(New EntradaNFDataTable(ds.Tables("EntradaNF")))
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
            If (Not (ds.Tables("Inutilizacao")) Is Nothing) Then
                MyBase.Tables.Add(New InutilizacaoDataTable(ds.Tables("Inutilizacao")))
            End If
            If (Not (ds.Tables("Inventario")) Is Nothing) Then
                MyBase.Tables.Add(New InventarioDataTable(ds.Tables("Inventario")))
            End If
            If (Not (ds.Tables("ItensConsig")) Is Nothing) Then
                MyBase.Tables.Add(New ItensConsigDataTable(ds.Tables("ItensConsig")))
            End If
            If (Not (ds.Tables("ItensNfe")) Is Nothing) Then
                MyBase.Tables.Add(New ItensNfeDataTable(ds.Tables("ItensNfe")))
            End If
            If (Not (ds.Tables("ItensReceita")) Is Nothing) Then
                MyBase.Tables.Add(New ItensReceitaDataTable(ds.Tables("ItensReceita")))
            End If
            If (Not (ds.Tables("Log")) Is Nothing) Then
                MyBase.Tables.Add(New LogDataTable(ds.Tables("Log")))
            End If
            If (Not (ds.Tables("MovimentoBancario")) Is Nothing) Then
                MyBase.Tables.Add(New MovimentoBancarioDataTable(ds.Tables("MovimentoBancario")))
            End If
            If (Not (ds.Tables("NatOpe")) Is Nothing) Then
                MyBase.Tables.Add(New NatOpeDataTable(ds.Tables("NatOpe")))
            End If
            If (Not (ds.Tables("Nfe")) Is Nothing) Then
                MyBase.Tables.Add(New NfeDataTable(ds.Tables("Nfe")))
            End If
            If (Not (ds.Tables("Operador")) Is Nothing) Then
                MyBase.Tables.Add(New OperadorDataTable(ds.Tables("Operador")))
            End If
            If (Not (ds.Tables("Ordem")) Is Nothing) Then
                MyBase.Tables.Add(New OrdemDataTable(ds.Tables("Ordem")))
            End If
            If (Not (ds.Tables("OrdemTrans")) Is Nothing) Then
                MyBase.Tables.Add(New OrdemTransDataTable(ds.Tables("OrdemTrans")))
            End If
            If (Not (ds.Tables("Ordens")) Is Nothing) Then
                MyBase.Tables.Add(New OrdensDataTable(ds.Tables("Ordens")))
            End If
            If (Not (ds.Tables("Pagamento")) Is Nothing) Then
                MyBase.Tables.Add(New PagamentoDataTable(ds.Tables("Pagamento")))
            End If
            If (Not (ds.Tables("Pais")) Is Nothing) Then
                MyBase.Tables.Add(New PaisDataTable(ds.Tables("Pais")))
            End If
            If (Not (ds.Tables("Pedido")) Is Nothing) Then
                MyBase.Tables.Add(New PedidoDataTable(ds.Tables("Pedido")))
            End If
            If (Not (ds.Tables("ProdOpc")) Is Nothing) Then
                MyBase.Tables.Add(New ProdOpcDataTable(ds.Tables("ProdOpc")))
            End If
            If (Not (ds.Tables("Produto")) Is Nothing) Then
                MyBase.Tables.Add(New ProdutoDataTable(ds.Tables("Produto")))
            End If
            If (Not (ds.Tables("Qtde")) Is Nothing) Then
                MyBase.Tables.Add(New QtdeDataTable(ds.Tables("Qtde")))
            End If
            If (Not (ds.Tables("R2")) Is Nothing) Then
                MyBase.Tables.Add(New R2DataTable(ds.Tables("R2")))
            End If
            If (Not (ds.Tables("R3")) Is Nothing) Then
                MyBase.Tables.Add(New R3DataTable(ds.Tables("R3")))
            End If
            If (Not (ds.Tables("R4")) Is Nothing) Then
                MyBase.Tables.Add(New R4DataTable(ds.Tables("R4")))
            End If
            If (Not (ds.Tables("R6")) Is Nothing) Then
                MyBase.Tables.Add(New R6DataTable(ds.Tables("R6")))
            End If
            If (Not (ds.Tables("R7")) Is Nothing) Then
                MyBase.Tables.Add(New R7DataTable(ds.Tables("R7")))
            End If
            If (Not (ds.Tables("Recebimento")) Is Nothing) Then
                MyBase.Tables.Add(New RecebimentoDataTable(ds.Tables("Recebimento")))
            End If
            If (Not (ds.Tables("Receita")) Is Nothing) Then
                MyBase.Tables.Add(New ReceitaDataTable(ds.Tables("Receita")))
            End If
            If (Not (ds.Tables("RefNfe")) Is Nothing) Then
                MyBase.Tables.Add(New RefNfeDataTable(ds.Tables("RefNfe")))
            End If
            If (Not (ds.Tables("Registro")) Is Nothing) Then
                MyBase.Tables.Add(New RegistroDataTable(ds.Tables("Registro")))
            End If
            If (Not (ds.Tables("Representante")) Is Nothing) Then
                MyBase.Tables.Add(New RepresentanteDataTable(ds.Tables("Representante")))
            End If
            If (Not (ds.Tables("TabelaIBPT")) Is Nothing) Then
                MyBase.Tables.Add(New TabelaIBPTDataTable(ds.Tables("TabelaIBPT")))
            End If
            If (Not (ds.Tables("Total")) Is Nothing) Then
                MyBase.Tables.Add(New TotalDataTable(ds.Tables("Total")))
            End If
            If (Not (ds.Tables("TotalConsig")) Is Nothing) Then
                MyBase.Tables.Add(New TotalConsigDataTable(ds.Tables("TotalConsig")))
            End If
            If (Not (ds.Tables("TotalEntradaNF")) Is Nothing) Then
                MyBase.Tables.Add(New TotalEntradaNFDataTable(ds.Tables("TotalEntradaNF")))
            End If
            If (Not (ds.Tables("TotalNfe")) Is Nothing) Then
                MyBase.Tables.Add(New TotalNfeDataTable(ds.Tables("TotalNfe")))
            End If
            If (Not (ds.Tables("Transferencia")) Is Nothing) Then
                MyBase.Tables.Add(New TransferenciaDataTable(ds.Tables("Transferencia")))
            End If
            If (Not (ds.Tables("Tributos")) Is Nothing) Then
                MyBase.Tables.Add(New TributosDataTable(ds.Tables("Tributos")))
            End If
            If (Not (ds.Tables("Usuario")) Is Nothing) Then
                MyBase.Tables.Add(New UsuarioDataTable(ds.Tables("Usuario")))
            End If
            If (Not (ds.Tables("VolumeNfe")) Is Nothing) Then
                MyBase.Tables.Add(New VolumeNfeDataTable(ds.Tables("VolumeNfe")))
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
    Public ReadOnly Property AjusteQtde() As AjusteQtdeDataTable
        Get
            Return Me.tableAjusteQtde
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ativo() As AtivoDataTable
        Get
            Return Me.tableAtivo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AtivoConsig() As AtivoConsigDataTable
        Get
            Return Me.tableAtivoConsig
        End Get
    End Property
    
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
    Public ReadOnly Property Caixa() As CaixaDataTable
        Get
            Return Me.tableCaixa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cce() As CceDataTable
        Get
            Return Me.tableCce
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
    Public ReadOnly Property Cheque() As ChequeDataTable
        Get
            Return Me.tableCheque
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
    Public ReadOnly Property Comanda() As ComandaDataTable
        Get
            Return Me.tableComanda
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
    Public ReadOnly Property ConfigECF() As ConfigECFDataTable
        Get
            Return Me.tableConfigECF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ConfigNfe() As ConfigNfeDataTable
        Get
            Return Me.tableConfigNfe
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
    Public ReadOnly Property Descarte() As DescarteDataTable
        Get
            Return Me.tableDescarte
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
    Public ReadOnly Property DuplicataNfe() As DuplicataNfeDataTable
        Get
            Return Me.tableDuplicataNfe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Email() As EmailDataTable
        Get
            Return Me.tableEmail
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
End Class
