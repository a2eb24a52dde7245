' Builds the form's designer controls on construction and releases its designer component
' container on disposal, alongside flags kept as state for the rest of the form.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions
Imports System.Drawing.Printing
Imports ConsultaCadastro.ReceitaWsService
Imports ConsultaCadastro

Partial Public Class frmEmisaoNfe
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Private bolJaPassou As Boolean = False
    Private bolSalvar As Boolean = False
    Public strArquivoProcessado As String = ""
    Public bolCodigoBarraIncorreto As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on explicit disposal, not from a finalizer;
        ' base disposal runs afterwards in either case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
