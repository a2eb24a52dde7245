<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaChave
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
        Me.lblChave = New DevExpress.XtraEditors.LabelControl()
        Me.txtChave = New DevExpress.XtraEditors.TextEdit()
        Me.lblAmbiente = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipoAmb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnConsultar = New DevExpress.XtraEditors.SimpleButton()
        Me.grpRetorno = New DevExpress.XtraEditors.GroupControl()
        Me.lblSituacao = New DevExpress.XtraEditors.LabelControl()
        Me.lblProtocolo = New DevExpress.XtraEditors.LabelControl()
        Me.lblDataAutorizacao = New DevExpress.XtraEditors.LabelControl()
        Me.lblEventos = New DevExpress.XtraEditors.LabelControl()
        Me.memEventos = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.txtChave.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoAmb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpRetorno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRetorno.SuspendLayout()
        CType(Me.memEventos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblChave
        '
        Me.lblChave.Location = New System.Drawing.Point(12, 15)
        Me.lblChave.Name = "lblChave"
        Me.lblChave.Size = New System.Drawing.Size(85, 13)
        Me.lblChave.TabIndex = 0
        Me.lblChave.Text = "Chave de acesso:"
        '
        'txtChave
        '
        Me.txtChave.Location = New System.Drawing.Point(110, 12)
        Me.txtChave.Name = "txtChave"
        Me.txtChave.Properties.MaxLength = 44
        Me.txtChave.Size = New System.Drawing.Size(320, 20)
        Me.txtChave.TabIndex = 1
        '
        'lblAmbiente
        '
        Me.lblAmbiente.Location = New System.Drawing.Point(12, 41)
        Me.lblAmbiente.Name = "lblAmbiente"
        Me.lblAmbiente.Size = New System.Drawing.Size(48, 13)
        Me.lblAmbiente.TabIndex = 2
        Me.lblAmbiente.Text = "Ambiente:"
        '
        'cboTipoAmb
        '
        Me.cboTipoAmb.Location = New System.Drawing.Point(110, 38)
        Me.cboTipoAmb.Name = "cboTipoAmb"
        Me.cboTipoAmb.Properties.Items.AddRange(New Object() {"1 - Produção", "2 - Homologação"})
        Me.cboTipoAmb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTipoAmb.Size = New System.Drawing.Size(160, 20)
        Me.cboTipoAmb.TabIndex = 3
        '
        'btnConsultar
        '
        Me.btnConsultar.Location = New System.Drawing.Point(440, 10)
        Me.btnConsultar.Name = "btnConsultar"
        Me.btnConsultar.Size = New System.Drawing.Size(90, 23)
        Me.btnConsultar.TabIndex = 4
        Me.btnConsultar.Text = "Consultar"
        '
        'grpRetorno
        '
        Me.grpRetorno.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpRetorno.Controls.Add(Me.memEventos)
        Me.grpRetorno.Controls.Add(Me.lblEventos)
        Me.grpRetorno.Controls.Add(Me.lblDataAutorizacao)
        Me.grpRetorno.Controls.Add(Me.lblProtocolo)
        Me.grpRetorno.Controls.Add(Me.lblSituacao)
        Me.grpRetorno.Location = New System.Drawing.Point(12, 70)
        Me.grpRetorno.Name = "grpRetorno"
        Me.grpRetorno.Size = New System.Drawing.Size(620, 210)
        Me.grpRetorno.TabIndex = 5
        Me.grpRetorno.Text = "Retorno da SEFAZ"
        '
        'lblSituacao
        '
        Me.lblSituacao.Location = New System.Drawing.Point(10, 30)
        Me.lblSituacao.Name = "lblSituacao"
        Me.lblSituacao.Size = New System.Drawing.Size(48, 13)
        Me.lblSituacao.TabIndex = 0
        Me.lblSituacao.Text = "Situação:"
        '
        'lblProtocolo
        '
        Me.lblProtocolo.Location = New System.Drawing.Point(10, 52)
        Me.lblProtocolo.Name = "lblProtocolo"
        Me.lblProtocolo.Size = New System.Drawing.Size(51, 13)
        Me.lblProtocolo.TabIndex = 1
        Me.lblProtocolo.Text = "Protocolo:"
        '
        'lblDataAutorizacao
        '
        Me.lblDataAutorizacao.Location = New System.Drawing.Point(10, 74)
        Me.lblDataAutorizacao.Name = "lblDataAutorizacao"
        Me.lblDataAutorizacao.Size = New System.Drawing.Size(88, 13)
        Me.lblDataAutorizacao.TabIndex = 2
        Me.lblDataAutorizacao.Text = "Data de recebimento:"
        '
        'lblEventos
        '
        Me.lblEventos.Location = New System.Drawing.Point(10, 96)
        Me.lblEventos.Name = "lblEventos"
        Me.lblEventos.Size = New System.Drawing.Size(42, 13)
        Me.lblEventos.TabIndex = 3
        Me.lblEventos.Text = "Eventos:"
        '
        'memEventos
        '
        Me.memEventos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memEventos.Location = New System.Drawing.Point(10, 114)
        Me.memEventos.Name = "memEventos"
        Me.memEventos.Properties.ReadOnly = True
        Me.memEventos.Size = New System.Drawing.Size(600, 86)
        Me.memEventos.TabIndex = 4
        '
        'frmConsultaChave
        '
        Me.AcceptButton = Me.btnConsultar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 292)
        Me.Controls.Add(Me.grpRetorno)
        Me.Controls.Add(Me.btnConsultar)
        Me.Controls.Add(Me.cboTipoAmb)
        Me.Controls.Add(Me.lblAmbiente)
        Me.Controls.Add(Me.txtChave)
        Me.Controls.Add(Me.lblChave)
        Me.Name = "frmConsultaChave"
        Me.Text = "Consulta da NF-e pela chave de acesso"
        CType(Me.txtChave.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoAmb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpRetorno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRetorno.ResumeLayout(False)
        Me.grpRetorno.PerformLayout()
        CType(Me.memEventos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblChave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtChave As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAmbiente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTipoAmb As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnConsultar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpRetorno As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSituacao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProtocolo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDataAutorizacao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEventos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memEventos As DevExpress.XtraEditors.MemoEdit
End Class
