Option Explicit On
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography

Partial Public Class clsAtualizarTabelas


    ''' <summary>
    ''' Inserts one of two fixed batches of rows into the local Access table PAIS. Each row sets
    ''' Nome, Sigla and CodIBGE. The parameter picks the batch: "1" covers codes 132 through 4456
    ''' and "2" covers 4472 through 9970. Together the two batches make the full list, and they can
    ''' be run in either order or on separate occasions. Nothing here checks whether a row already
    ''' exists. Running a batch a second time sends the same inserts again, and whether that
    ''' duplicates rows or fails depends on the keys defined on PAIS.
    ''' </summary>
    Public Shared Function InserirPaisAccess(ByVal parPais As String) As Boolean
        Dim strSql As String = ""

        ' The match is a string comparison against "1" and "2" only. Any other value, including
        ' "01", " 1", an empty string or Nothing, falls through both cases and inserts nothing.
        Select Case parPais

            ' Rows are listed in ascending CodIBGE order, and batch 1 stops at LUXEMBURGO (4456).
            ' If you add a code, put it in the batch whose range contains it so the split stays at
            ' 4456/4472.
            Case "1"

                ' Every row is a separate InserirAccess call, with no transaction and no result
                ' check in this method. If a call throws, the rest of the batch is skipped, and
                ' rows already sent stay in the table. Sigla is always sent as an empty string,
                ' not NULL. CodIBGE is sent as a quoted literal exactly as written, with 3 or 4
                ' digits and no leading zeros, for example '132' rather than '0132'. Values sit
                ' inside single-quoted SQL literals, so a name containing an apostrophe would need
                ' it doubled ('') or the statement breaks.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('AFEGANISTAO','','132')")
                ' The comma in 'ALBANIA, REPÚBLICA DA' is inside the quoted literal, so the parser
                ' still sees three values. Nome stores the whole text, including the comma and the
                ' space after it.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ALBANIA, REPÚBLICA DA','','175')")
                ' Each statement names its three columns explicitly, so the inserts do not depend
                ' on the column order of PAIS. Any other column in the table has to accept being
                ' left out, or that insert fails.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ALEMANHA','','230')")
                ' BURKINA (310) sits between ALEMANHA (230) and ANDORRA (370) because rows follow
                ' CodIBGE, not Nome. A new row goes where its code fits, not where its name would
                ' sort.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BURKINA','','310')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ANDORRA','','370')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ANGOLA','','400')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ANGUILLA','','418')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ANTIGUA','','434')")
                ' Codes are not consecutive. ANTIGUA is 434 and ANTILHAS is 477, so no row is
                ' stored for 435 through 476, and a lookup on any of those codes returns nothing.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ANTILHAS','','477')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ARABIA','','531')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ARGELIA','','590')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ARGENTINA','','639')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ARMENIA, REPÚBLICA DA','','647')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ARUBA','','655')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('AUSTRALIA','','698')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('AUSTRIA','','728')")
                ' Accented letters such as Ú reach InserirAccess inside a .NET string. How they
                ' end up stored depends on the Access column and the provider, which this method
                ' does not control.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('AZERBAIJAO, REPÚBLICA DO','','736')")
                ' Island names here use a "NAME, ILHAS" form with a space after the comma
                ' (BAHAMAS, BAHREIN). Others in the list have no space, as in
                ' 'COCOS(KEELING),ILHAS', so a match on Nome must use the exact form.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BAHAMAS, ILHAS','','779')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BAHREIN, ILHAS','','809')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BANGLADESH','','817')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BARBADOS','','833')")
                ' 'BELARUS,' ends with a comma inside the literal. The stored Nome keeps that
                ' comma, so WHERE Nome = 'BELARUS' does not find this row.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BELARUS,','','850')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BELGICA','','876')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BELIZE','','884')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BERMUDAS','','906')")
                ' MIANMAR (930) follows BERMUDAS (906) by code, which is why a name starting with
                ' M appears this early in batch 1.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MIANMAR','','930')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BOLIVIA','','973')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BOSNIA-HERZEGOVINA','','981')")
                ' BOTSUANA (1015) is the first four-digit code. CodIBGE is sent as quoted text. If
                ' the column is a text type, sorting on it compares characters, so '1015' comes
                ' before '132'; a numeric column would put 132 first.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BOTSUANA','','1015')")
                ' BRASIL is stored under 1058 and belongs to batch 1. A lookup for the home
                ' country only finds it after batch "1" has run.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BRASIL','','1058')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BRUNEI','','1082')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BULGARIA, REPÚBLICA DA','','1112')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BURUNDI','','1155')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BUTAO','','1198')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CABO VERDE, REPÚBLICA DE','','1279')")
                ' Because rows follow code order, CAYMAN, ILHAS (1376) comes before CAMBOJA
                ' (1414). A list shown to users by name needs its own ORDER BY Nome.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CAYMAN, ILHAS','','1376')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CAMBOJA','','1414')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CAMAROES','','1457')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CANADA','','1490')")
                ' GUERNSEY (1504) and JERSEY (1508) are only four apart, and both come before
                ' CANARIAS (1511). A code added in this range has to keep that ascending order.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUERNSEY, ILHAS DO','','1504')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('JERSEY, ILHAS DO','','1508')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CANARIAS, ILHAS','','1511')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CAZAQUISTAO, REPÚBLICA DO','','1538')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CATAR','','1546')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CHILE','','1589')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CHINA, REPÚBLICA POPULAR DA','','1600')")
                ' FORMOSA has its own code (1619) next to CHINA (1600), so the two are separate
                ' rows with separate codes.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FORMOSA','','1619')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CHIPRE','','1635')")
                ' The parentheses and comma in 'COCOS(KEELING),ILHAS' are plain text inside the
                ' quotes. The name is stored exactly as written, with no spaces around them.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COCOS(KEELING),ILHAS','','1651')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COLOMBIA','','1694')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COMORES, ILHAS','','1732')")
                ' CONGO (1775) has a longer-named row at 8885 in batch 2. A prefix search such as
                ' LIKE 'CONGO%' returns both rows once both batches have run, and only this one if
                ' only batch "1" has.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CONGO','','1775')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COOK, ILHAS','','1830')")
                ' COREIA appears with two different suffixes, at 1872 and at 1902. A prefix search
                ' on COREIA returns two rows, while an exact match on the full text returns one.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COREIA, REP. POP. DEMOCRÁTICA DA','','1872')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COREIA, REPÚBLICA DA','','1902')")
                ' Nome is not unique in this list. COSTA appears here under 1937 and again under
                ' 1961, and the same happens with GUIANA, NOVA, REPUBLICA, SAMOA, SANTA, SAO and
                ' VIRGENS,ILHAS. Only CodIBGE tells these rows apart, so lookups should go by code
                ' and not by name.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COSTA','','1937')")
                ' CROACIA (1953) sits between the two COSTA rows (1937 and 1961). Duplicate names
                ' in this list are therefore not always next to each other.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CROACIA','','1953')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COSTA','','1961')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('COVEITE','','1988')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CUBA','','1996')")
                ' BENIN (2291) comes right after CUBA (1996), so no row uses a code from 1997 to
                ' 2290.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BENIN','','2291')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('DINAMARCA','','2321')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('DOMINICA, ILHA','','2356')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('EQUADOR','','2399')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('EGITO','','2402')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ERITREIA','','2437')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('EMIRADOS','','2445')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ESPANHA','','2453')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ESLOVENIA, REPÚBLICA DA','','2461')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ESLOVACA, REPÚBLICA','','2470')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ESTADOS','','2496')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ESTONIA, REPÚBLICA DA','','2518')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ETIOPIA','','2534')")
                ' FALKLAND (2550) has no ", ILHAS" suffix, while FEROE, ILHAS (2593) does. The
                ' suffix is part of Nome only where it is written.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FALKLAND','','2550')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FEROE, ILHAS','','2593')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FILIPINAS','','2674')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FINLANDIA','','2712')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FRANCA','','2755')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GABAO','','2810')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GAMBIA','','2852')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GANA','','2895')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GEORGIA, REPÚBLICA DA','','2917')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GIBRALTAR','','2933')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GRANADA','','2976')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GRECIA','','3018')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GROENLANDIA','','3050')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUADALUPE','','3093')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUAM','','3131')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUATEMALA','','3174')")
                ' This is the first GUIANA row (3255). The second is at 3379, with the three GUINE
                ' rows between them.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUIANA','','3255')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUINE','','3298')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUINE-EQUATORIAL','','3310')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUINE-BISSAU','','3344')")
                ' This is the second GUIANA row (3379), with the same Nome as the row at 3255.
                ' Only the code separates them.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('GUIANA','','3379')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('HAITI','','3417')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('HONDURAS','','3450')")
                ' Some names carry accents (ÍNDIA, JAPÃO, REPÚBLICA) and most do not. A comparison
                ' on Nome has to match the spelling stored here, accents included.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('HONG','','3514')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('HUNGRIA, REPÚBLICA DA','','3557')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('IEMEN','','3573')")
                ' 'MAN,' is three letters plus a trailing comma, stored at 3595 between IEMEN and
                ' ÍNDIA. An equality test on 'MAN' misses it, and LIKE '%MAN%' also returns
                ' ALEMANHA.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MAN,','','3595')")
                ' A search typed as INDIA without the accent finds this row only if the comparison
                ' ignores accents. That is decided by the database, not by this code.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ÍNDIA','','3611')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('INDONESIA','','3654')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('IRAQUE','','3697')")
                ' IRAQUE (3697) comes before IRA, REPÚBLICA ISLÂMICA DO (3727) here because of
                ' code order, even though IRA would sort first by name.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('IRA, REPÚBLICA ISLÂMICA DO','','3727')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('IRLANDA','','3751')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ISLANDIA','','3794')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ISRAEL','','3832')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ITALIA','','3867')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('JAMAICA','','3913')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('JOHNSTON, ILHAS','','3964')")
                ' JAPÃO (3999) follows JOHNSTON, ILHAS (3964) because of code order. It also
                ' carries a tilde, which an exact-name match has to include.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('JAPÃO','','3999')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('JORDANIA','','4030')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('KIRIBATI','','4111')")
                ' This row uses the same abbreviated "REP. POP. DEMOCRÁTICA" wording as the COREIA
                ' row at 1872. The periods are stored as part of Nome.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LAOS, REP. POP. DEMOCRÁTICA DO','','4200')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LESOTO','','4260')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LETONIA, REPÚBLICA DA','','4278')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LIBANO','','4316')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LIBERIA','','4340')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LIBIA','','4383')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LIECHTENSTEIN','','4405')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LITUANIA, REPÚBLICA DA','','4421')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('LUXEMBURGO','','4456')")
                ' This line runs only after all 122 InserirAccess calls of batch 1 have returned,
                ' so True means each call came back without throwing. The method never reads the
                ' rows back or counts them.
                InserirPaisAccess = True
            ' Batch 2 starts at MACAU (4472), right after the last code of batch 1 (4456). The two
            ' ranges do not overlap, so running both batches once inserts each code a single time.
            Case "2"

                ' MACAU opens batch 2 at 4472. This batch never reads PAIS first, so it runs the
                ' same way whether or not batch 1 has already run.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MACAU','','4472')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MACEDONIA','','4499')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MADAGASCAR','','4502')")
                ' MADEIRA, ILHA DA (4525) uses the singular ILHA followed by DA. That is another
                ' suffix form beside ", ILHAS" and ",ILHA", and Nome keeps whichever form is
                ' written.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MADEIRA, ILHA DA','','4525')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MALASIA','','4553')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MALAVI','','4588')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MALDIVAS','','4618')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MALI','','4642')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MALTA','','4677')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MARIANAS','','4723')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MARROCOS','','4740')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MARSHALL, ILHAS','','4766')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MARTINICA','','4774')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MAURICIO','','4855')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MAURITANIA','','4880')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MIDWAY, ILHAS','','4901')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MÉXICO','','4936')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MOLDAVIA, REPÚBLICA DA','','4944')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MONACO','','4952')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MONGOLIA','','4979')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MONTENEGRO','','4985')")
                ' MICRONESIA (4995) follows MONTENEGRO (4985) by code, so inside the M block the
                ' name order does not hold either.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MICRONESIA','','4995')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MONTSERRAT, ILHAS','','5010')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('MOCAMBIQUE','','5053')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NAMIBIA','','5070')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NAURU','','5088')")
                ' CHRISTMAS, ILHA (5118) lands in batch 2 because of its code. Anyone looking for
                ' a name starting with C has to check both batches.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CHRISTMAS, ILHA','','5118')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NEPAL','','5177')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NICARAGUA','','5215')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NIGER','','5258')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NIGERIA','','5282')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NIUE,ILHA','','5312')")
                ' 'NORFOLK ,ILHA' has its space before the comma and is stored exactly that way.
                ' The line above, 'NIUE,ILHA', has no space at all.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NORFOLK ,ILHA','','5355')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NORUEGA','','5380')")
                ' This is the first of the two NOVA rows (5428). The second is at 5487, two lines
                ' down, with PAPUA (5452) between them.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NOVA','','5428')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PAPUA','','5452')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('NOVA','','5487')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VANUATU','','5517')")
                ' OMA (5568) is three letters long, so a filter such as LIKE '%OMA%' also returns
                ' SOMALIA.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('OMA','','5568')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PACIFICO, ILHAS','','5665')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PAISES','','5738')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PALAU','','5754')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PAQUISTAO','','5762')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PANAMA','','5800')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PARAGUAI','','5860')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PERU','','5894')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PITCAIRN,ILHA','','5932')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('POLINESIA','','5991')")
                ' 'POLONIA,' keeps its trailing comma in Nome, as do BELARUS, MAN, SIRIA and
                ' TANZANIA in this list.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('POLONIA,','','6033')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PORTUGAL','','6076')")
                ' PORTO (6114) follows PORTUGAL (6076). LIKE 'PORT%' returns both rows.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PORTO','','6114')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('QUENIA','','6238')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('QUIRGUIZ, REPÚBLICA','','6254')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('REINO','','6289')")
                ' The two REPUBLICA rows (6408 and 6475) are written without an accent. Under an
                ' accent-sensitive comparison, LIKE '%REPÚBLICA%' does not return them, although
                ' it does return the accented suffixes used elsewhere.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('REPUBLICA','','6408')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('REPUBLICA','','6475')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('REUNIAO, ILHA','','6602')")
                ' ZIMBABUE (6653) sits among the R names by code. ZAMBIA (8907) and ZONA (8958)
                ' come much later, near the end of batch 2.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ZIMBABUE','','6653')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ROMENIA','','6700')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('RUANDA','','6750')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('RUSSIA','','6769')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SALOMAO, ILHAS','','6777')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAINT','','6781')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAARA','','6858')")
                ' EL (6874) is the shortest Nome in the list, at two letters. It is placed among
                ' the S names by its code.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('EL','','6874')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAMOA','','6904')")
                ' SAMOA appears twice, under 6904 and 6912. Likewise SAO appears four times (6955,
                ' 7005, 7056, 7200) and SANTA twice (7102, 7153). Selecting by name alone can
                ' return any of these rows.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAMOA','','6912')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAO','','6955')")
                ' SAN (6971) falls between SAO rows. A prefix filter such as LIKE 'SA%' returns
                ' SALOMAO, ILHAS, SAINT, SAARA, SAMOA, SAO, SAN and SANTA together.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAN','','6971')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAO','','7005')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAO','','7056')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SANTA','','7102')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SANTA','','7153')")
                ' This is the fourth SAO row (7200), the last one with that name before SENEGAL
                ' (7285).
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SAO','','7200')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SENEGAL','','7285')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SEYCHELLES','','7315')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SERRA','','7358')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SERVIA','','7370')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CINGAPURA','','7412')")
                ' 'SIRIA,' keeps its trailing comma in Nome, so an equality match on 'SIRIA' does
                ' not return it.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SIRIA,','','7447')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SOMALIA','','7480')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SRI','','7501')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SUAZILANDIA','','7544')")
                ' AFRICA (7560) lands between SUAZILANDIA and SUDAO because of its code, not its
                ' name.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('AFRICA','','7560')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SUDAO','','7595')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SUECIA','','7641')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SUICA','','7676')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('SURINAME','','7706')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TADJIQUISTAO','','7722')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TAILANDIA','','7765')")
                ' 'TANZANIA,' ends with a comma stored in Nome, like the other comma-terminated
                ' names in this list.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TANZANIA,','','7803')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TERRITORIO','','7820')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('DJIBUTI','','7838')")
                ' DJIBUTI (7838) and CHADE (7889) sit inside the T block by code, between
                ' TERRITORIO and TCHECA, REPÚBLICA.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CHADE','','7889')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TCHECA, REPÚBLICA','','7919')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TIMOR','','7951')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TOGO','','8001')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TOQUELAU,ILHAS','','8052')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TONGA','','8109')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TRINIDAD','','8150')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TUNISIA','','8206')")
                ' TURCAS (8230) is followed by TURCOMENISTAO, REPÚBLICA DO and TURQUIA. LIKE
                ' 'TUR%' returns all three rows.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TURCAS','','8230')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TURCOMENISTAO, REPÚBLICA DO','','8249')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TURQUIA','','8273')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('TUVALU','','8281')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('UCRANIA','','8311')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('UGANDA','','8338')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('URUGUAI','','8451')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('UZBEQUISTAO, REPÚBLICA DO','','8478')")
                ' 'VATICANO, ESTADO DA CIDADE DO' is one of the longer names. The Nome column has
                ' to be wide enough for it, or this insert can fail and stop the rest of the
                ' batch.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VATICANO, ESTADO DA CIDADE DO','','8486')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VENEZUELA','','8508')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VIETNA','','8583')")
                ' VIRGENS,ILHAS is inserted twice with different codes, 8630 and 8664.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VIRGENS,ILHAS','','8630')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('VIRGENS,ILHAS','','8664')")
                ' FIJI (8702) follows the two VIRGENS,ILHAS rows by code, even though by name it
                ' would sort among the F names.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('FIJI','','8702')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('WAKE, ILHA','','8737')")
                ' This is the second CONGO row, at 8885, far from CONGO (1775) in batch 1. The two
                ' rows share only the leading word.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('CONGO, REPÚBILCA DEMOCRÁTICA DO','','8885')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ZAMBIA','','8907')")
                ' ZONA (8958) is the last code below 9000. The three rows that follow use the 99xx
                ' range.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ZONA','','8958')")
                ' The last three rows (9903, 9950, 9970) sit above every other code in the list.
                ' Keep them at the end of batch 2 so the ascending order and the batch split hold.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('PROVISAO','','9903')")
                ' BANCOS (9950) and ORGANIZACOES (9970) share the 99xx range with PROVISAO.
                ' Nothing in this method treats them differently from the other rows.
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('BANCOS','','9950')")
                clsFuncoes.InserirAccess("insert into PAIS(Nome, Sigla, CodIBGE)VALUES('ORGANIZACOES','','9970')")
                ' This is the same True assignment as in batch 1, reached after all 122 calls of
                ' batch 2 return. Calling with "1" and then "2", with no insert throwing, returns
                ' True twice and adds 244 rows in total.
                InserirPaisAccess = True

        End Select
        ' This returns the function's own implicit result variable. It is set to True once every
        ' insert of batch "1" or "2" has run. Any other value leaves it at the Boolean default,
        ' False. A failing insert throws, so no value is returned in that case.
        Return InserirPaisAccess
    End Function

End Class
