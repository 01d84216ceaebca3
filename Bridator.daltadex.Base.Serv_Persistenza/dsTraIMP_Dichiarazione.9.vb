Option Strict Off
Option Explicit On

Imports System.Collections
Imports System.ComponentModel

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_072DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' This class exposes its columns through read-only properties. Each one returns the
        ''' DataColumn held in the matching dc field, so callers can index rows by column object
        ''' instead of by a name string. Indexing by object keeps working if a ColumnName changes,
        ''' which a string lookup would not survive.
        ''' </summary>
        Public ReadOnly Property ImpIndirEsPrecColumn() As DataColumn
            Get
                ' Returns whatever the field holds, including Nothing, because the getter makes no
                ' check. DataColumn is a reference type, so every caller gets the same live
                ' column. Changing its DataType, AllowDBNull or Expression changes the table for
                ' everyone.
                Return Me.dcImpIndirEsPrec
            End Get
        End Property
        ''' <summary>
        ''' The order of these property declarations does not set column ordinals. In ADO.NET a
        ''' column's Ordinal comes from the order it was added to the table's Columns collection.
        ''' </summary>
        Public ReadOnly Property CostiEsPrecColumn() As DataColumn
            Get
                Return Me.dcCostiEsPrec
            End Get
        End Property
        ''' <summary>
        ''' The getter hands out the stored object, so reference comparison is reliable. In a
        ''' ColumnChanging handler, e.Column Is QuoLeaseBk_04Column is True only for a change to
        ''' this column.
        ''' </summary>
        Public ReadOnly Property QuoLeaseBk_04Column() As DataColumn
            Get
                ' The _04 in the name is part of the name only. It does not index anything.
                Return Me.dcQuoLeaseBk_04
            End Get
        End Property
        ''' <summary>
        ''' To read the value as it was before the current edits, pass this column with
        ''' DataRowVersion.Original, as in row(EntiFin99Column, DataRowVersion.Original). A row
        ''' added since the last AcceptChanges has no Original version, and that read throws.
        ''' </summary>
        Public ReadOnly Property EntiFin99Column() As DataColumn
            Get
                ' Nothing is created or cached here, so calling the getter in a tight loop costs
                ' one field read per call.
                Return Me.dcEntiFin99
            End Get
        End Property
        ''' <summary>
        ''' Assigning a row value through a column converts it to that column's DataType. If the
        ''' value cannot be converted, an exception is thrown and the row keeps its old value.
        ''' </summary>
        Public ReadOnly Property SterilCoopDimColumn() As DataColumn
            Get
                ' Reading a row whose RowState is Deleted through this column with the default
                ' version throws DeletedRowInaccessibleException. Pass DataRowVersion.Original to
                ' see what the row held.
                Return Me.dcSterilCoopDim
            End Get
        End Property
        ''' <summary>
        ''' The two-digit suffix links a VarDimCod column to the VarDimVal column with the same
        ''' number, so read and write a pair by the same suffix. The suffixes jump, as from 08 to 11
        ''' and from 22 to 24, so they are labels and not positions. Never use one as an index into
        ''' Columns.
        ''' </summary>
        Public ReadOnly Property VarDimCod01Column() As DataColumn
            Get
                ' A loop over the Cod/Val pairs must list the suffixes that this listing holds,
                ' such as 01 to 08 and then 11. Counting from 1 upward would ask for a 09 pair
                ' that does not appear here.
                Return Me.dcVarDimCod01
            End Get
        End Property
        ''' <summary>
        ''' Val01 is read by the same suffix as Cod01. For example, a row with a code in VarDimCod01
        ''' keeps its value in VarDimVal01, never in VarDimVal02.
        ''' </summary>
        Public ReadOnly Property VarDimVal01Column() As DataColumn
            Get
                ' A DataColumn belongs to one table. Indexing a row of a different DataTable
                ' instance with this object throws ArgumentException, even if that table has a
                ' column with the same name.
                Return Me.dcVarDimVal01
            End Get
        End Property
        ''' <summary>
        ''' A string lookup such as row("VarDimCod02") hashes the name on every call. Indexing by
        ''' the object returned here skips that lookup.
        ''' </summary>
        Public ReadOnly Property VarDimCod02Column() As DataColumn
            Get
                ' The returned object can be held in a local variable across a loop over Rows,
                ' because each call returns the same field.
                Return Me.dcVarDimCod02
            End Get
        End Property
        ''' <summary>
        ''' DataTable.Compute takes names, not column objects. Use Compute("Sum(" &amp;
        ''' VarDimVal02Column.ColumnName &amp; ")", "") to keep the benefit of the object and avoid
        ''' a literal. A Sum over no matching rows returns DBNull.
        ''' </summary>
        Public ReadOnly Property VarDimVal02Column() As DataColumn
            Get
                ' Aggregates in Compute skip DBNull values. With Val02 holding 40, DBNull and 60
                ' in three rows, Sum gives 100, while a hand-written loop with + throws at the
                ' DBNull row.
                Return Me.dcVarDimVal02
            End Get
        End Property
        ''' <summary>
        ''' Pair 03 is the only pair with a flag column listed between its Cod and Val columns.
        ''' </summary>
        Public ReadOnly Property VarDimCod03Column() As DataColumn
            Get
                ' If AllowDBNull is False on this column, assigning DBNull.Value throws
                ' NoNullAllowedException and the row keeps its value.
                Return Me.dcVarDimCod03
            End Get
        End Property
        ''' <summary>
        ''' FlagCod03 sits between the Cod and Val columns of pair 03 in this listing. That
        ''' placement has no effect on the table layout.
        ''' </summary>
        Public ReadOnly Property FlagCod03Column() As DataColumn
            Get
                ' With Option Strict Off, If row(FlagCod03Column) Then converts the Object to
                ' Boolean at run time. A DBNull stored there throws InvalidCastException instead
                ' of being treated as False.
                Return Me.dcFlagCod03
            End Get
        End Property
        ''' <summary>
        ''' Val03 still pairs with Cod03 by suffix, even though FlagCod03 sits between them here.
        ''' </summary>
        Public ReadOnly Property VarDimVal03Column() As DataColumn
            Get
                ' Writes through this column raise the table's ColumnChanging and ColumnChanged
                ' events. A handler can read e.ProposedValue before the value is stored.
                Return Me.dcVarDimVal03
            End Get
        End Property
        ''' <summary>
        ''' Suffix 04 here is unrelated to QuoLeaseBk_04. The two share digits only.
        ''' </summary>
        Public ReadOnly Property VarDimCod04Column() As DataColumn
            Get
                ' If the column's ReadOnly flag is set, assigning a value to a row that is already
                ' in the table throws ReadOnlyException.
                Return Me.dcVarDimCod04
            End Get
        End Property
        ''' <summary>
        ''' Within BeginEdit and EndEdit, a value written through this column is a proposed value
        ''' until EndEdit. CancelEdit discards it and restores the previous value.
        ''' </summary>
        Public ReadOnly Property VarDimVal04Column() As DataColumn
            Get
                ' RejectChanges on the row or table restores the Original value for this column
                ' along with every other column of that row.
                Return Me.dcVarDimVal04
            End Get
        End Property
        ''' <summary>
        ''' The column's Caption defaults to its ColumnName unless it is set. Bound grids show the
        ''' Caption, so renaming ColumnName alone can change what a user sees.
        ''' </summary>
        Public ReadOnly Property VarDimCod05Column() As DataColumn
            Get
                ' If the column stores strings and MaxLength is set, a longer string throws
                ' ArgumentException on assignment.
                Return Me.dcVarDimCod05
            End Get
        End Property
        ''' <summary>
        ''' The Val05 value must be written with the Cod05 code. Writing only one side leaves the
        ''' pair half filled, and nothing here stops that.
        ''' </summary>
        Public ReadOnly Property VarDimVal05Column() As DataColumn
            Get
                ' row.IsNull(VarDimVal05Column) and row(VarDimVal05Column) Is DBNull.Value give
                ' the same answer. IsNull avoids boxing a comparison through Object.
                Return Me.dcVarDimVal05
            End Get
        End Property
        ''' <summary>
        ''' DataView.Sort and RowFilter also take names. Build them from
        ''' VarDimCod06Column.ColumnName so a rename does not break them silently.
        ''' </summary>
        Public ReadOnly Property VarDimCod06Column() As DataColumn
            Get
                ' After Columns.Remove, this field still holds the removed object, but its Table
                ' property is Nothing. Indexing a row with it then throws ArgumentException.
                Return Me.dcVarDimCod06
            End Get
        End Property
        ''' <summary>
        ''' Because the same instance is shared, setting DefaultValue on it affects every row
        ''' created later with NewRow on this table. Rows already in the table keep their values.
        ''' </summary>
        Public ReadOnly Property VarDimVal06Column() As DataColumn
            Get
                ' Changing DataType on this column once the table holds rows throws
                ' ArgumentException, so type changes belong before any data is loaded.
                Return Me.dcVarDimVal06
            End Get
        End Property
        ''' <summary>
        ''' DataTable.Merge and ImportRow match columns by ColumnName, not by these objects. A
        ''' rename must be mirrored in any table merged into this one.
        ''' </summary>
        Public ReadOnly Property VarDimCod07Column() As DataColumn
            Get
                ' WriteXml uses ColumnName as the element or attribute name. The name returned
                ' through this object therefore fixes the shape of the XML.
                Return Me.dcVarDimCod07
            End Get
        End Property
        ''' <summary>
        ''' Under Option Strict Off, comparing row(VarDimVal07Column) = 0 when the row holds DBNull
        ''' throws InvalidCastException, because = is not defined for DBNull and Integer.
        ''' </summary>
        Public ReadOnly Property VarDimVal07Column() As DataColumn
            Get
                ' A DataTable supports concurrent reads. Writes through this column from several
                ' threads need a lock held by the caller.
                Return Me.dcVarDimVal07
            End Get
        End Property
        ''' <summary>
        ''' Pair 08 is the last before the suffixes jump to 11.
        ''' </summary>
        Public ReadOnly Property VarDimCod08Column() As DataColumn
            Get
                ' GetChanges and HasChanges look at RowState, which any write through this column
                ' sets to Modified on an unchanged row.
                Return Me.dcVarDimCod08
            End Get
        End Property
        ''' <summary>
        ''' AcceptChanges copies the current value into the Original version, so a later read with
        ''' DataRowVersion.Original returns the value that was accepted.
        ''' </summary>
        Public ReadOnly Property VarDimVal08Column() As DataColumn
            Get
                ' Any Expression column that names VarDimVal08 is recomputed when this value
                ' changes. Reading it straight after the write already gives the new result.
                Return Me.dcVarDimVal08
            End Get
        End Property
        ''' <summary>
        ''' Pair 11 follows pair 08 directly in this listing.
        ''' </summary>
        Public ReadOnly Property VarDimCod11Column() As DataColumn
            Get
                ' Cod11 pairs only with Val11. There is no arithmetic relation between suffix
                ' numbers such as 08 and 11.
                Return Me.dcVarDimCod11
            End Get
        End Property
        ''' <summary>
        ''' Example: with Val11 holding 250 and a DBNull in Val12, CDec(row(VarDimVal11Column))
        ''' gives 250, while CDec(row(VarDimVal12Column)) throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property VarDimVal11Column() As DataColumn
            Get
                ' The boxed Object from row(VarDimVal11Column) must be converted before any
                ' arithmetic under Option Strict Off. Otherwise late binding picks the operator at
                ' run time.
                Return Me.dcVarDimVal11
            End Get
        End Property
        ''' <summary>
        ''' Cod12 is listed before FlagIrapVirtuale10 and Val12 after it. Pair them by suffix, not
        ''' by position.
        ''' </summary>
        Public ReadOnly Property VarDimCod12Column() As DataColumn
            Get
                ' row.HasVersion(DataRowVersion.Proposed) is True only during an edit. Reading
                ' this column with that version outside an edit throws.
                Return Me.dcVarDimCod12
            End Get
        End Property
        ''' <summary>
        ''' Its suffix 10 does not match the 12 pair it is listed between. Nothing in this accessor
        ''' ties it to either pair, so treat the neighbouring properties as unrelated.
        ''' </summary>
        Public ReadOnly Property FlagIrapVirtuale10Column() As DataColumn
            Get
                ' If this flag column stores Boolean, assigning the string "True" converts. A
                ' string such as "si" cannot be converted, so the write throws.
                Return Me.dcFlagIrapVirtuale10
            End Get
        End Property
        ''' <summary>
        ''' Val12 pairs with Cod12, two lines up in this listing.
        ''' </summary>
        Public ReadOnly Property VarDimVal12Column() As DataColumn
            Get
                ' This returns the same object on every call, so
                ' ReferenceEquals(table.VarDimVal12Column, table.VarDimVal12Column) is True.
                Return Me.dcVarDimVal12
            End Get
        End Property
        ''' <summary>
        ''' Pair 13 starts a run of consecutive suffixes that continues to 22.
        ''' </summary>
        Public ReadOnly Property VarDimCod13Column() As DataColumn
            Get
                ' Setting a value equal to the current one still goes through the ColumnChanging
                ' event, so handlers must not assume the value differs.
                Return Me.dcVarDimCod13
            End Get
        End Property
        ''' <summary>
        ''' Reading Val13 from a Detached row, before Rows.Add, returns the values set since NewRow.
        ''' </summary>
        Public ReadOnly Property VarDimVal13Column() As DataColumn
            Get
                ' Columns.IndexOf(VarDimVal13Column) returns its ordinal, or -1 once the column is
                ' removed from the table.
                Return Me.dcVarDimVal13
            End Get
        End Property
        ''' <summary>
        ''' Pair 14 uses the same Cod and Val layout as the pairs around it.
        ''' </summary>
        Public ReadOnly Property VarDimCod14Column() As DataColumn
            Get
                ' A DataRelation or Constraint built on this column holds the same object.
                ' Removing the column while one of them exists throws ArgumentException.
                Return Me.dcVarDimCod14
            End Get
        End Property
        ''' <summary>
        ''' Example: writing 14.5 into Val14 and then reading it gives 14.5 only if DataType can
        ''' hold fractions. An Integer DataType stores a whole number.
        ''' </summary>
        Public ReadOnly Property VarDimVal14Column() As DataColumn
            Get
                ' DataRow.Item returns DBNull.Value, not Nothing, for an empty cell, so the test
                ' is Is DBNull.Value.
                Return Me.dcVarDimVal14
            End Get
        End Property
        ''' <summary>
        ''' Pair 15 follows the same suffix rule.
        ''' </summary>
        Public ReadOnly Property VarDimCod15Column() As DataColumn
            Get
                ' The object returned here is safe to use as a Dictionary key, because DataColumn
                ' uses reference equality and the instance does not change between calls.
                Return Me.dcVarDimCod15
            End Get
        End Property
        ''' <summary>
        ''' Val15 is read and written together with Cod15.
        ''' </summary>
        Public ReadOnly Property VarDimVal15Column() As DataColumn
            Get
                ' Under Option Strict Off, assigning row(VarDimVal15Column) to a Decimal variable
                ' converts silently. A string cell such as "abc" throws InvalidCastException at
                ' that line.
                Return Me.dcVarDimVal15
            End Get
        End Property
        ''' <summary>
        ''' Pair 16 continues the run of consecutive suffixes.
        ''' </summary>
        Public ReadOnly Property VarDimCod16Column() As DataColumn
            Get
                ' A Select filter such as "VarDimCod16 = 'X'" uses the name. Quote string values,
                ' because an unquoted value is read as a column name.
                Return Me.dcVarDimCod16
            End Get
        End Property
        ''' <summary>
        ''' Val16 pairs with Cod16 by suffix.
        ''' </summary>
        Public ReadOnly Property VarDimVal16Column() As DataColumn
            Get
                ' Loading rows with LoadDataRow or Load fills this column by position or by name,
                ' as those methods define. The accessor plays no part in it.
                Return Me.dcVarDimVal16
            End Get
        End Property
        ''' <summary>
        ''' Pair 17 follows the same layout.
        ''' </summary>
        Public ReadOnly Property VarDimCod17Column() As DataColumn
            Get
                ' BeginLoadData turns off constraint checks and notifications. Values written
                ' through this column during loading are checked again at EndLoadData.
                Return Me.dcVarDimCod17
            End Get
        End Property
        ''' <summary>
        ''' Val17 pairs with Cod17.
        ''' </summary>
        Public ReadOnly Property VarDimVal17Column() As DataColumn
            Get
                ' A failed EndLoadData check leaves the table with errors on rows.
                ' row.GetColumnError(VarDimVal17Column) returns the message for this cell.
                Return Me.dcVarDimVal17
            End Get
        End Property
        ''' <summary>
        ''' Pair 18 follows the same layout.
        ''' </summary>
        Public ReadOnly Property VarDimCod18Column() As DataColumn
            Get
                ' row.SetColumnError(VarDimCod18Column, text) marks this cell. HasErrors then
                ' becomes True for the row and the table.
                Return Me.dcVarDimCod18
            End Get
        End Property
        ''' <summary>
        ''' Val18 pairs with Cod18.
        ''' </summary>
        Public ReadOnly Property VarDimVal18Column() As DataColumn
            Get
                ' ClearErrors on the row removes the errors set on this column along with all
                ' others on that row.
                Return Me.dcVarDimVal18
            End Get
        End Property
        ''' <summary>
        ''' Pair 19 follows the same layout.
        ''' </summary>
        Public ReadOnly Property VarDimCod19Column() As DataColumn
            Get
                ' The returned object's Ordinal can change if columns before it are removed, so
                ' store the object and not the ordinal.
                Return Me.dcVarDimCod19
            End Get
        End Property
        ''' <summary>
        ''' Val19 pairs with Cod19.
        ''' </summary>
        Public ReadOnly Property VarDimVal19Column() As DataColumn
            Get
                ' Example: with 10, 20 and DBNull in three rows, Compute("Avg(" &
                ' VarDimVal19Column.ColumnName & ")", "") gives 15, because the DBNull row is
                ' skipped.
                Return Me.dcVarDimVal19
            End Get
        End Property
        ''' <summary>
        ''' Pair 20 follows the same layout.
        ''' </summary>
        Public ReadOnly Property VarDimCod20Column() As DataColumn
            Get
                ' Count in Compute also skips DBNull. Three rows with one empty Cod20 give a Count
                ' of 2.
                Return Me.dcVarDimCod20
            End Get
        End Property
        ''' <summary>
        ''' Val20 pairs with Cod20.
        ''' </summary>
        Public ReadOnly Property VarDimVal20Column() As DataColumn
            Get
                ' Setting the Expression on this column makes it computed and read-only for row
                ' writes, as with the TOT columns.
                Return Me.dcVarDimVal20
            End Get
        End Property
        ''' <summary>
        ''' Pair 21 follows the same layout.
        ''' </summary>
        Public ReadOnly Property VarDimCod21Column() As DataColumn
            Get
                ' DataView.Find needs the view sorted by the searched column, so Sort must name
                ' VarDimCod21 first.
                Return Me.dcVarDimCod21
            End Get
        End Property
        ''' <summary>
        ''' Val21 pairs with Cod21.
        ''' </summary>
        Public ReadOnly Property VarDimVal21Column() As DataColumn
            Get
                ' Min and Max in Compute also skip DBNull. Over values 5, DBNull and 3, Min gives
                ' 3.
                Return Me.dcVarDimVal21
            End Get
        End Property
        ''' <summary>
        ''' Pair 22 is the last before the jump to 24.
        ''' </summary>
        Public ReadOnly Property VarDimCod22Column() As DataColumn
            Get
                ' Cod22 and Val22 are written together.
                Return Me.dcVarDimCod22
            End Get
        End Property
        ''' <summary>
        ''' Val22 pairs with Cod22.
        ''' </summary>
        Public ReadOnly Property VarDimVal22Column() As DataColumn
            Get
                ' Max over no matching rows returns DBNull, so convert the result only after a
                ' DBNull test.
                Return Me.dcVarDimVal22
            End Get
        End Property
        ''' <summary>
        ''' VarDimCod24 is listed on its own, followed directly by the 25 pair.
        ''' </summary>
        Public ReadOnly Property VarDimCod24Column() As DataColumn
            Get
                ' Cod24 has no Val24 partner in this listing, so a loop over pairs must not look
                ' for one.
                Return Me.dcVarDimCod24
            End Get
        End Property
        ''' <summary>
        ''' Pair 25 follows Cod24 directly.
        ''' </summary>
        Public ReadOnly Property VarDimCod25Column() As DataColumn
            Get
                ' Cod25 pairs with Val25 by suffix. Cod24 sits next to it but does not pair with
                ' it.
                Return Me.dcVarDimCod25
            End Get
        End Property
        ''' <summary>
        ''' Val25 pairs with Cod25.
        ''' </summary>
        Public ReadOnly Property VarDimVal25Column() As DataColumn
            Get
                ' Under Option Strict Off, row(VarDimVal25Column) * 2 uses late binding. A DBNull
                ' cell throws, as with + and =.
                Return Me.dcVarDimVal25
            End Get
        End Property
        ''' <summary>
        ''' Pair 27 follows pair 25, so suffix 26 is absent.
        ''' </summary>
        Public ReadOnly Property VarDimCod27Column() As DataColumn
            Get
                ' Cod27 is read and written with Val27.
                Return Me.dcVarDimCod27
            End Get
        End Property
        ''' <summary>
        ''' Val27 pairs with Cod27.
        ''' </summary>
        Public ReadOnly Property VarDimVal27Column() As DataColumn
            Get
                ' A DataView over the table exposes this column by name through DataRowView. The
                ' object itself still indexes the underlying row through DataRowView.Row.
                Return Me.dcVarDimVal27
            End Get
        End Property
        ''' <summary>
        ''' Pair 28 continues from 27.
        ''' </summary>
        Public ReadOnly Property VarDimCod28Column() As DataColumn
            Get
                ' Cod28 pairs with Val28.
                Return Me.dcVarDimCod28
            End Get
        End Property
        ''' <summary>
        ''' Val28 pairs with Cod28.
        ''' </summary>
        Public ReadOnly Property VarDimVal28Column() As DataColumn
            Get
                ' RowState stays Added for a new row however often this column is written, until
                ' AcceptChanges.
                Return Me.dcVarDimVal28
            End Get
        End Property
        ''' <summary>
        ''' Pair 29 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod29Column() As DataColumn
            Get
                ' Cod29 pairs with Val29.
                Return Me.dcVarDimCod29
            End Get
        End Property
        ''' <summary>
        ''' Val29 pairs with Cod29.
        ''' </summary>
        Public ReadOnly Property VarDimVal29Column() As DataColumn
            Get
                ' Writing DBNull.Value here is allowed only while AllowDBNull is True.
                Return Me.dcVarDimVal29
            End Get
        End Property
        ''' <summary>
        ''' Pair 30 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod30Column() As DataColumn
            Get
                ' Cod30 pairs with Val30.
                Return Me.dcVarDimCod30
            End Get
        End Property
        ''' <summary>
        ''' Val30 pairs with Cod30.
        ''' </summary>
        Public ReadOnly Property VarDimVal30Column() As DataColumn
            Get
                ' Example: Compute("Sum(" & VarDimVal30Column.ColumnName & ")", "VarDimCod30 =
                ' 'A'") sums only the rows whose code is A. With values 5 and 7 in such rows, the
                ' result is 12.
                Return Me.dcVarDimVal30
            End Get
        End Property
        ''' <summary>
        ''' Pair 31 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod31Column() As DataColumn
            Get
                ' Cod31 pairs with Val31.
                Return Me.dcVarDimCod31
            End Get
        End Property
        ''' <summary>
        ''' Val31 pairs with Cod31.
        ''' </summary>
        Public ReadOnly Property VarDimVal31Column() As DataColumn
            Get
                ' Read this value through the row, not through a cached copy. A later edit or
                ' RejectChanges changes what the row returns.
                Return Me.dcVarDimVal31
            End Get
        End Property
        ''' <summary>
        ''' Pair 32 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod32Column() As DataColumn
            Get
                ' Cod32 pairs with Val32.
                Return Me.dcVarDimCod32
            End Get
        End Property
        ''' <summary>
        ''' Val32 pairs with Cod32.
        ''' </summary>
        Public ReadOnly Property VarDimVal32Column() As DataColumn
            Get
                ' DataTable.Clone and Copy build new DataColumn objects. Use the accessors of the
                ' table that owns the rows.
                Return Me.dcVarDimVal32
            End Get
        End Property
        ''' <summary>
        ''' Pair 33 has FlagIrapCod33 listed between its Cod and Val columns.
        ''' </summary>
        Public ReadOnly Property VarDimCod33Column() As DataColumn
            Get
                ' Cod33 pairs with Val33, not with FlagIrapCod33.
                Return Me.dcVarDimCod33
            End Get
        End Property
        ''' <summary>
        ''' FlagIrapCod33 is listed between VarDimCod33 and VarDimVal33. Its place in the listing
        ''' carries no link to the pair.
        ''' </summary>
        Public ReadOnly Property FlagIrapCod33Column() As DataColumn
            Get
                ' If this flag column stores Boolean, under Option Strict Off If
                ' row(FlagIrapCod33Column) Then throws InvalidCastException on DBNull. Test IsNull
                ' first.
                Return Me.dcFlagIrapCod33
            End Get
        End Property
        ''' <summary>
        ''' Val33 pairs with Cod33.
        ''' </summary>
        Public ReadOnly Property VarDimVal33Column() As DataColumn
            Get
                ' The value read here belongs to the row used to index it. Each row of the table
                ' has its own cell for this column.
                Return Me.dcVarDimVal33
            End Get
        End Property
        ''' <summary>
        ''' Pair 34 is followed by a jump to 37.
        ''' </summary>
        Public ReadOnly Property VarDimCod34Column() As DataColumn
            Get
                ' Cod34 pairs with Val34.
                Return Me.dcVarDimCod34
            End Get
        End Property
        ''' <summary>
        ''' Val34 pairs with Cod34.
        ''' </summary>
        Public ReadOnly Property VarDimVal34Column() As DataColumn
            Get
                ' Suffixes 35 and 36 have no pair in this listing.
                Return Me.dcVarDimVal34
            End Get
        End Property
        ''' <summary>
        ''' Pair 37 follows pair 34.
        ''' </summary>
        Public ReadOnly Property VarDimCod37Column() As DataColumn
            Get
                ' Cod37 pairs with Val37.
                Return Me.dcVarDimCod37
            End Get
        End Property
        ''' <summary>
        ''' Val37 pairs with Cod37.
        ''' </summary>
        Public ReadOnly Property VarDimVal37Column() As DataColumn
            Get
                ' Pair 40 comes next, so suffixes 38 and 39 are absent.
                Return Me.dcVarDimVal37
            End Get
        End Property
        ''' <summary>
        ''' Pair 40 begins a run of 40 to 42.
        ''' </summary>
        Public ReadOnly Property VarDimCod40Column() As DataColumn
            Get
                ' Cod40 pairs with Val40.
                Return Me.dcVarDimCod40
            End Get
        End Property
        ''' <summary>
        ''' Val40 pairs with Cod40.
        ''' </summary>
        Public ReadOnly Property VarDimVal40Column() As DataColumn
            Get
                ' A row filter on this column compares by the column's DataType. A string column
                ' sorts "10" before "9".
                Return Me.dcVarDimVal40
            End Get
        End Property
        ''' <summary>
        ''' Pair 41 has FlagVarDimVal41 listed between its Cod and Val columns.
        ''' </summary>
        Public ReadOnly Property VarDimCod41Column() As DataColumn
            Get
                ' Cod41 pairs with Val41.
                Return Me.dcVarDimCod41
            End Get
        End Property
        ''' <summary>
        ''' FlagVarDimVal41 is listed between VarDimCod41 and VarDimVal41. Its place in the listing
        ''' carries no link to the pair.
        ''' </summary>
        Public ReadOnly Property FlagVarDimVal41Column() As DataColumn
            Get
                ' Setting this flag does not change VarDimVal41 through this accessor. The caller
                ' must keep the two consistent.
                Return Me.dcFlagVarDimVal41
            End Get
        End Property
        ''' <summary>
        ''' Val41 pairs with Cod41.
        ''' </summary>
        Public ReadOnly Property VarDimVal41Column() As DataColumn
            Get
                ' This is the same object on every call, so a handler can test e.Column Is
                ' VarDimVal41Column.
                Return Me.dcVarDimVal41
            End Get
        End Property
        ''' <summary>
        ''' Pair 42 is followed by a jump to 46.
        ''' </summary>
        Public ReadOnly Property VarDimCod42Column() As DataColumn
            Get
                ' Cod42 pairs with Val42.
                Return Me.dcVarDimCod42
            End Get
        End Property
        ''' <summary>
        ''' Val42 pairs with Cod42.
        ''' </summary>
        Public ReadOnly Property VarDimVal42Column() As DataColumn
            Get
                ' Suffixes 43 to 45 have no pair in this listing.
                Return Me.dcVarDimVal42
            End Get
        End Property
        ''' <summary>
        ''' Pair 46 begins a run from 46 to 50.
        ''' </summary>
        Public ReadOnly Property VarDimCod46Column() As DataColumn
            Get
                ' Cod46 pairs with Val46.
                Return Me.dcVarDimCod46
            End Get
        End Property
        ''' <summary>
        ''' Val46 pairs with Cod46.
        ''' </summary>
        Public ReadOnly Property VarDimVal46Column() As DataColumn
            Get
                ' Compute over this column sees only rows that are not Deleted, so deleted rows
                ' drop out of a Sum.
                Return Me.dcVarDimVal46
            End Get
        End Property
        ''' <summary>
        ''' Pair 47 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod47Column() As DataColumn
            Get
                ' Cod47 pairs with Val47.
                Return Me.dcVarDimCod47
            End Get
        End Property
        ''' <summary>
        ''' Val47 pairs with Cod47.
        ''' </summary>
        Public ReadOnly Property VarDimVal47Column() As DataColumn
            Get
                ' The accessor does no rounding. Any rounding comes from the column's DataType or
                ' from the code that writes.
                Return Me.dcVarDimVal47
            End Get
        End Property
        ''' <summary>
        ''' Pair 48 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod48Column() As DataColumn
            Get
                ' Cod48 pairs with Val48.
                Return Me.dcVarDimCod48
            End Get
        End Property
        ''' <summary>
        ''' Val48 pairs with Cod48.
        ''' </summary>
        Public ReadOnly Property VarDimVal48Column() As DataColumn
            Get
                ' Under Option Strict Off, a String variable assigned from this cell holds the
                ' converted text, while a DBNull cell throws.
                Return Me.dcVarDimVal48
            End Get
        End Property
        ''' <summary>
        ''' Pair 49 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod49Column() As DataColumn
            Get
                ' Cod49 pairs with Val49.
                Return Me.dcVarDimCod49
            End Get
        End Property
        ''' <summary>
        ''' Val49 pairs with Cod49.
        ''' </summary>
        Public ReadOnly Property VarDimVal49Column() As DataColumn
            Get
                ' A Select filter on this column uses its ColumnName, as in
                ' Select(VarDimVal49Column.ColumnName & " > 0").
                Return Me.dcVarDimVal49
            End Get
        End Property
        ''' <summary>
        ''' Pair 50 ends the run before the jump to 52.
        ''' </summary>
        Public ReadOnly Property VarDimCod50Column() As DataColumn
            Get
                ' Cod50 pairs with Val50.
                Return Me.dcVarDimCod50
            End Get
        End Property
        ''' <summary>
        ''' Val50 pairs with Cod50.
        ''' </summary>
        Public ReadOnly Property VarDimVal50Column() As DataColumn
            Get
                ' Suffix 51 has no pair in this listing.
                Return Me.dcVarDimVal50
            End Get
        End Property
        ''' <summary>
        ''' Pair 52 begins a short run of 52 and 53.
        ''' </summary>
        Public ReadOnly Property VarDimCod52Column() As DataColumn
            Get
                ' Cod52 pairs with Val52.
                Return Me.dcVarDimCod52
            End Get
        End Property
        ''' <summary>
        ''' Val52 pairs with Cod52.
        ''' </summary>
        Public ReadOnly Property VarDimVal52Column() As DataColumn
            Get
                ' row(VarDimVal52Column) = Nothing with Option Strict Off stores whatever the
                ' column's conversion of Nothing gives. Use DBNull.Value to mean empty.
                Return Me.dcVarDimVal52
            End Get
        End Property
        ''' <summary>
        ''' Pair 53 is followed by a jump to 55.
        ''' </summary>
        Public ReadOnly Property VarDimCod53Column() As DataColumn
            Get
                ' Cod53 pairs with Val53.
                Return Me.dcVarDimCod53
            End Get
        End Property
        ''' <summary>
        ''' Val53 pairs with Cod53.
        ''' </summary>
        Public ReadOnly Property VarDimVal53Column() As DataColumn
            Get
                ' Suffix 54 has no pair in this listing.
                Return Me.dcVarDimVal53
            End Get
        End Property
        ''' <summary>
        ''' Pair 55 begins a run from 55 to 65.
        ''' </summary>
        Public ReadOnly Property VarDimCod55Column() As DataColumn
            Get
                ' Cod55 pairs with Val55.
                Return Me.dcVarDimCod55
            End Get
        End Property
        ''' <summary>
        ''' Val55 pairs with Cod55.
        ''' </summary>
        Public ReadOnly Property VarDimVal55Column() As DataColumn
            Get
                ' Example: if Val55 holds 300 and AcceptChanges follows, writing 320 leaves 300 in
                ' the Original version and 320 in Current until the next AcceptChanges.
                Return Me.dcVarDimVal55
            End Get
        End Property
        ''' <summary>
        ''' Pair 56 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod56Column() As DataColumn
            Get
                ' Cod56 pairs with Val56.
                Return Me.dcVarDimCod56
            End Get
        End Property
        ''' <summary>
        ''' Val56 pairs with Cod56.
        ''' </summary>
        Public ReadOnly Property VarDimVal56Column() As DataColumn
            Get
                ' RejectChanges in the 300 to 320 case would restore 300 for this column too.
                Return Me.dcVarDimVal56
            End Get
        End Property
        ''' <summary>
        ''' Pair 57 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod57Column() As DataColumn
            Get
                ' Cod57 pairs with Val57.
                Return Me.dcVarDimCod57
            End Get
        End Property
        ''' <summary>
        ''' Val57 pairs with Cod57.
        ''' </summary>
        Public ReadOnly Property VarDimVal57Column() As DataColumn
            Get
                ' Writes inside a DataRow.BeginEdit block are not checked against constraints
                ' until EndEdit.
                Return Me.dcVarDimVal57
            End Get
        End Property
        ''' <summary>
        ''' Pair 58 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod58Column() As DataColumn
            Get
                ' Cod58 pairs with Val58.
                Return Me.dcVarDimCod58
            End Get
        End Property
        ''' <summary>
        ''' Val58 pairs with Cod58.
        ''' </summary>
        Public ReadOnly Property VarDimVal58Column() As DataColumn
            Get
                ' A code in Cod58 with an empty Val58 is allowed by the accessor. Nothing here
                ' checks that both sides are set.
                Return Me.dcVarDimVal58
            End Get
        End Property
        ''' <summary>
        ''' Pair 59 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod59Column() As DataColumn
            Get
                ' Cod59 pairs with Val59.
                Return Me.dcVarDimCod59
            End Get
        End Property
        ''' <summary>
        ''' Val59 pairs with Cod59.
        ''' </summary>
        Public ReadOnly Property VarDimVal59Column() As DataColumn
            Get
                ' A DataView RowFilter naming this column is evaluated again as rows change, so a
                ' view filtered on it updates after each write.
                Return Me.dcVarDimVal59
            End Get
        End Property
        ''' <summary>
        ''' Pair 60 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod60Column() As DataColumn
            Get
                ' Cod60 pairs with Val60.
                Return Me.dcVarDimCod60
            End Get
        End Property
        ''' <summary>
        ''' Val60 pairs with Cod60.
        ''' </summary>
        Public ReadOnly Property VarDimVal60Column() As DataColumn
            Get
                ' Compute over a DataView is not available, so filtering happens through the
                ' second Compute argument.
                Return Me.dcVarDimVal60
            End Get
        End Property
        ''' <summary>
        ''' Pair 61 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod61Column() As DataColumn
            Get
                ' Cod61 pairs with Val61.
                Return Me.dcVarDimCod61
            End Get
        End Property
        ''' <summary>
        ''' Val61 pairs with Cod61.
        ''' </summary>
        Public ReadOnly Property VarDimVal61Column() As DataColumn
            Get
                ' A write raises RowChanged with DataRowAction.Change after EndEdit, or right
                ' after the write when no edit is open.
                Return Me.dcVarDimVal61
            End Get
        End Property
        ''' <summary>
        ''' Pair 62 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod62Column() As DataColumn
            Get
                ' Cod62 pairs with Val62.
                Return Me.dcVarDimCod62
            End Get
        End Property
        ''' <summary>
        ''' Val62 pairs with Cod62.
        ''' </summary>
        Public ReadOnly Property VarDimVal62Column() As DataColumn
            Get
                ' A ColumnChanging handler may replace e.ProposedValue, and the row then stores
                ' the replacement.
                Return Me.dcVarDimVal62
            End Get
        End Property
        ''' <summary>
        ''' Pair 63 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod63Column() As DataColumn
            Get
                ' Cod63 pairs with Val63.
                Return Me.dcVarDimCod63
            End Get
        End Property
        ''' <summary>
        ''' Val63 pairs with Cod63.
        ''' </summary>
        Public ReadOnly Property VarDimVal63Column() As DataColumn
            Get
                ' Throwing from a ColumnChanging handler stops the write, and the row keeps its
                ' old value in this column.
                Return Me.dcVarDimVal63
            End Get
        End Property
        ''' <summary>
        ''' Pair 64 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod64Column() As DataColumn
            Get
                ' Cod64 pairs with Val64.
                Return Me.dcVarDimCod64
            End Get
        End Property
        ''' <summary>
        ''' Val64 pairs with Cod64.
        ''' </summary>
        Public ReadOnly Property VarDimVal64Column() As DataColumn
            Get
                ' The field read is not synchronized. Another thread replacing columns while this
                ' runs needs a lock held by the caller.
                Return Me.dcVarDimVal64
            End Get
        End Property
        ''' <summary>
        ''' Pair 65 is followed by a jump to 70.
        ''' </summary>
        Public ReadOnly Property VarDimCod65Column() As DataColumn
            Get
                ' Cod65 pairs with Val65.
                Return Me.dcVarDimCod65
            End Get
        End Property
        ''' <summary>
        ''' Val65 pairs with Cod65.
        ''' </summary>
        Public ReadOnly Property VarDimVal65Column() As DataColumn
            Get
                ' Suffixes 66 to 69 have no pair in this listing.
                Return Me.dcVarDimVal65
            End Get
        End Property
        ''' <summary>
        ''' Pair 70 begins a run of 70 and 71.
        ''' </summary>
        Public ReadOnly Property VarDimCod70Column() As DataColumn
            Get
                ' Cod70 pairs with Val70.
                Return Me.dcVarDimCod70
            End Get
        End Property
        ''' <summary>
        ''' Val70 pairs with Cod70.
        ''' </summary>
        Public ReadOnly Property VarDimVal70Column() As DataColumn
            Get
                ' Merge brings in this column's values by ColumnName. The object returned here is
                ' not consulted.
                Return Me.dcVarDimVal70
            End Get
        End Property
        ''' <summary>
        ''' Pair 71 is followed by a jump to 73.
        ''' </summary>
        Public ReadOnly Property VarDimCod71Column() As DataColumn
            Get
                ' Cod71 pairs with Val71.
                Return Me.dcVarDimCod71
            End Get
        End Property
        ''' <summary>
        ''' Val71 pairs with Cod71.
        ''' </summary>
        Public ReadOnly Property VarDimVal71Column() As DataColumn
            Get
                ' Suffix 72 has no pair in this listing.
                Return Me.dcVarDimVal71
            End Get
        End Property
        ''' <summary>
        ''' Pair 73 is followed by a jump to 75.
        ''' </summary>
        Public ReadOnly Property VarDimCod73Column() As DataColumn
            Get
                ' Cod73 pairs with Val73.
                Return Me.dcVarDimCod73
            End Get
        End Property
        ''' <summary>
        ''' Val73 pairs with Cod73.
        ''' </summary>
        Public ReadOnly Property VarDimVal73Column() As DataColumn
            Get
                ' Suffix 74 has no pair in this listing.
                Return Me.dcVarDimVal73
            End Get
        End Property
        ''' <summary>
        ''' Pair 75 begins a run from 75 to 78.
        ''' </summary>
        Public ReadOnly Property VarDimCod75Column() As DataColumn
            Get
                ' Cod75 pairs with Val75.
                Return Me.dcVarDimCod75
            End Get
        End Property
        ''' <summary>
        ''' Val75 pairs with Cod75.
        ''' </summary>
        Public ReadOnly Property VarDimVal75Column() As DataColumn
            Get
                ' GetChanges copies rows into a new table whose columns are new objects, so this
                ' accessor cannot index that copy.
                Return Me.dcVarDimVal75
            End Get
        End Property
        ''' <summary>
        ''' Pair 76 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod76Column() As DataColumn
            Get
                ' Cod76 pairs with Val76.
                Return Me.dcVarDimCod76
            End Get
        End Property
        ''' <summary>
        ''' Val76 pairs with Cod76.
        ''' </summary>
        Public ReadOnly Property VarDimVal76Column() As DataColumn
            Get
                ' The Rows of a GetChanges copy are read through that copy's own columns or by
                ' name.
                Return Me.dcVarDimVal76
            End Get
        End Property
        ''' <summary>
        ''' Pair 77 continues the run.
        ''' </summary>
        Public ReadOnly Property VarDimCod77Column() As DataColumn
            Get
                ' Cod77 pairs with Val77.
                Return Me.dcVarDimCod77
            End Get
        End Property
        ''' <summary>
        ''' Val77 pairs with Cod77.
        ''' </summary>
        Public ReadOnly Property VarDimVal77Column() As DataColumn
            Get
                ' ImportRow copies this cell by ColumnName, together with the row's RowState and
                ' versions.
                Return Me.dcVarDimVal77
            End Get
        End Property
        ''' <summary>
        ''' Pair 78 is followed by a jump to 99.
        ''' </summary>
        Public ReadOnly Property VarDimCod78Column() As DataColumn
            Get
                ' Cod78 pairs with Val78.
                Return Me.dcVarDimCod78
            End Get
        End Property
        ''' <summary>
        ''' Val78 pairs with Cod78.
        ''' </summary>
        Public ReadOnly Property VarDimVal78Column() As DataColumn
            Get
                ' Suffixes 79 to 98 have no pair in this listing.
                Return Me.dcVarDimVal78
            End Get
        End Property
        ''' <summary>
        ''' Pair 99 is the last of the Cod/Val pairs.
        ''' </summary>
        Public ReadOnly Property VarDimCod99Column() As DataColumn
            Get
                ' Cod99 pairs with Val99.
                Return Me.dcVarDimCod99
            End Get
        End Property
        ''' <summary>
        ''' Val99 pairs with Cod99.
        ''' </summary>
        Public ReadOnly Property VarDimVal99Column() As DataColumn
            Get
                ' A total that is kept by hand must include Val99 along with the lower suffixes.
                ' Nothing here sums them.
                Return Me.dcVarDimVal99
            End Get
        End Property
        ''' <summary>
        ''' These TOT accessors only hand out the column. If a TOT column carries an Expression,
        ''' ADO.NET treats it as read-only, and assigning a row value through it throws. Check the
        ''' column's Expression before writing.
        ''' </summary>
        Public ReadOnly Property AltreVarDimTOTColumn() As DataColumn
            Get
                ' If AltreVarDimTOT has no Expression, it holds only what code writes to it, and
                ' it is not updated when the Val columns change.
                Return Me.dcAltreVarDimTOT
            End Get
        End Property
        ''' <summary>
        ''' VarDimTOT and AltreVarDimTOT are separate columns, and a write to one never updates the
        ''' other here.
        ''' </summary>
        Public ReadOnly Property VarDimTOTColumn() As DataColumn
            Get
                ' Example: if VarDimTOT carries an Expression summing two columns that hold 100
                ' and 50, it reads 150, and changing the 50 to 70 makes it read 170 on the next
                ' read.
                Return Me.dcVarDimTOT
            End Get
        End Property
        ''' <summary>
        ''' With Option Strict Off, a value read through any of these columns comes back as Object
        ''' and is converted implicitly on assignment. A DBNull in the row throws
        ''' InvalidCastException when converted to a numeric type, so test IsNull(column) first.
        ''' </summary>
        Public ReadOnly Property SommaAlgColumn() As DataColumn
            Get
                ' SommaAlg is a separate column. Its value depends only on what is written to it
                ' or on its own Expression.
                Return Me.dcSommaAlg
            End Get
        End Property
        ''' <summary>
        ''' S100_c2 is listed before S100_c1. Declaration order does not affect the column order in
        ''' the table.
        ''' </summary>
        Public ReadOnly Property S100_c2Column() As DataColumn
            Get
                ' S100_c2 and S100_c1 are independent columns, and neither is computed from the
                ' other here.
                Return Me.dcS100_c2
            End Get
        End Property
        ''' <summary>
        ''' S100_c1 is read and written on its own.
        ''' </summary>
        Public ReadOnly Property S100_c1Column() As DataColumn
            Get
                Return Me.dcS100_c1
            End Get
        End Property
        ''' <summary>
        ''' ReddPartAltro and RedPartAltroMin differ in their stem spelling, so search for each
        ''' exact name.
        ''' </summary>
        Public ReadOnly Property ReddPartAltroColumn() As DataColumn
            Get
                ' ReddPartAltro is read and written on its own.
                Return Me.dcReddPartAltro
            End Get
        End Property
        ''' <summary>
        ''' The stem starts with Red, not Redd, and the property must be called by that exact name.
        ''' </summary>
        Public ReadOnly Property RedPartAltroMinColumn() As DataColumn
            Get
                ' RedPartAltroMin is read and written on its own.
                Return Me.dcRedPartAltroMin
            End Get
        End Property
        ''' <summary>
        ''' ReddPart_c1 to c3 are listed ahead of ReddPart_TOT.
        ''' </summary>
        Public ReadOnly Property ReddPart_c1Column() As DataColumn
            Get
                ' ReddPart_c1 is read and written on its own.
                Return Me.dcReddPart_c1
            End Get
        End Property
        ''' <summary>
        ''' ReddPart_c2 is independent of c1 and c3.
        ''' </summary>
        Public ReadOnly Property ReddPart_c2Column() As DataColumn
            Get
                ' ReddPart_c2 is read and written on its own.
                Return Me.dcReddPart_c2
            End Get
        End Property
        ''' <summary>
        ''' ReddPart_c3 is the last part before ReddPart_TOT.
        ''' </summary>
        Public ReadOnly Property ReddPart_c3Column() As DataColumn
            Get
                ' ReddPart_c3 is read and written on its own.
                Return Me.dcReddPart_c3
            End Get
        End Property
        ''' <summary>
        ''' The same Expression rule applies to ReddPart_TOT and PerdPart_TOT. If either is
        ''' computed, writing to it through this column throws.
        ''' </summary>
        Public ReadOnly Property ReddPart_TOTColumn() As DataColumn
            Get
                ' If ReddPart_TOT is computed, its value changes when a referenced column changes,
                ' without any write.
                Return Me.dcReddPart_TOT
            End Get
        End Property
        ''' <summary>
        ''' PerdPart has only c1 and c2 before its TOT, while ReddPart has c1 to c3.
        ''' </summary>
        Public ReadOnly Property PerdPart_c1Column() As DataColumn
            Get
                ' PerdPart_c1 is read and written on its own.
                Return Me.dcPerdPart_c1
            End Get
        End Property
        ''' <summary>
        ''' PerdPart_c2 is the last part before PerdPart_TOT.
        ''' </summary>
        Public ReadOnly Property PerdPart_c2Column() As DataColumn
            Get
                ' PerdPart_c2 is read and written on its own.
                Return Me.dcPerdPart_c2
            End Get
        End Property
        ''' <summary>
        ''' PerdPart_TOT follows its two parts in this listing.
        ''' </summary>
        Public ReadOnly Property PerdPart_TOTColumn() As DataColumn
            Get
                ' If PerdPart_TOT carries no Expression, it keeps its last written value when the
                ' parts change.
                Return Me.dcPerdPart_TOT
            End Get
        End Property
        ''' <summary>
        ''' PerditeNoComp stands alone, with no _c parts in this listing.
        ''' </summary>
        Public ReadOnly Property PerditeNoCompColumn() As DataColumn
            Get
                ' PerditeNoComp is read and written on its own.
                Return Me.dcPerditeNoComp
            End Get
        End Property
        ''' <summary>
        ''' ReddLordo_c2 has no ReddLordo_c1 in this listing.
        ''' </summary>
        Public ReadOnly Property ReddLordo_c2Column() As DataColumn
            Get
                ' ReddLordo_c2 is read and written on its own.
                Return Me.dcReddLordo_c2
            End Get
        End Property
        ''' <summary>
        ''' ErogLib_c1 and c2 are two independent columns.
        ''' </summary>
        Public ReadOnly Property ErogLib_c1Column() As DataColumn
            Get
                ' ErogLib_c1 is read and written on its own.
                Return Me.dcErogLib_c1
            End Get
        End Property
        ''' <summary>
        ''' ErogLib_c2 is independent of ErogLib_c1.
        ''' </summary>
        Public ReadOnly Property ErogLib_c2Column() As DataColumn
            Get
                ' ErogLib_c2 is read and written on its own.
                Return Me.dcErogLib_c2
            End Get
        End Property
        ''' <summary>
        ''' Writing row(RedditoColumn) = 1500 stores 1500 converted to this column's DataType. A
        ''' value that cannot be converted leaves the stored value unchanged.
        ''' </summary>
        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                ' Reddito is a single column with no suffixed parts in this listing.
                Return Me.dcReddito
            End Get
        End Property
        ''' <summary>
        ''' RitPrecC1, RitProvC1, RitAttC1 and RitBonifici are listed ahead of TotRitenuteC1.
        ''' </summary>
        Public ReadOnly Property RitPrecC1Column() As DataColumn
            Get
                ' RitPrecC1 is read and written on its own.
                Return Me.dcRitPrecC1
            End Get
        End Property
        ''' <summary>
        ''' RitProvC1 is independent of the other C1 withholding columns.
        ''' </summary>
        Public ReadOnly Property RitProvC1Column() As DataColumn
            Get
                ' RitProvC1 is read and written on its own.
                Return Me.dcRitProvC1
            End Get
        End Property
        ''' <summary>
        ''' RitAttC1 is independent of the other C1 withholding columns.
        ''' </summary>
        Public ReadOnly Property RitAttC1Column() As DataColumn
            Get
                ' RitAttC1 is read and written on its own.
                Return Me.dcRitAttC1
            End Get
        End Property
        ''' <summary>
        ''' RitBonifici has no C1 suffix, but it is listed with the C1 columns.
        ''' </summary>
        Public ReadOnly Property RitBonificiColumn() As DataColumn
            Get
                ' RitBonifici is read and written on its own.
                Return Me.dcRitBonifici
            End Get
        End Property
        ''' <summary>
        ''' TotRitenuteC1 is listed after the individual C1 withholding columns. Nothing in this
        ''' accessor keeps them in step, so any total must be kept current by the code that writes
        ''' the figures.
        ''' </summary>
        Public ReadOnly Property TotRitenuteC1Column() As DataColumn
            Get
                ' Example: with 100, 20, 30 and 50 in the four columns above, a hand-kept
                ' TotRitenuteC1 should read 200 after they are written. A stale total stays at its
                ' old value.
                Return Me.dcTotRitenuteC1
            End Get
        End Property
        ''' <summary>
        ''' ReddTrust_c1 to c3 are three independent columns.
        ''' </summary>
        Public ReadOnly Property ReddTrust_c1Column() As DataColumn
            Get
                ' ReddTrust_c1 is read and written on its own.
                Return Me.dcReddTrust_c1
            End Get
        End Property
        ''' <summary>
        ''' ReddTrust_c2 is independent of c1 and c3.
        ''' </summary>
        Public ReadOnly Property ReddTrust_c2Column() As DataColumn
            Get
                ' ReddTrust_c2 is read and written on its own.
                Return Me.dcReddTrust_c2
            End Get
        End Property
        ''' <summary>
        ''' ReddTrust_c3 is the last of the ReddTrust parts.
        ''' </summary>
        Public ReadOnly Property ReddTrust_c3Column() As DataColumn
            Get
                ' ReddTrust_c3 is read and written on its own.
                Return Me.dcReddTrust_c3
            End Get
        End Property
        ''' <summary>
        ''' Situazione stands alone, with no suffix.
        ''' </summary>
        Public ReadOnly Property SituazioneColumn() As DataColumn
            Get
                ' Situazione is read and written on its own.
                Return Me.dcSituazione
            End Get
        End Property
        ''' <summary>
        ''' The AV_ accessors come in C1 and Trust variants with the same stem. Pick the column by
        ''' full name, because the stems alone do not tell the two apart.
        ''' </summary>
        Public ReadOnly Property AV_CreFondC1Column() As DataColumn
            Get
                ' AV_CreFondC1 pairs in name with AV_CreFondTrust, listed next.
                Return Me.dcAV_CreFondC1
            End Get
        End Property
        ''' <summary>
        ''' AV_CreFondTrust is the Trust variant of the CreFond stem.
        ''' </summary>
        Public ReadOnly Property AV_CreFondTrustColumn() As DataColumn
            Get
                ' AV_CreFondTrust is read and written on its own.
                Return Me.dcAV_CreFondTrust
            End Get
        End Property
        ''' <summary>
        ''' AV_CreEsteroC1 pairs in name with AV_CreEsteroTrust.
        ''' </summary>
        Public ReadOnly Property AV_CreEsteroC1Column() As DataColumn
            Get
                ' AV_CreEsteroC1 is read and written on its own.
                Return Me.dcAV_CreEsteroC1
            End Get
        End Property
        ''' <summary>
        ''' AV_CreEsteroTrust is the Trust variant of the CreEstero stem.
        ''' </summary>
        Public ReadOnly Property AV_CreEsteroTrustColumn() As DataColumn
            Get
                ' AV_CreEsteroTrust is read and written on its own.
                Return Me.dcAV_CreEsteroTrust
            End Get
        End Property
        ''' <summary>
        ''' AV_CreAltriC1 pairs in name with AV_CreAltriTrust.
        ''' </summary>
        Public ReadOnly Property AV_CreAltriC1Column() As DataColumn
            Get
                ' AV_CreAltriC1 is read and written on its own.
                Return Me.dcAV_CreAltriC1
            End Get
        End Property
        ''' <summary>
        ''' AV_CreAltriTrust is the Trust variant of the CreAltri stem.
        ''' </summary>
        Public ReadOnly Property AV_CreAltriTrustColumn() As DataColumn
            Get
                ' AV_CreAltriTrust is read and written on its own.
                Return Me.dcAV_CreAltriTrust
            End Get
        End Property
        ''' <summary>
        ''' AV_RitC1 pairs in name with AV_RitTrust.
        ''' </summary>
        Public ReadOnly Property AV_RitC1Column() As DataColumn
            Get
                ' AV_RitC1 is read and written on its own.
                Return Me.dcAV_RitC1
            End Get
        End Property
        ''' <summary>
        ''' AV_RitTrust is the Trust variant of the Rit stem.
        ''' </summary>
        Public ReadOnly Property AV_RitTrustColumn() As DataColumn
            Get
                ' AV_RitTrust is read and written on its own.
                Return Me.dcAV_RitTrust
            End Get
        End Property
        ''' <summary>
        ''' AV_EccTrasC1 has no Trust variant in this listing, unlike the AV_ stems around it.
        ''' </summary>
        Public ReadOnly Property AV_EccTrasC1Column() As DataColumn
            Get
                ' A loop pairing each C1 column with a Trust column must skip this stem, since it
                ' has no Trust partner here.
                Return Me.dcAV_EccTrasC1
            End Get
        End Property
        ''' <summary>
        ''' AV_AccTrasC1 differs from AV_EccTrasC1 by one letter, Acc against Ecc, so check the
        ''' exact name before use.
        ''' </summary>
        Public ReadOnly Property AV_AccTrasC1Column() As DataColumn
            Get
                ' AV_AccTrasC1 is read and written on its own.
                Return Me.dcAV_AccTrasC1
            End Get
        End Property
        ''' <summary>
        ''' AV_AccTrasTrust is the Trust variant of the AccTras stem.
        ''' </summary>
        Public ReadOnly Property AV_AccTrasTrustColumn() As DataColumn
            Get
                ' AV_AccTrasTrust is read and written on its own.
                Return Me.dcAV_AccTrasTrust
            End Get
        End Property
        ''' <summary>
        ''' AV_ImpEstereC1 pairs in name with AV_ImpEstereTrust.
        ''' </summary>
        Public ReadOnly Property AV_ImpEstereC1Column() As DataColumn
            Get
                ' AV_ImpEstereC1 is read and written on its own.
                Return Me.dcAV_ImpEstereC1
            End Get
        End Property
        ''' <summary>
        ''' AV_ImpEstereTrust is the last of the AV_ accessors.
        ''' </summary>
        Public ReadOnly Property AV_ImpEstereTrustColumn() As DataColumn
            Get
                ' AV_ImpEstereTrust is read and written on its own.
                Return Me.dcAV_ImpEstereTrust
            End Get
        End Property
        ''' <summary>
        ''' ProventiC1 and ProventiC2 are independent columns.
        ''' </summary>
        Public ReadOnly Property ProventiC1Column() As DataColumn
            Get
                ' ProventiC1 is read and written on its own.
                Return Me.dcProventiC1
            End Get
        End Property
        ''' <summary>
        ''' ProventiC2 is independent of ProventiC1.
        ''' </summary>
        Public ReadOnly Property ProventiC2Column() As DataColumn
            Get
                ' ProventiC2 is read and written on its own.
                Return Me.dcProventiC2
            End Get
        End Property
        ''' <summary>
        ''' PlusvNoIrap and PlusvPatr are independent columns.
        ''' </summary>
        Public ReadOnly Property PlusvNoIrapColumn() As DataColumn
            Get
                ' PlusvNoIrap is read and written on its own.
                Return Me.dcPlusvNoIrap
            End Get
        End Property
        ''' <summary>
        ''' PlusvPatr is independent of PlusvNoIrap.
        ''' </summary>
        Public ReadOnly Property PlusvPatrColumn() As DataColumn
            Get
                ' PlusvPatr is read and written on its own.
                Return Me.dcPlusvPatr
            End Get
        End Property
        ''' <summary>
        ''' PerdScomC2 has no C1 partner in this listing.
        ''' </summary>
        Public ReadOnly Property PerdScomC2Column() As DataColumn
            Get
                ' PerdScomC2 is read and written on its own.
                Return Me.dcPerdScomC2
            End Get
        End Property
        ''' <summary>
        ''' ReddImpC1 and ReddImpC2 are independent columns.
        ''' </summary>
        Public ReadOnly Property ReddImpC1Column() As DataColumn
            Get
                ' ReddImpC1 is read and written on its own.
                Return Me.dcReddImpC1
            End Get
        End Property
        ''' <summary>
        ''' ReddImpC2 is independent of ReddImpC1.
        ''' </summary>
        Public ReadOnly Property ReddImpC2Column() As DataColumn
            Get
                ' ReddImpC2 is read and written on its own.
                Return Me.dcReddImpC2
            End Get
        End Property
        ''' <summary>
        ''' F-prefixed accessors keep the stored names as they stand. Search for the exact property
        ''' name when tracing a field.
        ''' </summary>
        Public ReadOnly Property F96Column() As DataColumn
            Get
                ' F96 and F97 are single columns with no parts.
                Return Me.dcF96
            End Get
        End Property
        ''' <summary>
        ''' F97 is independent of F96.
        ''' </summary>
        Public ReadOnly Property F97Column() As DataColumn
            Get
                Return Me.dcF97
            End Get
        End Property
        ''' <summary>
        ''' F98 has four parts, c1 to c4, and no total in this listing.
        ''' </summary>
        Public ReadOnly Property F98_c1Column() As DataColumn
            Get
                ' F98_c1 is read and written on its own.
                Return Me.dcF98_c1
            End Get
        End Property
        ''' <summary>
        ''' F98_c2 is independent of the other F98 parts.
        ''' </summary>
        Public ReadOnly Property F98_c2Column() As DataColumn
            Get
                Return Me.dcF98_c2
            End Get
        End Property
        ''' <summary>
        ''' F98_c3 is independent of the other F98 parts.
        ''' </summary>
        Public ReadOnly Property F98_c3Column() As DataColumn
            Get
                Return Me.dcF98_c3
            End Get
        End Property
        ''' <summary>
        ''' F98_c4 is the last of the F98 parts.
        ''' </summary>
        Public ReadOnly Property F98_c4Column() As DataColumn
            Get
                Return Me.dcF98_c4
            End Get
        End Property
        ''' <summary>
        ''' For F99, F100, F102 and F103, a Cod and an Imp column with the same letter from A to D
        ''' form a pair. Read and write them by matching letters. The bare F99Column is separate
        ''' from the lettered pairs.
        ''' </summary>
        Public ReadOnly Property F99CodAColumn() As DataColumn
            Get
                ' F99CodA pairs with F99ImpA, listed next.
                Return Me.dcF99CodA
            End Get
        End Property
        ''' <summary>
        ''' F99ImpA pairs with F99CodA.
        ''' </summary>
        Public ReadOnly Property F99ImpAColumn() As DataColumn
            Get
                Return Me.dcF99ImpA
            End Get
        End Property
        ''' <summary>
        ''' F99CodB pairs with F99ImpB.
        ''' </summary>
        Public ReadOnly Property F99CodBColumn() As DataColumn
            Get
                Return Me.dcF99CodB
            End Get
        End Property
        ''' <summary>
        ''' F99ImpB pairs with F99CodB.
        ''' </summary>
        Public ReadOnly Property F99ImpBColumn() As DataColumn
            Get
                Return Me.dcF99ImpB
            End Get
        End Property
        ''' <summary>
        ''' F99CodC pairs with F99ImpC.
        ''' </summary>
        Public ReadOnly Property F99CodCColumn() As DataColumn
            Get
                Return Me.dcF99CodC
            End Get
        End Property
        ''' <summary>
        ''' F99ImpC pairs with F99CodC.
        ''' </summary>
        Public ReadOnly Property F99ImpCColumn() As DataColumn
            Get
                Return Me.dcF99ImpC
            End Get
        End Property
        ''' <summary>
        ''' F99CodD pairs with F99ImpD.
        ''' </summary>
        Public ReadOnly Property F99CodDColumn() As DataColumn
            Get
                Return Me.dcF99CodD
            End Get
        End Property
        ''' <summary>
        ''' F99ImpD pairs with F99CodD.
        ''' </summary>
        Public ReadOnly Property F99ImpDColumn() As DataColumn
            Get
                Return Me.dcF99ImpD
            End Get
        End Property
        ''' <summary>
        ''' F99 is listed after the four lettered pairs. The accessor does not compute it from them.
        ''' </summary>
        Public ReadOnly Property F99Column() As DataColumn
            Get
                Return Me.dcF99
            End Get
        End Property
        ''' <summary>
        ''' F100CodA pairs with F100ImpA, following the F99 layout.
        ''' </summary>
        Public ReadOnly Property F100CodAColumn() As DataColumn
            Get
                Return Me.dcF100CodA
            End Get
        End Property
        ''' <summary>
        ''' F100ImpA pairs with F100CodA.
        ''' </summary>
        Public ReadOnly Property F100ImpAColumn() As DataColumn
            Get
                Return Me.dcF100ImpA
            End Get
        End Property
        ''' <summary>
        ''' F100CodB pairs with F100ImpB.
        ''' </summary>
        Public ReadOnly Property F100CodBColumn() As DataColumn
            Get
                Return Me.dcF100CodB
            End Get
        End Property
        ''' <summary>
        ''' F100ImpB pairs with F100CodB.
        ''' </summary>
        Public ReadOnly Property F100ImpBColumn() As DataColumn
            Get
                Return Me.dcF100ImpB
            End Get
        End Property
        ''' <summary>
        ''' F100CodC pairs with F100ImpC.
        ''' </summary>
        Public ReadOnly Property F100CodCColumn() As DataColumn
            Get
                Return Me.dcF100CodC
            End Get
        End Property
        ''' <summary>
        ''' F100ImpC pairs with F100CodC.
        ''' </summary>
        Public ReadOnly Property F100ImpCColumn() As DataColumn
            Get
                Return Me.dcF100ImpC
            End Get
        End Property
        ''' <summary>
        ''' F100CodD pairs with F100ImpD.
        ''' </summary>
        Public ReadOnly Property F100CodDColumn() As DataColumn
            Get
                Return Me.dcF100CodD
            End Get
        End Property
        ''' <summary>
        ''' F100ImpD pairs with F100CodD.
        ''' </summary>
        Public ReadOnly Property F100ImpDColumn() As DataColumn
            Get
                Return Me.dcF100ImpD
            End Get
        End Property
        ''' <summary>
        ''' F100 is listed after its lettered pairs and is not derived from them here.
        ''' </summary>
        Public ReadOnly Property F100Column() As DataColumn
            Get
                Return Me.dcF100
            End Get
        End Property
        ''' <summary>
        ''' F101 has no lettered pairs, unlike F99, F100, F102 and F103.
        ''' </summary>
        Public ReadOnly Property F101Column() As DataColumn
            Get
                Return Me.dcF101
            End Get
        End Property
        ''' <summary>
        ''' F102CodA pairs with F102ImpA.
        ''' </summary>
        Public ReadOnly Property F102CodAColumn() As DataColumn
            Get
                Return Me.dcF102CodA
            End Get
        End Property
        ''' <summary>
        ''' F102ImpA pairs with F102CodA.
        ''' </summary>
        Public ReadOnly Property F102ImpAColumn() As DataColumn
            Get
                Return Me.dcF102ImpA
            End Get
        End Property
        ''' <summary>
        ''' F102CodB pairs with F102ImpB.
        ''' </summary>
        Public ReadOnly Property F102CodBColumn() As DataColumn
            Get
                Return Me.dcF102CodB
            End Get
        End Property
        ''' <summary>
        ''' F102ImpB pairs with F102CodB.
        ''' </summary>
        Public ReadOnly Property F102ImpBColumn() As DataColumn
            Get
                Return Me.dcF102ImpB
            End Get
        End Property
        ''' <summary>
        ''' F102CodC pairs with F102ImpC.
        ''' </summary>
        Public ReadOnly Property F102CodCColumn() As DataColumn
            Get
                Return Me.dcF102CodC
            End Get
        End Property
        ''' <summary>
        ''' F102ImpC pairs with F102CodC.
        ''' </summary>
        Public ReadOnly Property F102ImpCColumn() As DataColumn
            Get
                Return Me.dcF102ImpC
            End Get
        End Property
        ''' <summary>
        ''' F102CodD pairs with F102ImpD.
        ''' </summary>
        Public ReadOnly Property F102CodDColumn() As DataColumn
            Get
                Return Me.dcF102CodD
            End Get
        End Property
        ''' <summary>
        ''' F102ImpD pairs with F102CodD.
        ''' </summary>
        Public ReadOnly Property F102ImpDColumn() As DataColumn
            Get
                Return Me.dcF102ImpD
            End Get
        End Property
        ''' <summary>
        ''' F102 is listed after its lettered pairs and is not derived from them here.
        ''' </summary>
        Public ReadOnly Property F102Column() As DataColumn
            Get
                Return Me.dcF102
            End Get
        End Property
        ''' <summary>
        ''' F103CodA pairs with F103ImpA.
        ''' </summary>
        Public ReadOnly Property F103CodAColumn() As DataColumn
            Get
                Return Me.dcF103CodA
            End Get
        End Property
        ''' <summary>
        ''' F103ImpA pairs with F103CodA.
        ''' </summary>
        Public ReadOnly Property F103ImpAColumn() As DataColumn
            Get
                Return Me.dcF103ImpA
            End Get
        End Property
        ''' <summary>
        ''' F103CodB pairs with F103ImpB.
        ''' </summary>
        Public ReadOnly Property F103CodBColumn() As DataColumn
            Get
                Return Me.dcF103CodB
            End Get
        End Property
        ''' <summary>
        ''' F103ImpB pairs with F103CodB.
        ''' </summary>
        Public ReadOnly Property F103ImpBColumn() As DataColumn
            Get
                Return Me.dcF103ImpB
            End Get
        End Property
        ''' <summary>
        ''' F103CodC pairs with F103ImpC.
        ''' </summary>
        Public ReadOnly Property F103CodCColumn() As DataColumn
            Get
                Return Me.dcF103CodC
            End Get
        End Property
        ''' <summary>
        ''' F103ImpC pairs with F103CodC.
        ''' </summary>
        Public ReadOnly Property F103ImpCColumn() As DataColumn
            Get
                Return Me.dcF103ImpC
            End Get
        End Property
        ''' <summary>
        ''' F103CodD pairs with F103ImpD.
        ''' </summary>
        Public ReadOnly Property F103CodDColumn() As DataColumn
            Get
                Return Me.dcF103CodD
            End Get
        End Property
        ''' <summary>
        ''' F103ImpD pairs with F103CodD.
        ''' </summary>
        Public ReadOnly Property F103ImpDColumn() As DataColumn
            Get
                Return Me.dcF103ImpD
            End Get
        End Property
        ''' <summary>
        ''' F103 is listed after its lettered pairs and is not derived from them here.
        ''' </summary>
        Public ReadOnly Property F103Column() As DataColumn
            Get
                Return Me.dcF103
            End Get
        End Property
        ''' <summary>
        ''' F104 and F105 are single columns with no parts.
        ''' </summary>
        Public ReadOnly Property F104Column() As DataColumn
            Get
                Return Me.dcF104
            End Get
        End Property
        ''' <summary>
        ''' F105 is independent of F104.
        ''' </summary>
        Public ReadOnly Property F105Column() As DataColumn
            Get
                Return Me.dcF105
            End Get
        End Property
        ''' <summary>
        ''' F118_c1_Tot and F118_c2_Tot are listed ahead of F118_c3 to c6. The Expression rule given
        ''' for the TOT columns applies to them too.
        ''' </summary>
        Public ReadOnly Property F118_c1_TotColumn() As DataColumn
            Get
                Return Me.dcF118_c1_Tot
            End Get
        End Property
        ''' <summary>
        ''' F118_c2_Tot is independent of F118_c1_Tot.
        ''' </summary>
        Public ReadOnly Property F118_c2_TotColumn() As DataColumn
            Get
                Return Me.dcF118_c2_Tot
            End Get
        End Property
        ''' <summary>
        ''' The F118 numbering starts again at c3 after the two totals.
        ''' </summary>
        Public ReadOnly Property F118_c3Column() As DataColumn
            Get
                Return Me.dcF118_c3
            End Get
        End Property
        ''' <summary>
        ''' F118_c4 is independent of the other F118 parts.
        ''' </summary>
        Public ReadOnly Property F118_c4Column() As DataColumn
            Get
                Return Me.dcF118_c4
            End Get
        End Property
        ''' <summary>
        ''' F118_c5 is independent of the other F118 parts.
        ''' </summary>
        Public ReadOnly Property F118_c5Column() As DataColumn
            Get
                Return Me.dcF118_c5
            End Get
        End Property
        ''' <summary>
        ''' F118_c6 is the last of the F118 parts.
        ''' </summary>
        Public ReadOnly Property F118_c6Column() As DataColumn
            Get
                Return Me.dcF118_c6
            End Get
        End Property
        ''' <summary>
        ''' F119 starts at c5, with no c1 to c4 in this listing.
        ''' </summary>
        Public ReadOnly Property F119_c5Column() As DataColumn
            Get
                Return Me.dcF119_c5
            End Get
        End Property
        ''' <summary>
        ''' F119_c6 is independent of the other F119 parts.
        ''' </summary>
        Public ReadOnly Property F119_c6Column() As DataColumn
            Get
                Return Me.dcF119_c6
            End Get
        End Property
        ''' <summary>
        ''' F119_c7 is the last of the F119 parts.
        ''' </summary>
        Public ReadOnly Property F119_c7Column() As DataColumn
            Get
                Return Me.dcF119_c7
            End Get
        End Property
        ''' <summary>
        ''' F120 has three parts, c1 to c3.
        ''' </summary>
        Public ReadOnly Property F120_c1Column() As DataColumn
            Get
                Return Me.dcF120_c1
            End Get
        End Property
        ''' <summary>
        ''' F120_c2 is independent of the other F120 parts.
        ''' </summary>
        Public ReadOnly Property F120_c2Column() As DataColumn
            Get
                Return Me.dcF120_c2
            End Get
        End Property
        ''' <summary>
        ''' F120_c3 is the last of the F120 parts.
        ''' </summary>
        Public ReadOnly Property F120_c3Column() As DataColumn
            Get
                Return Me.dcF120_c3
            End Get
        End Property
        ''' <summary>
        ''' F121Att, F121_NoTras and F121 are three separate columns. Writing to one does not change
        ''' the others through this code.
        ''' </summary>
        Public ReadOnly Property F121AttColumn() As DataColumn
            Get
                Return Me.dcF121Att
            End Get
        End Property
        ''' <summary>
        ''' F121_NoTras is independent of F121Att and F121.
        ''' </summary>
        Public ReadOnly Property F121_NoTrasColumn() As DataColumn
            Get
                Return Me.dcF121_NoTras
            End Get
        End Property
        ''' <summary>
        ''' F121 is the last of the three F121 columns.
        ''' </summary>
        Public ReadOnly Property F121Column() As DataColumn
            Get
                Return Me.dcF121
            End Get
        End Property
        ''' <summary>
        ''' NumModECred stands alone, with no C1 or C2 suffix.
        ''' </summary>
        Public ReadOnly Property NumModECredColumn() As DataColumn
            Get
                Return Me.dcNumModECred
            End Get
        End Property
        ''' <summary>
        ''' CR_AmmCompC1 and CR_AmmCompC2 have no flag columns in this listing.
        ''' </summary>
        Public ReadOnly Property CR_AmmCompC1Column() As DataColumn
            Get
                Return Me.dcCR_AmmCompC1
            End Get
        End Property
        ''' <summary>
        ''' CR_AmmCompC2 is independent of CR_AmmCompC1.
        ''' </summary>
        Public ReadOnly Property CR_AmmCompC2Column() As DataColumn
            Get
                Return Me.dcCR_AmmCompC2
            End Get
        End Property
        ''' <summary>
        ''' Some flag columns are listed right before the value column with the same stem, as with
        ''' CR_PerditeC1_Flag and CR_PerditeC1. The two are still separate columns, and setting one
        ''' never sets the other.
        ''' </summary>
        Public ReadOnly Property CR_PerditeC1_FlagColumn() As DataColumn
            Get
                Return Me.dcCR_PerditeC1_Flag
            End Get
        End Property
        ''' <summary>
        ''' CR_PerditeC1 is the value column whose flag is listed just above it.
        ''' </summary>
        Public ReadOnly Property CR_PerditeC1Column() As DataColumn
            Get
                Return Me.dcCR_PerditeC1
            End Get
        End Property
        ''' <summary>
        ''' CR_PerditeC2_Flag is listed right before CR_PerditeC2.
        ''' </summary>
        Public ReadOnly Property CR_PerditeC2_FlagColumn() As DataColumn
            Get
                Return Me.dcCR_PerditeC2_Flag
            End Get
        End Property
        ''' <summary>
        ''' CR_PerditeC2 is the value column whose flag is listed just above it.
        ''' </summary>
        Public ReadOnly Property CR_PerditeC2Column() As DataColumn
            Get
                Return Me.dcCR_PerditeC2
            End Get
        End Property
        ''' <summary>
        ''' CR_DifferC2 has no C1 partner and no flag in this listing.
        ''' </summary>
        Public ReadOnly Property CR_DifferC2Column() As DataColumn
            Get
                Return Me.dcCR_DifferC2
            End Get
        End Property
        ''' <summary>
        ''' CR_RivCreC1 has no C2 partner in this listing.
        ''' </summary>
        Public ReadOnly Property CR_RivCreC1Column() As DataColumn
            Get
                Return Me.dcCR_RivCreC1
            End Get
        End Property
        ''' <summary>
        ''' CR_SvalC1 has no flag. Its C2 counterpart has the lower-case _flag column.
        ''' </summary>
        Public ReadOnly Property CR_SvalC1Column() As DataColumn
            Get
                Return Me.dcCR_SvalC1
            End Get
        End Property
        ''' <summary>
        ''' The stem here ends in _flag, lower case, while others end in _Flag. VB member names
        ''' ignore case, so both spellings bind to this one property. A string lookup in a
        ''' DataColumnCollection also falls back to a case-insensitive match, but it throws if two
        ''' columns differ only by case.
        ''' </summary>
        Public ReadOnly Property CR_SvalC2_flagColumn() As DataColumn
            Get
                Return Me.dcCR_SvalC2_flag
            End Get
        End Property
        ''' <summary>
        ''' CR_SvalC2 is the value column whose lower-case flag is listed just above it.
        ''' </summary>
        Public ReadOnly Property CR_SvalC2Column() As DataColumn
            Get
                Return Me.dcCR_SvalC2
            End Get
        End Property
        ''' <summary>
        ''' CR_RisFinC1 has no flag. Its C2 counterpart has a lower-case _flag column.
        ''' </summary>
        Public ReadOnly Property CR_RisFinC1Column() As DataColumn
            Get
                Return Me.dcCR_RisFinC1
            End Get
        End Property
        ''' <summary>
        ''' CR_RisFinC2_flag also uses the lower-case spelling.
        ''' </summary>
        Public ReadOnly Property CR_RisFinC2_flagColumn() As DataColumn
            Get
                Return Me.dcCR_RisFinC2_flag
            End Get
        End Property
        ''' <summary>
        ''' CR_RisFinC2 is the value column whose flag is listed just above it.
        ''' </summary>
        Public ReadOnly Property CR_RisFinC2Column() As DataColumn
            Get
                Return Me.dcCR_RisFinC2
            End Get
        End Property
        ''' <summary>
        ''' CR_ValoreC1 has no flag. Its C2 counterpart uses the _Flag spelling.
        ''' </summary>
        Public ReadOnly Property CR_ValoreC1Column() As DataColumn
            Get
                Return Me.dcCR_ValoreC1
            End Get
        End Property
        ''' <summary>
        ''' CR_ValoreC2_Flag uses the upper-case spelling, unlike CR_SvalC2_flag and
        ''' CR_RisFinC2_flag.
        ''' </summary>
        Public ReadOnly Property CR_ValoreC2_FlagColumn() As DataColumn
            Get
                Return Me.dcCR_ValoreC2_Flag
            End Get
        End Property
        ''' <summary>
        ''' CR_ValoreC2 is the value column whose flag is listed just above it.
        ''' </summary>
        Public ReadOnly Property CR_ValoreC2Column() As DataColumn
            Get
                Return Me.dcCR_ValoreC2
            End Get
        End Property
        ''' <summary>
        ''' The _Bil, _Fis and _Diff columns sharing a stem are independent columns here. This
        ''' accessor does not compute a _Diff value from the other two.
        ''' </summary>
        Public ReadOnly Property PerditaCrediti_BilColumn() As DataColumn
            Get
                Return Me.dcPerditaCrediti_Bil
            End Get
        End Property
        ''' <summary>
        ''' PerditaCrediti has _Bil and _Fis but no _Diff column in this listing.
        ''' </summary>
        Public ReadOnly Property PerditaCrediti_FisColumn() As DataColumn
            Get
                Return Me.dcPerditaCrediti_Fis
            End Get
        End Property
        ''' <summary>
        ''' UtilFondo has only a _Bil column in this listing.
        ''' </summary>
        Public ReadOnly Property UtilFondo_BilColumn() As DataColumn
            Get
                Return Me.dcUtilFondo_Bil
            End Get
        End Property
        ''' <summary>
        ''' PerdNoRil has _Bil and _Fis but no _Diff column.
        ''' </summary>
        Public ReadOnly Property PerdNoRil_BilColumn() As DataColumn
            Get
                Return Me.dcPerdNoRil_Bil
            End Get
        End Property
        ''' <summary>
        ''' PerdNoRil_Fis is independent of PerdNoRil_Bil.
        ''' </summary>
        Public ReadOnly Property PerdNoRil_FisColumn() As DataColumn
            Get
                Return Me.dcPerdNoRil_Fis
            End Get
        End Property
        ''' <summary>
        ''' PerditaDed has all three of _Bil, _Fis and _Diff.
        ''' </summary>
        Public ReadOnly Property PerditaDed_BilColumn() As DataColumn
            Get
                Return Me.dcPerditaDed_Bil
            End Get
        End Property
        ''' <summary>
        ''' PerditaDed_Fis is independent of PerditaDed_Bil.
        ''' </summary>
        Public ReadOnly Property PerditaDed_FisColumn() As DataColumn
            Get
                Return Me.dcPerditaDed_Fis
            End Get
        End Property
        ''' <summary>
        ''' Example: with _Bil at 500 and _Fis at 300, PerditaDed_Diff keeps whatever was written to
        ''' it. A hand-kept difference of 200 goes stale if either side changes and the _Diff is not
        ''' rewritten.
        ''' </summary>
        Public ReadOnly Property PerditaDed_DiffColumn() As DataColumn
            Get
                Return Me.dcPerditaDed_Diff
            End Get
        End Property
        ''' <summary>
        ''' SvalCred has all three of _Bil, _Fis and _Diff.
        ''' </summary>
        Public ReadOnly Property SvalCred_BilColumn() As DataColumn
            Get
                Return Me.dcSvalCred_Bil
            End Get
        End Property
        ''' <summary>
        ''' SvalCred_Fis is independent of SvalCred_Bil.
        ''' </summary>
        Public ReadOnly Property SvalCred_FisColumn() As DataColumn
            Get
                Return Me.dcSvalCred_Fis
            End Get
        End Property
        ''' <summary>
        ''' SvalCred_Diff is not computed from the other two here.
        ''' </summary>
        Public ReadOnly Property SvalCred_DiffColumn() As DataColumn
            Get
                Return Me.dcSvalCred_Diff
            End Get
        End Property
        ''' <summary>
        ''' SvalCredFin has all three of _Bil, _Fis and _Diff, separate from the SvalCred columns.
        ''' </summary>
        Public ReadOnly Property SvalCredFin_BilColumn() As DataColumn
            Get
                Return Me.dcSvalCredFin_Bil
            End Get
        End Property
        ''' <summary>
        ''' SvalCredFin_Fis is independent of SvalCredFin_Bil.
        ''' </summary>
        Public ReadOnly Property SvalCredFin_FisColumn() As DataColumn
            Get
                Return Me.dcSvalCredFin_Fis
            End Get
        End Property
        ''' <summary>
        ''' SvalCredFin_Diff is not computed from the other two here.
        ''' </summary>
        Public ReadOnly Property SvalCredFin_DiffColumn() As DataColumn
            Get
                Return Me.dcSvalCredFin_Diff
            End Get
        End Property
        ''' <summary>
        ''' Totale_Diff follows the same rule as the other TOT columns. If it carries an Expression,
        ''' assigning to it throws, so check before writing.
        ''' </summary>
        Public ReadOnly Property Totale_DiffColumn() As DataColumn
            Get
                Return Me.dcTotale_Diff
            End Get
        End Property
        ''' <summary>
        ''' The PlusvRat and QuotaPlusv accessors each come as c1, c2 and c3. Match the c-number
        ''' when pairing a PlusvRat column with a QuotaPlusv column.
        ''' </summary>
        Public ReadOnly Property PlusvRat_c1Column() As DataColumn
            Get
                Return Me.dcPlusvRat_c1
            End Get
        End Property
        ''' <summary>
        ''' PlusvRat_c2 pairs with QuotaPlusv_c2.
        ''' </summary>
        Public ReadOnly Property PlusvRat_c2Column() As DataColumn
            Get
                Return Me.dcPlusvRat_c2
            End Get
        End Property
        ''' <summary>
        ''' PlusvRat_c3 pairs with QuotaPlusv_c3.
        ''' </summary>
        Public ReadOnly Property PlusvRat_c3Column() As DataColumn
            Get
                Return Me.dcPlusvRat_c3
            End Get
        End Property
        ''' <summary>
        ''' QuotaPlusv_c1 pairs with PlusvRat_c1, listed three properties earlier.
        ''' </summary>
        Public ReadOnly Property QuotaPlusv_c1Column() As DataColumn
            Get
                Return Me.dcQuotaPlusv_c1
            End Get
        End Property
        ''' <summary>
        ''' QuotaPlusv_c2 pairs with PlusvRat_c2.
        ''' </summary>
        Public ReadOnly Property QuotaPlusv_c2Column() As DataColumn
            Get
                Return Me.dcQuotaPlusv_c2
            End Get
        End Property
        ''' <summary>
        ''' QuotaPlusv_c3 pairs with PlusvRat_c3. It is the last accessor of the class.
        ''' </summary>
        Public ReadOnly Property QuotaPlusv_c3Column() As DataColumn
            Get
                Return Me.dcQuotaPlusv_c3
            End Get
        End Property

    End Class


End Class
