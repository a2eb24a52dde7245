<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConBol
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
        Me.colVencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorParcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblSituacao = New DevExpress.XtraEditors.LabelControl()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVencimento, Me.colValorParcela})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colVencimento
        '
        Me.colVencimento.Caption = "Vencimento"
        Me.colVencimento.DisplayFormat.FormatString = "d"
        Me.colVencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colVencimento.FieldName = "Vencimento"
        Me.colVencimento.Name = "colVencimento"
        Me.colVencimento.SummaryItem.DisplayFormat = "Boletos: {0}"
        Me.colVencimento.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.colVencimento.Visible = True
        Me.colVencimento.VisibleIndex = 0
        Me.colVencimento.Width = 150
        '
        'colValorParcela
        '
        Me.colValorParcela.Caption = "Valor (R$)"
        Me.colValorParcela.DisplayFormat.FormatString = "n2"
        Me.colValorParcela.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colValorParcela.FieldName = "ValorParcela"
        Me.colValorParcela.Name = "colValorParcela"
        Me.colValorParcela.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colValorParcela.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colValorParcela.Visible = True
        Me.colValorParcela.VisibleIndex = 1
        Me.colValorParcela.Width = 150
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblSituacao)
        Me.PanelControl1.Controls.Add(Me.btnFechar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(700, 44)
        Me.PanelControl1.TabIndex = 1
        '
        'lblSituacao
        '
        Me.lblSituacao.Location = New System.Drawing.Point(12, 15)
        Me.lblSituacao.Name = "lblSituacao"
        Me.lblSituacao.TabIndex = 0
        Me.lblSituacao.Text = "Boletos vencidos há mais de três dias e ainda não pagos."
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.Location = New System.Drawing.Point(598, 9)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(90, 26)
        Me.btnFechar.TabIndex = 1
        Me.btnFechar.Text = "&Fechar"
        '
        'frmConBol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 420)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frmConBol"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Boletos em Aberto"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValorParcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblSituacao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
End Class
