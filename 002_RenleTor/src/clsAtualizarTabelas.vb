Partial Public Class clsAtualizarTabelas

    ''' <summary>
    ''' Fills the CFOP table with code and description rows, one batch per call. parCFOP picks the
    ''' batch ("1", "2" or "3") and is not itself a fiscal code. Each call runs a single Inserir
    ''' with the SQL for that batch, so a caller wanting the full table calls this three times.
    ''' </summary>
    Public Shared Function InserirCFOP(ByVal parCFOP As String) As Boolean
        ' Starts as an empty string rather than Nothing. That way a parCFOP matching no Case still
        ' reaches Inserir as a String, and the method never passes a null reference.
        Dim vSQL As String = ""


        ' This is an exact string comparison against "1", "2" and "3". Values such as "01", " 1"
        ' or "4" match no Case, and Nothing matches none of them either. There is no Case Else, so
        ' any unmatched value leaves vSQL as the empty string from its declaration, and Inserir is
        ' still called with it.
        Select Case parCFOP
            ' Batch 1 holds the entry codes from 1101 up to 2906, in ascending order. Batch 2
            ' starts at 2907, so moving a row across this boundary means changing both batches to
            ' keep the sequence without gaps or overlaps.
            Case "1"

                ' Each row is its own INSERT statement, and vbCrLf is the only separator between
                ' rows. The concatenated text ends with a trailing line break after the last row.
                ' Every description is a single-quoted SQL literal, so an apostrophe added to a
                ' new description has to be doubled or it ends the literal early. Long
                ' descriptions are cut short, even in mid-word: 1118, for example, ends at
                ' REMETEN. The code is also quoted, so CFOP receives text. Descriptions repeat
                ' across families, such as 1101 and 2101 both reading COMPRA PARA INDUSTRIALIZAÇÃO
                ' OU PRODUÇÃO RURAL, so NatOper alone does not identify a row.
                vSQL = "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL','1101')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA COMERCIALIZAÇÃO','1102')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO DE MERCADORIA RECEBIDA ANTERIORMENTE EM CONSIGNAÇÃO INDUSTRIAL','1111')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA COMERCIALIZAÇÃO, DE MERCADORIA RECEBIDA ANTERIORMENTE EM CONSIGNAÇÃO MERCANTIL','1113')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL ORIGINADA DE ENCOMENDA PARA RECEBIMENTO FUTURO','1116')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA COMERCIALIZAÇÃO ORIGINADA DE ENCOMENDA PARA RECEBIMENTO FUTURO','1117')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE MERCADORIA PARA COMERCIALIZAÇÃO PELO ADQUIRENTE ORIGINÁRIO, ENTREGUE PELO VENDEDOR REMETEN','1118')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO, EM VENDA À ORDEM, JÁ RECEBIDA DO VENDEDOR REMETENTE','1120')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA COMERCIALIZAÇÃO, EM VENDA À ORDEM, JÁ RECEBIDA DO VENDEDOR REMETENTE','1121')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO EM QUE A MERCADORIA FOI REMETIDA PELO FORNECEDOR AO INDUSTRIALIZADOR SE','1122')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('INDUSTRIALIZAÇÃO EFETUADA POR OUTRA EMPRESA','1124')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('INDUSTRIALIZAÇÃO EFETUADA POR OUTRA EMPRESA QUANDO A MERCADORIA REMETIDA PARA UTILIZAÇÃO NO PROCESSO','1125')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA UTILIZAÇÃO NA PRESTAÇÃO DE SERVIÇO','1126')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL','1151')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA PARA COMERCIALIZAÇÃO','1152')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE ENERGIA ELÉTRICA PARA DISTRIBUIÇÃO','1153')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA PARA UTILIZAÇÃO NA PRESTAÇÃO DE SERVIÇO','1154')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE PRODUÇÃO DO ESTABELECIMENTO','1201')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS','1202')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE PRODUÇÃO DO ESTABELECIMENTO, DESTINADA À ZONA FRANCA DE MANAUS OU ÁREAS DE LIV','1203')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, DESTINADA À ZONA FRANCA DE MANA','1204')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO','1205')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À PRESTAÇÃO DE SERVIÇO DE TRANSPORTE','1206')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À VENDA DE ENERGIA ELÉTRICA','1207')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE PRODUÇÃO DO ESTABELECIMENTO, REMETIDA EM TRANSFERÊNCIA','1208')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, REMETIDA EM TRANSFERÊNCIA','1209')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA PARA DISTRIBUIÇÃO OU COMERCIALIZAÇÃO','1251')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA POR ESTABELECIMENTO INDUSTRIAL','1252')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA POR ESTABELECIMENTO COMERCIAL','1253')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA POR ESTABELECIMENTO PRESTADOR DE SERVIÇO DE TRANSPORTE','1254')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA POR ESTABELECIMENTO PRESTADOR DE SERVIÇO DE COMUNICAÇÃO','1255')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA POR ESTABELECIMENTO DE PRODUTOR RURAL','1256')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA PARA CONSUMO POR DEMANDA CONTRATADA','1257')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO PARA EXECUÇÃO DE SERVIÇO DA MESMA NATUREZA','1301')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO POR ESTABELECIMENTO INDUSTRIAL','1302')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO POR ESTABELECIMENTO COMERCIAL','1303')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO POR ESTABELECIMENTO DE PRESTADOR DE SERVIÇO DE TRANSPORTE','1304')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO POR ESTABELECIMENTO DE GERADORA OU DE DISTRIBUIDORA DE ENERGIA E','1305')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO POR ESTABELECIMENTO DE PRODUTOR RURAL','1306')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE PARA EXECUÇÃO DE SERVIÇO DA MESMA NATUREZA','1351')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO INDUSTRIAL','1352')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO COMERCIAL','1353')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO DE PRESTADOR DE SERVIÇO DE COMUNICAÇÃO','1354')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO DE GERADORA OU DE DISTRIBUIDORA DE ENERGIA EL','1355')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO DE PRODUTOR RURAL','1356')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR CONTRIBUINTE-SUBSTITUTO EM RELAÇÃO AO SERVIÇO DE TRANSPORTE (','1360')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL DE MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIBU','1401')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA COMERCIALIZAÇÃO EM OPERAÇÃO COM MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIBUTÁRIA','1403')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE BEM PARA O ATIVO IMOBILIZADO CUJA MERCADORIA ESTÁ SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIBUT','1406')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE MERCADORIA PARA USO OU CONSUMO CUJA MERCADORIA ESTÁ SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIB','1407')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL DE MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃ','1408')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA PARA COMERCIALIZAÇÃO EM OPERAÇÃO COM MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIB','1409')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE MERCADORIA, DE PRODUÇÃO DO ESTABELECIMENTO, SUJEITA AO REGIME DE SUBSTITUIÇÃO','1410')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS EM OPERAÇÃO COM MERCADORIA SUJEI','1411')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA DE PRODUÇÃO DO ESTABELECIMENTO, REMETIDA PARA VENDA FORA DO ESTABELECIMENTO, S','1414')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, REMETIDA PARA VENDA FORA DO ESTABELECIMENT','1415')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE ANIMAL DO ESTABELECIMENTO PRODUTOR','1451')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE INSUMO NÃO UTILIZADO NA PRODUÇÃO','1452')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA RECEBIDA COM FIM ESPECÍFICO DE EXPORTAÇÃO','1501')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DECORRENTE DE DEVOLUÇÃO DE PRODUTO, DE FABRICAÇÃO DO ESTABELECIMENTO, REMETIDO COM FIM ESPEC','1503')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DECORRENTE DE DEVOLUÇÃO DE MERCADORIA REMETIDA COM FIM ESPECÍFICO DE EXPORTAÇÃO, ADQUIRIDA O','1504')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DECORRENTE DE DEVOLUÇÃO SIMBÓLICA DE MERCADORIA REMETIDA PARA FORMAÇÃO DE LOTE DE EXPORTAÇÃO','1505')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DECORRENTE DE DEVOLUÇÃO SIMBÓLICA DE MERCADORIA, ADQUIRIDA OU RECEBIDA DE TERCEIROS, REMETID','1506')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE BEM PARA O ATIVO IMOBILIZADO','1551')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE BEM DO ATIVO IMOBILIZADO','1552')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE BEM DO ATIVO IMOBILIZADO','1553')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE BEM DO ATIVO IMOBILIZADO REMETIDO PARA USO FORA DO ESTABELECIMENTO','1554')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE BEM DO ATIVO IMOBILIZADO DE TERCEIRO, REMETIDO PARA USO NO ESTABELECIMENTO','1555')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE MATERIAL PARA USO OU CONSUMO','1556')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE MATERIAL PARA USO OU CONSUMO','1557')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RECEBIMENTO, POR TRANSFERÊNCIA, DE CRÉDITO DE ICMS','1601')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RECEBIMENTO, POR TRANSFERÊNCIA, DE SALDO CREDOR DO ICMS, DE OUTRO ESTABELECIMENTO DA MESMA EMPRESA,','1602')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RESSARCIMENTO DE ICMS RETIDO POR SUBSTITUIÇÃO TRIBUTÁRIA','1603')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO DO CRÉDITO RELATIVO À COMPRA DE BEM PARA O ATIVO IMOBILIZADO','1604')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RECEBIMENTO, POR TRANSFERÊNCIA, DE SALDO DEVEDOR DO ICMS DE OUTRO ESTABELECIMENTO DA MESMA EMPRESA','1605')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE PARA INDUSTRIALIZAÇÃO SUBSEQÜENTE','1651')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE PARA COMERCIALIZAÇÃO','1652')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE POR CONSUMIDOR OU USUÁRIO FINAL','1653')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE COMBUSTÍVEL OU LUBRIFICANTE PARA INDUSTRIALIZAÇÃO','1658')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE COMBUSTÍVEL OU LUBRIFICANTE PARA COMERCIALIZAÇÃO','1659')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE COMBUSTÍVEL OU LUBRIFICANTE DESTINADOS À INDUSTRIALIZAÇÃO SUBSEQÜENTE','1660')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE COMBUSTÍVEL OU LUBRIFICANTE DESTINADOS À COMERCIALIZAÇÃO','1661')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE COMBUSTÍVEL OU LUBRIFICANTE DESTINADOS A CONSUMIDOR OU USUÁRIO FINAL','1662')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE COMBUSTÍVEL OU LUBRIFICANTE PARA ARMAZENAGEM','1663')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE COMBUSTÍVEL OU LUBRIFICANTE REMETIDOS PARA ARMAZENAGEM','1664')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA PARA INDUSTRIALIZAÇÃO POR ENCOMENDA','1901')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA REMETIDA PARA INDUSTRIALIZAÇÃO POR ENCOMENDA','1902')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA REMETIDA PARA INDUSTRIALIZAÇÃO E NÃO APLICADA NO REFERIDO PROCESSO','1903')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE REMESSA PARA VENDA FORA DO ESTABELECIMENTO','1904')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA RECEBIDA PARA DEPÓSITO EM DEPÓSITO FECHADO OU ARMAZÉM GERAL','1905')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA REMETIDA PARA DEPÓSITO FECHADO OU ARMAZÉM GERAL','1906')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO SIMBÓLICO DE MERCADORIA REMETIDA PARA DEPÓSITO FECHADO OU ARMAZÉM GERAL','1907')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE BEM POR CONTA DE CONTRATO DE COMODATO','1908')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE BEM REMETIDO POR CONTA DE CONTRATO DE COMODATO','1909')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE BONIFICAÇÃO, DOAÇÃO OU BRINDE','1910')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE AMOSTRA GRÁTIS','1911')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA OU BEM RECEBIDO PARA DEMONSTRAÇÃO','1912')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA OU BEM REMETIDO PARA DEMONSTRAÇÃO','1913')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA OU BEM REMETIDO PARA EXPOSIÇÃO OU FEIRA','1914')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA OU BEM RECEBIDO PARA CONSERTO OU REPARO','1915')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA OU BEM REMETIDO PARA CONSERTO OU REPARO','1916')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA RECEBIDA EM CONSIGNAÇÃO MERCANTIL OU INDUSTRIAL','1917')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA REMETIDA EM CONSIGNAÇÃO MERCANTIL OU INDUSTRIAL','1918')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO SIMBÓLICA DE MERCADORIA VENDIDA OU UTILIZADA EM PROCESSO INDUSTRIAL, REMETIDA ANTERIORMENT','1919')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE VASILHAME OU SACARIA','1920')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE VASILHAME OU SACARIA','1921')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO A TÍTULO DE SIMPLES FATURAMENTO DECORRENTE DE COMPRA PARA RECEBIMENTO FUTURO','1922')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA RECEBIDA DO VENDEDOR REMETENTE, EM VENDA À ORDEM','1923')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA PARA INDUSTRIALIZAÇÃO POR CONTA E ORDEM DO ADQUIRENTE DA MERCADORIA, QUANDO ESTA NÃO TRANSIT','1924')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA REMETIDA PARA INDUSTRIALIZAÇÃO POR CONTA E ORDEM DO ADQUIRENTE DA MERCADORIA,','1925')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO A TÍTULO DE RECLASSIFICAÇÃO DE MERCADORIA DECORRENTE DE FORMAÇÃO DE KIT OU DE SU','1926')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO PELO TOMADOR DO SERVIÇO DE TRANSPORTE, QUANDO A RESPONSABILIDADE DE RETENÇÃO DO','1931')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE INICIADO EM UNIDADE DA FEDERAÇÃO DIVERSA DAQUELA ONDE ESTEJA INSC','1932')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO TRIBUTADO PELO IMPOSTO SOBRE SERVIÇOS DE QUALQUER NATUREZA (AJUSTE SINIEF 06/20','1933')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA SIMBÓLICA DE MERCADORIA RECEBIDA PARA DEPÓSITO FECHADO OU ARMAZÉM GERAL','1934')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('OUTRA ENTRADA DE MERCADORIA OU PRESTAÇÃO DE SERVIÇO NÃO ESPECIFICADA','1949')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL','2101')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA COMERCIALIZAÇÃO','2102')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO DE MERCADORIA RECEBIDA ANTERIORMENTE EM CONSIGNAÇÃO INDUSTRIAL','2111')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA COMERCIALIZAÇÃO, DE MERCADORIA RECEBIDA ANTERIORMENTE EM CONSIGNAÇÃO MERCANTIL','2113')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL ORIGINADA DE ENCOMENDA PARA RECEBIMENTO FUTURO','2116')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA COMERCIALIZAÇÃO ORIGINADA DE ENCOMENDA PARA RECEBIMENTO FUTURO','2117')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE MERCADORIA PARA COMERCIALIZAÇÃO PELO ADQUIRENTE ORIGINÁRIO, ENTREGUE PELO VENDEDOR REMETEN','2118')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO, EM VENDA À ORDEM, JÁ RECEBIDA DO VENDEDOR REMETENTE','2120')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA COMERCIALIZAÇÃO, EM VENDA À ORDEM, JÁ RECEBIDA DO VENDEDOR REMETENTE','2121')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO EM QUE A MERCADORIA FOI REMETIDA PELO FORNECEDOR AO INDUSTRIALIZADOR SE','2122')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('INDUSTRIALIZAÇÃO EFETUADA POR OUTRA EMPRESA','2124')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('INDUSTRIALIZAÇÃO EFETUADA POR OUTRA EMPRESA QUANDO A MERCADORIA REMETIDA PARA UTILIZAÇÃO NO PROCESSO','2125')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA UTILIZAÇÃO NA PRESTAÇÃO DE SERVIÇO','2126')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL','2151')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA PARA COMERCIALIZAÇÃO','2152')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE ENERGIA ELÉTRICA PARA DISTRIBUIÇÃO','2153')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA PARA UTILIZAÇÃO NA PRESTAÇÃO DE SERVIÇO','2154')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE PRODUÇÃO DO ESTABELECIMENTO','2201')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS','2202')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE PRODUÇÃO DO ESTABELECIMENTO DESTINADA À ZONA FRANCA DE MANAUS OU ÁREAS DE LIVR','2203')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, DESTINADA À ZONA FRANCA DE MANA','2204')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO','2205')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À PRESTAÇÃO DE SERVIÇO DE TRANSPORTE','2206')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À VENDA DE ENERGIA ELÉTRICA','2207')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE PRODUÇÃO DO ESTABELECIMENTO, REMETIDA EM TRANSFERÊNCIA.','2208')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS E REMETIDA EM TRANSFERÊNCIA','2209')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA PARA DISTRIBUIÇÃO OU COMERCIALIZAÇÃO','2251')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA POR ESTABELECIMENTO INDUSTRIAL','2252')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA POR ESTABELECIMENTO COMERCIAL','2253')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA POR ESTABELECIMENTO PRESTADOR DE SERVIÇO DE TRANSPORTE','2254')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA POR ESTABELECIMENTO PRESTADOR DE SERVIÇO DE COMUNICAÇÃO','2255')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA POR ESTABELECIMENTO DE PRODUTOR RURAL','2256')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA PARA CONSUMO POR DEMANDA CONTRATADA','2257')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO PARA EXECUÇÃO DE SERVIÇO DA MESMA NATUREZA','2301')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO POR ESTABELECIMENTO INDUSTRIAL','2302')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO POR ESTABELECIMENTO COMERCIAL','2303')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO POR ESTABELECIMENTO DE PRESTADOR DE SERVIÇO DE TRANSPORTE','2304')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO POR ESTABELECIMENTO DE GERADORA OU DE DISTRIBUIDORA DE ENERGIA E','2305')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO POR ESTABELECIMENTO DE PRODUTOR RURAL','2306')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE PARA EXECUÇÃO DE SERVIÇO DA MESMA NATUREZA','2351')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO INDUSTRIAL','2352')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO COMERCIAL','2353')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO DE PRESTADOR DE SERVIÇO DE COMUNICAÇÃO','2354')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO DE GERADORA OU DE DISTRIBUIDORA DE ENERGIA EL','2355')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO DE PRODUTOR RURAL','2356')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL DE MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃO','2401')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA COMERCIALIZAÇÃO EM OPERAÇÃO COM MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIBUTÁRIA','2403')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE BEM PARA O ATIVO IMOBILIZADO CUJA MERCADORIA ESTÁ SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIBUT','2406')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE MERCADORIA PARA USO OU CONSUMO CUJA MERCADORIA ESTÁ SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIB','2407')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL DE MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃ','2408')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA PARA COMERCIALIZAÇÃO EM OPERAÇÃO COM MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIB','2409')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE PRODUÇÃO DO ESTABELECIMENTO, QUANDO O PRODUTO ESTIVER SUJEITO AO REGIME DE SUB','2410')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS EM OPERAÇÃO COM MERCADORIA SUJEI','2411')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE PRODUÇÃO DO ESTABELECIMENTO, REMETIDA PARA VENDA FORA DO ESTABELECIMENTO, QUANDO O PRODUT','2414')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, REMETIDA PARA VENDA FORA DO ESTABELECIMENT','2415')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA RECEBIDA COM FIM ESPECÍFICO DE EXPORTAÇÃO','2501')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DECORRENTE DE DEVOLUÇÃO DE PRODUTO INDUSTRIALIZADO PELO ESTABELECIMENTO, REMETIDO COM FIM ES','2503')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DECORRENTE DE DEVOLUÇÃO DE MERCADORIA REMETIDA COM FIM ESPECÍFICO DE EXPORTAÇÃO, ADQUIRIDA O','2504')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DECORRENTE DE DEVOLUÇÃO SIMBÓLICA DE MERCADORIA REMETIDA PARA FORMAÇÃO DE LOTE DE EXPORTAÇÃO','2505')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DECORRENTE DE DEVOLUÇÃO SIMBÓLICA DE MERCADORIA, ADQUIRIDA OU RECEBIDA DE TERCEIROS, REMETID','2506')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE BEM PARA O ATIVO IMOBILIZADO','2551')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE BEM DO ATIVO IMOBILIZADO','2552')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE BEM DO ATIVO IMOBILIZADO','2553')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE BEM DO ATIVO IMOBILIZADO REMETIDO PARA USO FORA DO ESTABELECIMENTO','2554')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE BEM DO ATIVO IMOBILIZADO DE TERCEIRO, REMETIDO PARA USO NO ESTABELECIMENTO','2555')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE MATERIAL PARA USO OU CONSUMO','2556')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE MATERIAL PARA USO OU CONSUMO','2557')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RESSARCIMENTO DE ICMS RETIDO POR SUBSTITUIÇÃO TRIBUTÁRIA','2603')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE PARA INDUSTRIALIZAÇÃO SUBSEQÜENTE','2651')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE PARA COMERCIALIZAÇÃO','2652')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE POR CONSUMIDOR OU USUÁRIO FINAL','2653')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE COMBUSTÍVEL OU LUBRIFICANTE PARA INDUSTRIALIZAÇÃO','2658')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE COMBUSTÍVEL OU LUBRIFICANTE PARA COMERCIALIZAÇÃO','2659')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE COMBUSTÍVEL OU LUBRIFICANTE DESTINADOS À INDUSTRIALIZAÇÃO SUBSEQÜENTE','2660')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE COMBUSTÍVEL OU LUBRIFICANTE DESTINADOS À COMERCIALIZAÇÃO','2661')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE COMBUSTÍVEL OU LUBRIFICANTE DESTINADOS A CONSUMIDOR OU USUÁRIO FINAL','2662')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE COMBUSTÍVEL OU LUBRIFICANTE PARA ARMAZENAGEM','2663')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE COMBUSTÍVEL OU LUBRIFICANTE REMETIDOS PARA ARMAZENAGEM','2664')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA PARA INDUSTRIALIZAÇÃO POR ENCOMENDA','2901')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA REMETIDA PARA INDUSTRIALIZAÇÃO POR ENCOMENDA','2902')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA REMETIDA PARA INDUSTRIALIZAÇÃO E NÃO APLICADA NO REFERIDO PROCESSO','2903')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE REMESSA PARA VENDA FORA DO ESTABELECIMENTO','2904')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA RECEBIDA PARA DEPÓSITO EM DEPÓSITO FECHADO OU ARMAZÉM GERAL','2905')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA REMETIDA PARA DEPÓSITO FECHADO OU ARMAZÉM GERAL','2906')" & vbCrLf

            ' Batch 2 continues from the last code of batch 1. It covers 2907 through 6110, so it
            ' holds the rest of the entry codes (the remaining 29xx and all 3xxx) and the first
            ' exit codes (5xxx and 6101 to 6110). Its split points are not aligned to the first
            ' digit of the code. A caller that loads only some batches gets a table cut at 2906 or
            ' 6110, not at a family boundary.
            Case "2"

                ' This follows the same statement format as batch 1: NatOper first, CFOP second,
                ' single-quoted literals, and vbCrLf between statements. The 3xxx rows carry
                ' descriptions such as DRAWBACK and ADMISSÃO T, which appear only in the 3 and 7
                ' families here. From 5101 onward the descriptions change to outgoing operations
                ' (VENDA, REMESSA, DEVOLUÇÃO DE COMPRA, PRESTAÇÃO DE SERVIÇO), so a reader
                ' splitting entries from exits by the first digit gets 1 to 3 for entries and 5 to
                ' 7 for exits. No code in this method starts with 4, 8, 9 or 0. Descriptions are
                ' cut at 100 characters in the same way as batch 1. For example, 5201 stops at
                ' "(DECRETO 28.8".
                vSQL = "insert into CFOP(NatOper, CFOP)VALUES('RETORNO SIMBÓLICO DE MERCADORIA REMETIDA PARA DEPÓSITO FECHADO OU ARMAZÉM GERAL','2907')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE BEM POR CONTA DE CONTRATO DE COMODATO','2908')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE BEM REMETIDO POR CONTA DE CONTRATO DE COMODATO','2909')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE BONIFICAÇÃO, DOAÇÃO OU BRINDE','2910')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE AMOSTRA GRÁTIS','2911')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA OU BEM RECEBIDO PARA DEMONSTRAÇÃO','2912')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA OU BEM REMETIDO PARA DEMONSTRAÇÃO','2913')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA OU BEM REMETIDO PARA EXPOSIÇÃO OU FEIRA','2914')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA OU BEM RECEBIDO PARA CONSERTO OU REPARO','2915')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA OU BEM REMETIDO PARA CONSERTO OU REPARO','2916')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA RECEBIDA EM CONSIGNAÇÃO MERCANTIL OU INDUSTRIAL','2917')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA REMETIDA EM CONSIGNAÇÃO MERCANTIL OU INDUSTRIAL','2918')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO SIMBÓLICA DE MERCADORIA VENDIDA OU UTILIZADA EM PROCESSO INDUSTRIAL, REMETIDA ANTERIORMENT','2919')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE VASILHAME OU SACARIA','2920')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE VASILHAME OU SACARIA','2921')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO A TÍTULO DE SIMPLES FATURAMENTO DECORRENTE DE COMPRA PARA RECEBIMENTO FUTURO','2922')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA DE MERCADORIA RECEBIDA DO VENDEDOR REMETENTE, EM VENDA À ORDEM','2923')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA PARA INDUSTRIALIZAÇÃO POR CONTA E ORDEM DO ADQUIRENTE DA MERCADORIA, QUANDO ESTA NÃO TRANSIT','2924')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA REMETIDA PARA INDUSTRIALIZAÇÃO POR CONTA E ORDEM DO ADQUIRENTE DA MERCADORIA,','2925')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO PELO TOMADOR DO SERVIÇO DE TRANSPORTE, QUANDO A RESPONSABILIDADE DE RETENÇÃO DO','2931')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE INICIADO EM UNIDADE DA FEDERAÇÃO DIVERSA DAQUELA ONDE ESTEJA INSC','2932')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO TRIBUTADO PELO IMPOSTO SOBRE SERVIÇOS DE QUALQUER NATUREZA','2933')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ENTRADA SIMBÓLICA DE MERCADORIA RECEBIDA PARA DEPÓSITO FECHADO OU ARMAZÉM GERAL','2934')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('OUTRA ENTRADA DE MERCADORIA OU PRESTAÇÃO DE SERVIÇO NÃO ESPECIFICADO','2949')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL','3101')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA COMERCIALIZAÇÃO','3102')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA UTILIZAÇÃO NA PRESTAÇÃO DE SERVIÇO','3126')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA PARA INDUSTRIALIZAÇÃO SOB O REGIME DE DRAWBACK','3127')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE PRODUÇÃO DO ESTABELECIMENTO','3201')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS','3202')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO','3205')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À PRESTAÇÃO DE SERVIÇO DE TRANSPORTE','3206')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À VENDA DE ENERGIA ELÉTRICA','3207')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE PRODUÇÃO DO ESTABELECIMENTO SOB O REGIME DE DRAWBACK','3211')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE ENERGIA ELÉTRICA PARA DISTRIBUIÇÃO OU COMERCIALIZAÇÃO','3251')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO PARA EXECUÇÃO DE SERVIÇO DA MESMA NATUREZA','3301')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE PARA EXECUÇÃO DE SERVIÇO DA MESMA NATUREZA','3351')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO INDUSTRIAL','3352')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO COMERCIAL','3353')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO DE PRESTADOR DE SERVIÇO DE COMUNICAÇÃO','3354')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO DE GERADORA OU DE DISTRIBUIDORA DE ENERGIA EL','3355')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('AQUISIÇÃO DE SERVIÇO DE TRANSPORTE POR ESTABELECIMENTO DE PRODUTOR RURAL','3356')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA EXPORTADA QUE TENHA SIDO RECEBIDA COM FIM ESPECÍFICO DE EXPORTAÇÃO','3503')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE BEM PARA O ATIVO IMOBILIZADO','3551')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VENDA DE BEM DO ATIVO IMOBILIZADO','3553')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE MATERIAL PARA USO OU CONSUMO','3556')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE PARA INDUSTRIALIZAÇÃO SUBSEQÜENTE','3651')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE PARA COMERCIALIZAÇÃO','3652')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE POR CONSUMIDOR OU USUÁRIO FINAL','3653')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO A TÍTULO DE ENTRADA DE BEM SOB AMPARO DE REGIME ESPECIAL ADUANEIRO DE ADMISSÃO T','3930')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('OUTRA ENTRADA DE MERCADORIA OU PRESTAÇÃO DE SERVIÇO NÃO ESPECIFICADO','3949')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO','5101')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS','5102')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO EFETUADA FORA DO ESTABELECIMENTO','5103')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, EFETUADA FORA DO ESTABELECIMENTO','5104')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO QUE NÃO DEVA POR ELE TRANSITAR','5105')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, QUE NÃO DEVA POR ELE TRANSITAR','5106')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO DESTINADA À ZONA FRANCA DE MANAUS OU ÁREAS DE LIVRE COMÉRCIO','5109')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA, ADQUIRIDA OU RECEBIDA DE TERCEIROS, DESTINADA À ZONA FRANCA DE MANAUS OU ÁREAS','5110')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO REMETIDA ANTERIORMENTE EM CONSIGNAÇÃO INDUSTRIAL','5111')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS REMETIDA ANTERIORMENTE EM CONSIGNAÇÃO INDUSTR','5112')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO REMETIDA ANTERIORMENTE EM CONSIGNAÇÃO MERCANTIL','5113')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS REMETIDA ANTERIORMENTE EM CONSIGNAÇÃO MERCANT','5114')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, RECEBIDA ANTERIORMENTE EM CONSIGNAÇÃO MERCAN','5115')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO ORIGINADA DE ENCOMENDA PARA ENTREGA FUTURA','5116')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, ORIGINADA DE ENCOMENDA PARA ENTREGA FUTURA','5117')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO ENTREGUE AO DESTINATÁRIO POR CONTA E ORDEM DO ADQUIRENTE ORIGIN','5118')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS ENTREGUE AO DESTINATÁRIO POR CONTA E ORDEM DO','5119')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS ENTREGUE AO DESTINATÁRIO PELO VENDEDOR REMETE','5120')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO REMETIDA PARA INDUSTRIALIZAÇÃO, POR CONTA E ORDEM DO ADQUIRENTE','5122')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS REMETIDA PARA INDUSTRIALIZAÇÃO, POR CONTA E O','5123')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('INDUSTRIALIZAÇÃO EFETUADA PARA OUTRA EMPRESA','5124')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('INDUSTRIALIZAÇÃO EFETUADA PARA OUTRA EMPRESA QUANDO A MERCADORIA RECEBIDA PARA UTILIZAÇÃO NO PROCESS','5125')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE PRODUÇÃO DO ESTABELECIMENTO','5151')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS','5152')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE ENERGIA ELÉTRICA','5153')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE PRODUÇÃO DO ESTABELECIMENTO, QUE NÃO DEVA POR ELE TRANSITAR','5155')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, QUE NÃO DEVA POR ELE TRANSITAR','5156')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL (NR AJUSTE SINIEF 05/2005) (DECRETO 28.8','5201')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA COMERCIALIZAÇÃO','5202')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO A AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO','5205')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO A AQUISIÇÃO DE SERVIÇO DE TRANSPORTE','5206')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À COMPRA DE ENERGIA ELÉTRICA','5207')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA RECEBIDA EM TRANSFERÊNCIA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL','5208')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA RECEBIDA EM TRANSFERÊNCIA PARA COMERCIALIZAÇÃO','5209')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA UTILIZAÇÃO NA PRESTAÇÃO DE SERVIÇO','5210')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA DISTRIBUIÇÃO OU COMERCIALIZAÇÃO','5251')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA ESTABELECIMENTO INDUSTRIAL','5252')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA ESTABELECIMENTO COMERCIAL','5253')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA ESTABELECIMENTO PRESTADOR DE SERVIÇO DE TRANSPORTE','5254')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA ESTABELECIMENTO PRESTADOR DE SERVIÇO DE COMUNICAÇÃO','5255')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA ESTABELECIMENTO DE PRODUTOR RURAL','5256')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA CONSUMO POR DEMANDA CONTRATADA','5257')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA A NÃO CONTRIBUINTE','5258')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO PARA EXECUÇÃO DE SERVIÇO DA MESMA NATUREZA','5301')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A ESTABELECIMENTO INDUSTRIAL','5302')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A ESTABELECIMENTO COMERCIAL','5303')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A ESTABELECIMENTO DE PRESTADOR DE SERVIÇO DE TRANSPORTE','5304')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A ESTABELECIMENTO DE GERADORA OU DE DISTRIBUIDORA DE ENERGIA ELÉ','5305')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A ESTABELECIMENTO DE PRODUTOR RURAL','5306')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A NÃO CONTRIBUINTE','5307')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE PARA EXECUÇÃO DE SERVIÇO DA MESMA NATUREZA','5351')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A ESTABELECIMENTO INDUSTRIAL','5352')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A ESTABELECIMENTO COMERCIAL','5353')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A ESTABELECIMENTO DE PRESTADOR DE SERVIÇO DE COMUNICAÇÃO','5354')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A ESTABELECIMENTO DE GERADORA OU DE DISTRIBUIDORA DE ENERGIA ELÉT','5355')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A ESTABELECIMENTO DE PRODUTOR RURAL','5356')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A NÃO CONTRIBUINTE','5357')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A CONTRIBUINTE OU A NÃO-CONTRIBUINTE, QUANDO A MERCADORIA TRANSPO','5359')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A CONTRIBUINTE-SUBSTITUTO EM RELAÇÃO AO SERVIÇO DE TRANSPORTE (AC','5360')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO QUANDO O PRODUTO ESTEJA SUJEITO AO REGIME DE SUBSTITUIÇÃO TRIBU','5401')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO DE PRODUTO SUJEITO AO REGIME DE SUBSTITUIÇÃO TRIBUTÁRIA, EM OPE','5402')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA, ADQUIRIDA OU RECEBIDA DE TERCEIROS, SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIBUTÁRI','5403')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA, ADQUIRIDA OU RECEBIDA DE TERCEIROS, SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIBUTÁRI','5405')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE PRODUÇÃO DO ESTABELECIMENTO QUANDO O PRODUTO ESTIVER SUJEITO AO REGIME DE SUBSTITUI','5408')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS EM OPERAÇÃO COM MERCADORIA SUJEITA AO','5409')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA INDUSTRIALIZAÇÃO DE MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIBUTÁRIA','5410')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA COMERCIALIZAÇÃO EM OPERAÇÃO COM MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃ','5411')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE BEM DO ATIVO IMOBILIZADO, EM OPERAÇÃO COM MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃO','5412')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA DESTINADA AO USO OU CONSUMO, EM OPERAÇÃO COM MERCADORIA SUJEITA AO REGIME DE','5413')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE PRODUÇÃO DO ESTABELECIMENTO PARA VENDA FORA DO ESTABELECIMENTO, QUANDO O PRODUTO ESTIVER','5414')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS PARA VENDA FORA DO ESTABELECIMENTO, EM OPER','5415')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE ANIMAL E DE INSUMO PARA ESTABELECIMENTO PRODUTOR','5451')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE PRODUÇÃO DO ESTABELECIMENTO, COM FIM ESPECÍFICO DE EXPORTAÇÃO','5501')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, COM FIM ESPECÍFICO DE EXPORTAÇÃO','5502')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA RECEBIDA COM FIM ESPECÍFICO DE EXPORTAÇÃO','5503')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA PARA FORMAÇÃO DE LOTE DE EXPORTAÇÃO, DE PRODUTO INDUSTRIALIZADO OU PRODUZIDO P','5504')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA, ADQUIRIDA OU RECEBIDA DE TERCEIROS, PARA FORMAÇÃO DE LOTE DE EXPORTAÇÃO.','5505')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE BEM DO ATIVO IMOBILIZADO','5551')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE BEM DO ATIVO IMOBILIZADO','5552')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE BEM PARA O ATIVO IMOBILIZADO','5553')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE BEM DO ATIVO IMOBILIZADO PARA USO FORA DO ESTABELECIMENTO','5554')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE BEM DO ATIVO IMOBILIZADO DE TERCEIRO, RECEBIDO PARA USO NO ESTABELECIMENTO','5555')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE MATERIAL DE USO OU CONSUMO','5556')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE MATERIAL DE USO OU CONSUMO','5557')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE CRÉDITO DE ICMS ACUMULADO','5601')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE SALDO CREDOR DO ICMS, PARA OUTRO ESTABELECIMENTO DA MESMA EMPRESA, DESTINADO À COMP','5602')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RESSARCIMENTO DE ICMS RETIDO POR SUBSTITUIÇÃO TRIBUTÁRIA','5603')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE SALDO DEVEDOR DO ICMS DE OUTRO ESTABELECIMENTO DA MESMA EMPRESA','5605')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('UTILIZAÇÃO DE SALDO CREDOR DO ICMS PARA EXTINÇÃO POR COMPENSAÇÃO DE DÉBITOS FISCAIS','5606')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE DE PRODUÇÃO DO ESTABELECIMENTO DESTINADOS À INDUSTRIALIZAÇÃO SU','5651')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE, DE PRODUÇÃO DO ESTABELECIMENTO, DESTINADOS À COMERCIALIZAÇÃO','5652')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE, DE PRODUÇÃO DO ESTABELECIMENTO, DESTINADOS A CONSUMIDOR OU USU','5653')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE, ADQUIRIDOS OU RECEBIDOS DE TERCEIROS, DESTINADOS À INDUSTRIALI','5654')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE, ADQUIRIDOS OU RECEBIDOS DE TERCEIROS, DESTINADOS À COMERCIALIZ','5655')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE, ADQUIRIDOS OU RECEBIDOS DE TERCEIROS, DESTINADOS A CONSUMIDOR','5656')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE COMBUSTÍVEL OU LUBRIFICANTE, ADQUIRIDOS OU RECEBIDOS DE TERCEIROS, PARA VENDA FORA DO EST','5657')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE COMBUSTÍVEL OU LUBRIFICANTE DE PRODUÇÃO DO ESTABELECIMENTO','5658')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE COMBUSTÍVEL OU LUBRIFICANTE ADQUIRIDOS OU RECEBIDOS DE TERCEIROS','5659')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE ADQUIRIDOS PARA INDUSTRIALIZAÇÃO SUBSEQÜENTE','5660')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE ADQUIRIDOS PARA COMERCIALIZAÇÃO','5661')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE ADQUIRIDOS POR CONSUMIDOR OU USUÁRIO FINAL','5662')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA PARA ARMAZENAGEM DE COMBUSTÍVEL OU LUBRIFICANTE','5663')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE COMBUSTÍVEL OU LUBRIFICANTE RECEBIDOS PARA ARMAZENAGEM','5664')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO SIMBÓLICO DE COMBUSTÍVEL OU LUBRIFICANTE RECEBIDOS PARA ARMAZENAGEM','5665')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA, POR CONTA E ORDEM DE TERCEIROS, DE COMBUSTÍVEL OU LUBRIFICANTE RECEBIDOS PARA ARMAZENAGEM','5666')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE A CONSUMIDOR OU USUÁRIO FINAL ESTABELECIDO EM OUTRA UNIDADE DA','5667')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA PARA INDUSTRIALIZAÇÃO POR ENCOMENDA','5901')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA UTILIZADA NA INDUSTRIALIZAÇÃO POR ENCOMENDA','5902')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA RECEBIDA PARA INDUSTRIALIZAÇÃO E NÃO APLICADA NO REFERIDO PROCESSO','5903')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA PARA VENDA FORA DO ESTABELECIMENTO','5904')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA PARA DEPÓSITO FECHADO OU ARMAZÉM GERAL','5905')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA DEPOSITADA EM DEPÓSITO FECHADO OU ARMAZÉM GERAL','5906')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO SIMBÓLICO DE MERCADORIA DEPOSITADA EM DEPÓSITO FECHADO OU ARMAZÉM GERAL','5907')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE BEM POR CONTA DE CONTRATO DE COMODATO','5908')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE BEM RECEBIDO POR CONTA DE CONTRATO DE COMODATO','5909')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA EM BONIFICAÇÃO, DOAÇÃO OU BRINDE','5910')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE AMOSTRA GRÁTIS','5911')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA OU BEM PARA DEMONSTRAÇÃO','5912')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA OU BEM RECEBIDO PARA DEMONSTRAÇÃO','5913')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA OU BEM PARA EXPOSIÇÃO OU FEIRA','5914')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA OU BEM PARA CONSERTO OU REPARO','5915')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA OU BEM RECEBIDO PARA CONSERTO OU REPARO','5916')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA EM CONSIGNAÇÃO MERCANTIL OU INDUSTRIAL','5917')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA RECEBIDA EM CONSIGNAÇÃO MERCANTIL OU INDUSTRIAL','5918')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO SIMBÓLICA DE MERCADORIA VENDIDA OU UTILIZADA EM PROCESSO INDUSTRIAL, RECEBIDA ANTERIORMENT','5919')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE VASILHAME OU SACARIA','5920')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VASILHAME OU SACARIA','5921')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO A TÍTULO DE SIMPLES FATURAMENTO DECORRENTE DE VENDA PARA ENTREGA FUTURA','5922')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA POR CONTA E ORDEM DE TERCEIROS, EM VENDA À ORDEM','5923')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA PARA INDUSTRIALIZAÇÃO POR CONTA E ORDEM DO ADQUIRENTE DA MERCADORIA, QUANDO ESTA NÃO TRANSIT','5924')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA RECEBIDA PARA INDUSTRIALIZAÇÃO POR CONTA E ORDEM DO ADQUIRENTE DA MERCADORIA,','5925')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO A TÍTULO DE RECLASSIFICAÇÃO DE MERCADORIA DECORRENTE DE FORMAÇÃO DE KIT OU DE SU','5926')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO A TÍTULO DE BAIXA DE ESTOQUE DECORRENTE DE PERDA, ROUBO OU DETERIORAÇÃO','5927')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO A TÍTULO DE BAIXA DE ESTOQUE DECORRENTE DO ENCERRAMENTO DA ATIVIDADE DA EMPRESA','5928')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO EM DECORRÊNCIA DE EMISSÃO DE DOCUMENTO FISCAL RELATIVO A OPERAÇÃO OU PRESTAÇÃO T','5929')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO EM DECORRÊNCIA DA RESPONSABILIDADE DE RETENÇÃO DO IMPOSTO POR SUBSTITUIÇÃO TRIBU','5931')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE INICIADA EM UNIDADE DA FEDERAÇÃO DIVERSA DAQUELA ONDE INSCRITO O','5932')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO TRIBUTADO PELO IMPOSTO SOBRE SERVIÇOS DE QUALQUER NATUREZA','5933')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA SIMBÓLICA DE MERCADORIA DEPOSITADA EM ARMAZÉM GERAL OU DEPÓSITO FECHADO','5934')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('OUTRA SAÍDA DE MERCADORIA OU PRESTAÇÃO DE SERVIÇO NÃO ESPECIFICADO','5949')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO','6101')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS','6102')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO, EFETUADA FORA DO ESTABELECIMENTO','6103')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, EFETUADA FORA DO ESTABELECIMENTO','6104')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO QUE NÃO DEVA POR ELE TRANSITAR','6105')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, QUE NÃO DEVA POR ELE TRANSITAR','6106')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO, DESTINADA A NÃO CONTRIBUINTE','6107')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, DESTINADA A NÃO CONTRIBUINTE','6108')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO DESTINADA À ZONA FRANCA DE MANAUS OU ÁREAS DE LIVRE COMÉRCIO','6109')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA, ADQUIRIDA OU RECEBIDA DE TERCEIROS, DESTINADA À ZONA FRANCA DE MANAUS OU ÁREAS','6110')" & vbCrLf

            ' Batch 3 starts at 6111, right after the 6110 that ends batch 2, and runs to 7949. It
            ' holds the rest of the 6xxx codes and every 7xxx code. Code 7949 is the last row the
            ' method inserts.
            Case "3"

                ' This uses the same literal format as the other batches, so the same apostrophe
                ' rule applies to each description, along with the 100-character limit and the
                ' NatOper-then-CFOP order. The 7xxx rows describe operations toward the exterior
                ' (EXPORTAÇÃO, PARA O EXTERIOR, DRAWBACK), and their descriptions are mostly
                ' shorter than those of the matching 5xxx and 6xxx codes. In several places one
                ' description text repeats under its 5xxx and 6xxx counterparts (for example 5101
                ' and 6101 both read 'VENDA DE PRODUÇÃO DO ESTABELECIMENTO'), which is another
                ' reason lookups must go by CFOP rather than by NatOper.
                vSQL = "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO REMETIDA ANTERIORMENTE EM CONSIGNAÇÃO INDUSTRIAL','6111')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS REMETIDA ANTERIORMENTE EM CONSIGNAÇÃO INDUSTR','6112')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO REMETIDA ANTERIORMENTE EM CONSIGNAÇÃO MERCANTIL','6113')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS REMETIDA ANTERIORMENTE EM CONSIGNAÇÃO MERCANT','6114')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, RECEBIDA ANTERIORMENTE EM CONSIGNAÇÃO MERCAN','6115')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO ORIGINADA DE ENCOMENDA PARA ENTREGA FUTURA','6116')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, ORIGINADA DE ENCOMENDA PARA ENTREGA FUTURA','6117')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO ENTREGUE AO DESTINATÁRIO POR CONTA E ORDEM DO ADQUIRENTE ORIGIN','6118')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS ENTREGUE AO DESTINATÁRIO POR CONTA E ORDEM DO','6119')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS ENTREGUE AO DESTINATÁRIO PELO VENDEDOR REMETE','6120')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO REMETIDA PARA INDUSTRIALIZAÇÃO, POR CONTA E ORDEM DO ADQUIRENTE','6122')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS REMETIDA PARA INDUSTRIALIZAÇÃO, POR CONTA E O','6123')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('INDUSTRIALIZAÇÃO EFETUADA PARA OUTRA EMPRESA','6124')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('INDUSTRIALIZAÇÃO EFETUADA PARA OUTRA EMPRESA QUANDO A MERCADORIA RECEBIDA PARA UTILIZAÇÃO NO PROCESS','6125')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE PRODUÇÃO DO ESTABELECIMENTO','6151')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS','6152')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE ENERGIA ELÉTRICA','6153')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE PRODUÇÃO DO ESTABELECIMENTO, QUE NÃO DEVA POR ELE TRANSITAR','6155')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, QUE NÃO DEVA POR ELE TRANSITAR','6156')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL (NR AJUSTE SINIEF 05/2005) (DECRETO 28.8','6201')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA COMERCIALIZAÇÃO','6202')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO A AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO','6205')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO A AQUISIÇÃO DE SERVIÇO DE TRANSPORTE','6206')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À COMPRA DE ENERGIA ELÉTRICA','6207')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA RECEBIDA EM TRANSFERÊNCIA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL','6208')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA RECEBIDA EM TRANSFERÊNCIA PARA COMERCIALIZAÇÃO','6209')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA UTILIZAÇÃO NA PRESTAÇÃO DE SERVIÇO','6210')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA DISTRIBUIÇÃO OU COMERCIALIZAÇÃO','6251')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA ESTABELECIMENTO INDUSTRIAL','6252')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA ESTABELECIMENTO COMERCIAL','6253')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA ESTABELECIMENTO PRESTADOR DE SERVIÇO DE TRANSPORTE','6254')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA ESTABELECIMENTO PRESTADOR DE SERVIÇO DE COMUNICAÇÃO','6255')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA ESTABELECIMENTO DE PRODUTOR RURAL','6256')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA CONSUMO POR DEMANDA CONTRATADA','6257')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA A NÃO CONTRIBUINTE','6258')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO PARA EXECUÇÃO DE SERVIÇO DA MESMA NATUREZA','6301')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A ESTABELECIMENTO INDUSTRIAL','6302')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A ESTABELECIMENTO COMERCIAL','6303')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A ESTABELECIMENTO DE PRESTADOR DE SERVIÇO DE TRANSPORTE','6304')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A ESTABELECIMENTO DE GERADORA OU DE DISTRIBUIDORA DE ENERGIA ELÉ','6305')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A ESTABELECIMENTO DE PRODUTOR RURAL','6306')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO A NÃO CONTRIBUINTE','6307')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE PARA EXECUÇÃO DE SERVIÇO DA MESMA NATUREZA','6351')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A ESTABELECIMENTO INDUSTRIAL','6352')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A ESTABELECIMENTO COMERCIAL','6353')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A ESTABELECIMENTO DE PRESTADOR DE SERVIÇO DE COMUNICAÇÃO','6354')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A ESTABELECIMENTO DE GERADORA OU DE DISTRIBUIDORA DE ENERGIA ELÉT','6355')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A ESTABELECIMENTO DE PRODUTOR RURAL','6356')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A NÃO CONTRIBUINTE','6357')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A CONTRIBUINTE OU A NÃO-CONTRIBUINTE, QUANDO A MERCADORIA TRANSPO','6359')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE A CONTRIBUINTE SUBSTITUTO EM RELAÇÃO AO SERVIÇO DE TRANSPORTE','6360')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO QUANDO O PRODUTO ESTIVER SUJEITO AO REGIME DE SUBSTITUIÇÃO TRIB','6401')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO DE PRODUTO SUJEITO AO REGIME DE SUBSTITUIÇÃO TRIBUTÁRIA, EM OPE','6402')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS EM OPERAÇÃO COM MERCADORIA SUJEITA AO REGIME','6403')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃO TRIBUTÁRIA, CUJO IMPOSTO JÁ TENHA SIDO RETIDO','6404')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE PRODUÇÃO DO ESTABELECIMENTO QUANDO O PRODUTO ESTIVER SUJEITO AO REGIME DE SUBSTITUI','6408')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, SUJEITA AO REGIME DE SUBSTITUIÇÃO TR','6409')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA INDUSTRIALIZAÇÃO OU PTRODUÇÃO RURAL QUANDO A MERCADORIA SUJEITA AO REGIME D','6410')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA COMERCIALIZAÇÃO EM OPERAÇÃO COM MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃ','6411')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE BEM DO ATIVO IMOBILIZADO, EM OPERAÇÃO COM MERCADORIA SUJEITA AO REGIME DE SUBSTITUIÇÃO','6412')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA DESTINADA AO USO OU CONSUMO, EM OPERAÇÃO COM MERCADORIA SUJEITA AO REGIME DE','6413')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE PRODUÇÃO DO ESTABELECIMENTO PARA VENDA FORA DO ESTABELECIMENTO, QUANDO O PRODUTO ESTIVER','6414')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS PARA VENDA FORA DO ESTABELECIMENTO, QUANDO','6415')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE PRODUÇÃO DO ESTABELECIMENTO, COM FIM ESPECÍFICO DE EXPORTAÇÃO','6501')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, COM FIM ESPECÍFICO DE EXPORTAÇÃO','6502')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA RECEBIDA COM FIM ESPECÍFICO DE EXPORTAÇÃO','6503')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA PARA FORMAÇÃO DE LOTE DE EXPORTAÇÃO, DE PRODUTO INDUSTRIALIZADO OU PRODUZIDO P','6504')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA, ADQUIRIDA OU RECEBIDA DE TERCEIROS, PARA FORMAÇÃO DE LOTE DE EXPORTAÇÃO.','6505')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE BEM DO ATIVO IMOBILIZADO','6551')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE BEM DO ATIVO IMOBILIZADO','6552')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE BEM PARA O ATIVO IMOBILIZADO','6553')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE BEM DO ATIVO IMOBILIZADO PARA USO FORA DO ESTABELECIMENTO','6554')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE BEM DO ATIVO IMOBILIZADO DE TERCEIRO, RECEBIDO PARA USO NO ESTABELECIMENTO','6555')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE MATERIAL DE USO OU CONSUMO','6556')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE MATERIAL DE USO OU CONSUMO','6557')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RESSARCIMENTO DE ICMS RETIDO POR SUBSTITUIÇÃO TRIBUTÁRIA','6603')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE, DE PRODUÇÃO DO ESTABELECIMENTO, DESTINADOS À INDUSTRIALIZAÇÃO','6651')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE, DE PRODUÇÃO DO ESTABELECIMENTO, DESTINADOS À COMERCIALIZAÇÃO','6652')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE, DE PRODUÇÃO DO ESTABELECIMENTO, DESTINADOS A CONSUMIDOR OU USU','6653')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE, ADQUIRIDOS OU RECEBIDOS DE TERCEIROS, DESTINADOS À INDUSTRIALI','6654')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE, ADQUIRIDOS OU RECEBIDOS DE TERCEIROS, DESTINADOS À COMERCIALIZ','6655')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE, ADQUIRIDOS OU RECEBIDOS DE TERCEIROS, DESTINADOS A CONSUMIDOR','6656')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE COMBUSTÍVEL OU LUBRIFICANTE, ADQUIRIDOS OU RECEBIDOS DE TERCEIROS, PARA VENDA FORA DO EST','6657')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE COMBUSTÍVEL OU LUBRIFICANTE DE PRODUÇÃO DO ESTABELECIMENTO','6658')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('TRANSFERÊNCIA DE COMBUSTÍVEL OU LUBRIFICANTE ADQUIRIDOS OU RECEBIDOS DE TERCEIROS','6659')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE ADQUIRIDOS PARA INDUSTRIALIZAÇÃO SUBSEQÜENTE','6660')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE ADQUIRIDOS PARA COMERCIALIZAÇÃO','6661')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE COMBUSTÍVEL OU LUBRIFICANTE ADQUIRIDOS POR CONSUMIDOR OU USUÁRIO FINAL','6662')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA PARA ARMAZENAGEM DE COMBUSTÍVEL OU LUBRIFICANTE','6663')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE COMBUSTÍVEL OU LUBRIFICANTE RECEBIDOS PARA ARMAZENAGEM','6664')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO SIMBÓLICO DE COMBUSTÍVEL OU LUBRIFICANTE RECEBIDOS PARA ARMAZENAGEM','6665')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA, POR CONTA E ORDEM DE TERCEIROS, DE COMBUSTÍVEL OU LUBRIFICANTE RECEBIDOS PARA ARMAZENAGEM','6666')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE A CONSUMIDOR OU USUÁRIO FINAL ESTABELECIDO EM OUTRA UNIDADE DA','6667')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA PARA INDUSTRIALIZAÇÃO POR ENCOMENDA','6901')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA UTILIZADA NA INDUSTRIALIZAÇÃO POR ENCOMENDA','6902')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA RECEBIDA PARA INDUSTRIALIZAÇÃO E NÃO APLICADA NO REFERIDO PROCESSO','6903')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA PARA VENDA FORA DO ESTABELECIMENTO','6904')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA PARA DEPÓSITO FECHADO OU ARMAZÉM GERAL','6905')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA DEPOSITADA EM DEPÓSITO FECHADO OU ARMAZÉM GERAL','6906')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO SIMBÓLICO DE MERCADORIA DEPOSITADA EM DEPÓSITO FECHADO OU ARMAZÉM GERAL','6907')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE BEM POR CONTA DE CONTRATO DE COMODATO','6908')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE BEM RECEBIDO POR CONTA DE CONTRATO DE COMODATO','6909')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA EM BONIFICAÇÃO, DOAÇÃO OU BRINDE','6910')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE AMOSTRA GRÁTIS','6911')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA OU BEM PARA DEMONSTRAÇÃO','6912')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA OU BEM RECEBIDO PARA DEMONSTRAÇÃO','6913')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA OU BEM PARA EXPOSIÇÃO OU FEIRA','6914')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA OU BEM PARA CONSERTO OU REPARO','6915')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA OU BEM RECEBIDO PARA CONSERTO OU REPARO','6916')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA EM CONSIGNAÇÃO MERCANTIL OU INDUSTRIAL','6917')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE MERCADORIA RECEBIDA EM CONSIGNAÇÃO MERCANTIL OU INDUSTRIAL','6918')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO SIMBÓLICA DE MERCADORIA VENDIDA OU UTILIZADA EM PROCESSO INDUSTRIAL, RECEBIDA ANTERIORMENT','6919')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE VASILHAME OU SACARIA','6920')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE VASILHAME OU SACARIA','6921')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO A TÍTULO DE SIMPLES FATURAMENTO DECORRENTE DE VENDA PARA ENTREGA FUTURA','6922')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA DE MERCADORIA POR CONTA E ORDEM DE TERCEIROS, EM VENDA À ORDEM','6923')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA PARA INDUSTRIALIZAÇÃO POR CONTA E ORDEM DO ADQUIRENTE DA MERCADORIA, QUANDO ESTA NÃO TRANSIT','6924')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('RETORNO DE MERCADORIA RECEBIDA PARA INDUSTRIALIZAÇÃO POR CONTA E ORDEM DO ADQUIRENTE DA MERCADORIA,','6925')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO EM DECORRÊNCIA DE EMISSÃO DE DOCUMENTO FISCAL RELATIVO A OPERAÇÃO OU PRESTAÇÃO T','6929')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO EM DECORRÊNCIA DA RESPONSABILIDADE DE RETENÇÃO DO IMPOSTO POR SUBSTITUIÇÃO TRIBU','6931')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE INICIADA EM UNIDADE DA FEDERAÇÃO DIVERSA DAQUELA ONDE INSCRITO O','6932')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO TRIBUTADO PELO IMPOSTO SOBRE SERVIÇOS DE QUALQUER NATUREZA','6933')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('REMESSA SIMBÓLICA DE MERCADORIA DEPOSITADA EM ARMAZÉM GERAL OU DEPÓSITO FECHADO','6934')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('OUTRA SAÍDA DE MERCADORIA OU PRESTAÇÃO DE SERVIÇO NÃO ESPECIFICADO','6949')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO','7101')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS','7102')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO, QUE NÃO DEVA POR ELE TRANSITAR','7105')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE MERCADORIA ADQUIRIDA OU RECEBIDA DE TERCEIROS, QUE NÃO DEVA POR ELE TRANSITAR','7106')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE PRODUÇÃO DO ESTABELECIMENTO SOB O REGIME DE DRAWBACK','7127')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA INDUSTRIALIZAÇÃO OU PRODUÇÃO RURAL','7201')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA COMERCIALIZAÇÃO','7202')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À AQUISIÇÃO DE SERVIÇO DE COMUNICAÇÃO','7205')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO A AQUISIÇÃO DE SERVIÇO DE TRANSPORTE','7206')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('ANULAÇÃO DE VALOR RELATIVO À COMPRA DE ENERGIA ELÉTRICA','7207')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA PARA UTILIZAÇÃO NA PRESTAÇÃO DE SERVIÇO','7210')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRAS PARA INDUSTRIALIZAÇÃO SOB O REGIME DE DRAWBACK','7211')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE ENERGIA ELÉTRICA PARA O EXTERIOR','7251')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE COMUNICAÇÃO PARA EXECUÇÃO DE SERVIÇO DA MESMA NATUREZA','7301')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('PRESTAÇÃO DE SERVIÇO DE TRANSPORTE','7358')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('EXPORTAÇÃO DE MERCADORIAS RECEBIDAS COM FIM ESPECÍFICO DE EXPORTAÇÃO','7501')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE BEM DO ATIVO IMOBILIZADO','7551')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE BEM PARA O ATIVO IMOBILIZADO','7553')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('DEVOLUÇÃO DE COMPRA DE MATERIAL DE USO OU CONSUMO','7556')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE DE PRODUÇÃO DO ESTABELECIMENTO','7651')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE ADQUIRIDOS OU RECEBIDOS DE TERCEIROS','7654')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('VENDA DE COMBUSTÍVEL OU LUBRIFICANTE A CONSUMIDOR OU USUÁRIO FINAL','7667')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('LANÇAMENTO EFETUADO A TÍTULO DE DEVOLUÇÃO DE BEM CUJA ENTRADA TENHA OCORRIDO SOB AMPARO DE REGIME ES','7930')" & vbCrLf & _
                       "insert into CFOP(NatOper, CFOP)VALUES('OUTRA SAÍDA DE MERCADORIA OU PRESTAÇÃO DE SERVIÇO NÃO ESPECIFICADO','7949')" & vbCrLf

        End Select

        ' This single call receives the entire batch text, anywhere from an empty string to one
        ' string holding every INSERT of the chosen batch. There is no Try block in this method,
        ' so any exception thrown by Inserir reaches the caller unchanged. Whether a failing
        ' statement stops the statements after it depends on Inserir and the database, not on
        ' anything here. The result is True once Inserir has run.
        clsFuncoes.Inserir(vSQL)
        ' The returned value never depends on parCFOP or on what Inserir reported. An unmatched
        ' value such as "4" still sends the empty string and then returns True. A caller looping
        ' over "1", "2" and "3" therefore gets True three times whether or not each batch inserted
        ' anything. Only an exception escaping from Inserir tells the caller that something
        ' failed.
        Return True

    End Function

End Class
