' Loading and setting up the NF-e issue form. The Load handler adapts controls to the global
' settings NanoSegmento, NanoBanco and VersaoXml and to the mode in Me.Tag. It then fills the
' emitter table through AtualizarForm and takes the next note number through GerarCodigoNFE. For
' "CADASTRA" it resumes a TotalNfe note whose Status is not 'OK' through ConsultarNotaPendente,
' which may reload the form. Several methods share the class fields strCodOrdem, CodEmitente,
' StatusEmitente and strStatus.
Imports BarcodeLib
Imports DevExpress.XtraBars
Partial Public Class frmEmisaoNfe
    ''' <summary>
    ''' Picks the default emitter code, rebuilds tbEmitente from every ConfigNfe row, and flags the
    ''' matching row as Padrao. CodEmitente is a local here, so it only decides that flag and never
    ''' reaches the other methods.
    ''' </summary>
    Private Sub AtualizarForm()

        Dim Padrao As Boolean = False
        Dim Tabela As DataTable
        Dim Cont As Integer
        Dim CodEmitente As String = ""

        ' There are three sources for the default: Config.EmitentePadrao for CodConfig, the
        ' ConfigNfe row with Padrao = True when Mensalista is set, or the fixed code "1". If the
        ' query returns no row, CodEmitente stays "" and no row is flagged.
        If NanoBanco = "0" Then
            Dim TabelaEmitente As DataTable = CarregarDataTable("SELECT EmitentePadrao FROM Config WHERE Codigo = " & CodConfig)
            If TabelaEmitente.Rows.Count > 0 Then
                CodEmitente = TabelaEmitente.Rows(0)("EmitentePadrao").ToString
            End If
        Else
            If Mensalista = True Then
                Dim Tab As DataTable = CarregarDataTable("SELECT Codigo FROM ConfigNfe WHERE Padrao = True")
                If Tab.Rows.Count > 0 Then
                    CodEmitente = Tab.Rows(0)("Codigo").ToString
                End If
            Else
                CodEmitente = "1"
            End If
        End If

        Tabela = CarregarDataTable("SELECT Codigo, Padrao, Razao, CNPJ, IE, CRT FROM ConfigNfe")
        tbEmitente.Rows.Clear()
        With tbEmitente.Rows
            ' Rows are added and then addressed by index Cont, so tbEmitente must be cleared
            ' first. The match is a string comparison: with codes "1" and "2" and a default of
            ' "2", row 0 gets False and row 1 gets True.
            For Cont = 0 To Tabela.Rows.Count - 1
                .Add()
                .Item(Cont).Item("Codigo") = Tabela.Rows(Cont).Item("Codigo").ToString
                If Tabela.Rows(Cont).Item("Codigo").ToString = CodEmitente Then
                    Padrao = True
                Else
                    Padrao = False
                End If
                .Item(Cont).Item("Padrao") = Padrao
                .Item(Cont).Item("Razao") = Tabela.Rows(Cont).Item("Razao").ToString
                .Item(Cont).Item("CNPJ") = Tabela.Rows(Cont).Item("CNPJ").ToString
                .Item(Cont).Item("IE") = Tabela.Rows(Cont).Item("IE").ToString
                .Item(Cont).Item("CRT") = Tabela.Rows(Cont).Item("CRT").ToString
            Next
        End With
        ' Only exactly one emitter hides the tab; with zero rows the tab stays visible.
        If Tabela.Rows.Count = 1 Then
            tabEmitente.PageVisible = False
        End If
    End Sub
    ''' <summary>
    ''' Resumes an unfinished note for the current emitter. For "AGUARDANDO" it hides the save and
    ''' order inputs and runs Consultar. For "PENDENTE" it rebuilds the order list, sets today's
    ''' date and recomputes the key.
    ''' </summary>
    Private Sub ConsultarNotaPendente()
        Dim Tab As DataTable

        Dim Cont As Integer
        Dim CodPed As String


        ' Only the first returned row is used, and the query has no ORDER BY, so with several
        ' unfinished notes the database row order decides which one loads.
        Tab = CarregarDataTable("SELECT CodOrdem, Status FROM TotalNfe where Status <> 'OK' and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'")

        If Tab.Rows.Count > 0 Then
            If Not Tab.Rows(0).Item("CodOrdem").ToString = "" Then
                Me.CarregaForm2(Tab.Rows(0).Item("CodOrdem").ToString)
                strStatus = Tab.Rows(0).Item("Status").ToString
                If strStatus = "AGUARDANDO" Then
                    btnSalvar.Visibility = BarItemVisibility.Never
                    lblCodPed.Visible = False
                    txtCodPed.Visible = False
                    btnConsulta.Visible = False
                    Consultar()
                Else
                    If strStatus = "PENDENTE" Then

                        Dim tabela As DataTable

                        If NanoBanco = "0" Then
                            tabela = Nothing
                            ' Both branches alias their column as CodPed, so the loop below reads
                            ' a single name.
                            Select Case NanoSegmento
                                Case "0"
                                    tabela = CarregarDataTable("SELECT Cod as CodPed FROM Total where CodNfe = " & Tab.Rows(0).Item("CodOrdem").ToString & " and CodConfig = " & CodConfig)
                                Case "1"
                                    tabela = CarregarDataTable("SELECT CodOrdem as CodPed FROM Total where CodNfe = " & Tab.Rows(0).Item("CodOrdem").ToString & " and CodConfig = " & CodConfig)
                            End Select
                            ' Non-empty codes are appended, comma-separated, to whatever txtCodPed
                            ' already holds. For example, codes 15, "" and 17 with an empty box
                            ' give "15,17".
                            For Cont = 0 To tabela.Rows.Count - 1
                                CodPed = tabela.Rows(Cont).Item("CodPed").ToString
                                If Not CodPed = "" Then
                                    If txtCodPed.Text = "" Then
                                        txtCodPed.Text = CodPed
                                    Else
                                        txtCodPed.Text += "," & CodPed
                                    End If
                                End If
                            Next
                        End If
                        dtDEmi.Text = Date.Today
                        GerarChave()
                        XtraTabControl1.SelectedTabPageIndex = 3
                        XtraTabControl1.SelectedTabPageIndex = 1
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' If TotalNfe already has a row for the current strCodOrdem, emitter and StatusEmitente, a new
    ''' number is taken through GerarCodigoNFE.
    ''' </summary>
    Private Sub VerificarUltimaNota()
        Dim Tab As DataTable
        Tab = CarregarDataTable("SELECT Codigo FROM TotalNfe where CodOrdem = " & strCodOrdem & " and CodEmitente = " & CodEmitente & " and StatusEmitente = '" & StatusEmitente & "'")
        If Tab.Rows.Count > 0 Then
            GerarCodigoNFE()
        End If
    End Sub
    ''' <summary>
    ''' Stores the next "Nfe" code for CodEmitente in strCodOrdem and shows it padded to nine
    ''' digits, so "123" becomes "000000123". CInt throws if the code is not numeric. GerarChave
    ''' runs after the number is updated so the key uses it.
    ''' </summary>
    Private Sub GerarCodigoNFE()

        strCodOrdem = GerarCodigoOrdens("Nfe", CodEmitente)
        txtNumNF.Text = Format(CInt(strCodOrdem), "000000000")

        GerarChave()

    End Sub

    Private Sub frmEmisaoNfe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboTipoAmb.Enabled = False
        ' When the connection test fails the handler returns at once, leaving the form unfilled
        ' and cboTipoAmb disabled.
        If TesteConexao() = False Then
            Exit Sub
        End If

        If NanoSegmento = "0" Then
            lblCodPed.Text = "Nº Pedido"
            ' Item 2 is removed before items 0 and 1 are relabelled, so only two options remain
            ' for NanoSegmento "0".
            rdgNfe.Properties.Items.Remove(rdgNfe.Properties.Items(2))
            rdgNfe.Properties.Items(0).Description = "Pedido"
            rdgNfe.Properties.Items(1).Description = "Manual"
            rdgNfe.Size = New Size(160, 20)
            rdgNfe.Location = New Point(30, 12)
            Panel2.Location = New Point(176, 9)
            lblCodPed.Location = New Point(183, 16)
            txtCodPed.Size = New Size(127, 21)
            txtCodPed.Location = New Point(243, 12)
        End If

        AtualizarForm()
        Limpar()
        Timer1.Start()

        cboTipoRef.SelectedIndex = -1

        rdgNfe.SelectedIndex = 0

        cboIndPag.SelectedIndex = 0

        ' The number is generated after Limpar; in "CADASTRA" mode ConsultarNotaPendente may later
        ' load a different note.
        GerarCodigoNFE()

        If Not PorValorAproximado = "" Then
            lblTotalAproximado.Visible = False
            GaugeControl3.Visible = False
        End If

        ' With fewer than two grid rows the emitter panel and its label are hidden.
        If GridView1.RowCount < 2 Then
            pnlEmitente.Visible = False
            lblEmitente.Visible = False
        End If

        ' Only the exact string "2.00" disables the four indicator combos and hides XtraTabPage9;
        ' any other value enables them.
        If VersaoXml = "2.00" Then
            cboIdDest.Enabled = False
            cboIndFinal.Enabled = False
            cboIndPres.Enabled = False
            cboIndIEDest.Enabled = False
            XtraTabPage9.PageVisible = False
        Else
            cboIdDest.Enabled = True
            cboIndFinal.Enabled = True
            cboIndPres.Enabled = True
            cboIndIEDest.Enabled = True
            XtraTabPage9.PageVisible = True
        End If

        ' Each of the three view modes runs Consultar and hides save and emit, then shows only the
        ' buttons for that mode.
        If Me.Tag = "CONSULTA" Or Me.Tag = "CANCELAMENTO" Or Me.Tag = "CCE" Then

            Consultar()

            btnSalvar.Visibility = BarItemVisibility.Never
            btnEmitir.Visibility = BarItemVisibility.Never


            Select Case Me.Tag
                Case "CONSULTA"

                    btnVisualizarDanfe.Visibility = BarItemVisibility.Always
                    btnGerarXml.Visibility = BarItemVisibility.Always

                Case "CANCELAMENTO"
                    btnCancelamento.Visibility = BarItemVisibility.Always
                Case "CCE"

                    btnCce.Visibility = BarItemVisibility.Always
            End Select
            Me.Text = "Consulta da NF-e"

        End If

        cboNat.Properties.Items.Clear()
        ' NatOpe is loaded through PreencherOrdenado or PreencherOrdenadoAccess depending on
        ' NanoBanco, and the three register buttons are hidden only when it is "0".
        If NanoBanco = "0" Then
            PreencherOrdenado("NatOpe", cboNat, 1, "Descricao")
            btnCadCli.Visible = False
            btnCadProd.Visible = False
            btnCadTransp.Visible = False
        Else
            PreencherOrdenadoAccess("NatOpe", cboNat, 1, "Descricao")
        End If

        ' ConsultarNotaPendente runs before the NanoBanco "1" hiding. For non-Mensalista users,
        ' VerificarQtdNotas is then checked against the CNPJ in txtCNPJ.
        If Me.Tag = "CADASTRA" Then
            ConsultarNotaPendente()
            If NanoBanco = "1" Then
                rdgNfe.Visible = False
                lblCodPed.Visible = False
                txtCodPed.Visible = False
                btnConsulta.Visible = False
                Panel1.Visible = False
                Panel2.Visible = False
                If Mensalista = False Then
                    If VerificarQtdNotas(txtCNPJ.Text) = False Then
                        Exit Sub
                    End If
                End If
            End If
        End If



    End Sub


End Class
