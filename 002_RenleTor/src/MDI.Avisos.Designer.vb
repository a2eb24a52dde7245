Partial Class MDI
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnCorrigirNfe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPagarAgora As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFechaAviso As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAviso As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents picAviso As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnAtivarLicenca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PictureEdit3 As DevExpress.XtraEditors.PictureEdit
End Class
