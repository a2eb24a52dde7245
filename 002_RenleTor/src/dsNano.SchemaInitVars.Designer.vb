Partial Public Class dsNano
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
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
        Me.tableCFOP = CType(MyBase.Tables("CFOP"),CFOPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCFOP) Is Nothing) Then
                Me.tableCFOP.InitVars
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
        Me.tableDuplicata = CType(MyBase.Tables("Duplicata"),DuplicataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuplicata) Is Nothing) Then
                Me.tableDuplicata.InitVars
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
        Me.tableLancamentos = CType(MyBase.Tables("Lancamentos"),LancamentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLancamentos) Is Nothing) Then
                Me.tableLancamentos.InitVars
            End If
        End If
        Me.tableOrdem = CType(MyBase.Tables("Ordem"),OrdemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdem) Is Nothing) Then
                Me.tableOrdem.InitVars
            End If
        End If
        Me.tablePagamento = CType(MyBase.Tables("Pagamento"),PagamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePagamento) Is Nothing) Then
                Me.tablePagamento.InitVars
            End If
        End If
        Me.tablePedido = CType(MyBase.Tables("Pedido"),PedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedido) Is Nothing) Then
                Me.tablePedido.InitVars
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
        Me.tableRecebimento = CType(MyBase.Tables("Recebimento"),RecebimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecebimento) Is Nothing) Then
                Me.tableRecebimento.InitVars
            End If
        End If
        Me.tableRepresentante = CType(MyBase.Tables("Representante"),RepresentanteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepresentante) Is Nothing) Then
                Me.tableRepresentante.InitVars
            End If
        End If
        Me.tableTotal = CType(MyBase.Tables("Total"),TotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTotal) Is Nothing) Then
                Me.tableTotal.InitVars
            End If
        End If
        Me.tableTotalEntradaNF = CType(MyBase.Tables("TotalEntradaNF"),TotalEntradaNFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTotalEntradaNF) Is Nothing) Then
                Me.tableTotalEntradaNF.InitVars
            End If
        End If
        Me.tableUsuario = CType(MyBase.Tables("Usuario"),UsuarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsuario) Is Nothing) Then
                Me.tableUsuario.InitVars
            End If
        End If
        Me.tableDevolucao = CType(MyBase.Tables("Devolucao"),DevolucaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDevolucao) Is Nothing) Then
                Me.tableDevolucao.InitVars
            End If
        End If
        Me.tableEntradaNF = CType(MyBase.Tables("EntradaNF"),EntradaNFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEntradaNF) Is Nothing) Then
                Me.tableEntradaNF.InitVars
            End If
        End If
        Me.tableLog = CType(MyBase.Tables("Log"),LogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLog) Is Nothing) Then
                Me.tableLog.InitVars
            End If
        End If
        Me.tableCaixa = CType(MyBase.Tables("Caixa"),CaixaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCaixa) Is Nothing) Then
                Me.tableCaixa.InitVars
            End If
        End If
        Me.tableRegistro = CType(MyBase.Tables("Registro"),RegistroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegistro) Is Nothing) Then
                Me.tableRegistro.InitVars
            End If
        End If
        Me.tableItensConsig = CType(MyBase.Tables("ItensConsig"),ItensConsigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItensConsig) Is Nothing) Then
                Me.tableItensConsig.InitVars
            End If
        End If
        Me.tableTotalConsig = CType(MyBase.Tables("TotalConsig"),TotalConsigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTotalConsig) Is Nothing) Then
                Me.tableTotalConsig.InitVars
            End If
        End If
        Me.tableMovimentoBancario = CType(MyBase.Tables("MovimentoBancario"),MovimentoBancarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMovimentoBancario) Is Nothing) Then
                Me.tableMovimentoBancario.InitVars
            End If
        End If
        Me.tableDescarte = CType(MyBase.Tables("Descarte"),DescarteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDescarte) Is Nothing) Then
                Me.tableDescarte.InitVars
            End If
        End If
        Me.tableReceita = CType(MyBase.Tables("Receita"),ReceitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReceita) Is Nothing) Then
                Me.tableReceita.InitVars
            End If
        End If
        Me.tableItensReceita = CType(MyBase.Tables("ItensReceita"),ItensReceitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItensReceita) Is Nothing) Then
                Me.tableItensReceita.InitVars
            End If
        End If
        Me.tableComanda = CType(MyBase.Tables("Comanda"),ComandaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComanda) Is Nothing) Then
                Me.tableComanda.InitVars
            End If
        End If
        Me.tableOrdens = CType(MyBase.Tables("Ordens"),OrdensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdens) Is Nothing) Then
                Me.tableOrdens.InitVars
            End If
        End If
        Me.relationfk_Ordem1 = Me.Relations("fk_Ordem1")
        Me.relationfk_Ordem2 = Me.Relations("fk_Ordem2")
        Me.relationfk_Futuro = Me.Relations("fk_Futuro")
        Me.relationfk_Ordem5 = Me.Relations("fk_Ordem5")
        Me.relationfk_Produto = Me.Relations("fk_Produto")
        Me.relationfk_Prod = Me.Relations("fk_Prod")
        Me.relationfk_Ordem3 = Me.Relations("fk_Ordem3")
        Me.relationfk_Fornece = Me.Relations("fk_Fornece")
        Me.relationfk_Cliente2 = Me.Relations("fk_Cliente2")
        Me.relationfk_Ordem6 = Me.Relations("fk_Ordem6")
        Me.relationfk_Fornec = Me.Relations("fk_Fornec")
        Me.relationfk_ImpostoProduto = Me.Relations("fk_ImpostoProduto")
        Me.relationfk_Devolucao = Me.Relations("fk_Devolucao")
        Me.relationfk_CliContRec = Me.Relations("fk_CliContRec")
        Me.relationFornecedorContaPagar = Me.Relations("FornecedorContaPagar")
        Me.relationTotalEntradaNFEntradaNF = Me.Relations("TotalEntradaNFEntradaNF")
        Me.relationfk_Log1 = Me.Relations("fk_Log1")
        Me.relationfk_Movimento = Me.Relations("fk_Movimento")
        Me.relationfk_CodConfig = Me.Relations("fk_CodConfig")
    End Sub
    
End Class
