' Folds a new item into the form's tbItens table when a row with the same product and unit price
' already exists, summing quantities and recalculating that row's total instead of adding a
' duplicate row.
Imports nsGerador
Imports System.Data
Imports BarcodeLib.Barcode
Imports System.Reflection.Assembly
Imports System.Net.Sockets
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraReports.UI
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography.X509Certificates
Imports System.IO.Compression
Imports System.Web.Mail

Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variáveis"


#End Region

#Region "Pesquisas"

    ''' <summary>
    ''' Returns True only when a matching row was updated; False means no row matched and the table
    ''' is unchanged. parValor must already be text in "0.000" form, because the price match
    ''' compares strings.
    ''' </summary>
    Private Function JaInserido(ByVal ParCodProdAut As Integer, ByVal parQtd As String, ByVal parValor As String) As Boolean
        Dim lbRet As Boolean
        lbRet = False
        Dim liInd As Integer
        liInd = 0
        Dim liCodProd As Integer, lsPreco As String, laPreco As Double
        Dim laQtd As Double, laUn3 As Double
        For liInd = 0 To tbItens.Rows.Count - 1
            liCodProd = tbItens.Rows(liInd).Item("CodigoProduto").ToString
            If ParCodProdAut = liCodProd Then
                laPreco = tbItens.Rows(liInd).Item("ValorUnitario").ToString
                lsPreco = laPreco.ToString("0.000")
                ' Example: a stored price of 2.5 becomes "2.500", so only a parValor of "2.500"
                ' matches; "2.5" would not.
                If laPreco.ToString("0.000") = parValor Then
                    laQtd = tbItens.Rows(liInd).Item("Qtd").ToString
                    ' parQtd is converted to a number here; for example, Qtd "1.000" plus "2"
                    ' gives 3, which is stored as "3.000".
                    laQtd += parQtd
                    tbItens.Rows(liInd).Item("Qtd") = laQtd.ToString("0.000")
                    laUn3 = tbItens.Rows(liInd).Item("ValorUnitario").ToString
                    tbItens.Rows(liInd).Item("ValorUnitario") = laUn3.ToString("0.0000")
                    tbItens.Rows(liInd).Item("UniSemDesc") = laUn3.ToString("0.0000")
                    ' With quantity 3 and unit price 2.5, the total becomes "7.50"; Exit For
                    ' limits the change to the first matching row.
                    tbItens.Rows(liInd).Item("ValorTotal") = (laQtd * laUn3).ToString("0.00")
                    lbRet = True
                    Exit For
                End If
            End If
        Next
        Return lbRet
    End Function

#End Region

End Class
