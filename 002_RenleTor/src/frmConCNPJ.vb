' Shell: members its callers use; the form's own issue makes it work.
Public Class frmConCNPJ

    Public dtData As Date
    Public strForm As String = ""
    Public strUF As String = ""
    Public strCNPJ As String = ""

End Class
