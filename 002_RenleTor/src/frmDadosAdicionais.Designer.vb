<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDadosAdicionais
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.memObsCont = New DevExpress.XtraEditors.MemoEdit()
        Me.btnSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.memObsCont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Text = "Informações complementares de interesse do contribuinte"
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.TabIndex = 1
        '
        'memObsCont
        '
        Me.memObsCont.Location = New System.Drawing.Point(12, 32)
        Me.memObsCont.Size = New System.Drawing.Size(496, 224)
        Me.memObsCont.Name = "memObsCont"
        Me.memObsCont.TabIndex = 2
        '
        'btnSalvar
        '
        Me.btnSalvar.Location = New System.Drawing.Point(322, 264)
        Me.btnSalvar.Size = New System.Drawing.Size(90, 26)
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.TabIndex = 3
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(418, 264)
        Me.btnCancelar.Size = New System.Drawing.Size(90, 26)
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.TabIndex = 4
        '
        'frmDadosAdicionais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 300)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.memObsCont)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.btnCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDadosAdicionais"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dados Adicionais"
        CType(Me.memObsCont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memObsCont As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
End Class
