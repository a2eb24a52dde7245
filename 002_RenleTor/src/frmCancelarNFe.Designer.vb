<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCancelarNFe
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.lblNota = New DevExpress.XtraEditors.LabelControl()
        Me.lblJustificativa = New DevExpress.XtraEditors.LabelControl()
        Me.memJustificativa = New DevExpress.XtraEditors.MemoEdit()
        Me.btnCancelarNfe = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.memJustificativa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNota
        '
        Me.lblNota.Location = New System.Drawing.Point(12, 15)
        Me.lblNota.Name = "lblNota"
        Me.lblNota.Size = New System.Drawing.Size(536, 13)
        Me.lblNota.TabIndex = 0
        Me.lblNota.Text = "NF-e"
        '
        'lblJustificativa
        '
        Me.lblJustificativa.Location = New System.Drawing.Point(12, 45)
        Me.lblJustificativa.Name = "lblJustificativa"
        Me.lblJustificativa.Size = New System.Drawing.Size(300, 13)
        Me.lblJustificativa.TabIndex = 1
        Me.lblJustificativa.Text = "Justificativa do cancelamento (de 15 a 255 caracteres):"
        '
        'memJustificativa
        '
        Me.memJustificativa.Location = New System.Drawing.Point(12, 64)
        Me.memJustificativa.Name = "memJustificativa"
        Me.memJustificativa.Properties.MaxLength = 255
        Me.memJustificativa.Size = New System.Drawing.Size(536, 200)
        Me.memJustificativa.TabIndex = 2
        '
        'btnCancelarNfe
        '
        Me.btnCancelarNfe.Location = New System.Drawing.Point(332, 280)
        Me.btnCancelarNfe.Name = "btnCancelarNfe"
        Me.btnCancelarNfe.Size = New System.Drawing.Size(110, 28)
        Me.btnCancelarNfe.TabIndex = 3
        Me.btnCancelarNfe.Text = "Cancelar NF-e"
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(448, 280)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(100, 28)
        Me.btnFechar.TabIndex = 4
        Me.btnFechar.Text = "Fechar"
        '
        'frmCancelarNFe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 320)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.btnCancelarNfe)
        Me.Controls.Add(Me.memJustificativa)
        Me.Controls.Add(Me.lblJustificativa)
        Me.Controls.Add(Me.lblNota)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCancelarNFe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cancelamento de NF-e"
        CType(Me.memJustificativa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNota As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblJustificativa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memJustificativa As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnCancelarNfe As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
End Class
