' Shell: members its callers use; the form's own issue makes it work.
Public Class frmConfigNfe

    Public bolMensalista As Boolean = False

End Class
