''' <summary>
''' Interstate ICMS rates and the sharing of the rate difference (DIFAL) between the destination
''' and the origin state, for sales to final consumers who do not pay ICMS in another state.
''' </summary>
Public Class clsICMSUFInter

    ' South and Southeast except Espírito Santo.
    Private Shared ReadOnly UFSulSudeste As String() = {"MG", "PR", "RJ", "RS", "SC", "SP"}

    ''' <summary>
    ''' 7% from the South and Southeast (except ES) to the North, Northeast, Centre-West and ES;
    ''' 12% for every other pair of states; 0 inside one state.
    ''' </summary>
    Public Shared Function AliquotaInterestadual(ByVal parUFOrigem As String, ByVal parUFDestino As String) As Double
        Dim strOrigem As String = If(parUFOrigem, "").Trim.ToUpper
        Dim strDestino As String = If(parUFDestino, "").Trim.ToUpper
        If strOrigem = strDestino Then Return 0
        If Array.IndexOf(UFSulSudeste, strOrigem) >= 0 And Array.IndexOf(UFSulSudeste, strDestino) < 0 Then
            Return 7
        End If
        Return 12
    End Function

    ''' <summary>
    ''' Destination share of the difference for the current year: 2016 40%, 2017 60%, 2018 80%,
    ''' from 2019 100%.
    ''' </summary>
    Public Shared Function AliquotaPartilhaDestino() As Double
        Select Case Date.Today.Year
            Case Is <= 2016
                Return 40
            Case 2017
                Return 60
            Case 2018
                Return 80
            Case Else
                Return 100
        End Select
    End Function

    ''' <summary>
    ''' Origin share: what the destination does not take.
    ''' </summary>
    Public Shared Function AliquotaPartilhaOrigem() As Double
        Return 100 - AliquotaPartilhaDestino()
    End Function

End Class
