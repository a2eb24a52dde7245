<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcesNfe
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
        Me.components = New System.ComponentModel.Container()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.pbcProgresso = New DevExpress.XtraEditors.ProgressBarControl()
        Me.memLog = New DevExpress.XtraEditors.MemoEdit()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        Me.tmrIniciar = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pbcProgresso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memLog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(12, 12)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(130, 13)
        Me.lblStatus.TabIndex = 0
        Me.lblStatus.Text = "Processando a NF-e..."
        '
        'pbcProgresso
        '
        Me.pbcProgresso.Location = New System.Drawing.Point(12, 34)
        Me.pbcProgresso.Name = "pbcProgresso"
        Me.pbcProgresso.Size = New System.Drawing.Size(456, 18)
        Me.pbcProgresso.TabIndex = 1
        '
        'memLog
        '
        Me.memLog.Location = New System.Drawing.Point(12, 62)
        Me.memLog.Name = "memLog"
        Me.memLog.Properties.ReadOnly = True
        Me.memLog.Size = New System.Drawing.Size(456, 170)
        Me.memLog.TabIndex = 2
        '
        'btnFechar
        '
        Me.btnFechar.Enabled = False
        Me.btnFechar.Location = New System.Drawing.Point(378, 240)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(90, 23)
        Me.btnFechar.TabIndex = 3
        Me.btnFechar.Text = "Fechar"
        '
        'tmrIniciar
        '
        Me.tmrIniciar.Interval = 200
        '
        'frmProcesNfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 275)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.memLog)
        Me.Controls.Add(Me.pbcProgresso)
        Me.Controls.Add(Me.lblStatus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProcesNfe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transmissão da NF-e"
        CType(Me.pbcProgresso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memLog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pbcProgresso As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents memLog As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tmrIniciar As System.Windows.Forms.Timer
End Class
