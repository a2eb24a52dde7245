Imports System.Security.Cryptography.X509Certificates

''' <summary>
''' Variáveis globais da aplicação: conexão, sessão do usuário, configuração da loja,
''' emitente e pastas de trabalho. Preenchidas pelo login, pelo MDI e pela tela de emissão.
''' </summary>
Public Module modFuncoes

#Region "Conexões"
    ' "0" = SQL Server, "1" = Access
    Public NanoBanco As String = "0"
    ' "0" = Automotivo, "1" = Commerce
    Public NanoSegmento As String = "0"
    ''' <summary>
    ''' The connection settings are read from My.Settings when the module initializes.
    ''' </summary>
    Public StringDeConexao As String = My.Settings.StringDeConexao
    Public NomeDoBancoSql As String = My.Settings.NomeDoBancoSql
    Public StringOnline As String = My.Settings.StringOnline
    Public ErroConexaoOnline As Boolean = False
#End Region

#Region "Erros de SQL (frmErro)"
    Public MensagemDeErro As String = ""
    Public ComandoOK As Boolean = False
    Public NovoComandoSQL As String = Nothing
    Public StringSQLComErro As String = ""
    ''' <summary>
    ''' frmSenhaExcluir sets this to True after a valid MASTER password. Nothing in that form sets
    ''' it back to False.
    ''' </summary>
    Public bolSenhaOK As Boolean = False
#End Region

#Region "Sessão"
    ''' <summary>
    ''' CodUser is the Codigo of the logged-in user. frmSenha and frmUsuarios use it to find that
    ''' user's own row.
    ''' </summary>
    Public CodUser As Integer
    Public Login As String = ""
    ''' <summary>
    ''' frmSenha and frmUsuarios update Login and Senha after they rewrite the stored row, so these
    ''' copies keep matching the database.
    ''' </summary>
    Public Senha As String = ""
    Public UserNano As String = ""
    Public Nivel As String = ""
    Public Master As Boolean = False
    Public SkinDoUsuario As String = ""
    Public SistemaBloqueado As Boolean = False
#End Region

#Region "Sistema e empresa"
    Public NomeSistema As String = "RenleTor"
    Public VersaoDoSistemaProjeto As String = My.Application.Info.Version.ToString(3)
    Public VersaoDoSistemaBanco As String = ""
    ''' <summary>
    ''' CodConfig is the current store. frmProduto filters on it, and frmUsuarios uses it as the
    ''' default store for new users and the fallback store on save.
    ''' </summary>
    Public CodConfig As Integer = 1
    Public QtdeLoja As Integer
    Public NomeEmpresa As String = ""
    Public EmpresaBeltetor As String = ""
    Public DescricaoEmpresa As String = ""
    Public CNPJEmpresa As String = ""
    Public Mensalista As Boolean = False
    Public ImpostoPorItem As Boolean = False
    ''' <summary>
    ''' When this is True, frmProduto drops the store filter and lists products by type only.
    ''' </summary>
    Public EstoqueSomado As Boolean = False
    Public PorValorAproximado As String = ""
    Public DeOlhoNoImposto As Boolean = False
    Public LogoTipo As Image
    Public ValidarCep As Boolean = True
    Public EmiteNFE As Boolean = True
    Public bolEstoqueBloqueado As Boolean = False
    Public AcrescentarZeroCodProd As Boolean = False
#End Region

#Region "Emitente e NF-e"
    Public CodEmitente As String = "1"
    Public StatusEmitente As String = ""
    Public CNPJEmitente As String = ""
    Public CertificadoDigital As String = ""
    Public certificate As X509Certificate2
    Public EmailNfe As Object
    Public URLNfe As String = ""
    Public VersaoXml As String = ""
    Public VersaoXmlEvento As String = ""
    Public VersaoXmlInutilizacao As String = ""
    Public VersaoXmlConsulta As String = ""
    Public VersaoXmlAutorizacao As String = ""
#End Region

#Region "Pastas"
    Public PastaRemessas As String = ""
    Public PastaCliProdEmissor As String = ""
    Public PastaAutorizadas As String = ""
    Public PastaAssinadas As String = ""
    Public PastaNotas As String = ""
    Public PastaArquivos As String = ""
    Public PastaWebServices As String = ""
    Public PastaBackup As String = ""
#End Region

#Region "Retorno das telas de pesquisa"
    ''' <summary>
    ''' A value of -1 means no product was chosen. frmProduto writes it only when a row is selected
    ''' and never resets it, so a cancel keeps whatever value it held before the form opened.
    ''' </summary>
    Public CodigoDoProduto As Integer = -1
    Public CodigoDoCliente As Integer?
    Public CodigoDoFornecedor As Integer?
    Public ConsultaPedido As String = ""
    Public ConsultaNFE As String = ""
    Public bolSalvo As Boolean = False
#End Region

End Module
