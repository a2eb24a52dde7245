' Two form routines that change the screen's state without touching stored data. Consultar turns
' the form into a lookup-only view: it hides the issuer panel, relabels and shifts the code box,
' and disables the editing controls. Limpar clears the entry fields and the tbItens, tbRef and
' tbVol tables for a new entry. Both act on the same controls, and Limpar also resets form-level
' fields such as strStatus and the customer and supplier codes.
Imports System.Data
Imports Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Configuration.ConfigurationSettings
Imports System.Xml.XPath

Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Consultar()
        pnlEmitente.Visible = False
        lblEmitente.Visible = False
        rdgNfe.Visible = False
        lblCodPed.Text = "Número NF"
        ' The layout chains left to right: the box starts at x=81 and is 100 wide, so it ends at
        ' 181, and the button sits right after it at 182.
        lblCodPed.Location = New Point(12, 16)
        txtCodPed.Location = New Point(81, 12)
        btnConsulta.Location = New Point(182, 12)
        txtCodPed.Size = New Size(100, 21)

        Panel2.Visible = False
        Panel1.Visible = False

        ' Every input, add and delete control is disabled below, so the user can view a loaded
        ' record but not change it.
        txtCodPed.Enabled = False
        txtNumNF.Enabled = False
        dtDEmi.Enabled = False
        cboTipoNf.Enabled = False
        cboTipoImp.Enabled = False
        cboTipoAmb.Enabled = False
        cboFinalidade.Enabled = False
        cboProcEmi.Enabled = False
        cboNat.Enabled = False
        btnAddRef.Enabled = False
        btnExcluirRef.Enabled = False

        rdgDestinatario.Enabled = False
        txtCodPro.Enabled = False
        txtNomePro.Enabled = False
        txtQtd.Enabled = False
        txtValor.Enabled = False
        btnAdd.Enabled = False
        btnDelete.Enabled = False

        cboModFrete.Enabled = False
        memContribuinte.Enabled = False
        memFisco.Enabled = False
        cboTipoRef.Enabled = False

        cboIndPag.Enabled = False
        txtNumFatura.Enabled = False
        txtValOrigFatura.Enabled = False
        txtValDescFatura.Enabled = False
        txtValLiqFatura.Enabled = False
        txtNumDuplicata.Enabled = False
        dtDataDup.Enabled = False
        txtValDuplicata.Enabled = False
        btnAddDup.Enabled = False
        btnExcluirDup.Enabled = False
        txtDias.Enabled = False
        seParcela.Enabled = False

        txtDesconto.Enabled = False
        txtValorDesconto.Enabled = False
        txtFrete.Enabled = False
        txtDespesas.Enabled = False

        cboIdDest.Enabled = False
        cboIndFinal.Enabled = False
        cboIndPres.Enabled = False
        cboIndIEDest.Enabled = False
        dtEntSai.Enabled = False

        txtNomeCli.Enabled = False
        rdgDocCli.Enabled = False
        txtCPF.Enabled = False
        txtIECli.Enabled = False
        txtNumCli.Enabled = False
        txtEndCli.Enabled = False
        txtBairroCli.Enabled = False
        txtCepCli.Enabled = False
        cboUFCli.Enabled = False
        cboCidadeCli.Enabled = False
        txtTelCli.Enabled = False
        txtCodPaisCli.Enabled = False
        txtCodMunCli.Enabled = False
        cboPaisCli.Enabled = False
        cboIndIEDest.Enabled = False
        txtEmailCli.Enabled = False
        txtComplementoCli.Enabled = False

        btnAddCPF.Enabled = False
        txtCPFAut.Enabled = False
        rdgDoc.Enabled = False

        ' Grid columns are made read-only because disabling the add and delete buttons does not
        ' stop cell edits.
        colNumero2.OptionsColumn.ReadOnly = True
        colData.OptionsColumn.ReadOnly = True
        colValor.OptionsColumn.ReadOnly = True

        txtCodPed.Focus()


    End Sub

    ''' <summary>
    ''' Limpar resets the form for a new entry; it empties the item, reference and volume tables and
    ''' reloads the issuer rather than clearing it.
    ''' </summary>
    Private Sub Limpar()
        btnAddRef.Enabled = True

        ' A "PENDENTE" status survives the reset; any other value is blanked.
        If strStatus <> "PENDENTE" Then
            strStatus = ""
        End If

        bolCodigoBarraIncorreto = False
        ' Both codes are cleared to empty strings.
        intCodFor = ""
        intCodCli = ""
        memContribuinte.ResetText()
        CarregarEmitente()
        dtCont.ResetText()
        ' The time field is set to the literal "00:00:00" rather than emptied, so it always holds
        ' a full time value.
        txtHCont.Text = "00:00:00"
        memJustCont.ResetText()

        'ITENS
        tbItens.Rows.Clear()
        ' The totals use a comma as decimal separator, matching the "0,00" text used for freight
        ' and expenses below.
        txtTotal.Text = "0,00"
        txtTotalAproximado.Text = "0,00"
        txtTotalItens.Text = "0"

        '---CLIENTE---'
        txtNomeCli.ResetText()
        txtEmailCli.ResetText()
        txtComplementoCli.ResetText()
        ' Index 0 selects the first document option, and the same choice is made for
        ' rdgDestinatario further down.
        rdgDocCli.SelectedIndex = 0
        txtCPF.ResetText()
        txtIECli.ResetText()
        txtEndCli.ResetText()
        txtNumCli.ResetText()
        txtBairroCli.ResetText()
        txtCepCli.ResetText()
        cboCidadeCli.ResetText()
        cboUFCli.ResetText()
        txtTelCli.ResetText()
        txtCodPaisCli.ResetText()
        cboPaisCli.ResetText()
        txtCodMunCli.ResetText()

        '---TOTAIS---'
        txtTotalProduto.ResetText()
        txtBC.ResetText()
        txtBCST.ResetText()
        txtICMS.ResetText()
        txtICMSST.ResetText()
        txtIPI.ResetText()
        txtPIS.ResetText()
        txtCOFINS.ResetText()
        txtTotalNota.ResetText()

        memFisco.ResetText()
        ' Index -1 leaves the reference type with no selection.
        cboTipoRef.SelectedIndex = -1
        txtCodPed.ResetText()

        txtFrete.Text = "0,00"
        txtDespesas.Text = "0,00"

        rdgDestinatario.SelectedIndex = 0
        ' Tab indexes are zero-based, so 1 opens the second page.
        XtraTabControl1.SelectedTabPageIndex = 1
        tbRef.Rows.Clear()
        tbVol.Rows.Clear()
    End Sub


End Class
