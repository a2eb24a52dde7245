<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGerarArquivo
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
        Me.colCodOrdem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumNF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDEmi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNomeDest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVNF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnGerar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(8, 8)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(604, 260)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodOrdem, Me.colNumNF, Me.colDEmi, Me.colNomeDest, Me.colVNF, Me.colStatus, Me.colChave})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colCodOrdem
        '
        Me.colCodOrdem.Caption = "Ordem"
        Me.colCodOrdem.FieldName = "CodOrdem"
        Me.colCodOrdem.Name = "colCodOrdem"
        Me.colCodOrdem.Visible = True
        Me.colCodOrdem.VisibleIndex = 0
        Me.colCodOrdem.Width = 50
        '
        'colNumNF
        '
        Me.colNumNF.Caption = "Número"
        Me.colNumNF.FieldName = "NumNF"
        Me.colNumNF.Name = "colNumNF"
        Me.colNumNF.Visible = True
        Me.colNumNF.VisibleIndex = 1
        Me.colNumNF.Width = 80
        '
        'colDEmi
        '
        Me.colDEmi.Caption = "Emissão"
        Me.colDEmi.FieldName = "DEmi"
        Me.colDEmi.Name = "colDEmi"
        Me.colDEmi.Visible = True
        Me.colDEmi.VisibleIndex = 2
        Me.colDEmi.Width = 80
        '
        'colNomeDest
        '
        Me.colNomeDest.Caption = "Destinatário"
        Me.colNomeDest.FieldName = "NomeDest"
        Me.colNomeDest.Name = "colNomeDest"
        Me.colNomeDest.Visible = True
        Me.colNomeDest.VisibleIndex = 3
        Me.colNomeDest.Width = 180
        '
        'colVNF
        '
        Me.colVNF.Caption = "Valor"
        Me.colVNF.FieldName = "VNF"
        Me.colVNF.Name = "colVNF"
        Me.colVNF.Visible = True
        Me.colVNF.VisibleIndex = 4
        Me.colVNF.Width = 70
        '
        'colStatus
        '
        Me.colStatus.Caption = "Situação"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 5
        Me.colStatus.Width = 80
        '
        'colChave
        '
        Me.colChave.Caption = "Chave"
        Me.colChave.FieldName = "Chave"
        Me.colChave.Name = "colChave"
        Me.colChave.Visible = True
        Me.colChave.VisibleIndex = 6
        Me.colChave.Width = 280
        '
        'btnGerar
        '
        Me.btnGerar.Location = New System.Drawing.Point(442, 276)
        Me.btnGerar.Name = "btnGerar"
        Me.btnGerar.Size = New System.Drawing.Size(80, 23)
        Me.btnGerar.TabIndex = 9
        Me.btnGerar.Text = "Gerar XML"
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(532, 276)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(80, 23)
        Me.btnFechar.TabIndex = 10
        Me.btnFechar.Text = "Fechar"
        '
        'frmGerarArquivo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnFechar
        Me.ClientSize = New System.Drawing.Size(620, 307)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.btnGerar)
        Me.Controls.Add(Me.GridControl1)
        Me.Name = "frmGerarArquivo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gerar Arquivo XML da NF-e"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodOrdem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumNF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDEmi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNomeDest As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVNF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChave As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGerar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
End Class
