Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TotalNfeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodCli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.CodCliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodCli' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.CodCliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VBC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VBCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VBC' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VICMS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VICMSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VICMS' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VICMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VBCST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VBCSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VBCST' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VBCSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VST' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VProd' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VFrete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VFreteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VFrete' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VFreteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VSeg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VSegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VSeg' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VSegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VDesc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VDescColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VDesc' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VII' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIPI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VIPIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIPI' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VPIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VPISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPIS' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VCOFINS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VCOFINSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VCOFINS' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VCOFINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOutro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VOutroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOutro' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VOutroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VNF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VNFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VNF' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VNFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NatOp() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.NatOpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NatOp' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.NatOpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoNF() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.TipoNFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoNF' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.TipoNFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoImp() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.TipoImpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoImp' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.TipoImpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoEmi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.TipoEmiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoEmi' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.TipoEmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoAmb() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.TipoAmbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoAmb' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.TipoAmbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FinNfe() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.FinNfeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinNfe' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.FinNfeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcEmi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.ProcEmiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcEmi' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.ProcEmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerProc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.VerProcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VerProc' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.VerProcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModFrete() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.ModFreteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModFrete' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.ModFreteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObsFisco() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.ObsFiscoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObsFisco' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.ObsFiscoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObsCont() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.ObsContColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObsCont' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.ObsContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodForn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.CodFornColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodForn' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.CodFornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Placa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.PlacaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Placa' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.PlacaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UFVei() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.UFVeiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UFVei' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.UFVeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RNTC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.RNTCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RNTC' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.RNTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeTrans() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.NomeTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomeTrans' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.NomeTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CNPJTrans() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.CNPJTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNPJTrans' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.CNPJTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IETrans() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.IETransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IETrans' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.IETransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndTrans() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.EndTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTrans' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.EndTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BairroTrans() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.BairroTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BairroTrans' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.BairroTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumTrans() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.NumTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTrans' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.NumTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UFTrans() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.UFTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UFTrans' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.UFTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CidadeTrans() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.CidadeTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CidadeTrans' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.CidadeTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.CodVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodVenda' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.CodVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumFatura() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.NumFaturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumFatura' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.NumFaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValOrigFatura() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.ValOrigFaturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValOrigFatura' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.ValOrigFaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValDescFatura() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.ValDescFaturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValDescFatura' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.ValDescFaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValLiqFatura() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.ValLiqFaturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValLiqFatura' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.ValLiqFaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desconto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.DescontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desconto' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.DescontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodConfig() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTotalNfe.CodConfigColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodConfig' in table 'TotalNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalNfe.CodConfigColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
