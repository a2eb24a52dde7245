Option Strict Off
Option Explicit On

Namespace dsJalteTorTableAdapters
    
    Partial Public Class TotalNfeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Insert( _
                    ByVal CodOrdem As Global.System.Nullable(Of Integer),  _
                    ByVal CodNF As String,  _
                    ByVal NumNF As String,  _
                    ByVal Chave As String,  _
                    ByVal IndPag As String,  _
                    ByVal DEmi As Global.System.Nullable(Of Date),  _
                    ByVal DEntSai As Global.System.Nullable(Of Date),  _
                    ByVal HEntSai As String,  _
                    ByVal DCont As String,  _
                    ByVal HCont As String,  _
                    ByVal JustCont As String,  _
                    ByVal CDV As String,  _
                    ByVal CodCli As Global.System.Nullable(Of Integer),  _
                    ByVal VBC As Global.System.Nullable(Of Decimal),  _
                    ByVal VICMS As Global.System.Nullable(Of Decimal),  _
                    ByVal VBCST As Global.System.Nullable(Of Decimal),  _
                    ByVal VST As Global.System.Nullable(Of Decimal),  _
                    ByVal VProd As Global.System.Nullable(Of Decimal),  _
                    ByVal VFrete As Global.System.Nullable(Of Decimal),  _
                    ByVal VSeg As Global.System.Nullable(Of Decimal),  _
                    ByVal VDesc As Global.System.Nullable(Of Decimal),  _
                    ByVal VII As Global.System.Nullable(Of Decimal),  _
                    ByVal VIPI As Global.System.Nullable(Of Decimal),  _
                    ByVal VPIS As Global.System.Nullable(Of Decimal),  _
                    ByVal VCOFINS As Global.System.Nullable(Of Decimal),  _
                    ByVal VOutro As Global.System.Nullable(Of Decimal),  _
                    ByVal VNF As Global.System.Nullable(Of Decimal),  _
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
                    ByVal CodForn As Global.System.Nullable(Of Integer),  _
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
                    ByVal CodConfig As Global.System.Nullable(Of Integer)) As Integer
            If (CodOrdem.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodOrdem.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CodNF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CodNF,String)
            End If
            If (NumNF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(NumNF,String)
            End If
            If (Chave Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Chave,String)
            End If
            If (IndPag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(IndPag,String)
            End If
            If (DEmi.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DEmi.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DEntSai.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DEntSai.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (HEntSai Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(HEntSai,String)
            End If
            If (DCont Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(DCont,String)
            End If
            If (HCont Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(HCont,String)
            End If
            If (JustCont Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(JustCont,String)
            End If
            If (CDV Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CDV,String)
            End If
            If (CodCli.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CodCli.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (VBC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(VBC.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (VICMS.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(VICMS.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (VBCST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(VBCST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (VST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(VST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (VProd.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(VProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (VFrete.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(VFrete.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (VSeg.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(VSeg.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (VDesc.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(VDesc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (VII.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(VII.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (VIPI.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(VIPI.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (VPIS.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(VPIS.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (VCOFINS.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(VCOFINS.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (VOutro.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(VOutro.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (VNF.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(VNF.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (NatOp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(NatOp,String)
            End If
            If (TipoNF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(TipoNF,String)
            End If
            If (TipoImp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(TipoImp,String)
            End If
            If (TipoEmi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(TipoEmi,String)
            End If
            If (TipoAmb Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(TipoAmb,String)
            End If
            If (FinNfe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(FinNfe,String)
            End If
            If (ProcEmi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ProcEmi,String)
            End If
            If (VerProc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(VerProc,String)
            End If
            If (ModFrete Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ModFrete,String)
            End If
            If (ObsFisco Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ObsFisco,String)
            End If
            If (ObsCont Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(ObsCont,String)
            End If
            If (CodForn.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(CodForn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Placa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Placa,String)
            End If
            If (UFVei Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(UFVei,String)
            End If
            If (RNTC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(RNTC,String)
            End If
            If (NomeTrans Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(NomeTrans,String)
            End If
            If (CNPJTrans Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(CNPJTrans,String)
            End If
            If (IETrans Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(IETrans,String)
            End If
            If (EndTrans Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(EndTrans,String)
            End If
            If (BairroTrans Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(BairroTrans,String)
            End If
            If (NumTrans Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(NumTrans,String)
            End If
            If (UFTrans Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(UFTrans,String)
            End If
            If (CidadeTrans Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(CidadeTrans,String)
            End If
            If (CodVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(CodVenda,String)
            End If
            If (Serie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Serie,String)
            End If
            If (NumFatura Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(NumFatura,String)
            End If
            If (ValOrigFatura Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ValOrigFatura,String)
            End If
            If (ValDescFatura Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ValDescFatura,String)
            End If
            If (ValLiqFatura Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ValLiqFatura,String)
            End If
            If (Desconto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Desconto,String)
            End If
            If (CodConfig.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(CodConfig.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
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
