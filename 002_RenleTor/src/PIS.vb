''' <summary>
''' PIS of one NF-e item. CST 01 and 02 (PISAliq) and 49 to 99 (PISOutr) are charged at pPis on
''' the item total. CST 03 is charged per unit and 05 by substitution, neither of which the
''' callers give, and 04 and 06 to 09 are not taxed: all of these give zero.
''' </summary>
Public Class PIS

    Public CST As String = ""
    Public totalProd As Decimal
    Public pPis As Decimal
    Public vBC As Decimal
    Public vPis As Decimal

    Public Sub gerar()
        If PorAliquota(CST) Then
            vBC = Math.Round(totalProd, 2, MidpointRounding.AwayFromZero)
            vPis = Math.Round(vBC * pPis / 100D, 2, MidpointRounding.AwayFromZero)
        Else
            vBC = 0D
            pPis = 0D
            vPis = 0D
        End If
    End Sub

    ''' <summary>
    ''' The CST rule PIS and COFINS share (one code table in the NF-e layout).
    ''' </summary>
    Friend Shared Function PorAliquota(ByVal parCST As String) As Boolean
        Dim strCST As String = If(parCST, "").Trim
        If strCST = "01" Or strCST = "02" Then Return True
        ' 49 to 99: other operations, written in the Outr group with base, rate and value.
        If strCST.Length = 2 AndAlso IsNumeric(strCST) Then Return CInt(strCST) >= 49
        Return False
    End Function

End Class

