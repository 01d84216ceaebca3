Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_072DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

		''' <summary>
		''' Every accessor in this table returns the DataColumn object itself, not a value. Pass it
		''' to a DataRow indexer to read or write that field of a row. Indexing by the column object
		''' keeps working if the column's ColumnName string is later changed, whereas lookups by a
		''' name string would stop matching.
		''' </summary>
		Public ReadOnly Property Filler01Column() As DataColumn
			Get
				' The getter only hands back the stored reference, with no search of the Columns
				' collection by name, so calling it once per row inside a loop adds no lookup
				' cost.
				Return Me.dcFiller01
			End Get
		End Property

		''' <summary>
		''' The returned column's Ordinal property gives its zero-based position in this table's
		''' Columns collection, and the ItemArray of any row of this table lists its values in that
		''' same order.
		''' </summary>
		Public ReadOnly Property Filler02Column() As DataColumn
			Get
				' The returned column belongs to this table alone. Using it to index a row of a
				' different DataTable makes ADO.NET throw an ArgumentException, even when that
				' other table has a column with the same name.
				Return Me.dcFiller02
			End Get
		End Property

		''' <summary>
		''' The property has no setter, so callers cannot swap in a different column. DataColumn is
		''' a reference type, though, so changing settings such as ReadOnly, AllowDBNull or
		''' DefaultValue through this reference changes them for the whole table and for every row
		''' in it.
		''' </summary>
		Public ReadOnly Property AmmNoDedBeniMatColumn() As DataColumn
			Get
				' On a row where this field holds no value, the indexer returns DBNull.Value
				' rather than Nothing. Test the row with IsNull, passing this column, before
				' converting the value to a number or a string.
				Return Me.dcAmmNoDedBeniMat
			End Get
		End Property

		''' <summary>
		''' The order of these properties in the file has no effect on the column ordinals of the
		''' table. Moving, grouping or adding an accessor here does not reorder the columns, and
		''' code that reads columns by position is unaffected by such edits.
		''' </summary>
		Public ReadOnly Property AmmNoDedBeniNoMatColumn() As DataColumn
			Get
				' Passing DataRowVersion.Original together with this column reads the value as of
				' the last AcceptChanges. A row in the Added state has no Original version, so
				' that read throws VersionNotFoundException.
				Return Me.dcAmmNoDedBeniNoMat
			End Get
		End Property

		Public ReadOnly Property BeniInf516EuroColumn() As DataColumn
			Get
				' The Table property of the returned column points back to this table, so code
				' that holds only the column can still reach the table and, through it, the
				' DataSet.
				Return Me.dcBeniInf516Euro
			End Get
		End Property

		Public ReadOnly Property SpeRappIndedColumn() As DataColumn
			Get
				' Writing through this column to an Unchanged row moves the row to Modified. A
				' later AcceptChanges makes the written value the new Original, while
				' RejectChanges brings back the old one.
				Return Me.dcSpeRappInded
			End Get
		End Property

		Public ReadOnly Property SpeRappDed100Column() As DataColumn
			Get
				' Select filters, Compute expressions and DataView sorts take column names as
				' text. Build them from the returned column's ColumnName, wrapped in square
				' brackets, so they stay in step with the object.
				Return Me.dcSpeRappDed100
			End Get
		End Property

		Public ReadOnly Property SpeDedParzialeColumn() As DataColumn
			Get
				' Assigning a value that cannot be converted to the column's DataType makes the
				' row indexer throw ArgumentException at the moment of assignment, and the field
				' keeps its previous value.
				Return Me.dcSpeDedParziale
			End Get
		End Property

		Public ReadOnly Property SpeDedParziale75Column() As DataColumn
			Get
				' When the column's AllowDBNull is False, storing DBNull.Value through it throws
				' NoNullAllowedException. With the default of True the same write succeeds and
				' leaves the field null.
				Return Me.dcSpeDedParziale75
			End Get
		End Property

		Public ReadOnly Property RicGestCarattColumn() As DataColumn
			Get
				' The Field(Of T) extension from System.Data.DataSetExtensions accepts this
				' column. For a nullable T it returns Nothing on a null field, whereas a direct
				' CDec or CInt on that value throws.
				Return Me.dcRicGestCaratt
			End Get
		End Property

		Public ReadOnly Property QuoDedSpRapprColumn() As DataColumn
			Get
				' Changing DefaultValue on this column affects only rows that NewRow creates
				' afterwards. Rows already in the table keep the values they hold.
				Return Me.dcQuoDedSpRappr
			End Get
		End Property

		Public ReadOnly Property SpeAlbColumn() As DataColumn
			Get
				' ColumnChanging and ColumnChanged handlers on this table get a
				' DataColumnChangeEventArgs whose Column is this same reference. A handler can
				' therefore test it with Is against the accessor instead of comparing names.
				Return Me.dcSpeAlb
			End Get
		End Property

		Public ReadOnly Property SpeAlbDed75Column() As DataColumn
			Get
				' Inside a ColumnChanging handler for this column, replacing e.ProposedValue
				' changes what ends up stored, because the handler runs before the row takes the
				' incoming value.
				Return Me.dcSpeAlbDed75
			End Get
		End Property

		Public ReadOnly Property SpeseNewCostColumn() As DataColumn
			Get
				' SetColumnError and GetColumnError on a row accept this column directly. A
				' non-empty error makes the row's HasErrors True until the error is set back to an
				' empty string.
				Return Me.dcSpeseNewCost
			End Get
		End Property

		Public ReadOnly Property CostiIndColumn() As DataColumn
			Get
				' DataRowView has indexers only by name and by position, not by DataColumn. Code
				' that reads through a DataView therefore passes the ColumnName or the Ordinal
				' taken from this column.
				Return Me.dcCostiInd
			End Get
		End Property

		Public ReadOnly Property RegForfSuccColumn() As DataColumn
			Get
				' A DataView sorted ascending on this column puts rows whose field is null ahead
				' of all rows that hold a value.
				Return Me.dcRegForfSucc
			End Get
		End Property

		''' <summary>
		''' Each VarAumCod column and the VarAumVal column with the same number are two independent
		''' columns. Writing one leaves the other as it was, so any code that fills a row must set
		''' both members of a pair itself.
		''' </summary>
		Public ReadOnly Property VarAumCod65Column() As DataColumn
			Get
				' Writing a code and its value between BeginEdit and EndEdit on the row holds
				' RowChanging and RowChanged back until EndEdit. Row handlers then see both fields
				' already updated, though ColumnChanging still fires once for each field.
				Return Me.dcVarAumCod65
			End Get
		End Property

		Public ReadOnly Property VarAumVal65Column() As DataColumn
			Get
				' Calling CancelEdit after such a pair of writes undoes both fields together,
				' because both were written inside the same edit.
				Return Me.dcVarAumVal65
			End Get
		End Property

		Public ReadOnly Property VarAumCod66Column() As DataColumn
			Get
				' Merge matches incoming columns by ColumnName, not by object. A table being
				' merged in therefore needs no access to these column references, only columns
				' that carry the same names.
				Return Me.dcVarAumCod66
			End Get
		End Property

		Public ReadOnly Property VarAumVal66Column() As DataColumn
			Get
				' If a table being merged lacks a column with this name, the MissingSchemaAction
				' passed to Merge decides whether the column is added, ignored or reported as an
				' error.
				Return Me.dcVarAumVal66
			End Get
		End Property

		''' <summary>
		''' The VarDimCod and VarDimVal columns with matching numbers follow the same rule as the
		''' VarAum pairs: nothing in these accessors links them, and each is read and written on its
		''' own.
		''' </summary>
		Public ReadOnly Property VarDimCod79Column() As DataColumn
			Get
				' The getter checks nothing, so it returns whatever its backing field holds,
				' Nothing included. Indexing a row with a Nothing column throws
				' ArgumentNullException.
				Return Me.dcVarDimCod79
			End Get
		End Property

		Public ReadOnly Property VarDimVal79Column() As DataColumn
			Get
				' The DataType of this column cannot be changed once the column holds data; the
				' attempt throws ArgumentException. Any type change therefore has to happen before
				' rows are loaded.
				Return Me.dcVarDimVal79
			End Get
		End Property

		Public ReadOnly Property VarDimCod80Column() As DataColumn
			Get
				' Changing the Caption of the returned column alters only the header text that
				' bound controls show. Indexing, filters and merges ignore the Caption.
				Return Me.dcVarDimCod80
			End Get
		End Property

		Public ReadOnly Property VarDimVal80Column() As DataColumn
			Get
				' Data-bound grids find this field by ColumnName, for example through
				' DataPropertyName. Renaming the column breaks those bindings, while code that
				' indexes rows with the object keeps working.
				Return Me.dcVarDimVal80
			End Get
		End Property

		Public ReadOnly Property EsenteDocColumn() As DataColumn
			Get
				' The ColumnMapping setting of this column decides whether WriteXml writes the
				' field as an element, as an attribute, as simple content, or leaves it out.
				Return Me.dcEsenteDoc
			End Get
		End Property

		Public ReadOnly Property EsenteNaviIntColumn() As DataColumn
			Get
				' A DataTable supports concurrent reads only. Writing through this column while
				' another thread reads or writes the same table needs locking outside the table.
				Return Me.dcEsenteNaviInt
			End Get
		End Property

		Public ReadOnly Property EsenteNaviIntPlusColumn() As DataColumn
			Get
				' After Columns.Remove is called for this column, the backing field still holds
				' the object, but its Table becomes Nothing. Indexing a row of this table with it
				' then throws ArgumentException.
				Return Me.dcEsenteNaviIntPlus
			End Get
		End Property

		Public ReadOnly Property F119_c1Column() As DataColumn
			Get
				' Reading with DataRowVersion.Proposed works only during an edit opened with
				' BeginEdit. Outside an edit that version does not exist, and the read throws
				' VersionNotFoundException.
				Return Me.dcF119_c1
			End Get
		End Property

		Public ReadOnly Property F119_c2Column() As DataColumn
			Get
				' Calling HasVersion on the row before reading this column with a specific
				' DataRowVersion avoids that exception when the version may be absent.
				Return Me.dcF119_c2
			End Get
		End Property

		Public ReadOnly Property F119_c3Column() As DataColumn
			Get
				' A Deleted row keeps only its Original version. Reading this column on such a row
				' without passing DataRowVersion.Original throws DeletedRowInaccessibleException.
				Return Me.dcF119_c3
			End Get
		End Property

		Public ReadOnly Property F119_c4Column() As DataColumn
			Get
				' If this column's Expression property is set, the table computes the field from
				' other columns, and writing through the row indexer is refused with
				' ReadOnlyException.
				Return Me.dcF119_c4
			End Get
		End Property

		Public ReadOnly Property F120_c4Column() As DataColumn
			Get
				' GetChanges returns a new table with new DataColumn objects, so the accessors of
				' this table cannot index the rows it returns; read those rows by name instead.
				Return Me.dcF120_c4
			End Get
		End Property

		Public ReadOnly Property F120_c5Column() As DataColumn
			Get
				' When MaxLength is set above -1 on a string column, assigning a longer string
				' through it throws ArgumentException. The string is not cut down to fit.
				Return Me.dcF120_c5
			End Get
		End Property

		Public ReadOnly Property F120_c6Column() As DataColumn
			Get
				' ImportRow copies a row from another table by matching column names, and both the
				' Current and Original values of this field come across with the row's state.
				Return Me.dcF120_c6
			End Get
		End Property

		Public ReadOnly Property F120_c7Column() As DataColumn
			Get
				' LoadDataRow and Rows.Add with an object array place values by Ordinal, so the
				' value meant for this field must sit at the index given by this column's Ordinal.
				Return Me.dcF120_c7
			End Get
		End Property

		Public ReadOnly Property F121_NoTrasAttColumn() As DataColumn
			Get
				' Sum and the other aggregate functions of Compute skip null fields, so a sum over
				' this column adds up only the rows where the field holds a value.
				Return Me.dcF121_NoTrasAtt
			End Get
		End Property

		Public ReadOnly Property F121_TrasAttColumn() As DataColumn
			Get
				' Compute returns DBNull.Value, not zero, when the filter matches no rows or every
				' matched field is null. The result needs the same null check as a field read.
				Return Me.dcF121_TrasAtt
			End Get
		End Property

		Public ReadOnly Property VarAumCod18Column() As DataColumn
			Get
				' In a Select filter, a comparison against a null field is not true, so rows where
				' this field is null match neither an equality test nor an inequality test.
				Return Me.dcVarAumCod18
			End Get
		End Property

		Public ReadOnly Property VarAumVal18Column() As DataColumn
			Get
				' The IsNull function of the expression language, given this column's bracketed
				' name and a replacement, lets a filter treat a null field as that replacement.
				Return Me.dcVarAumVal18
			End Get
		End Property

		Public ReadOnly Property CompPosDivALTAColumn() As DataColumn
			Get
				' Setting ReadOnly to True through this reference makes later writes to rows of
				' the table throw ReadOnlyException. Values already stored stay as they are.
				Return Me.dcCompPosDivALTA
			End Get
		End Property

		Public ReadOnly Property C10CompNeg_PFColumn() As DataColumn
			Get
				' RejectChanges on an Added row removes the whole row from the table instead of
				' restoring this field, because such a row has no earlier value to go back to.
				Return Me.dcC10CompNeg_PF
			End Get
		End Property

		Public ReadOnly Property SpeNewCostDedFlagColumn() As DataColumn
			Get
				' Converting a null field read through this column with CBool, CInt or CDec throws
				' InvalidCastException, because DBNull.Value converts to none of those types.
				Return Me.dcSpeNewCostDedFlag
			End Get
		End Property

		Public ReadOnly Property VarDimVal13_FlagColumn() As DataColumn
			Get
				' The row indexer returns Object, so under Option Strict On a value read through
				' this column needs an explicit conversion before any arithmetic or comparison.
				Return Me.dcVarDimVal13_Flag
			End Get
		End Property

		Public ReadOnly Property Filler12Column() As DataColumn
			Get
				' Clear on the table removes all rows but keeps this column and its settings, so
				' the reference stays usable for rows added afterwards.
				Return Me.dcFiller12
			End Get
		End Property

		Public ReadOnly Property Filler13Column() As DataColumn
			Get
				' Reset on the table drops its columns as well. After that the backing field still
				' holds this object, but the table no longer owns it.
				Return Me.dcFiller13
			End Get
		End Property

		Public ReadOnly Property CalcoloColumn() As DataColumn
			Get
				' If a UniqueConstraint covers this column, writing a duplicate value throws
				' ConstraintException while EnforceConstraints on the DataSet is True.
				Return Me.dcCalcolo
			End Get
		End Property

		Public ReadOnly Property CalcoloImpAntIRESColumn() As DataColumn
			Get
				' Setting EnforceConstraints to False on the DataSet postpones such checks.
				' Setting it back to True checks all rows at once and throws ConstraintException
				' if any row breaks a rule.
				Return Me.dcCalcoloImpAntIRES
			End Get
		End Property

		Public ReadOnly Property IntPassFinColumn() As DataColumn
			Get
				' Rows.Find takes key values in the order of the table's PrimaryKey array, which
				' need not match the order in which these accessors appear.
				Return Me.dcIntPassFin
			End Get
		End Property

		Public ReadOnly Property IntPassFinContColumn() As DataColumn
			Get
				' A DataRelation built over this column links it to a column of another table in
				' the same DataSet. Both columns must share a DataType, or the constructor throws
				' InvalidConstraintException.
				Return Me.dcIntPassFinCont
			End Get
		End Property

		Public ReadOnly Property IntPassFinCollColumn() As DataColumn
			Get
				' Columns.Contains with this column's ColumnName tells whether a table obtained
				' elsewhere carries a field of the same name before that field is read by name.
				Return Me.dcIntPassFinColl
			End Get
		End Property

		Public ReadOnly Property IntPassFinControlColumn() As DataColumn
			Get
				' The column object caches no field value. Each read through it returns the row's
				' value at the moment of that read.
				Return Me.dcIntPassFinControl
			End Get
		End Property

		Public ReadOnly Property IntPassFinSottColumn() As DataColumn
			Get
				' A DataView sort on this column compares values according to the column's
				' DataType: numbers sort by magnitude, and strings sort by text under the table's
				' Locale.
				Return Me.dcIntPassFinSott
			End Get
		End Property

		Public ReadOnly Property IntPassCanLeasingColumn() As DataColumn
			Get
				' The table's CaseSensitive setting governs string comparisons on this column in
				' Select filters and sorts, so the same filter can match different rows when that
				' setting changes.
				Return Me.dcIntPassCanLeasing
			End Get
		End Property

		Public ReadOnly Property IntPassImmColumn() As DataColumn
			Get
				' A DataView whose RowFilter names this column re-tests a row when the field
				' changes, so a write can make the row leave or enter the view at once.
				Return Me.dcIntPassImm
			End Get
		End Property

		Public ReadOnly Property IntMoraPassSocBenColumn() As DataColumn
			Get
				' For that reason, writing this field while looping over such a filtered view can
				' change the view's Count inside the loop; copying the rows to an array first
				' keeps the loop steady.
				Return Me.dcIntMoraPassSocBen
			End Get
		End Property

		Public ReadOnly Property IntMoraPassSocSciColumn() As DataColumn
			Get
				Return Me.dcIntMoraPassSocSci
			End Get
		End Property

		Public ReadOnly Property TotaleDetFinPassColumn() As DataColumn
			Get
				' ReadXml fills this column only from elements or attributes that carry its
				' ColumnName, so XML with different names leaves the field null.
				Return Me.dcTotaleDetFinPass
			End Get
		End Property

		Public ReadOnly Property TotOneriPassColumn() As DataColumn
			Get
				' WriteXml leaves null fields out of the output, so a null in this column is read
				' back by ReadXml as null, not as zero or an empty string.
				Return Me.dcTotOneriPass
			End Get
		End Property

		Public ReadOnly Property OneriAttiviColumn() As DataColumn
			Get
				' SetOrdinal on another column can shift this column's Ordinal and the positions
				' in ItemArray, but indexing rows with the column object keeps working.
				Return Me.dcOneriAttivi
			End Get
		End Property

		Public ReadOnly Property ProvAttiviPrecColumn() As DataColumn
			Get
				' Code that keeps an Ordinal taken from this column has to read it again after any
				' SetOrdinal or Columns.Remove on the table.
				Return Me.dcProvAttiviPrec
			End Get
		End Property

		Public ReadOnly Property IntDedColumn() As DataColumn
			Get
				' RowState does not record which fields changed. Comparing the Current and
				' Original values of this column shows whether it was one of them.
				Return Me.dcIntDed
			End Get
		End Property

		Public ReadOnly Property EccIndedPrecColumn() As DataColumn
			Get
				' That comparison only makes sense on a Modified row, because only then do both
				' versions exist and possibly differ.
				Return Me.dcEccIndedPrec
			End Get
		End Property

		Public ReadOnly Property IntOnePassSocBenColumn() As DataColumn
			Get
				Return Me.dcIntOnePassSocBen
			End Get
		End Property

		Public ReadOnly Property IntOnePassSocSciColumn() As DataColumn
			Get
				Return Me.dcIntOnePassSocSci
			End Get
		End Property

		Public ReadOnly Property AltriIntPassiviColumn() As DataColumn
			Get
				' Adding this column to another table's Columns collection throws
				' ArgumentException, because a DataColumn belongs to at most one table at a time.
				Return Me.dcAltriIntPassivi
			End Get
		End Property

		Public ReadOnly Property OneriColumn() As DataColumn
			Get
				Return Me.dcOneri
			End Get
		End Property

		Public ReadOnly Property EccRolEsPrecColumn() As DataColumn
			Get
				Return Me.dcEccRolEsPrec
			End Get
		End Property

		Public ReadOnly Property DiffValCostProdColumn() As DataColumn
			Get
				Return Me.dcDiffValCostProd
			End Get
		End Property

		Public ReadOnly Property AmmImmobImmColumn() As DataColumn
			Get
				' ExtendedProperties on the returned column is one collection held by the column.
				' A value stored there is visible to every caller that reaches the column through
				' this accessor.
				Return Me.dcAmmImmobImm
			End Get
		End Property

		Public ReadOnly Property AmmImmobMatColumn() As DataColumn
			Get
				Return Me.dcAmmImmobMat
			End Get
		End Property

		Public ReadOnly Property CanoniLeasingColumn() As DataColumn
			Get
				Return Me.dcCanoniLeasing
			End Get
		End Property

		''' <summary>
		''' FlagRettFiscRF and RettFiscRF are separate columns. Nothing in these accessors ties the
		''' flag to the amount, so either can hold a value while the other is unset.
		''' </summary>
		Public ReadOnly Property FlagRettFiscRFColumn() As DataColumn
			Get
				Return Me.dcFlagRettFiscRF
			End Get
		End Property

		Public ReadOnly Property RettFiscRFColumn() As DataColumn
			Get
				Return Me.dcRettFiscRF
			End Get
		End Property

		Public ReadOnly Property PlusvSoprAttColumn() As DataColumn
			Get
				Return Me.dcPlusvSoprAtt
			End Get
		End Property

		Public ReadOnly Property ProvSpeImmColumn() As DataColumn
			Get
				Return Me.dcProvSpeImm
			End Get
		End Property

		Public ReadOnly Property CompAmmColumn() As DataColumn
			Get
				Return Me.dcCompAmm
			End Get
		End Property

		Public ReadOnly Property OnFiscContrColumn() As DataColumn
			Get
				Return Me.dcOnFiscContr
			End Get
		End Property

		Public ReadOnly Property OnUtSocColumn() As DataColumn
			Get
				' If AutoIncrement is enabled on this column, NewRow fills the field from
				' AutoIncrementSeed and AutoIncrementStep. A value written by hand then overrides
				' the generated one.
				Return Me.dcOnUtSoc
			End Get
		End Property

		Public ReadOnly Property SpeseUltPerColumn() As DataColumn
			Get
				Return Me.dcSpeseUltPer
			End Get
		End Property

		Public ReadOnly Property VarRimColumn() As DataColumn
			Get
				Return Me.dcVarRim
			End Get
		End Property

		Public ReadOnly Property SpeManColumn() As DataColumn
			Get
				Return Me.dcSpeMan
			End Get
		End Property

		Public ReadOnly Property SvalAccMinColumn() As DataColumn
			Get
				' Copying ItemArray from a row of another table moves values by position, so this
				' field lands in the right place only when both tables have their columns in the
				' same order.
				Return Me.dcSvalAccMin
			End Get
		End Property

		Public ReadOnly Property RegForfSocAgrColumn() As DataColumn
			Get
				Return Me.dcRegForfSocAgr
			End Get
		End Property

		Public ReadOnly Property SpeseMezziTraspColumn() As DataColumn
			Get
				Return Me.dcSpeseMezziTrasp
			End Get
		End Property

		Public ReadOnly Property SpeCompNegQuoDedColumn() As DataColumn
			Get
				Return Me.dcSpeCompNegQuoDed
			End Get
		End Property

		Public ReadOnly Property SpeCompNegLimColumn() As DataColumn
			Get
				Return Me.dcSpeCompNegLim
			End Get
		End Property

		Public ReadOnly Property RegForfAutotraspColumn() As DataColumn
			Get
				Return Me.dcRegForfAutotrasp
			End Get
		End Property

		Public ReadOnly Property NolOccNaviTraspColumn() As DataColumn
			Get
				' DataTable.Load matches reader fields to this column by name, and the LoadOption
				' passed in decides whether incoming values replace Current, Original or both.
				Return Me.dcNolOccNaviTrasp
			End Get
		End Property

		Public ReadOnly Property RegForfAttProdColumn() As DataColumn
			Get
				Return Me.dcRegForfAttProd
			End Get
		End Property

		Public ReadOnly Property ImpMarTonnageColumn() As DataColumn
			Get
				' With LoadOption.PreserveChanges, a pending edit to this field survives the load,
				' while Original takes the incoming value.
				Return Me.dcImpMarTonnage
			End Get
		End Property

		Public ReadOnly Property PlusvCessAzColumn() As DataColumn
			Get
				Return Me.dcPlusvCessAz
			End Get
		End Property

		Public ReadOnly Property AltriProvNoCompReddColumn() As DataColumn
			Get
				Return Me.dcAltriProvNoCompRedd
			End Get
		End Property

		Public ReadOnly Property DedForfImpCarbColumn() As DataColumn
			Get
				Return Me.dcDedForfImpCarb
			End Get
		End Property

		Public ReadOnly Property ContrViadottoGenovaColumn() As DataColumn
			Get
				Return Me.dcContrViadottoGenova
			End Get
		End Property

		Public ReadOnly Property ContrAltriCompNegColumn() As DataColumn
			Get
				Return Me.dcContrAltriCompNeg
			End Get
		End Property

		Public ReadOnly Property AltreRettFiscColumn() As DataColumn
			Get
				Return Me.dcAltreRettFisc
			End Get
		End Property

		Public ReadOnly Property DivSocEstContColumn() As DataColumn
			Get
				Return Me.dcDivSocEstCont
			End Get
		End Property

		Public ReadOnly Property TrasfAzColumn() As DataColumn
			Get
				Return Me.dcTrasfAz
			End Get
		End Property

		Public ReadOnly Property TotaleProspRolColumn() As DataColumn
			Get
				Return Me.dcTotaleProspRol
			End Get
		End Property

		Public ReadOnly Property RolColumn() As DataColumn
			Get
				Return Me.dcRol
			End Get
		End Property

		Public ReadOnly Property RolDedColumn() As DataColumn
			Get
				Return Me.dcRolDed
			End Get
		End Property

		Public ReadOnly Property EccROLColumn() As DataColumn
			Get
				' A ColumnChanged handler that reacts to this field does not update a related
				' field by itself. Any dependent value has to be written by the handler or by the
				' caller.
				Return Me.dcEccROL
			End Get
		End Property

		Public ReadOnly Property RolEccColumn() As DataColumn
			Get
				Return Me.dcRolEcc
			End Get
		End Property

		Public ReadOnly Property IntPassColumn() As DataColumn
			Get
				Return Me.dcIntPass
			End Get
		End Property

		Public ReadOnly Property EccIndedChiusuraColumn() As DataColumn
			Get
				Return Me.dcEccIndedChiusura
			End Get
		End Property

		Public ReadOnly Property EccIndedCorrColumn() As DataColumn
			Get
				Return Me.dcEccIndedCorr
			End Get
		End Property

		Public ReadOnly Property IntAttSuccColumn() As DataColumn
			Get
				Return Me.dcIntAttSucc
			End Get
		End Property

		Public ReadOnly Property AccIresColumn() As DataColumn
			Get
				Return Me.dcAccIres
			End Get
		End Property

		Public ReadOnly Property FlagCreIresColumn() As DataColumn
			Get
				Return Me.dcFlagCreIres
			End Get
		End Property

		Public ReadOnly Property CreIresColumn() As DataColumn
			Get
				Return Me.dcCreIres
			End Get
		End Property

		Public ReadOnly Property CreIresPrecColumn() As DataColumn
			Get
				Return Me.dcCreIresPrec
			End Get
		End Property

		Public ReadOnly Property RivIresColumn() As DataColumn
			Get
				Return Me.dcRivIres
			End Get
		End Property

		Public ReadOnly Property EccRivIresColumn() As DataColumn
			Get
				Return Me.dcEccRivIres
			End Get
		End Property

		Public ReadOnly Property EccCreIresColumn() As DataColumn
			Get
				Return Me.dcEccCreIres
			End Get
		End Property

		Public ReadOnly Property CredCessAttColumn() As DataColumn
			Get
				Return Me.dcCredCessAtt
			End Get
		End Property

		Public ReadOnly Property EccROLNoTrasColumn() As DataColumn
			Get
				Return Me.dcEccROLNoTras
			End Get
		End Property

		Public ReadOnly Property ChkDiffArrColumn() As DataColumn
			Get
				Return Me.dcChkDiffArr
			End Get
		End Property

		Public ReadOnly Property ImpDiffArrColumn() As DataColumn
			Get
				Return Me.dcImpDiffArr
			End Get
		End Property

		Public ReadOnly Property IntPassFinAltriColumn() As DataColumn
			Get
				Return Me.dcIntPassFinAltri
			End Get
		End Property

		Public ReadOnly Property RisOp5PerColumn() As DataColumn
			Get
				Return Me.dcRisOp5Per
			End Get
		End Property

		Public ReadOnly Property RisOp4PerColumn() As DataColumn
			Get
				Return Me.dcRisOp4Per
			End Get
		End Property

		Public ReadOnly Property RisOp3PerColumn() As DataColumn
			Get
				Return Me.dcRisOp3Per
			End Get
		End Property

		Public ReadOnly Property RisOp2PerColumn() As DataColumn
			Get
				Return Me.dcRisOp2Per
			End Get
		End Property

		Public ReadOnly Property EccRol4PerColumn() As DataColumn
			Get
				Return Me.dcEccRol4Per
			End Get
		End Property

		Public ReadOnly Property EccRol3PerColumn() As DataColumn
			Get
				Return Me.dcEccRol3Per
			End Get
		End Property

		Public ReadOnly Property EccRol2PerColumn() As DataColumn
			Get
				Return Me.dcEccRol2Per
			End Get
		End Property

		Public ReadOnly Property EccRolPrecPErColumn() As DataColumn
			Get
				Return Me.dcEccRolPrecPEr
			End Get
		End Property

		Public ReadOnly Property IntAttNoTrasConsColumn() As DataColumn
			Get
				Return Me.dcIntAttNoTrasCons
			End Get
		End Property

		Public ReadOnly Property IntAttTrasConsColumn() As DataColumn
			Get
				Return Me.dcIntAttTrasCons
			End Get
		End Property

		Public ReadOnly Property Int17062016_FlagCorrColumn() As DataColumn
			Get
				Return Me.dcInt17062016_FlagCorr
			End Get
		End Property

		Public ReadOnly Property Int17062016_CorrColumn() As DataColumn
			Get
				Return Me.dcInt17062016_Corr
			End Get
		End Property

		Public ReadOnly Property F122_ROLResColumn() As DataColumn
			Get
				Return Me.dcF122_ROLRes
			End Get
		End Property

		Public ReadOnly Property F122_IntPassColumn() As DataColumn
			Get
				Return Me.dcF122_IntPass
			End Get
		End Property

		Public ReadOnly Property F122_IntPassDedColumn() As DataColumn
			Get
				Return Me.dcF122_IntPassDed
			End Get
		End Property

		Public ReadOnly Property F122_EccColumn() As DataColumn
			Get
				Return Me.dcF122_Ecc
			End Get
		End Property

		Public ReadOnly Property F122_IntPassDed_FlagColumn() As DataColumn
			Get
				Return Me.dcF122_IntPassDed_Flag
			End Get
		End Property

		Public ReadOnly Property Filler11Column() As DataColumn
			Get
				Return Me.dcFiller11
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

		Public ReadOnly Property VarDimCod85Column() As DataColumn
			Get
				Return Me.dcVarDimCod85
			End Get
		End Property

		Public ReadOnly Property VarDimVal85Column() As DataColumn
			Get
				Return Me.dcVarDimVal85
			End Get
		End Property

		Public ReadOnly Property AV_ImpSostC1Column() As DataColumn
			Get
				Return Me.dcAV_ImpSostC1
			End Get
		End Property

		Public ReadOnly Property AV_ImpSostTrustColumn() As DataColumn
			Get
				Return Me.dcAV_ImpSostTrust
			End Get
		End Property

		Public ReadOnly Property SvalCredPrec_BilColumn() As DataColumn
			Get
				Return Me.dcSvalCredPrec_Bil
			End Get
		End Property

		Public ReadOnly Property SvalCredPrec_FiscColumn() As DataColumn
			Get
				Return Me.dcSvalCredPrec_Fisc
			End Get
		End Property

		Public ReadOnly Property SvalCredPrec_DiffColumn() As DataColumn
			Get
				Return Me.dcSvalCredPrec_Diff
			End Get
		End Property

		Public ReadOnly Property AccInd_VarCreditiColumn() As DataColumn
			Get
				Return Me.dcAccInd_VarCrediti
			End Get
		End Property

		Public ReadOnly Property PlusvDedCessAzColumn() As DataColumn
			Get
				Return Me.dcPlusvDedCessAz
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

		Public ReadOnly Property VarDimCod86Column() As DataColumn
			Get
				Return Me.dcVarDimCod86
			End Get
		End Property

		Public ReadOnly Property VarDimVal86Column() As DataColumn
			Get
				Return Me.dcVarDimVal86
			End Get
		End Property

		Public ReadOnly Property VarDimCod88Column() As DataColumn
			Get
				Return Me.dcVarDimCod88
			End Get
		End Property

		Public ReadOnly Property VarDimVal88Column() As DataColumn
			Get
				Return Me.dcVarDimVal88
			End Get
		End Property

		Public ReadOnly Property VarDimCod89Column() As DataColumn
			Get
				Return Me.dcVarDimCod89
			End Get
		End Property

		Public ReadOnly Property VarDimVal89Column() As DataColumn
			Get
				Return Me.dcVarDimVal89
			End Get
		End Property

		Public ReadOnly Property S113_RecACEInnTotColumn() As DataColumn
			Get
				Return Me.dcS113_RecACEInnTot
			End Get
		End Property

		Public ReadOnly Property VarDimCod91Column() As DataColumn
			Get
				Return Me.dcVarDimCod91
			End Get
		End Property

		Public ReadOnly Property VarDimVal91Column() As DataColumn
			Get
				Return Me.dcVarDimVal91
			End Get
		End Property

		Public ReadOnly Property VarDimCod92Column() As DataColumn
			Get
				Return Me.dcVarDimCod92
			End Get
		End Property

		Public ReadOnly Property VarDimVal92Column() As DataColumn
			Get
				Return Me.dcVarDimVal92
			End Get
		End Property

		Public ReadOnly Property VarDimCod93Column() As DataColumn
			Get
				Return Me.dcVarDimCod93
			End Get
		End Property

		Public ReadOnly Property VarDimVal93Column() As DataColumn
			Get
				Return Me.dcVarDimVal93
			End Get
		End Property

		Public ReadOnly Property VarDimCod94Column() As DataColumn
			Get
				Return Me.dcVarDimCod94
			End Get
		End Property

		Public ReadOnly Property VarDimVal94Column() As DataColumn
			Get
				Return Me.dcVarDimVal94
			End Get
		End Property

		Public ReadOnly Property Filler04Column() As DataColumn
			Get
				Return Me.dcFiller04
			End Get
		End Property

		Public ReadOnly Property Filler05Column() As DataColumn
			Get
				Return Me.dcFiller05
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

		Public ReadOnly Property Filler09Column() As DataColumn
			Get
				Return Me.dcFiller09
			End Get
		End Property

		Public ReadOnly Property Filler10Column() As DataColumn
			Get
				Return Me.dcFiller10
			End Get
		End Property

		Public ReadOnly Property ImpInd_EsPrecColumn() As DataColumn
			Get
				Return Me.dcImpInd_EsPrec
			End Get
		End Property

		Public ReadOnly Property VarAumCod72Column() As DataColumn
			Get
				Return Me.dcVarAumCod72
			End Get
		End Property

		Public ReadOnly Property VarAumVal72Column() As DataColumn
			Get
				Return Me.dcVarAumVal72
			End Get
		End Property

		Public ReadOnly Property VarDimCod74Column() As DataColumn
			Get
				Return Me.dcVarDimCod74
			End Get
		End Property

		Public ReadOnly Property VarDimVal74Column() As DataColumn
			Get
				Return Me.dcVarDimVal74
			End Get
		End Property

		Public ReadOnly Property VarDimCod95Column() As DataColumn
			Get
				Return Me.dcVarDimCod95
			End Get
		End Property

		Public ReadOnly Property VarDimVal95Column() As DataColumn
			Get
				Return Me.dcVarDimVal95
			End Get
		End Property

		Public ReadOnly Property VarDimCod96Column() As DataColumn
			Get
				Return Me.dcVarDimCod96
			End Get
		End Property

		Public ReadOnly Property VarDimVal96Column() As DataColumn
			Get
				Return Me.dcVarDimVal96
			End Get
		End Property

		Public ReadOnly Property IntRipDalColumn() As DataColumn
			Get
				Return Me.dcIntRipDal
			End Get
		End Property

		Public ReadOnly Property F122_ROLCONTanteColumn() As DataColumn
			Get
				Return Me.dcF122_ROLCONTante
			End Get
		End Property

		Public ReadOnly Property F122_ROLCONTdalColumn() As DataColumn
			Get
				Return Me.dcF122_ROLCONTdal
			End Get
		End Property

		Public ReadOnly Property F121_Tras_AnteColumn() As DataColumn
			Get
				Return Me.dcF121_Tras_Ante
			End Get
		End Property

		Public ReadOnly Property F121_Tras_DalColumn() As DataColumn
			Get
				Return Me.dcF121_Tras_Dal
			End Get
		End Property

		Public ReadOnly Property ReddAttTrasfTerrColumn() As DataColumn
			Get
				Return Me.dcReddAttTrasfTerr
			End Get
		End Property

		Public ReadOnly Property VarDimCod97Column() As DataColumn
			Get
				Return Me.dcVarDimCod97
			End Get
		End Property

		Public ReadOnly Property VarDimVal97Column() As DataColumn
			Get
				Return Me.dcVarDimVal97
			End Get
		End Property

		Public ReadOnly Property EccROLTrasfColumn() As DataColumn
			Get
				Return Me.dcEccROLTrasf
			End Get
		End Property

		Public ReadOnly Property ROL_c4Column() As DataColumn
			Get
				Return Me.dcROL_c4
			End Get
		End Property

		Public ReadOnly Property ROL_RV69_c4Column() As DataColumn
			Get
				Return Me.dcROL_RV69_c4
			End Get
		End Property

		Public ReadOnly Property ROL_c5Column() As DataColumn
			Get
				Return Me.dcROL_c5
			End Get
		End Property

		Public ReadOnly Property ROL_RV69_c5Column() As DataColumn
			Get
				Return Me.dcROL_RV69_c5
			End Get
		End Property

		Public ReadOnly Property ROL_c6Column() As DataColumn
			Get
				Return Me.dcROL_c6
			End Get
		End Property

		Public ReadOnly Property ROL_RV69_c6Column() As DataColumn
			Get
				Return Me.dcROL_RV69_c6
			End Get
		End Property

		Public ReadOnly Property ROL_c7Column() As DataColumn
			Get
				Return Me.dcROL_c7
			End Get
		End Property

		Public ReadOnly Property ROL_RV69_c7Column() As DataColumn
			Get
				Return Me.dcROL_RV69_c7
			End Get
		End Property

		Public ReadOnly Property ROL_c3Column() As DataColumn
			Get
				Return Me.dcROL_c3
			End Get
		End Property

		Public ReadOnly Property ROL_RV69_c3Column() As DataColumn
			Get
				Return Me.dcROL_RV69_c3
			End Get
		End Property

		Public ReadOnly Property AdesCNM4PerColumn() As DataColumn
			Get
				Return Me.dcAdesCNM4Per
			End Get
		End Property

		Public ReadOnly Property AdesCNM3PerColumn() As DataColumn
			Get
				Return Me.dcAdesCNM3Per
			End Get
		End Property

		Public ReadOnly Property AdesCNM2PerColumn() As DataColumn
			Get
				Return Me.dcAdesCNM2Per
			End Get
		End Property

		Public ReadOnly Property AdesCNM1PerColumn() As DataColumn
			Get
				Return Me.dcAdesCNM1Per
			End Get
		End Property

		''' <summary>
		''' The Sys_ columns are exposed through the same accessor pattern as the figures of the
		''' section. Nothing in these getters marks them as read-only or treats them differently
		''' from the other columns.
		''' </summary>
		Public ReadOnly Property Sys_NumArcColumn() As DataColumn
			Get
				Return Me.dcSys_NumArc
			End Get
		End Property

		Public ReadOnly Property Sys_IdentityColumn() As DataColumn
			Get
				' Whether this column is part of the table's key can be checked by looking for the
				' returned reference in the PrimaryKey array.
				Return Me.dcSys_Identity
			End Get
		End Property

		Public ReadOnly Property Sys_NumDicColumn() As DataColumn
			Get
				Return Me.dcSys_NumDic
			End Get
		End Property

		Public ReadOnly Property S100_c4Column() As DataColumn
			Get
				Return Me.dcS100_c4
			End Get
		End Property

		Public ReadOnly Property RedPartCPBColumn() As DataColumn
			Get
				Return Me.dcRedPartCPB
			End Get
		End Property

		Public ReadOnly Property ReddCPBColumn() As DataColumn
			Get
				Return Me.dcReddCPB
			End Get
		End Property

		Public ReadOnly Property ReddCPB_AColumn() As DataColumn
			Get
				Return Me.dcReddCPB_A
			End Get
		End Property

		Public ReadOnly Property PerdPartCPBColumn() As DataColumn
			Get
				Return Me.dcPerdPartCPB
			End Get
		End Property

		Public ReadOnly Property UtiPrivUnico_flagColumn() As DataColumn
			Get
				Return Me.dcUtiPrivUnico_flag
			End Get
		End Property

		Public ReadOnly Property VarDimCod98Column() As DataColumn
			Get
				Return Me.dcVarDimCod98
			End Get
		End Property

		Public ReadOnly Property VarDimVal98Column() As DataColumn
			Get
				Return Me.dcVarDimVal98
			End Get
		End Property

		Public ReadOnly Property FlagIrapCod98Column() As DataColumn
			Get
				Return Me.dcFlagIrapCod98
			End Get
		End Property

		Public ReadOnly Property VarDimCod66Column() As DataColumn
			Get
				Return Me.dcVarDimCod66
			End Get
		End Property

		Public ReadOnly Property VarDimVal66Column() As DataColumn
			Get
				Return Me.dcVarDimVal66
			End Get
		End Property

		Public ReadOnly Property VarDimCod67Column() As DataColumn
			Get
				Return Me.dcVarDimCod67
			End Get
		End Property

		Public ReadOnly Property VarDimVal67Column() As DataColumn
			Get
				Return Me.dcVarDimVal67
			End Get
		End Property

		Public ReadOnly Property VarDimCod82Column() As DataColumn
			Get
				Return Me.dcVarDimCod82
			End Get
		End Property

		Public ReadOnly Property VarDimVal82Column() As DataColumn
			Get
				Return Me.dcVarDimVal82
			End Get
		End Property

		Public ReadOnly Property VarDimCod83Column() As DataColumn
			Get
				Return Me.dcVarDimCod83
			End Get
		End Property

		Public ReadOnly Property VarDimVal83Column() As DataColumn
			Get
				Return Me.dcVarDimVal83
			End Get
		End Property

		Public ReadOnly Property CP1_RedditoConcColumn() As DataColumn
			Get
				' Reading several fields of one row through their accessors gives a consistent set
				' of values only if no other code writes to that row between the reads.
				Return Me.dcCP1_RedditoConc
			End Get
		End Property

		Public ReadOnly Property CP1_RedditoAnteCPBColumn() As DataColumn
			Get
				Return Me.dcCP1_RedditoAnteCPB
			End Get
		End Property

		Public ReadOnly Property CP1_ImponibileColumn() As DataColumn
			Get
				Return Me.dcCP1_Imponibile
			End Get
		End Property

		Public ReadOnly Property CP1_IndiceISAColumn() As DataColumn
			Get
				Return Me.dcCP1_IndiceISA
			End Get
		End Property

		''' <summary>
		''' CP1_Aliquota_Flag and CP1_Aliquota are distinct columns, like the other flag and value
		''' pairs in this table. Setting the flag does not fill or clear the value through these
		''' accessors.
		''' </summary>
		Public ReadOnly Property CP1_Aliquota_FlagColumn() As DataColumn
			Get
				Return Me.dcCP1_Aliquota_Flag
			End Get
		End Property

		Public ReadOnly Property CP1_AliquotaColumn() As DataColumn
			Get
				' When the flag and the value are written inside one BeginEdit block, a
				' RowChanging handler can read both Proposed values and reject the pair before
				' EndEdit stores them.
				Return Me.dcCP1_Aliquota
			End Get
		End Property

		Public ReadOnly Property CP1_ImpostaColumn() As DataColumn
			Get
				Return Me.dcCP1_Imposta
			End Get
		End Property

		Public ReadOnly Property CP3_NumModColumn() As DataColumn
			Get
				Return Me.dcCP3_NumMod
			End Get
		End Property

		Public ReadOnly Property CP3_TotImpColumn() As DataColumn
			Get
				Return Me.dcCP3_TotImp
			End Get
		End Property

		''' <summary>
		''' Each CalcCP6_ column sits beside a CP6_ column with a matching stem, and the two are
		''' separate columns. Writing one of them never changes the other, so code that keeps them
		''' consistent has to write both.
		''' </summary>
		Public ReadOnly Property CalcCP6_PlusvalenzeColumn() As DataColumn
			Get
				' To find out whether a CalcCP6_ field and its CP6_ partner differ, read both and
				' compare them after a null check, since DBNull.Value equals only itself.
				Return Me.dcCalcCP6_Plusvalenze
			End Get
		End Property

		Public ReadOnly Property CP6_PlusvalenzeColumn() As DataColumn
			Get
				Return Me.dcCP6_Plusvalenze
			End Get
		End Property

		Public ReadOnly Property CalcCP6_SopravvAttivColumn() As DataColumn
			Get
				Return Me.dcCalcCP6_SopravvAttiv
			End Get
		End Property

		Public ReadOnly Property CP6_SopravvAttiveColumn() As DataColumn
			Get
				Return Me.dcCP6_SopravvAttive
			End Get
		End Property

		Public ReadOnly Property CalcCP6_ReddPartColumn() As DataColumn
			Get
				Return Me.dcCalcCP6_ReddPart
			End Get
		End Property

		Public ReadOnly Property CP6_ReddPartColumn() As DataColumn
			Get
				Return Me.dcCP6_ReddPart
			End Get
		End Property

		Public ReadOnly Property CalcCP6_UtiliDistrColumn() As DataColumn
			Get
				Return Me.dcCalcCP6_UtiliDistr
			End Get
		End Property

		Public ReadOnly Property CP6_UtiliDistrColumn() As DataColumn
			Get
				Return Me.dcCP6_UtiliDistr
			End Get
		End Property

		Public ReadOnly Property CalcCP6_MinusvalenzeColumn() As DataColumn
			Get
				Return Me.dcCalcCP6_Minusvalenze
			End Get
		End Property

		Public ReadOnly Property CP6_MinusvalenzeColumn() As DataColumn
			Get
				Return Me.dcCP6_Minusvalenze
			End Get
		End Property

		Public ReadOnly Property CalcCP6_SopravvPassiColumn() As DataColumn
			Get
				Return Me.dcCalcCP6_SopravvPassi
			End Get
		End Property

		Public ReadOnly Property CP6_SopravvPassiveColumn() As DataColumn
			Get
				Return Me.dcCP6_SopravvPassive
			End Get
		End Property

		Public ReadOnly Property CalcCP6_PerdCredColumn() As DataColumn
			Get
				Return Me.dcCalcCP6_PerdCred
			End Get
		End Property

		Public ReadOnly Property CP6_PerdCredColumn() As DataColumn
			Get
				Return Me.dcCP6_PerdCred
			End Get
		End Property

		Public ReadOnly Property CalcCP6_PerdPartColumn() As DataColumn
			Get
				Return Me.dcCalcCP6_PerdPart
			End Get
		End Property

		Public ReadOnly Property CP6_PerdPartColumn() As DataColumn
			Get
				Return Me.dcCP6_PerdPart
			End Get
		End Property

		Public ReadOnly Property CP7_ReddConcColumn() As DataColumn
			Get
				Return Me.dcCP7_ReddConc
			End Get
		End Property

		Public ReadOnly Property CP7_VariazioniColumn() As DataColumn
			Get
				Return Me.dcCP7_Variazioni
			End Get
		End Property

		''' <summary>
		''' CalcCP7_ReddMin and CP7_ReddMin follow the same pairing as the CalcCP6_ columns. Both
		''' members of the pair have to be handled explicitly.
		''' </summary>
		Public ReadOnly Property CalcCP7_ReddMinColumn() As DataColumn
			Get
				' A Select expression that names both columns of this pair, each taken from its
				' accessor's ColumnName and bracketed, compares the two fields row by row without
				' a loop in code.
				Return Me.dcCalcCP7_ReddMin
			End Get
		End Property

		Public ReadOnly Property CP7_ReddMinColumn() As DataColumn
			Get
				Return Me.dcCP7_ReddMin
			End Get
		End Property

		Public ReadOnly Property CP7_SogliaCPBColumn() As DataColumn
			Get
				Return Me.dcCP7_SogliaCPB
			End Get
		End Property

		Public ReadOnly Property CP7_ReddConcRettColumn() As DataColumn
			Get
				Return Me.dcCP7_ReddConcRett
			End Get
		End Property

		Public ReadOnly Property CP7_PerdNoCompColumn() As DataColumn
			Get
				Return Me.dcCP7_PerdNoComp
			End Get
		End Property

		Public ReadOnly Property CP11_CessazioneColumn() As DataColumn
			Get
				Return Me.dcCP11_Cessazione
			End Get
		End Property

		Public ReadOnly Property CP11_DecadenzaColumn() As DataColumn
			Get
				Return Me.dcCP11_Decadenza
			End Get
		End Property

		Public ReadOnly Property CP11_FinePrimoPerImpColumn() As DataColumn
			Get
				Return Me.dcCP11_FinePrimoPerImp
			End Get
		End Property

		Public ReadOnly Property S100_c3Column() As DataColumn
			Get
				' Calling this getter never throws and never changes the table. Any failure comes
				' later, from the row access that uses the returned column.
				Return Me.dcS100_c3
			End Get
		End Property

    End Class

End Class
