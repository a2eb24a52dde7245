<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCodBarraInvalido
    Inherits System.Windows.Forms.Form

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
        Me.btnSim = New System.Windows.Forms.Button
        Me.btnNao = New System.Windows.Forms.Button
        Me.chkTodos = New DevExpress.XtraEditors.CheckEdit
        Me.lblTexto = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.chkTodos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSim
        '
        Me.btnSim.Location = New System.Drawing.Point(254, 84)
        Me.btnSim.Name = "btnSim"
        Me.btnSim.Size = New System.Drawing.Size(100, 28)
        Me.btnSim.TabIndex = 0
        Me.btnSim.Text = "Sim"
        Me.btnSim.UseVisualStyleBackColor = True
        '
        'btnNao
        '
        Me.btnNao.Location = New System.Drawing.Point(370, 84)
        Me.btnNao.Name = "btnNao"
        Me.btnNao.Size = New System.Drawing.Size(100, 28)
        Me.btnNao.TabIndex = 1
        Me.btnNao.Text = "Não"
        Me.btnNao.UseVisualStyleBackColor = True
        '
        'chkTodos
        '
        Me.chkTodos.Location = New System.Drawing.Point(12, 89)
        Me.chkTodos.Name = "chkTodos"
        Me.chkTodos.Properties.Caption = "Fazer isso para todos os códigos inválidos"
        Me.chkTodos.Size = New System.Drawing.Size(222, 19)
        Me.chkTodos.TabIndex = 4
        '
        'lblTexto
        '
        Me.lblTexto.Appearance.BackColor = System.Drawing.Color.White
        Me.lblTexto.Appearance.Options.UseBackColor = True
        Me.lblTexto.Location = New System.Drawing.Point(78, 20)
        Me.lblTexto.Name = "lblTexto"
        Me.lblTexto.Size = New System.Drawing.Size(66, 13)
        Me.lblTexto.TabIndex = 5
        Me.lblTexto.Text = "LabelControl1"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = My.Resources.Resources._121
        Me.PictureBox2.Location = New System.Drawing.Point(17, 15)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(42, 38)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(482, 70)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'frmCodBarraInvalido
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(482, 126)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblTexto)
        Me.Controls.Add(Me.chkTodos)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnNao)
        Me.Controls.Add(Me.btnSim)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmCodBarraInvalido"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Código de Barras Inválido"
        CType(Me.chkTodos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSim As System.Windows.Forms.Button
    Friend WithEvents btnNao As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents chkTodos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblTexto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
