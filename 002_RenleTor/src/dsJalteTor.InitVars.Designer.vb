Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAjusteQtde = CType(MyBase.Tables("AjusteQtde"),AjusteQtdeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAjusteQtde) Is Nothing) Then
                Me.tableAjusteQtde.InitVars
            End If
        End If
        Me.tableAtivo = CType(MyBase.Tables("Ativo"),AtivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAtivo) Is Nothing) Then
                Me.tableAtivo.InitVars
            End If
        End If
        Me.tableAtivoConsig = CType(MyBase.Tables("AtivoConsig"),AtivoConsigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAtivoConsig) Is Nothing) Then
                Me.tableAtivoConsig.InitVars
            End If
        End If
        Me.tableBanco = CType(MyBase.Tables("Banco"),BancoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanco) Is Nothing) Then
                Me.tableBanco.InitVars
            End If
        End If
        Me.tableBloqueios = CType(MyBase.Tables("Bloqueios"),BloqueiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBloqueios) Is Nothing) Then
                Me.tableBloqueios.InitVars
            End If
        End If
        Me.tableCaixa = CType(MyBase.Tables("Caixa"),CaixaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCaixa) Is Nothing) Then
                Me.tableCaixa.InitVars
            End If
        End If
        Me.tableCce = CType(MyBase.Tables("Cce"),CceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCce) Is Nothing) Then
                Me.tableCce.InitVars
            End If
        End If
        Me.tableCFOP = CType(MyBase.Tables("CFOP"),CFOPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCFOP) Is Nothing) Then
                Me.tableCFOP.InitVars
            End If
        End If
        Me.tableCheque = CType(MyBase.Tables("Cheque"),ChequeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheque) Is Nothing) Then
                Me.tableCheque.InitVars
            End If
        End If
        Me.tableCidade = CType(MyBase.Tables("Cidade"),CidadeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCidade) Is Nothing) Then
                Me.tableCidade.InitVars
            End If
        End If
        Me.tableCliente = CType(MyBase.Tables("Cliente"),ClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCliente) Is Nothing) Then
                Me.tableCliente.InitVars
            End If
        End If
        Me.tableComanda = CType(MyBase.Tables("Comanda"),ComandaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComanda) Is Nothing) Then
                Me.tableComanda.InitVars
            End If
        End If
        Me.tableComissao = CType(MyBase.Tables("Comissao"),ComissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComissao) Is Nothing) Then
                Me.tableComissao.InitVars
            End If
        End If
        Me.tableConfig = CType(MyBase.Tables("Config"),ConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig) Is Nothing) Then
                Me.tableConfig.InitVars
            End If
        End If
        Me.tableConfigECF = CType(MyBase.Tables("ConfigECF"),ConfigECFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfigECF) Is Nothing) Then
                Me.tableConfigECF.InitVars
            End If
        End If
        Me.tableConfigNfe = CType(MyBase.Tables("ConfigNfe"),ConfigNfeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfigNfe) Is Nothing) Then
                Me.tableConfigNfe.InitVars
            End If
        End If
        Me.tableContaPagar = CType(MyBase.Tables("ContaPagar"),ContaPagarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContaPagar) Is Nothing) Then
                Me.tableContaPagar.InitVars
            End If
        End If
        Me.tableContaReceber = CType(MyBase.Tables("ContaReceber"),ContaReceberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContaReceber) Is Nothing) Then
                Me.tableContaReceber.InitVars
            End If
        End If
        Me.tableDescarte = CType(MyBase.Tables("Descarte"),DescarteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDescarte) Is Nothing) Then
                Me.tableDescarte.InitVars
            End If
        End If
        Me.tableDevolucao = CType(MyBase.Tables("Devolucao"),DevolucaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDevolucao) Is Nothing) Then
                Me.tableDevolucao.InitVars
            End If
        End If
        Me.tableDuplicataNfe = CType(MyBase.Tables("DuplicataNfe"),DuplicataNfeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuplicataNfe) Is Nothing) Then
                Me.tableDuplicataNfe.InitVars
            End If
        End If
        Me.tableEmail = CType(MyBase.Tables("Email"),EmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmail) Is Nothing) Then
                Me.tableEmail.InitVars
            End If
        End If
        Me.tableEntradaNF = CType(MyBase.Tables("EntradaNF"),EntradaNFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEntradaNF) Is Nothing) Then
                Me.tableEntradaNF.InitVars
            End If
        End If
        Me.tableEstado = CType(MyBase.Tables("Estado"),EstadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstado) Is Nothing) Then
                Me.tableEstado.InitVars
            End If
        End If
        Me.tableFornecedor = CType(MyBase.Tables("Fornecedor"),FornecedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFornecedor) Is Nothing) Then
                Me.tableFornecedor.InitVars
            End If
        End If
        Me.tableFuncionario = CType(MyBase.Tables("Funcionario"),FuncionarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFuncionario) Is Nothing) Then
                Me.tableFuncionario.InitVars
            End If
        End If
        Me.tableFuturo = CType(MyBase.Tables("Futuro"),FuturoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFuturo) Is Nothing) Then
                Me.tableFuturo.InitVars
            End If
        End If
        Me.tableGrupo = CType(MyBase.Tables("Grupo"),GrupoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGrupo) Is Nothing) Then
                Me.tableGrupo.InitVars
            End If
        End If
        Me.tableImpostoProduto = CType(MyBase.Tables("ImpostoProduto"),ImpostoProdutoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImpostoProduto) Is Nothing) Then
                Me.tableImpostoProduto.InitVars
            End If
        End If
        Me.tableInutilizacao = CType(MyBase.Tables("Inutilizacao"),InutilizacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInutilizacao) Is Nothing) Then
                Me.tableInutilizacao.InitVars
            End If
        End If
        Me.tableInventario = CType(MyBase.Tables("Inventario"),InventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventario) Is Nothing) Then
                Me.tableInventario.InitVars
            End If
        End If
        Me.tableItensConsig = CType(MyBase.Tables("ItensConsig"),ItensConsigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItensConsig) Is Nothing) Then
                Me.tableItensConsig.InitVars
            End If
        End If
        Me.tableItensNfe = CType(MyBase.Tables("ItensNfe"),ItensNfeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItensNfe) Is Nothing) Then
                Me.tableItensNfe.InitVars
            End If
        End If
        Me.tableItensReceita = CType(MyBase.Tables("ItensReceita"),ItensReceitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItensReceita) Is Nothing) Then
                Me.tableItensReceita.InitVars
            End If
        End If
        Me.tableLog = CType(MyBase.Tables("Log"),LogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLog) Is Nothing) Then
                Me.tableLog.InitVars
            End If
        End If
        Me.tableMovimentoBancario = CType(MyBase.Tables("MovimentoBancario"),MovimentoBancarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMovimentoBancario) Is Nothing) Then
                Me.tableMovimentoBancario.InitVars
            End If
        End If
        Me.tableNatOpe = CType(MyBase.Tables("NatOpe"),NatOpeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNatOpe) Is Nothing) Then
                Me.tableNatOpe.InitVars
            End If
        End If
        Me.tableNfe = CType(MyBase.Tables("Nfe"),NfeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNfe) Is Nothing) Then
                Me.tableNfe.InitVars
            End If
        End If
        Me.tableOperador = CType(MyBase.Tables("Operador"),OperadorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperador) Is Nothing) Then
                Me.tableOperador.InitVars
            End If
        End If
        Me.tableOrdem = CType(MyBase.Tables("Ordem"),OrdemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdem) Is Nothing) Then
                Me.tableOrdem.InitVars
            End If
        End If
        Me.tableOrdemTrans = CType(MyBase.Tables("OrdemTrans"),OrdemTransDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdemTrans) Is Nothing) Then
                Me.tableOrdemTrans.InitVars
            End If
        End If
        Me.tableOrdens = CType(MyBase.Tables("Ordens"),OrdensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdens) Is Nothing) Then
                Me.tableOrdens.InitVars
            End If
        End If
        Me.tablePagamento = CType(MyBase.Tables("Pagamento"),PagamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePagamento) Is Nothing) Then
                Me.tablePagamento.InitVars
            End If
        End If
        Me.tablePais = CType(MyBase.Tables("Pais"),PaisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePais) Is Nothing) Then
                Me.tablePais.InitVars
            End If
        End If
        Me.tablePedido = CType(MyBase.Tables("Pedido"),PedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedido) Is Nothing) Then
                Me.tablePedido.InitVars
            End If
        End If
        Me.tableProdOpc = CType(MyBase.Tables("ProdOpc"),ProdOpcDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProdOpc) Is Nothing) Then
                Me.tableProdOpc.InitVars
            End If
        End If
        Me.tableProduto = CType(MyBase.Tables("Produto"),ProdutoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduto) Is Nothing) Then
                Me.tableProduto.InitVars
            End If
        End If
        Me.tableQtde = CType(MyBase.Tables("Qtde"),QtdeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQtde) Is Nothing) Then
                Me.tableQtde.InitVars
            End If
        End If
        Me.tableR2 = CType(MyBase.Tables("R2"),R2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableR2) Is Nothing) Then
                Me.tableR2.InitVars
            End If
        End If
        Me.tableR3 = CType(MyBase.Tables("R3"),R3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableR3) Is Nothing) Then
                Me.tableR3.InitVars
            End If
        End If
        Me.tableR4 = CType(MyBase.Tables("R4"),R4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableR4) Is Nothing) Then
                Me.tableR4.InitVars
            End If
        End If
        Me.tableR6 = CType(MyBase.Tables("R6"),R6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableR6) Is Nothing) Then
                Me.tableR6.InitVars
            End If
        End If
        Me.tableR7 = CType(MyBase.Tables("R7"),R7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableR7) Is Nothing) Then
                Me.tableR7.InitVars
            End If
        End If
        Me.tableRecebimento = CType(MyBase.Tables("Recebimento"),RecebimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecebimento) Is Nothing) Then
                Me.tableRecebimento.InitVars
            End If
        End If
        Me.tableReceita = CType(MyBase.Tables("Receita"),ReceitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReceita) Is Nothing) Then
                Me.tableReceita.InitVars
            End If
        End If
        Me.tableRefNfe = CType(MyBase.Tables("RefNfe"),RefNfeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRefNfe) Is Nothing) Then
                Me.tableRefNfe.InitVars
            End If
        End If
        Me.tableRegistro = CType(MyBase.Tables("Registro"),RegistroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegistro) Is Nothing) Then
                Me.tableRegistro.InitVars
            End If
        End If
        Me.tableRepresentante = CType(MyBase.Tables("Representante"),RepresentanteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepresentante) Is Nothing) Then
                Me.tableRepresentante.InitVars
            End If
        End If
        Me.tableTabelaIBPT = CType(MyBase.Tables("TabelaIBPT"),TabelaIBPTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabelaIBPT) Is Nothing) Then
                Me.tableTabelaIBPT.InitVars
            End If
        End If
        Me.tableTotal = CType(MyBase.Tables("Total"),TotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTotal) Is Nothing) Then
                Me.tableTotal.InitVars
            End If
        End If
        Me.tableTotalConsig = CType(MyBase.Tables("TotalConsig"),TotalConsigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTotalConsig) Is Nothing) Then
                Me.tableTotalConsig.InitVars
            End If
        End If
        Me.tableTotalEntradaNF = CType(MyBase.Tables("TotalEntradaNF"),TotalEntradaNFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTotalEntradaNF) Is Nothing) Then
                Me.tableTotalEntradaNF.InitVars
            End If
        End If
        Me.tableTotalNfe = CType(MyBase.Tables("TotalNfe"),TotalNfeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTotalNfe) Is Nothing) Then
                Me.tableTotalNfe.InitVars
            End If
        End If
        Me.tableTransferencia = CType(MyBase.Tables("Transferencia"),TransferenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransferencia) Is Nothing) Then
                Me.tableTransferencia.InitVars
            End If
        End If
        Me.tableTributos = CType(MyBase.Tables("Tributos"),TributosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTributos) Is Nothing) Then
                Me.tableTributos.InitVars
            End If
        End If
        Me.tableUsuario = CType(MyBase.Tables("Usuario"),UsuarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsuario) Is Nothing) Then
                Me.tableUsuario.InitVars
            End If
        End If
        Me.tableVolumeNfe = CType(MyBase.Tables("VolumeNfe"),VolumeNfeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVolumeNfe) Is Nothing) Then
                Me.tableVolumeNfe.InitVars
            End If
        End If
        Me.relationfk_ForContaPagar = Me.Relations("fk_ForContaPagar")
        Me.relationfk_CliContRec = Me.Relations("fk_CliContRec")
        Me.relationfk_Devolucao = Me.Relations("fk_Devolucao")
        Me.relationfk_TotNF = Me.Relations("fk_TotNF")
        Me.relationfk_ImpostoProduto = Me.Relations("fk_ImpostoProduto")
        Me.relationfk_Log1 = Me.Relations("fk_Log1")
        Me.relationfk_Movimento = Me.Relations("fk_Movimento")
        Me.relationfk_Produto2 = Me.Relations("fk_Produto2")
        Me.relationfk_Prod = Me.Relations("fk_Prod")
        Me.relationfk_Fornece = Me.Relations("fk_Fornece")
        Me.relationfk_Cliente2 = Me.Relations("fk_Cliente2")
        Me.relationfk_Fornec = Me.Relations("fk_Fornec")
        Me.relationfk_CodConfig = Me.Relations("fk_CodConfig")
    End Sub
    
End Class
