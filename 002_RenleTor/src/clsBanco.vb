' Upgrades the database schema and seed data step by step, starting from the version held in
' VersaoDoSistemaBanco and ending with VerProc set to 2.0.5. GerenciaTabelas is the only public
' entry point. It turns the dotted version into an integer and runs every block whose threshold is
' at or above it, in ascending order, so later blocks rely on columns added by earlier ones.
' Column additions go through ExecutaSQL, which opens its own connection for each statement; data
' updates and inserts go through clsFuncoes helpers. InserirCodConfig and InserirCodEmitente are
' called only from the first block, and only after an information_schema check finds their column
' missing on TotalNfe.
Imports System.Data.SqlClient

Public Class clsBanco

    ''' <summary>
    ''' Runs one non-query statement on a fresh SqlConnection built from modFuncoes.StringDeConexao
    ''' and returns True when it completes. Any exception, such as an ALTER TABLE ADD on a column
    ''' that already exists, shows its message in a box and returns False instead of propagating.
    ''' Every caller in this class discards the result, so a failed statement never stops the
    ''' upgrade sequence.
    ''' </summary>
    Private Shared Function ExecutaSQL(ByVal strSQL As String) As Boolean

        Try

            ' Declared As Object, so the open, close and Dispose calls below are late-bound and
            ' resolved at run time.
            Dim con As Object
            Dim cmd As SqlCommand = Nothing

            con = New SqlConnection(modFuncoes.StringDeConexao)

            ' The inner Try has no Catch: the Finally releases the command and connection, and
            ' then the exception continues to the outer Catch.
            Try
                con.open()
                cmd = New SqlCommand(strSQL, con)
                cmd.ExecuteNonQuery()
                cmd.UpdatedRowSource = UpdateRowSource.Both
            Finally
                ' cmd is still Nothing when Open fails, so it is disposed only if it was created;
                ' closing a SqlConnection that never opened does not throw.
                If cmd IsNot Nothing Then cmd.Dispose()
                con.close()
                con.Dispose()
            End Try

            ExecutaSQL = True

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information)
            ExecutaSQL = False

        End Try

    End Function

    ''' <summary>
    ''' Adds CodConfig to eight tables and sets it to 1 on every existing row, so rows created
    ''' before the column existed carry the value 1. Each ALTER runs before its UPDATE because the
    ''' UPDATE names the new column. ExecutaSQL only reports failures and does not raise them, so
    ''' this function returns True in every case.
    ''' </summary>
    Private Shared Function InserirCodConfig() As Boolean

        ExecutaSQL("ALTER TABLE ConfigNfe ADD CodConfig Integer;")
        clsFuncoes.Atualizar("Update ConfigNfe set CodConfig = 1")

        ExecutaSQL("ALTER TABLE TotalNfe ADD CodConfig Integer;")
        clsFuncoes.Atualizar("Update TotalNfe set CodConfig = 1")

        ExecutaSQL("ALTER TABLE ItensNfe ADD CodConfig Integer;")
        clsFuncoes.Atualizar("Update ItensNfe set CodConfig = 1")

        ExecutaSQL("ALTER TABLE RefNfe ADD CodConfig Integer;")
        clsFuncoes.Atualizar("Update RefNfe set CodConfig = 1")

        ExecutaSQL("ALTER TABLE VolumeNfe ADD CodConfig Integer;")
        clsFuncoes.Atualizar("Update VolumeNfe set CodConfig = 1")

        ExecutaSQL("ALTER TABLE DuplicataNfe ADD CodConfig Integer;")
        clsFuncoes.Atualizar("Update DuplicataNfe set CodConfig = 1")

        ExecutaSQL("ALTER TABLE Cce ADD CodConfig Integer;")
        clsFuncoes.Atualizar("Update Cce set CodConfig = 1")

        ExecutaSQL("ALTER TABLE Inutilizacao ADD CodConfig Integer;")
        clsFuncoes.Atualizar("Update Inutilizacao set CodConfig = 1")

        Return True

    End Function

    ''' <summary>
    ''' Follows the same pattern as InserirCodConfig for CodEmitente across eight tables. The set
    ''' differs: it includes Ordens and leaves out ConfigNfe. It then adds ConfigNfe.Padrao and four
    ''' fuel columns, and it returns True in every case.
    ''' </summary>
    Private Shared Function InserirCodEmitente() As Boolean

        'INSERIR CODIGO DO EMITENTE PARA FUTURO MULTI EMITENTE
        ExecutaSQL("Alter Table TotalNfe Add CodEmitente integer;")
        clsFuncoes.Atualizar("UPDATE TotalNfe SET CodEmitente = 1")

        ExecutaSQL("Alter Table ItensNfe Add CodEmitente integer;")
        clsFuncoes.Atualizar("UPDATE ItensNfe SET CodEmitente = 1")

        ExecutaSQL("Alter Table RefNfe Add CodEmitente integer;")
        clsFuncoes.Atualizar("UPDATE RefNfe SET CodEmitente = 1")

        ExecutaSQL("Alter Table VolumeNfe Add CodEmitente integer;")
        clsFuncoes.Atualizar("UPDATE VolumeNfe SET CodEmitente = 1")

        ExecutaSQL("Alter Table DuplicataNfe Add CodEmitente integer;")
        clsFuncoes.Atualizar("UPDATE DuplicataNfe SET CodEmitente = 1")

        ExecutaSQL("Alter Table Ordens Add CodEmitente integer;")
        clsFuncoes.Atualizar("UPDATE Ordens SET CodEmitente = 1")

        ExecutaSQL("Alter Table Cce Add CodEmitente integer;")
        clsFuncoes.Atualizar("UPDATE Cce SET CodEmitente = 1")

        ExecutaSQL("Alter Table Inutilizacao Add CodEmitente integer;")
        clsFuncoes.Atualizar("UPDATE Inutilizacao SET CodEmitente = 1")

        'MULTI EMITENTE
        ExecutaSQL("Alter Table ConfigNfe Add Padrao Bit;")
        ' Only rows with no Padrao value become False, so a row already marked as default keeps
        ' True if this runs again.
        clsFuncoes.Atualizar("UPDATE ConfigNfe SET Padrao = 'False' where Padrao is null")

        'COMBUSTIVEL
        ExecutaSQL("ALTER TABLE Nfe Add CodigoANP varchar(10);")
        ExecutaSQL("ALTER TABLE Nfe Add UFComb varchar(2);")
        ' Neither Nfe nor ItensNfe gets an UPDATE for CodigoANP or UFComb, so rows that existed
        ' before these columns hold NULL in them.
        ExecutaSQL("ALTER TABLE ItensNfe Add CodigoANP varchar(10);")
        ExecutaSQL("ALTER TABLE ItensNfe Add UFComb varchar(2);")

        Return True

    End Function

    ''' <summary>
    ''' Each If uses &lt;= rather than ElseIf, so the blocks accumulate. A database at 1.4.3 (143)
    ''' runs the blocks for 143, 144, 145, 146 and 200 to 204 in turn, and the 2.0.5 stamp is
    ''' written last. Returns True when the whole chain ran without an exception reaching the Catch
    ''' below.
    ''' </summary>
    Public Shared Function GerenciaTabelas() As Boolean

        ' Any exception goes to the Catch, which shows its message and returns False. The remaining
        ' blocks are skipped, and steps already run stay applied.
        Try

            ' Removes the dots and relies on implicit String-to-Integer conversion: "1.2.1"
            ' becomes 121 and "2.0.4" becomes 204. Text that is not numeric once the dots are
            ' removed throws here, which lands in the Catch before any block runs.
            Dim intVerNano As Integer = VersaoDoSistemaBanco.Replace(".", "")

            'intVerNano gerenciamento das tabelas e campos
            If intVerNano <= 100 Then

                'ALTER DA VERSAO 1.0.1
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.0.1'")
                ' Block for databases at 1.0.0 or lower. Email is added and then set to True on
                ' every ConfigNfe row; CertificadoDigital starts at varchar(200) and is widened by
                ' the 1.0.5 block.
                ExecutaSQL("ALTER TABLE ConfigNfe ADD Email bit;")
                clsFuncoes.Atualizar("Update ConfigNfe set Email ='True'")
                ExecutaSQL("ALTER TABLE ConfigNfe ADD PastaBackup varchar(100);")
                ExecutaSQL("ALTER TABLE ConfigNfe ADD CertificadoDigital varchar(200);")
                ExecutaSQL("ALTER TABLE ConfigNfe ADD VencimentoCertificado SmallDateTime;")
                ExecutaSQL("ALTER TABLE ConfigNfe ADD SerialName varchar(100);")
                ExecutaSQL("ALTER TABLE Inutilizacao ADD Chave varchar(50);")


                'MULTI EMITENTE
                Dim dtTeste As DataTable = clsFuncoes.CarregarDataTable("SELECT Column_Name from information_schema.Columns where Table_Name = 'TotalNfe' and Column_Name = 'CodConfig'")

                ' The information_schema query returns one row when TotalNfe already has
                ' CodConfig. InserirCodConfig therefore runs only when that row is absent or its
                ' name comes back empty. TotalNfe stands as the marker for all eight tables the
                ' helper touches.
                If dtTeste.Rows.Count = 0 Then
                    InserirCodConfig()
                Else
                    If dtTeste.Rows(0).ItemArray(0).ToString = "" Then
                        InserirCodConfig()
                    End If
                End If

                ' Runs the same check for CodEmitente. InserirCodEmitente also adds
                ' ConfigNfe.Padrao, which the placeholder INSERT below names, so this check has to
                ' come before that INSERT.
                Dim dtTesteEmit As DataTable = clsFuncoes.CarregarDataTable("SELECT Column_Name from information_schema.Columns where Table_Name = 'TotalNfe' and Column_Name = 'CodEmitente'")

                If dtTesteEmit.Rows.Count = 0 Then
                    InserirCodEmitente()
                Else
                    If dtTesteEmit.Rows(0).ItemArray(0).ToString = "" Then
                        InserirCodEmitente()
                    End If
                End If

                'Implementar Xml4 de Carta de Correção
                clsFuncoes.Atualizar("ALTER TABLE ConfigNfe ALTER COLUMN TZDCce varchar(10);")

                'registro de Isercao do Emitente  

                Dim dtTesteReg As DataTable = clsFuncoes.CarregarDataTable("SELECT Codigo FROM ConfigNfe")

                ' A ConfigNfe table with no rows gets one placeholder emitter: zeroed CNPJ and IE,
                ' TipoAmb '2', Padrao True, CodConfig 1 and TZDCce -03:00. The INSERT lists
                ' Padrao, CodConfig, Email and TZDCce, so it depends on the ALTERs and helper
                ' calls above having run first.
                If dtTesteReg.Rows.Count = 0 Then
                    clsFuncoes.Atualizar("INSERT ConfigNfe (CNPJ, IE, Pais, CodPais, CRT, NatOp, Mod, Serie, TipoNF, TipoImp, TipoEmi, TipoAmb, FinNfe, ProcEmi, VerProc, ModFrete, Padrao, CodConfig, Email, TZDCce)" & _
                                         "VALUES('00.000.000/0000-00','000.000.000.000','BRASIL','1058','1','VENDA','55','1','1','1','1','2','1','0','1.0.1','9','True',1,'True','-03:00')")


                End If

                'Registro de Insercao do Cliente
                Dim dtTesteClie As DataTable = clsFuncoes.CarregarDataTable("SELECT Codigo FROM Cliente where Nome = 'NF-E EMITIDA EM AMBIENTE DE HOMOLOGACAO - SEM VALOR FISCAL'")

                ' The test client is found by its exact Nome, so it is inserted only once; a row
                ' with a different Nome does not count and would lead to another insert if this
                ' block ran again.
                If dtTesteClie.Rows.Count = 0 Then
                    ' The two INSERTs differ only in the document column: segment "0" writes RG,
                    ' and every other value writes RGIE. Date.Today is concatenated as text, so
                    ' the stored date follows the current culture's short date format.
                    If NanoSegmento = "0" Then 'Segmento Food
                        clsFuncoes.Inserir("INSERT INTO Cliente (Nome, RG, CPF, Endereco, Telefone, Data, Numero, Bairro, Cep, Cidade, Estado, Inadimplente, CodMunicipio, CodPais, NomePais, CodConfig, Inativo) " & _
                                           "VALUES ('NF-E EMITIDA EM AMBIENTE DE HOMOLOGACAO - SEM VALOR FISCAL','','000.000.000-00','RUA DAS FLORES','00 00000000','" & Date.Today & "','100','CENTRO','00000-000','INDAIATUBA','SP','False','3520509','1058','BRASIL',1,'False')")
                    Else 'Segmento Consig                      
                        clsFuncoes.Inserir("INSERT INTO Cliente (Nome, RGIE, CPF, Endereco, Telefone, Data, Numero, Bairro, Cep, Cidade, Estado, Inadimplente, CodMunicipio, CodPais, NomePais, CodConfig, Inativo) " & _
                                           "VALUES ('NF-E EMITIDA EM AMBIENTE DE HOMOLOGACAO - SEM VALOR FISCAL','','000.000.000-00','RUA DAS FLORES','00 00000000','" & Date.Today & "','100','CENTRO','00000-000','INDAIATUBA','SP','False','3520509','1058','BRASIL',1,'False')")
                    End If
                End If

            End If

            ' Block for 1.0.1 and lower. The new Status columns are filled with 'OK' on existing
            ' rows. UniSemDesc is created here with two decimals, and the 1.0.6 block later widens
            ' it to four.
            If intVerNano <= 101 Then

                'ALTER DA VERSAO 1.0.2
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.0.2'")
                ExecutaSQL("Alter Table TotalNfe Add Status varchar(10);")
                clsFuncoes.Atualizar("UPDATE TotalNfe SET Status = 'OK'")
                ExecutaSQL("Alter Table Cce Add Status varchar(10);")
                clsFuncoes.Atualizar("UPDATE Cce SET Status = 'OK'")
                ExecutaSQL("Alter Table Inutilizacao Add Status varchar(10);")
                clsFuncoes.Atualizar("UPDATE Inutilizacao SET Status = 'OK'")
                ExecutaSQL("Alter Table ItensNfe Add UniSemDesc numeric(15,2);")

                ' The credentials are placed in shared modFuncoes fields rather than passed to the
                ' form.
                modFuncoes.Login = "ADM"
                modFuncoes.Senha = "SPFC"

                ' Tag is a hyphen-separated list of table names set before ShowDialog. ShowDialog
                ' is modal, so the remaining blocks wait until frmAtualizarTabelas closes.
                frmAtualizarTabelas.Tag = "Cidade-Cfop-Pais-TabelaIBPT"
                frmAtualizarTabelas.ShowDialog()

            End If

            ' Version-only blocks like this one change nothing but VerProc, and later blocks in
            ' the same run overwrite that value.
            If intVerNano <= 102 Then
                'ALTER DA VERSAO 1.0.3
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.0.3'")
            End If

            If intVerNano <= 103 Then
                'ALTER DA VERSAO 1.0.4
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.0.4'")
            End If

            If intVerNano <= 104 Then
                'ALTER DA VERSAO 1.0.5
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.0.5'")
                ' varchar(max) lifts the 200-character limit that CertificadoDigital got when the
                ' first block added it.
                ExecutaSQL("Alter Table ConfigNfe Alter Column CertificadoDigital varchar(max);")
            End If

            If intVerNano <= 105 Then
                'ALTER DA VERSAO 1.0.6
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.0.6'")
                ' Moves both unit-price columns to four decimal places. UniSemDesc has to exist
                ' already; for older databases, the 1.0.2 block adds it earlier in the same pass.
                ExecutaSQL("ALTER TABLE ItensNfe Alter Column VUnCom numeric(14,4);")
                ExecutaSQL("ALTER TABLE ItensNfe Alter Column UniSemDesc numeric(14,4);")
            End If

            If intVerNano <= 106 Then
                'ALTER DA VERSAO 1.0.7
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.0.7'")
            End If

            If intVerNano <= 107 Then
                'ALTER DA VERSAO 1.0.8
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.0.8'")
            End If

            If intVerNano <= 108 Then
                'ALTER DA VERSAO 1.0.9
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.0.9'")
            End If

            If intVerNano <= 109 Then
                'ALTER DA NOVA VERSAO 1.1.0
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.1.0'")

                'Inserir CodNfe na Tabela Total
                ExecutaSQL("ALTER TABLE Total ADD CodNFe Integer;")

                'Update na tabela Carta de Correção para Status ok
                clsFuncoes.Atualizar("Update Cce set Status ='OK'")

                'Alterar campo Codigo do Venda para enviar Codigo ORDEM
                ExecutaSQL("ALTER TABLE TotalNfe ALTER COLUMN CodVenda Varchar(100);")
                ' Segment "0" matches Total.Cod to TotalNfe.CodVenda, and segment "1" matches
                ' Total.CodOrdem converted to varchar(10); any other segment leaves CodNFe unset.
                ' Both joins also require equal CodConfig, and with the left join, Total rows with
                ' no matching TotalNfe row get NULL.
                Select Case NanoSegmento
                    Case "0"
                        clsFuncoes.Atualizar("Update Total set CodNFe = TotalNfe.CodOrdem FROM Total left join TotalNfe on Total.Cod = TotalNfe.CodVenda and Total.CodConfig = TotalNfe.CodConfig")
                    Case "1"
                        clsFuncoes.Atualizar("Update Total set CodNFe = TotalNfe.CodOrdem FROM Total left join TotalNfe on convert(Varchar(10),Total.CodOrdem) = TotalNfe.CodVenda and Total.CodConfig = TotalNfe.CodConfig")
                End Select

            End If

            If intVerNano <= 110 Then
                'ALTER DA NOVA VERSAO 1.1.1
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.1.1'")
            End If

            ' NumECF and NumCOO are added to RefNfe with no default, so existing references hold
            ' NULL in them.
            If intVerNano <= 111 Then
                'ALTER DA NOVA VERSAO 1.1.2
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.1.2'")

                'addColluna numECF e COO
                ExecutaSQL("ALTER TABLE RefNfe ADD NumECF VARCHAR(10);")
                ExecutaSQL("ALTER TABLE RefNfe ADD NumCOO VARCHAR(10);")

            End If

            If intVerNano <= 112 Then
                'ALTER DA NOVA VERSAO 1.1.3
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.1.3'")
            End If

            If intVerNano <= 113 Then
                'ALTER DA NOVA VERSAO 1.1.4
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.1.4'")
            End If

            If intVerNano <= 114 Then
                'ALTER DA NOVA VERSAO 1.1.5
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.1.5'")
            End If

            If intVerNano <= 115 Then
                'ALTER DA NOVA VERSAO 1.1.6
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.1.6'")
            End If

            If intVerNano <= 116 Then
                'ALTER DA NOVA VERSAO 1.1.7
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.1.7'")
            End If

            If intVerNano <= 117 Then
                'ALTER DA NOVA VERSAO 1.1.8
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.1.8'")
            End If

            If intVerNano <= 118 Then
                'ALTER DA NOVA VERSAO 1.1.9
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.1.9'")
            End If

            If intVerNano <= 119 Then
                'ALTER DA NOVA VERSAO 1.2.0
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.2.0'")
            End If

            If intVerNano <= 120 Then
                'ALTER DA NOVA VERSAO 1.2.1
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.2.1'")
            End If

            If intVerNano <= 121 Then
                'ALTER DA NOVA VERSAO 1.2.2
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.2.2'")
                ' The XML version and the three indicator fields get defaults on every ConfigNfe
                ' row ('3.10', '1', '0', '1'). The matching TotalNfe columns, including IndIEDest,
                ' are only added and stay NULL on existing invoices.
                ExecutaSQL("Alter Table ConfigNfe Add VersaoXml varchar(5);")
                clsFuncoes.Atualizar("Update ConfigNfe set VersaoXml ='3.10'")
                ExecutaSQL("Alter Table ConfigNfe Add IndFinal varchar(1);")
                ExecutaSQL("Alter Table ConfigNfe Add IndPres varchar(1);")
                ExecutaSQL("Alter Table ConfigNfe Add IdDest varchar(1);")
                clsFuncoes.Atualizar("Update ConfigNfe set IndFinal ='1'")
                clsFuncoes.Atualizar("Update ConfigNfe set IndPres ='0'")
                clsFuncoes.Atualizar("Update ConfigNfe set IdDest ='1'")

                ExecutaSQL("Alter Table TotalNfe Add IndFinal varchar(1);")
                ExecutaSQL("Alter Table TotalNfe Add IndPres varchar(1);")
                ExecutaSQL("Alter Table TotalNfe Add IdDest varchar(1);")
                ExecutaSQL("Alter Table TotalNfe Add IndIEDest varchar(1);")
            End If

            If intVerNano <= 122 Then
                'ALTER DA NOVA VERSAO 1.2.3
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.2.3'")
                ' AutXml is added to both ConfigNfe and TotalNfe with no value filled in.
                ExecutaSQL("Alter Table ConfigNfe Add AutXml varchar(200);")
                ExecutaSQL("Alter Table TotalNfe Add AutXml varchar(200);")
            End If

            If intVerNano <= 123 Then
                'ALTER DA NOVA VERSAO 1.2.4
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.2.4'")
            End If

            If intVerNano <= 124 Then
                'ALTER DA NOVA VERSAO 1.2.5
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.2.5'")
            End If

            If intVerNano <= 125 Then
                'ALTER DA NOVA VERSAO 1.2.6
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.2.6'")
            End If

            If intVerNano <= 126 Then
                'ALTER DA NOVA VERSAO 1.2.7
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.2.7'")
            End If

            If intVerNano <= 127 Then
                'ALTER DA NOVA VERSAO 1.2.8
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.2.8'")
            End If

            If intVerNano <= 128 Then
                'ALTER DA NOVA VERSAO 1.2.9
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.2.9'")
            End If


            If intVerNano <= 129 Then
                'ALTER DA NOVA VERSAO 1.3.0
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.3.0'")
            End If


            If intVerNano <= 130 Then
                'ALTER DA NOVA VERSAO 1.3.1
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.3.1'")
                ' TZDCce is set here, set to -03:00 by the 1.3.7 block, and set back to -02:00 by
                ' the 2.0.3 block. For any database at 2.0.2 or lower the last of these wins, so
                ' the final value is -02:00.
                clsFuncoes.Atualizar("Update ConfigNfe set TZDCce ='-02:00'")
            End If

            If intVerNano <= 131 Then
                'ALTER DA NOVA VERSAO 1.3.2
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.3.2'")
                ExecutaSQL("Alter Table Config Add EmitentePadrao varchar(10);")

                ' EmitentePadrao lives in Config, not ConfigNfe. The first ConfigNfe row with
                ' Padrao True supplies both values: its Codigo becomes the stored text, and its
                ' CodConfig selects the Config row. For example, Codigo 3 with CodConfig 1 sets
                ' EmitentePadrao '3' on Config row 1. With no default emitter, nothing is written.
                Dim dt As DataTable = clsFuncoes.CarregarDataTable("SELECT Codigo, CodConfig FROM ConfigNfe where Padrao = 'True'")
                If dt.Rows.Count > 0 Then
                    clsFuncoes.Atualizar("Update Config set EmitentePadrao ='" & dt.Rows(0)("Codigo").ToString & "' where Codigo = " & dt.Rows(0)("CodConfig").ToString)
                End If

            End If

            If intVerNano <= 132 Then
                'ALTER DA NOVA VERSAO 1.3.3
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.3.3'")
            End If

            If intVerNano <= 133 Then
                'ALTER DA NOVA VERSAO 1.3.4
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.3.4'")

                ' The interstate ICMS and FCP figures are stored as varchar(18), per item on
                ' ItensNFe and as totals on TotalNFe.
                ExecutaSQL("Alter Table ItensNFe Add Cest varchar(10);")
                ExecutaSQL("Alter Table ItensNFe Add ValBCUFDest varchar(18);")
                ExecutaSQL("Alter Table ItensNFe Add PerFCPUFDest varchar(18);")
                ExecutaSQL("Alter Table ItensNFe Add PerICMSUFDest varchar(18);")
                ExecutaSQL("Alter Table ItensNFe Add PerICMSInter varchar(18);")
                ExecutaSQL("Alter Table ItensNFe Add PerICMSInterPart varchar(18);")
                ExecutaSQL("Alter Table ItensNFe Add ValFCPUFDest varchar(18);")
                ExecutaSQL("Alter Table ItensNFe Add ValICMSUFDest varchar(18);")
                ExecutaSQL("Alter Table ItensNFe Add ValICMSUFRemet varchar(18);")

                ExecutaSQL("Alter Table TotalNFe Add ValFCPUFDest varchar(18);")
                ExecutaSQL("Alter Table TotalNFe Add ValICMSUFDest varchar(18);")
                ExecutaSQL("Alter Table TotalNFe Add ValICMSUFRemet varchar(18);")

            End If

            If intVerNano <= 134 Then
                'ALTER DA NOVA VERSAO 1.3.5
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.3.5'")

                ' Cest goes onto NFe here; the previous block already put it on ItensNFe.
                ExecutaSQL("Alter Table NFe Add Cest varchar(10);")
            End If

            If intVerNano <= 135 Then
                'ALTER DA NOVA VERSAO 1.3.6
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.3.6'")
            End If


            If intVerNano <= 136 Then
                'ALTER DA NOVA VERSAO 1.3.7
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.3.7'")
                clsFuncoes.Atualizar("Update ConfigNfe set TZDCce ='-03:00'")

                ' Tipo is added to TabelaIBPT with no default.
                ExecutaSQL("Alter Table TabelaIBPT Add Tipo varchar(1);")
            End If

            If intVerNano <= 137 Then
                'ALTER DA NOVA VERSAO 1.3.8
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.3.8'")
            End If


            If intVerNano <= 138 Then
                'ALTER DA NOVA VERSAO 1.3.9
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.3.9'")

                ' Recipient data is held directly on TotalNFe in these columns, and this block
                ' fills none of them for existing invoices.
                ExecutaSQL("Alter Table TotalNFe Add NomeDest varchar(60);")
                ExecutaSQL("Alter Table TotalNFe Add IEDest varchar(20);")
                ExecutaSQL("Alter Table TotalNFe Add CPFDest varchar(20);")
                ExecutaSQL("Alter Table TotalNFe Add EnderecoDest varchar(60);")
                ExecutaSQL("Alter Table TotalNFe Add NumeroDest varchar(60);")
                ExecutaSQL("Alter Table TotalNFe Add ComplementoDest varchar(60);")
                ExecutaSQL("Alter Table TotalNFe Add BairroDest varchar(60);")
                ExecutaSQL("Alter Table TotalNFe Add CidadeDest varchar(60);")
                ExecutaSQL("Alter Table TotalNFe Add CodMunicipioDest varchar(7);")
                ExecutaSQL("Alter Table TotalNFe Add UFDest varchar(2);")
                ExecutaSQL("Alter Table TotalNFe Add CepDest varchar(10);")
                ExecutaSQL("Alter Table TotalNFe Add CodPaisDest varchar(10);")
                ExecutaSQL("Alter Table TotalNFe Add NomePaisDest varchar(60);")
                ExecutaSQL("Alter Table TotalNFe Add TelefoneDest varchar(18);")
                ExecutaSQL("Alter Table TotalNFe Add EmailDest varchar(100);")
            End If

            If intVerNano <= 139 Then
                'ALTER DA NOVA VERSAO 1.4.0
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.4.0'")
            End If

            If intVerNano <= 140 Then
                'ALTER DA NOVA VERSAO 1.4.1
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.4.1'")
            End If

            If intVerNano <= 141 Then
                'ALTER DA NOVA VERSAO 1.4.2
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.4.2'")
            End If

            If intVerNano <= 142 Then
                'ALTER DA NOVA VERSAO 1.4.3
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.4.3'")
                ' NatOp grows to 60 on both ConfigNfe and TotalNfe. CodVenda, widened to
                ' varchar(100) in the 1.1.0 block, becomes varchar(MAX).
                ExecutaSQL("Alter Table ItensNFe Add PedCompra varchar(15);")
                ExecutaSQL("Alter Table ItensNFe Add NumItemCompra varchar(6);")
                ExecutaSQL("Alter Table ConfigNfe alter column NatOp varchar(60);")
                ExecutaSQL("Alter Table TotalNfe alter column NatOp varchar(60);")
                ExecutaSQL("Alter Table TotalNfe alter column CodVenda varchar(MAX);")
            End If

            If intVerNano <= 143 Then
                'ALTER DA NOVA VERSAO 1.4.4
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.4.4'")

                ' ConfigBanco.txt in the application folder is written only when it is missing, so
                ' an existing file keeps its contents. A new file gets a header line and 0 on the
                ' second line.
                If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\ConfigBanco.txt") Then 'SE NÃO EXISTIR O ARQ FAZ A PRIMEIRA GRAVACAO
                    clsFuncoes.ExcreveArquivo((My.Application.Info.DirectoryPath & "\ConfigBanco.txt"), "SQL = 0, ACCESS = 1|" & vbCrLf & "0|")
                End If

                ' Only the first ConfigNfe row is read. TipoAmb "2" gives HOMOLOGAÇÃO, while any
                ' other value or an empty table keeps PRODUÇÃO. That single label then stamps
                ' every existing row in the eight tables below, whichever emitter the row belongs
                ' to.
                Dim dt As DataTable = clsFuncoes.CarregarDataTable("SELECT TipoAmb FROM ConfigNfe")
                Dim strTipoAmb As String = "PRODUÇÃO"
                If dt.Rows.Count > 0 Then
                    If dt.Rows(0).Item("TipoAmb").ToString = "2" Then
                        strTipoAmb = "HOMOLOGAÇÃO"
                    End If
                End If

                ExecutaSQL("Alter Table TotalNFe Add StatusEmitente varchar(15);")
                ExecutaSQL("Alter Table ItensNFe Add StatusEmitente varchar(15);")
                ExecutaSQL("Alter Table DuplicataNFe Add StatusEmitente varchar(15);")
                ExecutaSQL("Alter Table VolumeNFe Add StatusEmitente varchar(15);")
                ExecutaSQL("Alter Table RefNFe Add StatusEmitente varchar(15);")
                ExecutaSQL("Alter Table Ordens Add StatusEmitente varchar(15);")
                ExecutaSQL("Alter Table Cce Add StatusEmitente varchar(15);")
                ExecutaSQL("Alter Table Inutilizacao Add StatusEmitente varchar(15);")

                clsFuncoes.Atualizar("Update TotalNFe set StatusEmitente ='" & strTipoAmb & "'")
                clsFuncoes.Atualizar("Update ItensNFe set StatusEmitente ='" & strTipoAmb & "'")
                clsFuncoes.Atualizar("Update DuplicataNFe set StatusEmitente ='" & strTipoAmb & "'")
                clsFuncoes.Atualizar("Update VolumeNFe set StatusEmitente ='" & strTipoAmb & "'")
                clsFuncoes.Atualizar("Update RefNFe set StatusEmitente ='" & strTipoAmb & "'")
                clsFuncoes.Atualizar("Update Ordens set StatusEmitente ='" & strTipoAmb & "'")
                clsFuncoes.Atualizar("Update Cce set StatusEmitente ='" & strTipoAmb & "'")
                clsFuncoes.Atualizar("Update Inutilizacao set StatusEmitente ='" & strTipoAmb & "'")

                ' TotalConsig gets CodNfe only for segment "1". The TotalNfe and Nfe columns that
                ' follow are added regardless of segment.
                If NanoSegmento = "1" Then
                    'INSERIR CODIGO DA NFE NO TOTAL CONSIG
                    ExecutaSQL("Alter Table TotalConsig Add CodNfe integer;")
                End If

                'INSERIR CODIGO DA ORDEM NO PEDIDO
                ExecutaSQL("Alter Table TotalNfe Add CodOrdemPed integer;")

                'INSERIRCAMPOS %FCP UF E ICMS UF
                ExecutaSQL("ALTER TABLE Nfe ADD PerFCPUF Varchar(18);")
                ExecutaSQL("ALTER TABLE Nfe ADD PerICMSUF Varchar(18);")

            End If

            If intVerNano <= 144 Then
                'ALTER DA NOVA VERSAO 1.4.5
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.4.5'")
                'FAZ O UPDATE NO IBPT  FISCAL
                'CHAMAR A FUNCAO QUE ATUALIZA A TABELA
                frmAtualizarTabelas.Tag = "TabelaIBPT"
                ' Unlike the 1.0.2 block, this one does not set Login and Senha, so the form sees
                ' whatever the module fields hold at this point.
                frmAtualizarTabelas.ShowDialog()
            End If

            If intVerNano <= 145 Then
                'ALTER DA NOVA VERSAO 1.4.6
                clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='1.4.6'")
                ' LogoTipo is added through ExecutaSQL, which always uses a SqlConnection. The
                ' Access counterpart comes later, in the 2.0.1 block, through AtualizarAccess.
                ExecutaSQL("Alter Table ConfigNfe ADD LogoTipo Image;")
            End If

            'VERSAO 2.0 RELEASE
            If intVerNano <= 146 Then
                'ALTER DA NOVA VERSAO 2.0 RELEASE
                If modFuncoes.NanoBanco = "0" Then
                    ' From here on the blocks branch on modFuncoes.NanoBanco. "0" is stamped 2.0.1
                    ' here through Atualizar, and "1" is stamped in the next block through
                    ' AtualizarAccess, so each kind of database gets 2.0.1 once.
                    clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='2.0.1'")
                End If
            End If

            If intVerNano <= 200 Then
                'ALTER DA NOVA VERSAO 2.0.1 RELEASE
                If modFuncoes.NanoBanco = "1" Then
                    ' An Access database at 2.0.0 or lower gets LogoTipo and the 2.0.1 stamp here;
                    ' a NanoBanco of "0" skips this block.
                    clsFuncoes.AtualizarAccess("Alter Table ConfigNfe ADD LogoTipo Image;")
                    clsFuncoes.AtualizarAccess("Update ConfigNfe set VerProc ='2.0.1'")
                End If
            End If

            If intVerNano <= 201 Then
                'ALTER DA NOVA VERSAO 2.0.2 RELEASE
                If modFuncoes.NanoBanco = "0" Then
                    ' In this and the following blocks, the Else covers every NanoBanco value
                    ' other than "0", not only "1".
                    clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='2.0.2'")
                Else
                    clsFuncoes.AtualizarAccess("Update ConfigNfe set VerProc ='2.0.2'")
                End If
            End If

            If intVerNano <= 202 Then
                'ALTER DA NOVA VERSAO 2.0.3 RELEASE
                If modFuncoes.NanoBanco = "0" Then
                    clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='2.0.3'")
                    ' This is the last TZDCce change, and it gives -02:00 on both kinds of
                    ' database.
                    clsFuncoes.Atualizar("Update ConfigNfe set TZDCce ='-02:00'")
                Else
                    clsFuncoes.AtualizarAccess("Update ConfigNfe set VerProc ='2.0.3'")
                    clsFuncoes.AtualizarAccess("Update ConfigNfe set TZDCce ='-02:00'")
                End If
            End If

            If intVerNano <= 203 Then
                'ALTER DA NOVA VERSAO 2.0.4 RELEASE
                If modFuncoes.NanoBanco = "0" Then
                    clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='2.0.4'")
                Else
                    clsFuncoes.AtualizarAccess("Update ConfigNfe set VerProc ='2.0.4'")
                End If
            End If

            If intVerNano <= 204 Then
                'ALTER DA NOVA VERSAO 2.0.5 RELEASE
                If modFuncoes.NanoBanco = "0" Then
                    clsFuncoes.Atualizar("Update ConfigNfe set VerProc ='2.0.5'")
                Else
                    clsFuncoes.AtualizarAccess("Update ConfigNfe set VerProc ='2.0.5'")
                End If
            End If

            ' Reached only when no exception escaped the blocks. Statements that failed inside
            ' ExecutaSQL were already reported there and do not change this result.
            GerenciaTabelas = True

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information)
            GerenciaTabelas = False

        End Try

    End Function

End Class
