<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConNfe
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodOrdem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumNF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerie = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDEmi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNomeDest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVNF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSelecionar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(676, 344)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodOrdem, Me.colNumNF, Me.colSerie, Me.colDEmi, Me.colNomeDest, Me.colVNF, Me.colStatus, Me.colChave})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colCodOrdem
        '
        Me.colCodOrdem.Caption = "Código"
        Me.colCodOrdem.FieldName = "CodOrdem"
        Me.colCodOrdem.Name = "colCodOrdem"
        Me.colCodOrdem.Visible = True
        Me.colCodOrdem.VisibleIndex = 0
        Me.colCodOrdem.Width = 60
        '
        'colNumNF
        '
        Me.colNumNF.Caption = "Número"
        Me.colNumNF.FieldName = "NumNF"
        Me.colNumNF.Name = "colNumNF"
        Me.colNumNF.Visible = True
        Me.colNumNF.VisibleIndex = 1
        Me.colNumNF.Width = 70
        '
        'colSerie
        '
        Me.colSerie.Caption = "Série"
        Me.colSerie.FieldName = "Serie"
        Me.colSerie.Name = "colSerie"
        Me.colSerie.Visible = True
        Me.colSerie.VisibleIndex = 2
        Me.colSerie.Width = 45
        '
        'colDEmi
        '
        Me.colDEmi.Caption = "Emissão"
        Me.colDEmi.DisplayFormat.FormatString = "d"
        Me.colDEmi.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDEmi.FieldName = "DEmi"
        Me.colDEmi.Name = "colDEmi"
        Me.colDEmi.Visible = True
        Me.colDEmi.VisibleIndex = 3
        Me.colDEmi.Width = 80
        '
        'colNomeDest
        '
        Me.colNomeDest.Caption = "Destinatário"
        Me.colNomeDest.FieldName = "NomeDest"
        Me.colNomeDest.Name = "colNomeDest"
        Me.colNomeDest.Visible = True
        Me.colNomeDest.VisibleIndex = 4
        Me.colNomeDest.Width = 220
        '
        'colVNF
        '
        Me.colVNF.Caption = "Valor"
        Me.colVNF.DisplayFormat.FormatString = "n2"
        Me.colVNF.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVNF.FieldName = "VNF"
        Me.colVNF.Name = "colVNF"
        Me.colVNF.Visible = True
        Me.colVNF.VisibleIndex = 5
        Me.colVNF.Width = 80
        '
        'colStatus
        '
        Me.colStatus.Caption = "Situação"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 6
        Me.colStatus.Width = 90
        '
        'colChave
        '
        Me.colChave.Caption = "Chave"
        Me.colChave.FieldName = "Chave"
        Me.colChave.Name = "colChave"
        '
        'btnSelecionar
        '
        Me.btnSelecionar.Location = New System.Drawing.Point(502, 364)
        Me.btnSelecionar.Size = New System.Drawing.Size(90, 26)
        Me.btnSelecionar.Text = "Selecionar"
        Me.btnSelecionar.Name = "btnSelecionar"
        Me.btnSelecionar.TabIndex = 1
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(598, 364)
        Me.btnCancelar.Size = New System.Drawing.Size(90, 26)
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.TabIndex = 2
        '
        'frmConNfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 400)
        Me.Controls.Add(Me.btnSelecionar)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.GridControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConNfe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pesquisa de NF-e"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodOrdem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumNF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSerie As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDEmi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNomeDest As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVNF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChave As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSelecionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
End Class
