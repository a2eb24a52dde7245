' Shell: members its callers use; the form's own issue makes it work.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConCNPJ
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.wb1 = New System.Windows.Forms.WebBrowser()
        Me.wb2 = New System.Windows.Forms.WebBrowser()
        Me.txtLetras = New System.Windows.Forms.TextBox()
        Me.btnAlterar = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'wb1
        '
        Me.wb1.Name = "wb1"
        '
        'wb2
        '
        Me.wb2.Name = "wb2"
        '
        'txtLetras
        '
        Me.txtLetras.Name = "txtLetras"
        '
        'btnAlterar
        '
        Me.btnAlterar.Name = "btnAlterar"
        Me.btnAlterar.Text = "Alterar"
        '
        'btnOk
        '
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Text = "OK"
        '
        'frmConCNPJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 160)
        Me.Controls.Add(Me.wb1)
        Me.Controls.Add(Me.wb2)
        Me.Controls.Add(Me.txtLetras)
        Me.Controls.Add(Me.btnAlterar)
        Me.Controls.Add(Me.btnOk)
        Me.Name = "frmConCNPJ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta de Cadastro"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wb1 As System.Windows.Forms.WebBrowser
    Friend WithEvents wb2 As System.Windows.Forms.WebBrowser
    Friend WithEvents txtLetras As System.Windows.Forms.TextBox
    Friend WithEvents btnAlterar As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
