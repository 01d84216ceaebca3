Option Strict Off
Option Explicit On

Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_014DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every accessor in this class returns the column object held in its backing field. It
        ''' returns the same instance on every call, so callers may cache it or compare it by
        ''' reference. The property is ReadOnly, so the column cannot be replaced through it. Its
        ''' settings, such as ColumnName, DefaultValue or AllowDBNull, can still be changed by a
        ''' caller, and such a change affects every row of the table.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' The field is returned as it stands and nothing here creates the column. Until
                ' the field is assigned, the accessor yields Nothing.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVar is a different column from DatVer, further down. The names differ by one letter,
        ''' so check which one is meant before reading or writing it.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                ' A column object indexes only rows of the table that owns it. Passing it to a
                ' DataRow of another table throws ArgumentException.
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' OldOraVar and OraVar are two separate columns. Nothing in these accessors copies one
        ''' into the other.
        ''' </summary>
        Public ReadOnly Property OldOraVarColumn() As System.Data.DataColumn
            Get
                ' To read what this cell held before the latest edit, use row(OldOraVarColumn,
                ' DataRowVersion.Original). That version exists once the row has been accepted.
                ' For a row still in Added state there is no Original version, and that read
                ' throws VersionNotFoundException.
                Return Me.dcOldOraVar
            End Get
        End Property

        ''' <summary>
        ''' Like every accessor in the class, this one takes no arguments and has no side effects.
        ''' Reading it inside a loop over many rows costs only a field read, so it need not be
        ''' copied into a local first.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                ' Cells under this column come back as Object from row(FlagEditColumn). This file
                ' sets Option Strict Off, so assigning that Object to a typed variable converts at
                ' run time. An empty cell holding DBNull.Value then throws InvalidCastException,
                ' so test row.IsNull(FlagEditColumn) before converting.
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Reading rows through the column object keeps working if ColumnName is later changed.
        ''' Indexing rows by the old name string would then fail.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                ' If this column takes part in a DataRelation or a UniqueConstraint, the table
                ' refuses to drop it from Columns and throws ArgumentException. The relation or
                ' constraint has to be removed first.
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' The property name and the column's ColumnName are independent, and nothing shown sets
        ''' ColumnName. String-based code such as Select filters, DataView Sort strings or Compute
        ''' expressions must use the name the column was created with, which is not guaranteed to be
        ''' DataRif.
        ''' </summary>
        Public ReadOnly Property DataRifColumn() As System.Data.DataColumn
            Get
                ' Reading row(DataRifColumn) on a row that has been deleted but not yet accepted
                ' throws DeletedRowInaccessibleException. Passing DataRowVersion.Original as the
                ' second index reads the value that row held before deletion.
                Return Me.dcDataRif
            End Get
        End Property

        ''' <summary>
        ''' Each accessor here returns the field named like the property, with the Column suffix
        ''' dropped and a dc prefix added. A Return that names the wrong field still compiles as
        ''' long as that field exists, so the pairing of a new accessor with its field has to be
        ''' checked by eye.
        ''' </summary>
        Public ReadOnly Property NumVerColumn() As System.Data.DataColumn
            Get
                ' The column's place in the table is its Ordinal, fixed by the order of
                ' Columns.Add, not by the order in which these accessors appear in the class.
                ' Positional code such as row(0) therefore does not follow this listing.
                Return Me.dcNumVer
            End Get
        End Property

        ''' <summary>
        ''' Reading this property touches no row. It behaves the same on an empty table as on a full
        ''' one, and it can be used before any row is added.
        ''' </summary>
        Public ReadOnly Property InsManColumn() As System.Data.DataColumn
            Get
                ' Setting a value under this column raises the table's ColumnChanging and
                ' ColumnChanged events. The event arguments carry the column object, so a handler
                ' can test e.Column Is InsManColumn to react to this column alone.
                Return Me.dcInsMan
            End Get
        End Property

        ''' <summary>
        ''' Once any row holds data, the column's DataType can no longer be changed, and setting it
        ''' then throws ArgumentException. A change of type therefore belongs where the column is
        ''' built, before rows arrive.
        ''' </summary>
        Public ReadOnly Property StampatoColumn() As System.Data.DataColumn
            Get
                ' The ReadOnly keyword on this property only stops the property itself from being
                ' assigned. Whether cell values can be written depends on the column's own
                ' ReadOnly setting. When that setting is True, assigning through
                ' row(StampatoColumn) throws ReadOnlyException.
                Return Me.dcStampato
            End Get
        End Property

        ''' <summary>
        ''' Writing to this column on an Unchanged row moves the row to Modified.
        ''' DataRow.RejectChanges then restores the value from before the edit, together with every
        ''' other column of that row.
        ''' </summary>
        Public ReadOnly Property ModVerColumn() As System.Data.DataColumn
            Get
                ' DataTable.GetChanges returns each row whose state changed, whichever column was
                ' written. A change made only under this column is enough to include the row.
                Return Me.dcModVer
            End Get
        End Property

        ''' <summary>
        ''' CodAbi and CodCab are separate columns from AbiRif and CabRif, further down. Nothing
        ''' here keeps the two pairs in step.
        ''' </summary>
        Public ReadOnly Property CodAbiColumn() As System.Data.DataColumn
            Get
                ' If the column's MaxLength is set, assigning a longer string through
                ' row(CodAbiColumn) throws ArgumentException. The default MaxLength of -1 sets no
                ' limit.
                Return Me.dcCodAbi
            End Get
        End Property

        Public ReadOnly Property CodCabColumn() As System.Data.DataColumn
            Get
                ' An empty string and DBNull.Value are different cell contents.
                ' row.IsNull(CodCabColumn) is True only for the second, so code that treats both
                ' as blank has to check for each.
                Return Me.dcCodCab
            End Get
        End Property

        ''' <summary>
        ''' If AllowDBNull is False for this column, assigning DBNull.Value through it throws
        ''' NoNullAllowedException. Rows.Add also rejects a new row left empty here unless the
        ''' column's DefaultValue supplies a value.
        ''' </summary>
        Public ReadOnly Property AnnImpNoSolColumn() As System.Data.DataColumn
            Get
                ' DefaultValue fills this cell only when NewRow creates a row. Rows already in the
                ' table keep their values when DefaultValue is changed later.
                Return Me.dcAnnImpNoSol
            End Get
        End Property

        ''' <summary>
        ''' This section has six numbered slots, ERA1 to ERA6. Each slot exposes the same five
        ''' columns: Trib, Rat, Per, Deb and Cre. A new slot needs a field and an accessor for all
        ''' five, named with the next number, so the set stays uniform across slots.
        ''' </summary>
        Public ReadOnly Property TribERA1Column() As System.Data.DataColumn
            Get
                ' No member here takes a slot number, so code that works on all six slots has to
                ' name each accessor in turn, from TribERA1Column to TribERA6Column. A loop from 1
                ' to 6 needs its own lookup from the number to the column object.
                Return Me.dcTribERA1
            End Get
        End Property

        Public ReadOnly Property RatERA1Column() As System.Data.DataColumn
            Get
                ' Rat is written through its own column object, and nothing links it to Trib or
                ' Per of the same slot. Filling one slot means setting each of its cells
                ' separately on the same row.
                Return Me.dcRatERA1
            End Get
        End Property

        Public ReadOnly Property PerERA1Column() As System.Data.DataColumn
            Get
                ' Clearing a slot means assigning DBNull.Value to each of its five columns.
                ' Assigning Nothing to a DataRow cell also stores DBNull.Value.
                Return Me.dcPerERA1
            End Get
        End Property

        Public ReadOnly Property DebERA1Column() As System.Data.DataColumn
            Get
                ' DataTable.Compute aggregates one column down all rows, not across the columns of
                ' one row. With three rows holding 10, 20 and 30 under this column, Compute with
                ' Sum over its ColumnName gives 60, and rows holding DBNull are left out of the
                ' sum.
                Return Me.dcDebERA1
            End Get
        End Property

        Public ReadOnly Property CreERA1Column() As System.Data.DataColumn
            Get
                ' To add up the slot columns of a single row, read each of CreERA1 to CreERA6 from
                ' that row and add them. With 100 in slot one, 50 in slot three and empty cells
                ' elsewhere, the row sum is 150 only if the empty cells are counted as zero,
                ' because converting DBNull to a number throws.
                Return Me.dcCreERA1
            End Get
        End Property

        Public ReadOnly Property TribERA2Column() As System.Data.DataColumn
            Get
                ' Slot two mirrors slot one column for column. Copying one slot into the other
                ' pairs TribERA2Column with TribERA1Column, RatERA2Column with RatERA1Column, and
                ' so on through all five.
                Return Me.dcTribERA2
            End Get
        End Property

        Public ReadOnly Property RatERA2Column() As System.Data.DataColumn
            Get
                Return Me.dcRatERA2
            End Get
        End Property

        Public ReadOnly Property PerERA2Column() As System.Data.DataColumn
            Get
                Return Me.dcPerERA2
            End Get
        End Property

        Public ReadOnly Property DebERA2Column() As System.Data.DataColumn
            Get
                ' A value can be written here while the same row's Deb and Cre cells of other
                ' slots stay empty. Nothing in the accessors requires slots to be filled in order.
                Return Me.dcDebERA2
            End Get
        End Property

        Public ReadOnly Property CreERA2Column() As System.Data.DataColumn
            Get
                Return Me.dcCreERA2
            End Get
        End Property

        Public ReadOnly Property TribERA3Column() As System.Data.DataColumn
            Get
                ' When several cells of one row change together, such as all five columns of a
                ' slot, calling row.BeginEdit first and row.EndEdit afterwards defers validation,
                ' such as constraint checks, until the last value is in place.
                Return Me.dcTribERA3
            End Get
        End Property

        Public ReadOnly Property RatERA3Column() As System.Data.DataColumn
            Get
                Return Me.dcRatERA3
            End Get
        End Property

        Public ReadOnly Property PerERA3Column() As System.Data.DataColumn
            Get
                ' Calling row.CancelEdit after BeginEdit discards every value written since then.
                ' A half-filled slot can be abandoned that way without leaving stray cells behind.
                Return Me.dcPerERA3
            End Get
        End Property

        Public ReadOnly Property DebERA3Column() As System.Data.DataColumn
            Get
                Return Me.dcDebERA3
            End Get
        End Property

        Public ReadOnly Property CreERA3Column() As System.Data.DataColumn
            Get
                Return Me.dcCreERA3
            End Get
        End Property

        Public ReadOnly Property TribERA4Column() As System.Data.DataColumn
            Get
                ' Slot four is reached only through the accessors that carry the number 4. Writing
                ' under TribERA4Column leaves TribERA3Column and TribERA5Column as they were.
                Return Me.dcTribERA4
            End Get
        End Property

        Public ReadOnly Property RatERA4Column() As System.Data.DataColumn
            Get
                Return Me.dcRatERA4
            End Get
        End Property

        Public ReadOnly Property PerERA4Column() As System.Data.DataColumn
            Get
                Return Me.dcPerERA4
            End Get
        End Property

        Public ReadOnly Property DebERA4Column() As System.Data.DataColumn
            Get
                Return Me.dcDebERA4
            End Get
        End Property

        Public ReadOnly Property CreERA4Column() As System.Data.DataColumn
            Get
                Return Me.dcCreERA4
            End Get
        End Property

        Public ReadOnly Property TribERA5Column() As System.Data.DataColumn
            Get
                ' For slot five, as for the others, a Sort string on a DataView names this column
                ' by its ColumnName, optionally followed by DESC. The column object itself cannot
                ' be passed to Sort.
                Return Me.dcTribERA5
            End Get
        End Property

        Public ReadOnly Property RatERA5Column() As System.Data.DataColumn
            Get
                Return Me.dcRatERA5
            End Get
        End Property

        Public ReadOnly Property PerERA5Column() As System.Data.DataColumn
            Get
                Return Me.dcPerERA5
            End Get
        End Property

        Public ReadOnly Property DebERA5Column() As System.Data.DataColumn
            Get
                ' Table.Select compares cells by ColumnName. A filter for empty cells under this
                ' column must use IS NULL, because an equality test against an empty string does
                ' not match DBNull.
                Return Me.dcDebERA5
            End Get
        End Property

        Public ReadOnly Property CreERA5Column() As System.Data.DataColumn
            Get
                Return Me.dcCreERA5
            End Get
        End Property

        Public ReadOnly Property TribERA6Column() As System.Data.DataColumn
            Get
                ' ERA6 is the highest numbered slot of this section, so TribERA6Column is the last
                ' Trib accessor for ERA.
                Return Me.dcTribERA6
            End Get
        End Property

        Public ReadOnly Property RatERA6Column() As System.Data.DataColumn
            Get
                Return Me.dcRatERA6
            End Get
        End Property

        Public ReadOnly Property PerERA6Column() As System.Data.DataColumn
            Get
                Return Me.dcPerERA6
            End Get
        End Property

        Public ReadOnly Property DebERA6Column() As System.Data.DataColumn
            Get
                Return Me.dcDebERA6
            End Get
        End Property

        Public ReadOnly Property CreERA6Column() As System.Data.DataColumn
            Get
                ' Changing a slot amount such as CreERA6 raises ColumnChanged for that slot's
                ' column only. No event names the section totals that follow.
                Return Me.dcCreERA6
            End Get
        End Property

        ''' <summary>
        ''' TotaleA, TotaleB, SegnoAB and SaldoAB close the ERA section. They are plain stored
        ''' columns and no accessor computes them. Whatever fills them must keep them consistent
        ''' with the slot amounts, because reading them here recalculates nothing.
        ''' </summary>
        Public ReadOnly Property TotaleAColumn() As System.Data.DataColumn
            Get
                ' Reading TotaleA returns only what was last stored in the cell of that row. It
                ' does not look at the ERA slot columns.
                Return Me.dcTotaleA
            End Get
        End Property

        Public ReadOnly Property TotaleBColumn() As System.Data.DataColumn
            Get
                ' Setting a UniqueConstraint is possible on any column, but two rows with equal
                ' totals are normal data. Adding Unique to a column like this one would make the
                ' second such row throw ConstraintException when EnforceConstraints is on.
                Return Me.dcTotaleB
            End Get
        End Property

        Public ReadOnly Property SegnoABColumn() As System.Data.DataColumn
            Get
                ' SegnoAB and SaldoAB are separate cells. Code that shows a balance with its sign
                ' has to read both from the same row.
                Return Me.dcSegnoAB
            End Get
        End Property

        Public ReadOnly Property SaldoABColumn() As System.Data.DataColumn
            Get
                ' Because the balance and sign are stored separately, writing one leaves the other
                ' unchanged. A routine that updates both should do so inside one BeginEdit and
                ' EndEdit pair on the row.
                Return Me.dcSaldoAB
            End Get
        End Property

        Public ReadOnly Property CodUffColumn() As System.Data.DataColumn
            Get
                ' The Caption of a column defaults to its ColumnName and is what bound grid
                ' headers show. Changing Caption leaves ColumnName and every name-based lookup
                ' unaffected.
                Return Me.dcCodUff
            End Get
        End Property

        Public ReadOnly Property CodAttoColumn() As System.Data.DataColumn
            Get
                ' A cell written under this column is stored as an Object of the column's
                ' DataType. Under Option Strict Off, assigning a value of another type converts at
                ' run time or fails with an exception from the DataRow setter.
                Return Me.dcCodAtto
            End Get
        End Property

        ''' <summary>
        ''' This section has four slots, numbered 1 to 4. Each slot has seven columns. Unlike the
        ''' ERA slots, each one stores a PerIni and PerFin pair instead of a single Per column.
        ''' </summary>
        Public ReadOnly Property Sede1Column() As System.Data.DataColumn
            Get
                ' Sede1Column and Sede2Column are different column objects, so a value written
                ' under one never appears under the other. Each of the four slots is reached only
                ' through its numbered accessors.
                Return Me.dcSede1
            End Get
        End Property

        Public ReadOnly Property Causale1Column() As System.Data.DataColumn
            Get
                Return Me.dcCausale1
            End Get
        End Property

        Public ReadOnly Property Matri1Column() As System.Data.DataColumn
            Get
                ' Matri1 is read and written on its own; nothing here relates it to Sede1 or
                ' Causale1 of the same slot.
                Return Me.dcMatri1
            End Get
        End Property

        Public ReadOnly Property PerIni1Column() As System.Data.DataColumn
            Get
                ' PerIni1 and PerFin1 are two independent cells. Nothing in these accessors checks
                ' that one comes before the other, so an ordering rule between them rests on the
                ' code that writes them.
                Return Me.dcPerIni1
            End Get
        End Property

        Public ReadOnly Property PerFin1Column() As System.Data.DataColumn
            Get
                Return Me.dcPerFin1
            End Get
        End Property

        Public ReadOnly Property Deb1Column() As System.Data.DataColumn
            Get
                ' Deb1 and Cre1 are both stored cells of the same row. Reading one gives no
                ' information about the other, and either may be DBNull while the other holds a
                ' value.
                Return Me.dcDeb1
            End Get
        End Property

        Public ReadOnly Property Cre1Column() As System.Data.DataColumn
            Get
                Return Me.dcCre1
            End Get
        End Property

        Public ReadOnly Property Sede2Column() As System.Data.DataColumn
            Get
                ' Slot two of this section repeats slot one's seven columns. Copying slot two into
                ' slot one means pairing all seven accessors by position, from Sede2 to Sede1
                ' through Cre2 to Cre1.
                Return Me.dcSede2
            End Get
        End Property

        Public ReadOnly Property Causale2Column() As System.Data.DataColumn
            Get
                Return Me.dcCausale2
            End Get
        End Property

        Public ReadOnly Property Matri2Column() As System.Data.DataColumn
            Get
                Return Me.dcMatri2
            End Get
        End Property

        Public ReadOnly Property PerIni2Column() As System.Data.DataColumn
            Get
                ' As in slot one, PerIni2 and PerFin2 are not checked against each other. A value
                ' can be set in one while the other stays empty.
                Return Me.dcPerIni2
            End Get
        End Property

        Public ReadOnly Property PerFin2Column() As System.Data.DataColumn
            Get
                Return Me.dcPerFin2
            End Get
        End Property

        Public ReadOnly Property Deb2Column() As System.Data.DataColumn
            Get
                Return Me.dcDeb2
            End Get
        End Property

        Public ReadOnly Property Cre2Column() As System.Data.DataColumn
            Get
                Return Me.dcCre2
            End Get
        End Property

        Public ReadOnly Property Sede3Column() As System.Data.DataColumn
            Get
                ' To move a whole slot down, for example from slot three to slot two, each of the
                ' seven columns must be copied and then the slot-three cells cleared. No member
                ' here does it as one step.
                Return Me.dcSede3
            End Get
        End Property

        Public ReadOnly Property Causale3Column() As System.Data.DataColumn
            Get
                Return Me.dcCausale3
            End Get
        End Property

        Public ReadOnly Property Matri3Column() As System.Data.DataColumn
            Get
                Return Me.dcMatri3
            End Get
        End Property

        Public ReadOnly Property PerIni3Column() As System.Data.DataColumn
            Get
                Return Me.dcPerIni3
            End Get
        End Property

        Public ReadOnly Property PerFin3Column() As System.Data.DataColumn
            Get
                ' A change to PerFin3 marks the row Modified just like a change to any other
                ' column; the row state does not record which column changed.
                Return Me.dcPerFin3
            End Get
        End Property

        Public ReadOnly Property Deb3Column() As System.Data.DataColumn
            Get
                Return Me.dcDeb3
            End Get
        End Property

        Public ReadOnly Property Cre3Column() As System.Data.DataColumn
            Get
                Return Me.dcCre3
            End Get
        End Property

        Public ReadOnly Property Sede4Column() As System.Data.DataColumn
            Get
                ' Slot four is the last of this section. Sede4Column is the highest numbered Sede
                ' accessor here.
                Return Me.dcSede4
            End Get
        End Property

        Public ReadOnly Property Causale4Column() As System.Data.DataColumn
            Get
                Return Me.dcCausale4
            End Get
        End Property

        Public ReadOnly Property Matri4Column() As System.Data.DataColumn
            Get
                Return Me.dcMatri4
            End Get
        End Property

        Public ReadOnly Property PerIni4Column() As System.Data.DataColumn
            Get
                Return Me.dcPerIni4
            End Get
        End Property

        Public ReadOnly Property PerFin4Column() As System.Data.DataColumn
            Get
                Return Me.dcPerFin4
            End Get
        End Property

        Public ReadOnly Property Deb4Column() As System.Data.DataColumn
            Get
                Return Me.dcDeb4
            End Get
        End Property

        Public ReadOnly Property Cre4Column() As System.Data.DataColumn
            Get
                ' Cre4 is the final slot column before the C/D totals. A routine walking the slots
                ' can stop after slot four.
                Return Me.dcCre4
            End Get
        End Property

        ''' <summary>
        ''' TotaleC, TotaleD, SegnoCD and SaldoCD close the four numbered slots above. Like the
        ''' other section totals, they are stored values, not derived ones.
        ''' </summary>
        Public ReadOnly Property TotaleCColumn() As System.Data.DataColumn
            Get
                ' TotaleC is read from its own cell of the row, and reading it does not look at
                ' the Deb or Cre columns of slots 1 to 4.
                Return Me.dcTotaleC
            End Get
        End Property

        Public ReadOnly Property TotaleDColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotaleD
            End Get
        End Property

        Public ReadOnly Property SegnoCDColumn() As System.Data.DataColumn
            Get
                ' Select filters and Compute expressions refer to SegnoCD by its ColumnName. A
                ' rename of the column breaks such strings but leaves code that uses this property
                ' working.
                Return Me.dcSegnoCD
            End Get
        End Property

        Public ReadOnly Property SaldoCDColumn() As System.Data.DataColumn
            Get
                ' SaldoCD is independent of SaldoAB and the other section balances. Setting it
                ' writes only this cell.
                Return Me.dcSaldoCD
            End Get
        End Property

        ''' <summary>
        ''' SZ1 to SZ4 share one layout: Reg, Trib, Rat, Per, Deb and Cre. The layout changes from
        ''' SZ5 onward, so code that walks SZ1 to SZ8 by number cannot assume the same columns exist
        ''' on every slot.
        ''' </summary>
        Public ReadOnly Property RegSZ1Column() As System.Data.DataColumn
            Get
                ' A routine that takes the first column of each SZ slot gets RegSZn for slots one
                ' to four. Only those four slots have a Reg accessor.
                Return Me.dcRegSZ1
            End Get
        End Property

        Public ReadOnly Property TribSZ1Column() As System.Data.DataColumn
            Get
                ' TribSZ1 uses the same short name, Trib, as the ERA slots, but it is a different
                ' column object from TribERA1Column. Passing the wrong one to a row reads a
                ' different cell.
                Return Me.dcTribSZ1
            End Get
        End Property

        Public ReadOnly Property RatSZ1Column() As System.Data.DataColumn
            Get
                Return Me.dcRatSZ1
            End Get
        End Property

        Public ReadOnly Property PerSZ1Column() As System.Data.DataColumn
            Get
                ' PerSZ1 is a single cell per slot, like the ERA Per columns, and unlike the
                ' PerIni and PerFin pair of the numbered slots 1 to 4.
                Return Me.dcPerSZ1
            End Get
        End Property

        Public ReadOnly Property DebSZ1Column() As System.Data.DataColumn
            Get
                Return Me.dcDebSZ1
            End Get
        End Property

        Public ReadOnly Property CreSZ1Column() As System.Data.DataColumn
            Get
                ' Amount columns such as this are read as Object. Under Option Strict Off, adding
                ' two cells without converting them first uses late-bound addition at run time,
                ' and a DBNull operand throws an exception there.
                Return Me.dcCreSZ1
            End Get
        End Property

        Public ReadOnly Property RegSZ2Column() As System.Data.DataColumn
            Get
                ' Slot two of SZ is reached only through the accessors ending in SZ2. RegSZ2Column
                ' and RegSZ1Column never return the same column object unless their fields were
                ' given the same one.
                Return Me.dcRegSZ2
            End Get
        End Property

        Public ReadOnly Property TribSZ2Column() As System.Data.DataColumn
            Get
                Return Me.dcTribSZ2
            End Get
        End Property

        Public ReadOnly Property RatSZ2Column() As System.Data.DataColumn
            Get
                Return Me.dcRatSZ2
            End Get
        End Property

        Public ReadOnly Property PerSZ2Column() As System.Data.DataColumn
            Get
                Return Me.dcPerSZ2
            End Get
        End Property

        Public ReadOnly Property DebSZ2Column() As System.Data.DataColumn
            Get
                ' Compute can sum this column across all rows of the table, using its ColumnName.
                ' For two rows holding 40 and 60 it yields 100, whatever the other SZ columns
                ' hold.
                Return Me.dcDebSZ2
            End Get
        End Property

        Public ReadOnly Property CreSZ2Column() As System.Data.DataColumn
            Get
                Return Me.dcCreSZ2
            End Get
        End Property

        Public ReadOnly Property RegSZ3Column() As System.Data.DataColumn
            Get
                ' RegSZ3 has no counterpart among SZ5 to SZ8. Copying a slot from the first group
                ' into the second cannot carry this value across through these accessors.
                Return Me.dcRegSZ3
            End Get
        End Property

        Public ReadOnly Property TribSZ3Column() As System.Data.DataColumn
            Get
                Return Me.dcTribSZ3
            End Get
        End Property

        Public ReadOnly Property RatSZ3Column() As System.Data.DataColumn
            Get
                Return Me.dcRatSZ3
            End Get
        End Property

        Public ReadOnly Property PerSZ3Column() As System.Data.DataColumn
            Get
                Return Me.dcPerSZ3
            End Get
        End Property

        Public ReadOnly Property DebSZ3Column() As System.Data.DataColumn
            Get
                ' Writing DebSZ3 raises ColumnChanging before the value is stored. A handler that
                ' sets e.ProposedValue there can replace the value that ends up in the cell.
                Return Me.dcDebSZ3
            End Get
        End Property

        Public ReadOnly Property CreSZ3Column() As System.Data.DataColumn
            Get
                Return Me.dcCreSZ3
            End Get
        End Property

        Public ReadOnly Property RegSZ4Column() As System.Data.DataColumn
            Get
                ' RegSZ4 is the last Reg accessor in the class.
                Return Me.dcRegSZ4
            End Get
        End Property

        Public ReadOnly Property TribSZ4Column() As System.Data.DataColumn
            Get
                Return Me.dcTribSZ4
            End Get
        End Property

        Public ReadOnly Property RatSZ4Column() As System.Data.DataColumn
            Get
                Return Me.dcRatSZ4
            End Get
        End Property

        Public ReadOnly Property PerSZ4Column() As System.Data.DataColumn
            Get
                Return Me.dcPerSZ4
            End Get
        End Property

        Public ReadOnly Property DebSZ4Column() As System.Data.DataColumn
            Get
                Return Me.dcDebSZ4
            End Get
        End Property

        Public ReadOnly Property CreSZ4Column() As System.Data.DataColumn
            Get
                ' CreSZ4 is the last slot column before the E/F totals.
                Return Me.dcCreSZ4
            End Get
        End Property

        ''' <summary>
        ''' TotaleE, TotaleF, SegnoEF and SaldoEF follow SZ4, not SZ8. Slots SZ5 to SZ8 are closed
        ''' by the G/H group instead.
        ''' </summary>
        Public ReadOnly Property TotaleEColumn() As System.Data.DataColumn
            Get
                ' TotaleE is written and read like any other cell. Rows created with NewRow start
                ' with the column's DefaultValue here, which is DBNull unless set.
                Return Me.dcTotaleE
            End Get
        End Property

        Public ReadOnly Property TotaleFColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotaleF
            End Get
        End Property

        Public ReadOnly Property SegnoEFColumn() As System.Data.DataColumn
            Get
                ' SegnoEF belongs to the E/F group only. The sign columns of other sections are
                ' separate cells, each in its own group.
                Return Me.dcSegnoEF
            End Get
        End Property

        Public ReadOnly Property SaldoEFColumn() As System.Data.DataColumn
            Get
                ' When a table is written with WriteXml, this column is written under its
                ' ColumnName, as with every other column. Renaming the column changes the XML that
                ' is produced and read back.
                Return Me.dcSaldoEF
            End Get
        End Property

        ''' <summary>
        ''' SZ5 to SZ8 start with Ente instead of Reg. They add five columns not found on SZ1 to
        ''' SZ4: Ravv, ImmVar, Acc, Sal and NumImm. There is no RegSZ5 to RegSZ8, and there is no
        ''' EnteSZ1 to EnteSZ4.
        ''' </summary>
        Public ReadOnly Property EnteSZ5Column() As System.Data.DataColumn
            Get
                ' EnteSZ5 takes the place Reg has in the first four SZ slots. Code that copies
                ' between slot groups must map RegSZn to EnteSZn itself.
                Return Me.dcEnteSZ5
            End Get
        End Property

        Public ReadOnly Property TribSZ5Column() As System.Data.DataColumn
            Get
                Return Me.dcTribSZ5
            End Get
        End Property

        Public ReadOnly Property RatSZ5Column() As System.Data.DataColumn
            Get
                Return Me.dcRatSZ5
            End Get
        End Property

        Public ReadOnly Property PerSZ5Column() As System.Data.DataColumn
            Get
                ' PerSZ5 follows the same single-cell pattern as PerSZ1 to PerSZ4, so a period is
                ' read here from one column, not from a pair.
                Return Me.dcPerSZ5
            End Get
        End Property

        Public ReadOnly Property DebSZ5Column() As System.Data.DataColumn
            Get
                Return Me.dcDebSZ5
            End Get
        End Property

        Public ReadOnly Property CreSZ5Column() As System.Data.DataColumn
            Get
                ' CreSZ5 ends the part of slot five that matches SZ1 to SZ4 in name. The five
                ' extra columns of this slot follow.
                Return Me.dcCreSZ5
            End Get
        End Property

        ''' <summary>
        ''' RavvSZ5, ImmVarSZ5, AccSZ5, SalSZ5 and NumImmSZ5 belong to this slot only. Each of SZ6
        ''' to SZ8 has its own copy of the same five.
        ''' </summary>
        Public ReadOnly Property RavvSZ5Column() As System.Data.DataColumn
            Get
                ' RavvSZ5 is read and written like the amount columns. Its value has no effect on
                ' any other cell of the row unless code elsewhere ties them together.
                Return Me.dcRavvSZ5
            End Get
        End Property

        Public ReadOnly Property ImmVarSZ5Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSZ5
            End Get
        End Property

        Public ReadOnly Property AccSZ5Column() As System.Data.DataColumn
            Get
                ' AccSZ5 and SalSZ5 are independent cells. Setting one does not set or clear the
                ' other.
                Return Me.dcAccSZ5
            End Get
        End Property

        Public ReadOnly Property SalSZ5Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSZ5
            End Get
        End Property

        Public ReadOnly Property NumImmSZ5Column() As System.Data.DataColumn
            Get
                ' NumImmSZ5 closes slot five. Slot six starts with its own EnteSZ6 column, so
                ' nothing carries over from one slot to the next.
                Return Me.dcNumImmSZ5
            End Get
        End Property

        Public ReadOnly Property EnteSZ6Column() As System.Data.DataColumn
            Get
                ' Slot six repeats the eleven columns of slot five, from Ente to NumImm. A copy
                ' between these two slots pairs the accessors by name with the number changed.
                Return Me.dcEnteSZ6
            End Get
        End Property

        Public ReadOnly Property TribSZ6Column() As System.Data.DataColumn
            Get
                Return Me.dcTribSZ6
            End Get
        End Property

        Public ReadOnly Property RatSZ6Column() As System.Data.DataColumn
            Get
                Return Me.dcRatSZ6
            End Get
        End Property

        Public ReadOnly Property PerSZ6Column() As System.Data.DataColumn
            Get
                Return Me.dcPerSZ6
            End Get
        End Property

        Public ReadOnly Property DebSZ6Column() As System.Data.DataColumn
            Get
                Return Me.dcDebSZ6
            End Get
        End Property

        Public ReadOnly Property CreSZ6Column() As System.Data.DataColumn
            Get
                Return Me.dcCreSZ6
            End Get
        End Property

        Public ReadOnly Property RavvSZ6Column() As System.Data.DataColumn
            Get
                ' RavvSZ6 is a different column object from RavvSZ5. A handler that compares
                ' e.Column against one of them does not react to the other.
                Return Me.dcRavvSZ6
            End Get
        End Property

        Public ReadOnly Property ImmVarSZ6Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSZ6
            End Get
        End Property

        Public ReadOnly Property AccSZ6Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSZ6
            End Get
        End Property

        Public ReadOnly Property SalSZ6Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSZ6
            End Get
        End Property

        Public ReadOnly Property NumImmSZ6Column() As System.Data.DataColumn
            Get
                Return Me.dcNumImmSZ6
            End Get
        End Property

        Public ReadOnly Property EnteSZ7Column() As System.Data.DataColumn
            Get
                ' Slot seven opens with EnteSZ7. As in slots five and six, there is no Reg column
                ' in this slot.
                Return Me.dcEnteSZ7
            End Get
        End Property

        Public ReadOnly Property TribSZ7Column() As System.Data.DataColumn
            Get
                Return Me.dcTribSZ7
            End Get
        End Property

        Public ReadOnly Property RatSZ7Column() As System.Data.DataColumn
            Get
                Return Me.dcRatSZ7
            End Get
        End Property

        Public ReadOnly Property PerSZ7Column() As System.Data.DataColumn
            Get
                Return Me.dcPerSZ7
            End Get
        End Property

        Public ReadOnly Property DebSZ7Column() As System.Data.DataColumn
            Get
                Return Me.dcDebSZ7
            End Get
        End Property

        Public ReadOnly Property CreSZ7Column() As System.Data.DataColumn
            Get
                ' A table-wide sum of CreSZ7 through Compute counts every row in the table,
                ' including rows that leave this slot empty, which add nothing to a Sum.
                Return Me.dcCreSZ7
            End Get
        End Property

        Public ReadOnly Property RavvSZ7Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSZ7
            End Get
        End Property

        Public ReadOnly Property ImmVarSZ7Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSZ7
            End Get
        End Property

        Public ReadOnly Property AccSZ7Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSZ7
            End Get
        End Property

        Public ReadOnly Property SalSZ7Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSZ7
            End Get
        End Property

        Public ReadOnly Property NumImmSZ7Column() As System.Data.DataColumn
            Get
                ' NumImmSZ7 is the last column of slot seven.
                Return Me.dcNumImmSZ7
            End Get
        End Property

        Public ReadOnly Property EnteSZ8Column() As System.Data.DataColumn
            Get
                ' Slot eight is the highest numbered SZ slot, so EnteSZ8Column is the last Ente
                ' accessor of that group.
                Return Me.dcEnteSZ8
            End Get
        End Property

        Public ReadOnly Property TribSZ8Column() As System.Data.DataColumn
            Get
                Return Me.dcTribSZ8
            End Get
        End Property

        Public ReadOnly Property RatSZ8Column() As System.Data.DataColumn
            Get
                Return Me.dcRatSZ8
            End Get
        End Property

        Public ReadOnly Property PerSZ8Column() As System.Data.DataColumn
            Get
                Return Me.dcPerSZ8
            End Get
        End Property

        Public ReadOnly Property DebSZ8Column() As System.Data.DataColumn
            Get
                Return Me.dcDebSZ8
            End Get
        End Property

        Public ReadOnly Property CreSZ8Column() As System.Data.DataColumn
            Get
                ' CreSZ8 is the final Cre amount of the SZ group before the per-slot extras of
                ' slot eight.
                Return Me.dcCreSZ8
            End Get
        End Property

        Public ReadOnly Property RavvSZ8Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSZ8
            End Get
        End Property

        Public ReadOnly Property ImmVarSZ8Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSZ8
            End Get
        End Property

        Public ReadOnly Property AccSZ8Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSZ8
            End Get
        End Property

        Public ReadOnly Property SalSZ8Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSZ8
            End Get
        End Property

        Public ReadOnly Property NumImmSZ8Column() As System.Data.DataColumn
            Get
                ' NumImmSZ8 closes the last SZ slot. DetrAbPri and the G/H totals follow.
                Return Me.dcNumImmSZ8
            End Get
        End Property

        ''' <summary>
        ''' DetrAbPri is a single column for the whole SZ5 to SZ8 group, not one per slot. It sits
        ''' before the G/H totals that close that group.
        ''' </summary>
        Public ReadOnly Property DetrAbPriColumn() As System.Data.DataColumn
            Get
                ' DetrAbPri is read and written once per row, not once per slot, so a routine
                ' looping over slots five to eight should read it only once.
                Return Me.dcDetrAbPri
            End Get
        End Property

        ''' <summary>
        ''' TotaleG, TotaleH, SegnoGH and SaldoGH close SZ5 to SZ8. They are stored like the other
        ''' section totals and must be kept in line with the slot amounts by whoever writes them.
        ''' </summary>
        Public ReadOnly Property TotaleGColumn() As System.Data.DataColumn
            Get
                ' TotaleG is a stored cell like TotaleA to TotaleF. Reading it does no arithmetic.
                Return Me.dcTotaleG
            End Get
        End Property

        Public ReadOnly Property TotaleHColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotaleH
            End Get
        End Property

        Public ReadOnly Property SegnoGHColumn() As System.Data.DataColumn
            Get
                ' SegnoGH and SaldoGH of a row are fetched separately. They can disagree if only
                ' one of them was updated.
                Return Me.dcSegnoGH
            End Get
        End Property

        Public ReadOnly Property SaldoGHColumn() As System.Data.DataColumn
            Get
                ' SaldoGH is its own column, separate from Saldo further down.
                Return Me.dcSaldoGH
            End Get
        End Property

        ''' <summary>
        ''' INA1 to INA3 each have six columns: Sede, Pos, Num, Caus, Deb and Cre. There is no
        ''' period column in these slots.
        ''' </summary>
        Public ReadOnly Property SedeINA1Column() As System.Data.DataColumn
            Get
                ' SedeINA1 has no relation to the Sede1 to Sede4 columns of the earlier section.
                ' They are different column objects with different fields.
                Return Me.dcSedeINA1
            End Get
        End Property

        Public ReadOnly Property PosINA1Column() As System.Data.DataColumn
            Get
                Return Me.dcPosINA1
            End Get
        End Property

        Public ReadOnly Property NumINA1Column() As System.Data.DataColumn
            Get
                ' NumINA1 is stored as given. The accessors do no numbering or counting of INA
                ' slots.
                Return Me.dcNumINA1
            End Get
        End Property

        Public ReadOnly Property CausINA1Column() As System.Data.DataColumn
            Get
                Return Me.dcCausINA1
            End Get
        End Property

        Public ReadOnly Property DebINA1Column() As System.Data.DataColumn
            Get
                ' DebINA1 and CreINA1 are stored amounts. Neither is calculated from the other.
                Return Me.dcDebINA1
            End Get
        End Property

        Public ReadOnly Property CreINA1Column() As System.Data.DataColumn
            Get
                Return Me.dcCreINA1
            End Get
        End Property

        Public ReadOnly Property SedeINA2Column() As System.Data.DataColumn
            Get
                ' Slot two of INA repeats slot one's six columns under names ending in INA2.
                Return Me.dcSedeINA2
            End Get
        End Property

        Public ReadOnly Property PosINA2Column() As System.Data.DataColumn
            Get
                Return Me.dcPosINA2
            End Get
        End Property

        Public ReadOnly Property NumINA2Column() As System.Data.DataColumn
            Get
                Return Me.dcNumINA2
            End Get
        End Property

        Public ReadOnly Property CausINA2Column() As System.Data.DataColumn
            Get
                Return Me.dcCausINA2
            End Get
        End Property

        Public ReadOnly Property DebINA2Column() As System.Data.DataColumn
            Get
                Return Me.dcDebINA2
            End Get
        End Property

        Public ReadOnly Property CreINA2Column() As System.Data.DataColumn
            Get
                Return Me.dcCreINA2
            End Get
        End Property

        Public ReadOnly Property SedeINA3Column() As System.Data.DataColumn
            Get
                ' INA3 is the last INA slot. SedeINA3Column is the highest numbered Sede accessor
                ' of the section.
                Return Me.dcSedeINA3
            End Get
        End Property

        Public ReadOnly Property PosINA3Column() As System.Data.DataColumn
            Get
                Return Me.dcPosINA3
            End Get
        End Property

        Public ReadOnly Property NumINA3Column() As System.Data.DataColumn
            Get
                Return Me.dcNumINA3
            End Get
        End Property

        Public ReadOnly Property CausINA3Column() As System.Data.DataColumn
            Get
                Return Me.dcCausINA3
            End Get
        End Property

        Public ReadOnly Property DebINA3Column() As System.Data.DataColumn
            Get
                Return Me.dcDebINA3
            End Get
        End Property

        Public ReadOnly Property CreINA3Column() As System.Data.DataColumn
            Get
                ' CreINA3 is the final slot column before the I/L totals.
                Return Me.dcCreINA3
            End Get
        End Property

        ''' <summary>
        ''' TotaleI, TotaleL, SegnoIL and SaldoIL close the three INA slots.
        ''' </summary>
        Public ReadOnly Property TotaleIColumn() As System.Data.DataColumn
            Get
                ' TotaleI is a stored cell. Changing any INA slot amount raises events for that
                ' slot's column, not for this one.
                Return Me.dcTotaleI
            End Get
        End Property

        Public ReadOnly Property TotaleLColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotaleL
            End Get
        End Property

        Public ReadOnly Property SegnoILColumn() As System.Data.DataColumn
            Get
                Return Me.dcSegnoIL
            End Get
        End Property

        Public ReadOnly Property SaldoILColumn() As System.Data.DataColumn
            Get
                ' SaldoIL closes the INA section. Like the other balances, it is independent of
                ' the other section balances.
                Return Me.dcSaldoIL
            End Get
        End Property

        ''' <summary>
        ''' EnteENP has no slot number and is shared by ENP1 and ENP2. Each ENP slot has its own
        ''' Sede, Caus, Pos, PerIni, PerFin, Deb and Cre.
        ''' </summary>
        Public ReadOnly Property EnteENPColumn() As System.Data.DataColumn
            Get
                ' Because EnteENP is one cell per row, both ENP slots of that row share its value.
                ' Changing it changes what applies to both slots at once.
                Return Me.dcEnteENP
            End Get
        End Property

        Public ReadOnly Property SedeENP1Column() As System.Data.DataColumn
            Get
                Return Me.dcSedeENP1
            End Get
        End Property

        Public ReadOnly Property CausENP1Column() As System.Data.DataColumn
            Get
                Return Me.dcCausENP1
            End Get
        End Property

        Public ReadOnly Property PosENP1Column() As System.Data.DataColumn
            Get
                Return Me.dcPosENP1
            End Get
        End Property

        Public ReadOnly Property PerIniENP1Column() As System.Data.DataColumn
            Get
                ' PerIniENP1 and PerFinENP1 follow the pair layout of the numbered slots 1 to 4,
                ' not the single Per column of ERA and SZ.
                Return Me.dcPerIniENP1
            End Get
        End Property

        Public ReadOnly Property PerFinENP1Column() As System.Data.DataColumn
            Get
                Return Me.dcPerFinENP1
            End Get
        End Property

        Public ReadOnly Property DebENP1Column() As System.Data.DataColumn
            Get
                ' DebENP1 and CreENP1 may each be DBNull independently. Test each one with
                ' row.IsNull before arithmetic.
                Return Me.dcDebENP1
            End Get
        End Property

        Public ReadOnly Property CreENP1Column() As System.Data.DataColumn
            Get
                Return Me.dcCreENP1
            End Get
        End Property

        Public ReadOnly Property SedeENP2Column() As System.Data.DataColumn
            Get
                ' Slot two of ENP repeats slot one's seven columns. EnteENP is not repeated, since
                ' it has no slot number.
                Return Me.dcSedeENP2
            End Get
        End Property

        Public ReadOnly Property CausENP2Column() As System.Data.DataColumn
            Get
                Return Me.dcCausENP2
            End Get
        End Property

        Public ReadOnly Property PosENP2Column() As System.Data.DataColumn
            Get
                Return Me.dcPosENP2
            End Get
        End Property

        Public ReadOnly Property PerIniENP2Column() As System.Data.DataColumn
            Get
                Return Me.dcPerIniENP2
            End Get
        End Property

        Public ReadOnly Property PerFinENP2Column() As System.Data.DataColumn
            Get
                Return Me.dcPerFinENP2
            End Get
        End Property

        Public ReadOnly Property DebENP2Column() As System.Data.DataColumn
            Get
                Return Me.dcDebENP2
            End Get
        End Property

        Public ReadOnly Property CreENP2Column() As System.Data.DataColumn
            Get
                ' CreENP2 is the last ENP slot column before the M/N totals.
                Return Me.dcCreENP2
            End Get
        End Property

        ''' <summary>
        ''' TotaleM, TotaleN, SegnoMN and SaldoMN close the two ENP slots.
        ''' </summary>
        Public ReadOnly Property TotaleMColumn() As System.Data.DataColumn
            Get
                ' TotaleM is read from its own cell and reflects only what was last written there.
                Return Me.dcTotaleM
            End Get
        End Property

        Public ReadOnly Property TotaleNColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotaleN
            End Get
        End Property

        Public ReadOnly Property SegnoMNColumn() As System.Data.DataColumn
            Get
                Return Me.dcSegnoMN
            End Get
        End Property

        Public ReadOnly Property SaldoMNColumn() As System.Data.DataColumn
            Get
                ' SaldoMN closes the ENP section.
                Return Me.dcSaldoMN
            End Get
        End Property

        ''' <summary>
        ''' Filler01 is placed apart from Filler02 to Filler19, which are grouped further down. It
        ''' is still a column of its own like the others.
        ''' </summary>
        Public ReadOnly Property Filler01Column() As System.Data.DataColumn
            Get
                ' Filler01 is addressed only through this accessor or by its ColumnName. Its place
                ' among the other fillers in this class says nothing about its Ordinal in the
                ' table.
                Return Me.dcFiller01
            End Get
        End Property

        ''' <summary>
        ''' Saldo is a separate column from the section balances SaldoAB, SaldoCD, SaldoEF, SaldoGH,
        ''' SaldoIL, SaldoMN and SaldoO. Nothing in these accessors relates it to them.
        ''' </summary>
        Public ReadOnly Property SaldoColumn() As System.Data.DataColumn
            Get
                ' Saldo is written through this column alone. Assigning it raises ColumnChanged
                ' for this column only, with no effect on the section balances.
                Return Me.dcSaldo
            End Get
        End Property

        ''' <summary>
        ''' ZeroColumn is an ordinary accessor. The column's name does not fix its DataType or
        ''' value, which depend on how the column was created.
        ''' </summary>
        Public ReadOnly Property ZeroColumn() As System.Data.DataColumn
            Get
                Return Me.dcZero
            End Get
        End Property

        ''' <summary>
        ''' GiaScar is read and written like any other cell. Its value does not make other columns
        ''' of the row read-only.
        ''' </summary>
        Public ReadOnly Property GiaScarColumn() As System.Data.DataColumn
            Get
                Return Me.dcGiaScar
            End Get
        End Property

        ''' <summary>
        ''' Cc, CodCIN, PaeseIBAN, CodAbi and CodCab are stored as separate columns. Nothing here
        ''' joins them into one value or checks them against each other.
        ''' </summary>
        Public ReadOnly Property CcColumn() As System.Data.DataColumn
            Get
                Return Me.dcCc
            End Get
        End Property

        ''' <summary>
        ''' NumFornitura and CodiceFornitore are independent columns. Setting one does not set the
        ''' other.
        ''' </summary>
        Public ReadOnly Property NumFornituraColumn() As System.Data.DataColumn
            Get
                ' DataTable.Merge matches columns by ColumnName. A renamed NumFornitura column
                ' would not receive values from a table that still uses the old name.
                Return Me.dcNumFornitura
            End Get
        End Property

        ''' <summary>
        ''' TipoTel is stored as given. No accessor here validates its value or ties it to another
        ''' column.
        ''' </summary>
        Public ReadOnly Property TipoTelColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoTel
            End Get
        End Property

        ''' <summary>
        ''' CodCIN, like the other bank columns, is written cell by cell. Nothing here checks it
        ''' against CodAbi or CodCab.
        ''' </summary>
        Public ReadOnly Property CodCINColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodCIN
            End Get
        End Property

        ''' <summary>
        ''' DatVer is not DatVar, near the top of the class. The two names differ only in the fourth
        ''' letter.
        ''' </summary>
        Public ReadOnly Property DatVerColumn() As System.Data.DataColumn
            Get
                ' Accessing DatVerColumn when DatVarColumn was meant reads a different cell of the
                ' same row without any error. The two fields are distinct.
                Return Me.dcDatVer
            End Get
        End Property

        ''' <summary>
        ''' If Unique is set True on this column, a UniqueConstraint is added. With
        ''' EnforceConstraints on, a second row with the same value then throws ConstraintException.
        ''' </summary>
        Public ReadOnly Property KeyRagSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyRagSoc
            End Get
        End Property

        ''' <summary>
        ''' CodiceFornitore is independent of NumFornitura. Writing one raises ColumnChanged for
        ''' that column only.
        ''' </summary>
        Public ReadOnly Property CodiceFornitoreColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodiceFornitore
            End Get
        End Property

        ''' <summary>
        ''' OraVar is paired by name with OldOraVar, near the top. Both are plain columns, and no
        ''' accessor moves a value between them.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                ' A write to OraVar marks the row Modified. The value before the write stays
                ' readable through DataRowVersion.Original once the row has been accepted at least
                ' once.
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' TipoMod is a plain cell. Nothing in this accessor decides which sections of the row are
        ''' used.
        ''' </summary>
        Public ReadOnly Property TipoModColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoMod
            End Get
        End Property

        ''' <summary>
        ''' ACC1 to ACC7 each have seven columns: Ente, Prov, Trib, CidID, Mese, Anno and Deb. No
        ''' ACC slot has a Cre column.
        ''' </summary>
        Public ReadOnly Property EnteACC1Column() As System.Data.DataColumn
            Get
                ' EnteACC1 to EnteACC7 are separate columns, one per ACC slot. Unlike EnteENP,
                ' each ACC slot carries its own Ente.
                Return Me.dcEnteACC1
            End Get
        End Property

        Public ReadOnly Property ProvACC1Column() As System.Data.DataColumn
            Get
                Return Me.dcProvACC1
            End Get
        End Property

        Public ReadOnly Property TribACC1Column() As System.Data.DataColumn
            Get
                ' TribACC1 is a different column object from TribERA1, TribSZ1 and the other Trib
                ' columns, despite the shared short name.
                Return Me.dcTribACC1
            End Get
        End Property

        Public ReadOnly Property CidIDACC1Column() As System.Data.DataColumn
            Get
                ' CidIDACC1 is stored as given. No accessor builds or checks it from other cells.
                Return Me.dcCidIDACC1
            End Get
        End Property

        Public ReadOnly Property MeseACC1Column() As System.Data.DataColumn
            Get
                Return Me.dcMeseACC1
            End Get
        End Property

        ''' <summary>
        ''' MeseACC1 and AnnoACC1 are two columns, not one combined period column as in the other
        ''' sections.
        ''' </summary>
        Public ReadOnly Property AnnoACC1Column() As System.Data.DataColumn
            Get
                ' Joining MeseACC1 and AnnoACC1 into one period means reading both cells of the
                ' same row. Either may be DBNull while the other is set, so check each with
                ' row.IsNull before joining.
                Return Me.dcAnnoACC1
            End Get
        End Property

        Public ReadOnly Property DebACC1Column() As System.Data.DataColumn
            Get
                ' DebACC1 is the only amount column of this slot, so a slot total for ACC1 is this
                ' single cell.
                Return Me.dcDebACC1
            End Get
        End Property

        Public ReadOnly Property EnteACC2Column() As System.Data.DataColumn
            Get
                ' Slot two of ACC repeats slot one's seven columns under names ending in ACC2.
                Return Me.dcEnteACC2
            End Get
        End Property

        Public ReadOnly Property ProvACC2Column() As System.Data.DataColumn
            Get
                Return Me.dcProvACC2
            End Get
        End Property

        Public ReadOnly Property TribACC2Column() As System.Data.DataColumn
            Get
                Return Me.dcTribACC2
            End Get
        End Property

        Public ReadOnly Property CidIDACC2Column() As System.Data.DataColumn
            Get
                Return Me.dcCidIDACC2
            End Get
        End Property

        Public ReadOnly Property MeseACC2Column() As System.Data.DataColumn
            Get
                Return Me.dcMeseACC2
            End Get
        End Property

        Public ReadOnly Property AnnoACC2Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoACC2
            End Get
        End Property

        Public ReadOnly Property DebACC2Column() As System.Data.DataColumn
            Get
                ' Compute with Sum over this column's ColumnName totals DebACC2 across all rows.
                ' For two rows holding 15 and 25 it gives 40.
                Return Me.dcDebACC2
            End Get
        End Property

        Public ReadOnly Property EnteACC3Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteACC3
            End Get
        End Property

        Public ReadOnly Property ProvACC3Column() As System.Data.DataColumn
            Get
                Return Me.dcProvACC3
            End Get
        End Property

        Public ReadOnly Property TribACC3Column() As System.Data.DataColumn
            Get
                Return Me.dcTribACC3
            End Get
        End Property

        Public ReadOnly Property CidIDACC3Column() As System.Data.DataColumn
            Get
                Return Me.dcCidIDACC3
            End Get
        End Property

        Public ReadOnly Property MeseACC3Column() As System.Data.DataColumn
            Get
                Return Me.dcMeseACC3
            End Get
        End Property

        Public ReadOnly Property AnnoACC3Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoACC3
            End Get
        End Property

        Public ReadOnly Property DebACC3Column() As System.Data.DataColumn
            Get
                Return Me.dcDebACC3
            End Get
        End Property

        ''' <summary>
        ''' Slot four of ACC is reached only through the accessors ending in ACC4. Writing here
        ''' leaves ACC3 and ACC5 unchanged.
        ''' </summary>
        Public ReadOnly Property EnteACC4Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteACC4
            End Get
        End Property

        Public ReadOnly Property ProvACC4Column() As System.Data.DataColumn
            Get
                Return Me.dcProvACC4
            End Get
        End Property

        Public ReadOnly Property TribACC4Column() As System.Data.DataColumn
            Get
                Return Me.dcTribACC4
            End Get
        End Property

        Public ReadOnly Property CidIDACC4Column() As System.Data.DataColumn
            Get
                Return Me.dcCidIDACC4
            End Get
        End Property

        Public ReadOnly Property MeseACC4Column() As System.Data.DataColumn
            Get
                Return Me.dcMeseACC4
            End Get
        End Property

        Public ReadOnly Property AnnoACC4Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoACC4
            End Get
        End Property

        Public ReadOnly Property DebACC4Column() As System.Data.DataColumn
            Get
                ' To add up the Deb amounts of one row, read DebACC1 to DebACC7 in turn. For 10,
                ' 20 and five empty cells, the row sum is 30 only when the empty cells count as
                ' zero.
                Return Me.dcDebACC4
            End Get
        End Property

        Public ReadOnly Property EnteACC5Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteACC5
            End Get
        End Property

        Public ReadOnly Property ProvACC5Column() As System.Data.DataColumn
            Get
                Return Me.dcProvACC5
            End Get
        End Property

        Public ReadOnly Property TribACC5Column() As System.Data.DataColumn
            Get
                Return Me.dcTribACC5
            End Get
        End Property

        Public ReadOnly Property CidIDACC5Column() As System.Data.DataColumn
            Get
                Return Me.dcCidIDACC5
            End Get
        End Property

        Public ReadOnly Property MeseACC5Column() As System.Data.DataColumn
            Get
                Return Me.dcMeseACC5
            End Get
        End Property

        Public ReadOnly Property AnnoACC5Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoACC5
            End Get
        End Property

        Public ReadOnly Property DebACC5Column() As System.Data.DataColumn
            Get
                Return Me.dcDebACC5
            End Get
        End Property

        Public ReadOnly Property EnteACC6Column() As System.Data.DataColumn
            Get
                ' Slot six follows the same seven-column pattern as the earlier ACC slots.
                Return Me.dcEnteACC6
            End Get
        End Property

        Public ReadOnly Property ProvACC6Column() As System.Data.DataColumn
            Get
                Return Me.dcProvACC6
            End Get
        End Property

        Public ReadOnly Property TribACC6Column() As System.Data.DataColumn
            Get
                Return Me.dcTribACC6
            End Get
        End Property

        Public ReadOnly Property CidIDACC6Column() As System.Data.DataColumn
            Get
                Return Me.dcCidIDACC6
            End Get
        End Property

        Public ReadOnly Property MeseACC6Column() As System.Data.DataColumn
            Get
                Return Me.dcMeseACC6
            End Get
        End Property

        Public ReadOnly Property AnnoACC6Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoACC6
            End Get
        End Property

        Public ReadOnly Property DebACC6Column() As System.Data.DataColumn
            Get
                Return Me.dcDebACC6
            End Get
        End Property

        Public ReadOnly Property EnteACC7Column() As System.Data.DataColumn
            Get
                ' ACC7 is the highest numbered ACC slot. EnteACC7Column is the last Ente accessor
                ' of that group.
                Return Me.dcEnteACC7
            End Get
        End Property

        Public ReadOnly Property ProvACC7Column() As System.Data.DataColumn
            Get
                Return Me.dcProvACC7
            End Get
        End Property

        Public ReadOnly Property TribACC7Column() As System.Data.DataColumn
            Get
                Return Me.dcTribACC7
            End Get
        End Property

        Public ReadOnly Property CidIDACC7Column() As System.Data.DataColumn
            Get
                Return Me.dcCidIDACC7
            End Get
        End Property

        Public ReadOnly Property MeseACC7Column() As System.Data.DataColumn
            Get
                Return Me.dcMeseACC7
            End Get
        End Property

        Public ReadOnly Property AnnoACC7Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoACC7
            End Get
        End Property

        Public ReadOnly Property DebACC7Column() As System.Data.DataColumn
            Get
                ' DebACC7 is the last ACC slot column before TotaleO and SaldoO.
                Return Me.dcDebACC7
            End Get
        End Property

        ''' <summary>
        ''' The ACC section closes with only TotaleO and SaldoO. There is no second total and no
        ''' sign column, which matches slots that carry only Deb amounts.
        ''' </summary>
        Public ReadOnly Property TotaleOColumn() As System.Data.DataColumn
            Get
                ' TotaleO is a stored cell. It is not refreshed when any DebACC cell changes.
                Return Me.dcTotaleO
            End Get
        End Property

        Public ReadOnly Property SaldoOColumn() As System.Data.DataColumn
            Get
                ' SaldoO stands alone in its section, with no Segno column beside it. Code that
                ' expects a sign for every section balance finds none here.
                Return Me.dcSaldoO
            End Get
        End Property

        ''' <summary>
        ''' AbiRif and CabRif are distinct from CodAbi and CodCab above. Filling one pair leaves the
        ''' other as it was.
        ''' </summary>
        Public ReadOnly Property AbiRifColumn() As System.Data.DataColumn
            Get
                ' AbiRif is written through its own column object. A ColumnChanged handler that
                ' watches CodAbiColumn does not see writes made here.
                Return Me.dcAbiRif
            End Get
        End Property

        Public ReadOnly Property CabRifColumn() As System.Data.DataColumn
            Get
                Return Me.dcCabRif
            End Get
        End Property

        ''' <summary>
        ''' CodSia and CodSiaVeic are two independent columns.
        ''' </summary>
        Public ReadOnly Property CodSiaColumn() As System.Data.DataColumn
            Get
                ' CodSia is stored and read as one cell per row. Nothing here formats or validates
                ' it.
                Return Me.dcCodSia
            End Get
        End Property

        Public ReadOnly Property CodSiaVeicColumn() As System.Data.DataColumn
            Get
                ' CodSiaVeic changes only when written through this column or by name. Writes to
                ' CodSia leave it as it was.
                Return Me.dcCodSiaVeic
            End Get
        End Property

        ''' <summary>
        ''' Banca, Agenzia and Prov are separate from the coded bank columns. Nothing here derives
        ''' them from CodAbi or CodCab.
        ''' </summary>
        Public ReadOnly Property BancaColumn() As System.Data.DataColumn
            Get
                ' Banca and Agenzia are stored as given. Setting CodAbi or CodCab does not fill
                ' them.
                Return Me.dcBanca
            End Get
        End Property

        Public ReadOnly Property AgenziaColumn() As System.Data.DataColumn
            Get
                Return Me.dcAgenzia
            End Get
        End Property

        Public ReadOnly Property ProvColumn() As System.Data.DataColumn
            Get
                ' Prov here is a single column for the row. It is separate from ProvACC1 to
                ' ProvACC7, which belong to the ACC slots.
                Return Me.dcProv
            End Get
        End Property

        ''' <summary>
        ''' Anomalie is an ordinary column. Nothing in this accessor records or clears anything in
        ''' it when other cells change.
        ''' </summary>
        Public ReadOnly Property AnomalieColumn() As System.Data.DataColumn
            Get
                Return Me.dcAnomalie
            End Get
        End Property

        ''' <summary>
        ''' PaeseIBAN is kept in its own column, apart from CodCIN and Cc.
        ''' </summary>
        Public ReadOnly Property PaeseIBANColumn() As System.Data.DataColumn
            Get
                ' PaeseIBAN is read and written on its own, with no check against CodCIN.
                Return Me.dcPaeseIBAN
            End Get
        End Property

        ''' <summary>
        ''' CodCont is a plain stored cell with no link to other columns through these accessors.
        ''' </summary>
        Public ReadOnly Property CodContColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodCont
            End Get
        End Property

        ''' <summary>
        ''' Filler02 to Filler19 are numbered one after another. Filler01 is declared earlier, next
        ''' to Saldo.
        ''' </summary>
        Public ReadOnly Property Filler02Column() As System.Data.DataColumn
            Get
                ' Each filler is its own column with its own field. DataTable.Merge matches
                ' columns by ColumnName, so renaming one filler breaks the matching for that
                ' filler alone.
                Return Me.dcFiller02
            End Get
        End Property

        Public ReadOnly Property Filler03Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property

        Public ReadOnly Property Filler04Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller04
            End Get
        End Property

        Public ReadOnly Property Filler05Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller05
            End Get
        End Property

        Public ReadOnly Property Filler06Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller06
            End Get
        End Property

        Public ReadOnly Property Filler07Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller07
            End Get
        End Property

        Public ReadOnly Property Filler08Column() As System.Data.DataColumn
            Get
                ' When the table is written with WriteXml, every filler is written under its
                ' ColumnName like any other column, whether or not it holds a value.
                Return Me.dcFiller08
            End Get
        End Property

        Public ReadOnly Property Filler09Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller09
            End Get
        End Property

        Public ReadOnly Property Filler10Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller10
            End Get
        End Property

        Public ReadOnly Property Filler11Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller11
            End Get
        End Property

        Public ReadOnly Property Filler12Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller12
            End Get
        End Property

        Public ReadOnly Property Filler13Column() As System.Data.DataColumn
            Get
                ' Filler13 is reached only through this accessor or by name. Its number gives no
                ' Ordinal in the table.
                Return Me.dcFiller13
            End Get
        End Property

        Public ReadOnly Property Filler14Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller14
            End Get
        End Property

        Public ReadOnly Property Filler15Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller15
            End Get
        End Property

        Public ReadOnly Property Filler16Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller16
            End Get
        End Property

        Public ReadOnly Property Filler17Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller17
            End Get
        End Property

        Public ReadOnly Property Filler18Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller18
            End Get
        End Property

        Public ReadOnly Property Filler19Column() As System.Data.DataColumn
            Get
                ' Filler19 is the last filler accessor.
                Return Me.dcFiller19
            End Get
        End Property

        ''' <summary>
        ''' VerOrig and Rigenerato are independent columns. Setting one does not change the other.
        ''' </summary>
        Public ReadOnly Property VerOrigColumn() As System.Data.DataColumn
            Get
                ' VerOrig is stored as given. No accessor here fills it from another row or
                ' column.
                Return Me.dcVerOrig
            End Get
        End Property

        Public ReadOnly Property RigeneratoColumn() As System.Data.DataColumn
            Get
                ' Rigenerato is a plain cell. Writing it raises ColumnChanged for this column
                ' only.
                Return Me.dcRigenerato
            End Get
        End Property

        ''' <summary>
        ''' SedeTAA1 and SedeTAA2 are numbered like slots, but they have no Deb or Cre columns of
        ''' their own.
        ''' </summary>
        Public ReadOnly Property SedeTAA1Column() As System.Data.DataColumn
            Get
                ' SedeTAA1 is separate from SedeINA1, SedeENP1 and Sede1. Each is its own column
                ' object with its own field.
                Return Me.dcSedeTAA1
            End Get
        End Property

        Public ReadOnly Property SedeTAA2Column() As System.Data.DataColumn
            Get
                Return Me.dcSedeTAA2
            End Get
        End Property

        Public ReadOnly Property MailInviataModF24Column() As System.Data.DataColumn
            Get
                ' MailInviataModF24 is an ordinary stored cell. Nothing in these accessors sets it
                ' when other columns change.
                Return Me.dcMailInviataModF24
            End Get
        End Property

        ''' <summary>
        ''' VerChiuso is an ordinary column like the rest. Nothing in these accessors stops a caller
        ''' from writing other columns of a row whatever its value.
        ''' </summary>
        Public ReadOnly Property VerChiusoColumn() As System.Data.DataColumn
            Get
                ' A new column for this table needs its own dc field and accessor in the same
                ' pattern. A column added only to Columns is reachable by name or ordinal but not
                ' through a typed accessor here.
                Return Me.dcVerChiuso
            End Get
        End Property

    End Class

End Class
