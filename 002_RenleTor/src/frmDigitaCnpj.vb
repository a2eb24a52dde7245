' Shell: members its callers use; the form's own issue makes it work.
Public Class frmDigitaCnpj

    Public bolOK As Boolean = False

End Class
