<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInutilizacao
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
        Me.lblEmitente = New DevExpress.XtraEditors.LabelControl()
        Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerie = New DevExpress.XtraEditors.TextEdit()
        Me.lblNumInicial = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumInicial = New DevExpress.XtraEditors.TextEdit()
        Me.lblNumFinal = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumFinal = New DevExpress.XtraEditors.TextEdit()
        Me.lblMotivo = New DevExpress.XtraEditors.LabelControl()
        Me.memMotivo = New DevExpress.XtraEditors.MemoEdit()
        Me.btnInutilizar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumInicial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memMotivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblEmitente
        '
        Me.lblEmitente.Location = New System.Drawing.Point(12, 15)
        Me.lblEmitente.Name = "lblEmitente"
        Me.lblEmitente.Size = New System.Drawing.Size(536, 13)
        Me.lblEmitente.TabIndex = 0
        Me.lblEmitente.Text = "Emitente"
        '
        'lblSerie
        '
        Me.lblSerie.Location = New System.Drawing.Point(12, 45)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(28, 13)
        Me.lblSerie.TabIndex = 1
        Me.lblSerie.Text = "Série:"
        '
        'txtSerie
        '
        Me.txtSerie.Location = New System.Drawing.Point(60, 42)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Properties.MaxLength = 3
        Me.txtSerie.Size = New System.Drawing.Size(50, 20)
        Me.txtSerie.TabIndex = 2
        '
        'lblNumInicial
        '
        Me.lblNumInicial.Location = New System.Drawing.Point(130, 45)
        Me.lblNumInicial.Name = "lblNumInicial"
        Me.lblNumInicial.Size = New System.Drawing.Size(75, 13)
        Me.lblNumInicial.TabIndex = 3
        Me.lblNumInicial.Text = "Número inicial:"
        '
        'txtNumInicial
        '
        Me.txtNumInicial.Location = New System.Drawing.Point(210, 42)
        Me.txtNumInicial.Name = "txtNumInicial"
        Me.txtNumInicial.Properties.MaxLength = 9
        Me.txtNumInicial.Size = New System.Drawing.Size(90, 20)
        Me.txtNumInicial.TabIndex = 4
        '
        'lblNumFinal
        '
        Me.lblNumFinal.Location = New System.Drawing.Point(320, 45)
        Me.lblNumFinal.Name = "lblNumFinal"
        Me.lblNumFinal.Size = New System.Drawing.Size(68, 13)
        Me.lblNumFinal.TabIndex = 5
        Me.lblNumFinal.Text = "Número final:"
        '
        'txtNumFinal
        '
        Me.txtNumFinal.Location = New System.Drawing.Point(395, 42)
        Me.txtNumFinal.Name = "txtNumFinal"
        Me.txtNumFinal.Properties.MaxLength = 9
        Me.txtNumFinal.Size = New System.Drawing.Size(90, 20)
        Me.txtNumFinal.TabIndex = 6
        '
        'lblMotivo
        '
        Me.lblMotivo.Location = New System.Drawing.Point(12, 76)
        Me.lblMotivo.Name = "lblMotivo"
        Me.lblMotivo.Size = New System.Drawing.Size(300, 13)
        Me.lblMotivo.TabIndex = 7
        Me.lblMotivo.Text = "Motivo da inutilização (de 15 a 255 caracteres):"
        '
        'memMotivo
        '
        Me.memMotivo.Location = New System.Drawing.Point(12, 95)
        Me.memMotivo.Name = "memMotivo"
        Me.memMotivo.Properties.MaxLength = 255
        Me.memMotivo.Size = New System.Drawing.Size(536, 150)
        Me.memMotivo.TabIndex = 8
        '
        'btnInutilizar
        '
        Me.btnInutilizar.Location = New System.Drawing.Point(332, 260)
        Me.btnInutilizar.Name = "btnInutilizar"
        Me.btnInutilizar.Size = New System.Drawing.Size(110, 28)
        Me.btnInutilizar.TabIndex = 9
        Me.btnInutilizar.Text = "Inutilizar"
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(448, 260)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(100, 28)
        Me.btnFechar.TabIndex = 10
        Me.btnFechar.Text = "Fechar"
        '
        'frmInutilizacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 300)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.btnInutilizar)
        Me.Controls.Add(Me.memMotivo)
        Me.Controls.Add(Me.lblMotivo)
        Me.Controls.Add(Me.txtNumFinal)
        Me.Controls.Add(Me.lblNumFinal)
        Me.Controls.Add(Me.txtNumInicial)
        Me.Controls.Add(Me.lblNumInicial)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.lblSerie)
        Me.Controls.Add(Me.lblEmitente)
        Me.Name = "frmInutilizacao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inutilização de Numeração"
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumInicial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memMotivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblEmitente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNumInicial As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNumInicial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNumFinal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNumFinal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMotivo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memMotivo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnInutilizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
End Class
