' Builds the NF-e access key from the form's emission fields and checks the form before emission.
' GerarChave pads the invoice number and code in their own text boxes. It then joins the key parts
' with strCodUF and strCNPJEmitente, appends the check digit from Exportacao.validachavenfe, and
' writes the result to txtDV and txtChaveDeAcesso. ValidarCampos checks header, recipient,
' reference, billing and item data, stops at the first problem, and returns True when one is
' found.
Imports DevExpress
Imports DevExpress.XtraEditors
Imports Campos
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.Utils.Win
Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variaveis"
#End Region

#Region "Metodos Gerais"

    Private Sub GerarChave()
        'gera a chave de acesso 
        strChave = ""
        ' strChave is cleared first, so leaving early on any empty field leaves no key from an
        ' earlier call.
        If dtDEmi.Text = "" Then
            Exit Sub
        End If
        If txtNumNF.Text = "" Then
            Exit Sub
        End If
        If txtCodNF.Text = "" Then
            Exit Sub
        End If
        If txtSerie.Text = "" Then
            Exit Sub
        End If
        ' CInt throws on non-numeric text. The padded values are written back, so the boxes show
        ' the widths used in the key; for example, a number of 123 becomes 000000123.
        txtCodNF.Text = Format(CInt(txtCodNF.Text), "00000000")
        txtNumNF.Text = Format(CInt(txtNumNF.Text), "000000000")
        Dim AA, MM As String, TIPOEMISSAO As Integer, STRSERIE As String
        AA = Format(CDate(dtDEmi.EditValue), "yy")
        MM = Format(CDate(dtDEmi.EditValue), "MM")
        ' The emission type digit is the combo position plus one, so the first entry gives 1.
        TIPOEMISSAO = cboTipoEmi.SelectedIndex + 1
        STRSERIE = Format(CInt(txtSerie.Text), "000")
        ' Part order is UF, two-digit year, month, CNPJ, model, three-digit series, nine-digit
        ' number, type digit, eight-digit code. For example, series 1 contributes 001.
        strChave = strCodUF & AA & MM & strCNPJEmitente & txtModelo.Text & STRSERIE & txtNumNF.Text & TIPOEMISSAO & txtCodNF.Text
        ' The check digit is computed over the key without a suffix and only then appended.
        txtDV.Text = Exportacao.validachavenfe(strChave, False)
        strChave = strChave & txtDV.Text
        txtChaveDeAcesso.Text = strChave

    End Sub




    ''' <summary>
    ''' Returns True when a problem is found. If every check passes, the function ends without a
    ''' Return and yields False, the Boolean default.
    ''' </summary>
    Private Function ValidarCampos() As Boolean
        If clsFuncoes.Validar(txtNumNF) = False Then Return True
        If clsFuncoes.Validar(txtNomeCli) = False Then Return True
        If clsFuncoes.Validar(txtCPF) = False Then Return True
        If clsFuncoes.Validar(txtCepCli) = False Then Return True
        If clsFuncoes.Validar(txtEndCli) = False Then Return True
        If clsFuncoes.Validar(txtBairroCli) = False Then Return True
        If clsFuncoes.Validar(cboCidadeCli) = False Then Return True
        If clsFuncoes.Validar(txtCodMunCli) = False Then Return True

        If clsFuncoes.Validar(txtCodPaisCli) = False Then Return True
        If clsFuncoes.Validar(cboPaisCli) = False Then Return True
        If dtEntSai.Text <> "" Then
            ' Any text containing 00:00 is taken as a date with no hour entered.
            If dtEntSai.Text.Contains("00:00") Then
                MsgBox("Informe a hora da data entrada/saída!", MsgBoxStyle.Information)
                Return True
            End If
        End If
        If modFuncoes.VersaoXml <> "2.00" Then
            ' Text without a slash is treated as a CPF, and the first contributor type is rejected
            ' for it. With a slash, that first type instead requires an IE.
            If Not Me.txtCPF.Text.Contains("/") Then
                If cboIndIEDest.SelectedIndex = 0 Then
                    MsgBox("O tipo de Contribuinte selecionado não é valido pra cpf!", MsgBoxStyle.Information)
                    Return True
                End If
            Else
                If cboIndIEDest.SelectedIndex = 0 Then
                    If txtIECli.Text = "" Then
                        MsgBox("Campo IE é obrigatório!", MsgBoxStyle.Information)
                        Return True
                    End If
                End If
            End If
        End If
        ' SelectedIndex is matched against string cases through conversion. Index 1 needs exactly
        ' one reference row in grd2, and index 3 needs at least one.
        Select Case cboFinalidade.SelectedIndex
            Case "1"
                If grd2.RowCount = 0 Then
                    MsgBox("NF-e complementar ou de ajuste tem que ser referenfiada!", MsgBoxStyle.Information)
                    Return True
                ElseIf grd2.RowCount > 1 Then
                    MsgBox("NF-e complementar ou de ajuste só é permitido uma referência!", MsgBoxStyle.Information)
                    Return True
                End If
            Case "3"
                If grd2.RowCount = 0 Then
                    MsgBox("NF-e de devolução tem que ser referenfiada!", MsgBoxStyle.Information)
                    Return True
                End If
        End Select
        ' The invoice number and the billing rows in grd4 must be both present or both absent.
        If txtNumFatura.Text <> "" Then
            If grd4.RowCount = 0 Then
                MsgBox("Aba cobrança incompleta!", MsgBoxStyle.Information)
                Return True
            End If
        Else
            If grd4.RowCount > 0 Then
                MsgBox("Aba cobrança incompleta!", MsgBoxStyle.Information)
                Return True
            End If
        End If
        ' Rows are checked in order, and only the first failing field of the first bad row is
        ' reported, named by its product text.
        For i = 0 To grd1.RowCount - 1
            If grd1.GetRowCellDisplayText(i, colCodigoPeca).Trim = "" Then
                MsgBox("Campo Código para o produto " & grd1.GetRowCellDisplayText(i, colProduto).Trim & " está vazio!", MsgBoxStyle.Information)
                Return True
            ElseIf grd1.GetRowCellDisplayText(i, colCFOP).Trim = "" Then
                MsgBox("Campo CFOP para o produto " & grd1.GetRowCellDisplayText(i, colProduto).Trim & " é inválido!", MsgBoxStyle.Information)
                Return True
            ElseIf grd1.GetRowCellDisplayText(i, colNCM).Trim.Length < 8 Or grd1.GetRowCellDisplayText(i, colNCM).Trim = "" Then
                MsgBox("Campo NCM para o produto " & grd1.GetRowCellDisplayText(i, colProduto).Trim & " é inválido!", MsgBoxStyle.Information)
                Return True
            ElseIf grd1.GetRowCellDisplayText(i, colCSTICMS).Trim = "" Then
                MsgBox("Campo CST ICMS para o produto " & grd1.GetRowCellDisplayText(i, colProduto).Trim & " é inválido!", MsgBoxStyle.Information)
                Return True
            ElseIf grd1.GetRowCellDisplayText(i, colOrigem).Trim = "" Then
                MsgBox("Campo Origem para o produto " & grd1.GetRowCellDisplayText(i, colProduto).Trim & " está vazio!", MsgBoxStyle.Information)
                Return True
            ElseIf grd1.GetRowCellDisplayText(i, colOk) = "NOK" Then
                MsgBox("O Produto " & grd1.GetRowCellDisplayText(i, colProduto).Trim & " está incompleto!", MsgBoxStyle.Information)
                Return True
            End If

        Next
    End Function

#End Region
End Class
