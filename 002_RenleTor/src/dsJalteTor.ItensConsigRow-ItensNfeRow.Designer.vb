Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItensConsigRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodConfig() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItensConsig.CodConfigColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodConfig' in table 'ItensConsig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensConsig.CodConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodOrdensNull() As Boolean
            Return Me.IsNull(Me.tableItensConsig.CodOrdensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodOrdensNull()
            Me(Me.tableItensConsig.CodOrdensColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtdNull() As Boolean
            Return Me.IsNull(Me.tableItensConsig.QtdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtdNull()
            Me(Me.tableItensConsig.QtdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoProdutoNull() As Boolean
            Return Me.IsNull(Me.tableItensConsig.CodigoProdutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoProdutoNull()
            Me(Me.tableItensConsig.CodigoProdutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProdutoNull() As Boolean
            Return Me.IsNull(Me.tableItensConsig.ProdutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProdutoNull()
            Me(Me.tableItensConsig.ProdutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorUnitarioNull() As Boolean
            Return Me.IsNull(Me.tableItensConsig.ValorUnitarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorUnitarioNull()
            Me(Me.tableItensConsig.ValorUnitarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorTotalNull() As Boolean
            Return Me.IsNull(Me.tableItensConsig.ValorTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorTotalNull()
            Me(Me.tableItensConsig.ValorTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoInternoNull() As Boolean
            Return Me.IsNull(Me.tableItensConsig.CodigoInternoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoInternoNull()
            Me(Me.tableItensConsig.CodigoInternoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustoNull() As Boolean
            Return Me.IsNull(Me.tableItensConsig.CustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustoNull()
            Me(Me.tableItensConsig.CustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUMNull() As Boolean
            Return Me.IsNull(Me.tableItensConsig.UMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUMNull()
            Me(Me.tableItensConsig.UMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTamanhoNull() As Boolean
            Return Me.IsNull(Me.tableItensConsig.TamanhoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTamanhoNull()
            Me(Me.tableItensConsig.TamanhoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodConfigNull() As Boolean
            Return Me.IsNull(Me.tableItensConsig.CodConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodConfigNull()
            Me(Me.tableItensConsig.CodConfigColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ItensNfeRow
        Inherits Global.System.Data.DataRow
        
        Private tableItensNfe As ItensNfeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableItensNfe = CType(Me.Table,ItensNfeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableItensNfe.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableItensNfe.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodOrdem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.CodOrdemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodOrdem' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.CodOrdemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodProd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.CodProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodProd' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.CodProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodInterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.CodInternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodInterno' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.CodInternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodBarra() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.CodBarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodBarra' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.CodBarraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Produto() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.ProdutoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Produto' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.ProdutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NCM() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.NCMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NCM' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.NCMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CFOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.CFOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFOP' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.CFOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.EXTIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTIPI' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.EXTIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCom() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.UComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCom' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.UComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QCom() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.QComColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QCom' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.QComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VUnCom() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.VUnComColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VUnCom' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.VUnComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.VProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VProd' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.VProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Origem() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.OrigemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Origem' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.OrigemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTICMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.CSTICMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTICMS' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.CSTICMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModBC() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.ModBCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModBC' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.ModBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VBCICMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.VBCICMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VBCICMS' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.VBCICMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RedBC() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.RedBCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedBC' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.RedBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.ICMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICMS' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.ICMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValICMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.ValICMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValICMS' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.ValICMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModBCST() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.ModBCSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModBCST' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.ModBCSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RedBCST() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.RedBCSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedBCST' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.RedBCSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VBCST() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.VBCSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VBCST' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.VBCSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICMSST() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.ICMSSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICMSST' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.ICMSSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValICMSST() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.ValICMSSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValICMSST' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.ValICMSSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MVaST() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.MVaSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MVaST' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.MVaSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalcCred() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.CalcCredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcCred' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.CalcCredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodEnq() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.CodEnqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEnq' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.CodEnqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.CSTIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTIPI' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.CSTIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VBCIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.VBCIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VBCIPI' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.VBCIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PerIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.PerIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerIPI' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.PerIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.ValIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValIPI' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.ValIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.CSTPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTPIS' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.CSTPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VBCPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.VBCPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VBCPIS' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.VBCPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PerPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.PerPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerPIS' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.PerPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.ValPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValPIS' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.ValPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTCOFINS() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.CSTCOFINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTCOFINS' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.CSTCOFINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VCBCOFINS() As String
            Get
                Try 
                    Return CType(Me(Me.tableItensNfe.VCBCOFINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VCBCOFINS' in table 'ItensNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItensNfe.VCBCOFINSColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
