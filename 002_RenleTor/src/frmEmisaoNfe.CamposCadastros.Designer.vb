Partial Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents txtDias As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl100 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDataVenDup As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents txtValDup As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents txtEmailCli As Campos.NanoCampo
    Friend WithEvents LabelControl102 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComplementoCli As Campos.NanoCampo
    Friend WithEvents LabelControl101 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtValidaRef As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtValidaDup As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn90 As System.Data.DataColumn
    Friend WithEvents DataColumn91 As System.Data.DataColumn
    Friend WithEvents colPedCompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumItemCompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCadCli As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCadProd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCadTransp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCadInf As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl103 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
