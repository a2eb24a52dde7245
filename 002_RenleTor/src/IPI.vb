''' <summary>
''' IPI of one NF-e item. The caller sets CST, totalProd and pIPI, calls gerar and reads vBC and
''' vIPI. Taxed codes (00, 49, 50, 99, the IPITrib group) take the item total as the base; every
''' other code (IPINT) and an empty code give no base, rate or value.
''' </summary>
Public Class IPI

    Public CST As String = ""
    Public totalProd As Decimal
    Public pIPI As Decimal
    Public vBC As Decimal
    Public vIPI As Decimal

    Public Sub gerar()
        Select Case If(CST, "").Trim
            Case "00", "49", "50", "99"
                vBC = Math.Round(totalProd, 2, MidpointRounding.AwayFromZero)
                vIPI = Math.Round(vBC * pIPI / 100D, 2, MidpointRounding.AwayFromZero)
            Case Else
                vBC = 0D
                pIPI = 0D
                vIPI = 0D
        End Select
    End Sub

End Class
