<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaChave2
    Inherits frmConsultaChave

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
        Me.lblRetorno = New DevExpress.XtraEditors.LabelControl()
        Me.memRetorno = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.memRetorno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblRetorno
        '
        Me.lblRetorno.Location = New System.Drawing.Point(12, 290)
        Me.lblRetorno.Name = "lblRetorno"
        Me.lblRetorno.Size = New System.Drawing.Size(120, 13)
        Me.lblRetorno.TabIndex = 6
        Me.lblRetorno.Text = "Retorno completo (XML):"
        '
        'memRetorno
        '
        Me.memRetorno.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memRetorno.Location = New System.Drawing.Point(12, 308)
        Me.memRetorno.Name = "memRetorno"
        Me.memRetorno.Properties.ReadOnly = True
        Me.memRetorno.Size = New System.Drawing.Size(620, 200)
        Me.memRetorno.TabIndex = 7
        '
        'frmConsultaChave2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 520)
        Me.Controls.Add(Me.memRetorno)
        Me.Controls.Add(Me.lblRetorno)
        Me.Name = "frmConsultaChave2"
        Me.Text = "Consulta da NF-e pela chave de acesso (retorno completo)"
        CType(Me.memRetorno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblRetorno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memRetorno As DevExpress.XtraEditors.MemoEdit
End Class
