' A DevExpress ribbon form whose constructor builds the designer components and whose Dispose
' releases them. It also holds the ribbon buttons and page groups, an imported shell call, and
' form-level flags, counters, threads and bitmaps.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports System.Threading
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Runtime.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDI
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs InitializeComponent so the designer-created ribbon items and the components container
    ''' exist before the form is used.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing, so it is checked first. When Dispose is reached
        ' with disposing False, only the base cleanup runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, after the form's own components are released.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnBackup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGerarArquivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCobrança As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgLicenca As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCadEmit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCorrigirNfe2 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Declare with an Alias binds to the ANSI ShellExecuteA entry point of shell32.dll, so the
    ''' String arguments are marshaled as ANSI text.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Long, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Long) As Long

#Region "Variaveis"
    Private frm As Form
    Private intCont, intContControle As Integer
    Private bolLeave As Boolean = False
    Private bolSistemaBloqueado As Boolean = False
    Private bolTrocarUser As Boolean = False
    Private bolTrocarUsuario As Boolean = False
    Private bolDigitaCNPJ As Boolean = False
    Private strAviso As String = ""

    ''' <summary>
    ''' Kept as a field so the thread reference outlives any single method that uses it.
    ''' </summary>
    Private mThreadControle As Thread
    Private intContImagem As Integer = 0

    Private mThreadImagem1 As Thread
    Private tImage, tImage2 As Bitmap

    Private bolAvisoImagem As Boolean = False
#End Region

End Class
