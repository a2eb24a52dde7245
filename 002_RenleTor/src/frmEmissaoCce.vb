' Shell: members its callers use; the form's own issue makes it work.
Public Class frmEmissaoCce

    Public strCaminhoDaNfe As String = ""
    Public strCodOrdem As String = ""

End Class
