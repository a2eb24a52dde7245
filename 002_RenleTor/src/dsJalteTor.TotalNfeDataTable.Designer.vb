Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TotalNfeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BairroTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBairroTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UFTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CidadeTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCidadeTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumFaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumFatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValOrigFaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValOrigFatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValDescFaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValDescFatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValLiqFaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValLiqFatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesconto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TotalNfeRow
            Get
                Return CType(Me.Rows(index),TotalNfeRow)
            End Get
        End Property
        
        Public Event TotalNfeRowChanging As TotalNfeRowChangeEventHandler
        
        Public Event TotalNfeRowChanged As TotalNfeRowChangeEventHandler
        
        Public Event TotalNfeRowDeleting As TotalNfeRowChangeEventHandler
        
        Public Event TotalNfeRowDeleted As TotalNfeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTotalNfeRow(ByVal row As TotalNfeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTotalNfeRow( _
                    ByVal CodOrdem As Integer,  _
                    ByVal CodNF As String,  _
                    ByVal NumNF As String,  _
                    ByVal Chave As String,  _
                    ByVal IndPag As String,  _
                    ByVal DEmi As Date,  _
                    ByVal DEntSai As Date,  _
                    ByVal HEntSai As String,  _
                    ByVal DCont As String,  _
                    ByVal HCont As String,  _
                    ByVal JustCont As String,  _
                    ByVal CDV As String,  _
                    ByVal CodCli As Integer,  _
                    ByVal VBC As Decimal,  _
                    ByVal VICMS As Decimal,  _
                    ByVal VBCST As Decimal,  _
                    ByVal VST As Decimal,  _
                    ByVal VProd As Decimal,  _
                    ByVal VFrete As Decimal,  _
                    ByVal VSeg As Decimal,  _
                    ByVal VDesc As Decimal,  _
                    ByVal VII As Decimal,  _
                    ByVal VIPI As Decimal,  _
                    ByVal VPIS As Decimal,  _
                    ByVal VCOFINS As Decimal,  _
                    ByVal VOutro As Decimal,  _
                    ByVal VNF As Decimal,  _
                    ByVal NatOp As String,  _
                    ByVal TipoNF As String,  _
                    ByVal TipoImp As String,  _
                    ByVal TipoEmi As String,  _
                    ByVal TipoAmb As String,  _
                    ByVal FinNfe As String,  _
                    ByVal ProcEmi As String,  _
                    ByVal VerProc As String,  _
                    ByVal ModFrete As String,  _
                    ByVal ObsFisco As String,  _
                    ByVal ObsCont As String,  _
                    ByVal CodForn As Integer,  _
                    ByVal Placa As String,  _
                    ByVal UFVei As String,  _
                    ByVal RNTC As String,  _
                    ByVal NomeTrans As String,  _
                    ByVal CNPJTrans As String,  _
                    ByVal IETrans As String,  _
                    ByVal EndTrans As String,  _
                    ByVal BairroTrans As String,  _
                    ByVal NumTrans As String,  _
                    ByVal UFTrans As String,  _
                    ByVal CidadeTrans As String,  _
                    ByVal CodVenda As String,  _
                    ByVal Serie As String,  _
                    ByVal NumFatura As String,  _
                    ByVal ValOrigFatura As String,  _
                    ByVal ValDescFatura As String,  _
                    ByVal ValLiqFatura As String,  _
                    ByVal Desconto As String,  _
                    ByVal CodConfig As Integer) As TotalNfeRow
            Dim rowTotalNfeRow As TotalNfeRow = CType(Me.NewRow,TotalNfeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodOrdem, CodNF, NumNF, Chave, IndPag, DEmi, DEntSai, HEntSai, DCont, HCont, JustCont, CDV, CodCli, VBC, VICMS, VBCST, VST, VProd, VFrete, VSeg, VDesc, VII, VIPI, VPIS, VCOFINS, VOutro, VNF, NatOp, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, ObsFisco, ObsCont, CodForn, Placa, UFVei, RNTC, NomeTrans, CNPJTrans, IETrans, EndTrans, BairroTrans, NumTrans, UFTrans, CidadeTrans, CodVenda, Serie, NumFatura, ValOrigFatura, ValDescFatura, ValLiqFatura, Desconto, CodConfig}
            rowTotalNfeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTotalNfeRow)
            Return rowTotalNfeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As TotalNfeRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),TotalNfeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TotalNfeDataTable = CType(MyBase.Clone,TotalNfeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TotalNfeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodOrdem = MyBase.Columns("CodOrdem")
            Me.columnCodNF = MyBase.Columns("CodNF")
            Me.columnNumNF = MyBase.Columns("NumNF")
            Me.columnChave = MyBase.Columns("Chave")
            Me.columnIndPag = MyBase.Columns("IndPag")
            Me.columnDEmi = MyBase.Columns("DEmi")
            Me.columnDEntSai = MyBase.Columns("DEntSai")
            Me.columnHEntSai = MyBase.Columns("HEntSai")
            Me.columnDCont = MyBase.Columns("DCont")
            Me.columnHCont = MyBase.Columns("HCont")
            Me.columnJustCont = MyBase.Columns("JustCont")
            Me.columnCDV = MyBase.Columns("CDV")
            Me.columnCodCli = MyBase.Columns("CodCli")
            Me.columnVBC = MyBase.Columns("VBC")
            Me.columnVICMS = MyBase.Columns("VICMS")
            Me.columnVBCST = MyBase.Columns("VBCST")
            Me.columnVST = MyBase.Columns("VST")
            Me.columnVProd = MyBase.Columns("VProd")
            Me.columnVFrete = MyBase.Columns("VFrete")
            Me.columnVSeg = MyBase.Columns("VSeg")
            Me.columnVDesc = MyBase.Columns("VDesc")
            Me.columnVII = MyBase.Columns("VII")
            Me.columnVIPI = MyBase.Columns("VIPI")
            Me.columnVPIS = MyBase.Columns("VPIS")
            Me.columnVCOFINS = MyBase.Columns("VCOFINS")
            Me.columnVOutro = MyBase.Columns("VOutro")
            Me.columnVNF = MyBase.Columns("VNF")
            Me.columnNatOp = MyBase.Columns("NatOp")
            Me.columnTipoNF = MyBase.Columns("TipoNF")
            Me.columnTipoImp = MyBase.Columns("TipoImp")
            Me.columnTipoEmi = MyBase.Columns("TipoEmi")
            Me.columnTipoAmb = MyBase.Columns("TipoAmb")
            Me.columnFinNfe = MyBase.Columns("FinNfe")
            Me.columnProcEmi = MyBase.Columns("ProcEmi")
            Me.columnVerProc = MyBase.Columns("VerProc")
            Me.columnModFrete = MyBase.Columns("ModFrete")
            Me.columnObsFisco = MyBase.Columns("ObsFisco")
            Me.columnObsCont = MyBase.Columns("ObsCont")
            Me.columnCodForn = MyBase.Columns("CodForn")
            Me.columnPlaca = MyBase.Columns("Placa")
            Me.columnUFVei = MyBase.Columns("UFVei")
            Me.columnRNTC = MyBase.Columns("RNTC")
            Me.columnNomeTrans = MyBase.Columns("NomeTrans")
            Me.columnCNPJTrans = MyBase.Columns("CNPJTrans")
            Me.columnIETrans = MyBase.Columns("IETrans")
            Me.columnEndTrans = MyBase.Columns("EndTrans")
            Me.columnBairroTrans = MyBase.Columns("BairroTrans")
            Me.columnNumTrans = MyBase.Columns("NumTrans")
            Me.columnUFTrans = MyBase.Columns("UFTrans")
            Me.columnCidadeTrans = MyBase.Columns("CidadeTrans")
            Me.columnCodVenda = MyBase.Columns("CodVenda")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumFatura = MyBase.Columns("NumFatura")
            Me.columnValOrigFatura = MyBase.Columns("ValOrigFatura")
            Me.columnValDescFatura = MyBase.Columns("ValDescFatura")
            Me.columnValLiqFatura = MyBase.Columns("ValLiqFatura")
            Me.columnDesconto = MyBase.Columns("Desconto")
            Me.columnCodConfig = MyBase.Columns("CodConfig")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodOrdem = New Global.System.Data.DataColumn("CodOrdem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOrdem)
            Me.columnCodNF = New Global.System.Data.DataColumn("CodNF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodNF)
            Me.columnNumNF = New Global.System.Data.DataColumn("NumNF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumNF)
            Me.columnChave = New Global.System.Data.DataColumn("Chave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChave)
            Me.columnIndPag = New Global.System.Data.DataColumn("IndPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndPag)
            Me.columnDEmi = New Global.System.Data.DataColumn("DEmi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEmi)
            Me.columnDEntSai = New Global.System.Data.DataColumn("DEntSai", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEntSai)
            Me.columnHEntSai = New Global.System.Data.DataColumn("HEntSai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEntSai)
            Me.columnDCont = New Global.System.Data.DataColumn("DCont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCont)
            Me.columnHCont = New Global.System.Data.DataColumn("HCont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHCont)
            Me.columnJustCont = New Global.System.Data.DataColumn("JustCont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJustCont)
            Me.columnCDV = New Global.System.Data.DataColumn("CDV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDV)
            Me.columnCodCli = New Global.System.Data.DataColumn("CodCli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCli)
            Me.columnVBC = New Global.System.Data.DataColumn("VBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBC)
            Me.columnVICMS = New Global.System.Data.DataColumn("VICMS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVICMS)
            Me.columnVBCST = New Global.System.Data.DataColumn("VBCST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCST)
            Me.columnVST = New Global.System.Data.DataColumn("VST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVST)
            Me.columnVProd = New Global.System.Data.DataColumn("VProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVProd)
            Me.columnVFrete = New Global.System.Data.DataColumn("VFrete", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVFrete)
            Me.columnVSeg = New Global.System.Data.DataColumn("VSeg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVSeg)
            Me.columnVDesc = New Global.System.Data.DataColumn("VDesc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDesc)
            Me.columnVII = New Global.System.Data.DataColumn("VII", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVII)
            Me.columnVIPI = New Global.System.Data.DataColumn("VIPI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIPI)
            Me.columnVPIS = New Global.System.Data.DataColumn("VPIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPIS)
            Me.columnVCOFINS = New Global.System.Data.DataColumn("VCOFINS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCOFINS)
            Me.columnVOutro = New Global.System.Data.DataColumn("VOutro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOutro)
            Me.columnVNF = New Global.System.Data.DataColumn("VNF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVNF)
            Me.columnNatOp = New Global.System.Data.DataColumn("NatOp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatOp)
            Me.columnTipoNF = New Global.System.Data.DataColumn("TipoNF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoNF)
            Me.columnTipoImp = New Global.System.Data.DataColumn("TipoImp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoImp)
            Me.columnTipoEmi = New Global.System.Data.DataColumn("TipoEmi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEmi)
            Me.columnTipoAmb = New Global.System.Data.DataColumn("TipoAmb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAmb)
            Me.columnFinNfe = New Global.System.Data.DataColumn("FinNfe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinNfe)
            Me.columnProcEmi = New Global.System.Data.DataColumn("ProcEmi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcEmi)
            Me.columnVerProc = New Global.System.Data.DataColumn("VerProc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerProc)
            Me.columnModFrete = New Global.System.Data.DataColumn("ModFrete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModFrete)
            Me.columnObsFisco = New Global.System.Data.DataColumn("ObsFisco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsFisco)
            Me.columnObsCont = New Global.System.Data.DataColumn("ObsCont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsCont)
            Me.columnCodForn = New Global.System.Data.DataColumn("CodForn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodForn)
            Me.columnPlaca = New Global.System.Data.DataColumn("Placa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaca)
            Me.columnUFVei = New Global.System.Data.DataColumn("UFVei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFVei)
            Me.columnRNTC = New Global.System.Data.DataColumn("RNTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRNTC)
            Me.columnNomeTrans = New Global.System.Data.DataColumn("NomeTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeTrans)
            Me.columnCNPJTrans = New Global.System.Data.DataColumn("CNPJTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNPJTrans)
            Me.columnIETrans = New Global.System.Data.DataColumn("IETrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIETrans)
            Me.columnEndTrans = New Global.System.Data.DataColumn("EndTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndTrans)
            Me.columnBairroTrans = New Global.System.Data.DataColumn("BairroTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairroTrans)
            Me.columnNumTrans = New Global.System.Data.DataColumn("NumTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTrans)
            Me.columnUFTrans = New Global.System.Data.DataColumn("UFTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFTrans)
            Me.columnCidadeTrans = New Global.System.Data.DataColumn("CidadeTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidadeTrans)
            Me.columnCodVenda = New Global.System.Data.DataColumn("CodVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodVenda)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumFatura = New Global.System.Data.DataColumn("NumFatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumFatura)
            Me.columnValOrigFatura = New Global.System.Data.DataColumn("ValOrigFatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValOrigFatura)
            Me.columnValDescFatura = New Global.System.Data.DataColumn("ValDescFatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValDescFatura)
            Me.columnValLiqFatura = New Global.System.Data.DataColumn("ValLiqFatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValLiqFatura)
            Me.columnDesconto = New Global.System.Data.DataColumn("Desconto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesconto)
            Me.columnCodConfig = New Global.System.Data.DataColumn("CodConfig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodConfig)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            Me.columnCodNF.MaxLength = 10
            Me.columnNumNF.MaxLength = 10
            Me.columnChave.MaxLength = 44
            Me.columnIndPag.MaxLength = 10
            Me.columnHEntSai.MaxLength = 8
            Me.columnDCont.MaxLength = 15
            Me.columnHCont.MaxLength = 10
            Me.columnJustCont.MaxLength = 2147483647
            Me.columnCDV.MaxLength = 2
            Me.columnNatOp.MaxLength = 30
            Me.columnTipoNF.MaxLength = 1
            Me.columnTipoImp.MaxLength = 1
            Me.columnTipoEmi.MaxLength = 1
            Me.columnTipoAmb.MaxLength = 1
            Me.columnFinNfe.MaxLength = 1
            Me.columnProcEmi.MaxLength = 1
            Me.columnVerProc.MaxLength = 20
            Me.columnModFrete.MaxLength = 1
            Me.columnObsFisco.MaxLength = 2147483647
            Me.columnObsCont.MaxLength = 2147483647
            Me.columnPlaca.MaxLength = 7
            Me.columnUFVei.MaxLength = 2
            Me.columnRNTC.MaxLength = 20
            Me.columnNomeTrans.MaxLength = 150
            Me.columnCNPJTrans.MaxLength = 18
            Me.columnIETrans.MaxLength = 20
            Me.columnEndTrans.MaxLength = 150
            Me.columnBairroTrans.MaxLength = 80
            Me.columnNumTrans.MaxLength = 10
            Me.columnUFTrans.MaxLength = 2
            Me.columnCidadeTrans.MaxLength = 50
            Me.columnCodVenda.MaxLength = 20
            Me.columnSerie.MaxLength = 3
            Me.columnNumFatura.MaxLength = 60
            Me.columnValOrigFatura.MaxLength = 18
            Me.columnValDescFatura.MaxLength = 18
            Me.columnValLiqFatura.MaxLength = 18
            Me.columnDesconto.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTotalNfeRow() As TotalNfeRow
            Return CType(Me.NewRow,TotalNfeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TotalNfeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TotalNfeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TotalNfeRowChangedEvent) Is Nothing) Then
                RaiseEvent TotalNfeRowChanged(Me, New TotalNfeRowChangeEvent(CType(e.Row,TotalNfeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TotalNfeRowChangingEvent) Is Nothing) Then
                RaiseEvent TotalNfeRowChanging(Me, New TotalNfeRowChangeEvent(CType(e.Row,TotalNfeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TotalNfeRowDeletedEvent) Is Nothing) Then
                RaiseEvent TotalNfeRowDeleted(Me, New TotalNfeRowChangeEvent(CType(e.Row,TotalNfeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TotalNfeRowDeletingEvent) Is Nothing) Then
                RaiseEvent TotalNfeRowDeleting(Me, New TotalNfeRowChangeEvent(CType(e.Row,TotalNfeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTotalNfeRow(ByVal row As TotalNfeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsJalteTor = New dsJalteTor()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TotalNfeDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
End Class
