<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrdemNfe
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodEmitente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRazao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatusEmitente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUltima = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblUltima = New DevExpress.XtraEditors.LabelControl()
        Me.txtUltima = New DevExpress.XtraEditors.TextEdit()
        Me.lblProxima = New DevExpress.XtraEditors.LabelControl()
        Me.btnSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUltima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(8, 8)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(484, 170)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodEmitente, Me.colRazao, Me.colStatusEmitente, Me.colUltima})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colCodEmitente
        '
        Me.colCodEmitente.Caption = "Código"
        Me.colCodEmitente.FieldName = "CodEmitente"
        Me.colCodEmitente.Name = "colCodEmitente"
        Me.colCodEmitente.Visible = True
        Me.colCodEmitente.VisibleIndex = 0
        Me.colCodEmitente.Width = 50
        '
        'colRazao
        '
        Me.colRazao.Caption = "Emitente"
        Me.colRazao.FieldName = "Razao"
        Me.colRazao.Name = "colRazao"
        Me.colRazao.Visible = True
        Me.colRazao.VisibleIndex = 1
        Me.colRazao.Width = 200
        '
        'colStatusEmitente
        '
        Me.colStatusEmitente.Caption = "Ambiente"
        Me.colStatusEmitente.FieldName = "StatusEmitente"
        Me.colStatusEmitente.Name = "colStatusEmitente"
        Me.colStatusEmitente.Visible = True
        Me.colStatusEmitente.VisibleIndex = 2
        Me.colStatusEmitente.Width = 110
        '
        'colUltima
        '
        Me.colUltima.Caption = "Última NF-e"
        Me.colUltima.FieldName = "Ultima"
        Me.colUltima.Name = "colUltima"
        Me.colUltima.Visible = True
        Me.colUltima.VisibleIndex = 3
        Me.colUltima.Width = 80
        '
        'lblUltima
        '
        Me.lblUltima.Location = New System.Drawing.Point(8, 193)
        Me.lblUltima.Name = "lblUltima"
        Me.lblUltima.Size = New System.Drawing.Size(116, 13)
        Me.lblUltima.Text = "Última NF-e emitida:"
        '
        'txtUltima
        '
        Me.txtUltima.Location = New System.Drawing.Point(130, 190)
        Me.txtUltima.Name = "txtUltima"
        Me.txtUltima.Properties.MaxLength = 9
        Me.txtUltima.Size = New System.Drawing.Size(100, 20)
        Me.txtUltima.TabIndex = 7
        Me.txtUltima.Tag = "Última NF-e emitida"
        '
        'lblProxima
        '
        Me.lblProxima.Location = New System.Drawing.Point(240, 193)
        Me.lblProxima.Name = "lblProxima"
        Me.lblProxima.Size = New System.Drawing.Size(250, 13)
        Me.lblProxima.Text = ""
        '
        'btnSalvar
        '
        Me.btnSalvar.Location = New System.Drawing.Point(322, 222)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(80, 23)
        Me.btnSalvar.TabIndex = 9
        Me.btnSalvar.Text = "Salvar"
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(412, 222)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(80, 23)
        Me.btnFechar.TabIndex = 10
        Me.btnFechar.Text = "Fechar"
        '
        'frmOrdemNfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnFechar
        Me.ClientSize = New System.Drawing.Size(500, 254)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.lblProxima)
        Me.Controls.Add(Me.txtUltima)
        Me.Controls.Add(Me.lblUltima)
        Me.Controls.Add(Me.GridControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOrdemNfe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Corrigir Numeração da NF-e"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUltima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodEmitente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRazao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatusEmitente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUltima As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblUltima As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUltima As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblProxima As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
End Class
