Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_116
    Inherits DataSetBase

    Partial Public Class _740_116DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column accessor only hands back a DataColumn field cached on the table. Clone calls
        ''' InitVars so that the copy sets these fields for its own columns.
        ''' </summary>
        Public ReadOnly Property R2RedColumn() As DataColumn
            Get
                ' R2RedColumn has no setter, so callers can read the column and its ColumnName but
                ' cannot replace it. If DcR2Red has not been assigned yet, this returns Nothing
                ' instead of throwing.
                Return DcR2Red
            End Get
        End Property
        Public ReadOnly Property R2QuotaCompColumn() As DataColumn
            Get
                ' The row property R2QuotaComp reaches its column through this accessor on
                ' dt740_116. A field left as Nothing therefore fails there, where MyBase.Item
                ' receives Nothing and throws ArgumentNullException, and not here.
                Return DcR2QuotaComp
            End Get
        End Property
        Public ReadOnly Property R2PerDalColumn() As DataColumn
            Get
                Return DcR2PerDal
            End Get
        End Property
        Public ReadOnly Property R2PerAlColumn() As DataColumn
            Get
                Return DcR2PerAl
            End Get
        End Property
        Public ReadOnly Property R2NoAnzColumn() As DataColumn
            Get
                Return DcR2NoAnz
            End Get
        End Property
        Public ReadOnly Property R2TipoColumn() As DataColumn
            Get
                ' R2Tipo and R2TipoIscritto are different columns. The row class reads
                ' R2TipoIscritto as Short through R2TipoIscrittoColumn, not through this accessor.
                Return DcR2Tipo
            End Get
        End Property
        Public ReadOnly Property R2DecDalColumn() As DataColumn
            Get
                ' R2DecDal and R2DecAl form a second Dal and Al pair beside R2PerDal and R2PerAl.
                ' The R3 group below repeats both pairs with the same suffixes.
                Return DcR2DecDal
            End Get
        End Property
        Public ReadOnly Property R2DecAlColumn() As DataColumn
            Get
                Return DcR2DecAl
            End Get
        End Property
        Public ReadOnly Property R2ImpCol10Column() As DataColumn
            Get
                ' The R3ImpColNN accessors below use exactly the same numbers as this R2 series.
                ' Code that takes a number n can therefore look up R2ImpCol{n}Column and
                ' R3ImpCol{n}Column as a matched pair.
                Return DcR2ImpCol10
            End Get
        End Property
        Public ReadOnly Property R2ImpCol11Column() As DataColumn
            Get
                Return DcR2ImpCol11
            End Get
        End Property
        Public ReadOnly Property R2ImpCol12Column() As DataColumn
            Get
                Return DcR2ImpCol12
            End Get
        End Property
        Public ReadOnly Property R2ImpCol13Column() As DataColumn
            Get
                Return DcR2ImpCol13
            End Get
        End Property
        Public ReadOnly Property R2ImpCol14Column() As DataColumn
            Get
                Return DcR2ImpCol14
            End Get
        End Property
        Public ReadOnly Property R2ImpCol15Column() As DataColumn
            Get
                Return DcR2ImpCol15
            End Get
        End Property
        Public ReadOnly Property R2ImpCol16Column() As DataColumn
            Get
                Return DcR2ImpCol16
            End Get
        End Property
        Public ReadOnly Property R2ImpCol17Column() As DataColumn
            Get
                Return DcR2ImpCol17
            End Get
        End Property
        Public ReadOnly Property R2ImpCol18Column() As DataColumn
            Get
                Return DcR2ImpCol18
            End Get
        End Property
        Public ReadOnly Property R2ImpCol19Column() As DataColumn
            Get
                Return DcR2ImpCol19
            End Get
        End Property
        Public ReadOnly Property R2ImpCol20Column() As DataColumn
            Get
                Return DcR2ImpCol20
            End Get
        End Property
        Public ReadOnly Property R2ImpCol21Column() As DataColumn
            Get
                Return DcR2ImpCol21
            End Get
        End Property
        Public ReadOnly Property R2ImpCol22Column() As DataColumn
            Get
                ' After 22 the series resumes at 24, and 27 is read through R2ImpCol27Column
                ' further down. Collecting this series in file order therefore yields 10 to 22, 24
                ' to 26, 28 to 36, and then 27.
                Return DcR2ImpCol22
            End Get
        End Property
        Public ReadOnly Property R2ImpCol24Column() As DataColumn
            Get
                Return DcR2ImpCol24
            End Get
        End Property
        Public ReadOnly Property R2ImpCol25Column() As DataColumn
            Get
                Return DcR2ImpCol25
            End Get
        End Property
        Public ReadOnly Property R2ImpCol26Column() As DataColumn
            Get
                Return DcR2ImpCol26
            End Get
        End Property
        Public ReadOnly Property R2ImpCol28Column() As DataColumn
            Get
                Return DcR2ImpCol28
            End Get
        End Property
        Public ReadOnly Property R2ImpCol29Column() As DataColumn
            Get
                Return DcR2ImpCol29
            End Get
        End Property
        Public ReadOnly Property R2ImpCol30Column() As DataColumn
            Get
                Return DcR2ImpCol30
            End Get
        End Property
        Public ReadOnly Property R2ImpCol31Column() As DataColumn
            Get
                Return DcR2ImpCol31
            End Get
        End Property
        Public ReadOnly Property R2ImpCol32Column() As DataColumn
            Get
                Return DcR2ImpCol32
            End Get
        End Property
        Public ReadOnly Property R2ImpCol33Column() As DataColumn
            Get
                Return DcR2ImpCol33
            End Get
        End Property
        Public ReadOnly Property R2ImpCol34Column() As DataColumn
            Get
                Return DcR2ImpCol34
            End Get
        End Property
        Public ReadOnly Property R2ImpCol35Column() As DataColumn
            Get
                Return DcR2ImpCol35
            End Get
        End Property
        Public ReadOnly Property R2ImpCol36Column() As DataColumn
            Get
                Return DcR2ImpCol36
            End Get
        End Property
        Public ReadOnly Property R3TipoIscrittoColumn() As DataColumn
            Get
                ' From here the R3 accessors take the same suffixes as the R2 ones, from
                ' TipoIscritto through ImpCol36, and each returns a field of its own. The row
                ' class reads R2 values through the R2 accessors, so an R3 accessor used by
                ' mistake quietly reads the other group's column.
                Return DcR3TipoIscritto
            End Get
        End Property
        Public ReadOnly Property R3CodFisColumn() As DataColumn
            Get
                Return DcR3CodFis
            End Get
        End Property
        Public ReadOnly Property R3CodAzINPSColumn() As DataColumn
            Get
                Return DcR3CodAzINPS
            End Get
        End Property
        Public ReadOnly Property R3RedColumn() As DataColumn
            Get
                ' R3Red is the R3 counterpart of R2Red. The row class exposes R2Red as Long
                ' through R2RedColumn, so that property never touches this column.
                Return DcR3Red
            End Get
        End Property
        Public ReadOnly Property R3QuotaCompColumn() As DataColumn
            Get
                Return DcR3QuotaComp
            End Get
        End Property
        Public ReadOnly Property R3PerDalColumn() As DataColumn
            Get
                Return DcR3PerDal
            End Get
        End Property
        Public ReadOnly Property R3PerAlColumn() As DataColumn
            Get
                Return DcR3PerAl
            End Get
        End Property
        Public ReadOnly Property R3NoAnzColumn() As DataColumn
            Get
                Return DcR3NoAnz
            End Get
        End Property
        Public ReadOnly Property R3TipoColumn() As DataColumn
            Get
                Return DcR3Tipo
            End Get
        End Property
        Public ReadOnly Property R3DecDalColumn() As DataColumn
            Get
                Return DcR3DecDal
            End Get
        End Property
        Public ReadOnly Property R3DecAlColumn() As DataColumn
            Get
                Return DcR3DecAl
            End Get
        End Property
        Public ReadOnly Property R3ImpCol10Column() As DataColumn
            Get
                Return DcR3ImpCol10
            End Get
        End Property
        Public ReadOnly Property R3ImpCol11Column() As DataColumn
            Get
                Return DcR3ImpCol11
            End Get
        End Property
        Public ReadOnly Property R3ImpCol12Column() As DataColumn
            Get
                Return DcR3ImpCol12
            End Get
        End Property
        Public ReadOnly Property R3ImpCol13Column() As DataColumn
            Get
                Return DcR3ImpCol13
            End Get
        End Property
        Public ReadOnly Property R3ImpCol14Column() As DataColumn
            Get
                Return DcR3ImpCol14
            End Get
        End Property
        Public ReadOnly Property R3ImpCol15Column() As DataColumn
            Get
                Return DcR3ImpCol15
            End Get
        End Property
        Public ReadOnly Property R3ImpCol16Column() As DataColumn
            Get
                Return DcR3ImpCol16
            End Get
        End Property
        Public ReadOnly Property R3ImpCol17Column() As DataColumn
            Get
                Return DcR3ImpCol17
            End Get
        End Property
        Public ReadOnly Property R3ImpCol18Column() As DataColumn
            Get
                Return DcR3ImpCol18
            End Get
        End Property
        Public ReadOnly Property R3ImpCol19Column() As DataColumn
            Get
                Return DcR3ImpCol19
            End Get
        End Property
        Public ReadOnly Property R3ImpCol20Column() As DataColumn
            Get
                Return DcR3ImpCol20
            End Get
        End Property
        Public ReadOnly Property R3ImpCol21Column() As DataColumn
            Get
                Return DcR3ImpCol21
            End Get
        End Property
        Public ReadOnly Property R3ImpCol22Column() As DataColumn
            Get
                Return DcR3ImpCol22
            End Get
        End Property
        Public ReadOnly Property R3ImpCol24Column() As DataColumn
            Get
                ' As in the R2 series, the R3 run goes from 22 to 24 and from 26 to 28.
                ' R3ImpCol27Column is reached further down, after R2ImpCol27Column.
                Return DcR3ImpCol24
            End Get
        End Property
        Public ReadOnly Property R3ImpCol25Column() As DataColumn
            Get
                Return DcR3ImpCol25
            End Get
        End Property
        Public ReadOnly Property R3ImpCol26Column() As DataColumn
            Get
                Return DcR3ImpCol26
            End Get
        End Property
        Public ReadOnly Property R3ImpCol28Column() As DataColumn
            Get
                Return DcR3ImpCol28
            End Get
        End Property
        Public ReadOnly Property R3ImpCol29Column() As DataColumn
            Get
                Return DcR3ImpCol29
            End Get
        End Property
        Public ReadOnly Property R3ImpCol30Column() As DataColumn
            Get
                Return DcR3ImpCol30
            End Get
        End Property
        Public ReadOnly Property R3ImpCol31Column() As DataColumn
            Get
                Return DcR3ImpCol31
            End Get
        End Property
        Public ReadOnly Property R3ImpCol32Column() As DataColumn
            Get
                Return DcR3ImpCol32
            End Get
        End Property
        Public ReadOnly Property R3ImpCol33Column() As DataColumn
            Get
                Return DcR3ImpCol33
            End Get
        End Property
        Public ReadOnly Property R3ImpCol34Column() As DataColumn
            Get
                Return DcR3ImpCol34
            End Get
        End Property
        Public ReadOnly Property R3ImpCol35Column() As DataColumn
            Get
                Return DcR3ImpCol35
            End Get
        End Property
        Public ReadOnly Property R3ImpCol36Column() As DataColumn
            Get
                Return DcR3ImpCol36
            End Get
        End Property
        Public ReadOnly Property R4_TotColumn() As DataColumn
            Get
                ' The R4 accessors put an underscore between prefix and name, unlike R2, R3 and
                ' R5. Code that builds a column name by joining prefix and suffix must add it for
                ' R4: "R4_" & "Tot" gives R4_Tot.
                Return DcR4_Tot
            End Get
        End Property
        Public ReadOnly Property R4_VersColumn() As DataColumn
            Get
                Return DcR4_Vers
            End Get
        End Property
        Public ReadOnly Property R4_RimbColumn() As DataColumn
            Get
                Return DcR4_Rimb
            End Get
        End Property
        Public ReadOnly Property R4_CompColumn() As DataColumn
            Get
                Return DcR4_Comp
            End Get
        End Property
        Public ReadOnly Property R5CodiceRedditoColumn() As DataColumn
            Get
                ' R5CodiceReddito and R5Reddito form the first of five pairs. Pairs two to five
                ' end in _2 to _5, while the first has no suffix. For pair index 3 the columns are
                ' R5CodiceReddito_3 and R5Reddito_3, and index 1 needs a special case.
                Return DcR5CodiceReddito
            End Get
        End Property
        Public ReadOnly Property R5RedditoColumn() As DataColumn
            Get
                Return DcR5Reddito
            End Get
        End Property
        Public ReadOnly Property R5CodiceReddito_2Column() As DataColumn
            Get
                Return DcR5CodiceReddito_2
            End Get
        End Property
        Public ReadOnly Property R5Reddito_2Column() As DataColumn
            Get
                Return DcR5Reddito_2
            End Get
        End Property
        Public ReadOnly Property R5CodiceReddito_3Column() As DataColumn
            Get
                Return DcR5CodiceReddito_3
            End Get
        End Property
        Public ReadOnly Property R5Reddito_3Column() As DataColumn
            Get
                Return DcR5Reddito_3
            End Get
        End Property
        Public ReadOnly Property R5CodiceReddito_4Column() As DataColumn
            Get
                Return DcR5CodiceReddito_4
            End Get
        End Property
        Public ReadOnly Property R5Reddito_4Column() As DataColumn
            Get
                Return DcR5Reddito_4
            End Get
        End Property
        Public ReadOnly Property R5CodiceReddito_5Column() As DataColumn
            Get
                Return DcR5CodiceReddito_5
            End Get
        End Property
        Public ReadOnly Property R5Reddito_5Column() As DataColumn
            Get
                Return DcR5Reddito_5
            End Get
        End Property
        Public ReadOnly Property R5RedColumn() As DataColumn
            Get
                ' R5Red is a column of its own, separate from R5Reddito and its _2 to _5 variants.
                ' The similar names point to different fields.
                Return DcR5Red
            End Get
        End Property
        Public ReadOnly Property R5PerDalColumn() As DataColumn
            Get
                Return DcR5PerDal
            End Get
        End Property
        Public ReadOnly Property R5PerAlColumn() As DataColumn
            Get
                Return DcR5PerAl
            End Get
        End Property
        Public ReadOnly Property R5CodiceColumn() As DataColumn
            Get
                Return DcR5Codice
            End Get
        End Property
        Public ReadOnly Property R5DovColumn() As DataColumn
            Get
                Return DcR5Dov
            End Get
        End Property
        Public ReadOnly Property R5VersColumn() As DataColumn
            Get
                ' R5Vers and R4_Vers share the suffix but differ in prefix form, so the R4
                ' underscore rule keeps them apart: "R5" & "Vers" against "R4_" & "Vers".
                Return DcR5Vers
            End Get
        End Property
        Public ReadOnly Property R5CodiceContrSospColumn() As DataColumn
            Get
                Return DcR5CodiceContrSosp
            End Get
        End Property
        Public ReadOnly Property R5ContrSospColumn() As DataColumn
            Get
                ' Like the R5CodiceReddito pairs, R5CodiceContrSosp and R5ContrSosp pair a
                ' Codice-prefixed column with its unprefixed twin. This pair has a single
                ' instance, with no numbered suffixes.
                Return DcR5ContrSosp
            End Get
        End Property
        Public ReadOnly Property R6c1Column() As DataColumn
            Get
                ' From R6 on, a group's columns are numbered with a c suffix: R6 has c1 and c2, R8
                ' has c1 to c3, R9 has c1 to c9, R11 has c1 to c3 and R12 has c1 to c8. R7 and R10
                ' are single columns.
                Return DcR6c1
            End Get
        End Property
        Public ReadOnly Property R6c2Column() As DataColumn
            Get
                Return DcR6c2
            End Get
        End Property
        Public ReadOnly Property R7Column() As DataColumn
            Get
                Return DcR7
            End Get
        End Property
        Public ReadOnly Property R2ImpCol27Column() As DataColumn
            Get
                ' From here on the fields start with lowercase dc instead of Dc. VB identifiers
                ' are case-insensitive, so the two prefixes cannot name different fields, and
                ' dcR2ImpCol27 could not be declared next to a DcR2ImpCol27.
                Return dcR2ImpCol27
            End Get
        End Property
        Public ReadOnly Property R3ImpCol27Column() As DataColumn
            Get
                ' This is the R3 counterpart of R2ImpCol27Column. It sits here, after that
                ' accessor, rather than in the R3ImpCol run above, which goes from 26 to 28.
                Return dcR3ImpCol27
            End Get
        End Property
        Public ReadOnly Property R8c1Column() As DataColumn
            Get
                Return dcR8c1
            End Get
        End Property
        Public ReadOnly Property R8c2Column() As DataColumn
            Get
                Return dcR8c2
            End Get
        End Property
        Public ReadOnly Property R8c3Column() As DataColumn
            Get
                Return dcR8c3
            End Get
        End Property
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                ' Filler01 and Filler02 are exposed like any other column, so they belong to the
                ' schema that Clone copies and that typed code can address.
                Return dcFiller01
            End Get
        End Property
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return dcFiller02
            End Get
        End Property
        Public ReadOnly Property R9c1Column() As DataColumn
            Get
                ' R9c1Column through R9c9Column map one to one onto dcR9c1 through dcR9c9. This is
                ' the longest c-numbered run among these accessors.
                Return dcR9c1
            End Get
        End Property
        Public ReadOnly Property R9c2Column() As DataColumn
            Get
                Return dcR9c2
            End Get
        End Property
        Public ReadOnly Property R9c3Column() As DataColumn
            Get
                Return dcR9c3
            End Get
        End Property
        Public ReadOnly Property R9c4Column() As DataColumn
            Get
                Return dcR9c4
            End Get
        End Property
        Public ReadOnly Property R9c5Column() As DataColumn
            Get
                Return dcR9c5
            End Get
        End Property
        Public ReadOnly Property R9c6Column() As DataColumn
            Get
                Return dcR9c6
            End Get
        End Property
        Public ReadOnly Property R9c7Column() As DataColumn
            Get
                Return dcR9c7
            End Get
        End Property
        Public ReadOnly Property R9c8Column() As DataColumn
            Get
                Return dcR9c8
            End Get
        End Property
        Public ReadOnly Property R9c9Column() As DataColumn
            Get
                Return dcR9c9
            End Get
        End Property
        Public ReadOnly Property R10Column() As DataColumn
            Get
                ' R10 has no c suffix even though R9 and R11 on either side do. A name pattern
                ' such as "R" & n & "c" & k therefore does not reach it.
                Return dcR10
            End Get
        End Property
        Public ReadOnly Property R11c1Column() As DataColumn
            Get
                Return dcR11c1
            End Get
        End Property
        Public ReadOnly Property R11c2Column() As DataColumn
            Get
                Return dcR11c2
            End Get
        End Property
        Public ReadOnly Property R11c3Column() As DataColumn
            Get
                Return dcR11c3
            End Get
        End Property
        Public ReadOnly Property R1RedEffQuotaColumn() As DataColumn
            Get
                ' The accessors are not sorted by R number: R1RedEffQuota follows R11, and R12
                ' comes after the R5 group. Match columns by property, not by their place in this
                ' list.
                Return dcR1RedEffQuota
            End Get
        End Property
        Public ReadOnly Property R2RedCPBColumn() As DataColumn
            Get
                Return dcR2RedCPB
            End Get
        End Property
        Public ReadOnly Property R2RedMistaCPBColumn() As DataColumn
            Get
                ' R2 and R3 spell this RedMistaCPB, while R5 uses RedMisto without CPB. A search
                ' or name pattern written for one spelling misses the other.
                Return dcR2RedMistaCPB
            End Get
        End Property
        Public ReadOnly Property R2RedEffettivoColumn() As DataColumn
            Get
                Return dcR2RedEffettivo
            End Get
        End Property
        Public ReadOnly Property R3RedCPBColumn() As DataColumn
            Get
                Return dcR3RedCPB
            End Get
        End Property
        Public ReadOnly Property R3RedMistaCPBColumn() As DataColumn
            Get
                Return dcR3RedMistaCPB
            End Get
        End Property
        Public ReadOnly Property R3RedEffettivoColumn() As DataColumn
            Get
                ' R2RedEffettivo, R3RedEffettivo and R5RedEffettivo are three separate fields,
                ' each tied to its own group's prefix.
                Return dcR3RedEffettivo
            End Get
        End Property
        Public ReadOnly Property R5BaseImpColumn() As DataColumn
            Get
                Return dcR5BaseImp
            End Get
        End Property
        Public ReadOnly Property R5RedCPBColumn() As DataColumn
            Get
                Return dcR5RedCPB
            End Get
        End Property
        Public ReadOnly Property R5RedEffettivoColumn() As DataColumn
            Get
                Return dcR5RedEffettivo
            End Get
        End Property
        Public ReadOnly Property R5RedMistoColumn() As DataColumn
            Get
                Return dcR5RedMisto
            End Get
        End Property
        Public ReadOnly Property R12c1Column() As DataColumn
            Get
                Return dcR12c1
            End Get
        End Property
        Public ReadOnly Property R12c2Column() As DataColumn
            Get
                Return dcR12c2
            End Get
        End Property
        Public ReadOnly Property R12c3Column() As DataColumn
            Get
                Return dcR12c3
            End Get
        End Property
        Public ReadOnly Property R12c4Column() As DataColumn
            Get
                Return dcR12c4
            End Get
        End Property
        Public ReadOnly Property R12c5Column() As DataColumn
            Get
                Return dcR12c5
            End Get
        End Property
        Public ReadOnly Property R12c6Column() As DataColumn
            Get
                Return dcR12c6
            End Get
        End Property
        Public ReadOnly Property R12c7Column() As DataColumn
            Get
                Return dcR12c7
            End Get
        End Property
        Public ReadOnly Property R12c8Column() As DataColumn
            Get
                ' R12c8Column closes the c-numbered runs. Of the Sys_ columns that follow, all but
                ' Sys_Identity are FindByKey's last two arguments.
                Return dcR12c8
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' Sys_Identity is not one of the values FindByKey passes, so it plays no part in
                ' Rows.Find lookups through that method.
                Return dcSys_Identity
            End Get
        End Property
        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber are the last two values FindByKey passes. The same
        ''' three Chiave values can therefore appear once for each process id and user number pair.
        ''' </summary>
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                ' Example: rows keyed ("A", "B", "C", 1, 7) and ("A", "B", "C", 2, 7) can both be
                ' in the table, and FindByKey("A", "B", "C", 2, 7) returns only the second.
                Return dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                ' FindByKey takes Sys_ProcessId and Sys_UserNumber as Integer. Under Option Strict
                ' On, a caller holding a Long must narrow it with CInt first, which throws
                ' OverflowException above 2147483647.
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges runs. With 3 rows, one of
        ''' them deleted, this still returns 3.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Removing index i through Remove_740_116Row shifts the later rows down by one.
                ' With Count = 4, removing index 1 moves the old index 2 into index 1, so a
                ' forward loop skips it. Run such loops from Count - 1 down to 0.
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Index runs from 0 to Count - 1, and anything else throws IndexOutOfRangeException. The
        ''' row returned may be in the Deleted state, and reading its fields then throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_116Row
            Get
                ' The cast holds because NewRowFromBuilder makes every row of this table a
                ' _740_116Row.
                Return DirectCast(Me.Rows(index), _740_116Row)
            End Get
        End Property
        ''' <summary>
        ''' MyBase.Clone copies the schema only, with no rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone runs the base class's Clone. This DirectCast needs the returned
            ' object's runtime type to be _740_116DataTable and throws InvalidCastException
            ' otherwise.
            Dim cln As _740_116DataTable = DirectCast(MyBase.Clone(), _740_116DataTable)
            ' Without this call the clone would keep column fields that are not set for its own
            ' Columns collection. The typed column properties would then not return the clone's
            ' columns.
            cln.InitVars()
            ' The return type stays DataTable to match the override. Callers cast the result back
            ' to _740_116DataTable to reach the typed members.
            Return cln
        End Function
        ''' <summary>
        ''' The row is created detached. It takes the table's schema and default values but is not
        ''' in Rows until Add_740_116Row is called.
        ''' </summary>
        Public Function New_740_116Row() As _740_116Row
            ' NewRow goes through NewRowFromBuilder below, so the result is always a _740_116Row.
            Return DirectCast(Me.NewRow(), _740_116Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted. An adapter update
        ''' will therefore send no delete for it. The row must belong to this table's Rows, or
        ''' Remove throws.
        ''' </summary>
        Public Sub Remove_740_116Row(ByVal row As _740_116Row)
            ' After Remove the row is Detached rather than Deleted. It no longer counts in Count,
            ' and FindByKey with its old key returns Nothing.
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' The row must come from New_740_116Row on this same table and must not already be added,
        ''' or Rows.Add throws ArgumentException. A row whose key values duplicate an existing row's
        ''' primary key raises ConstraintException while constraints are enforced.
        ''' </summary>
        Public Sub Add_740_116Row(ByVal row As _740_116Row)
            ' After Add the row's RowState is Added until AcceptChanges. Setting a primary key
            ' makes its columns reject DBNull. With the key in place, a row whose ChiavePadre,
            ' ChiaveCustom, ChiaveMov, Sys_ProcessId or Sys_UserNumber is DBNull raises
            ' NoNullAllowedException here.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumeration yields the rows as Object, in Rows order, including rows marked Deleted.
        ''' Adding or removing rows during a For Each throws InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Items come back as Object, so a For Each over the table needs its loop variable
            ' typed as _740_116Row or a cast. The cast holds for each row because
            ' NewRowFromBuilder builds them all.
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it builds a row. Returning the typed row here is what
        ''' makes every DirectCast to _740_116Row in this class succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder goes straight to the Friend constructor of _740_116Row. That constructor
            ' also stores this table in the row's dt740_116 field for the typed properties to use.
            Return New _740_116Row(builder)
        End Function
        ''' <summary>
        ''' DataTable uses this type when it creates row arrays, for example the results of Select.
        ''' Those arrays can then be cast to _740_116Row().
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' If this returned GetType(DataRow), Select would still give typed rows, but the array
            ' itself would be DataRow(). Casting that array to _740_116Row() would then throw
            ' InvalidCastException.
            Return GetType(_740_116Row)
        End Function
        ''' <summary>
        ''' Rows.Find matches the values by position against the table's primary key columns. The
        ''' key must therefore be exactly these five columns in this order: ChiavePadre,
        ''' ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, _
                                  ByVal ChiaveCustom As String, _
                                  ByVal ChiaveMov As String, _
                                  ByVal Sys_ProcessId As Integer, _
                                  ByVal Sys_UserNumber As Integer) _
        As _740_116Row
            ' With no primary key set, Find throws MissingPrimaryKeyException. A key of a
            ' different length throws ArgumentException. When no row matches, Find returns
            ' Nothing, and DirectCast passes Nothing through, so callers must test for it.
            Return DirectCast(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_116Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_116Row
        Inherits DataRowBase
        ''' <summary>
        ''' This is Friend, so outside this assembly rows are built only through the table's
        ''' NewRowFromBuilder and never with New.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' VB requires the base constructor call to come first, and Me.Table is only usable
            ' once the base row is built. The dt740_116 assignment therefore cannot move above
            ' this line.
            MyBase.New(rb)
            ' MyBase.New has already attached the row to its table through the builder. CType
            ' therefore yields the _740_116DataTable that created this row.
            dt740_116 = CType(Me.Table, _740_116DataTable)
        End Sub
        ''' <summary>
        ''' Every property below reads through a DataRowBase typed getter and writes through
        ''' SetField. The column name is passed along so those helpers can name the column they are
        ''' handling.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' MyBase.Item(column) reads the current version. On a row in the Deleted state it
                ' throws DeletedRowInaccessibleException before GetFieldString runs, and every
                ' getter below fails the same way on deleted rows.
                Return Me.GetFieldString(MyBase.Item(dt740_116.FLAGColumn), dt740_116.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The first argument to SetField is the field's value as read now, not the
                ' DataColumn. That read runs before SetField is entered, so on a Deleted row the
                ' assignment throws from MyBase.Item.
                Me.SetField(MyBase.Item(dt740_116.FLAGColumn), value, dt740_116.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                ' DatVar and OraVar are typed String, so any value a caller keeps in them is
                ' stored and read as text through GetFieldString and SetField.
                Return Me.GetFieldString(MyBase.Item(dt740_116.DatVarColumn), dt740_116.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dt740_116.DatVarColumn), value, dt740_116.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_116.OraVarColumn), dt740_116.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dt740_116.OraVarColumn), value, dt740_116.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_116.FlagEditColumn), dt740_116.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' FLAG and FlagEdit are separate columns despite the similar names. Each property
                ' passes only its own column's value and name.
                Me.SetField(MyBase.Item(dt740_116.FlagEditColumn), value, dt740_116.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are the first three values FindByKey passes to
        ''' Rows.Find. Changing one on a row already in the table changes the key it is found by.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_116.ChiavePadreColumn), dt740_116.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' If the new value makes this row's five key values equal those of another row,
                ' the primary key raises ConstraintException while constraints are enforced.
                ' Between BeginEdit and EndEdit, the check waits until EndEdit.
                Me.SetField(MyBase.Item(dt740_116.ChiavePadreColumn), value, dt740_116.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_116.ChiaveCustomColumn), dt740_116.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Example: a row keyed "P", "C", "M", 1, 1 is found by FindByKey("P", "C", "M", 1,
                ' 1). After ChiaveCustom is set to "D", that call returns Nothing, and
                ' FindByKey("P", "D", "M", 1, 1) returns the row.
                Me.SetField(MyBase.Item(dt740_116.ChiaveCustomColumn), value, dt740_116.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_116.ChiaveMovColumn), dt740_116.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dt740_116.ChiaveMovColumn), value, dt740_116.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property R1CodAzINPS() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_116.R1CodAzINPSColumn), dt740_116.R1CodAzINPSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dt740_116.R1CodAzINPSColumn), value, dt740_116.R1CodAzINPSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is exposed as Short, so values read from the column come back through GetFieldShort
        ''' rather than as the stored object.
        ''' </summary>
        Public Property R1AttPart() As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(dt740_116.R1AttPartColumn), dt740_116.R1AttPartColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The setter takes a Short. Under Option Strict On, an Integer must go through
                ' CShort first, which throws OverflowException outside -32768 to 32767 before
                ' SetField is reached.
                Me.SetField(MyBase.Item(dt740_116.R1AttPartColumn), value, dt740_116.R1AttPartColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the read and write form. The overload below that takes bolNegative is read-only,
        ''' so assignments always use this one.
        ''' </summary>
        Public Property R1QuoPart() As Decimal
            Get
                ' This getter and the overload below read the same column through GetFieldDec. The
                ' only difference is the third argument, bolNegative, which the overload adds.
                Return Me.GetFieldDec(MyBase.Item(dt740_116.R1QuoPartColumn), dt740_116.R1QuoPartColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(MyBase.Item(dt740_116.R1QuoPartColumn), value, dt740_116.R1QuoPartColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB lets a property be overloaded by its parameters. This form passes bolNegative on to
        ''' GetFieldDec and has no setter.
        ''' </summary>
        Public ReadOnly Property R1QuoPart(ByVal bolNegative As Boolean) As Decimal
            Get
                ' A call with an argument, such as row.R1QuoPart(False), binds to this overload. A
                ' call with no argument, such as row.R1QuoPart, binds to the read and write form
                ' above.
                Return Me.GetFieldDec(MyBase.Item(dt740_116.R1QuoPartColumn), dt740_116.R1QuoPartColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2TipoIscritto() As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(dt740_116.R2TipoIscrittoColumn), dt740_116.R2TipoIscrittoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' R2TipoIscritto is Short like R1AttPart, so the same narrowing rules apply to
                ' values assigned here.
                Me.SetField(MyBase.Item(dt740_116.R2TipoIscrittoColumn), value, dt740_116.R2TipoIscrittoColumn.ColumnName)
            End Set
        End Property
        Public Property R2CodFis() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_116.R2CodFisColumn), dt740_116.R2CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' R2CodFis and R2CodAzINPS hand their strings straight to SetField, so no length
                ' or format check happens in the property itself.
                Me.SetField(MyBase.Item(dt740_116.R2CodFisColumn), value, dt740_116.R2CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property R2CodAzINPS() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_116.R2CodAzINPSColumn), dt740_116.R2CodAzINPSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(dt740_116.R2CodAzINPSColumn), value, dt740_116.R2CodAzINPSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R2Red and R2QuotaComp are Long, while R1QuoPart is Decimal. Assigning a fractional
        ''' amount here requires an explicit conversion first.
        ''' </summary>
        Public Property R2Red() As Long
            Get
                ' GetFieldlong is spelled with a lowercase l. VB resolves it to the same member
                ' whatever the case, so searches for GetFieldLong must ignore case.
                Return Me.GetFieldlong(MyBase.Item(dt740_116.R2RedColumn), dt740_116.R2RedColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' A Decimal amount must be converted before assignment, and CLng rounds halves to
                ' the nearest even number: CLng(2.5D) gives 2 and CLng(3.5D) gives 4, while
                ' CLng(1234.56D) gives 1235.
                Me.SetField(MyBase.Item(dt740_116.R2RedColumn), value, dt740_116.R2RedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is a read-only overload that passes bolNegative to GetFieldlong. Writes always go
        ''' through the parameterless R2Red.
        ''' </summary>
        Public ReadOnly Property R2Red(ByVal bolNegative As Boolean) As Long
            Get
                ' The CType to Long is the only extra step compared with the parameterless getter.
                ' When GetFieldlong already returns a Long, it leaves the value unchanged.
                Return CType(Me.GetFieldlong(MyBase.Item(dt740_116.R2RedColumn), dt740_116.R2RedColumn.ColumnName, bolNegative), Long)
            End Get
        End Property
        Public Property R2QuotaComp() As Long
            Get
                ' R2QuotaComp is Long like R2Red but has no bolNegative overload, so only the
                ' plain read exists for this column.
                Return Me.GetFieldlong(MyBase.Item(dt740_116.R2QuotaCompColumn), dt740_116.R2QuotaCompColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' This setter needs a Long. An Integer widens implicitly, while a Decimal or
                ' Double needs CLng first, with the rounding shown for R2Red.
                Me.SetField(MyBase.Item(dt740_116.R2QuotaCompColumn), value, dt740_116.R2QuotaCompColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
