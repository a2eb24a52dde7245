' Reads and writes rows of the SQL Server Inventario table for the typed dataset's
' InventarioDataTable. The connection, the SqlDataAdapter with its delete, insert and update
' commands, and a one-entry array of select commands are each built lazily on first use through
' their properties. Fill and GetData run the select. The table, dataset and row Update overloads
' let the adapter send pending row changes. The parameterized Delete, Insert and Update methods
' run one statement directly against the shared commands. Delete and update match a row by Codigo
' and by every original column value, so a row changed elsewhere since it was read is left alone.
Imports System.Data.SqlClient
Imports Campos
Imports CrystalDecisions.[Shared]
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Namespace dsJalteTorTableAdapters
    
    ''' <summary>
    ''' A Component, so it can be dropped on a designer surface. The DataObject attribute, together
    ''' with the DataObjectMethod attributes on the Fill, GetData, Insert, Update and Delete methods
    ''' below, exposes those methods as the default operations to object data source binding.
    ''' </summary>
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InventarioTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the adapter and its three change commands once InitAdapter has run; read it only
        ''' through the Adapter property so it is built first. WithEvents allows Handles clauses on
        ''' its events, such as RowUpdated.
        ''' </summary>
        Private WithEvents _adapter As SqlDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until the Connection getter builds one from settings or the setter assigns
        ''' one; every command built here is given whatever this holds at build time.
        ''' </summary>
        Private _connection As SqlConnection
        
        ''' <summary>
        ''' Query commands used to load data; entry 0 is the unfiltered select shared by Fill and
        ''' GetData.
        ''' </summary>
        Private _commandCollection() As SqlCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill; the constructor sets it to True, so Fill replaces
        ''' table contents unless a caller turns it off.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' No database work happens here: the connection, adapter and commands are created only
            ' on first access, so an instance can be constructed without a reachable server.
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As SqlDataAdapter
            Get
                ' First read builds the adapter and its delete, insert and update commands.
                ' InitAdapter reads Connection, which may in turn build the default connection.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As SqlConnection
            Get
                ' A connection built here comes from settings and is created closed; the direct
                ' Delete, Insert and Update methods open it when needed, and the adapter's Fill
                ' and Update open it themselves.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned before anything else, and that order matters. Reading
                ' Me.Adapter below builds the adapter if it does not exist yet, and InitAdapter
                ' reads Connection, so newly built commands already receive this value. The same
                ' holds for CommandCollection.
                Me._connection = value
                ' Each change command that already exists is redirected to the new connection. The
                ' null checks cover commands that might have been removed from the adapter.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The select commands are redirected too. Fill and GetData copy entry 0 into the
                ' adapter's SelectCommand on every call, so after this setter every query and
                ' change runs on the assigned connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As SqlCommand()
            Get
                ' Built on first read. InitCommandCollection reads Connection, so the select uses
                ' whichever connection is current at that moment.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                ' True means Fill empties the target table before loading. False means fetched
                ' rows are added to what the table holds, or merged into rows with the same
                ' primary key when the table defines one, as DbDataAdapter.Fill does.
                Return Me._clearBeforeFill
            End Get
            Set
                ' Only Fill consults this flag; GetData always starts from a new, empty table.
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            ' The adapter is created first; the connection property is read afterwards for each
            ' command, so the adapter never exists without its commands.
            Me._adapter = New SqlDataAdapter
            ' Fill names its first result set "Table". This mapping sends that result into the
            ' dataset table Inventario, and each of the nine columns maps to a column of the same
            ' name.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Inventario"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("CodProd", "CodProd")
            tableMapping.ColumnMappings.Add("CodConfig", "CodConfig")
            tableMapping.ColumnMappings.Add("Qtd", "Qtd")
            tableMapping.ColumnMappings.Add("QtdAntiga", "QtdAntiga")
            tableMapping.ColumnMappings.Add("ValorCusto", "ValorCusto")
            tableMapping.ColumnMappings.Add("Tamanho", "Tamanho")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("Data", "Data")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The WHERE clause gives optimistic concurrency. The row is deleted only if Codigo and
            ' every other column still hold the values originally read. Each nullable column uses
            ' a pair of tests, because NULL = NULL is not true in SQL. Example: if Tamanho was
            ' originally NULL, @IsNull_Tamanho is 1 and @Original_Tamanho is DBNull, the equality
            ' branch fails and the IS NULL branch matches. Codigo is compared without a null test.
            Me._adapter.DeleteCommand = New SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Inventario] WHERE (([Codigo] = @Original_Codigo) AND ((@IsNull" & _
                "_CodProd = 1 AND [CodProd] IS NULL) OR ([CodProd] = @Original_CodProd)) AND ((@I" & _
                "sNull_CodConfig = 1 AND [CodConfig] IS NULL) OR ([CodConfig] = @Original_CodConf" & _
                "ig)) AND ((@IsNull_Qtd = 1 AND [Qtd] IS NULL) OR ([Qtd] = @Original_Qtd)) AND ((" & _
                "@IsNull_QtdAntiga = 1 AND [QtdAntiga] IS NULL) OR ([QtdAntiga] = @Original_QtdAn" & _
                "tiga)) AND ((@IsNull_ValorCusto = 1 AND [ValorCusto] IS NULL) OR ([ValorCusto] = " & _
                "@Original_ValorCusto)) AND ((@IsNull_Tamanho = 1 AND [Tamanho] IS NULL) OR ([Tam" & _
                "anho] = @Original_Tamanho)) AND ((@IsNull_Status = 1 AND [Status] IS NULL) OR ([S" & _
                "tatus] = @Original_Status)) AND ((@IsNull_Data = 1 AND [Data] IS NULL) OR ([Data]" & _
                " = @Original_Data)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameter order is fixed: the direct Delete method fills these by index 0 to 16 in
            ' exactly this order, so inserting or reordering entries here would shift every value
            ' there. Original row version means Adapter.Update reads the values the row held when
            ' loaded or last accepted.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The True argument is SourceColumnNullMapping: during Adapter.Update this flag is set
            ' to 1 when the row's original CodProd is null and to 0 otherwise. The same holds for
            ' every @IsNull_ parameter, all typed Int.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_CodProd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodProd", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_CodProd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodProd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_CodConfig", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodConfig", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_CodConfig", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodConfig", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_Qtd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Qtd", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Qtd and QtdAntiga are sent as decimals with precision 15 and scale 3; ValorCusto,
            ' below, uses precision 15 and scale 2.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_Qtd", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 3, "Qtd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_QtdAntiga", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdAntiga", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_QtdAntiga", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 3, "QtdAntiga", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_ValorCusto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorCusto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_ValorCusto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 2, "ValorCusto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_Tamanho", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tamanho", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_Tamanho", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tamanho", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_Status", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_Status", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_Data", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Data", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Data is sent as SmallDateTime, the same type used for it in the insert and update
            ' commands.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_Data", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Data", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Codigo is not in the column list, so the server assigns it. The trailing SELECT,
            ' filtered on SCOPE_IDENTITY(), returns the row just inserted. When this runs through
            ' Adapter.Update, that row is copied back into the DataRow, so its temporary Codigo is
            ' replaced by the server's value and any server defaults show up.
            Me._adapter.InsertCommand = New SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Inventario] ([CodProd], [CodConfig], [Qtd], [QtdAntiga], [Valo" & _
                "rCusto], [Tamanho], [Status], [Data]) VALUES (@CodProd, @CodConfig, @Qtd, @QtdAn" & _
                "tiga, @ValorCusto, @Tamanho, @Status, @Data);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT Codigo, CodProd, CodCo" & _
                "nfig, Qtd, QtdAntiga, ValorCusto, Tamanho, Status, Data FROM Inventario WHERE (Co" & _
                "digo = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert values come from the row's Current version. The direct Insert method sets
            ' indexes 0 to 7 in this same order.
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@CodProd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@CodConfig", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodConfig", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@Qtd", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 3, "Qtd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@QtdAntiga", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 3, "QtdAntiga", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@ValorCusto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 2, "ValorCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@Tamanho", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tamanho", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@Status", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@Data", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Data", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' SET writes the eight data columns but never Codigo, so the key of an existing row
            ' does not change. The WHERE clause is the same concurrency test as in delete. The
            ' trailing SELECT re-reads the row by @Codigo so the DataRow is refreshed after the
            ' update.
            Me._adapter.UpdateCommand = New SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Inventario] SET [CodProd] = @CodProd, [CodConfig] = @CodConfig, [Qt" & _
                "d] = @Qtd, [QtdAntiga] = @QtdAntiga, [ValorCusto] = @ValorCusto, [Tamanho] = @Ta" & _
                "manho, [Status] = @Status, [Data] = @Data WHERE (([Codigo] = @Original_Codigo) A" & _
                "ND ((@IsNull_CodProd = 1 AND [CodProd] IS NULL) OR ([CodProd] = @Original_CodPro" & _
                "d)) AND ((@IsNull_CodConfig = 1 AND [CodConfig] IS NULL) OR ([CodConfig] = @Origi" & _
                "nal_CodConfig)) AND ((@IsNull_Qtd = 1 AND [Qtd] IS NULL) OR ([Qtd] = @Original_Qt" & _
                "d)) AND ((@IsNull_QtdAntiga = 1 AND [QtdAntiga] IS NULL) OR ([QtdAntiga] = @Origi" & _
                "nal_QtdAntiga)) AND ((@IsNull_ValorCusto = 1 AND [ValorCusto] IS NULL) OR ([Valor" & _
                "Custo] = @Original_ValorCusto)) AND ((@IsNull_Tamanho = 1 AND [Tamanho] IS NULL)" & _
                " OR ([Tamanho] = @Original_Tamanho)) AND ((@IsNull_Status = 1 AND [Status] IS NUL" & _
                "L) OR ([Status] = @Original_Status)) AND ((@IsNull_Data = 1 AND [Data] IS NULL) O" & _
                "R ([Data] = @Original_Data)));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT Codigo, CodProd, CodConfig, Qtd, Qt" & _
                "dAntiga, ValorCusto, Tamanho, Status, Data FROM Inventario WHERE (Codigo = @Codi" & _
                "go)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 7 carry the new values from the Current version. Index 8 is
            ' @Original_Codigo. Indexes 9 to 24 are the IsNull flag and original value pairs, in
            ' the same column order as delete. Index 25 is @Codigo.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@CodProd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@CodConfig", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodConfig", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Qtd", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 3, "Qtd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@QtdAntiga", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 3, "QtdAntiga", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@ValorCusto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 2, "ValorCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Tamanho", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tamanho", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Status", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Data", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Data", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The original key drives the WHERE match; the current key at index 25 is used only by
            ' the refresh SELECT.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_CodProd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodProd", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_CodProd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodProd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_CodConfig", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodConfig", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_CodConfig", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodConfig", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_Qtd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Qtd", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_Qtd", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 3, "Qtd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_QtdAntiga", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdAntiga", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_QtdAntiga", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 3, "QtdAntiga", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_ValorCusto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorCusto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_ValorCusto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 15, 2, "ValorCusto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_Tamanho", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tamanho", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_Tamanho", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tamanho", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_Status", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_Status", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_Data", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Data", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_Data", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Data", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The only parameter with an explicit size, 4, the byte size of int. It comes from the
            ' Current version and feeds only the trailing SELECT.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Codigo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New SqlConnection
            ' Taken from the dsJalteTor application setting. A connection assigned afterwards
            ' through the Connection property replaces this one on every command.
            Me._connection.ConnectionString = My.MySettings.Default.dsJalteTor
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' An array with upper bound 0, so it holds exactly one command.
            Me._commandCollection = New SqlCommand(0) {}
            Me._commandCollection(0) = New SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' No WHERE clause, so Fill and GetData always load every row of the table.
            Me._commandCollection(0).CommandText = "SELECT Codigo, CodProd, CodConfig, Qtd, QtdAntiga, ValorCusto, Tamanho, Status, D" & _
                "ata FROM dbo.Inventario"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsJalteTor.InventarioDataTable) As Integer
            ' SelectCommand is reassigned on every call, so the adapter always queries with entry
            ' 0 and its current connection.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill True and dataTable Nothing, Clear throws before any query runs.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Adapter.Fill opens a closed connection and closes it again afterwards. The return
            ' value counts the rows added or refreshed, for example 0 when the table is empty on
            ' the server.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsJalteTor.InventarioDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new table each time, so earlier results are never mixed in and ClearBeforeFill has
            ' no effect here.
            Dim dataTable As dsJalteTor.InventarioDataTable = New dsJalteTor.InventarioDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsJalteTor.InventarioDataTable) As Integer
            ' The adapter walks the table's rows and, by RowState, runs the insert, update or
            ' delete command for each Added, Modified or Deleted row; unchanged rows are skipped.
            ' It returns the number of rows processed successfully. A row whose command affects 0
            ' rows raises DBConcurrencyException under the adapter's default settings.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsJalteTor) As Integer
            ' Sends the pending changes of the dataset's Inventario table only; other tables in
            ' the dataset are untouched.
            Return Me.Adapter.Update(dataSet, "Inventario")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The single row is wrapped in a one-element array so the array overload's per-row
            ' logic applies.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Only the rows given are sent, in array order, each by its own RowState.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Integer, ByVal Original_CodProd As Global.System.Nullable(Of Integer), ByVal Original_CodConfig As Global.System.Nullable(Of Integer), ByVal Original_Qtd As Global.System.Nullable(Of Decimal), ByVal Original_QtdAntiga As Global.System.Nullable(Of Decimal), ByVal Original_ValorCusto As Global.System.Nullable(Of Decimal), ByVal Original_Tamanho As String, ByVal Original_Status As String, ByVal Original_Data As Global.System.Nullable(Of Date)) As Integer
            ' Parameter indexes follow the order built in InitAdapter: 0 is the key, then one pair
            ' per column. In each pair the even index is the IsNull flag and the odd index is the
            ' original value.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Integer)
            ' A Nullable with a value sends flag 0 plus the value, so the equality test must
            ' match. Without a value it sends flag 1 plus DBNull, so only a NULL column matches.
            ' Example: Original_CodProd = 12 sets parameter 1 to 0 and parameter 2 to 12.
            If (Original_CodProd.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CodProd.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_CodConfig.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CodConfig.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_Qtd.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Qtd.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_QtdAntiga.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_QtdAntiga.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_ValorCusto.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ValorCusto.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            ' For the two string columns, Nothing stands for NULL; any other string, even one of
            ' zero length, is compared with equality.
            If (Original_Tamanho Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Tamanho,String)
            End If
            If (Original_Status Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Status,String)
            End If
            If (Original_Data.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Data.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            ' The state is read before opening so the Finally block can put the connection back as
            ' it found it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' The And mask tests only the Open flag of the state, and the connection is opened
            ' only if that flag is not set.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows deleted. It is 0 when no row still matches every
                ' original value, for example after another user edited or removed it. No
                ' exception is raised for that case, so callers must check the count.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only a connection that was Closed on entry. A caller that opened the
                ' connection itself, for example to run several calls in a row, gets it back still
                ' open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CodProd As Global.System.Nullable(Of Integer), ByVal CodConfig As Global.System.Nullable(Of Integer), ByVal Qtd As Global.System.Nullable(Of Decimal), ByVal QtdAntiga As Global.System.Nullable(Of Decimal), ByVal ValorCusto As Global.System.Nullable(Of Decimal), ByVal Tamanho As String, ByVal Status As String, ByVal Data As Global.System.Nullable(Of Date)) As Integer
            ' Indexes 0 to 7 follow the column order of the insert statement. Each Nullable
            ' without a value, and each Nothing string, becomes DBNull, so that column is stored
            ' as NULL.
            If (CodProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodProd.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CodConfig.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CodConfig.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Qtd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Qtd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (QtdAntiga.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(QtdAntiga.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ValorCusto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ValorCusto.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Tamanho Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Tamanho,String)
            End If
            If (Status Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Status,String)
            End If
            If (Data.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Data.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            ' The connection is handled as in Delete: opened only if not already open, and closed
            ' afterwards only if it was Closed on entry.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery counts only the INSERT, so a successful call returns 1. The row
                ' returned by the trailing SELECT is not read here, so the new Codigo does not
                ' come back through this method.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CodProd As Global.System.Nullable(Of Integer), ByVal CodConfig As Global.System.Nullable(Of Integer), ByVal Qtd As Global.System.Nullable(Of Decimal), ByVal QtdAntiga As Global.System.Nullable(Of Decimal), ByVal ValorCusto As Global.System.Nullable(Of Decimal), ByVal Tamanho As String, ByVal Status As String, ByVal Data As Global.System.Nullable(Of Date), ByVal Original_Codigo As Integer, ByVal Original_CodProd As Global.System.Nullable(Of Integer), ByVal Original_CodConfig As Global.System.Nullable(Of Integer), ByVal Original_Qtd As Global.System.Nullable(Of Decimal), ByVal Original_QtdAntiga As Global.System.Nullable(Of Decimal), ByVal Original_ValorCusto As Global.System.Nullable(Of Decimal), ByVal Original_Tamanho As String, ByVal Original_Status As String, ByVal Original_Data As Global.System.Nullable(Of Date), ByVal Codigo As Integer) As Integer
            ' New values go into indexes 0 to 7, with missing Nullables and Nothing strings
            ' becoming DBNull, so the matching column is set to NULL.
            If (CodProd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CodProd.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CodConfig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CodConfig.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Qtd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Qtd.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (QtdAntiga.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(QtdAntiga.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ValorCusto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ValorCusto.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Tamanho Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Tamanho,String)
            End If
            If (Status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Status,String)
            End If
            If (Data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            ' Index 8 holds the key the WHERE clause searches for. Indexes 9 to 24 are then filled
            ' as flag and value pairs, using the same rule as in Delete.
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_Codigo,Integer)
            If (Original_CodProd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_CodProd.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_CodConfig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_CodConfig.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_Qtd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Qtd.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_QtdAntiga.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_QtdAntiga.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_ValorCusto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ValorCusto.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_Tamanho Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Tamanho,String)
            End If
            If (Original_Status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Status,String)
            End If
            If (Original_Data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            ' Index 25 is read only by the trailing refresh SELECT; the SET list never assigns
            ' Codigo.
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Codigo,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows updated: 1 when the row still matched every original
                ' value, 0 when it was changed or removed in the meantime.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' As in Delete and Insert, a connection the caller had already opened is left
                ' open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CodProd As Global.System.Nullable(Of Integer), ByVal CodConfig As Global.System.Nullable(Of Integer), ByVal Qtd As Global.System.Nullable(Of Decimal), ByVal QtdAntiga As Global.System.Nullable(Of Decimal), ByVal ValorCusto As Global.System.Nullable(Of Decimal), ByVal Tamanho As String, ByVal Status As String, ByVal Data As Global.System.Nullable(Of Date), ByVal Original_Codigo As Integer, ByVal Original_CodProd As Global.System.Nullable(Of Integer), ByVal Original_CodConfig As Global.System.Nullable(Of Integer), ByVal Original_Qtd As Global.System.Nullable(Of Decimal), ByVal Original_QtdAntiga As Global.System.Nullable(Of Decimal), ByVal Original_ValorCusto As Global.System.Nullable(Of Decimal), ByVal Original_Tamanho As String, ByVal Original_Status As String, ByVal Original_Data As Global.System.Nullable(Of Date)) As Integer
            ' Convenience overload without a separate Codigo argument. Since the key is never
            ' changed, Original_Codigo is passed a second time as the last argument. Example:
            ' Original_Codigo = 57 matches row 57 in the WHERE clause and re-selects row 57
            ' afterwards.
            Return Me.Update(CodProd, CodConfig, Qtd, QtdAntiga, ValorCusto, Tamanho, Status, Data, Original_Codigo, Original_CodProd, Original_CodConfig, Original_Qtd, Original_QtdAntiga, Original_ValorCusto, Original_Tamanho, Original_Status, Original_Data, Original_Codigo)
        End Function
    End Class
    
End Namespace
