Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ConfigECFRow
        Inherits Global.System.Data.DataRow
        
        Private tableConfigECF As ConfigECFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableConfigECF.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModeloNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.ModeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModeloNull()
            Me(Me.tableConfigECF.ModeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarcaNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.MarcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarcaNull()
            Me(Me.tableConfigECF.MarcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroSerieNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.NumeroSerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroSerieNull()
            Me(Me.tableConfigECF.NumeroSerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroECFNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.NumeroECFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroECFNull()
            Me(Me.tableConfigECF.NumeroECFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersaoSBNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.VersaoSBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersaoSBNull()
            Me(Me.tableConfigECF.VersaoSBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataSBNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.DataSBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataSBNull()
            Me(Me.tableConfigECF.DataSBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMFAdicionalNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.MFAdicionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMFAdicionalNull()
            Me(Me.tableConfigECF.MFAdicionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChavePublicaNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.ChavePublicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChavePublicaNull()
            Me(Me.tableConfigECF.ChavePublicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChavePrivadaNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.ChavePrivadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChavePrivadaNull()
            Me(Me.tableConfigECF.ChavePrivadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoEquipamentoNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.CodigoEquipamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoEquipamentoNull()
            Me(Me.tableConfigECF.CodigoEquipamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodConfigNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.CodConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodConfigNull()
            Me(Me.tableConfigECF.CodConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpressoraNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.ImpressoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpressoraNull()
            Me(Me.tableConfigECF.ImpressoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComputadorNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.ComputadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComputadorNull()
            Me(Me.tableConfigECF.ComputadorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ConfigNfeRow
        Inherits Global.System.Data.DataRow
        
        Private tableConfigNfe As ConfigNfeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfigNfe = CType(Me.Table,ConfigNfeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableConfigNfe.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableConfigNfe.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Razao() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.RazaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Razao' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.RazaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fantasia() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.FantasiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fantasia' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.FantasiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CNPJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.CNPJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNPJ' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.CNPJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IE() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.IEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IE' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.IEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Endereco() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.EnderecoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Endereco' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.EnderecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bairro() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.BairroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bairro' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.BairroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.NumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.NumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cidade() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.CidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cidade' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.CidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodMun() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.CodMunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodMun' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.CodMunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cep() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.CepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cep' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.CepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UF() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.UFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UF' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.UFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodUF() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.CodUFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodUF' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.CodUFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pais' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodPais() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.CodPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPais' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.CodPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRT() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.CRTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRT' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.CRTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefone() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.TelefoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefone' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.TelefoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NatOp() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.NatOpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NatOp' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.NatOpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Mod() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.ModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mod' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.ModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoNF() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.TipoNFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoNF' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.TipoNFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoImp() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.TipoImpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoImp' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.TipoImpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoEmi() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.TipoEmiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoEmi' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.TipoEmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoAmb() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.TipoAmbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoAmb' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.TipoAmbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FinNfe() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.FinNfeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinNfe' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.FinNfeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcEmi() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.ProcEmiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcEmi' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.ProcEmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerProc() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.VerProcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VerProc' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.VerProcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModFrete() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.ModFreteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModFrete' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.ModFreteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObsCont() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.ObsContColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObsCont' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.ObsContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersaoCce() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.VersaoCceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VersaoCce' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.VersaoCceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TZDCce() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.TZDCceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TZDCce' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.TZDCceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoEventoCce() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.TipoEventoCceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoEventoCce' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.TipoEventoCceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescEventoCce() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.DescEventoCceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescEventoCce' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.DescEventoCceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CondUsoCce() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.CondUsoCceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CondUsoCce' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.CondUsoCceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoAmbCce() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.TipoAmbCceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoAmbCce' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.TipoAmbCceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodConfig() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfigNfe.CodConfigColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodConfig' in table 'ConfigNfe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigNfe.CodConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRazaoNull() As Boolean
            Return Me.IsNull(Me.tableConfigNfe.RazaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRazaoNull()
            Me(Me.tableConfigNfe.RazaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFantasiaNull() As Boolean
            Return Me.IsNull(Me.tableConfigNfe.FantasiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFantasiaNull()
            Me(Me.tableConfigNfe.FantasiaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
