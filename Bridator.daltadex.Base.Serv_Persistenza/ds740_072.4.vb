' Exposes the columns of the table _740_072DataTable, nested in ds740_072, as read-only DataColumn
' properties, each returning the object held in a matching dc-prefixed field. Callers can hand
' these objects to DataRow indexers, IsNull, event handlers or schema settings instead of naming
' columns by string, so such code survives a ColumnName change. No getter creates, looks up or
' checks anything: each reads one field, giving Nothing until it is set and the same instance on
' every later call. The properties share no state beyond those fields and need no call order.
' Under Option Strict Off, Object cell values convert late, so type mismatches surface at run
' time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

Partial Public Class ds740_072
    Inherits DataSetBase

    Partial Public Class _740_072DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The enclosing table inherits DataTableBase and implements IEnumerable, which in VB
        ''' obliges the class to expose a member marked Implements IEnumerable.GetEnumerator and
        ''' lets For Each iterate an instance. This first accessor, like all that follow, has only a
        ''' Get. Callers cannot replace the column object, but they can still change its settings
        ''' such as Caption or DefaultValue, and those changes reach every row.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Me.dcFLAG resolves to a member of this class or of DataTableBase. VB identifiers
                ' ignore case, so a new member spelled dcFlag, or a property FlagColumn, would
                ' clash with these existing names at compile time instead of living beside them.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' A cell read through this column is typed Object. When it holds DBNull.Value, an implicit
        ''' conversion to Date, Decimal or Integer under Option Strict Off throws
        ''' InvalidCastException, so test row.IsNull(table.DatVarColumn) before converting.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' Assigning row(table.OraVarColumn) straight into a typed variable compiles under Option
        ''' Strict Off even when the types differ. A String cell holding abc assigned to an Integer
        ''' fails only when that line runs, with InvalidCastException.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEditColumn and FLAGColumn read two separate fields, dcFlagEdit and dcFLAG. Their
        ''' names differ by more than letter case, so both compile side by side, and code has to
        ''' pick the one it means.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' The getter returns the stored object rather than building one. A reference captured once
        ''' before a loop over many rows therefore stays equal, by the Is operator, to a fresh call
        ''' for as long as the field is not reassigned.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' Passing this object to the indexer of a row from another DataTable raises
        ''' ArgumentException, because ADO.NET checks that the column belongs to that row's table.
        ''' Rows of the table that owns the column pass the check.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' If the column is removed from the table's Columns collection, this getter keeps
        ''' returning the removed object, whose Table property is then Nothing. Indexing a row with
        ''' it fails, and the getter itself performs no such check.
        ''' </summary>
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        ''' <summary>
        ''' Setting DefaultValue on the returned object changes what every later NewRow puts in this
        ''' cell, for every caller, since they all share the single instance this getter hands out.
        ''' Rows created earlier keep their values.
        ''' </summary>
        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property

        ''' <summary>
        ''' Renaming the column through ColumnName leaves this accessor working, because it returns
        ''' the object itself. A lookup such as Columns(oldName) then returns Nothing, and any later
        ''' member access on that result throws NullReferenceException.
        ''' </summary>
        Public ReadOnly Property QuadroChiusoColumn() As DataColumn
            Get
                Return Me.dcQuadroChiuso
            End Get
        End Property

        ''' <summary>
        ''' Assigning an Expression to the returned column turns it into a computed column whose
        ''' cells reject direct writes. The change applies to the whole table and every row, not
        ''' just to the code that set it.
        ''' </summary>
        Public ReadOnly Property Calc_FColumn() As DataColumn
            Get
                Return Me.dcCalc_F
            End Get
        End Property

        ''' <summary>
        ''' The order of these properties has no bearing on DataColumn.Ordinal, which comes from the
        ''' order columns were added to Columns. Code that indexes rows by position, as in row(5),
        ''' must not assume the two sequences agree.
        ''' </summary>
        Public ReadOnly Property F1CodifColumn() As DataColumn
            Get
                Return Me.dcF1Codif
            End Get
        End Property

        ''' <summary>
        ''' For a String column, once MaxLength is set on this object, writing a longer string to
        ''' the cell throws ArgumentException rather than truncating. With the default of -1 no
        ''' length limit applies.
        ''' </summary>
        Public ReadOnly Property F1DesAtColumn() As DataColumn
            Get
                Return Me.dcF1DesAt
            End Get
        End Property

        ''' <summary>
        ''' Setting AllowDBNull to False on this object makes any later write of DBNull.Value to the
        ''' cell throw NoNullAllowedException. The setting itself is refused with an exception if
        ''' existing rows already hold nulls in this column.
        ''' </summary>
        Public ReadOnly Property CausaEsclStudiColumn() As DataColumn
            Get
                Return Me.dcCausaEsclStudi
            End Get
        End Property

        ''' <summary>
        ''' Reading row(table.IndAtColumn) on a row whose RowState is Deleted throws
        ''' DeletedRowInaccessibleException. Pass DataRowVersion.Original as a second index argument
        ''' to read the value the row held before deletion.
        ''' </summary>
        Public ReadOnly Property IndAtColumn() As DataColumn
            Get
                Return Me.dcIndAt
            End Get
        End Property

        ''' <summary>
        ''' Each getter is a single field read with no side effect, so calling it inside a loop over
        ''' rows costs about as much as reading a local variable. Caching the result is optional and
        ''' changes no behaviour.
        ''' </summary>
        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property

        ''' <summary>
        ''' Unlike these accessors, a lookup by name in Columns first tries an exact match and then
        ''' a case-insensitive one. Columns(name) may therefore still find a column whose name
        ''' differs only in case, an ambiguity the property avoids entirely.
        ''' </summary>
        Public ReadOnly Property ComAtColumn() As DataColumn
            Get
                Return Me.dcComAt
            End Get
        End Property

        ''' <summary>
        ''' Writing a value through row(table.CapAtColumn) converts it to the column's DataType. A
        ''' value that cannot be converted throws ArgumentException naming the column, and the cell
        ''' keeps its previous value.
        ''' </summary>
        Public ReadOnly Property CapAtColumn() As DataColumn
            Get
                Return Me.dcCapAt
            End Get
        End Property

        ''' <summary>
        ''' The ColumnChanging and ColumnChanged events carry the same instance this getter returns.
        ''' A handler can compare e.Column with table.ProAtColumn using Is to react to writes on
        ''' this cell alone.
        ''' </summary>
        Public ReadOnly Property ProAtColumn() As DataColumn
            Get
                Return Me.dcProAt
            End Get
        End Property

        ''' <summary>
        ''' When building a filter string for Select or a DataView RowFilter, wrap
        ''' table.CodAtecoColumn.ColumnName in square brackets. The filter then follows any rename,
        ''' and names with spaces or symbols still parse.
        ''' </summary>
        Public ReadOnly Property CodAtecoColumn() As DataColumn
            Get
                Return Me.dcCodAteco
            End Get
        End Property

        ''' <summary>
        ''' Setting Unique to True on the returned column adds a UniqueConstraint to the table.
        ''' Afterwards two rows holding the same value here raise ConstraintException, and the
        ''' setting fails outright if duplicates already exist.
        ''' </summary>
        Public ReadOnly Property DesAtecoColumn() As DataColumn
            Get
                Return Me.dcDesAteco
            End Get
        End Property

        ''' <summary>
        ''' Once the table holds rows, DataType can no longer be changed through this object: the
        ''' attempt throws ArgumentException. Any type change must therefore happen before data is
        ''' loaded.
        ''' </summary>
        Public ReadOnly Property DatCessAttColumn() As DataColumn
            Get
                Return Me.dcDatCessAtt
            End Get
        End Property

        ''' <summary>
        ''' In Compute, aggregates over this column skip null cells. For three rows holding 10, 20
        ''' and DBNull.Value, Sum gives 30. Over zero rows, Sum gives DBNull.Value, which must be
        ''' tested before converting.
        ''' </summary>
        Public ReadOnly Property ImpScritContColumn() As DataColumn
            Get
                Return Me.dcImpScritCont
            End Get
        End Property

        ''' <summary>
        ''' Reading the getter never throws. If dcNumModImpFam is Nothing, though,
        ''' row(table.NumModImpFamColumn) throws ArgumentNullException, and any member access on the
        ''' result, such as ColumnName, throws NullReferenceException.
        ''' </summary>
        Public ReadOnly Property NumModImpFamColumn() As DataColumn
            Get
                Return Me.dcNumModImpFam
            End Get
        End Property

        ''' <summary>
        ''' Caption defaults to ColumnName until it is set. Changing Caption through this object
        ''' affects only display text in bound controls, not lookups, filters or XML element names.
        ''' </summary>
        Public ReadOnly Property ImpFamColumn() As DataColumn
            Get
                Return Me.dcImpFam
            End Get
        End Property

        ''' <summary>
        ''' ColumnMapping on the returned object controls how WriteXml emits this cell. Element is
        ''' the default, Attribute writes it on the row element, and Hidden leaves it out of the XML
        ''' entirely.
        ''' </summary>
        Public ReadOnly Property AzCongColumn() As DataColumn
            Get
                Return Me.dcAzCong
            End Get
        End Property

        ''' <summary>
        ''' After RejectChanges on the row or table, reading through this column returns the
        ''' original value again. The accessor only points at the column; the row owns the value
        ''' versions.
        ''' </summary>
        Public ReadOnly Property QuotaImpresaColumn() As DataColumn
            Get
                Return Me.dcQuotaImpresa
            End Get
        End Property

        ''' <summary>
        ''' Before reading an original value through this column, check
        ''' row.HasVersion(DataRowVersion.Original). A row added since the last AcceptChanges has no
        ''' original version, and the read throws VersionNotFoundException.
        ''' </summary>
        Public ReadOnly Property NumModACEColumn() As DataColumn
            Get
                Return Me.dcNumModACE
            End Get
        End Property

        ''' <summary>
        ''' Setting ReadOnly to True on the returned object makes later writes to this cell throw
        ''' ReadOnlyException. Clear ReadOnly first if code must still update the value.
        ''' </summary>
        Public ReadOnly Property RegForfSuccColumn() As DataColumn
            Get
                Return Me.dcRegForfSucc
            End Get
        End Property

        ''' <summary>
        ''' MaggIVATotColumn and MaggIVAParColumn read separate fields. Neither getter derives one
        ''' value from the other, so code that fills both must write each cell itself.
        ''' </summary>
        Public ReadOnly Property MaggIVATotColumn() As DataColumn
            Get
                Return Me.dcMaggIVATot
            End Get
        End Property

        Public ReadOnly Property MaggIVAParColumn() As DataColumn
            Get
                Return Me.dcMaggIVAPar
            End Get
        End Property

        ''' <summary>
        ''' UtileEsercColumn and PerditaEsercColumn are independent accessors, and nothing in these
        ''' getters ties their cell values together. Any relation between them must be enforced
        ''' where rows are written.
        ''' </summary>
        Public ReadOnly Property UtileEsercColumn() As DataColumn
            Get
                Return Me.dcUtileEserc
            End Get
        End Property

        Public ReadOnly Property PerditaEsercColumn() As DataColumn
            Get
                Return Me.dcPerditaEserc
            End Get
        End Property

        ''' <summary>
        ''' The four CompPos_...Unico accessors starting here read four separate fields. No array or
        ''' index links them, so a helper that iterates them must list each property explicitly.
        ''' </summary>
        Public ReadOnly Property CompPos_AmmortUnicoColumn() As DataColumn
            Get
                Return Me.dcCompPos_AmmortUnico
            End Get
        End Property

        Public ReadOnly Property CompPos_RettifUnicoColumn() As DataColumn
            Get
                Return Me.dcCompPos_RettifUnico
            End Get
        End Property

        Public ReadOnly Property CompPos_AccantUnicoColumn() As DataColumn
            Get
                Return Me.dcCompPos_AccantUnico
            End Get
        End Property

        Public ReadOnly Property CompPos_TotUnicoColumn() As DataColumn
            Get
                Return Me.dcCompPos_TotUnico
            End Get
        End Property

        ''' <summary>
        ''' PlusvAut_c1Column and PlusvAutColumn differ only by the _c1 suffix, yet they return
        ''' different columns. Using one in place of the other compiles and runs while touching the
        ''' wrong cell.
        ''' </summary>
        Public ReadOnly Property PlusvAut_c1Column() As DataColumn
            Get
                Return Me.dcPlusvAut_c1
            End Get
        End Property

        Public ReadOnly Property PlusvAutColumn() As DataColumn
            Get
                Return Me.dcPlusvAut
            End Get
        End Property

        Public ReadOnly Property ContrAutColumn() As DataColumn
            Get
                Return Me.dcContrAut
            End Get
        End Property

        Public ReadOnly Property ReddTerreniColumn() As DataColumn
            Get
                Return Me.dcReddTerreni
            End Get
        End Property

        Public ReadOnly Property ReddFabbColumn() As DataColumn
            Get
                Return Me.dcReddFabb
            End Get
        End Property

        ''' <summary>
        ''' TerrFabbr_FlagColumn follows ReddTerreniColumn and ReddFabbColumn, but its placement
        ''' creates no link between the flag and those cells. Any dependency must be applied by the
        ''' code that writes them.
        ''' </summary>
        Public ReadOnly Property TerrFabbr_FlagColumn() As DataColumn
            Get
                Return Me.dcTerrFabbr_Flag
            End Get
        End Property

        Public ReadOnly Property ReddImmobiliTOTColumn() As DataColumn
            Get
                Return Me.dcReddImmobiliTOT
            End Get
        End Property

        ''' <summary>
        ''' To update several cells through these columns as one edit, call row.BeginEdit before the
        ''' writes and EndEdit after them. RowChanging and RowChanged are then raised once for the
        ''' whole edit, and CancelEdit restores every cell written since BeginEdit.
        ''' </summary>
        Public ReadOnly Property SpeImmobiliColumn() As DataColumn
            Get
                Return Me.dcSpeImmobili
            End Get
        End Property

        Public ReadOnly Property RicAltroColumn() As DataColumn
            Get
                Return Me.dcRicAltro
            End Get
        End Property

        Public ReadOnly Property AdegParStudiColumn() As DataColumn
            Get
                Return Me.dcAdegParStudi
            End Get
        End Property

        Public ReadOnly Property RicNoAnnotatiColumn() As DataColumn
            Get
                Return Me.dcRicNoAnnotati
            End Get
        End Property

        ''' <summary>
        ''' Rim92_92b_93_94Column is one accessor for one field. The digits and underscores are part
        ''' of the identifier and do not select among several columns.
        ''' </summary>
        Public ReadOnly Property Rim92_92b_93_94Column() As DataColumn
            Get
                Return Me.dcRim92_92b_93_94
            End Get
        End Property

        Public ReadOnly Property AltriIntColumn() As DataColumn
            Get
                Return Me.dcAltriInt
            End Get
        End Property

        Public ReadOnly Property BarArtColumn() As DataColumn
            Get
                Return Me.dcBarArt
            End Get
        End Property

        ''' <summary>
        ''' TotOnPasColumn, TotOnPasDedColumn and TotOnPasIndColumn share a prefix but read three
        ''' fields. A text search on TotOnPas alone matches all three, so use the full name when
        ''' renaming or replacing one.
        ''' </summary>
        Public ReadOnly Property TotOnPasColumn() As DataColumn
            Get
                Return Me.dcTotOnPas
            End Get
        End Property

        Public ReadOnly Property TotRicCompColumn() As DataColumn
            Get
                Return Me.dcTotRicComp
            End Get
        End Property

        Public ReadOnly Property TotRicNoTasColumn() As DataColumn
            Get
                Return Me.dcTotRicNoTas
            End Get
        End Property

        Public ReadOnly Property RappDedColumn() As DataColumn
            Get
                Return Me.dcRappDed
            End Get
        End Property

        Public ReadOnly Property TotOnPasDedColumn() As DataColumn
            Get
                Return Me.dcTotOnPasDed
            End Get
        End Property

        Public ReadOnly Property TotOnPasIndColumn() As DataColumn
            Get
                Return Me.dcTotOnPasInd
            End Get
        End Property

        Public ReadOnly Property IntArt_96_61Column() As DataColumn
            Get
                Return Me.dcIntArt_96_61
            End Get
        End Property

        Public ReadOnly Property IntTOTColumn() As DataColumn
            Get
                Return Me.dcIntTOT
            End Get
        End Property

        ''' <summary>
        ''' Copying one cell into another, as in row(a) = row(b), copies DBNull.Value too. When the
        ''' destination column disallows nulls, that write throws NoNullAllowedException.
        ''' </summary>
        Public ReadOnly Property ImpIndedTOTColumn() As DataColumn
            Get
                Return Me.dcImpIndedTOT
            End Get
        End Property

        Public ReadOnly Property OneriIndedColumn() As DataColumn
            Get
                Return Me.dcOneriInded
            End Get
        End Property

        Public ReadOnly Property OneriDedReddColumn() As DataColumn
            Get
                Return Me.dcOneriDedRedd
            End Get
        End Property

        Public ReadOnly Property OneriAltroColumn() As DataColumn
            Get
                Return Me.dcOneriAltro
            End Get
        End Property

        Public ReadOnly Property Oneri_c1Column() As DataColumn
            Get
                Return Me.dcOneri_c1
            End Get
        End Property

        Public ReadOnly Property OneriTOTColumn() As DataColumn
            Get
                Return Me.dcOneriTOT
            End Get
        End Property

        Public ReadOnly Property SpeseArt164Column() As DataColumn
            Get
                Return Me.dcSpeseArt164
            End Get
        End Property

        Public ReadOnly Property AltreMinusvColumn() As DataColumn
            Get
                Return Me.dcAltreMinusv
            End Get
        End Property

        Public ReadOnly Property MinusvNegColumn() As DataColumn
            Get
                Return Me.dcMinusvNeg
            End Get
        End Property

        Public ReadOnly Property MinusvTOTColumn() As DataColumn
            Get
                Return Me.dcMinusvTOT
            End Get
        End Property

        Public ReadOnly Property MinusvEsentiColumn() As DataColumn
            Get
                Return Me.dcMinusvEsenti
            End Get
        End Property

        Public ReadOnly Property AmmNoDedBeniMatColumn() As DataColumn
            Get
                Return Me.dcAmmNoDedBeniMat
            End Get
        End Property

        ''' <summary>
        ''' The number inside BeniInf516EuroColumn is only part of the identifier. Nothing in the
        ''' getter uses it as a value, limit or index.
        ''' </summary>
        Public ReadOnly Property BeniInf516EuroColumn() As DataColumn
            Get
                Return Me.dcBeniInf516Euro
            End Get
        End Property

        Public ReadOnly Property AmmNoDedBeniNoMatColumn() As DataColumn
            Get
                Return Me.dcAmmNoDedBeniNoMat
            End Get
        End Property

        Public ReadOnly Property AmmNoDed_c1Column() As DataColumn
            Get
                Return Me.dcAmmNoDed_c1
            End Get
        End Property

        Public ReadOnly Property AmmNoDed104Column() As DataColumn
            Get
                Return Me.dcAmmNoDed104
            End Get
        End Property

        Public ReadOnly Property AltriAmmoIndedColumn() As DataColumn
            Get
                Return Me.dcAltriAmmoInded
            End Get
        End Property

        ''' <summary>
        ''' FlagAmmIndedColumn returns its own field, which no other getter reads. Setting this flag
        ''' cell changes no other cell through these accessors.
        ''' </summary>
        Public ReadOnly Property FlagAmmIndedColumn() As DataColumn
            Get
                Return Me.dcFlagAmmInded
            End Get
        End Property

        Public ReadOnly Property AmmNoDedTOTColumn() As DataColumn
            Get
                Return Me.dcAmmNoDedTOT
            End Get
        End Property

        ''' <summary>
        ''' SpeDedParzialeColumn and SpeDedParziale75Column are distinct, and the 75 is part of the
        ''' name. Neither getter computes anything from the other or from that number.
        ''' </summary>
        Public ReadOnly Property SpeDedParzialeColumn() As DataColumn
            Get
                Return Me.dcSpeDedParziale
            End Get
        End Property

        Public ReadOnly Property SpeDedParziale75Column() As DataColumn
            Get
                Return Me.dcSpeDedParziale75
            End Get
        End Property

        Public ReadOnly Property SpeAlbColumn() As DataColumn
            Get
                Return Me.dcSpeAlb
            End Get
        End Property

        Public ReadOnly Property SpeRappIndedColumn() As DataColumn
            Get
                Return Me.dcSpeRappInded
            End Get
        End Property

        Public ReadOnly Property SpeRappDed100Column() As DataColumn
            Get
                Return Me.dcSpeRappDed100
            End Get
        End Property

        Public ReadOnly Property SpeseNewCostColumn() As DataColumn
            Get
                Return Me.dcSpeseNewCost
            End Get
        End Property

        Public ReadOnly Property RicGestCarattColumn() As DataColumn
            Get
                Return Me.dcRicGestCaratt
            End Get
        End Property

        Public ReadOnly Property RapprLimDedColumn() As DataColumn
            Get
                Return Me.dcRapprLimDed
            End Get
        End Property

        ''' <summary>
        ''' SpesePiuEsColumn has a counterpart named SpesePiuEsDimColumn, and AltreSpeseColumn has
        ''' AltreSpeseDimColumn. In both cases the two getters read unrelated fields, and neither
        ''' value is derived from the other here.
        ''' </summary>
        Public ReadOnly Property SpesePiuEsColumn() As DataColumn
            Get
                Return Me.dcSpesePiuEs
            End Get
        End Property

        Public ReadOnly Property CostiIndColumn() As DataColumn
            Get
                Return Me.dcCostiInd
            End Get
        End Property

        Public ReadOnly Property AltreSpSostColumn() As DataColumn
            Get
                Return Me.dcAltreSpSost
            End Get
        End Property

        Public ReadOnly Property AltreSpeseColumn() As DataColumn
            Get
                Return Me.dcAltreSpese
            End Get
        End Property

        ''' <summary>
        ''' SpeseRapp_c1Column and SpeseRapp_c2Column are separate accessors with fixed suffixes. A
        ''' loop needing both must reference each property rather than build the name from a
        ''' counter.
        ''' </summary>
        Public ReadOnly Property SpeseRapp_c1Column() As DataColumn
            Get
                Return Me.dcSpeseRapp_c1
            End Get
        End Property

        Public ReadOnly Property SpeseRapp_c2Column() As DataColumn
            Get
                Return Me.dcSpeseRapp_c2
            End Get
        End Property

        Public ReadOnly Property SpeseTOTColumn() As DataColumn
            Get
                Return Me.dcSpeseTOT
            End Get
        End Property

        Public ReadOnly Property SpManutenzioneColumn() As DataColumn
            Get
                Return Me.dcSpManutenzione
            End Get
        End Property

        Public ReadOnly Property AltriAccSvalColumn() As DataColumn
            Get
                Return Me.dcAltriAccSval
            End Get
        End Property

        Public ReadOnly Property Art105_c1Column() As DataColumn
            Get
                Return Me.dcArt105_c1
            End Get
        End Property

        ''' <summary>
        ''' Art106_c2_FlagColumn precedes Art106_c2Column and reads its own field. The two are
        ''' paired only by name, so moving or renaming one does not carry the other along.
        ''' </summary>
        Public ReadOnly Property Art106_c2_FlagColumn() As DataColumn
            Get
                Return Me.dcArt106_c2_Flag
            End Get
        End Property

        Public ReadOnly Property Art106_c2Column() As DataColumn
            Get
                Return Me.dcArt106_c2
            End Get
        End Property

        Public ReadOnly Property AccSvalTOTColumn() As DataColumn
            Get
                Return Me.dcAccSvalTOT
            End Get
        End Property

        Public ReadOnly Property SpEccQuotaDedColumn() As DataColumn
            Get
                Return Me.dcSpEccQuotaDed
            End Get
        End Property

        ''' <summary>
        ''' DiffCambiAumColumn has a counterpart, DiffCambiDimColumn, further down. The Aum and Dim
        ''' accessors read unrelated fields, and these getters do not keep them in step.
        ''' </summary>
        Public ReadOnly Property DiffCambiAumColumn() As DataColumn
            Get
                Return Me.dcDiffCambiAum
            End Get
        End Property

        Public ReadOnly Property CompPosDivAltriColumn() As DataColumn
            Get
                Return Me.dcCompPosDivAltri
            End Get
        End Property

        Public ReadOnly Property CompPosDivALTAColumn() As DataColumn
            Get
                Return Me.dcCompPosDivALTA
            End Get
        End Property

        Public ReadOnly Property VarDivAumColumn() As DataColumn
            Get
                Return Me.dcVarDivAum
            End Get
        End Property

        ''' <summary>
        ''' QuoLeaseBk_03Column here and QuoLeaseBk_04Column further down are two named properties,
        ''' not entries of an indexed set. Their suffix cannot be passed as a parameter.
        ''' </summary>
        Public ReadOnly Property QuoLeaseBk_03Column() As DataColumn
            Get
                Return Me.dcQuoLeaseBk_03
            End Get
        End Property

        Public ReadOnly Property QuoPlusvCessColumn() As DataColumn
            Get
                Return Me.dcQuoPlusvCess
            End Get
        End Property

        Public ReadOnly Property AltriEsPrecColumn() As DataColumn
            Get
                Return Me.dcAltriEsPrec
            End Get
        End Property

        Public ReadOnly Property SpeTrasfContabColumn() As DataColumn
            Get
                Return Me.dcSpeTrasfContab
            End Get
        End Property

        Public ReadOnly Property SpeTrasfArt95c4Column() As DataColumn
            Get
                Return Me.dcSpeTrasfArt95c4
            End Get
        End Property

        ''' <summary>
        ''' The VarAumCod and VarAumVal accessors come in pairs that share a two-digit, zero-padded
        ''' suffix, with the Cod property first. The suffixes skip numbers: 01 is followed by 03,
        ''' and 07 by 09. Code that pairs them must use the listed suffixes, not a continuous range.
        ''' </summary>
        Public ReadOnly Property VarAumCod01Column() As DataColumn
            Get
                Return Me.dcVarAumCod01
            End Get
        End Property

        ''' <summary>
        ''' Suppose a loop builds property names from a counter with n.ToString("00"). For n = 2 it
        ''' produces VarAumCod02Column, which does not exist here, so Type.GetProperty returns
        ''' Nothing and the loop must skip that number.
        ''' </summary>
        Public ReadOnly Property VarAumVal01Column() As DataColumn
            Get
                Return Me.dcVarAumVal01
            End Get
        End Property

        Public ReadOnly Property VarAumCod03Column() As DataColumn
            Get
                Return Me.dcVarAumCod03
            End Get
        End Property

        Public ReadOnly Property VarAumVal03Column() As DataColumn
            Get
                Return Me.dcVarAumVal03
            End Get
        End Property

        Public ReadOnly Property VarAumCod04Column() As DataColumn
            Get
                Return Me.dcVarAumCod04
            End Get
        End Property

        Public ReadOnly Property VarAumVal04Column() As DataColumn
            Get
                Return Me.dcVarAumVal04
            End Get
        End Property

        Public ReadOnly Property VarAumCod05Column() As DataColumn
            Get
                Return Me.dcVarAumCod05
            End Get
        End Property

        Public ReadOnly Property VarAumVal05Column() As DataColumn
            Get
                Return Me.dcVarAumVal05
            End Get
        End Property

        Public ReadOnly Property VarAumCod06Column() As DataColumn
            Get
                Return Me.dcVarAumCod06
            End Get
        End Property

        Public ReadOnly Property VarAumVal06Column() As DataColumn
            Get
                Return Me.dcVarAumVal06
            End Get
        End Property

        Public ReadOnly Property VarAumCod07Column() As DataColumn
            Get
                Return Me.dcVarAumCod07
            End Get
        End Property

        Public ReadOnly Property VarAumVal07Column() As DataColumn
            Get
                Return Me.dcVarAumVal07
            End Get
        End Property

        ''' <summary>
        ''' Suffix 09 follows 07 here, with no 08 accessor between them. A cell for an 08 code
        ''' therefore cannot be reached through a property of this class.
        ''' </summary>
        Public ReadOnly Property VarAumCod09Column() As DataColumn
            Get
                Return Me.dcVarAumCod09
            End Get
        End Property

        Public ReadOnly Property VarAumVal09Column() As DataColumn
            Get
                Return Me.dcVarAumVal09
            End Get
        End Property

        Public ReadOnly Property VarAumCod10Column() As DataColumn
            Get
                Return Me.dcVarAumCod10
            End Get
        End Property

        Public ReadOnly Property VarAumVal10Column() As DataColumn
            Get
                Return Me.dcVarAumVal10
            End Get
        End Property

        Public ReadOnly Property VarAumCod13Column() As DataColumn
            Get
                Return Me.dcVarAumCod13
            End Get
        End Property

        Public ReadOnly Property VarAumVal13Column() As DataColumn
            Get
                Return Me.dcVarAumVal13
            End Get
        End Property

        Public ReadOnly Property VarAumCod15Column() As DataColumn
            Get
                Return Me.dcVarAumCod15
            End Get
        End Property

        Public ReadOnly Property VarAumVal15Column() As DataColumn
            Get
                Return Me.dcVarAumVal15
            End Get
        End Property

        Public ReadOnly Property VarAumCod17Column() As DataColumn
            Get
                Return Me.dcVarAumCod17
            End Get
        End Property

        Public ReadOnly Property VarAumVal17Column() As DataColumn
            Get
                Return Me.dcVarAumVal17
            End Get
        End Property

        Public ReadOnly Property VarAumCod18Column() As DataColumn
            Get
                Return Me.dcVarAumCod18
            End Get
        End Property

        Public ReadOnly Property VarAumVal18Column() As DataColumn
            Get
                Return Me.dcVarAumVal18
            End Get
        End Property

        ''' <summary>
        ''' At this pair the suffixes jump from 18 to 29. The gap has no effect on the getters, each
        ''' of which reads only its own field.
        ''' </summary>
        Public ReadOnly Property VarAumCod29Column() As DataColumn
            Get
                Return Me.dcVarAumCod29
            End Get
        End Property

        Public ReadOnly Property VarAumVal29Column() As DataColumn
            Get
                Return Me.dcVarAumVal29
            End Get
        End Property

        Public ReadOnly Property VarAumCod30Column() As DataColumn
            Get
                Return Me.dcVarAumCod30
            End Get
        End Property

        Public ReadOnly Property VarAumVal30Column() As DataColumn
            Get
                Return Me.dcVarAumVal30
            End Get
        End Property

        Public ReadOnly Property VarAumCod33Column() As DataColumn
            Get
                Return Me.dcVarAumCod33
            End Get
        End Property

        Public ReadOnly Property VarAumVal33Column() As DataColumn
            Get
                Return Me.dcVarAumVal33
            End Get
        End Property

        Public ReadOnly Property VarAumCod34Column() As DataColumn
            Get
                Return Me.dcVarAumCod34
            End Get
        End Property

        Public ReadOnly Property VarAumVal34Column() As DataColumn
            Get
                Return Me.dcVarAumVal34
            End Get
        End Property

        Public ReadOnly Property VarAumCod35Column() As DataColumn
            Get
                Return Me.dcVarAumCod35
            End Get
        End Property

        Public ReadOnly Property VarAumVal35Column() As DataColumn
            Get
                Return Me.dcVarAumVal35
            End Get
        End Property

        Public ReadOnly Property VarAumCod39Column() As DataColumn
            Get
                Return Me.dcVarAumCod39
            End Get
        End Property

        Public ReadOnly Property VarAumVal39Column() As DataColumn
            Get
                Return Me.dcVarAumVal39
            End Get
        End Property

        Public ReadOnly Property VarAumCod41Column() As DataColumn
            Get
                Return Me.dcVarAumCod41
            End Get
        End Property

        Public ReadOnly Property VarAumVal41Column() As DataColumn
            Get
                Return Me.dcVarAumVal41
            End Get
        End Property

        Public ReadOnly Property VarAumCod43Column() As DataColumn
            Get
                Return Me.dcVarAumCod43
            End Get
        End Property

        Public ReadOnly Property VarAumVal43Column() As DataColumn
            Get
                Return Me.dcVarAumVal43
            End Get
        End Property

        Public ReadOnly Property VarAumCod44Column() As DataColumn
            Get
                Return Me.dcVarAumCod44
            End Get
        End Property

        Public ReadOnly Property VarAumVal44Column() As DataColumn
            Get
                Return Me.dcVarAumVal44
            End Get
        End Property

        Public ReadOnly Property VarAumCod45Column() As DataColumn
            Get
                Return Me.dcVarAumCod45
            End Get
        End Property

        ''' <summary>
        ''' FlagVarAumVal45Column sits between VarAumCod45Column and VarAumVal45Column and reads its
        ''' own field. It is the only flag inside the VarAum pairs, so generic code that walks Cod
        ''' and Val pairs must handle or skip it explicitly.
        ''' </summary>
        Public ReadOnly Property FlagVarAumVal45Column() As DataColumn
            Get
                Return Me.dcFlagVarAumVal45
            End Get
        End Property

        ''' <summary>
        ''' Writing the VarAumVal45 cell does not touch the flag cell beside it. Whoever writes the
        ''' row is responsible for keeping the flag and the value consistent.
        ''' </summary>
        Public ReadOnly Property VarAumVal45Column() As DataColumn
            Get
                Return Me.dcVarAumVal45
            End Get
        End Property

        Public ReadOnly Property VarAumCod46Column() As DataColumn
            Get
                Return Me.dcVarAumCod46
            End Get
        End Property

        Public ReadOnly Property VarAumVal46Column() As DataColumn
            Get
                Return Me.dcVarAumVal46
            End Get
        End Property

        Public ReadOnly Property VarAumCod47Column() As DataColumn
            Get
                Return Me.dcVarAumCod47
            End Get
        End Property

        Public ReadOnly Property VarAumVal47Column() As DataColumn
            Get
                Return Me.dcVarAumVal47
            End Get
        End Property

        Public ReadOnly Property VarAumCod53Column() As DataColumn
            Get
                Return Me.dcVarAumCod53
            End Get
        End Property

        Public ReadOnly Property VarAumVal53Column() As DataColumn
            Get
                Return Me.dcVarAumVal53
            End Get
        End Property

        Public ReadOnly Property VarAumCod54Column() As DataColumn
            Get
                Return Me.dcVarAumCod54
            End Get
        End Property

        Public ReadOnly Property VarAumVal54Column() As DataColumn
            Get
                Return Me.dcVarAumVal54
            End Get
        End Property

        Public ReadOnly Property VarAumCod56Column() As DataColumn
            Get
                Return Me.dcVarAumCod56
            End Get
        End Property

        Public ReadOnly Property VarAumVal56Column() As DataColumn
            Get
                Return Me.dcVarAumVal56
            End Get
        End Property

        Public ReadOnly Property VarAumCod57Column() As DataColumn
            Get
                Return Me.dcVarAumCod57
            End Get
        End Property

        Public ReadOnly Property VarAumVal57Column() As DataColumn
            Get
                Return Me.dcVarAumVal57
            End Get
        End Property

        Public ReadOnly Property VarAumCod58Column() As DataColumn
            Get
                Return Me.dcVarAumCod58
            End Get
        End Property

        Public ReadOnly Property VarAumVal58Column() As DataColumn
            Get
                Return Me.dcVarAumVal58
            End Get
        End Property

        Public ReadOnly Property VarAumCod59Column() As DataColumn
            Get
                Return Me.dcVarAumCod59
            End Get
        End Property

        Public ReadOnly Property VarAumVal59Column() As DataColumn
            Get
                Return Me.dcVarAumVal59
            End Get
        End Property

        Public ReadOnly Property VarAumCod62Column() As DataColumn
            Get
                Return Me.dcVarAumCod62
            End Get
        End Property

        Public ReadOnly Property VarAumVal62Column() As DataColumn
            Get
                Return Me.dcVarAumVal62
            End Get
        End Property

        Public ReadOnly Property VarAumCod63Column() As DataColumn
            Get
                Return Me.dcVarAumCod63
            End Get
        End Property

        Public ReadOnly Property VarAumVal63Column() As DataColumn
            Get
                Return Me.dcVarAumVal63
            End Get
        End Property

        Public ReadOnly Property VarAumCod66Column() As DataColumn
            Get
                Return Me.dcVarAumCod66
            End Get
        End Property

        Public ReadOnly Property VarAumVal66Column() As DataColumn
            Get
                Return Me.dcVarAumVal66
            End Get
        End Property

        Public ReadOnly Property VarAumCod67Column() As DataColumn
            Get
                Return Me.dcVarAumCod67
            End Get
        End Property

        Public ReadOnly Property VarAumVal67Column() As DataColumn
            Get
                Return Me.dcVarAumVal67
            End Get
        End Property

        Public ReadOnly Property VarAumCod68Column() As DataColumn
            Get
                Return Me.dcVarAumCod68
            End Get
        End Property

        Public ReadOnly Property VarAumVal68Column() As DataColumn
            Get
                Return Me.dcVarAumVal68
            End Get
        End Property

        Public ReadOnly Property VarAumCod69Column() As DataColumn
            Get
                Return Me.dcVarAumCod69
            End Get
        End Property

        Public ReadOnly Property VarAumVal69Column() As DataColumn
            Get
                Return Me.dcVarAumVal69
            End Get
        End Property

        Public ReadOnly Property VarAumCod70Column() As DataColumn
            Get
                Return Me.dcVarAumCod70
            End Get
        End Property

        Public ReadOnly Property VarAumVal70Column() As DataColumn
            Get
                Return Me.dcVarAumVal70
            End Get
        End Property

        Public ReadOnly Property VarAumCod71Column() As DataColumn
            Get
                Return Me.dcVarAumCod71
            End Get
        End Property

        Public ReadOnly Property VarAumVal71Column() As DataColumn
            Get
                Return Me.dcVarAumVal71
            End Get
        End Property

        ''' <summary>
        ''' The 99 pair closes the VarAum series and, like the others, is just one more named field.
        ''' The getters give the value 99 no special handling.
        ''' </summary>
        Public ReadOnly Property VarAumCod99Column() As DataColumn
            Get
                Return Me.dcVarAumCod99
            End Get
        End Property

        Public ReadOnly Property VarAumVal99Column() As DataColumn
            Get
                Return Me.dcVarAumVal99
            End Get
        End Property

        ''' <summary>
        ''' AltreVarAumTOTColumn and VarAumTOTColumn follow the 39 VarAum pairs, counting suffixes
        ''' from 01 to 99. Neither getter reads or sums those pairs, so any relation between these
        ''' cells must be set where rows are written or through an Expression.
        ''' </summary>
        Public ReadOnly Property AltreVarAumTOTColumn() As DataColumn
            Get
                Return Me.dcAltreVarAumTOT
            End Get
        End Property

        Public ReadOnly Property VarAumTOTColumn() As DataColumn
            Get
                Return Me.dcVarAumTOT
            End Get
        End Property

        ''' <summary>
        ''' PlusvDim_c1Column and PlusvDimColumn mirror the earlier PlusvAut_c1 and PlusvAut names,
        ''' and each of the four reads its own field. Swapping Aut for Dim in a name gives a
        ''' different column.
        ''' </summary>
        Public ReadOnly Property PlusvDim_c1Column() As DataColumn
            Get
                Return Me.dcPlusvDim_c1
            End Get
        End Property

        Public ReadOnly Property PlusvDimColumn() As DataColumn
            Get
                Return Me.dcPlusvDim
            End Get
        End Property

        Public ReadOnly Property UtiParColumn() As DataColumn
            Get
                Return Me.dcUtiPar
            End Get
        End Property

        Public ReadOnly Property UtiTraspUnicoColumn() As DataColumn
            Get
                Return Me.dcUtiTraspUnico
            End Get
        End Property

        Public ReadOnly Property ProvImmNoStrumColumn() As DataColumn
            Get
                Return Me.dcProvImmNoStrum
            End Get
        End Property

        ''' <summary>
        ''' Util95c6Column starts with Util, not Uti like UtiParColumn and UtiTraspUnicoColumn
        ''' above. A search on Uti finds all three, while a search on Util finds only this one.
        ''' </summary>
        Public ReadOnly Property Util95c6Column() As DataColumn
            Get
                Return Me.dcUtil95c6
            End Get
        End Property

        Public ReadOnly Property QuoDedSpRapprColumn() As DataColumn
            Get
                Return Me.dcQuoDedSpRappr
            End Get
        End Property

        Public ReadOnly Property SpeNewCostDedColumn() As DataColumn
            Get
                Return Me.dcSpeNewCostDed
            End Get
        End Property

        Public ReadOnly Property SpeAlbDed75Column() As DataColumn
            Get
                Return Me.dcSpeAlbDed75
            End Get
        End Property

        ''' <summary>
        ''' SpesePiuEsDimColumn reads a field separate from SpesePiuEsColumn. Writing either cell
        ''' leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property SpesePiuEsDimColumn() As DataColumn
            Get
                Return Me.dcSpesePiuEsDim
            End Get
        End Property

        Public ReadOnly Property AltreSpeseDimColumn() As DataColumn
            Get
                Return Me.dcAltreSpeseDim
            End Get
        End Property

        ''' <summary>
        ''' SpRapprDedC1Column, SpRapprDedC2Column and SpRapprDedC4Column have no C3 counterpart
        ''' among these properties. Code that iterates them must name all three explicitly.
        ''' </summary>
        Public ReadOnly Property SpRapprDedC1Column() As DataColumn
            Get
                Return Me.dcSpRapprDedC1
            End Get
        End Property

        Public ReadOnly Property SpRapprDedC2Column() As DataColumn
            Get
                Return Me.dcSpRapprDedC2
            End Get
        End Property

        Public ReadOnly Property SpRapprDedC4Column() As DataColumn
            Get
                Return Me.dcSpRapprDedC4
            End Get
        End Property

        Public ReadOnly Property ProvNoCompAltroColumn() As DataColumn
            Get
                Return Me.dcProvNoCompAltro
            End Get
        End Property

        Public ReadOnly Property ProvNoCompDaRQColumn() As DataColumn
            Get
                Return Me.dcProvNoCompDaRQ
            End Get
        End Property

        Public ReadOnly Property ProvNoCompUnicoColumn() As DataColumn
            Get
                Return Me.dcProvNoCompUnico
            End Get
        End Property

        Public ReadOnly Property DiffCambiDimColumn() As DataColumn
            Get
                Return Me.dcDiffCambiDim
            End Get
        End Property

        Public ReadOnly Property PlusvPartEs_DivSuccColumn() As DataColumn
            Get
                Return Me.dcPlusvPartEs_DivSucc
            End Get
        End Property

        ''' <summary>
        ''' PlusvPartEs_BlackLisColumn ends in BlackLis, without a final t. A text search for
        ''' BlackList misses it while finding the Div BlackList accessors below.
        ''' </summary>
        Public ReadOnly Property PlusvPartEs_BlackLisColumn() As DataColumn
            Get
                Return Me.dcPlusvPartEs_BlackLis
            End Get
        End Property

        Public ReadOnly Property PlusvPartEs_UnicoColumn() As DataColumn
            Get
                Return Me.dcPlusvPartEs_Unico
            End Get
        End Property

        Public ReadOnly Property DivIncassatiColumn() As DataColumn
            Get
                Return Me.dcDivIncassati
            End Get
        End Property

        Public ReadOnly Property DivEsclusi_DivSuccColumn() As DataColumn
            Get
                Return Me.dcDivEsclusi_DivSucc
            End Get
        End Property

        Public ReadOnly Property DivInc_BlackListColumn() As DataColumn
            Get
                Return Me.dcDivInc_BlackList
            End Get
        End Property

        ''' <summary>
        ''' DivEscl_BlackListColumn and the next property, DivEsclusi_BlackListColumn, differ only
        ''' in the stem and read two separate fields. Both compile wherever either is expected, so
        ''' check which cell is meant.
        ''' </summary>
        Public ReadOnly Property DivEscl_BlackListColumn() As DataColumn
            Get
                Return Me.dcDivEscl_BlackList
            End Get
        End Property

        Public ReadOnly Property DivEsclusi_BlackListColumn() As DataColumn
            Get
                Return Me.dcDivEsclusi_BlackList
            End Get
        End Property

        Public ReadOnly Property DivEsclusi_UnicoColumn() As DataColumn
            Get
                Return Me.dcDivEsclusi_Unico
            End Get
        End Property

        Public ReadOnly Property UtiPrivUnicoColumn() As DataColumn
            Get
                Return Me.dcUtiPrivUnico
            End Get
        End Property

        Public ReadOnly Property BonusCapEsenteColumn() As DataColumn
            Get
                Return Me.dcBonusCapEsente
            End Get
        End Property

        Public ReadOnly Property PatentBox_c2Column() As DataColumn
            Get
                Return Me.dcPatentBox_c2
            End Get
        End Property

        Public ReadOnly Property DocumentazioneColumn() As DataColumn
            Get
                Return Me.dcDocumentazione
            End Get
        End Property

        Public ReadOnly Property EsNaviPescaC5Column() As DataColumn
            Get
                Return Me.dcEsNaviPescaC5
            End Get
        End Property

        Public ReadOnly Property NaviRegistroIntColumn() As DataColumn
            Get
                Return Me.dcNaviRegistroInt
            End Get
        End Property

        Public ReadOnly Property NaviCrocieraColumn() As DataColumn
            Get
                Return Me.dcNaviCrociera
            End Get
        End Property

        Public ReadOnly Property AttTrasfTerrStatoColumn() As DataColumn
            Get
                Return Me.dcAttTrasfTerrStato
            End Get
        End Property

        ''' <summary>
        ''' ImportRow and Merge from another table match cells by ColumnName, not by these objects.
        ''' A source column named differently from this one leaves this cell unfilled by the copy.
        ''' </summary>
        Public ReadOnly Property ReddEsenteTOTColumn() As DataColumn
            Get
                Return Me.dcReddEsenteTOT
            End Get
        End Property

        ''' <summary>
        ''' NumGGItaColumn and NumGGEstColumn here, and NumGGCom99Column and NumGGIta99Column
        ''' further down, read four separate fields. NumGGIta and NumGGIta99 differ only by that
        ''' suffix, so mixing them up compiles and runs but touches another cell.
        ''' </summary>
        Public ReadOnly Property NumGGItaColumn() As DataColumn
            Get
                Return Me.dcNumGGIta
            End Get
        End Property

        Public ReadOnly Property NumGGEstColumn() As DataColumn
            Get
                Return Me.dcNumGGEst
            End Get
        End Property

        ''' <summary>
        ''' C06SpeseManColumn, C10AltriCompNeg_PFColumn and C10CompNeg_PFColumn begin with a letter
        ''' followed by digits. That keeps them legal VB identifiers; a name with a leading digit
        ''' would not compile.
        ''' </summary>
        Public ReadOnly Property C06SpeseManColumn() As DataColumn
            Get
                Return Me.dcC06SpeseMan
            End Get
        End Property

        Public ReadOnly Property C10AltriCompNeg_PFColumn() As DataColumn
            Get
                Return Me.dcC10AltriCompNeg_PF
            End Get
        End Property

        Public ReadOnly Property C10CompNeg_PFColumn() As DataColumn
            Get
                Return Me.dcC10CompNeg_PF
            End Get
        End Property

        Public ReadOnly Property BILANCI_Ric85Column() As DataColumn
            Get
                Return Me.dcBILANCI_Ric85
            End Get
        End Property

        Public ReadOnly Property DedCarbColumn() As DataColumn
            Get
                Return Me.dcDedCarb
            End Get
        End Property

        Public ReadOnly Property ImuVersataColumn() As DataColumn
            Get
                Return Me.dcImuVersata
            End Get
        End Property

        Public ReadOnly Property NumGGCom99Column() As DataColumn
            Get
                Return Me.dcNumGGCom99
            End Get
        End Property

        Public ReadOnly Property FlagDedArt66c5Column() As DataColumn
            Get
                Return Me.dcFlagDedArt66c5
            End Get
        End Property

        Public ReadOnly Property DedForfAutColumn() As DataColumn
            Get
                Return Me.dcDedForfAut
            End Get
        End Property

        Public ReadOnly Property NumGGIta99Column() As DataColumn
            Get
                Return Me.dcNumGGIta99
            End Get
        End Property

        ''' <summary>
        ''' FlagDedRegioneColumn precedes DedAutoRegioneColumn, just as FlagDedArt66c5Column
        ''' precedes DedForfAutColumn. The getters link neither pair, and each returns only its own
        ''' field.
        ''' </summary>
        Public ReadOnly Property FlagDedRegioneColumn() As DataColumn
            Get
                Return Me.dcFlagDedRegione
            End Get
        End Property

        Public ReadOnly Property DedAutoRegioneColumn() As DataColumn
            Get
                Return Me.dcDedAutoRegione
            End Get
        End Property

        Public ReadOnly Property VarDivSucc99Column() As DataColumn
            Get
                Return Me.dcVarDivSucc99
            End Get
        End Property

        ''' <summary>
        ''' Clone and Copy of the table create new DataColumn objects. This getter on the original
        ''' keeps returning the original's column, and using it on a row of the copy throws
        ''' ArgumentException.
        ''' </summary>
        Public ReadOnly Property CreImp99Column() As DataColumn
            Get
                Return Me.dcCreImp99
            End Get
        End Property

        Public ReadOnly Property ImpIndirEsPrecColumn() As DataColumn
            Get
                Return Me.dcImpIndirEsPrec
            End Get
        End Property

        Public ReadOnly Property CostiEsPrecColumn() As DataColumn
            Get
                Return Me.dcCostiEsPrec
            End Get
        End Property

        ''' <summary>
        ''' QuoLeaseBk_04Column is a separate property from QuoLeaseBk_03Column above. Code handling
        ''' both must reference each by name.
        ''' </summary>
        Public ReadOnly Property QuoLeaseBk_04Column() As DataColumn
            Get
                Return Me.dcQuoLeaseBk_04
            End Get
        End Property

        ''' <summary>
        ''' The VarDim accessors repeat the Cod and Val pairing of the VarAum series with their own
        ''' suffixes, such as 01, 03, 04, 05, 06, 10, 12, 14, 15, 21, 24 and 25. A suffix present in
        ''' one series, like 07, need not exist in the other.
        ''' </summary>
        Public ReadOnly Property VarDimCod01Column() As DataColumn
            Get
                Return Me.dcVarDimCod01
            End Get
        End Property

        Public ReadOnly Property VarDimVal01Column() As DataColumn
            Get
                Return Me.dcVarDimVal01
            End Get
        End Property

        Public ReadOnly Property VarDimCod03Column() As DataColumn
            Get
                Return Me.dcVarDimCod03
            End Get
        End Property

        ''' <summary>
        ''' FlagCod03Column sits between VarDimCod03Column and VarDimVal03Column and reads its own
        ''' field. Writing the Cod or Val cell leaves this flag unchanged.
        ''' </summary>
        Public ReadOnly Property FlagCod03Column() As DataColumn
            Get
                Return Me.dcFlagCod03
            End Get
        End Property

        Public ReadOnly Property VarDimVal03Column() As DataColumn
            Get
                Return Me.dcVarDimVal03
            End Get
        End Property

        Public ReadOnly Property VarDimCod04Column() As DataColumn
            Get
                Return Me.dcVarDimCod04
            End Get
        End Property

        Public ReadOnly Property VarDimVal04Column() As DataColumn
            Get
                Return Me.dcVarDimVal04
            End Get
        End Property

        Public ReadOnly Property VarDimCod05Column() As DataColumn
            Get
                Return Me.dcVarDimCod05
            End Get
        End Property

        Public ReadOnly Property VarDimVal05Column() As DataColumn
            Get
                Return Me.dcVarDimVal05
            End Get
        End Property

        Public ReadOnly Property VarDimCod06Column() As DataColumn
            Get
                Return Me.dcVarDimCod06
            End Get
        End Property

        Public ReadOnly Property VarDimVal06Column() As DataColumn
            Get
                Return Me.dcVarDimVal06
            End Get
        End Property

        Public ReadOnly Property VarDimCod10Column() As DataColumn
            Get
                Return Me.dcVarDimCod10
            End Get
        End Property

        Public ReadOnly Property VarDimVal10Column() As DataColumn
            Get
                Return Me.dcVarDimVal10
            End Get
        End Property

        Public ReadOnly Property VarDimCod12Column() As DataColumn
            Get
                Return Me.dcVarDimCod12
            End Get
        End Property

        ''' <summary>
        ''' FlagIrapVirtuale10Column ends in 10 but sits between VarDimCod12Column and
        ''' VarDimVal12Column. Grouping flags with pairs by suffix and grouping them by position
        ''' therefore give different answers, so group by explicit name.
        ''' </summary>
        Public ReadOnly Property FlagIrapVirtuale10Column() As DataColumn
            Get
                Return Me.dcFlagIrapVirtuale10
            End Get
        End Property

        Public ReadOnly Property VarDimVal12Column() As DataColumn
            Get
                Return Me.dcVarDimVal12
            End Get
        End Property

        Public ReadOnly Property VarDimCod14Column() As DataColumn
            Get
                Return Me.dcVarDimCod14
            End Get
        End Property

        Public ReadOnly Property VarDimVal14Column() As DataColumn
            Get
                Return Me.dcVarDimVal14
            End Get
        End Property

        Public ReadOnly Property VarDimCod15Column() As DataColumn
            Get
                Return Me.dcVarDimCod15
            End Get
        End Property

        Public ReadOnly Property VarDimVal15Column() As DataColumn
            Get
                Return Me.dcVarDimVal15
            End Get
        End Property

        ''' <summary>
        ''' The suffixes jump from 15 to 21 and then to 24. As in the VarAum series, each gap simply
        ''' means no property exists for that number.
        ''' </summary>
        Public ReadOnly Property VarDimCod21Column() As DataColumn
            Get
                Return Me.dcVarDimCod21
            End Get
        End Property

        Public ReadOnly Property VarDimVal21Column() As DataColumn
            Get
                Return Me.dcVarDimVal21
            End Get
        End Property

        Public ReadOnly Property VarDimCod24Column() As DataColumn
            Get
                Return Me.dcVarDimCod24
            End Get
        End Property

        Public ReadOnly Property VarDimVal24Column() As DataColumn
            Get
                Return Me.dcVarDimVal24
            End Get
        End Property

        ''' <summary>
        ''' VarDimCod25Column is the last accessor of the table class. A new accessor takes the same
        ''' shape: a read-only property named after its field without the dc prefix, plus Column,
        ''' whose Get returns that field through Me.
        ''' </summary>
        Public ReadOnly Property VarDimCod25Column() As DataColumn
            Get
                Return Me.dcVarDimCod25
            End Get
        End Property

    End Class
End Class
