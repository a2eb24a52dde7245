Partial Public Class clsAtualizarTabelas

#Region "Atualização de tabelas"

    ''' <summary>
    ''' Loads one of two fixed batches of PAIS rows (Nome, Sigla, CodIBGE). The caller picks the
    ''' batch and has to run both, once each, to get the complete country list. The rows are only
    ''' appended; nothing in the table is deleted or updated here.
    ''' </summary>
    Public Shared Function InserirPais(ByVal parPais As String) As Boolean
        ' Initialised to an empty string so that a parPais matching neither case still reaches the
        ' insert call with a defined string rather than Nothing.
        Dim sql = ""

        ' parPais is compared as text, so only exactly "1" or "2" selects a batch. Any other value
        ' matches neither case and leaves sql as it was initialised.
        Select Case parPais
            ' Nothing here checks which rows PAIS already holds, so calling with "1" a second time
            ' sends the same 122 inserts again. Each name sits inside single quotes with nothing
            ' escaped, so a new name containing an apostrophe has to be written with the
            ' apostrophe doubled to stay one literal. The last row of the batch still ends in "&
            ' vbCrLf", so the text ends with a line break. Names are stored upper case, some with
            ' Portuguese accents, and are kept exactly as the rows hold them.
            Case "1"
                ' Batch "1" holds 122 rows with CodIBGE running from 132 up to 4456 in ascending
                ' order, and batch "2" holds the other 122, from 4472 up to 9970. A new country
                ' belongs in the batch whose range covers its code, at its place in that order, so
                ' the two batches never overlap and together give 244 rows. Every line but the
                ' last ends in "& vbCrLf & _". The last one drops the continuation "_", which ends
                ' the expression, so a row added at the end must move that marker.
                sql = "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('AFEGANISTAO','','132')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ALBANIA, REPÚBLICA DA','','175')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ALEMANHA','','230')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BURKINA','','310')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ANDORRA','','370')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ANGOLA','','400')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ANGUILLA','','418')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ANTIGUA','','434')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ANTILHAS','','477')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ARABIA','','531')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ARGELIA','','590')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ARGENTINA','','639')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ARMENIA, REPÚBLICA DA','','647')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ARUBA','','655')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('AUSTRALIA','','698')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('AUSTRIA','','728')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('AZERBAIJAO, REPÚBLICA DO','','736')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BAHAMAS, ILHAS','','779')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BAHREIN, ILHAS','','809')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BANGLADESH','','817')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BARBADOS','','833')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BELARUS,','','850')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BELGICA','','876')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BELIZE','','884')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BERMUDAS','','906')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MIANMAR','','930')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BOLIVIA','','973')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BOSNIA-HERZEGOVINA','','981')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BOTSUANA','','1015')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BRASIL','','1058')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BRUNEI','','1082')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BULGARIA, REPÚBLICA DA','','1112')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BURUNDI','','1155')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BUTAO','','1198')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CABO VERDE, REPÚBLICA DE','','1279')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CAYMAN, ILHAS','','1376')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CAMBOJA','','1414')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CAMAROES','','1457')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CANADA','','1490')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUERNSEY, ILHAS DO','','1504')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('JERSEY, ILHAS DO','','1508')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CANARIAS, ILHAS','','1511')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CAZAQUISTAO, REPÚBLICA DO','','1538')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CATAR','','1546')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CHILE','','1589')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CHINA, REPÚBLICA POPULAR DA','','1600')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FORMOSA','','1619')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CHIPRE','','1635')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COCOS(KEELING),ILHAS','','1651')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COLOMBIA','','1694')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COMORES, ILHAS','','1732')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CONGO','','1775')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COOK, ILHAS','','1830')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COREIA, REP. POP. DEMOCRÁTICA DA','','1872')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COREIA, REPÚBLICA DA','','1902')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COSTA','','1937')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CROACIA','','1953')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COSTA','','1961')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COVEITE','','1988')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CUBA','','1996')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BENIN','','2291')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('DINAMARCA','','2321')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('DOMINICA, ILHA','','2356')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('EQUADOR','','2399')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('EGITO','','2402')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ERITREIA','','2437')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('EMIRADOS','','2445')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ESPANHA','','2453')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ESLOVENIA, REPÚBLICA DA','','2461')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ESLOVACA, REPÚBLICA','','2470')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ESTADOS','','2496')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ESTONIA, REPÚBLICA DA','','2518')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ETIOPIA','','2534')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FALKLAND','','2550')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FEROE, ILHAS','','2593')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FILIPINAS','','2674')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FINLANDIA','','2712')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FRANCA','','2755')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GABAO','','2810')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GAMBIA','','2852')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GANA','','2895')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GEORGIA, REPÚBLICA DA','','2917')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GIBRALTAR','','2933')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GRANADA','','2976')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GRECIA','','3018')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GROENLANDIA','','3050')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUADALUPE','','3093')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUAM','','3131')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUATEMALA','','3174')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUIANA','','3255')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUINE','','3298')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUINE-EQUATORIAL','','3310')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUINE-BISSAU','','3344')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUIANA','','3379')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('HAITI','','3417')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('HONDURAS','','3450')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('HONG','','3514')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('HUNGRIA, REPÚBLICA DA','','3557')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('IEMEN','','3573')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MAN,','','3595')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ÍNDIA','','3611')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('INDONESIA','','3654')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('IRAQUE','','3697')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('IRA, REPÚBLICA ISLÂMICA DO','','3727')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('IRLANDA','','3751')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ISLANDIA','','3794')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ISRAEL','','3832')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ITALIA','','3867')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('JAMAICA','','3913')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('JOHNSTON, ILHAS','','3964')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('JAPÃO','','3999')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('JORDANIA','','4030')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('KIRIBATI','','4111')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LAOS, REP. POP. DEMOCRÁTICA DO','','4200')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LESOTO','','4260')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LETONIA, REPÚBLICA DA','','4278')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LIBANO','','4316')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LIBERIA','','4340')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LIBIA','','4383')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LIECHTENSTEIN','','4405')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LITUANIA, REPÚBLICA DA','','4421')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LUXEMBURGO','','4456')" & vbCrLf
            ' The two batches do not depend on each other, so "1" and "2" can be run in either
            ' order; only the order of rows in the table changes. Several Nome values repeat
            ' across rows, such as 'SAO' three times here and 'GUIANA' and 'COSTA' twice in batch
            ' "1". CodIBGE is the only column that differs in every row, so a country should be
            ' looked up by its code rather than by its name.
            Case "2"
                ' Same format as batch "1", continuing upward from the highest code there. CodIBGE
                ' is sent as a quoted literal like the other two columns, and Sigla is an empty
                ' string in every row of both batches.
                sql = "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MACAU','','4472')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MACEDONIA','','4499')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MADAGASCAR','','4502')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MADEIRA, ILHA DA','','4525')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MALASIA','','4553')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MALAVI','','4588')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MALDIVAS','','4618')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MALI','','4642')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MALTA','','4677')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MARIANAS','','4723')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MARROCOS','','4740')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MARSHALL, ILHAS','','4766')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MARTINICA','','4774')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MAURICIO','','4855')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MAURITANIA','','4880')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MIDWAY, ILHAS','','4901')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MÉXICO','','4936')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MOLDAVIA, REPÚBLICA DA','','4944')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MONACO','','4952')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MONGOLIA','','4979')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MONTENEGRO','','4985')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MICRONESIA','','4995')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MONTSERRAT, ILHAS','','5010')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MOCAMBIQUE','','5053')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NAMIBIA','','5070')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NAURU','','5088')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CHRISTMAS, ILHA','','5118')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NEPAL','','5177')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NICARAGUA','','5215')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NIGER','','5258')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NIGERIA','','5282')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NIUE,ILHA','','5312')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NORFOLK ,ILHA','','5355')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NORUEGA','','5380')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NOVA','','5428')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PAPUA','','5452')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NOVA','','5487')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VANUATU','','5517')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('OMA','','5568')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PACIFICO, ILHAS','','5665')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PAISES','','5738')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PALAU','','5754')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PAQUISTAO','','5762')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PANAMA','','5800')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PARAGUAI','','5860')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PERU','','5894')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PITCAIRN,ILHA','','5932')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('POLINESIA','','5991')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('POLONIA,','','6033')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PORTUGAL','','6076')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PORTO','','6114')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('QUENIA','','6238')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('QUIRGUIZ, REPÚBLICA','','6254')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('REINO','','6289')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('REPUBLICA','','6408')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('REPUBLICA','','6475')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('REUNIAO, ILHA','','6602')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ZIMBABUE','','6653')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ROMENIA','','6700')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('RUANDA','','6750')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('RUSSIA','','6769')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SALOMAO, ILHAS','','6777')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAINT','','6781')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAARA','','6858')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('EL','','6874')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAMOA','','6904')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAMOA','','6912')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAO','','6955')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAN','','6971')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAO','','7005')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAO','','7056')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SANTA','','7102')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SANTA','','7153')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAO','','7200')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SENEGAL','','7285')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SEYCHELLES','','7315')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SERRA','','7358')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SERVIA','','7370')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CINGAPURA','','7412')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SIRIA,','','7447')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SOMALIA','','7480')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SRI','','7501')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SUAZILANDIA','','7544')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('AFRICA','','7560')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SUDAO','','7595')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SUECIA','','7641')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SUICA','','7676')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SURINAME','','7706')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TADJIQUISTAO','','7722')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TAILANDIA','','7765')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TANZANIA,','','7803')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TERRITORIO','','7820')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('DJIBUTI','','7838')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CHADE','','7889')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TCHECA, REPÚBLICA','','7919')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TIMOR','','7951')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TOGO','','8001')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TOQUELAU,ILHAS','','8052')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TONGA','','8109')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TRINIDAD','','8150')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TUNISIA','','8206')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TURCAS','','8230')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TURCOMENISTAO, REPÚBLICA DO','','8249')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TURQUIA','','8273')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TUVALU','','8281')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('UCRANIA','','8311')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('UGANDA','','8338')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('URUGUAI','','8451')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('UZBEQUISTAO, REPÚBLICA DO','','8478')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VATICANO, ESTADO DA CIDADE DO','','8486')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VENEZUELA','','8508')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VIETNA','','8583')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VIRGENS,ILHAS','','8630')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VIRGENS,ILHAS','','8664')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FIJI','','8702')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('WAKE, ILHA','','8737')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CONGO, REPÚBILCA DEMOCRÁTICA DO','','8885')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ZAMBIA','','8907')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ZONA','','8958')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PROVISAO','','9903')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BANCOS','','9950')" & vbCrLf & _
                "insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ORGANIZACOES','','9970')" & vbCrLf
        End Select
        ' Both batches go through this single call, so each is sent as one text made of its insert
        ' statements joined by line breaks rather than row by row.
        clsFuncoes.Inserir(sql)
        ' True is returned for every parPais, including a value that selected no batch, and
        ' whatever clsFuncoes.Inserir did with the text. Callers therefore cannot use the result
        ' to tell whether any rows were written. There is no Try in this function, so an exception
        ' thrown by the insert call reaches the caller instead of this return.
        Return True
    End Function

#End Region

End Class
