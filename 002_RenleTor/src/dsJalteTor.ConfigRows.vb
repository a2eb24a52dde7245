' Gives typed, per-column access to rows of two tables in the dsJalteTor data set: DBNull checks
' and DBNull setters for the Config table, a lookup of the user rows tied to a config row, and
' typed properties for ConfigECF rows. Each member reads or writes one cell of its own row through
' a column object held by the row's cached table reference, so columns are never looked up by
' name; only GetUsuarioRows finds a relation by its name. The ConfigECF getters turn a DBNull cell
' into a StrongTypingException, so callers are expected to ask the matching IsXNull method first
' and read the property only when it returns False. The SetXNull methods store Convert.DBNull, the
' same marker that IsXNull detects and that makes a getter fail.
Option Strict Off
Option Explicit On

Partial Public Class dsJalteTor
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ConfigRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Marks the GerarComissao cell as null by storing Convert.DBNull; if that column does not
        ''' allow nulls, the DataRow indexer throws NoNullAllowedException and the cell keeps its
        ''' earlier value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGerarComissaoNull()
            ' Writing through the row indexer raises the table's ColumnChanging and ColumnChanged
            ' events, and an Unchanged row becomes Modified while an Added row stays Added, so a
            ' later adapter update sends this null to the database.
            Me(Me.tableConfig.GerarComissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only while the ValidarCPF cell holds DBNull, so a caller can branch before
        ''' any typed read that would fail on a null cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValidarCPFNull() As Boolean
            ' IsNull with a DataColumn checks the row's default version; on a deleted row that
            ' version is gone, so the call throws DeletedRowInaccessibleException instead of
            ' returning a Boolean.
            Return Me.IsNull(Me.tableConfig.ValidarCPFColumn)
        End Function
        
        ''' <summary>
        ''' Clears ValidarCPF; after this call IsValidarCPFNull returns True until another value is
        ''' written into the same cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValidarCPFNull()
            Me(Me.tableConfig.ValidarCPFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for TemGuilhotina; a cell that was never given a value on a new row reads as
        ''' null here only if the column's default value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemGuilhotinaNull() As Boolean
            Return Me.IsNull(Me.tableConfig.TemGuilhotinaColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in TemGuilhotina; inside BeginEdit and EndEdit the change stays in the
        ''' proposed version until EndEdit, and CancelEdit restores the old value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemGuilhotinaNull()
            Me(Me.tableConfig.TemGuilhotinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells whether NomePCImpressora holds DBNull; an empty string is a real value, so a cell
        ''' set to "" gives False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomePCImpressoraNull() As Boolean
            Return Me.IsNull(Me.tableConfig.NomePCImpressoraColumn)
        End Function
        
        ''' <summary>
        ''' Clears NomePCImpressora. Because the column object comes from the cached table
        ''' reference, the call does not depend on the column's name or its position in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomePCImpressoraNull()
            Me(Me.tableConfig.NomePCImpressoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for Tolerancia; it reports only DBNull, so a stored numeric zero is a value
        ''' and yields False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToleranciaNull() As Boolean
            Return Me.IsNull(Me.tableConfig.ToleranciaColumn)
        End Function
        
        ''' <summary>
        ''' Sets Tolerancia to DBNull, which is distinct from zero: afterwards IsToleranciaNull
        ''' returns True while a stored 0 would give False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToleranciaNull()
            Me(Me.tableConfig.ToleranciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when the Juros cell is DBNull; ask this first before any typed read of
        ''' Juros, since a typed read would fail on a null cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJurosNull() As Boolean
            Return Me.IsNull(Me.tableConfig.JurosColumn)
        End Function
        
        ''' <summary>
        ''' Clears Juros; the previous value stays available through the Original row version until
        ''' AcceptChanges is called on the row, table or data set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJurosNull()
            Me(Me.tableConfig.JurosColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for EstoqueZerado, read from the default version: the proposed value during
        ''' an edit, otherwise the current value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstoqueZeradoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.EstoqueZeradoColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into EstoqueZerado; any expression column in the table that depends on this
        ''' column is recalculated after the write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstoqueZeradoNull()
            Me(Me.tableConfig.EstoqueZeradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells whether AlterarParcelas holds DBNull, so code can tell an unset option apart from
        ''' an explicit value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlterarParcelasNull() As Boolean
            Return Me.IsNull(Me.tableConfig.AlterarParcelasColumn)
        End Function
        
        ''' <summary>
        ''' Clears AlterarParcelas by storing Convert.DBNull, the same object that
        ''' IsAlterarParcelasNull checks for.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlterarParcelasNull()
            Me(Me.tableConfig.AlterarParcelasColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for the Impressora cell of a Config row; ConfigECFRow keeps its own
        ''' Impressora through a different table and column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpressoraNull() As Boolean
            Return Me.IsNull(Me.tableConfig.ImpressoraColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the Config table's Impressora column; the Impressora value held on
        ''' ConfigECF rows is left as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpressoraNull()
            Me(Me.tableConfig.ImpressoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Porta holds DBNull, letting a caller skip a typed read that would
        ''' otherwise fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortaNull() As Boolean
            Return Me.IsNull(Me.tableConfig.PortaColumn)
        End Function
        
        ''' <summary>
        ''' Clears Porta; like every setter here it writes a single cell, so other columns of the
        ''' row are left as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortaNull()
            Me(Me.tableConfig.PortaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for JurosParcela, kept apart from the Juros check because each reads its own
        ''' column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJurosParcelaNull() As Boolean
            Return Me.IsNull(Me.tableConfig.JurosParcelaColumn)
        End Function
        
        ''' <summary>
        ''' Sets JurosParcela to DBNull without touching Juros; the two cells are cleared
        ''' separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJurosParcelaNull()
            Me(Me.tableConfig.JurosParcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells whether TipoDesc holds DBNull, so an unset TipoDesc can be told apart from any
        ''' stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoDescNull() As Boolean
            Return Me.IsNull(Me.tableConfig.TipoDescColumn)
        End Function
        
        ''' <summary>
        ''' Clears TipoDesc by writing Convert.DBNull through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoDescNull()
            Me(Me.tableConfig.TipoDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for ImpCodBarra, separate from PortaImpCodBarra below; each has its own
        ''' column object and its own pair of helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpCodBarraNull() As Boolean
            Return Me.IsNull(Me.tableConfig.ImpCodBarraColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ImpCodBarra only; PortaImpCodBarra is not changed by this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpCodBarraNull()
            Me(Me.tableConfig.ImpCodBarraColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when ValidarCep is DBNull, giving an unset ValidarCep its own answer apart
        ''' from any stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValidarCepNull() As Boolean
            Return Me.IsNull(Me.tableConfig.ValidarCepColumn)
        End Function
        
        ''' <summary>
        ''' Clears ValidarCep; a row in the Added state stays Added, so the null is inserted rather
        ''' than updated on save.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValidarCepNull()
            Me(Me.tableConfig.ValidarCepColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for Credito; a stored zero counts as a value and yields False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.CreditoColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into Credito, which differs from storing zero: IsCreditoNull then returns
        ''' True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditoNull()
            Me(Me.tableConfig.CreditoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells whether PortaImpCodBarra holds DBNull, kept apart from the ImpCodBarra check
        ''' above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortaImpCodBarraNull() As Boolean
            Return Me.IsNull(Me.tableConfig.PortaImpCodBarraColumn)
        End Function
        
        ''' <summary>
        ''' Clears PortaImpCodBarra by writing Convert.DBNull to its cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortaImpCodBarraNull()
            Me(Me.tableConfig.PortaImpCodBarraColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for TemGaveta; it inspects only this column of the current row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemGavetaNull() As Boolean
            Return Me.IsNull(Me.tableConfig.TemGavetaColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in TemGaveta through the indexer, so the table's column-change events fire
        ''' for this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemGavetaNull()
            Me(Me.tableConfig.TemGavetaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when DescontoMaximo is DBNull; a stored value of 0 is a value and yields
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescontoMaximoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.DescontoMaximoColumn)
        End Function
        
        ''' <summary>
        ''' Clears DescontoMaximo, leaving DBNull rather than zero, so IsDescontoMaximoNull then
        ''' returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescontoMaximoNull()
            Me(Me.tableConfig.DescontoMaximoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for Mensalista, read from the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMensalistaNull() As Boolean
            Return Me.IsNull(Me.tableConfig.MensalistaColumn)
        End Function
        
        ''' <summary>
        ''' Sets Mensalista to DBNull; RejectChanges on the row brings back the value it had at the
        ''' last AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMensalistaNull()
            Me(Me.tableConfig.MensalistaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells whether UsaNfe holds DBNull, letting an unset UsaNfe be told apart from a stored
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsaNfeNull() As Boolean
            Return Me.IsNull(Me.tableConfig.UsaNfeColumn)
        End Function
        
        ''' <summary>
        ''' Clears UsaNfe without changing the CaminhoPasta columns; each cell is cleared on its
        ''' own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsaNfeNull()
            Me(Me.tableConfig.UsaNfeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for CaminhoPastaNfe; an empty string is stored data and yields False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaminhoPastaNfeNull() As Boolean
            Return Me.IsNull(Me.tableConfig.CaminhoPastaNfeColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into CaminhoPastaNfe; CaminhoPastaNotaNfe, CaminhoPastaXML and
        ''' CaminhoPastaPDF keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaminhoPastaNfeNull()
            Me(Me.tableConfig.CaminhoPastaNfeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when ImpostoPorItem is DBNull, so the unset case can be handled before a
        ''' typed read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostoPorItemNull() As Boolean
            Return Me.IsNull(Me.tableConfig.ImpostoPorItemColumn)
        End Function
        
        ''' <summary>
        ''' Clears ImpostoPorItem by writing Convert.DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostoPorItemNull()
            Me(Me.tableConfig.ImpostoPorItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for ImportarNfe, separate from the UsaNfe check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImportarNfeNull() As Boolean
            Return Me.IsNull(Me.tableConfig.ImportarNfeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ImportarNfe only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImportarNfeNull()
            Me(Me.tableConfig.ImportarNfeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells whether CaminhoPastaNotaNfe holds DBNull; this is a different column from
        ''' CaminhoPastaNfe despite the similar name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaminhoPastaNotaNfeNull() As Boolean
            Return Me.IsNull(Me.tableConfig.CaminhoPastaNotaNfeColumn)
        End Function
        
        ''' <summary>
        ''' Clears CaminhoPastaNotaNfe; CaminhoPastaNfe is not affected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaminhoPastaNotaNfeNull()
            Me(Me.tableConfig.CaminhoPastaNotaNfeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for SegViaRecibo, read through the cached column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSegViaReciboNull() As Boolean
            Return Me.IsNull(Me.tableConfig.SegViaReciboColumn)
        End Function
        
        ''' <summary>
        ''' Sets SegViaRecibo to DBNull via the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSegViaReciboNull()
            Me(Me.tableConfig.SegViaReciboColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when BaixaPorLote is DBNull, separating an unset value from any stored one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaixaPorLoteNull() As Boolean
            Return Me.IsNull(Me.tableConfig.BaixaPorLoteColumn)
        End Function
        
        ''' <summary>
        ''' Clears BaixaPorLote; the row's RowState moves to Modified if it was Unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaixaPorLoteNull()
            Me(Me.tableConfig.BaixaPorLoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for CaminhoPastaXML; "" is stored data and gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaminhoPastaXMLNull() As Boolean
            Return Me.IsNull(Me.tableConfig.CaminhoPastaXMLColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into CaminhoPastaXML, leaving CaminhoPastaPDF as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaminhoPastaXMLNull()
            Me(Me.tableConfig.CaminhoPastaXMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells whether CaminhoPastaPDF is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaminhoPastaPDFNull() As Boolean
            Return Me.IsNull(Me.tableConfig.CaminhoPastaPDFColumn)
        End Function
        
        ''' <summary>
        ''' Clears CaminhoPastaPDF by writing Convert.DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaminhoPastaPDFNull()
            Me(Me.tableConfig.CaminhoPastaPDFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for PafEcfNano, read from the default row version like every other check
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPafEcfNanoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.PafEcfNanoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in PafEcfNano.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPafEcfNanoNull()
            Me(Me.tableConfig.PafEcfNanoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when ZeroCodProd holds DBNull; a stored zero is a value and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZeroCodProdNull() As Boolean
            Return Me.IsNull(Me.tableConfig.ZeroCodProdColumn)
        End Function
        
        ''' <summary>
        ''' Clears ZeroCodProd, which leaves DBNull rather than zero in the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZeroCodProdNull()
            Me(Me.tableConfig.ZeroCodProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for ValorAproximado, separate from PorValorAproximado further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorAproximadoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.ValorAproximadoColumn)
        End Function
        
        ''' <summary>
        ''' Sets ValorAproximado to DBNull without touching PorValorAproximado.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorAproximadoNull()
            Me(Me.tableConfig.ValorAproximadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells whether BalancaPor holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalancaPorNull() As Boolean
            Return Me.IsNull(Me.tableConfig.BalancaPorColumn)
        End Function
        
        ''' <summary>
        ''' Clears BalancaPor through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalancaPorNull()
            Me(Me.tableConfig.BalancaPorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for AltPrecoPedido; AltNomePedido has its own separate check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltPrecoPedidoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.AltPrecoPedidoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AltPrecoPedido only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltPrecoPedidoNull()
            Me(Me.tableConfig.AltPrecoPedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when DescricaoPedido is DBNull; an empty text counts as a value and gives
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoPedidoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.DescricaoPedidoColumn)
        End Function
        
        ''' <summary>
        ''' Clears DescricaoPedido by writing Convert.DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoPedidoNull()
            Me(Me.tableConfig.DescricaoPedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for AltNomePedido, read through its own cached column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltNomePedidoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.AltNomePedidoColumn)
        End Function
        
        ''' <summary>
        ''' Sets AltNomePedido to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltNomePedidoNull()
            Me(Me.tableConfig.AltNomePedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells whether TrocoCaixa is DBNull; a stored zero is a value and yields False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrocoCaixaNull() As Boolean
            Return Me.IsNull(Me.tableConfig.TrocoCaixaColumn)
        End Function
        
        ''' <summary>
        ''' Clears TrocoCaixa, leaving DBNull, which differs from a stored zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrocoCaixaNull()
            Me(Me.tableConfig.TrocoCaixaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for PedidoCompleto.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedidoCompletoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.PedidoCompletoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in PedidoCompleto via the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedidoCompletoNull()
            Me(Me.tableConfig.PedidoCompletoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when OcultarAutorizacao holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOcultarAutorizacaoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.OcultarAutorizacaoColumn)
        End Function
        
        ''' <summary>
        ''' Clears OcultarAutorizacao by writing Convert.DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOcultarAutorizacaoNull()
            Me(Me.tableConfig.OcultarAutorizacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for EstoqueSomado, separate from the EstoqueZerado check above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstoqueSomadoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.EstoqueSomadoColumn)
        End Function
        
        ''' <summary>
        ''' Sets EstoqueSomado to DBNull, leaving EstoqueZerado unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstoqueSomadoNull()
            Me(Me.tableConfig.EstoqueSomadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells whether PorValorAproximado holds DBNull; this is a different column from
        ''' ValorAproximado.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorValorAproximadoNull() As Boolean
            Return Me.IsNull(Me.tableConfig.PorValorAproximadoColumn)
        End Function
        
        ''' <summary>
        ''' Clears PorValorAproximado; ValorAproximado keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorValorAproximadoNull()
            Me(Me.tableConfig.PorValorAproximadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the UsuarioRow children linked to this config row through the data set relation
        ''' named fk_CodConfig; for example, a config row that three user rows point to yields an
        ''' array of length 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetUsuarioRows() As UsuarioRow()
            ' The relation is looked up by name in the table's ChildRelations collection, which
            ' returns Nothing when no relation has that name rather than throwing.
            If (Me.Table.ChildRelations("fk_CodConfig") Is Nothing) Then
                ' UsuarioRow(-1) declares an upper bound of -1, which gives an empty array, so
                ' callers always get an array they can loop over and never Nothing.
                Return New UsuarioRow(-1) {}
            Else
                ' GetChildRows follows the relation using the default row version; the CType cast
                ' succeeds only when the returned array is really a UsuarioRow array, so it
                ' depends on the child table creating its rows as UsuarioRow.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_CodConfig")),UsuarioRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ConfigECFRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows are built from a DataRowBuilder that the owning table supplies, and the constructor
        ''' is Friend, so only code in this assembly can create ConfigECF rows directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table first; Me.Table can be read only
            ' after this call, which is why the cache is filled afterwards.
            MyBase.New(rb)
            ' Caches the table as a ConfigECFDataTable so each property reaches its column object
            ' directly; if the builder belongs to another table type, this cast throws
            ' InvalidCastException.
            Me.tableConfigECF = CType(Me.Table,ConfigECFDataTable)
        End Sub
        
        ''' <summary>
        ''' The Codigo getter has no catch, so a DBNull Codigo escapes as a plain
        ''' InvalidCastException instead of the StrongTypingException that the other getters throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                ' Under Option Strict Off, CType converts the boxed cell to Integer; a stored 42
                ' comes back as 42, while DBNull throws.
                Return CType(Me(Me.tableConfigECF.CodigoColumn),Integer)
            End Get
            Set
                ' Assigns the boxed Integer through the indexer; if a unique constraint covers
                ' this column, a value already used by another row throws ConstraintException.
                Me(Me.tableConfigECF.CodigoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read CNPJ only after IsCNPJNull returns False; otherwise the getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CNPJ() As String
            Get
                Try 
                    ' Converting DBNull to String throws InvalidCastException, and that exception
                    ' is what routes a null cell into the catch below.
                    Return CType(Me(Me.tableConfigECF.CNPJColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original exception is kept as the inner exception, so a caller catching
                    ' StrongTypingException can still see the failed cast.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNPJ' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the string as given; clearing the cell is done through SetCNPJNull, which
                ' writes DBNull.
                Me(Me.tableConfigECF.CNPJColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read IE only when IsIENull returns False; a null cell throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IE() As String
            Get
                Try 
                    ' Converts the cell to String; DBNull makes this conversion throw, which the
                    ' catch below turns into StrongTypingException.
                    Return CType(Me(Me.tableConfigECF.IEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IE' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.IEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cliche follows the same rule: check IsClicheNull before reading, because a null cell
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cliche() As String
            Get
                Try 
                    ' A stored string, including "", is returned as it is; only DBNull reaches the
                    ' catch.
                    Return CType(Me(Me.tableConfigECF.ClicheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliche' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.ClicheColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tipo getter; a DBNull cell surfaces as StrongTypingException naming the column Tipo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.TipoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Modelo getter; its exception text names the column Modelo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modelo' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.ModeloColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Marca getter; a null cell gives StrongTypingException naming Marca.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.MarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marca' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.MarcaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NumeroSerie is read as a String, so a stored value is returned as text and no numeric
        ''' conversion is done.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroSerie() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.NumeroSerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroSerie' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.NumeroSerieColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NumeroECF is also a String column; a DBNull cell throws here rather than returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroECF() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.NumeroECFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroECF' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.NumeroECFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VersaoSB getter; a null cell gives StrongTypingException naming VersaoSB.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersaoSB() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.VersaoSBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VersaoSB' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.VersaoSBColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataSB is typed as String here, so a stored value comes back as text and no date parsing
        ''' takes place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataSB() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.DataSBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataSB' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.DataSBColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MFAdicional getter; the exception text names the column MFAdicional.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MFAdicional() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.MFAdicionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MFAdicional' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.MFAdicionalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ChavePublica is returned as the stored string; a DBNull cell throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChavePublica() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.ChavePublicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChavePublica' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.ChavePublicaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ChavePrivada follows the same getter and setter pattern as the other string columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChavePrivada() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.ChavePrivadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChavePrivada' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.ChavePrivadaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CodigoEquipamento is a String column; a null cell is reported by StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoEquipamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.CodigoEquipamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoEquipamento' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.CodigoEquipamentoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike Codigo, this Integer getter catches the failed conversion, so a DBNull CodConfig
        ''' raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodConfig() As Integer
            Get
                Try 
                    ' A cell holding 12 returns 12; a DBNull cell fails the conversion to Integer
                    ' with InvalidCastException and goes to the catch.
                    Return CType(Me(Me.tableConfigECF.CodConfigColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodConfig' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.CodConfigColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Impressora on a ConfigECF row is a separate column from the Config table's Impressora;
        ''' setting one leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Impressora() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.ImpressoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impressora' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigECF.ImpressoraColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Computador getter; a null cell gives StrongTypingException naming Computador.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Computador() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigECF.ComputadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Computador' in table 'ConfigECF' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the new Computador text into the cell; an Unchanged row becomes Modified.
                Me(Me.tableConfigECF.ComputadorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the CNPJ cell is DBNull; check this first, because reading CNPJ on a null cell
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCNPJNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.CNPJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCNPJNull()
            ' After this call IsCNPJNull returns True, and reading the CNPJ property throws until
            ' a string is written again.
            Me(Me.tableConfigECF.CNPJColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for IE; an empty string counts as a value and yields False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIENull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.IEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIENull()
            ' Clears IE; the old value stays in the Original version until the changes are
            ' accepted.
            Me(Me.tableConfigECF.IEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for Cliche, read from the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClicheNull() As Boolean
            Return Me.IsNull(Me.tableConfigECF.ClicheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClicheNull()
            ' Stores DBNull in Cliche; if the column does not allow nulls, this write throws
            ' NoNullAllowedException.
            Me(Me.tableConfigECF.ClicheColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
