' Shell: members its callers use; the form's own issue makes it work.
Public Class frmCancelarNFe

    Public strCaminhoDaNfe As String = ""
    Public strChave As String = ""
    Public strCodOrdem As String = ""
    Public strNumNF As String = ""
    Public strUF As String = ""

End Class
