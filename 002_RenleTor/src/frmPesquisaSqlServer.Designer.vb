<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisaSqlServer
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
        Me.txtSql = New DevExpress.XtraEditors.MemoEdit()
        Me.btnExecutar = New DevExpress.XtraEditors.SimpleButton()
        Me.lblRegistros = New DevExpress.XtraEditors.LabelControl()
        Me.btnFechar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.txtSql.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSql
        '
        Me.txtSql.Location = New System.Drawing.Point(8, 8)
        Me.txtSql.Name = "txtSql"
        Me.txtSql.Size = New System.Drawing.Size(684, 90)
        Me.txtSql.TabIndex = 0
        '
        'btnExecutar
        '
        Me.btnExecutar.Location = New System.Drawing.Point(8, 104)
        Me.btnExecutar.Name = "btnExecutar"
        Me.btnExecutar.Size = New System.Drawing.Size(90, 23)
        Me.btnExecutar.TabIndex = 1
        Me.btnExecutar.Text = "Executar"
        '
        'lblRegistros
        '
        Me.lblRegistros.Location = New System.Drawing.Point(110, 109)
        Me.lblRegistros.Name = "lblRegistros"
        Me.lblRegistros.Size = New System.Drawing.Size(300, 13)
        Me.lblRegistros.Text = ""
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(602, 104)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(90, 23)
        Me.btnFechar.TabIndex = 3
        Me.btnFechar.Text = "Fechar"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(8, 134)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(684, 330)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'frmPesquisaSqlServer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnFechar
        Me.ClientSize = New System.Drawing.Size(700, 472)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.lblRegistros)
        Me.Controls.Add(Me.btnExecutar)
        Me.Controls.Add(Me.txtSql)
        Me.Name = "frmPesquisaSqlServer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Executar Consulta SQL"
        CType(Me.txtSql.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtSql As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnExecutar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblRegistros As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
