' Shell: members its callers use; the form's own issue makes it work.
Public Class frmUsuarios


End Class
