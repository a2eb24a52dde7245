' Shell: members its callers use; the form's own issue makes it work.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigNfe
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
        Me.GroupControl1 = New System.Windows.Forms.GroupBox()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Location = New System.Drawing.Point(12, 300)
        Me.GroupControl1.Size = New System.Drawing.Size(575, 240)
        Me.GroupControl1.Text = "Assinatura"
        '
        'frmConfigNfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(615, 340)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "frmConfigNfe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuração do Emitente"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As System.Windows.Forms.GroupBox
End Class
