''' <summary>
''' ICMS and ICMS-ST of one NF-e item, by CST (regime normal) or CSOSN (Simples Nacional).
''' The caller sets the item total, the CST, the item's IPI value and the product's rates, calls
''' gerar and reads vBC, vICMS, vBCST and vICMSST (and the rates, which gerar zeroes where the
''' code does not use them).
''' Own base by modBC: 0 margin (MVA), 1 list price (pauta), 2 maximum price (both take
''' bcEstabelecida), 3 or empty the operation value. ST base by modBCST: 0 maximum/suggested price
''' and 5 list price take bcEstabelecidaST, 1 to 4 add the margin mvaST, 6 the operation value; the
''' ST base includes the IPI, the own base does not. Reductions apply only where the code has them.
''' ST value = ST base x pICMSST less the own ICMS of the operation, never below zero.
''' </summary>
Public Class ICMS

    Public CST As String = ""
    Public totalProd As Decimal
    Public IPI As Decimal
    Public bcEstabelecida As Decimal
    Public modBC As String = ""
    Public pRedBC As Decimal
    Public pICMS As Decimal
    Public mva As Decimal
    Public pICMSST As Decimal
    Public mvaST As Decimal
    Public bcEstabelecidaST As Decimal
    Public modBCST As String = ""
    Public pRedBCST As Decimal

    Public vBC As Decimal
    Public vICMS As Decimal
    Public vBCST As Decimal
    Public vICMSST As Decimal

    Public Sub gerar()
        vBC = 0D
        vICMS = 0D
        vBCST = 0D
        vICMSST = 0D

        Dim bolProprio As Boolean = False
        Dim bolReducao As Boolean = False
        Dim bolST As Boolean = False
        Select Case If(CST, "").Trim
            Case "00"
                bolProprio = True
            Case "10"
                bolProprio = True
                bolST = True
            Case "20", "51"
                bolProprio = True
                bolReducao = True
            Case "30", "201", "202", "203"
                bolST = True
            Case "70", "90"
                bolProprio = True
                bolReducao = True
                bolST = True
            Case "900"
                bolProprio = pICMS <> 0D
                bolReducao = True
                bolST = pICMSST <> 0D
        End Select

        If Not bolReducao Then pRedBC = 0D
        If Not bolST Then
            mvaST = 0D
            pICMSST = 0D
            pRedBCST = 0D
        End If

        ' ICMS of the operation itself, deducted from the ST value.
        Dim decProprio As Decimal = 0D
        If bolProprio Then
            vBC = BaseReduzida(BasePropria(), pRedBC)
            vICMS = Arredondar(vBC * pICMS / 100D)
            decProprio = vICMS
        Else
            Select Case If(CST, "").Trim
                Case "201", "202", "203"
                    ' Simples Nacional: the deduction is the ICMS the operation would bear at the
                    ' normal rate; the item itself shows no own ICMS.
                    decProprio = Arredondar(Arredondar(BasePropria()) * pICMS / 100D)
                Case Else
                    pICMS = 0D
            End Select
        End If

        If bolST Then
            vBCST = BaseReduzida(BaseST(), pRedBCST)
            vICMSST = Arredondar(vBCST * pICMSST / 100D) - decProprio
            If vICMSST < 0D Then vICMSST = 0D
        End If
    End Sub

    Private Function BasePropria() As Decimal
        Select Case If(modBC, "").Trim
            Case "0"
                Return totalProd * (1D + mva / 100D)
            Case "1", "2"
                If bcEstabelecida > 0D Then Return bcEstabelecida
        End Select
        Return totalProd
    End Function

    Private Function BaseST() As Decimal
        Select Case If(modBCST, "").Trim
            Case "0", "5"
                If bcEstabelecidaST > 0D Then Return bcEstabelecidaST
                Return totalProd + IPI
            Case "6"
                Return totalProd + IPI
        End Select
        Return (totalProd + IPI) * (1D + mvaST / 100D)
    End Function

    Private Shared Function BaseReduzida(ByVal parBase As Decimal, ByVal parReducao As Decimal) As Decimal
        Return Arredondar(parBase * (1D - parReducao / 100D))
    End Function

    Private Shared Function Arredondar(ByVal parValor As Decimal) As Decimal
        Return Math.Round(parValor, 2, MidpointRounding.AwayFromZero)
    End Function

End Class
