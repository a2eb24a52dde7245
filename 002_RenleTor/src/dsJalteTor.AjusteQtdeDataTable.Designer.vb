Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsJalteTor"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsJalteTor.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAjusteQtde = New AjusteQtdeDataTable()
        MyBase.Tables.Add(Me.tableAjusteQtde)
        Me.tableAtivo = New AtivoDataTable()
        MyBase.Tables.Add(Me.tableAtivo)
        Me.tableAtivoConsig = New AtivoConsigDataTable()
        MyBase.Tables.Add(Me.tableAtivoConsig)
        Me.tableBanco = New BancoDataTable()
        MyBase.Tables.Add(Me.tableBanco)
        Me.tableBloqueios = New BloqueiosDataTable()
        MyBase.Tables.Add(Me.tableBloqueios)
        Me.tableCaixa = New CaixaDataTable()
        MyBase.Tables.Add(Me.tableCaixa)
        Me.tableCce = New CceDataTable()
        MyBase.Tables.Add(Me.tableCce)
        Me.tableCFOP = New CFOPDataTable()
        MyBase.Tables.Add(Me.tableCFOP)
        Me.tableCheque = New ChequeDataTable()
        MyBase.Tables.Add(Me.tableCheque)
        Me.tableCidade = New CidadeDataTable()
        MyBase.Tables.Add(Me.tableCidade)
        Me.tableCliente = New ClienteDataTable()
        MyBase.Tables.Add(Me.tableCliente)
        Me.tableComanda = New ComandaDataTable()
        MyBase.Tables.Add(Me.tableComanda)
        Me.tableComissao = New ComissaoDataTable()
        MyBase.Tables.Add(Me.tableComissao)
        Me.tableConfig = New ConfigDataTable()
        MyBase.Tables.Add(Me.tableConfig)
        Me.tableConfigECF = New ConfigECFDataTable()
        MyBase.Tables.Add(Me.tableConfigECF)
        Me.tableConfigNfe = New ConfigNfeDataTable()
        MyBase.Tables.Add(Me.tableConfigNfe)
        Me.tableContaPagar = New ContaPagarDataTable()
        MyBase.Tables.Add(Me.tableContaPagar)
        Me.tableContaReceber = New ContaReceberDataTable()
        MyBase.Tables.Add(Me.tableContaReceber)
        Me.tableDescarte = New DescarteDataTable()
        MyBase.Tables.Add(Me.tableDescarte)
        Me.tableDevolucao = New DevolucaoDataTable()
        MyBase.Tables.Add(Me.tableDevolucao)
        Me.tableDuplicataNfe = New DuplicataNfeDataTable()
        MyBase.Tables.Add(Me.tableDuplicataNfe)
        Me.tableEmail = New EmailDataTable()
        MyBase.Tables.Add(Me.tableEmail)
        Me.tableEntradaNF = New EntradaNFDataTable()
        MyBase.Tables.Add(Me.tableEntradaNF)
        Me.tableEstado = New EstadoDataTable()
        MyBase.Tables.Add(Me.tableEstado)
        Me.tableFornecedor = New FornecedorDataTable()
        MyBase.Tables.Add(Me.tableFornecedor)
        Me.tableFuncionario = New FuncionarioDataTable()
        MyBase.Tables.Add(Me.tableFuncionario)
        Me.tableFuturo = New FuturoDataTable()
        MyBase.Tables.Add(Me.tableFuturo)
        Me.tableGrupo = New GrupoDataTable()
        MyBase.Tables.Add(Me.tableGrupo)
        Me.tableImpostoProduto = New ImpostoProdutoDataTable()
        MyBase.Tables.Add(Me.tableImpostoProduto)
        Me.tableInutilizacao = New InutilizacaoDataTable()
        MyBase.Tables.Add(Me.tableInutilizacao)
        Me.tableInventario = New InventarioDataTable()
        MyBase.Tables.Add(Me.tableInventario)
        Me.tableItensConsig = New ItensConsigDataTable()
        MyBase.Tables.Add(Me.tableItensConsig)
        Me.tableItensNfe = New ItensNfeDataTable()
        MyBase.Tables.Add(Me.tableItensNfe)
        Me.tableItensReceita = New ItensReceitaDataTable()
        MyBase.Tables.Add(Me.tableItensReceita)
        Me.tableLog = New LogDataTable()
        MyBase.Tables.Add(Me.tableLog)
        Me.tableMovimentoBancario = New MovimentoBancarioDataTable()
        MyBase.Tables.Add(Me.tableMovimentoBancario)
        Me.tableNatOpe = New NatOpeDataTable()
        MyBase.Tables.Add(Me.tableNatOpe)
        Me.tableNfe = New NfeDataTable()
        MyBase.Tables.Add(Me.tableNfe)
        Me.tableOperador = New OperadorDataTable()
        MyBase.Tables.Add(Me.tableOperador)
        Me.tableOrdem = New OrdemDataTable()
        MyBase.Tables.Add(Me.tableOrdem)
        Me.tableOrdemTrans = New OrdemTransDataTable()
        MyBase.Tables.Add(Me.tableOrdemTrans)
        Me.tableOrdens = New OrdensDataTable()
        MyBase.Tables.Add(Me.tableOrdens)
        Me.tablePagamento = New PagamentoDataTable()
        MyBase.Tables.Add(Me.tablePagamento)
        Me.tablePais = New PaisDataTable()
        MyBase.Tables.Add(Me.tablePais)
        Me.tablePedido = New PedidoDataTable()
        MyBase.Tables.Add(Me.tablePedido)
        Me.tableProdOpc = New ProdOpcDataTable()
        MyBase.Tables.Add(Me.tableProdOpc)
        Me.tableProduto = New ProdutoDataTable()
        MyBase.Tables.Add(Me.tableProduto)
        Me.tableQtde = New QtdeDataTable()
        MyBase.Tables.Add(Me.tableQtde)
        Me.tableR2 = New R2DataTable()
        MyBase.Tables.Add(Me.tableR2)
        Me.tableR3 = New R3DataTable()
        MyBase.Tables.Add(Me.tableR3)
        Me.tableR4 = New R4DataTable()
        MyBase.Tables.Add(Me.tableR4)
        Me.tableR6 = New R6DataTable()
        MyBase.Tables.Add(Me.tableR6)
        Me.tableR7 = New R7DataTable()
        MyBase.Tables.Add(Me.tableR7)
        Me.tableRecebimento = New RecebimentoDataTable()
        MyBase.Tables.Add(Me.tableRecebimento)
        Me.tableReceita = New ReceitaDataTable()
        MyBase.Tables.Add(Me.tableReceita)
        Me.tableRefNfe = New RefNfeDataTable()
        MyBase.Tables.Add(Me.tableRefNfe)
        Me.tableRegistro = New RegistroDataTable()
        MyBase.Tables.Add(Me.tableRegistro)
        Me.tableRepresentante = New RepresentanteDataTable()
        MyBase.Tables.Add(Me.tableRepresentante)
        Me.tableTabelaIBPT = New TabelaIBPTDataTable()
        MyBase.Tables.Add(Me.tableTabelaIBPT)
        Me.tableTotal = New TotalDataTable()
        MyBase.Tables.Add(Me.tableTotal)
        Me.tableTotalConsig = New TotalConsigDataTable()
        MyBase.Tables.Add(Me.tableTotalConsig)
        Me.tableTotalEntradaNF = New TotalEntradaNFDataTable()
        MyBase.Tables.Add(Me.tableTotalEntradaNF)
        Me.tableTotalNfe = New TotalNfeDataTable()
        MyBase.Tables.Add(Me.tableTotalNfe)
        Me.tableTransferencia = New TransferenciaDataTable()
        MyBase.Tables.Add(Me.tableTransferencia)
        Me.tableTributos = New TributosDataTable()
        MyBase.Tables.Add(Me.tableTributos)
        Me.tableUsuario = New UsuarioDataTable()
        MyBase.Tables.Add(Me.tableUsuario)
        Me.tableVolumeNfe = New VolumeNfeDataTable()
        MyBase.Tables.Add(Me.tableVolumeNfe)
        Me.relationfk_ForContaPagar = New Global.System.Data.DataRelation("fk_ForContaPagar", New Global.System.Data.DataColumn() {Me.tableFornecedor.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableContaPagar.CodForColumn}, false)
        Me.Relations.Add(Me.relationfk_ForContaPagar)
        Me.relationfk_CliContRec = New Global.System.Data.DataRelation("fk_CliContRec", New Global.System.Data.DataColumn() {Me.tableCliente.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableContaReceber.CodCliColumn}, false)
        Me.Relations.Add(Me.relationfk_CliContRec)
        Me.relationfk_Devolucao = New Global.System.Data.DataRelation("fk_Devolucao", New Global.System.Data.DataColumn() {Me.tableCliente.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableDevolucao.CodCliColumn}, false)
        Me.Relations.Add(Me.relationfk_Devolucao)
        Me.relationfk_TotNF = New Global.System.Data.DataRelation("fk_TotNF", New Global.System.Data.DataColumn() {Me.tableTotalEntradaNF.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableEntradaNF.CodTotNFColumn}, false)
        Me.Relations.Add(Me.relationfk_TotNF)
        Me.relationfk_ImpostoProduto = New Global.System.Data.DataRelation("fk_ImpostoProduto", New Global.System.Data.DataColumn() {Me.tableProduto.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableImpostoProduto.CodProdColumn}, false)
        Me.Relations.Add(Me.relationfk_ImpostoProduto)
        Me.relationfk_Log1 = New Global.System.Data.DataRelation("fk_Log1", New Global.System.Data.DataColumn() {Me.tableUsuario.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableLog.CodUserColumn}, false)
        Me.Relations.Add(Me.relationfk_Log1)
        Me.relationfk_Movimento = New Global.System.Data.DataRelation("fk_Movimento", New Global.System.Data.DataColumn() {Me.tableBanco.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableMovimentoBancario.CodBancoColumn}, false)
        Me.Relations.Add(Me.relationfk_Movimento)
        Me.relationfk_Produto2 = New Global.System.Data.DataRelation("fk_Produto2", New Global.System.Data.DataColumn() {Me.tableGrupo.NomeColumn}, New Global.System.Data.DataColumn() {Me.tableProduto.GrupoColumn}, false)
        Me.Relations.Add(Me.relationfk_Produto2)
        Me.relationfk_Prod = New Global.System.Data.DataRelation("fk_Prod", New Global.System.Data.DataColumn() {Me.tableProduto.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableQtde.CodProdColumn}, false)
        Me.Relations.Add(Me.relationfk_Prod)
        Me.relationfk_Fornece = New Global.System.Data.DataRelation("fk_Fornece", New Global.System.Data.DataColumn() {Me.tableFornecedor.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableRepresentante.CodForColumn}, false)
        Me.Relations.Add(Me.relationfk_Fornece)
        Me.relationfk_Cliente2 = New Global.System.Data.DataRelation("fk_Cliente2", New Global.System.Data.DataColumn() {Me.tableCliente.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableTotal.CodCliColumn}, false)
        Me.Relations.Add(Me.relationfk_Cliente2)
        Me.relationfk_Fornec = New Global.System.Data.DataRelation("fk_Fornec", New Global.System.Data.DataColumn() {Me.tableFornecedor.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableTotalEntradaNF.CodForColumn}, false)
        Me.Relations.Add(Me.relationfk_Fornec)
        Me.relationfk_CodConfig = New Global.System.Data.DataRelation("fk_CodConfig", New Global.System.Data.DataColumn() {Me.tableConfig.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableUsuario.CodConfigColumn}, false)
        Me.Relations.Add(Me.relationfk_CodConfig)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAjusteQtde() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAtivo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAtivoConsig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBanco() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBloqueios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCaixa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCce() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCFOP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCheque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCidade() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeComanda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeComissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeConfigECF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeConfigNfe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContaPagar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContaReceber() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDescarte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDevolucao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDuplicataNfe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEntradaNF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEstado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFornecedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFuncionario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFuturo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGrupo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeImpostoProduto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInutilizacao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItensConsig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItensNfe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItensReceita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMovimentoBancario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNatOpe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNfe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOperador() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdemTrans() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePagamento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePais() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePedido() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProdOpc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProduto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQtde() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeR2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeR3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeR4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeR6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeR7() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRecebimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReceita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRefNfe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRegistro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRepresentante() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabelaIBPT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTotal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTotalConsig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTotalEntradaNF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTotalNfe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTransferencia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTributos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsuario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVolumeNfe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsJalteTor = New dsJalteTor()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AjusteQtdeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnCodProd As Global.System.Data.DataColumn
        
        Private columnQtd As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnTabela As Global.System.Data.DataColumn
        
        Private columnCodConfig As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AjusteQtde"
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
        Public ReadOnly Property CodProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TabelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTabela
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AjusteQtdeRow
            Get
                Return CType(Me.Rows(index),AjusteQtdeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AjusteQtdeRowChanging As AjusteQtdeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AjusteQtdeRowChanged As AjusteQtdeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AjusteQtdeRowDeleting As AjusteQtdeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AjusteQtdeRowDeleted As AjusteQtdeRowChangeEventHandler
        
    End Class
    
End Class
