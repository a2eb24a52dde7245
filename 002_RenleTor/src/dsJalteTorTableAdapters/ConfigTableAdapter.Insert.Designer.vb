Option Strict Off
Option Explicit On

Namespace dsJalteTorTableAdapters
    
    Partial Public Class ConfigTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Empresa As String, ByVal Telefone As String, ByVal Endereco As String, ByVal CNPJ As String, ByVal OrigemRelease As String, ByVal Logo() As Byte, ByVal VersaoNano As String, ByVal EmiteCupom As String, ByVal UsaTEF As String, ByVal CaminhoDaPastaRemessa As String, ByVal NumArqRM As Global.System.Nullable(Of Integer), ByVal TemImpressora As Global.System.Nullable(Of Boolean), ByVal Cidade As String, ByVal ModeloCarne As String, ByVal TipoNano As String, ByVal PastaSinc As String, ByVal Descricao As String, ByVal GerarComissao As Global.System.Nullable(Of Boolean), ByVal ValidarCPF As Global.System.Nullable(Of Boolean), ByVal TemGuilhotina As Global.System.Nullable(Of Boolean), ByVal NomePCImpressora As String, ByVal Tolerancia As Global.System.Nullable(Of Decimal), ByVal Juros As Global.System.Nullable(Of Decimal), ByVal EstoqueZerado As Global.System.Nullable(Of Boolean), ByVal AlterarParcelas As Global.System.Nullable(Of Boolean), ByVal Impressora As String, ByVal Porta As String, ByVal JurosParcela As Global.System.Nullable(Of Decimal), ByVal TipoDesc As String, ByVal ImpCodBarra As String, ByVal ValidarCep As Global.System.Nullable(Of Boolean), ByVal Credito As String, ByVal PortaImpCodBarra As String, ByVal TemGaveta As Global.System.Nullable(Of Boolean), ByVal DescontoMaximo As String, ByVal Mensalista As Global.System.Nullable(Of Boolean), ByVal UsaNfe As Global.System.Nullable(Of Boolean), ByVal CaminhoPastaNfe As String, ByVal ImpostoPorItem As Global.System.Nullable(Of Boolean), ByVal ImportarNfe As Global.System.Nullable(Of Boolean), ByVal CaminhoPastaNotaNfe As String, ByVal SegViaRecibo As Global.System.Nullable(Of Boolean), ByVal BaixaPorLote As Global.System.Nullable(Of Boolean), ByVal CaminhoPastaXML As String, ByVal CaminhoPastaPDF As String, ByVal PafEcfNano As Global.System.Nullable(Of Boolean), ByVal ZeroCodProd As Global.System.Nullable(Of Boolean), ByVal ValorAproximado As Global.System.Nullable(Of Boolean), ByVal BalancaPor As String, ByVal AltPrecoPedido As Global.System.Nullable(Of Boolean), ByVal DescricaoPedido As String, ByVal AltNomePedido As Global.System.Nullable(Of Boolean), ByVal TrocoCaixa As Global.System.Nullable(Of Boolean), ByVal PedidoCompleto As Global.System.Nullable(Of Boolean), ByVal OcultarAutorizacao As Global.System.Nullable(Of Boolean), ByVal EstoqueSomado As Global.System.Nullable(Of Boolean), ByVal PorValorAproximado As String) As Integer
            If (Empresa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Empresa,String)
            End If
            If (Telefone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Telefone,String)
            End If
            If (Endereco Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Endereco,String)
            End If
            If (CNPJ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CNPJ,String)
            End If
            If (OrigemRelease Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(OrigemRelease,String)
            End If
            If (Logo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Logo,Byte())
            End If
            If (VersaoNano Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(VersaoNano,String)
            End If
            If (EmiteCupom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(EmiteCupom,String)
            End If
            If (UsaTEF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(UsaTEF,String)
            End If
            If (CaminhoDaPastaRemessa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CaminhoDaPastaRemessa,String)
            End If
            If (NumArqRM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(NumArqRM.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (TemImpressora.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(TemImpressora.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Cidade Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Cidade,String)
            End If
            If (ModeloCarne Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ModeloCarne,String)
            End If
            If (TipoNano Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(TipoNano,String)
            End If
            If (PastaSinc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(PastaSinc,String)
            End If
            If (Descricao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Descricao,String)
            End If
            If (GerarComissao.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(GerarComissao.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ValidarCPF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ValidarCPF.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (TemGuilhotina.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(TemGuilhotina.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (NomePCImpressora Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(NomePCImpressora,String)
            End If
            If (Tolerancia.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Tolerancia.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Juros.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Juros.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (EstoqueZerado.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(EstoqueZerado.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (AlterarParcelas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(AlterarParcelas.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Impressora Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Impressora,String)
            End If
            If (Porta Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Porta,String)
            End If
            If (JurosParcela.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(JurosParcela.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (TipoDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(TipoDesc,String)
            End If
            If (ImpCodBarra Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ImpCodBarra,String)
            End If
            If (ValidarCep.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ValidarCep.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Credito Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Credito,String)
            End If
            If (PortaImpCodBarra Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PortaImpCodBarra,String)
            End If
            If (TemGaveta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(TemGaveta.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DescontoMaximo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DescontoMaximo,String)
            End If
            If (Mensalista.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Mensalista.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (UsaNfe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(UsaNfe.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CaminhoPastaNfe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CaminhoPastaNfe,String)
            End If
            If (ImpostoPorItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ImpostoPorItem.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ImportarNfe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ImportarNfe.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (CaminhoPastaNotaNfe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(CaminhoPastaNotaNfe,String)
            End If
            If (SegViaRecibo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(SegViaRecibo.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (BaixaPorLote.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(BaixaPorLote.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (CaminhoPastaXML Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(CaminhoPastaXML,String)
            End If
            If (CaminhoPastaPDF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(CaminhoPastaPDF,String)
            End If
            If (PafEcfNano.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(PafEcfNano.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ZeroCodProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ZeroCodProd.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ValorAproximado.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ValorAproximado.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (BalancaPor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(BalancaPor,String)
            End If
            If (AltPrecoPedido.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(AltPrecoPedido.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (DescricaoPedido Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(DescricaoPedido,String)
            End If
            If (AltNomePedido.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(AltNomePedido.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (TrocoCaixa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(TrocoCaixa.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (PedidoCompleto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(PedidoCompleto.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (OcultarAutorizacao.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(OcultarAutorizacao.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (EstoqueSomado.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(EstoqueSomado.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (PorValorAproximado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(PorValorAproximado,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Empresa As String, ByVal Telefone As String, ByVal Endereco As String, ByVal CNPJ As String, ByVal OrigemRelease As String, ByVal Logo() As Byte, ByVal VersaoNano As String, ByVal EmiteCupom As String, ByVal UsaTEF As String, ByVal CaminhoDaPastaRemessa As String, ByVal NumArqRM As Global.System.Nullable(Of Integer), ByVal TemImpressora As Global.System.Nullable(Of Boolean), ByVal Cidade As String, ByVal ModeloCarne As String, ByVal TipoNano As String, ByVal PastaSinc As String, ByVal Descricao As String, ByVal GerarComissao As Global.System.Nullable(Of Boolean), ByVal ValidarCPF As Global.System.Nullable(Of Boolean), ByVal TemGuilhotina As Global.System.Nullable(Of Boolean), ByVal NomePCImpressora As String, ByVal Tolerancia As Global.System.Nullable(Of Decimal), ByVal Juros As Global.System.Nullable(Of Decimal), ByVal EstoqueZerado As Global.System.Nullable(Of Boolean), ByVal AlterarParcelas As Global.System.Nullable(Of Boolean), ByVal Impressora As String, ByVal Porta As String, ByVal JurosParcela As Global.System.Nullable(Of Decimal), ByVal TipoDesc As String, ByVal ImpCodBarra As String, ByVal ValidarCep As Global.System.Nullable(Of Boolean), ByVal Credito As String, ByVal PortaImpCodBarra As String, ByVal TemGaveta As Global.System.Nullable(Of Boolean), ByVal DescontoMaximo As String, ByVal Mensalista As Global.System.Nullable(Of Boolean), ByVal UsaNfe As Global.System.Nullable(Of Boolean), ByVal CaminhoPastaNfe As String, ByVal ImpostoPorItem As Global.System.Nullable(Of Boolean), ByVal ImportarNfe As Global.System.Nullable(Of Boolean), ByVal CaminhoPastaNotaNfe As String, ByVal SegViaRecibo As Global.System.Nullable(Of Boolean), ByVal BaixaPorLote As Global.System.Nullable(Of Boolean), ByVal CaminhoPastaXML As String, ByVal CaminhoPastaPDF As String, ByVal PafEcfNano As Global.System.Nullable(Of Boolean), ByVal ZeroCodProd As Global.System.Nullable(Of Boolean), ByVal ValorAproximado As Global.System.Nullable(Of Boolean), ByVal BalancaPor As String, ByVal AltPrecoPedido As Global.System.Nullable(Of Boolean), ByVal DescricaoPedido As String, ByVal AltNomePedido As Global.System.Nullable(Of Boolean), ByVal TrocoCaixa As Global.System.Nullable(Of Boolean), ByVal PedidoCompleto As Global.System.Nullable(Of Boolean), ByVal OcultarAutorizacao As Global.System.Nullable(Of Boolean), ByVal EstoqueSomado As Global.System.Nullable(Of Boolean), ByVal PorValorAproximado As String, ByVal Original_Codigo As Integer, ByVal Original_Empresa As String, ByVal Original_Telefone As String, ByVal Original_Endereco As String, ByVal Original_CNPJ As String, ByVal Original_OrigemRelease As String, ByVal Original_VersaoNano As String, ByVal Original_EmiteCupom As String, ByVal Original_UsaTEF As String, ByVal Original_CaminhoDaPastaRemessa As String, ByVal Original_NumArqRM As Global.System.Nullable(Of Integer), ByVal Original_TemImpressora As Global.System.Nullable(Of Boolean), ByVal Original_Cidade As String, ByVal Original_ModeloCarne As String, ByVal Original_TipoNano As String, ByVal Original_PastaSinc As String, ByVal Original_Descricao As String, ByVal Original_GerarComissao As Global.System.Nullable(Of Boolean), ByVal Original_ValidarCPF As Global.System.Nullable(Of Boolean), ByVal Original_TemGuilhotina As Global.System.Nullable(Of Boolean), ByVal Original_NomePCImpressora As String, ByVal Original_Tolerancia As Global.System.Nullable(Of Decimal), ByVal Original_Juros As Global.System.Nullable(Of Decimal), ByVal Original_EstoqueZerado As Global.System.Nullable(Of Boolean), ByVal Original_AlterarParcelas As Global.System.Nullable(Of Boolean), ByVal Original_Impressora As String, ByVal Original_Porta As String, ByVal Original_JurosParcela As Global.System.Nullable(Of Decimal), ByVal Original_TipoDesc As String, ByVal Original_ImpCodBarra As String, ByVal Original_ValidarCep As Global.System.Nullable(Of Boolean), ByVal Original_Credito As String, ByVal Original_PortaImpCodBarra As String, ByVal Original_TemGaveta As Global.System.Nullable(Of Boolean), ByVal Original_DescontoMaximo As String, ByVal Original_Mensalista As Global.System.Nullable(Of Boolean), ByVal Original_UsaNfe As Global.System.Nullable(Of Boolean), ByVal Original_CaminhoPastaNfe As String, ByVal Original_ImpostoPorItem As Global.System.Nullable(Of Boolean), ByVal Original_ImportarNfe As Global.System.Nullable(Of Boolean), ByVal Original_CaminhoPastaNotaNfe As String, ByVal Original_SegViaRecibo As Global.System.Nullable(Of Boolean), ByVal Original_BaixaPorLote As Global.System.Nullable(Of Boolean), ByVal Original_CaminhoPastaXML As String, ByVal Original_CaminhoPastaPDF As String, ByVal Original_PafEcfNano As Global.System.Nullable(Of Boolean), ByVal Original_ZeroCodProd As Global.System.Nullable(Of Boolean), ByVal Original_ValorAproximado As Global.System.Nullable(Of Boolean), ByVal Original_BalancaPor As String, ByVal Original_AltPrecoPedido As Global.System.Nullable(Of Boolean), ByVal Original_AltNomePedido As Global.System.Nullable(Of Boolean), ByVal Original_TrocoCaixa As Global.System.Nullable(Of Boolean), ByVal Original_PedidoCompleto As Global.System.Nullable(Of Boolean), ByVal Original_OcultarAutorizacao As Global.System.Nullable(Of Boolean), ByVal Original_EstoqueSomado As Global.System.Nullable(Of Boolean), ByVal Original_PorValorAproximado As String, ByVal Codigo As Integer) As Integer
            If (Empresa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Empresa,String)
            End If
            If (Telefone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Telefone,String)
            End If
            If (Endereco Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Endereco,String)
            End If
            If (CNPJ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CNPJ,String)
            End If
            If (OrigemRelease Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(OrigemRelease,String)
            End If
            If (Logo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Logo,Byte())
            End If
            If (VersaoNano Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(VersaoNano,String)
            End If
            If (EmiteCupom Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(EmiteCupom,String)
            End If
            If (UsaTEF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(UsaTEF,String)
            End If
            If (CaminhoDaPastaRemessa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CaminhoDaPastaRemessa,String)
            End If
            If (NumArqRM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(NumArqRM.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (TemImpressora.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TemImpressora.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Cidade Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Cidade,String)
            End If
            If (ModeloCarne Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ModeloCarne,String)
            End If
            If (TipoNano Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TipoNano,String)
            End If
            If (PastaSinc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(PastaSinc,String)
            End If
            If (Descricao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Descricao,String)
            End If
            If (GerarComissao.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(GerarComissao.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ValidarCPF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ValidarCPF.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (TemGuilhotina.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(TemGuilhotina.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (NomePCImpressora Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(NomePCImpressora,String)
            End If
            If (Tolerancia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Tolerancia.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Juros.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Juros.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (EstoqueZerado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(EstoqueZerado.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (AlterarParcelas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(AlterarParcelas.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Impressora Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Impressora,String)
            End If
            If (Porta Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Porta,String)
            End If
            If (JurosParcela.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(JurosParcela.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (TipoDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(TipoDesc,String)
            End If
            If (ImpCodBarra Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ImpCodBarra,String)
            End If
            If (ValidarCep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ValidarCep.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Credito Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Credito,String)
            End If
            If (PortaImpCodBarra Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PortaImpCodBarra,String)
            End If
            If (TemGaveta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(TemGaveta.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DescontoMaximo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(DescontoMaximo,String)
            End If
            If (Mensalista.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Mensalista.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (UsaNfe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(UsaNfe.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CaminhoPastaNfe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CaminhoPastaNfe,String)
            End If
            If (ImpostoPorItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ImpostoPorItem.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ImportarNfe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ImportarNfe.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (CaminhoPastaNotaNfe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(CaminhoPastaNotaNfe,String)
            End If
            If (SegViaRecibo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(SegViaRecibo.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (BaixaPorLote.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(BaixaPorLote.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (CaminhoPastaXML Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(CaminhoPastaXML,String)
            End If
            If (CaminhoPastaPDF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(CaminhoPastaPDF,String)
            End If
            If (PafEcfNano.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(PafEcfNano.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ZeroCodProd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ZeroCodProd.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ValorAproximado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ValorAproximado.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (BalancaPor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(BalancaPor,String)
            End If
            If (AltPrecoPedido.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(AltPrecoPedido.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (DescricaoPedido Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(DescricaoPedido,String)
            End If
            If (AltNomePedido.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(AltNomePedido.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (TrocoCaixa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(TrocoCaixa.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (PedidoCompleto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(PedidoCompleto.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (OcultarAutorizacao.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(OcultarAutorizacao.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (EstoqueSomado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(EstoqueSomado.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (PorValorAproximado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(PorValorAproximado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Codigo,Integer)
            If (Original_Empresa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Empresa,String)
            End If
            If (Original_Telefone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Telefone,String)
            End If
            If (Original_Endereco Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Endereco,String)
            End If
            If (Original_CNPJ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_CNPJ,String)
            End If
            If (Original_OrigemRelease Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_OrigemRelease,String)
            End If
            If (Original_VersaoNano Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_VersaoNano,String)
            End If
            If (Original_EmiteCupom Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_EmiteCupom,String)
            End If
            If (Original_UsaTEF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_UsaTEF,String)
            End If
            If (Original_CaminhoDaPastaRemessa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_CaminhoDaPastaRemessa,String)
            End If
            If (Original_NumArqRM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_NumArqRM.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_TemImpressora.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_TemImpressora.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_Cidade Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Cidade,String)
            End If
            If (Original_ModeloCarne Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_ModeloCarne,String)
            End If
            If (Original_TipoNano Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_TipoNano,String)
            End If
            If (Original_PastaSinc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_PastaSinc,String)
            End If
            If (Original_Descricao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Descricao,String)
            End If
            If (Original_GerarComissao.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_GerarComissao.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_ValidarCPF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_ValidarCPF.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_TemGuilhotina.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_TemGuilhotina.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_NomePCImpressora Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_NomePCImpressora,String)
            End If
            If (Original_Tolerancia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Tolerancia.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_Juros.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Juros.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_EstoqueZerado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_EstoqueZerado.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_AlterarParcelas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_AlterarParcelas.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_Impressora Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Impressora,String)
            End If
            If (Original_Porta Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Porta,String)
            End If
            If (Original_JurosParcela.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_JurosParcela.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_TipoDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_TipoDesc,String)
            End If
            If (Original_ImpCodBarra Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_ImpCodBarra,String)
            End If
            If (Original_ValidarCep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_ValidarCep.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_Credito Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Credito,String)
            End If
            If (Original_PortaImpCodBarra Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_PortaImpCodBarra,String)
            End If
            If (Original_TemGaveta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_TemGaveta.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_DescontoMaximo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_DescontoMaximo,String)
            End If
            If (Original_Mensalista.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Mensalista.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_UsaNfe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_UsaNfe.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_CaminhoPastaNfe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_CaminhoPastaNfe,String)
            End If
            If (Original_ImpostoPorItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_ImpostoPorItem.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_ImportarNfe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_ImportarNfe.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_CaminhoPastaNotaNfe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_CaminhoPastaNotaNfe,String)
            End If
            If (Original_SegViaRecibo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_SegViaRecibo.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_BaixaPorLote.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_BaixaPorLote.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_CaminhoPastaXML Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_CaminhoPastaXML,String)
            End If
            If (Original_CaminhoPastaPDF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_CaminhoPastaPDF,String)
            End If
            If (Original_PafEcfNano.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_PafEcfNano.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_ZeroCodProd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_ZeroCodProd.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_ValorAproximado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_ValorAproximado.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_BalancaPor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_BalancaPor,String)
            End If
            If (Original_AltPrecoPedido.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_AltPrecoPedido.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_AltNomePedido.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_AltNomePedido.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_TrocoCaixa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_TrocoCaixa.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_PedidoCompleto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_PedidoCompleto.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_OcultarAutorizacao.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_OcultarAutorizacao.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_EstoqueSomado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_EstoqueSomado.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_PorValorAproximado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_PorValorAproximado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Codigo,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
