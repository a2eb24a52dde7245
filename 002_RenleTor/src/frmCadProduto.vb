Imports Campos
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Math

Partial Public Class frmCadProduto
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' All three flags start False, so a newly opened form has nothing pending.
    ''' </summary>
    Dim bolAlterado As Boolean = False
    Dim bolExcluir As Boolean = False
    Dim bolAltNfe As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not disposing is True, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Loads the product list into the grid, each product with its quantity in the current store
    ''' (Qtde rows of CodConfig), and shows how many are listed.
    ''' </summary>
    Private Sub AtualizarGrid()
        GridControl2.DataSource = clsSqlParametros.CarregarTabela("SELECT Produto.Codigo, Produto.Nome, Produto.UnidadeMedida, " & _
            "Produto.Valor, Produto.ValorCusto, Produto.Locacao, Produto.CodigoInterno, Produto.Porcentagens, Produto.Fabricante, " & _
            "Produto.Grupo, Produto.Obs, Produto.CodigoBarra, Produto.Setor, Produto.Inativo, " & _
            "(SELECT SUM(Qtde.Qtd) FROM Qtde WHERE Qtde.CodProd = Produto.Codigo AND Qtde.CodConfig = @p0) AS Qtd " & _
            "FROM Produto ORDER BY Produto.Nome", CodConfig).DefaultView
        txtQtdPro.Text = grd1.RowCount
    End Sub

    ''' <summary>
    ''' F1 opens the help, as on the main window. Alt plus the underlined letter of a toolbar
    ''' button (&amp;Salvar, &amp;Alterar or &amp;Consultar...) presses that button, following its
    ''' current caption; hidden or disabled buttons are skipped.
    ''' </summary>
    Private Sub frmCadProduto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            Try
                Help.ShowHelp(Me, "C:\NANO\Help JalteTor.chm", HelpNavigator.TopicId, "64")
            Catch ex As Exception
                MsgBox("Erro ao abrir: Ajuda do Sistema Indisponível.", MsgBoxStyle.Critical, "Erro")
            End Try
            Exit Sub
        End If

        If Not e.Alt OrElse e.KeyCode < Keys.A OrElse e.KeyCode > Keys.Z Then Exit Sub

        For Each item As DevExpress.XtraBars.BarItem In BarManager1.Items
            If Not TypeOf item Is DevExpress.XtraBars.BarButtonItem Then Continue For
            If item.Visibility = DevExpress.XtraBars.BarItemVisibility.Never OrElse Not item.Enabled Then Continue For
            Dim intPos As Integer = item.Caption.IndexOf("&")
            If intPos >= 0 AndAlso intPos < item.Caption.Length - 1 AndAlso Char.ToUpper(item.Caption(intPos + 1)) = ChrW(e.KeyCode) Then
                e.Handled = True
                e.SuppressKeyPress = True
                item.PerformClick()
                Exit Sub
            End If
        Next
    End Sub

End Class
