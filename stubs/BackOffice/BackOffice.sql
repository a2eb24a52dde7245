-- Stand-in for the back-office system that shares RenleTor's database in SQL Server mode: the data it would
-- have registered (store, issuer, customers, products with their taxes, invoiced orders), loaded by
-- stubs/services.sh into a new database right after 002_RenleTor/src/Schema.sql. T-SQL, pre-migration columns only.

-- The store (Config row 1 of Schema.sql); its NF-e folders stay as Schema.sql has them.
UPDATE Config SET Empresa = 'EMPRESA TESTE LTDA', CNPJ = '11222333000181', Telefone = '1933330000',
    Endereco = 'RUA UM, 100 - CENTRO', Cidade = 'INDAIATUBA' WHERE Codigo = 1;

-- The store's issuer (ConfigNfe Codigo 1), as the test certificate names it; homologation; VerProc NULL.
INSERT INTO ConfigNfe (Razao, Fantasia, CNPJ, IE, Endereco, Bairro, Numero, Cidade, CodMun, Cep, UF, CodUF, Pais, CodPais,
    CRT, Telefone, NatOp, Mod, Serie, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, ModFrete, TZDCce)
VALUES ('EMPRESA TESTE LTDA', 'EMPRESA TESTE', '11.222.333/0001-81', '123.456.789.110', 'RUA UM', 'CENTRO', '100', 'INDAIATUBA',
    '3520509', '13330-000', 'SP', '35', 'BRASIL', '1058', '1', '1933330000', 'VENDA', '55', '1', '1', '1', '1', '2', '1', '0',
    '9', '-03:00');

-- Customers: a person in SP (Cliente 1) and a company in MG with its IE in RG (Cliente 2).
INSERT INTO Cliente (Nome, RG, CPF, Endereco, Numero, Bairro, Cep, Cidade, Estado, Telefone, Email, CodMunicipio, CodPais,
    NomePais, Inadimplente, Inativo, CodConfig)
VALUES ('JOSE DA SILVA', '12.345.678-9', '529.982.247-25', 'RUA CANDELARIA', '250', 'CENTRO', '13330-250', 'INDAIATUBA', 'SP',
    '1938750000', 'jose.silva@example.com', '3520509', '1058', 'BRASIL', 0, 0, 1);
INSERT INTO Cliente (Nome, RG, CPF, Endereco, Numero, Bairro, Cep, Cidade, Estado, Telefone, Email, CodMunicipio, CodPais,
    NomePais, Inadimplente, Inativo, CodConfig)
VALUES ('AUTO PECAS HORIZONTE LTDA', '062.123.456/0010', '45.678.912/0001-55', 'AVENIDA AFONSO PENA', '1500', 'CENTRO',
    '30130-010', 'BELO HORIZONTE', 'MG', '3132220000', 'compras@example.com', '3106200', '1058', 'BRASIL', 0, 0, 1);

-- Products (Produto 1 to 3), typed on the NF-e screen by CodigoPeca; CodigoAut keys their tax rows.
INSERT INTO Produto (Nome, UnidadeMedida, Valor, ValorCusto, CodigoBarra, Desconto, Tipo, TipoProduto, CodConfig, CodigoPeca,
    CodigoAut, Inativo)
VALUES ('PARAFUSO SEXTAVADO M8 X 40', 'UN', 1.20, 0.55, '7891234500014', 0, 'REVENDA', 'PRODUTO', 1, '1001', '1001', 0);
INSERT INTO Produto (Nome, UnidadeMedida, Valor, ValorCusto, CodigoBarra, Desconto, Tipo, TipoProduto, CodConfig, CodigoPeca,
    CodigoAut, Inativo)
VALUES ('FILTRO DE OLEO', 'UN', 32.90, 18.00, '7891234500021', 0, 'REVENDA', 'PRODUTO', 1, '1002', '1002', 0);
INSERT INTO Produto (Nome, UnidadeMedida, Valor, ValorCusto, CodigoBarra, Desconto, Tipo, TipoProduto, CodConfig, CodigoPeca,
    CodigoAut, Inativo)
VALUES ('PASTILHA DE FREIO DIANTEIRA', 'UN', 89.90, 52.00, '', 0, 'REVENDA', 'PRODUTO', 1, '1003', '1003', 0);

-- PIS and COFINS of each product (Tributos.CodProd = Produto.CodigoAut).
INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS) VALUES (1001, '', '', '', '01', '1,65', '01', '7,60');
INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS) VALUES (1002, '', '', '', '01', '1,65', '01', '7,60');
INSERT INTO Tributos (CodProd, CSTIPI, PerIPI, CodEnq, CSTPIS, PerPIS, CSTCOFINS, PerCOFINS) VALUES (1003, '', '', '', '01', '1,65', '01', '7,60');

-- ICMS (Simples Nacional CSOSN 102), NCM and CFOP of each product (Nfe.CodProd = Produto.CodigoAut).
INSERT INTO Nfe (CodProd, EXTIPI, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, ICMSST, NCM, CFOP, CalculoCred)
VALUES (1001, '', '102', '0', '3', '0', '', '4', '', '', '', '73181500', '5102', '');
INSERT INTO Nfe (CodProd, EXTIPI, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, ICMSST, NCM, CFOP, CalculoCred)
VALUES (1002, '', '102', '0', '3', '0', '', '4', '', '', '', '84212300', '5102', '');
INSERT INTO Nfe (CodProd, EXTIPI, CST, Origem, ModBC, ICMS, RedBC, ModBCST, RedBCST, MVaST, ICMSST, NCM, CFOP, CalculoCred)
VALUES (1003, '', '102', '0', '3', '0', '', '4', '', '', '', '87083090', '5102', '');

-- Invoiced orders: order 1 (Total Codigo 1) for the person, order 2 (Total Codigo 2) for the company.
INSERT INTO Total (Data, Total, Desconto, Status, CPF, CodConfig, Cod) VALUES ('2026-12-10', 44.90, '', 'Faturado', '529.982.247-25', 1, 1);
INSERT INTO Total (Data, Total, Desconto, Status, CPF, CodConfig, Cod) VALUES ('2026-12-14', 425.40, '', 'Faturado', '45.678.912/0001-55', 1, 2);

-- Items of order 1: 10 x 1,20 + 1 x 32,90 = 44,90.
INSERT INTO Pedido (Cod, Qtd, Produto, ValorUnitario, ValorTotal, CodigoPeca, CodigoProduto, Autorizado, CodConfig)
VALUES (1, 10, 'PARAFUSO SEXTAVADO M8 X 40', 1.20, 12.00, '1001', (SELECT Codigo FROM Produto WHERE CodigoAut = '1001'), 1, 1);
INSERT INTO Pedido (Cod, Qtd, Produto, ValorUnitario, ValorTotal, CodigoPeca, CodigoProduto, Autorizado, CodConfig)
VALUES (1, 1, 'FILTRO DE OLEO', 32.90, 32.90, '1002', (SELECT Codigo FROM Produto WHERE CodigoAut = '1002'), 1, 1);

-- Items of order 2: 2 x 32,90 + 4 x 89,90 = 425,40.
INSERT INTO Pedido (Cod, Qtd, Produto, ValorUnitario, ValorTotal, CodigoPeca, CodigoProduto, Autorizado, CodConfig)
VALUES (2, 2, 'FILTRO DE OLEO', 32.90, 65.80, '1002', (SELECT Codigo FROM Produto WHERE CodigoAut = '1002'), 1, 1);
INSERT INTO Pedido (Cod, Qtd, Produto, ValorUnitario, ValorTotal, CodigoPeca, CodigoProduto, Autorizado, CodConfig)
VALUES (2, 4, 'PASTILHA DE FREIO DIANTEIRA', 89.90, 359.60, '1003', (SELECT Codigo FROM Produto WHERE CodigoAut = '1003'), 1, 1);

-- Installments of order 2: two of 212,70.
INSERT INTO ContaReceber (Cod, Vencimeto, ValorParcela, CodConfig, CodCli)
VALUES (2, '2027-01-14', 212.70, 1, (SELECT Codigo FROM Cliente WHERE CPF = '45.678.912/0001-55'));
INSERT INTO ContaReceber (Cod, Vencimeto, ValorParcela, CodConfig, CodCli)
VALUES (2, '2027-02-14', 212.70, 1, (SELECT Codigo FROM Cliente WHERE CPF = '45.678.912/0001-55'));
