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
        
    End Class
    
End Namespace
