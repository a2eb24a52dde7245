' Declares the controls and state fields of a DevExpress XtraForm, as one part of a partial class
' whose other parts share these members. Controls are held as Friend WithEvents fields, so any
' part of the class can attach handlers to their events with Handles clauses, and other code in
' the same assembly can reach them directly. The declared controls are a grid with its view,
' columns and repository editors, bar buttons and a sub-menu, a panel holding a selection button,
' labels, text editors, and a DataTable with its columns. The plain fields after them hold values
' that the form's methods share.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports System.Data.OleDb
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTotalAproximado As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each BarButtonItem sits in a DevExpress bar and raises ItemClick when pressed, and
    ''' WithEvents lets a Handles clause on that event bind to this field.
    ''' </summary>
    Friend WithEvents btnCancelamento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCce As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVisualizarDanfe As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem groups other bar items into a drop-down menu.
    ''' </summary>
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' A GridControl shows rows through view objects such as a GridView, and the GridColumn fields
    ''' below are columns that belong to a GridView.
    ''' </summary>
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items such as this text editor and the check editors below are in-place editors
    ''' that grid columns can use for editing their cells.
    ''' </summary>
    Friend WithEvents txtAlterar As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colRazao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndereco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBairro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCidade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodMun As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCep As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPais As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodPais As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTelefone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNatOp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoNF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoImp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoEmi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoAmb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFinNfe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProcEmi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVerProc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModFrete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObsCont As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersaoCce As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTZDCce As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoEventoCce As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescEventoCce As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCondUsoCce As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoAmbCce As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPadrao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkPadrao As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colPastaBackup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colCertificadoDigital As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVencimentoCertificado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSerialName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pnlEmitente As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSelecionar As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A DataTable keeps rows in memory, and DataColumn fields like the ones below define a table's
    ''' columns once they are added to its Columns collection.
    ''' </summary>
    Friend WithEvents tbEmitente As System.Data.DataTable
    Friend WithEvents DataColumn68 As System.Data.DataColumn
    Friend WithEvents DataColumn69 As System.Data.DataColumn
    Friend WithEvents DataColumn70 As System.Data.DataColumn
    Friend WithEvents DataColumn71 As System.Data.DataColumn
    Friend WithEvents DataColumn72 As System.Data.DataColumn
    Friend WithEvents DataColumn73 As System.Data.DataColumn
    Friend WithEvents lblEmitente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEmitir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DataColumn74 As System.Data.DataColumn
    Friend WithEvents DataColumn75 As System.Data.DataColumn
    Friend WithEvents colCodigoANP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUFComb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl89 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtChaveDeAcesso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl91 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Unlike the editors around it, this field is typed as Campos.NanoCampo rather than as a
    ''' DevExpress editor.
    ''' </summary>
    Friend WithEvents txtNumCOO As Campos.NanoCampo
    Friend WithEvents LabelControl90 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' The fields from here down are plain values with no events, so no handler can bind to them.
    ''' The String fields start as Nothing and the Double starts at zero until some code assigns
    ''' them.
    ''' </summary>
    Private strCodUF As String
    Private strChave As String
    Private strCNPJEmitente As String
    ''' <summary>
    ''' Despite its prefix, this field is declared As String, so it holds text rather than an
    ''' Integer.
    ''' </summary>
    Private intCodCli As String
    Private dblVCalcCred As Double
    Private strCodigoInterno As String
    Private strCodigoBarra As String
    Private strUnidadeMedida As String
    ''' <summary>
    ''' This field is Public, unlike the Private fields around it, so code outside the form can read
    ''' or set it directly.
    ''' </summary>
    Public strCFOPDet As String
    ''' <summary>
    ''' Like intCodCli, this field is declared As String despite its prefix.
    ''' </summary>
    Private intCodFor As String
    Private strCodOrdem As String
    ''' <summary>
    ''' This is also Public, so code outside the form can read or set it without going through a
    ''' method.
    ''' </summary>
    Public strCaminhoDaNfe As String
    Private strStatus As String
    ''' <summary>
    ''' This Public Boolean starts as False until some code sets it, and outside code can read it
    ''' directly.
    ''' </summary>
    Public bolCodigoBarraRetorno As Boolean
    Private strCest As String

End Class
