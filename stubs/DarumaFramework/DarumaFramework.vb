' Stand-in for DarumaFramework, the driver binding of the Daruma fiscal/non-fiscal printer.
' No printer is attached to this machine, so the stand-in answers as a printer that is not there:
' the product can be chosen, and the status query reports the printer as switched off (0).

''' <summary>Binding of the printer driver functions the program calls.</summary>
Public Class DarumaFramework

    Private Shared strProduto As String = ""

    ''' <summary>Chooses the printer model the next calls talk to. 1 = accepted, -6 = unknown model.</summary>
    Public Shared Function eDefinirProduto_Daruma(ByVal Produto As String) As Int16
        If Produto Is Nothing OrElse Produto.Trim = "" Then Return -6
        strProduto = Produto.Trim.ToUpper
        Return 1
    End Function

    ''' <summary>Status of the DUAL printer: 1 = on, 0 = off or absent. No device here, so 0;
    ''' -6 when no product was chosen first.</summary>
    Public Shared Function rStatusImpressora_DUAL_DarumaFramework() As Int16
        If strProduto <> "DUAL" Then Return -6
        Return 0
    End Function

End Class
