Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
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
    Public ReadOnly Property Inutilizacao() As InutilizacaoDataTable
        Get
            Return Me.tableInutilizacao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inventario() As InventarioDataTable
        Get
            Return Me.tableInventario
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
    Public ReadOnly Property ItensNfe() As ItensNfeDataTable
        Get
            Return Me.tableItensNfe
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
    Public ReadOnly Property Log() As LogDataTable
        Get
            Return Me.tableLog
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
    Public ReadOnly Property NatOpe() As NatOpeDataTable
        Get
            Return Me.tableNatOpe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nfe() As NfeDataTable
        Get
            Return Me.tableNfe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Operador() As OperadorDataTable
        Get
            Return Me.tableOperador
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
    Public ReadOnly Property OrdemTrans() As OrdemTransDataTable
        Get
            Return Me.tableOrdemTrans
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
    Public ReadOnly Property Pais() As PaisDataTable
        Get
            Return Me.tablePais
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
    Public ReadOnly Property ProdOpc() As ProdOpcDataTable
        Get
            Return Me.tableProdOpc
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
    Public ReadOnly Property R2() As R2DataTable
        Get
            Return Me.tableR2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property R3() As R3DataTable
        Get
            Return Me.tableR3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property R4() As R4DataTable
        Get
            Return Me.tableR4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property R6() As R6DataTable
        Get
            Return Me.tableR6
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property R7() As R7DataTable
        Get
            Return Me.tableR7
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
    Public ReadOnly Property Receita() As ReceitaDataTable
        Get
            Return Me.tableReceita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RefNfe() As RefNfeDataTable
        Get
            Return Me.tableRefNfe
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
    Public ReadOnly Property Representante() As RepresentanteDataTable
        Get
            Return Me.tableRepresentante
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabelaIBPT() As TabelaIBPTDataTable
        Get
            Return Me.tableTabelaIBPT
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
    Public ReadOnly Property TotalConsig() As TotalConsigDataTable
        Get
            Return Me.tableTotalConsig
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
    Public ReadOnly Property TotalNfe() As TotalNfeDataTable
        Get
            Return Me.tableTotalNfe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Transferencia() As TransferenciaDataTable
        Get
            Return Me.tableTransferencia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tributos() As TributosDataTable
        Get
            Return Me.tableTributos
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
    Public ReadOnly Property VolumeNfe() As VolumeNfeDataTable
        Get
            Return Me.tableVolumeNfe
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
        Dim cln As dsJalteTor = CType(MyBase.Clone,dsJalteTor)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
