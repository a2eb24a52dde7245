Option Strict Off
Option Explicit On

Namespace dsJalteTorTableAdapters
    
    Partial Public Class ConfigTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Empresa As String,  _
                    ByVal Telefone As String,  _
                    ByVal Endereco As String,  _
                    ByVal CNPJ As String,  _
                    ByVal OrigemRelease As String,  _
                    ByVal Logo() As Byte,  _
                    ByVal VersaoNano As String,  _
                    ByVal EmiteCupom As String,  _
                    ByVal UsaTEF As String,  _
                    ByVal CaminhoDaPastaRemessa As String,  _
                    ByVal NumArqRM As Global.System.Nullable(Of Integer),  _
                    ByVal TemImpressora As Global.System.Nullable(Of Boolean),  _
                    ByVal Cidade As String,  _
                    ByVal ModeloCarne As String,  _
                    ByVal TipoNano As String,  _
                    ByVal PastaSinc As String,  _
                    ByVal Descricao As String,  _
                    ByVal GerarComissao As Global.System.Nullable(Of Boolean),  _
                    ByVal ValidarCPF As Global.System.Nullable(Of Boolean),  _
                    ByVal TemGuilhotina As Global.System.Nullable(Of Boolean),  _
                    ByVal NomePCImpressora As String,  _
                    ByVal Tolerancia As Global.System.Nullable(Of Decimal),  _
                    ByVal Juros As Global.System.Nullable(Of Decimal),  _
                    ByVal EstoqueZerado As Global.System.Nullable(Of Boolean),  _
                    ByVal AlterarParcelas As Global.System.Nullable(Of Boolean),  _
                    ByVal Impressora As String,  _
                    ByVal Porta As String,  _
                    ByVal JurosParcela As Global.System.Nullable(Of Decimal),  _
                    ByVal TipoDesc As String,  _
                    ByVal ImpCodBarra As String,  _
                    ByVal ValidarCep As Global.System.Nullable(Of Boolean),  _
                    ByVal Credito As String,  _
                    ByVal PortaImpCodBarra As String,  _
                    ByVal TemGaveta As Global.System.Nullable(Of Boolean),  _
                    ByVal DescontoMaximo As String,  _
                    ByVal Mensalista As Global.System.Nullable(Of Boolean),  _
                    ByVal UsaNfe As Global.System.Nullable(Of Boolean),  _
                    ByVal CaminhoPastaNfe As String,  _
                    ByVal ImpostoPorItem As Global.System.Nullable(Of Boolean),  _
                    ByVal ImportarNfe As Global.System.Nullable(Of Boolean),  _
                    ByVal CaminhoPastaNotaNfe As String,  _
                    ByVal SegViaRecibo As Global.System.Nullable(Of Boolean),  _
                    ByVal BaixaPorLote As Global.System.Nullable(Of Boolean),  _
                    ByVal CaminhoPastaXML As String,  _
                    ByVal CaminhoPastaPDF As String,  _
                    ByVal PafEcfNano As Global.System.Nullable(Of Boolean),  _
                    ByVal ZeroCodProd As Global.System.Nullable(Of Boolean),  _
                    ByVal ValorAproximado As Global.System.Nullable(Of Boolean),  _
                    ByVal BalancaPor As String,  _
                    ByVal AltPrecoPedido As Global.System.Nullable(Of Boolean),  _
                    ByVal DescricaoPedido As String,  _
                    ByVal AltNomePedido As Global.System.Nullable(Of Boolean),  _
                    ByVal TrocoCaixa As Global.System.Nullable(Of Boolean),  _
                    ByVal PedidoCompleto As Global.System.Nullable(Of Boolean),  _
                    ByVal OcultarAutorizacao As Global.System.Nullable(Of Boolean),  _
                    ByVal EstoqueSomado As Global.System.Nullable(Of Boolean),  _
                    ByVal PorValorAproximado As String,  _
                    ByVal Original_Codigo As Integer,  _
                    ByVal Original_Empresa As String,  _
                    ByVal Original_Telefone As String,  _
                    ByVal Original_Endereco As String,  _
                    ByVal Original_CNPJ As String,  _
                    ByVal Original_OrigemRelease As String,  _
                    ByVal Original_VersaoNano As String,  _
                    ByVal Original_EmiteCupom As String,  _
                    ByVal Original_UsaTEF As String,  _
                    ByVal Original_CaminhoDaPastaRemessa As String,  _
                    ByVal Original_NumArqRM As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TemImpressora As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Cidade As String,  _
                    ByVal Original_ModeloCarne As String,  _
                    ByVal Original_TipoNano As String,  _
                    ByVal Original_PastaSinc As String,  _
                    ByVal Original_Descricao As String,  _
                    ByVal Original_GerarComissao As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ValidarCPF As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TemGuilhotina As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_NomePCImpressora As String,  _
                    ByVal Original_Tolerancia As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Juros As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_EstoqueZerado As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_AlterarParcelas As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Impressora As String,  _
                    ByVal Original_Porta As String,  _
                    ByVal Original_JurosParcela As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TipoDesc As String,  _
                    ByVal Original_ImpCodBarra As String,  _
                    ByVal Original_ValidarCep As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Credito As String,  _
                    ByVal Original_PortaImpCodBarra As String,  _
                    ByVal Original_TemGaveta As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_DescontoMaximo As String,  _
                    ByVal Original_Mensalista As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_UsaNfe As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CaminhoPastaNfe As String,  _
                    ByVal Original_ImpostoPorItem As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ImportarNfe As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CaminhoPastaNotaNfe As String,  _
                    ByVal Original_SegViaRecibo As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_BaixaPorLote As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CaminhoPastaXML As String,  _
                    ByVal Original_CaminhoPastaPDF As String,  _
                    ByVal Original_PafEcfNano As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ZeroCodProd As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ValorAproximado As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_BalancaPor As String,  _
                    ByVal Original_AltPrecoPedido As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_AltNomePedido As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TrocoCaixa As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PedidoCompleto As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_OcultarAutorizacao As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_EstoqueSomado As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PorValorAproximado As String) As Integer
            Return Me.Update(Empresa, Telefone, Endereco, CNPJ, OrigemRelease, Logo, VersaoNano, EmiteCupom, UsaTEF, CaminhoDaPastaRemessa, NumArqRM, TemImpressora, Cidade, ModeloCarne, TipoNano, PastaSinc, Descricao, GerarComissao, ValidarCPF, TemGuilhotina, NomePCImpressora, Tolerancia, Juros, EstoqueZerado, AlterarParcelas, Impressora, Porta, JurosParcela, TipoDesc, ImpCodBarra, ValidarCep, Credito, PortaImpCodBarra, TemGaveta, DescontoMaximo, Mensalista, UsaNfe, CaminhoPastaNfe, ImpostoPorItem, ImportarNfe, CaminhoPastaNotaNfe, SegViaRecibo, BaixaPorLote, CaminhoPastaXML, CaminhoPastaPDF, PafEcfNano, ZeroCodProd, ValorAproximado, BalancaPor, AltPrecoPedido, DescricaoPedido, AltNomePedido, TrocoCaixa, PedidoCompleto, OcultarAutorizacao, EstoqueSomado, PorValorAproximado, Original_Codigo, Original_Empresa, Original_Telefone, Original_Endereco, Original_CNPJ, Original_OrigemRelease, Original_VersaoNano, Original_EmiteCupom, Original_UsaTEF, Original_CaminhoDaPastaRemessa, Original_NumArqRM, Original_TemImpressora, Original_Cidade, Original_ModeloCarne, Original_TipoNano, Original_PastaSinc, Original_Descricao, Original_GerarComissao, Original_ValidarCPF, Original_TemGuilhotina, Original_NomePCImpressora, Original_Tolerancia, Original_Juros, Original_EstoqueZerado, Original_AlterarParcelas, Original_Impressora, Original_Porta, Original_JurosParcela, Original_TipoDesc, Original_ImpCodBarra, Original_ValidarCep, Original_Credito, Original_PortaImpCodBarra, Original_TemGaveta, Original_DescontoMaximo, Original_Mensalista, Original_UsaNfe, Original_CaminhoPastaNfe, Original_ImpostoPorItem, Original_ImportarNfe, Original_CaminhoPastaNotaNfe, Original_SegViaRecibo, Original_BaixaPorLote, Original_CaminhoPastaXML, Original_CaminhoPastaPDF, Original_PafEcfNano, Original_ZeroCodProd, Original_ValorAproximado, Original_BalancaPor, Original_AltPrecoPedido, Original_AltNomePedido, Original_TrocoCaixa, Original_PedidoCompleto, Original_OcultarAutorizacao, Original_EstoqueSomado, Original_PorValorAproximado, Original_Codigo)
        End Function
    End Class
    
End Namespace
