Imports System.IO.Packaging
Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every part is stored at the package root under the bare file name. Spaces become underscores
    ''' only in the part name; the file is still read from the unchanged fileToAdd path. For
    ''' example, "C:\xml\nota 1.xml" becomes the part "/nota_1.xml". Adding a second file with the
    ''' same name to the same package makes CreatePart throw, because a part with that URI already
    ''' exists.
    ''' </summary>
    Private Sub AddToArchive(ByVal zip As Package, ByVal fileToAdd As String)
        '**************************************************
        'Reference to WindowsBase.dll is needed in this case
        '**************************************************
        '
        Dim aFileName As String = fileToAdd.Replace(" ", "_")
        'Specify where the file is when you want to add to the zip
        'Folder and filename.
        Dim filePathInPackage As String = "/" & System.IO.Path.GetFileName(aFileName)
        'Create the Uniform Resource Identifier (URI) for the source file (zipped file)
        Dim zipUri As New System.Uri(filePathInPackage, UriKind.Relative)
        'MIME type of the part stored in the zip
        Dim zipMimeType As String
        ' The MIME type is application/zip for every part, whatever the file actually contains.
        zipMimeType = System.Net.Mime.MediaTypeNames.Application.Zip
        '
        'Create the part
        Dim zipPart As System.IO.Packaging.PackagePart
        ' CompressionOption.Normal lets the package compress the part's bytes as they are written
        ' to its stream.
        zipPart = zip.CreatePart(zipUri, zipMimeType, CompressionOption.Normal)

        '
        '--------------------------------------------------------------
        'Note:  (Possible solution for large zip contained files that could not be copied to memory
        ' array in one copy):
        'Reading a large file in chunks with simultaneous writing to the ZIP Package Part Stream
        ' i.e. read in a 1000 KBytes and write to the zip steam.
        ' Refer to   Microsoft's development article called "Compressing and Decompressing Files",
        '            http://msdn.microsoft.com/en-us/library/ms171774(VS.85).aspx.
        '            "How to: Add, Remove, and Retrieve Files from a zip File (LINQ to XML)"
        '            http://msdn.microsoft.com/en-us/library/bb384592.aspx.
        '            "How to: Add, Extract, and Delete Files in zips",
        '            http://msdn.microsoft.com/en-us/library/ms171854.aspx
        '---------------------------------------------------------------
        'Read the file to be placed the zipPart
        Dim bites As Byte() = System.IO.File.ReadAllBytes(fileToAdd)
        '
        'Compress and save the Byte array to the Package Part Stream
        Using partStream As System.IO.Stream = zipPart.GetStream()
            ' The whole file is loaded into memory and written in one call. Disposing the stream
            ' at End Using finishes this part, but the package is not closed here, so the caller
            ' still has to close or flush it.
            partStream.Write(bites, 0, bites.Length)
        End Using
        '
        ' NOTE:  The Package class includes methods for extracting the Package Part
        '        Stream directly to a file (System.IO.Packaging.PackagePart.GetStream)
        '        without a Byte array.  Our intent is to separate empty zip (empty zipPart)
        '        creation from the part filling code.

    End Sub
    ''' <summary>
    ''' Deletes every stored record of the current order, strCodOrdem, from Ordens and the five Nfe
    ''' tables. All deletes except the one on Total are scoped by CodConfig, CodEmitente and
    ''' StatusEmitente. Values are concatenated straight into the SQL: StatusEmitente is quoted,
    ''' while the others are inserted as bare numbers, so they must hold numeric text. bolSalvar
    ''' ends False on both branches.
    ''' </summary>
    Private Sub ExcluiDadosErrados()
        ' NanoBanco "0" selects the Atualizar/Excluir routines; any other value goes through
        ' ExcluirAccess.
        If NanoBanco = "0" Then
            ' Only this branch unlinks the order from Total by setting CodNFe back to 0. This
            ' update is filtered by CodConfig alone, not by emitter.
            clsFuncoes.Atualizar("Update Total set CodNFe = 0 where Total.CodNfe = " & strCodOrdem & _
                                 " and CodConfig = " & CodConfig)
            ' Ordens is keyed by Cod and by Tabela = 'Nfe', whereas the other tables are keyed by
            ' CodOrdem.
            clsFuncoes.Excluir("DELETE FROM Ordens where Cod = " & strCodOrdem & " and Tabela = 'Nfe'" & _
                               " and CodConfig = " & CodConfig & _
                               " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")
            clsFuncoes.Excluir("DELETE FROM TotalNfe where CodOrdem = " & strCodOrdem & " and CodConfig = " & CodConfig & _
                               " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")
            clsFuncoes.Excluir("DELETE FROM ItensNfe where CodOrdem = " & strCodOrdem & " and CodConfig = " & CodConfig & _
                                " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")
            clsFuncoes.Excluir("DELETE FROM RefNfe where CodOrdem = " & strCodOrdem & " and CodConfig = " & CodConfig & _
                              " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")
            clsFuncoes.Excluir("DELETE FROM VolumeNfe where CodOrdem = " & strCodOrdem & " and CodConfig = " & CodConfig & _
                               " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")
            clsFuncoes.Excluir("DELETE FROM DuplicataNfe where CodOrdem = " & strCodOrdem & " and CodConfig = " & CodConfig & _
                               " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")

        Else
            ' This branch runs the same six deletes as the other one, with the same filters, but
            ' it has no Total update.
            clsFuncoes.ExcluirAccess("DELETE FROM Ordens where Cod = " & strCodOrdem & " and Tabela = 'Nfe'" & _
                              " and CodConfig = " & CodConfig & _
                              " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")
            clsFuncoes.ExcluirAccess("DELETE FROM TotalNfe where CodOrdem = " & strCodOrdem & " and CodConfig = " & CodConfig & _
                               " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")
            clsFuncoes.ExcluirAccess("DELETE FROM ItensNfe where CodOrdem = " & strCodOrdem & " and CodConfig = " & CodConfig & _
                               " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")
            clsFuncoes.ExcluirAccess("DELETE FROM RefNfe where CodOrdem = " & strCodOrdem & " and CodConfig = " & CodConfig & _
                               " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")
            clsFuncoes.ExcluirAccess("DELETE FROM VolumeNfe where CodOrdem = " & strCodOrdem & " and CodConfig = " & CodConfig & _
                               " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")
            clsFuncoes.ExcluirAccess("DELETE FROM DuplicataNfe where CodOrdem = " & strCodOrdem & " and CodConfig = " & CodConfig & _
                               " and CodEmitente = " & CodEmitente & _
                               " and StatusEmitente = '" & StatusEmitente & "'")
        End If
        ' bolSalvar is reset even if one of the deletes above did nothing.
        bolSalvar = False
    End Sub
    ''' <summary>
    ''' txtCodNF, txtNumNF and dtDEmi each rebuild the key with GerarChave when the user leaves
    ''' them. Leaving one of them blank skips the rebuild, so the previous key stays.
    ''' </summary>
    Private Sub txtCodNF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodNF.Leave
        If txtCodNF.Text = "" Then
            Exit Sub
        End If
        GerarChave()
    End Sub
    Private Sub txtNumNF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumNF.Leave
        If txtNumNF.Text = "" Then
            Exit Sub
        End If
        GerarChave()
    End Sub
    Private Sub dtDEmi_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtDEmi.Leave
        If dtDEmi.Text = "" Then
            Exit Sub
        End If
        GerarChave()
    End Sub

    ''' <summary>
    ''' Preco runs on the field before Calcular, so CDbl reads the formatted amount. txtValDesc and
    ''' txtSeguro below call Calcular without this step.
    ''' </summary>
    Private Sub txtDespesas_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDespesas.Leave
        clsFuncoes.Preco(txtDespesas)
        Calcular()
    End Sub

    Private Sub txtFrete_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFrete.Leave
        clsFuncoes.Preco(txtFrete)
        Calcular()
    End Sub

    Private Sub txtValDesc_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValDesc.Leave
        Calcular()
    End Sub

    Private Sub txtSeguro_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeguro.Leave
        Calcular()
    End Sub

    ''' <summary>
    ''' Me.Tag picks the lookup. "CADASTRA" searches orders through frmConPed, and any other tag
    ''' searches issued invoices through frmConNfe. The chosen code comes back through the
    ''' form-level ConsultaPedido or ConsultaNFE. That field is cleared before the dialog opens, so
    ''' an empty value afterwards means nothing was picked, and the code box is then cleared.
    ''' </summary>
    Private Sub btnConsulta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsulta.Click
        If Me.Tag = "CADASTRA" Then
            ConsultaPedido = ""
            Dim ConPed As New frmConPed
            ' If rdgNfe has any index other than 0 or 1, ConPed.Tag is left unset.
            If rdgNfe.SelectedIndex = 0 Then
                ConPed.Tag = "CONSULTANFE"
            ElseIf rdgNfe.SelectedIndex = 1 Then
                ConPed.Tag = "CONSULTANFEPEDIDO"
            End If

            ConPed.strCodPed = ""
            ' The current order code is passed to the lookup only while strStatus is PENDENTE;
            ' otherwise the lookup starts empty.
            If strStatus = "PENDENTE" Then
                ConPed.strCodPed = txtCodPed.Text
            End If
            ConPed.ShowDialog()
            If ConsultaPedido <> "" Then
                txtCodPed.Text = ConsultaPedido
                carregaForm()
                carregaForm()
            Else
                txtCodPed.Text = ""
                txtCodPed.Focus()
            End If
        Else
            ConsultaNFE = ""
            Dim ConPed As New frmConNfe
            ConPed.ShowDialog()
            If ConsultaNFE <> "" Then
                txtCodPed.Text = ConsultaNFE
                CarregaForm2("")
                CarregaForm2("")
            Else
                txtCodPed.Text = ""
                txtCodPed.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Apostrophes, pipes and periods are swallowed. Every other key, including backspace, reaches
    ''' the box.
    ''' </summary>
    Private Sub txtCodPed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodPed.KeyPress
        If CStr(e.KeyChar) <> Chr(8) And CStr(e.KeyChar) = "'" Then
            e.Handled = True
        End If

        If CStr(e.KeyChar) = "|" Then
            e.Handled = True
        End If

        If CStr(e.KeyChar) = "." Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Leaving the code box reloads the form for any status except PENDENTE. The reload runs twice,
    ''' as it does after a lookup in btnConsulta_Click.
    ''' </summary>
    Private Sub txtCodPed_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodPed.Leave
        'AVALIA SE A ORDEM GERADA FOI CANCELADA OU CADASTRADA PARA NOTA PENDENTE
        If strStatus <> "PENDENTE" Then
            carregaForm()
            carregaForm()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the invoice totals from the grid. First, freight, expenses and insurance are
    ''' added and the value discount subtracted. Then each row gets its discounted unit price and
    ''' line total, and the tax, approximate-tax and interstate values are summed.
    ''' CorrigirCasaDecimal settles the products total, and the invoice total is extras plus ICMS ST
    ''' plus IPI plus products. For example: freight 10, insurance 5 and discount 2 give 13; with
    ''' products 100, IPI 5 and ICMS ST 3 the invoice total is 121.
    ''' </summary>
    Private Sub Calcular()
        Dim dblTotalRemuneracao As Double
        Dim dblTotalLiq As Double
        Dim dblTotalAprox As Double
        Dim i As Integer
        Dim dblQtd As Double
        Dim dblDesc As Double
        Dim dblValLiq As Double
        Dim dblTotal As Double
        Dim dblVlAprox As Double
        Dim dblValDesc As Double
        Dim dblValFCPUFDest As Double
        Dim dblValICMSUFDest As Double
        Dim dblValICMSUFRemet As Double
        Dim dblValCOFINS As Double
        Dim dblValICMS As Double
        Dim dblValICMSST As Double
        Dim dblValIPI As Double
        Dim dblValPIS As Double
        Dim dblValTotal As Double
        Dim dblTotalDesc As Double
        Dim dblValUni As Double
        Dim dblBCST As Double
        Dim dblBC As Double
        Dim dblQtdTotal As Double
        Dim strValItem As String
        Dim dblVal, dblVal2 As Double
        Dim dtResult As DataTable
        Dim dblAliqAproxImp As Double
        Dim dblAliqAproxNac As Double
        'NESTE PONTO É MONTADO O TOTAL DO PEDIDO
        'PEGA O VALOR DIGITADO DO FRETE E JÁ COLOCA NO TOTAL
        If txtFrete.Text <> "" Then
            ' CDbl converts with the current culture, and non-numeric text here throws before any
            ' total is written.
            dblTotalRemuneracao = dblTotalRemuneracao + CDbl(txtFrete.Text)
        Else
            ' A blank box is written back as the literal "0,00" and contributes nothing on this
            ' call.
            txtFrete.Text = "0,00"
        End If

        'PEGA O VALOR DIGITADO DAS DESPESAS E JÁ COLOCA NO TOTAL
        If txtDespesas.Text <> "" Then
            dblTotalRemuneracao = dblTotalRemuneracao + CDbl(txtDespesas.Text)
        Else
            txtDespesas.Text = "0,00"
        End If
        'CARREGA VALOR DO SEGURO
        If txtSeguro.Text <> "" Then
            dblTotalRemuneracao += CDbl(txtSeguro.Text)
        Else
            txtSeguro.Text = "0,00"
        End If
        'JÁ SÃO ABATIDOS OS DESCONTOS SE HOUVER
        If txtValDesc.Text <> "" Then
            dblTotalRemuneracao = dblTotalRemuneracao - CDbl(txtValDesc.Text)
        Else
            txtValDesc.Text = "0,00"
        End If
        ' txtDesconto is a percentage applied to every row's unit price. txtValorDesconto is a
        ' separate amount used only for the rounding correction.
        If txtDesconto.Text = "" Then
            dblDesc = 0
        Else
            dblDesc = CDbl(txtDesconto.Text)
        End If

        'INICIALIZA AS VARIÁVEIS COM 0
        dblValFCPUFDest = 0
        dblValICMSUFDest = 0
        dblValICMSUFRemet = 0
        'INICIA O LAÇO FOR QUE PECORRERÁ TODOS OS ITENS DA NOTA CAPTURANDO OS VALORES
        For i = 0 To grd1.RowCount - 1
            'PEGA O VALOR DIGITADO DA QUANTIDADE EM ESTOQUE
            dblQtd = grd1.GetRowCellDisplayText(i, colQtd)
            dblQtdTotal += dblQtd
            'PEGA O VALOR UNITÁRIO SEM DESCONTO
            dblValUni = grd1.GetRowCellDisplayText(i, colUniSemDesc)
            'MULTIPLICA O VALOR UNITÁRIO SEM DESCONTO PELA QUANTIDADE PARA OBTER O VALOR TOTAL SEM DESCONTO
            dblValLiq = dblQtd * dblValUni
            dblTotalLiq += dblValLiq
            'FAZ UMA REGRA DE 3 PARA OBTER O VALOR DO DESCONTO (DESCONTO DE UNIDADES)
            dblValDesc = (dblValUni / 100) * dblDesc
            'FAZ O CÁLCULO DO VALOR UNITÁRIO PARA GERAR UM DESCONTO
            dblValUni = dblValUni - dblValDesc
            dblTotalDesc += (dblValUni * dblQtd)

            ' The last row absorbs the rounding gap between the summed discount and
            ' txtValorDesconto, but only when its quantity is 1. The texts are compared as
            ' strings. For example, if dblTotalLiq is 100 and dblTotalDesc rounds to 90.00,
            ' strValItem is 10.00; a typed 10.01 then lowers the last unit price by 0.01.
            If i = grd1.RowCount - 1 Then
                If dblQtd = 1 Then
                    If txtValorDesconto.Text <> "0,00" And txtValorDesconto.Text.Trim <> "" Then
                        strValItem = (dblTotalLiq - CDbl(dblTotalDesc.ToString("0.00"))).ToString("0.00")
                        If strValItem <> txtValorDesconto.Text Then
                            dblVal = CDbl(txtValorDesconto.Text) - CDbl(strValItem)
                            dblVal2 = CDbl(dblVal.ToString("0.00"))
                            dblValUni = dblValUni - dblVal2
                        End If
                    End If
                End If
            End If

            ' These overwrite only the grid's discounted unit price and line total. UniSemDesc is
            ' never touched, so repeated calls always start again from the undiscounted price
            ' instead of compounding the discount.
            grd1.SetRowCellValue(i, colValorUnitario, dblValUni.ToString("0.0000"))
            dblValTotal = dblValUni * dblQtd
            grd1.SetRowCellValue(i, colValorTotal, dblValTotal.ToString("0.00"))

            'totaliza o valor da base de calculo
            If grd1.GetRowCellDisplayText(i, colVBCICMS) <> "" Then
                dblBC += grd1.GetRowCellDisplayText(i, colVBCICMS)
            End If
            'totaliza o valor do icms
            If grd1.GetRowCellDisplayText(i, colValICMS) <> "" Then
                dblValICMS += grd1.GetRowCellDisplayText(i, colValICMS)
            End If
            'totaliza o valor da base de calculo do ICMS ST
            If grd1.GetRowCellDisplayText(i, colVBCST) <> "" Then
                dblBCST += grd1.GetRowCellDisplayText(i, colVBCST)
            End If
            'totaliza o valor do ICMS ST
            If grd1.GetRowCellDisplayText(i, colValICMSST) <> "" Then
                dblValICMSST += grd1.GetRowCellDisplayText(i, colValICMSST)
            End If
            'totaliza valor do IPI
            If grd1.GetRowCellDisplayText(i, colValIPI) <> "" Then
                dblValIPI += grd1.GetRowCellDisplayText(i, colValIPI)
            End If
            'totaliza valor do PIS
            If grd1.GetRowCellDisplayText(i, colValPIS) <> "" Then
                dblValPIS += grd1.GetRowCellDisplayText(i, colValPIS)
            End If
            'totaliza o valor do COFINS
            If grd1.GetRowCellDisplayText(i, colValCOFINS) <> "" Then
                dblValCOFINS += grd1.GetRowCellDisplayText(i, colValCOFINS)
            End If
            'totaliza o valor total das linhas
            If grd1.GetRowCellDisplayText(i, colValorTotal) <> "" Then
                ' dblTotal reads back the line totals just written above, so it sums the
                ' discounted values as each is shown after rounding to 2 decimals.
                dblTotal += grd1.GetRowCellDisplayText(i, colValorTotal)
            End If
            ' The approximate tax is recomputed from the discounted line total only when a value
            ' discount is present (not blank, "0,00" or "0,000") and DeOlhoNoImposto is on.
            ' Otherwise each row keeps the ValAprox it already had.
            If txtValorDesconto.Text <> "0,00" And txtValorDesconto.Text.Trim <> "" And txtValorDesconto.Text.Trim <> "0,000" Then
                If DeOlhoNoImposto = True Then
                    dblVlAprox = 0
                    dtResult = clsFuncoes.CarregarDataTable("SELECT AliqNac, AliqImp FROM TabelaIBPT where NCM = '" & grd1.GetRowCellDisplayText(i, colNCM) & "'")
                    If dtResult.Rows.Count > 0 Then
                        dblAliqAproxNac = dtResult.Rows(0)("AliqNac").ToString
                        dblAliqAproxImp = dtResult.Rows(0)("AliqImp").ToString
                        ' Origins 0, 3, 4 and 5 take the national rate and every other origin the
                        ' import rate, matching the rule used when the item was added.
                        Select Case grd1.GetRowCellDisplayText(i, colOrigem)
                            Case "0", "3", "4", "5"
                                dblVlAprox = dblValTotal * dblAliqAproxNac / 100
                            Case Else
                                dblVlAprox = dblValTotal * dblAliqAproxImp / 100
                        End Select
                        grd1.SetRowCellValue(i, colValAprox, dblVlAprox.ToString("0.00"))
                    Else
                        'SENÃO, ENCONTRAR, R$ 0,00.
                        grd1.SetRowCellValue(i, colValAprox, "0,00")
                    End If
                End If
            End If
            ' Approximate tax and the interstate sharing values are summed on every pass, whether
            ' or not they were recalculated above.
            If grd1.GetRowCellDisplayText(i, colValAprox) <> "" Then
                dblTotalAprox += grd1.GetRowCellDisplayText(i, colValAprox)
            End If
            If grd1.GetRowCellDisplayText(i, colValFCPUFDest) <> "" Then
                dblValFCPUFDest += grd1.GetRowCellDisplayText(i, colValFCPUFDest)
            End If
            If grd1.GetRowCellDisplayText(i, colValICMSUFDest) <> "" Then
                dblValICMSUFDest += grd1.GetRowCellDisplayText(i, colValICMSUFDest)
            End If
            If grd1.GetRowCellDisplayText(i, colValICMSUFRemet) <> "" Then
                dblValICMSUFRemet += grd1.GetRowCellDisplayText(i, colValICMSUFRemet)
            End If
        Next
        ' This can replace the products total with a fresh sum of the grid's line totals; see
        ' CorrigirCasaDecimal.
        dblTotal = CorrigirCasaDecimal(dblTotal, dblTotalLiq)
        txtTotal.Text = dblTotal.ToString("0.00")
        ' The summed quantity is assigned to Text without a format string, so it shows every
        ' decimal the Double holds.
        txtTotalItens.Text = dblQtdTotal
        txtTotalProduto.Text = dblTotal.ToString("0.00")
        ' The Tag keeps the undiscounted products total beside the discounted total shown in the
        ' box.
        txtTotalProduto.Tag = dblTotalLiq.ToString("0.00")
        txtBC.Text = dblBC.ToString("0.00")
        txtBCST.Text = dblBCST.ToString("0.00")
        txtICMS.Text = dblValICMS.ToString("0.00")
        txtICMSST.Text = dblValICMSST.ToString("0.00")
        txtIPI.Text = dblValIPI.ToString("0.00")
        txtPIS.Text = dblValPIS.ToString("0.00")
        txtCOFINS.Text = dblValCOFINS.ToString("0.00")

        ' Insurance, freight and expenses are already in dblTotalRemuneracao with the value
        ' discount subtracted. ICMS ST, IPI and the products total are added on top of them, while
        ' ICMS, PIS and COFINS are not.
        dblTotalRemuneracao = dblTotalRemuneracao + dblValICMSST + dblValIPI + dblTotal
        txtTotalNota.Text = dblTotalRemuneracao.ToString("0.00")
        txtTotalAproximado.Text = dblTotalAprox.ToString("0.00")
        txtTotalFCP.Text = dblValFCPUFDest.ToString("0.00")
        txtTotalICMSUFDest.Text = dblValICMSUFDest.ToString("0.00")
        txtTotalICMSUFRemet.Text = dblValICMSUFRemet.ToString("0.00")
    End Sub
    ''' <summary>
    ''' With a positive txtValorDesconto, checks whether parTotal equals the undiscounted total
    ''' minus that amount, rounded to 2 decimals. For example, 100 minus 10 against 90.004 rounds to
    ''' a difference of 0.00, so parTotal comes back unchanged. When they differ, each pass re-sums
    ''' the grid's line totals. The loop stops at a zero difference or after as many passes as there
    ''' are rows (one pass for zero or one row), and returns the last sum either way.
    ''' </summary>
    Private Function CorrigirCasaDecimal(ByVal parTotal As Double, ByVal parValSemDesc As Double) As Double
        Dim dblVal, dblValDesc, vlSimp As Double
        Dim varBoInd As Boolean
        Dim intContGrid, j As Integer

        If txtValorDesconto.Text.Trim <> "" Then
            ' CDbl with the current culture; non-numeric text in the discount box throws here.
            dblValDesc = CDbl(txtValorDesconto.Text.Trim)
            If dblValDesc > 0 Then
                varBoInd = False
                intContGrid = 0
                vlSimp = parValSemDesc - dblValDesc
                dblVal = parTotal - vlSimp
                dblVal = CDbl(dblVal.ToString("0.00"))
                Do While Not varBoInd
                    If dblVal = 0 Then
                        Exit Do
                    Else
                        If dblVal <> 0 Then
                            parTotal = 0
                            For j = 0 To grd1.RowCount - 1
                                parTotal += grd1.GetRowCellDisplayText(j, colValorTotal)
                            Next
                            intContGrid += 1
                            vlSimp = parValSemDesc - dblValDesc
                            dblVal = parTotal - vlSimp
                            dblVal = CDbl(dblVal.ToString("0.00"))
                            If dblVal = 0 Then
                                varBoInd = True
                            End If
                            If grd1.RowCount > 1 Then
                                If intContGrid = grd1.RowCount Then
                                    Exit Do
                                End If
                            Else
                                If intContGrid = 1 Then
                                    Exit Do
                                End If
                            End If
                        End If
                    End If
                Loop
            End If
        End If
        Return parTotal
    End Function

#Region "botoes"

    ''' <summary>
    ''' A True result from ValidarCampos stops the save, and so does a False result from
    ''' TesteConexao. Only when both pass is the note saved with the "Salvar" mode.
    ''' </summary>
    Private Sub btnSalvar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalvar.ItemClick
        If ValidarCampos() = True Then
            Exit Sub
        End If
        If clsFuncoes.TesteConexao() = False Then
            Exit Sub
        End If
        SalvarNotaNFE("Salvar")
    End Sub

    ''' <summary>
    ''' Close runs first, and the Save button's visibility is reset on the closing form afterwards.
    ''' </summary>
    Private Sub btnFechar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFechar.ItemClick
        Me.Close()
        btnSalvar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
    End Sub
#End Region

    ''' <summary>
    ''' Index 0 clears dtCont and memJustCont, sets txtHCont to "00:00:00" and disables pnlCont. Any
    ''' other index only enables the panel and leaves its fields for the user to fill.
    ''' </summary>
    Private Sub cboTipoEmi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoEmi.SelectedIndexChanged
        Select Case cboTipoEmi.SelectedIndex
            Case 0
                dtCont.ResetText()
                txtHCont.Text = "00:00:00"
                memJustCont.ResetText()
                pnlCont.Enabled = False
            Case Else
                pnlCont.Enabled = True
        End Select
    End Sub

End Class
