' Stand-in for the Campos control library (an in-house set of field editors), written from the callers
' in this program: NanoCampo and WelterenCampo are text editors built on the DevExpress TextEdit
' stand-in, with its Properties (Mask, MaxLength, Appearance), Text, SelectionStart and events.
Namespace Campos

    ''' <summary>Text field used across the program's forms.</summary>
    Public Class NanoCampo
        Inherits DevExpress.XtraEditors.TextEdit
    End Class

    ''' <summary>Text field whose mask (Properties.Mask) the forms switch at run time.</summary>
    Public Class WelterenCampo
        Inherits DevExpress.XtraEditors.TextEdit
    End Class

End Namespace
