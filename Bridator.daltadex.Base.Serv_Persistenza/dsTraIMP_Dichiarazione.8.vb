Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _IMP_072DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each accessor in this class hands back the DataColumn object held in its backing field,
        ''' not a copy. A change made through it, such as Caption, DefaultValue, AllowDBNull or
        ''' MaxLength, is therefore seen by every caller and applies to every row of this table.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The field is returned as it stands. If it has not been assigned, the caller gets
                ' Nothing and fails at its own use of the column, for example as a row index,
                ' rather than here.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVar and OraVar are separate columns, so writing one leaves the other as it was. Code
        ''' that stamps a change has to set both for the pair to agree.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' If this column's DataType is DateTime, its DateTimeMode decides how values are
                ' written to XML and read back. On a table that already holds rows, DateTimeMode
                ' can only be switched between Unspecified and UnspecifiedLocal. Any other change
                ' throws InvalidOperationException, so the mode has to be fixed during schema
                ' setup.
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' Use this column only with rows of this same table instance. DataRow.Item(DataColumn)
        ''' throws ArgumentException for a column that belongs to another table, and Copy or Clone
        ''' of this table builds new column objects, so a column taken from the source table does
        ''' not index rows of the copy.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' Reading an unset cell through DataRow.Item returns DBNull.Value, not False, zero or an
        ''' empty string. Under Option Strict Off an implicit conversion of DBNull to a value type
        ''' compiles but throws InvalidCastException at run time, so flag and amount values need an
        ''' IsNull check first.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' DataTable supports concurrent reads but not concurrent writes. Writing cells of
                ' this column from more than one thread at once, or writing while another thread
                ' reads, needs a lock held by the callers. Neither this getter nor the table takes
                ' one.
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Whether values in this column are tied to a parent row depends on the DataRelations
        ''' registered on the DataSet. This accessor only exposes the column and enforces no link.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' Suppose a DataRelation is added with constraints created, with this column on
                ' the child side. A ForeignKeyConstraint then makes any non-null value that
                ' matches no parent row throw InvalidConstraintException while EnforceConstraints
                ' is True. DBNull in the child column is still accepted.
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ReadOnly on this property only stops callers from replacing the column object. The
        ''' values in the column stay writable unless DataColumn.ReadOnly is set on the column
        ''' itself.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' Putting this column into the table's PrimaryKey sets AllowDBNull to False and
                ' Unique to True on it. From then on, rows with DBNull or a repeated value in it
                ' are rejected. Setting the key fails at once if rows already in the table break
                ' either rule.
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Changing DataType on the returned column throws once the table holds data. Type changes
        ''' therefore belong in schema setup, before any rows are loaded or merged.
        ''' </summary>
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        ''' <summary>
        ''' row(table.ForzaQuadroColumn) and row(table.ForzaQuadroColumn.Ordinal) read the same
        ''' cell. Ordinals start at 0, so a column added third has Ordinal 2.
        ''' </summary>
        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                ' Columns.SetOrdinal and DataColumn.SetOrdinal move a column and renumber the ones
                ' in between. An ordinal saved before such a move can then point at a different
                ' column, while the object returned here still refers to the intended one.
                Return Me.dcForzaQuadro
            End Get
        End Property

        ''' <summary>
        ''' The getter reads a field and does no lookup by name, so it cannot throw. If the column
        ''' is later removed from the Columns collection, the field still holds it. That removed
        ''' column has Table set to Nothing, and indexing a row with it throws ArgumentException.
        ''' </summary>
        Public ReadOnly Property Calc_FColumn() As DataColumn
            Get
                Return Me.dcCalc_F
            End Get
        End Property

        ''' <summary>
        ''' Code that goes through this property keeps working if ColumnName is changed. Filters,
        ''' sort strings, Select expressions and row("name") lookups written as text do not follow
        ''' such a rename.
        ''' </summary>
        Public ReadOnly Property F1CodifColumn() As DataColumn
            Get
                ' Columns(name) returns Nothing for a name that no column has, so a mistyped
                ' string fails later as a null reference. A mistyped property name on a variable
                ' typed as this table class is instead a compile error, even with Option Strict
                ' Off.
                Return Me.dcF1Codif
            End Get
        End Property

        ''' <summary>
        ''' For a string column, a MaxLength other than -1 makes a longer assigned value throw
        ''' ArgumentException. The string is not truncated.
        ''' </summary>
        Public ReadOnly Property F1DesAtColumn() As DataColumn
            Get
                Return Me.dcF1DesAt
            End Get
        End Property

        ''' <summary>
        ''' Text comparisons in Select and RowFilter follow DataTable.CaseSensitive, which is False
        ''' unless set on the table or its DataSet. With the default, a filter comparing this column
        ''' to 'a' also matches a stored 'A'. Changing CaseSensitive alters every such filter at
        ''' once.
        ''' </summary>
        Public ReadOnly Property CausaEsclStudiColumn() As DataColumn
            Get
                Return Me.dcCausaEsclStudi
            End Get
        End Property

        ''' <summary>
        ''' Setting AllowDBNull to False on this column throws if any row already holds DBNull in
        ''' it. Such a constraint has to be set before data is loaded, or after every null is
        ''' filled.
        ''' </summary>
        Public ReadOnly Property SocAgricolaColumn() As DataColumn
            Get
                Return Me.dcSocAgricola
            End Get
        End Property

        ''' <summary>
        ''' Filler06, Filler07 and Filler08 are ordinary columns of the table. They are copied along
        ''' with the rest of the row by ImportRow, LoadDataRow or Merge.
        ''' </summary>
        Public ReadOnly Property Filler06Column() As DataColumn
            Get
                Return Me.dcFiller06
            End Get
        End Property

        ''' <summary>
        ''' WriteXml writes no element for a cell holding DBNull.Value. When the XML is read back,
        ''' the missing element leaves the cell at the column's DefaultValue. A round trip therefore
        ''' cannot tell a cell that was never set from one that was cleared.
        ''' </summary>
        Public ReadOnly Property Filler07Column() As DataColumn
            Get
                Return Me.dcFiller07
            End Get
        End Property

        ''' <summary>
        ''' Setting ColumnMapping to MappingType.Hidden on this column keeps its values in memory
        ''' but leaves them out of WriteXml output. MappingType.Attribute writes the value as an
        ''' attribute of the row element instead of as a child element.
        ''' </summary>
        Public ReadOnly Property Filler08Column() As DataColumn
            Get
                Return Me.dcFiller08
            End Get
        End Property

        ''' <summary>
        ''' Rows created with NewRow take this column's DefaultValue. That value is DBNull.Value
        ''' unless it is set on the column, so a fresh row holds no zero here by itself.
        ''' </summary>
        Public ReadOnly Property UtileLordoColumn() As DataColumn
            Get
                Return Me.dcUtileLordo
            End Get
        End Property

        ''' <summary>
        ''' Inside ColumnChanging or ColumnChanged handlers, e.Column can be compared to this
        ''' property with Is. The getter always returns the same instance, so reference comparison
        ''' is enough.
        ''' </summary>
        Public ReadOnly Property IrapLorda_FlagColumn() As DataColumn
            Get
                Return Me.dcIrapLorda_Flag
            End Get
        End Property

        ''' <summary>
        ''' IrapLorda and IrapLorda_Flag are independent columns. Setting the amount does not set
        ''' the flag, and clearing the flag does not clear the amount.
        ''' </summary>
        Public ReadOnly Property IrapLordaColumn() As DataColumn
            Get
                Return Me.dcIrapLorda
            End Get
        End Property

        ''' <summary>
        ''' Totals over rows can be taken with Compute and an aggregate such as Sum over this
        ''' column's ColumnName. Sum skips DBNull cells, so three rows holding 10, DBNull and 5 give
        ''' 15. When no row supplies a value, Compute returns DBNull.Value, so its Object result
        ''' needs the same null check as a cell.
        ''' </summary>
        Public ReadOnly Property PerditaLordoColumn() As DataColumn
            Get
                Return Me.dcPerditaLordo
            End Get
        End Property

        ''' <summary>
        ''' In an Expression that adds this column to others, one DBNull operand makes the result
        ''' DBNull. Wrapping each operand as IsNull(name, 0) avoids that. With this cell at 100 and
        ''' the other operand DBNull, 'IsNull(a,0) + IsNull(b,0)' gives 100, while 'a + b' gives
        ''' DBNull.
        ''' </summary>
        Public ReadOnly Property CompPos_AmmortUnicoColumn() As DataColumn
            Get
                Return Me.dcCompPos_AmmortUnico
            End Get
        End Property

        ''' <summary>
        ''' While an Expression column refers to this column, Columns.Remove on it throws
        ''' ArgumentException. The same holds while the column is part of a constraint or a
        ''' DataRelation. Removal therefore has to undo those dependencies first.
        ''' </summary>
        Public ReadOnly Property CompPos_RettifUnicoColumn() As DataColumn
            Get
                Return Me.dcCompPos_RettifUnico
            End Get
        End Property

        ''' <summary>
        ''' A ColumnChanging handler sees the value about to be stored in e.ProposedValue and may
        ''' replace it. Throwing from the handler aborts the assignment and leaves the cell at its
        ''' previous value. Validation placed there stops a bad write before it reaches the row.
        ''' </summary>
        Public ReadOnly Property CompPos_AccantUnicoColumn() As DataColumn
            Get
                Return Me.dcCompPos_AccantUnico
            End Get
        End Property

        ''' <summary>
        ''' If Expression is set on this column, ADO.NET computes its value from other columns and
        ''' marks the column read-only, and a direct write then throws.
        ''' </summary>
        Public ReadOnly Property CompPos_TotUnicoColumn() As DataColumn
            Get
                Return Me.dcCompPos_TotUnico
            End Get
        End Property

        ''' <summary>
        ''' A filter such as 'name &gt; 0' in Select or RowFilter does not match rows whose cell
        ''' here is DBNull, because a comparison with a null value is not true. Unset rows are found
        ''' only with 'name IS NULL', or by adding 'OR name IS NULL' to the filter.
        ''' </summary>
        Public ReadOnly Property PlusvAut_c1Column() As DataColumn
            Get
                Return Me.dcPlusvAut_c1
            End Get
        End Property

        ''' <summary>
        ''' Converting a fractional value read from a column to an integer with CInt or CLng rounds
        ''' halves to the nearest even number, so 2.5 becomes 2 and 3.5 becomes 4. Code that needs
        ''' halves rounded away from zero must call Math.Round with MidpointRounding.AwayFromZero
        ''' before converting.
        ''' </summary>
        Public ReadOnly Property PlusvAutColumn() As DataColumn
            Get
                Return Me.dcPlusvAut
            End Get
        End Property

        ''' <summary>
        ''' Assigning a value of another type converts it to the column's DataType where possible.
        ''' When the conversion fails, the assignment throws ArgumentException and the cell keeps
        ''' its earlier value. Under Option Strict Off the compiler lets any Object through, so such
        ''' mismatches appear only at run time.
        ''' </summary>
        Public ReadOnly Property ContrAutColumn() As DataColumn
            Get
                Return Me.dcContrAut
            End Get
        End Property

        ''' <summary>
        ''' Whether this flag holds Boolean, numeric or text values is fixed by the DataType of the
        ''' returned column, not by this getter. Code that tests the cell should check DataType on
        ''' the column rather than assume one.
        ''' </summary>
        Public ReadOnly Property RJ15_flagColumn() As DataColumn
            Get
                Return Me.dcRJ15_flag
            End Get
        End Property

        ''' <summary>
        ''' When a DataView is sorted ascending on this column, rows holding DBNull come before
        ''' every row that has a value. In descending order they come last, so the first row of a
        ''' sorted view can be an unset one.
        ''' </summary>
        Public ReadOnly Property TonnageTaxColumn() As DataColumn
            Get
                Return Me.dcTonnageTax
            End Get
        End Property

        ''' <summary>
        ''' Renaming this column to a name already used by another column of the same table throws
        ''' DuplicateNameException. The column keeps its old name, and this getter keeps returning
        ''' the same object either way.
        ''' </summary>
        Public ReadOnly Property SocAgr1093Column() As DataColumn
            Get
                Return Me.dcSocAgr1093
            End Get
        End Property

        ''' <summary>
        ''' Caption returns ColumnName until a caption is assigned to this column object. Setting
        ''' Caption changes only what is displayed. Filters, expressions and name lookups still use
        ''' ColumnName.
        ''' </summary>
        Public ReadOnly Property SocAgr1094Column() As DataColumn
            Get
                Return Me.dcSocAgr1094
            End Get
        End Property

        ''' <summary>
        ''' Writing a cell of an Unchanged row moves the row to Modified, and GetChanges then
        ''' includes it. RejectChanges on the row restores the values held at the last
        ''' AcceptChanges, for this column and every other.
        ''' </summary>
        Public ReadOnly Property CorrIVAColumn() As DataColumn
            Get
                Return Me.dcCorrIVA
            End Get
        End Property

        ''' <summary>
        ''' Reading row(column, DataRowVersion.Original) gives the value as of the last
        ''' AcceptChanges. On a row that is still Added there is no original version, and the read
        ''' throws VersionNotFoundException.
        ''' </summary>
        Public ReadOnly Property RedDetTOTColumn() As DataColumn
            Get
                Return Me.dcRedDetTOT
            End Get
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit, a write goes to the row's Proposed version, and the
        ''' Current value stays as before until EndEdit. CancelEdit drops the write. A plain read
        ''' inside the edit returns the proposed value, not the current one.
        ''' </summary>
        Public ReadOnly Property ReddTerreniColumn() As DataColumn
            Get
                Return Me.dcReddTerreni
            End Get
        End Property

        ''' <summary>
        ''' A row from NewRow stays Detached until Rows.Add, so it can be filled through this column
        ''' beforehand. Until it is added, Compute, Select and the Rows collection do not see it,
        ''' and constraints on this column are checked only when it is added.
        ''' </summary>
        Public ReadOnly Property ReddFabbColumn() As DataColumn
            Get
                Return Me.dcReddFabb
            End Get
        End Property

        ''' <summary>
        ''' DataRow.ItemArray lists cells by column ordinal. Code that reads this column out of
        ''' ItemArray must use the Ordinal of the returned column as the index, not a fixed number.
        ''' </summary>
        Public ReadOnly Property TerrFabbr_FlagColumn() As DataColumn
            Get
                Return Me.dcTerrFabbr_Flag
            End Get
        End Property

        ''' <summary>
        ''' Merge matches incoming rows to existing ones by primary key. Without a PrimaryKey on the
        ''' table, merged rows are appended, so values in this column end up in new, duplicate rows
        ''' instead of overwriting the existing ones.
        ''' </summary>
        Public ReadOnly Property ReddImmobiliTOTColumn() As DataColumn
            Get
                Return Me.dcReddImmobiliTOT
            End Get
        End Property

        ''' <summary>
        ''' Setting Unique to True on this column adds a UniqueConstraint. It throws if two rows
        ''' already hold the same value, and afterwards any write that would create a duplicate
        ''' throws ConstraintException.
        ''' </summary>
        Public ReadOnly Property SpeImmobiliColumn() As DataColumn
            Get
                Return Me.dcSpeImmobili
            End Get
        End Property

        ''' <summary>
        ''' DataRow.HasVersion(DataRowVersion.Original) tells whether an original value can be read
        ''' here: it is False for Added rows and True for Modified, Unchanged and Deleted ones. A
        ''' Deleted row keeps only its Original version, so reading this column from it without
        ''' naming that version throws DeletedRowInaccessibleException.
        ''' </summary>
        Public ReadOnly Property RicAltroColumn() As DataColumn
            Get
                Return Me.dcRicAltro
            End Get
        End Property

        ''' <summary>
        ''' ColumnChanged fires after each single write. A handler that writes dependent cells back
        ''' into the row raises further ColumnChanging and ColumnChanged events for them. If it
        ''' writes the same column it is reacting to without first checking e.Column, it calls
        ''' itself again without end.
        ''' </summary>
        Public ReadOnly Property AdegParStudiColumn() As DataColumn
            Get
                Return Me.dcAdegParStudi
            End Get
        End Property

        ''' <summary>
        ''' If this column holds text, LIKE in Select or RowFilter accepts * or % as a wildcard only
        ''' at the start or end of the pattern. A pattern such as 'ab*cd' is rejected with an
        ''' exception.
        ''' </summary>
        Public ReadOnly Property RicNoAnnotatiColumn() As DataColumn
            Get
                Return Me.dcRicNoAnnotati
            End Get
        End Property

        Public ReadOnly Property Rim92_92b_93_94Column() As DataColumn
            Get
                Return Me.dcRim92_92b_93_94
            End Get
        End Property

        ''' <summary>
        ''' A change to this column's DefaultValue applies only to rows created afterwards with
        ''' NewRow. Rows already in the table keep what they hold.
        ''' </summary>
        Public ReadOnly Property CompAmmNoCorrColumn() As DataColumn
            Get
                Return Me.dcCompAmmNoCorr
            End Get
        End Property

        ''' <summary>
        ''' row.IsNull(AltriIntColumn) tests the cell through the column object directly. IsNull
        ''' given a name string first looks the column up in Columns and throws ArgumentException if
        ''' no column has that name.
        ''' </summary>
        Public ReadOnly Property AltriIntColumn() As DataColumn
            Get
                Return Me.dcAltriInt
            End Get
        End Property

        ''' <summary>
        ''' DataRowView has no indexer that takes a DataColumn. Code that goes through a DataView
        ''' reads this cell with the column's ColumnName or Ordinal, or through drv.Row with the
        ''' returned column.
        ''' </summary>
        Public ReadOnly Property FlagArt96Column() As DataColumn
            Get
                Return Me.dcFlagArt96
            End Get
        End Property

        ''' <summary>
        ''' Select with a filter or sort string on this column returns an array taken at the time of
        ''' the call. Rows added afterwards are missing from it, and a row changed later stays in it
        ''' even if it no longer matches the filter.
        ''' </summary>
        Public ReadOnly Property IntArt_96_61Column() As DataColumn
            Get
                Return Me.dcIntArt_96_61
            End Get
        End Property

        ''' <summary>
        ''' Unlike the array from Select, a DataView filtered on this column follows later changes.
        ''' Once a change to a row is committed, a row that stops matching RowFilter drops out of
        ''' the view, and one that starts matching joins it.
        ''' </summary>
        Public ReadOnly Property IntTOTColumn() As DataColumn
            Get
                Return Me.dcIntTOT
            End Get
        End Property

        Public ReadOnly Property AltreImpIndColumn() As DataColumn
            Get
                Return Me.dcAltreImpInd
            End Get
        End Property

        ''' <summary>
        ''' If this column's DataType is Double, sums of decimal fractions are inexact: 0.1 + 0.2
        ''' gives 0.30000000000000004, not 0.3. Equality checks against totals then need a
        ''' tolerance, which a Decimal column does not.
        ''' </summary>
        Public ReadOnly Property OneriIndedColumn() As DataColumn
            Get
                Return Me.dcOneriInded
            End Get
        End Property

        ''' <summary>
        ''' Math.Round with a number of digits also rounds halves to even by default. A Decimal
        ''' 2.345 rounded to 2 places gives 2.34, and passing MidpointRounding.AwayFromZero gives
        ''' 2.35.
        ''' </summary>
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

        Public ReadOnly Property DiCuiLeasingColumn() As DataColumn
            Get
                Return Me.dcDiCuiLeasing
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

        Public ReadOnly Property DiCuiAreaFinanzColumn() As DataColumn
            Get
                Return Me.dcDiCuiAreaFinanz
            End Get
        End Property

        Public ReadOnly Property MinusvNegColumn() As DataColumn
            Get
                Return Me.dcMinusvNeg
            End Get
        End Property

        ''' <summary>
        ''' Avg in Compute also skips DBNull cells, so rows holding 4, DBNull and 7 average to 5.5,
        ''' not 11 / 3. Counting an unset cell as zero has to be written into the expression, for
        ''' example by wrapping the column in IsNull with 0.
        ''' </summary>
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

        Public ReadOnly Property AmmNoDed102bisColumn() As DataColumn
            Get
                Return Me.dcAmmNoDed102bis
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

        Public ReadOnly Property VariazExArt_c1Column() As DataColumn
            Get
                Return Me.dcVariazExArt_c1
            End Get
        End Property

        Public ReadOnly Property VariazExArt_c2Column() As DataColumn
            Get
                Return Me.dcVariazExArt_c2
            End Get
        End Property

        Public ReadOnly Property VariazExArt_c3Column() As DataColumn
            Get
                Return Me.dcVariazExArt_c3
            End Get
        End Property

        Public ReadOnly Property FlagExArt118e123Column() As DataColumn
            Get
                Return Me.dcFlagExArt118e123
            End Get
        End Property

        Public ReadOnly Property VariazExArt_TOTColumn() As DataColumn
            Get
                Return Me.dcVariazExArt_TOT
            End Get
        End Property

        Public ReadOnly Property RapprLimDedColumn() As DataColumn
            Get
                Return Me.dcRapprLimDed
            End Get
        End Property

        Public ReadOnly Property SpesePiuEsColumn() As DataColumn
            Get
                Return Me.dcSpesePiuEs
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

        Public ReadOnly Property Art105_c1Column() As DataColumn
            Get
                Return Me.dcArt105_c1
            End Get
        End Property

        Public ReadOnly Property Art106_c2Column() As DataColumn
            Get
                Return Me.dcArt106_c2
            End Get
        End Property

        Public ReadOnly Property AltriAccSvalColumn() As DataColumn
            Get
                Return Me.dcAltriAccSval
            End Get
        End Property

        Public ReadOnly Property AccSvalTOTColumn() As DataColumn
            Get
                Return Me.dcAccSvalTOT
            End Get
        End Property

        Public ReadOnly Property SinistriAltroColumn() As DataColumn
            Get
                Return Me.dcSinistriAltro
            End Get
        End Property

        Public ReadOnly Property SinistriC3Column() As DataColumn
            Get
                Return Me.dcSinistriC3
            End Get
        End Property

        Public ReadOnly Property Sinistri_c2Column() As DataColumn
            Get
                Return Me.dcSinistri_c2
            End Get
        End Property

        Public ReadOnly Property SinistriTOTColumn() As DataColumn
            Get
                Return Me.dcSinistriTOT
            End Get
        End Property

        Public ReadOnly Property SpEccQuotaDedColumn() As DataColumn
            Get
                Return Me.dcSpEccQuotaDed
            End Get
        End Property

        Public ReadOnly Property DiffCambiAumColumn() As DataColumn
            Get
                Return Me.dcDiffCambiAum
            End Get
        End Property

        Public ReadOnly Property P_SedeManColumn() As DataColumn
            Get
                Return Me.dcP_SedeMan
            End Get
        End Property

        Public ReadOnly Property P_RimanenzaColumn() As DataColumn
            Get
                Return Me.dcP_Rimanenza
            End Get
        End Property

        Public ReadOnly Property P_OpereColumn() As DataColumn
            Get
                Return Me.dcP_Opere
            End Get
        End Property

        Public ReadOnly Property P_SedeColumn() As DataColumn
            Get
                Return Me.dcP_Sede
            End Get
        End Property

        Public ReadOnly Property VarDivAumColumn() As DataColumn
            Get
                Return Me.dcVarDivAum
            End Get
        End Property

        Public ReadOnly Property NoROLFiscAumColumn() As DataColumn
            Get
                Return Me.dcNoROLFiscAum
            End Get
        End Property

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

        Public ReadOnly Property Aum_RidCoopFlagColumn() As DataColumn
            Get
                Return Me.dcAum_RidCoopFlag
            End Get
        End Property

        Public ReadOnly Property Aum_RidSommaAlgCoopColumn() As DataColumn
            Get
                Return Me.dcAum_RidSommaAlgCoop
            End Get
        End Property

        Public ReadOnly Property SterilCoopAumColumn() As DataColumn
            Get
                Return Me.dcSterilCoopAum
            End Get
        End Property

        Public ReadOnly Property DaAltAProspettoLColumn() As DataColumn
            Get
                Return Me.dcDaAltAProspettoL
            End Get
        End Property

        ''' <summary>
        ''' The VarAum columns come in Cod/Val pairs that share a two-digit suffix. The suffixes are
        ''' not consecutive (01, 03, 04, … 99), so code that builds column names from a counter must
        ''' not assume every number in between has a pair.
        ''' </summary>
        Public ReadOnly Property VarAumCod01Column() As DataColumn
            Get
                ' If the Cod columns hold text, sorting or comparing them orders the characters,
                ' so '10' comes before '9'. Numeric order needs a numeric column or a Convert in
                ' the sort expression.
                Return Me.dcVarAumCod01
            End Get
        End Property

        Public ReadOnly Property VarAumVal01Column() As DataColumn
            Get
                ' Building a name from a counter, n = 2 with n.ToString("00") gives "02". For a
                ' suffix that has no column, Columns(name) returns Nothing rather than throwing,
                ' so Columns.Contains(name) should be checked before the column is used.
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

        Public ReadOnly Property VarAumCod08Column() As DataColumn
            Get
                Return Me.dcVarAumCod08
            End Get
        End Property

        Public ReadOnly Property VarAumVal08Column() As DataColumn
            Get
                Return Me.dcVarAumVal08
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

        Public ReadOnly Property VarAumCod11Column() As DataColumn
            Get
                Return Me.dcVarAumCod11
            End Get
        End Property

        Public ReadOnly Property VarAumVal11Column() As DataColumn
            Get
                Return Me.dcVarAumVal11
            End Get
        End Property

        Public ReadOnly Property VarAumCod12Column() As DataColumn
            Get
                Return Me.dcVarAumCod12
            End Get
        End Property

        Public ReadOnly Property VarAumVal12Column() As DataColumn
            Get
                Return Me.dcVarAumVal12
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

        Public ReadOnly Property VarAumCod14Column() As DataColumn
            Get
                Return Me.dcVarAumCod14
            End Get
        End Property

        Public ReadOnly Property VarAumVal14Column() As DataColumn
            Get
                Return Me.dcVarAumVal14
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

        Public ReadOnly Property VarAumCod16Column() As DataColumn
            Get
                Return Me.dcVarAumCod16
            End Get
        End Property

        Public ReadOnly Property VarAumVal16Column() As DataColumn
            Get
                Return Me.dcVarAumVal16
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

        Public ReadOnly Property VarAumCod24Column() As DataColumn
            Get
                Return Me.dcVarAumCod24
            End Get
        End Property

        Public ReadOnly Property VarAumVal24Column() As DataColumn
            Get
                Return Me.dcVarAumVal24
            End Get
        End Property

        Public ReadOnly Property VarAumCod25Column() As DataColumn
            Get
                Return Me.dcVarAumCod25
            End Get
        End Property

        Public ReadOnly Property VarAumVal25Column() As DataColumn
            Get
                Return Me.dcVarAumVal25
            End Get
        End Property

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

        Public ReadOnly Property VarAumCod31Column() As DataColumn
            Get
                Return Me.dcVarAumCod31
            End Get
        End Property

        Public ReadOnly Property VarAumVal31Column() As DataColumn
            Get
                Return Me.dcVarAumVal31
            End Get
        End Property

        Public ReadOnly Property VarAumCod32Column() As DataColumn
            Get
                Return Me.dcVarAumCod32
            End Get
        End Property

        Public ReadOnly Property VarAumVal32Column() As DataColumn
            Get
                Return Me.dcVarAumVal32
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

        Public ReadOnly Property VarAumCod40Column() As DataColumn
            Get
                Return Me.dcVarAumCod40
            End Get
        End Property

        Public ReadOnly Property VarAumVal40Column() As DataColumn
            Get
                Return Me.dcVarAumVal40
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod41 is followed here by Art106_c2_Flag, not by its value column. Match Cod and
        ''' Val columns by suffix, never by their position in this list.
        ''' </summary>
        Public ReadOnly Property VarAumCod41Column() As DataColumn
            Get
                Return Me.dcVarAumCod41
            End Get
        End Property

        ''' <summary>
        ''' Art106_c2_Flag sits between VarAumCod41 and VarAumVal41 only in source order. Column
        ''' ordinals come from the order in which columns were added to the Columns collection, not
        ''' from the order of these properties.
        ''' </summary>
        Public ReadOnly Property Art106_c2_FlagColumn() As DataColumn
            Get
                Return Me.dcArt106_c2_Flag
            End Get
        End Property

        Public ReadOnly Property VarAumVal41Column() As DataColumn
            Get
                Return Me.dcVarAumVal41
            End Get
        End Property

        Public ReadOnly Property VarAumCod42Column() As DataColumn
            Get
                Return Me.dcVarAumCod42
            End Get
        End Property

        Public ReadOnly Property VarAumVal42Column() As DataColumn
            Get
                Return Me.dcVarAumVal42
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
        ''' FlagVarAumVal45 is a column of its own between VarAumCod45 and VarAumVal45. Writing it
        ''' leaves the Cod/Val pair untouched, and writing the pair leaves it untouched.
        ''' </summary>
        Public ReadOnly Property FlagVarAumVal45Column() As DataColumn
            Get
                Return Me.dcFlagVarAumVal45
            End Get
        End Property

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

        Public ReadOnly Property VarAumCod48Column() As DataColumn
            Get
                Return Me.dcVarAumCod48
            End Get
        End Property

        Public ReadOnly Property VarAumVal48Column() As DataColumn
            Get
                Return Me.dcVarAumVal48
            End Get
        End Property

        Public ReadOnly Property VarAumCod49Column() As DataColumn
            Get
                Return Me.dcVarAumCod49
            End Get
        End Property

        Public ReadOnly Property VarAumVal49Column() As DataColumn
            Get
                Return Me.dcVarAumVal49
            End Get
        End Property

        Public ReadOnly Property VarAumCod50Column() As DataColumn
            Get
                Return Me.dcVarAumCod50
            End Get
        End Property

        Public ReadOnly Property VarAumVal50Column() As DataColumn
            Get
                Return Me.dcVarAumVal50
            End Get
        End Property

        Public ReadOnly Property VarAumCod52Column() As DataColumn
            Get
                Return Me.dcVarAumCod52
            End Get
        End Property

        ''' <summary>
        ''' VarAumDaRT_flag stands between VarAumCod52 and VarAumVal52 in source order only. Like
        ''' the other flags in the list, it is not part of the Cod/Val pair around it.
        ''' </summary>
        Public ReadOnly Property VarAumDaRT_flagColumn() As DataColumn
            Get
                Return Me.dcVarAumDaRT_flag
            End Get
        End Property

        Public ReadOnly Property VarAumVal52Column() As DataColumn
            Get
                Return Me.dcVarAumVal52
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

        Public ReadOnly Property VarAumCod60Column() As DataColumn
            Get
                Return Me.dcVarAumCod60
            End Get
        End Property

        Public ReadOnly Property VarAumVal60Column() As DataColumn
            Get
                Return Me.dcVarAumVal60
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

        ''' <summary>
        ''' 99 is the highest suffix among the VarAum pairs. A loop from 1 to 99 reaches every pair,
        ''' but finds no pair of properties here for 54 of those 99 numbers.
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
        ''' AltreVarAumTOT and VarAumTOT are plain columns like the rest. This getter stores and
        ''' recomputes nothing, so whatever keeps them in line with the pairs above lives in the
        ''' code that writes the rows.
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

        ''' <summary>
        ''' Filler03 appears far from Filler06 to Filler08. The numbers in these names do not follow
        ''' the order of the properties in this class.
        ''' </summary>
        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property

        Public ReadOnly Property UtiParColumn() As DataColumn
            Get
                Return Me.dcUtiPar
            End Get
        End Property

        ''' <summary>
        ''' If this column is Boolean, a filter tests it as 'name = True'. A row whose cell is
        ''' DBNull matches neither 'name = True' nor 'name = False', so an unset flag is found only
        ''' with IS NULL.
        ''' </summary>
        Public ReadOnly Property PMarittime_flagColumn() As DataColumn
            Get
                Return Me.dcPMarittime_flag
            End Get
        End Property

        Public ReadOnly Property PerdMarittUnicoColumn() As DataColumn
            Get
                Return Me.dcPerdMarittUnico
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

        Public ReadOnly Property Util95c6Column() As DataColumn
            Get
                Return Me.dcUtil95c6
            End Get
        End Property

        Public ReadOnly Property Comp95c5Column() As DataColumn
            Get
                Return Me.dcComp95c5
            End Get
        End Property

        Public ReadOnly Property Comp95c5_NoSocColumn() As DataColumn
            Get
                Return Me.dcComp95c5_NoSoc
            End Get
        End Property

        Public ReadOnly Property Comp95c5_ProfColumn() As DataColumn
            Get
                Return Me.dcComp95c5_Prof
            End Get
        End Property

        Public ReadOnly Property Comp95c5_CoCoCoColumn() As DataColumn
            Get
                Return Me.dcComp95c5_CoCoCo
            End Get
        End Property

        ''' <summary>
        ''' DataView.ToTable(True, name) returns a new table with one row for each distinct value of
        ''' the named column. That table is a separate copy, and writes to it do not reach this
        ''' table.
        ''' </summary>
        Public ReadOnly Property UtiCompTOTColumn() As DataColumn
            Get
                Return Me.dcUtiCompTOT
            End Get
        End Property

        Public ReadOnly Property Sval_106TOTColumn() As DataColumn
            Get
                Return Me.dcSval_106TOT
            End Get
        End Property

        Public ReadOnly Property RisSinistriAltroColumn() As DataColumn
            Get
                Return Me.dcRisSinistriAltro
            End Get
        End Property

        Public ReadOnly Property RisSinistriC3Column() As DataColumn
            Get
                Return Me.dcRisSinistriC3
            End Get
        End Property

        Public ReadOnly Property RisSinistriPerPrecColumn() As DataColumn
            Get
                Return Me.dcRisSinistriPerPrec
            End Get
        End Property

        Public ReadOnly Property RisTecniche_c3Column() As DataColumn
            Get
                Return Me.dcRisTecniche_c3
            End Get
        End Property

        Public ReadOnly Property RisSinistriTOTColumn() As DataColumn
            Get
                Return Me.dcRisSinistriTOT
            End Get
        End Property

        Public ReadOnly Property SpeNewCostDedColumn() As DataColumn
            Get
                Return Me.dcSpeNewCostDed
            End Get
        End Property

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

        ''' <summary>
        ''' DiffCambiDim and DiffCambiAum, like NoROLFiscDim and NoROLFiscAum, are independent
        ''' columns. Nothing in these accessors links their values.
        ''' </summary>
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

        Public ReadOnly Property DivEscl_BlackListColumn() As DataColumn
            Get
                Return Me.dcDivEscl_BlackList
            End Get
        End Property

        Public ReadOnly Property UtiliInt_BlackListColumn() As DataColumn
            Get
                Return Me.dcUtiliInt_BlackList
            End Get
        End Property

        Public ReadOnly Property EsclInt_BlackListColumn() As DataColumn
            Get
                Return Me.dcEsclInt_BlackList
            End Get
        End Property

        Public ReadOnly Property DivEsclusi_BlackListColumn() As DataColumn
            Get
                Return Me.dcDivEsclusi_BlackList
            End Get
        End Property

        Public ReadOnly Property IntEsclusi_BlackListColumn() As DataColumn
            Get
                Return Me.dcIntEsclusi_BlackList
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

        Public ReadOnly Property ReddAgevDaCTRLTColumn() As DataColumn
            Get
                Return Me.dcReddAgevDaCTRLT
            End Get
        End Property

        Public ReadOnly Property ReddEsenteAltroColumn() As DataColumn
            Get
                Return Me.dcReddEsenteAltro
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

        Public ReadOnly Property EsenteImpSocC3Column() As DataColumn
            Get
                Return Me.dcEsenteImpSocC3
            End Get
        End Property

        Public ReadOnly Property EsenteImpSocC4Column() As DataColumn
            Get
                Return Me.dcEsenteImpSocC4
            End Get
        End Property

        Public ReadOnly Property EsNaviPescaC5Column() As DataColumn
            Get
                Return Me.dcEsNaviPescaC5
            End Get
        End Property

        Public ReadOnly Property FinEticaDetColumn() As DataColumn
            Get
                Return Me.dcFinEticaDet
            End Get
        End Property

        ''' <summary>
        ''' Errors can be tied to this column with DataRow.SetColumnError(column, text) and read
        ''' back with GetColumnError. DataRow.ClearErrors removes them.
        ''' </summary>
        Public ReadOnly Property ReddEsenteTOTColumn() As DataColumn
            Get
                Return Me.dcReddEsenteTOT
            End Get
        End Property

        Public ReadOnly Property CompNegSC_SPColumn() As DataColumn
            Get
                Return Me.dcCompNegSC_SP
            End Get
        End Property

        Public ReadOnly Property RimanenzaSC_SPColumn() As DataColumn
            Get
                Return Me.dcRimanenzaSC_SP
            End Get
        End Property

        Public ReadOnly Property IFRS9Column() As DataColumn
            Get
                Return Me.dcIFRS9
            End Get
        End Property

        Public ReadOnly Property CompNegTOTColumn() As DataColumn
            Get
                Return Me.dcCompNegTOT
            End Get
        End Property

        Public ReadOnly Property RimanOp_SP_ENCColumn() As DataColumn
            Get
                Return Me.dcRimanOp_SP_ENC
            End Get
        End Property

        ''' <summary>
        ''' If this column's DataType is Int32, assigning a value above Int32.MaxValue, 2147483647,
        ''' makes the assignment fail and leaves the cell unchanged. A wider number type has to be
        ''' chosen in schema setup, before rows are loaded.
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

        Public ReadOnly Property C06SpeseManColumn() As DataColumn
            Get
                Return Me.dcC06SpeseMan
            End Get
        End Property

        Public ReadOnly Property C07AbPrincColumn() As DataColumn
            Get
                Return Me.dcC07AbPrinc
            End Get
        End Property

        Public ReadOnly Property C08C1093Column() As DataColumn
            Get
                Return Me.dcC08C1093
            End Get
        End Property

        Public ReadOnly Property C08C1094Column() As DataColumn
            Get
                Return Me.dcC08C1094
            End Get
        End Property

        Public ReadOnly Property BILANCI_Ric85Column() As DataColumn
            Get
                Return Me.dcBILANCI_Ric85
            End Get
        End Property

        ''' <summary>
        ''' DataSet.GetChanges returns a new DataSet holding copies of the changed rows. Writing
        ''' this column in that copy does not touch the source rows. The source's pending changes
        ''' still have to be accepted on the source itself.
        ''' </summary>
        Public ReadOnly Property DedCarbColumn() As DataColumn
            Get
                Return Me.dcDedCarb
            End Get
        End Property

        Public ReadOnly Property VarDivSucc99Column() As DataColumn
            Get
                Return Me.dcVarDivSucc99
            End Get
        End Property

        Public ReadOnly Property NoROLFiscDimColumn() As DataColumn
            Get
                ' AcceptChanges on the row, table or DataSet makes the current value of this cell
                ' its new Original. After that, RejectChanges can no longer bring back earlier
                ' values, so it has to run after any step that may still need to undo them.
                Return Me.dcNoROLFiscDim
            End Get
        End Property

    End Class

End Class
