<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBackUP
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPasta = New DevExpress.XtraEditors.TextEdit()
        Me.btnProcurar = New DevExpress.XtraEditors.SimpleButton()
        Me.lblArquivo = New DevExpress.XtraEditors.LabelControl()
        Me.btnBackup = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        Me.fbdPasta = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.txtPasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Pasta do backup"
        '
        'txtPasta
        '
        Me.txtPasta.Location = New System.Drawing.Point(16, 40)
        Me.txtPasta.Name = "txtPasta"
        Me.txtPasta.Size = New System.Drawing.Size(350, 20)
        Me.txtPasta.TabIndex = 1
        '
        'btnProcurar
        '
        Me.btnProcurar.Location = New System.Drawing.Point(372, 38)
        Me.btnProcurar.Name = "btnProcurar"
        Me.btnProcurar.Size = New System.Drawing.Size(32, 24)
        Me.btnProcurar.TabIndex = 2
        Me.btnProcurar.Text = "..."
        '
        'lblArquivo
        '
        Me.lblArquivo.Location = New System.Drawing.Point(16, 76)
        Me.lblArquivo.Name = "lblArquivo"
        Me.lblArquivo.TabIndex = 3
        Me.lblArquivo.Text = "Escolha a pasta onde o backup será gravado."
        '
        'btnBackup
        '
        Me.btnBackup.Location = New System.Drawing.Point(218, 156)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(90, 26)
        Me.btnBackup.TabIndex = 4
        Me.btnBackup.Text = "&Backup"
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(314, 156)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(90, 26)
        Me.btnFechar.TabIndex = 5
        Me.btnFechar.Text = "&Fechar"
        '
        'fbdPasta
        '
        Me.fbdPasta.Description = "Pasta onde o backup do banco de dados será gravado"
        '
        'frmBackUP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 200)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtPasta)
        Me.Controls.Add(Me.btnProcurar)
        Me.Controls.Add(Me.lblArquivo)
        Me.Controls.Add(Me.btnBackup)
        Me.Controls.Add(Me.btnFechar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmBackUP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backup do Banco de Dados"
        CType(Me.txtPasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPasta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnProcurar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblArquivo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBackup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fbdPasta As System.Windows.Forms.FolderBrowserDialog
End Class
