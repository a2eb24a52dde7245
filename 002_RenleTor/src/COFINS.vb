''' <summary>
''' COFINS of one NF-e item, with the same CST rule as PIS: 01, 02 and 49 to 99 are charged at
''' pCofins on the item total, every other code gives zero.
''' </summary>
Public Class COFINS

    Public CST As String = ""
    Public totalProd As Decimal
    Public pCofins As Decimal
    Public vBC As Decimal
    Public vCofins As Decimal

    Public Sub gerar()
        If PIS.PorAliquota(CST) Then
            vBC = Math.Round(totalProd, 2, MidpointRounding.AwayFromZero)
            vCofins = Math.Round(vBC * pCofins / 100D, 2, MidpointRounding.AwayFromZero)
        Else
            vBC = 0D
            pCofins = 0D
            vCofins = 0D
        End If
    End Sub

End Class
