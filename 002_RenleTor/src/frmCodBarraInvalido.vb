''' <summary>
''' Records the user's yes/no answer in frmEmisaoNfe's bolCodigoBarraRetorno before closing, and
''' sets bolCodigoBarraIncorreto when Yes is chosen with chkTodos checked.
''' </summary>
Public Class frmCodBarraInvalido

    Private Sub frmCodBarraInvalido_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub btnSim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSim.Click


        frmEmisaoNfe.bolCodigoBarraRetorno = True

        ' This only ever sets the flag to True, so leaving the box unchecked keeps whatever value
        ' bolCodigoBarraIncorreto already had.
        If chkTodos.Checked = True Then

            frmEmisaoNfe.bolCodigoBarraIncorreto = True

        End If


        Close()

    End Sub

    Private Sub btnNao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNao.Click
        frmEmisaoNfe.bolCodigoBarraRetorno = False

        Close()

    End Sub
End Class
