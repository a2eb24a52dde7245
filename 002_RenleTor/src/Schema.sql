-- RenleTor database, T-SQL (SQL Server), at the version before clsBanco.GerenciaTabelas:
-- the columns that GerenciaTabelas adds with ALTER TABLE ... ADD are left out, and the columns it
-- alters keep their older types (ConfigNfe.NatOp/TZDCce, TotalNfe.NatOp/CodVenda, ItensNfe.VUnCom).
-- ConfigNfe starts empty: the 1.0.1 block inserts the default issuer, and at the first login
-- GerenciaTabelas brings the database up to 2.0.5 (ConfigNfe.VerProc).
-- Seed: one store (Config, Codigo 1) and one user, login ADM, password SPFC (the login the
-- 1.0.2 block of GerenciaTabelas sets), level MASTER.

CREATE TABLE AjusteQtde (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodProd int NULL,
    Qtd decimal(15,3) NULL,
    Data smalldatetime NULL,
    Tabela varchar(20) NULL,
    CodConfig int NULL
);

CREATE TABLE Ativo (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nome varchar(100) NULL,
    Valor decimal(15,3) NULL,
    CodPadrao varchar(10) NULL
);

CREATE TABLE AtivoConsig (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdens int NULL,
    Nome varchar(100) NULL,
    Valor decimal(15,2) NULL,
    CodAtivo int NULL,
    CodPadrao varchar(10) NULL,
    CodConfig int NULL,
    Vencimento smalldatetime NULL,
    CodPedAut int NULL,
    Status varchar(15) NULL
);

CREATE TABLE Banco (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nome varchar(50) NULL,
    Saldo decimal(15,3) NULL,
    CodConfig int NULL
);

CREATE TABLE Bloqueios (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Principal varchar(60) NULL,
    Relatorios varchar(60) NULL
);

CREATE TABLE Caixa (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Motivo varchar(255) NULL,
    Caixa varchar(100) NULL,
    Credito varchar(2) NULL,
    Pagamento varchar(25) NULL,
    Valor decimal(15,3) NULL,
    Data smalldatetime NULL,
    CodConfig int NULL,
    CentroCusto varchar(80) NULL
);

CREATE TABLE Cce (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    Versao varchar(4) NULL,
    Id varchar(60) NULL,
    CUF varchar(2) NULL,
    TipoAmb varchar(1) NULL,
    Chave varchar(44) NULL,
    DEmi smalldatetime NULL,
    HEmi varchar(8) NULL,
    TZD varchar(6) NULL,
    TipoEvento varchar(6) NULL,
    NumSeqEvento varchar(3) NULL,
    CNPJ varchar(20) NULL,
    DescEvento varchar(60) NULL,
    Correcao varchar(max) NULL,
    CondUso varchar(max) NULL
);

CREATE TABLE CFOP (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    NatOper varchar(100) NULL,
    CFOP varchar(10) NULL
);

CREATE TABLE Cheque (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodPed varchar(10) NULL,
    Cliente varchar(150) NULL,
    Valor decimal(15,3) NULL,
    Vencimento smalldatetime NULL,
    Data smalldatetime NULL,
    Documento varchar(150) NULL,
    Banco varchar(100) NULL,
    Quem varchar(150) NULL,
    RecebidoOK bit NULL,
    Recebimento smalldatetime NULL,
    CodConfig int NULL
);

CREATE TABLE Cidade (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nome varchar(50) NULL,
    UF varchar(2) NULL,
    CodIBGE varchar(7) NULL
);

CREATE TABLE Cliente (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nome varchar(150) NULL,
    RGIE varchar(15) NULL,
    CPF varchar(25) NULL,
    Endereco varchar(150) NULL,
    Numero varchar(10) NULL,
    Complemento varchar(75) NULL,
    Bairro varchar(100) NULL,
    Cep varchar(20) NULL,
    Cidade varchar(80) NULL,
    Estado varchar(40) NULL,
    Telefone varchar(18) NULL,
    Fax varchar(18) NULL,
    Celular varchar(18) NULL,
    Email varchar(50) NULL,
    Data smalldatetime NULL,
    Fantasia varchar(80) NULL,
    Observacao nvarchar(max) NULL,
    Inadimplente bit NULL,
    Status varchar(1) NULL,
    Nascimento smalldatetime NULL,
    Sexo varchar(1) NULL,
    Limite varchar(18) NULL,
    Empresa varchar(100) NULL,
    TelEmpresa varchar(18) NULL,
    Salario varchar(18) NULL,
    Credito varchar(18) NULL,
    Marcas varchar(200) NULL,
    CodConfig int NULL,
    Pessoa1 varchar(100) NULL,
    Pessoa2 varchar(100) NULL,
    RG1 varchar(15) NULL,
    RG2 varchar(15) NULL,
    Inativo bit NULL,
    TempoTrabalho varchar(255) NULL,
    Moradia varchar(255) NULL,
    NomeConjuge varchar(255) NULL,
    TelConjuge varchar(255) NULL,
    Suframa varchar(255) NULL,
    CodMunicipio varchar(255) NULL,
    CodPais varchar(255) NULL,
    NomePais varchar(255) NULL,
    RG varchar(100) NULL
);

CREATE TABLE Comanda (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdens int NULL,
    CodComanda varchar(25) NULL,
    CodProd int NULL,
    CodProdInterno varchar(50) NULL,
    Qtd decimal(15,3) NULL,
    ValorUnitario decimal(15,3) NULL,
    Data smalldatetime NULL,
    Status varchar(10) NULL,
    CodConfig int NULL,
    Produto varchar(100) NULL,
    Misto bit NULL,
    CodFunc int NULL,
    CodCli int NULL,
    Tipo varchar(10) NULL,
    Opcoes nvarchar(max) NULL,
    Obs nvarchar(max) NULL,
    Entregador varchar(100) NULL,
    Troco decimal(15,3) NULL,
    Tempo varchar(20) NULL
);

CREATE TABLE Comissao (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    CodFunc int NULL,
    Funcionario varchar(100) NULL,
    ValorProduto decimal(15,3) NULL,
    Porcentagem decimal(15,3) NULL,
    ValorComissao decimal(15,3) NULL,
    Data smalldatetime NULL,
    Motivo varchar(150) NULL,
    Tipo varchar(1) NULL,
    CodConfig int NULL
);

CREATE TABLE Config (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Empresa varchar(100) NULL,
    Telefone varchar(100) NULL,
    Endereco varchar(100) NULL,
    CNPJ varchar(14) NULL,
    OrigemRelease varchar(100) NULL,
    Logo image NULL,
    VersaoNano varchar(5) NULL,
    EmiteCupom varchar(1) NULL,
    UsaTEF varchar(1) NULL,
    CaminhoDaPastaRemessa varchar(150) NULL,
    NumArqRM int NULL,
    TemImpressora bit NULL,
    Cidade varchar(80) NULL,
    ModeloCarne varchar(1) NULL,
    TipoNano varchar(1) NULL,
    PastaSinc varchar(150) NULL,
    Descricao varchar(100) NULL,
    GerarComissao bit NULL,
    ValidarCPF bit NULL,
    TemGuilhotina bit NULL,
    NomePCImpressora varchar(80) NULL,
    Tolerancia decimal(15,3) NULL,
    Juros decimal(15,3) NULL,
    EstoqueZerado bit NULL,
    AlterarParcelas bit NULL,
    Impressora varchar(50) NULL,
    Porta varchar(20) NULL,
    JurosParcela decimal(15,3) NULL,
    TipoDesc varchar(10) NULL,
    ImpCodBarra varchar(40) NULL,
    ValidarCep bit NULL,
    Credito varchar(18) NULL,
    PortaImpCodBarra varchar(70) NULL,
    TemGaveta bit NULL,
    DescontoMaximo varchar(18) NULL,
    Mensalista bit NULL,
    UsaNfe bit NULL,
    CaminhoPastaNfe varchar(150) NULL,
    ImpostoPorItem bit NULL,
    ImportarNfe bit NULL,
    CaminhoPastaNotaNfe varchar(150) NULL,
    SegViaRecibo bit NULL,
    BaixaPorLote bit NULL,
    CaminhoPastaXML varchar(100) NULL,
    CaminhoPastaPDF varchar(100) NULL,
    PafEcfNano bit NULL,
    ZeroCodProd bit NULL,
    ValorAproximado bit NULL,
    BalancaPor varchar(20) NULL,
    AltPrecoPedido bit NULL,
    DescricaoPedido varchar(max) NULL,
    AltNomePedido bit NULL,
    TrocoCaixa bit NULL,
    PedidoCompleto bit NULL,
    OcultarAutorizacao bit NULL,
    EstoqueSomado bit NULL,
    PorValorAproximado varchar(10) NULL
);

CREATE TABLE ConfigECF (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CNPJ varchar(20) NULL,
    IE varchar(20) NULL,
    Cliche varchar(max) NULL,
    Tipo varchar(10) NULL,
    Modelo varchar(20) NULL,
    Marca varchar(20) NULL,
    NumeroSerie varchar(20) NULL,
    NumeroECF varchar(20) NULL,
    VersaoSB varchar(20) NULL,
    DataSB varchar(20) NULL,
    MFAdicional varchar(20) NULL,
    ChavePublica varchar(max) NULL,
    ChavePrivada varchar(max) NULL,
    CodigoEquipamento varchar(20) NULL,
    CodConfig int NULL,
    Impressora varchar(20) NULL,
    Computador varchar(50) NULL
);

CREATE TABLE ConfigNfe (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Razao varchar(150) NULL,
    Fantasia varchar(150) NULL,
    CNPJ varchar(20) NULL,
    IE varchar(20) NULL,
    Endereco varchar(150) NULL,
    Bairro varchar(100) NULL,
    Numero varchar(10) NULL,
    Cidade varchar(80) NULL,
    CodMun varchar(10) NULL,
    Cep varchar(12) NULL,
    UF varchar(2) NULL,
    CodUF varchar(2) NULL,
    Pais varchar(50) NULL,
    CodPais varchar(10) NULL,
    CRT varchar(10) NULL,
    Telefone varchar(15) NULL,
    NatOp varchar(30) NULL,
    Mod varchar(5) NULL,
    Serie varchar(3) NULL,
    TipoNF varchar(1) NULL,
    TipoImp varchar(1) NULL,
    TipoEmi varchar(1) NULL,
    TipoAmb varchar(1) NULL,
    FinNfe varchar(1) NULL,
    ProcEmi varchar(1) NULL,
    VerProc varchar(20) NULL,
    ModFrete varchar(1) NULL,
    ObsCont varchar(max) NULL,
    VersaoCce varchar(4) NULL,
    TZDCce varchar(6) NULL,
    TipoEventoCce varchar(6) NULL,
    DescEventoCce varchar(60) NULL,
    CondUsoCce varchar(max) NULL,
    TipoAmbCce varchar(1) NULL,
    Mensalista bit NULL
);

CREATE TABLE ContaPagar (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodFor int NULL,
    TipoConta varchar(25) NULL,
    Valor decimal(15,3) NULL,
    FormaPagamento varchar(25) NULL,
    Parcelas varchar(2) NULL,
    ValorParcela decimal(15,3) NULL,
    Vencimento smalldatetime NULL,
    DataPagamento smalldatetime NULL,
    ValorPago decimal(15,3) NULL,
    Descricao nvarchar(max) NULL,
    PagoOK bit NULL,
    Pagamento varchar(25) NULL,
    NumeroDocumento varchar(25) NULL,
    TipoCusto varchar(1) NULL,
    Banco varchar(50) NULL,
    CodConfig int NULL,
    CentroCusto varchar(80) NULL
);

CREATE TABLE ContaReceber (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    DataVenda varchar(25) NULL,
    CodCli int NULL,
    Obs nvarchar(max) NULL,
    FormaPagamento varchar(25) NULL,
    Parcelas varchar(6) NULL,
    ValorParcela decimal(15,3) NULL,
    Vencimento smalldatetime NULL,
    ValorVenda decimal(15,3) NULL,
    ValorRecebido decimal(15,3) NULL,
    Recebimento smalldatetime NULL,
    RecebidoOK bit NULL,
    Pagamento varchar(25) NULL,
    NumeroDocumento varchar(25) NULL,
    TipoCusto varchar(1) NULL,
    Banco varchar(50) NULL,
    CodConfig int NULL,
    CodLojaBaixa int NULL,
    Vencimeto smalldatetime NULL,
    Cod int NULL
);

CREATE TABLE Descarte (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodProd int NULL,
    Qtde decimal(15,3) NULL,
    ValorUnitario decimal(15,3) NULL,
    Motivo varchar(100) NULL,
    Data smalldatetime NULL,
    CodFunc int NULL,
    CodConfig int NULL,
    Tamanho varchar(4) NULL
);

CREATE TABLE Devolucao (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodProd int NULL,
    Qtde decimal(15,3) NULL,
    CodCli int NULL,
    Data smalldatetime NULL,
    CodFunc int NULL,
    Motivo varchar(100) NULL,
    Valor decimal(15,3) NULL,
    Tamanho varchar(4) NULL,
    CodConfig int NULL
);

CREATE TABLE DuplicataNfe (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    Numero varchar(60) NULL,
    Data smalldatetime NULL,
    Valor varchar(18) NULL
);

CREATE TABLE Email (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Servidor varchar(200) NULL,
    Email varchar(200) NULL,
    Senha varchar(15) NULL
);

CREATE TABLE EntradaNF (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodTotNF int NULL,
    CodProd int NULL,
    Tamanho varchar(4) NULL,
    Qtd decimal(15,3) NULL,
    ValorUnitario decimal(15,3) NULL,
    ValorTotal decimal(15,3) NULL,
    Produto varchar(100) NULL,
    CodProdInterno varchar(50) NULL,
    ICMS varchar(18) NULL,
    Desconto varchar(18) NULL,
    IPI varchar(18) NULL,
    UnitarioImposto decimal(15,3) NULL,
    CodConfig int NULL,
    QtdTotal varchar(18) NULL,
    UM varchar(2) NULL,
    ValProd decimal(15,2) NULL,
    PorProd decimal(15,2) NULL,
    Setor varchar(80) NULL,
    Grupo varchar(80) NULL,
    MVaST varchar(18) NULL,
    PorICMS varchar(18) NULL,
    TipoProduto varchar(10) NULL
);

CREATE TABLE Estado (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nome varchar(50) NULL,
    UF varchar(2) NULL
);

CREATE TABLE Fornecedor (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nome varchar(255) NULL,
    CPF varchar(255) NULL,
    Endereco varchar(255) NULL,
    Numero varchar(255) NULL,
    Complemento varchar(255) NULL,
    Bairro varchar(255) NULL,
    Cep varchar(255) NULL,
    Cidade varchar(255) NULL,
    Estado varchar(255) NULL,
    Telefone varchar(255) NULL,
    Fax varchar(255) NULL,
    Celular varchar(255) NULL,
    Email varchar(255) NULL,
    Data smalldatetime NULL,
    IE varchar(255) NULL,
    Contato varchar(255) NULL,
    Site varchar(255) NULL,
    Fantasia varchar(255) NULL,
    Status varchar(255) NULL,
    Obs nvarchar(max) NULL,
    CodConfig int NULL,
    Tipo varchar(255) NULL,
    CodMunicipio varchar(255) NULL,
    CodPais varchar(255) NULL,
    NomePais varchar(255) NULL
);

CREATE TABLE Funcionario (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nome varchar(100) NULL,
    CPF varchar(25) NULL,
    RG varchar(12) NULL,
    Telefone varchar(18) NULL,
    Celular varchar(18) NULL,
    Endereco varchar(100) NULL,
    Bairro varchar(80) NULL,
    Cidade varchar(50) NULL,
    Nascimento smalldatetime NULL,
    Obs nvarchar(max) NULL,
    PorcComissao varchar(5) NULL,
    Funcao varchar(25) NULL,
    DataAdmissao varchar(18) NULL,
    DataDemissao varchar(18) NULL,
    Email varchar(50) NULL,
    Ativo bit NULL,
    Sangue varchar(15) NULL,
    Alergia varchar(80) NULL,
    CEP varchar(10) NULL,
    UF varchar(2) NULL,
    Complemento varchar(50) NULL,
    Num varchar(10) NULL,
    CodConfig int NULL
);

CREATE TABLE Futuro (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Data smalldatetime NULL,
    CodOrdem int NULL,
    Pagamento varchar(70) NULL,
    Total decimal(15,3) NULL,
    TotalDesconto decimal(15,3) NULL,
    CodConfig int NULL,
    Recebido bit NULL
);

CREATE TABLE Grupo (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nome varchar(80) NOT NULL UNIQUE,
    Tipo varchar(1) NULL,
    PortaImpressora varchar(80) NULL
);

CREATE TABLE ImpostoProduto (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodProd int NULL,
    ICMS decimal(15,3) NULL,
    IPI decimal(15,3) NULL,
    Tributacao varchar(1) NULL,
    Cst varchar(4) NULL,
    OrigemICMS varchar(1) NULL,
    IPPT varchar(1) NULL,
    Pesavel varchar(1) NULL,
    TipoFIA varchar(1) NULL,
    NCM varchar(10) NULL
);

CREATE TABLE Inutilizacao (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    NumInicial int NULL,
    NumFinal int NULL,
    Data smalldatetime NULL,
    Serie varchar(3) NULL,
    Motivo varchar(max) NULL
);

CREATE TABLE Inventario (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodProd int NULL,
    CodConfig int NULL,
    Qtd decimal(15,3) NULL,
    QtdAntiga decimal(15,3) NULL,
    ValorCusto decimal(15,2) NULL,
    Tamanho varchar(10) NULL,
    Status varchar(10) NULL,
    Data smalldatetime NULL
);

CREATE TABLE ItensConsig (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdens int NULL,
    Qtd decimal(15,3) NULL,
    CodigoProduto varchar(10) NULL,
    Produto varchar(150) NULL,
    ValorUnitario decimal(15,3) NULL,
    ValorTotal decimal(15,3) NULL,
    CodigoInterno varchar(50) NULL,
    Custo decimal(15,3) NULL,
    UM varchar(2) NULL,
    Tamanho varchar(10) NULL,
    CodConfig int NULL,
    TabelaPreco varchar(18) NULL
);

CREATE TABLE ItensNfe (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    CodProd int NULL,
    CodInterno varchar(50) NULL,
    CodBarra varchar(25) NULL,
    Produto varchar(100) NULL,
    NCM varchar(8) NULL,
    CFOP varchar(4) NULL,
    EXTIPI varchar(3) NULL,
    UCom varchar(5) NULL,
    QCom decimal(12,4) NULL,
    VUnCom numeric(15,2) NULL,
    VProd decimal(15,2) NULL,
    Origem varchar(1) NULL,
    CSTICMS varchar(3) NULL,
    ModBC varchar(1) NULL,
    VBCICMS varchar(18) NULL,
    RedBC varchar(10) NULL,
    ICMS varchar(18) NULL,
    ValICMS varchar(18) NULL,
    ModBCST varchar(1) NULL,
    RedBCST varchar(10) NULL,
    VBCST varchar(18) NULL,
    ICMSST varchar(18) NULL,
    ValICMSST varchar(18) NULL,
    MVaST varchar(18) NULL,
    CalcCred varchar(18) NULL,
    CodEnq varchar(5) NULL,
    CSTIPI varchar(2) NULL,
    VBCIPI varchar(18) NULL,
    PerIPI varchar(18) NULL,
    ValIPI varchar(18) NULL,
    CSTPIS varchar(3) NULL,
    VBCPIS varchar(18) NULL,
    PerPIS varchar(18) NULL,
    ValPIS varchar(18) NULL,
    CSTCOFINS varchar(3) NULL,
    VCBCOFINS varchar(18) NULL,
    PerCOFINS varchar(18) NULL,
    ValCOFINS varchar(18) NULL,
    VCalcCred varchar(18) NULL,
    ValAprox varchar(18) NULL
);

CREATE TABLE ItensReceita (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodigoInterno varchar(25) NULL,
    Qtd decimal(15,3) NULL,
    CodProd int NULL,
    CodProdInterno varchar(55) NULL,
    Custo decimal(15,3) NULL,
    Valor decimal(15,3) NULL,
    TipoValor varchar(10) NULL
);

CREATE TABLE Log (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Data varchar(25) NULL,
    CodUser int NULL,
    Antigo varchar(150) NULL,
    Novo varchar(150) NULL,
    Coluna varchar(50) NULL,
    Tabela varchar(30) NULL,
    Motivo varchar(10) NULL,
    CodConfig int NULL
);

CREATE TABLE MovimentoBancario (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodBanco int NULL,
    TipoMovimento varchar(10) NULL,
    Valor decimal(15,3) NULL,
    Data smalldatetime NULL,
    Observacao nvarchar(max) NULL,
    CodConfig int NULL
);

CREATE TABLE NatOpe (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Descricao varchar(60) NULL
);

CREATE TABLE Nfe (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodProd int NULL,
    EXTIPI varchar(3) NULL,
    Genero varchar(2) NULL,
    UnidTrib varchar(6) NULL,
    ValTrib varchar(16) NULL,
    QtdTrib varchar(12) NULL,
    MIPI varchar(1) NULL,
    QtdN varchar(12) NULL,
    CST varchar(3) NULL,
    Origem varchar(1) NULL,
    ModBC varchar(1) NULL,
    ICMS varchar(10) NULL,
    RedBC varchar(10) NULL,
    ModBCST varchar(1) NULL,
    RedBCST varchar(10) NULL,
    MVaST varchar(10) NULL,
    ICMSST varchar(10) NULL,
    NCM varchar(8) NULL,
    Regime varchar(30) NULL,
    CalculoCred varchar(10) NULL,
    UnidCom varchar(6) NULL,
    ValCom varchar(16) NULL,
    CFOP varchar(4) NULL
);

CREATE TABLE Operador (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Operador varchar(200) NULL,
    Tipo varchar(20) NULL,
    Entrada decimal(15,2) NULL,
    Data smalldatetime NULL,
    CodConfig int NULL,
    CodConfigECF int NULL
);

CREATE TABLE Ordem (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodConfig int NULL
);

CREATE TABLE OrdemTrans (
    Codigo int NULL,
    CodConfig int NULL
);

CREATE TABLE Ordens (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Cod int NULL,
    Tabela varchar(25) NULL,
    CodConfig int NULL
);

CREATE TABLE Pagamento (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Descricao varchar(25) NULL,
    Dias varchar(3) NULL,
    Desconto varchar(5) NULL,
    Prazo bit NULL,
    FormaPagamento varchar(15) NULL,
    IrCaixa varchar(3) NULL,
    CodBanco int NULL
);

CREATE TABLE Pais (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nome varchar(50) NULL,
    Sigla varchar(2) NULL,
    CodIBGE varchar(4) NULL
);

CREATE TABLE Pedido (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    Qtd decimal(15,3) NULL,
    CodProd int NULL,
    Produto varchar(150) NULL,
    ValorUnitario decimal(15,3) NULL,
    ValorTotal decimal(15,3) NULL,
    CodProdInterno varchar(50) NULL,
    CodFunc int NULL,
    Custo decimal(15,3) NULL,
    Tamanho varchar(4) NULL,
    UM varchar(6) NULL,
    Devolvido bit NULL,
    Lote varchar(20) NULL,
    TipoItens varchar(10) NULL,
    CodConfig int NULL,
    CodigoPeca varchar(100) NULL,
    CodigoProduto varchar(100) NULL,
    Cod int NULL,
    Autorizado bit NULL
);

CREATE TABLE ProdOpc (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Produto varchar(100) NULL,
    Valor decimal(15,3) NULL,
    Tipo varchar(100) NULL
);

CREATE TABLE Produto (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nome varchar(255) NULL,
    UnidadeMedida varchar(255) NULL,
    Valor decimal(15,3) NULL,
    ValorCusto decimal(15,3) NULL,
    Locacao varchar(255) NULL,
    CodigoInterno varchar(255) NULL,
    Porcentagens varchar(255) NULL,
    Fabricante varchar(255) NULL,
    Grupo varchar(255) NULL,
    Obs nvarchar(max) NULL,
    Data varchar(255) NULL,
    CodigoBarra varchar(255) NULL,
    NivelComboCodCF varchar(255) NULL,
    Desconto decimal(15,3) NULL,
    Setor varchar(255) NULL,
    Tipo varchar(255) NULL,
    CodProdFor varchar(255) NULL,
    Inativo bit NULL,
    TipoProduto varchar(100) NULL,
    Comissao varchar(100) NULL,
    Locacao2 varchar(100) NULL,
    CodConfig int NULL,
    CodigoPeca varchar(100) NULL,
    CodigoAut varchar(100) NULL
);

CREATE TABLE Qtde (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodProd int NULL,
    Tamanho varchar(255) NULL,
    QtdMinima decimal(15,3) NULL,
    Qtd decimal(15,3) NULL,
    Lote varchar(255) NULL,
    ValorCusto decimal(15,3) NULL,
    EmFalta varchar(255) NULL,
    Acabou bit NULL,
    CodConfig int NULL,
    DataFim smalldatetime NULL
);

CREATE TABLE R2 (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodUser int NULL,
    CRZ varchar(10) NULL,
    COO varchar(10) NULL,
    CRO varchar(10) NULL,
    DataMovimentacao smalldatetime NULL,
    DataEmissao smalldatetime NULL,
    HoraEmissao varchar(10) NULL,
    VendaBruta decimal(15,2) NULL,
    CodConfig int NULL,
    CodConfigECF int NULL
);

CREATE TABLE R3 (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodR2 int NULL,
    TotalizadorParcial varchar(10) NULL,
    ValorAcumulado decimal(15,2) NULL,
    CodConfig int NULL,
    CodConfigECF int NULL
);

CREATE TABLE R4 (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    CodUser int NULL,
    CCF varchar(10) NULL,
    COO varchar(10) NULL,
    DataEmissao smalldatetime NULL,
    Cancelado char(1) NULL,
    CodConfig int NULL,
    CodConfigECF int NULL
);

CREATE TABLE R6 (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodUser int NULL,
    GNF varchar(10) NULL,
    COO varchar(10) NULL,
    GRG varchar(10) NULL,
    CDC varchar(10) NULL,
    Denominacao char(2) NULL,
    Data smalldatetime NULL,
    Hora varchar(10) NULL,
    CodConfig int NULL,
    CodConfigECF int NULL
);

CREATE TABLE R7 (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodUser int NULL,
    COO varchar(10) NULL,
    CCF varchar(10) NULL,
    GNF varchar(10) NULL,
    Pagamento varchar(20) NULL,
    ValorPago decimal(15,2) NULL,
    Estorno char(1) NULL,
    ValorEstorno decimal(15,2) NULL,
    DataEmissao smalldatetime NULL,
    CodConfig int NULL,
    CodConfigECF int NULL
);

CREATE TABLE Recebimento (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    FormaPagamento varchar(10) NULL,
    Pagamento varchar(25) NULL,
    Documento varchar(80) NULL,
    Valor decimal(15,3) NULL,
    Data smalldatetime NULL,
    Obs nvarchar(max) NULL,
    CodConfig int NULL,
    CodigoPedido varchar(100) NULL
);

CREATE TABLE Receita (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodigoInterno varchar(50) NULL,
    Nome varchar(100) NULL,
    ValorVenda decimal(15,3) NULL,
    ValorCusto decimal(15,3) NULL,
    Obs nvarchar(max) NULL,
    CodConfig int NULL
);

CREATE TABLE RefNfe (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    Tipo varchar(20) NULL,
    Chave varchar(50) NULL,
    UF varchar(2) NULL,
    Emissao varchar(5) NULL,
    CNPJ varchar(18) NULL,
    Modelo varchar(2) NULL,
    Serie varchar(3) NULL,
    Numero varchar(9) NULL
);

CREATE TABLE Registro (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Computador varchar(255) NULL
);

CREATE TABLE Representante (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodFor int NULL,
    Nome varchar(100) NULL,
    Tel1 varchar(18) NULL,
    Tel2 varchar(18) NULL,
    Web varchar(50) NULL,
    CPFFor varchar(100) NULL
);

CREATE TABLE TabelaIBPT (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    NCM varchar(10) NULL,
    Ex varchar(3) NULL,
    AliqNac decimal(15,3) NULL,
    AliqImp decimal(15,3) NULL
);

CREATE TABLE Total (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    Data smalldatetime NULL,
    CodCli int NULL,
    Total decimal(15,3) NULL,
    Recebido decimal(15,3) NULL,
    Troco decimal(15,3) NULL,
    PorDesc decimal(15,3) NULL,
    ValDesc decimal(15,3) NULL,
    PorAcre decimal(15,3) NULL,
    ValAcre decimal(15,3) NULL,
    Custo decimal(15,3) NULL,
    EmitirCupom bit NULL,
    CodConfig int NULL,
    Hora varchar(5) NULL,
    StatusDAV varchar(20) NULL,
    NumDAV varchar(20) NULL,
    NFP bit NULL,
    CPFCliente varchar(25) NULL,
    Cod int NULL,
    CodigoPedido varchar(100) NULL,
    Status varchar(100) NULL,
    CPF varchar(100) NULL,
    Desconto varchar(30) NULL
);

CREATE TABLE TotalConsig (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdens int NULL,
    Data smalldatetime NULL,
    CodCli int NULL,
    Total decimal(15,3) NULL,
    Descricao nvarchar(max) NULL,
    Status varchar(10) NULL,
    Custo decimal(15,3) NULL,
    Desconto varchar(30) NULL,
    Entrega varchar(18) NULL,
    CodFunc int NULL,
    CodConfig int NULL
);

CREATE TABLE TotalEntradaNF (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    NumeroNF varchar(15) NULL,
    CodFor int NULL,
    Total decimal(15,3) NULL,
    Obs varchar(max) NULL,
    Data smalldatetime NULL,
    EstoqueOK bit NULL,
    Lote varchar(15) NULL,
    Desconto varchar(30) NULL,
    Tipo varchar(1) NULL,
    Serie varchar(4) NULL,
    ValorFrete varchar(18) NULL,
    ValorSeguro varchar(18) NULL,
    OutrasDespesas varchar(18) NULL,
    ICMS varchar(18) NULL,
    IPI varchar(18) NULL,
    CodConfig int NULL
);

CREATE TABLE TotalNfe (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    CodNF varchar(10) NULL,
    NumNF varchar(10) NULL,
    Chave varchar(44) NULL,
    IndPag varchar(10) NULL,
    DEmi smalldatetime NULL,
    DEntSai smalldatetime NULL,
    HEntSai varchar(8) NULL,
    DCont varchar(15) NULL,
    HCont varchar(10) NULL,
    JustCont varchar(max) NULL,
    CDV varchar(2) NULL,
    CodCli int NULL,
    VBC decimal(15,2) NULL,
    VICMS decimal(15,2) NULL,
    VBCST decimal(15,2) NULL,
    VST decimal(15,2) NULL,
    VProd decimal(15,2) NULL,
    VFrete decimal(15,2) NULL,
    VSeg decimal(15,2) NULL,
    VDesc decimal(15,2) NULL,
    VII decimal(15,2) NULL,
    VIPI decimal(15,2) NULL,
    VPIS decimal(15,2) NULL,
    VCOFINS decimal(15,2) NULL,
    VOutro decimal(15,2) NULL,
    VNF decimal(15,2) NULL,
    NatOp varchar(30) NULL,
    TipoNF varchar(1) NULL,
    TipoImp varchar(1) NULL,
    TipoEmi varchar(1) NULL,
    TipoAmb varchar(1) NULL,
    FinNfe varchar(1) NULL,
    ProcEmi varchar(1) NULL,
    VerProc varchar(20) NULL,
    ModFrete varchar(1) NULL,
    ObsFisco varchar(max) NULL,
    ObsCont varchar(max) NULL,
    CodForn int NULL,
    Placa varchar(7) NULL,
    UFVei varchar(2) NULL,
    RNTC varchar(20) NULL,
    NomeTrans varchar(150) NULL,
    CNPJTrans varchar(18) NULL,
    IETrans varchar(20) NULL,
    EndTrans varchar(150) NULL,
    BairroTrans varchar(80) NULL,
    NumTrans varchar(10) NULL,
    UFTrans varchar(2) NULL,
    CidadeTrans varchar(50) NULL,
    CodVenda varchar(20) NULL,
    Serie varchar(3) NULL,
    NumFatura varchar(60) NULL,
    ValOrigFatura varchar(18) NULL,
    ValDescFatura varchar(18) NULL,
    ValLiqFatura varchar(18) NULL,
    Desconto varchar(30) NULL
);

CREATE TABLE Transferencia (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    CodLoja int NULL,
    CodUserSaida int NULL,
    CodProd int NULL,
    CodUserEntrada int NULL,
    Qtd decimal(15,3) NULL,
    Tamanho varchar(5) NULL,
    ValorCusto decimal(15,3) NULL,
    Data smalldatetime NULL,
    Status varchar(10) NULL,
    EntSai varchar(1) NULL,
    Lote varchar(20) NULL,
    CodConfig int NULL
);

CREATE TABLE Tributos (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodProd int NULL,
    CSTIPI varchar(2) NULL,
    PerIPI varchar(18) NULL,
    CodEnq varchar(5) NULL,
    CSTPIS varchar(2) NULL,
    PerPIS varchar(18) NULL,
    CSTCOFINS varchar(2) NULL,
    PerCOFINS varchar(18) NULL
);

CREATE TABLE Usuario (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Login varchar(20) NULL,
    Nome varchar(80) NULL,
    Nivel varchar(15) NULL,
    Senha varchar(10) NULL,
    Principal varchar(100) NULL,
    Consultas varchar(30) NULL,
    Relatorios varchar(100) NULL,
    Skin varchar(20) NULL,
    PlanoFundo image NULL,
    FundoPadrao bit NULL,
    Exibicao varchar(1) NULL,
    CodConfig int NULL
);

CREATE TABLE VolumeNfe (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodOrdem int NULL,
    Qtde varchar(8) NULL,
    Especie varchar(60) NULL,
    Marca varchar(60) NULL,
    Numero varchar(60) NULL,
    PesoLiq varchar(18) NULL,
    PesoBruto varchar(18) NULL
);

CREATE TABLE Duplicata (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Ordem int NULL,
    Emissao smalldatetime NULL,
    Fatura varchar(15) NULL,
    Valor varchar(18) NULL,
    Vencimento smalldatetime NULL,
    Desconto varchar(5) NULL,
    DataDesconto smalldatetime NULL,
    Aceite smalldatetime NULL,
    Sacado varchar(100) NULL,
    CPF varchar(25) NULL
);

CREATE TABLE Lancamentos (
    Codigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Descricao varchar(80) NULL,
    Tipo varchar(1) NULL
);

INSERT INTO Config (Empresa, Telefone, Endereco, CNPJ, Cidade, Descricao, CaminhoPastaNfe,
    CaminhoPastaNotaNfe, CaminhoPastaXML, CaminhoPastaPDF, TemImpressora, GerarComissao, ValidarCPF, TemGuilhotina,
    EstoqueZerado, AlterarParcelas, ValidarCep, TemGaveta, Mensalista, UsaNfe, ImpostoPorItem, ImportarNfe,
    SegViaRecibo, BaixaPorLote, PafEcfNano, ZeroCodProd, ValorAproximado, AltPrecoPedido, AltNomePedido,
    TrocoCaixa, PedidoCompleto, OcultarAutorizacao, EstoqueSomado, PorValorAproximado, Tolerancia, Juros, JurosParcela)
VALUES ('MINHA EMPRESA', '', '', '', '', 'MATRIZ', 'NFe\CliProdEmissor',
    'NFe\Remessas', 'NFe\XML', 'NFe\PDF', 'False', 'False', 'True', 'False',
    'True', 'False', 'False', 'False', 'False', 'True', 'True', 'False',
    'False', 'False', 'False', 'False', 'False', 'False', 'False',
    'False', 'False', 'False', 'False', '', 0, 0, 0);

INSERT INTO Usuario (Login, Nome, Nivel, Senha, Skin, FundoPadrao, CodConfig)
VALUES ('ADM', 'ADMINISTRADOR', 'MASTER', 'SPFC', NULL, 'True', 1);
