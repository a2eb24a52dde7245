<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmissaoCce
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
        Me.lblSequencia = New DevExpress.XtraEditors.LabelControl()
        Me.lblCorrecao = New DevExpress.XtraEditors.LabelControl()
        Me.memCorrecao = New DevExpress.XtraEditors.MemoEdit()
        Me.btnEnviar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.memCorrecao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'lblSequencia
        '
        Me.lblSequencia.Location = New System.Drawing.Point(12, 36)
        Me.lblSequencia.Name = "lblSequencia"
        Me.lblSequencia.Size = New System.Drawing.Size(300, 13)
        Me.lblSequencia.TabIndex = 1
        Me.lblSequencia.Text = "Carta de correção nº"
        '
        'lblCorrecao
        '
        Me.lblCorrecao.Location = New System.Drawing.Point(12, 62)
        Me.lblCorrecao.Name = "lblCorrecao"
        Me.lblCorrecao.Size = New System.Drawing.Size(300, 13)
        Me.lblCorrecao.TabIndex = 2
        Me.lblCorrecao.Text = "Correção a considerar (de 15 a 1000 caracteres):"
        '
        'memCorrecao
        '
        Me.memCorrecao.Location = New System.Drawing.Point(12, 81)
        Me.memCorrecao.Name = "memCorrecao"
        Me.memCorrecao.Properties.MaxLength = 1000
        Me.memCorrecao.Size = New System.Drawing.Size(536, 220)
        Me.memCorrecao.TabIndex = 3
        '
        'btnEnviar
        '
        Me.btnEnviar.Location = New System.Drawing.Point(332, 318)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(110, 28)
        Me.btnEnviar.TabIndex = 4
        Me.btnEnviar.Text = "Enviar CC-e"
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(448, 318)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(100, 28)
        Me.btnFechar.TabIndex = 5
        Me.btnFechar.Text = "Fechar"
        '
        'frmEmissaoCce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 360)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.memCorrecao)
        Me.Controls.Add(Me.lblCorrecao)
        Me.Controls.Add(Me.lblSequencia)
        Me.Controls.Add(Me.lblNota)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEmissaoCce"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carta de Correção Eletrônica"
        CType(Me.memCorrecao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNota As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSequencia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCorrecao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memCorrecao As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
End Class
