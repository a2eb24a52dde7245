<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErro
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtMsg = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnEnviar = New System.Windows.Forms.Button()
        Me.btnDetails = New System.Windows.Forms.Button()
        Me.grpTetalhe = New System.Windows.Forms.GroupBox()
        Me.txtDetalhes = New System.Windows.Forms.TextBox()
        Me.grpTetalhe.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMsg
        '
        Me.txtMsg.Location = New System.Drawing.Point(12, 12)
        Me.txtMsg.Multiline = True
        Me.txtMsg.Name = "txtMsg"
        Me.txtMsg.ReadOnly = True
        Me.txtMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMsg.Size = New System.Drawing.Size(460, 100)
        Me.txtMsg.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(397, 122)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnEnviar
        '
        Me.btnEnviar.Location = New System.Drawing.Point(276, 122)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(115, 25)
        Me.btnEnviar.TabIndex = 2
        Me.btnEnviar.Text = "Enviar ao suporte"
        Me.btnEnviar.UseVisualStyleBackColor = True
        '
        'btnDetails
        '
        Me.btnDetails.Location = New System.Drawing.Point(12, 122)
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(85, 25)
        Me.btnDetails.TabIndex = 3
        Me.btnDetails.Text = "Detalhes >>"
        Me.btnDetails.UseVisualStyleBackColor = True
        '
        'grpTetalhe
        '
        Me.grpTetalhe.Controls.Add(Me.txtDetalhes)
        Me.grpTetalhe.Location = New System.Drawing.Point(12, 156)
        Me.grpTetalhe.Name = "grpTetalhe"
        Me.grpTetalhe.Size = New System.Drawing.Size(460, 150)
        Me.grpTetalhe.TabIndex = 4
        Me.grpTetalhe.TabStop = False
        Me.grpTetalhe.Text = "Comando SQL"
        '
        'txtDetalhes
        '
        Me.txtDetalhes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDetalhes.Multiline = True
        Me.txtDetalhes.Name = "txtDetalhes"
        Me.txtDetalhes.ReadOnly = True
        Me.txtDetalhes.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDetalhes.TabIndex = 0
        '
        'frmErro
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 316)
        Me.Controls.Add(Me.grpTetalhe)
        Me.Controls.Add(Me.btnDetails)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmErro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Erro no Banco de Dados"
        Me.grpTetalhe.ResumeLayout(False)
        Me.grpTetalhe.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMsg As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnEnviar As System.Windows.Forms.Button
    Friend WithEvents btnDetails As System.Windows.Forms.Button
    Friend WithEvents grpTetalhe As System.Windows.Forms.GroupBox
    Friend WithEvents txtDetalhes As System.Windows.Forms.TextBox
End Class
