Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_072Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount is exposed twice under the same name: this read-write form and a read-only
        ''' form that takes bolNegative. Both read the same column. A value stored through this
        ''' setter is therefore what the flagged form reads back, and the flag only changes the call
        ''' made to GetFieldlong.
        ''' </summary>
        Public Property CR_ValoreC2() As Int64
            Get
                ' The plain getter always passes False as the sign option. Callers that need the
                ' other handling must use the overload with an explicit True.
                Return GetFieldlong(Me(Me.dtIMP_072.CR_ValoreC2Column), Me.dtIMP_072.CR_ValoreC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter accepts any Int64 value and hands it to SetField unchanged.
                ' Fractional amounts have to be turned into whole numbers before assignment.
                SetField(Me(Me.dtIMP_072.CR_ValoreC2Column), value, Me.dtIMP_072.CR_ValoreC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This form has no setter. All writes go through the parameterless property above,
        ''' whatever sign option is later used to read the value.
        ''' </summary>
        Public ReadOnly Property CR_ValoreC2(ByVal bolNegative As Boolean) As Int64
            Get
                ' The column handle is taken from dtIMP_072 twice, once to index the row and once
                ' for its ColumnName, so the name passed along always belongs to the column
                ' actually read. Every accessor below repeats this pairing.
                Return GetFieldlong(Me(Me.dtIMP_072.CR_ValoreC2Column), Me.dtIMP_072.CR_ValoreC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Bil and _Fis amounts live in separate columns. No accessor here copies one into the
        ''' other or checks one against the other.
        ''' </summary>
        Public Property PerditaCrediti_Bil() As Int64
            Get
                ' Me(column) is the row's default indexer, the same call spelled Me.Item in the
                ' other part of this class. It yields an Object, so an empty field reaches
                ' GetFieldlong as DBNull.Value, not as a number.
                Return GetFieldlong(Me(Me.dtIMP_072.PerditaCrediti_BilColumn), Me.dtIMP_072.PerditaCrediti_BilColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The first argument is the field's present value. It is read before the write
                ' through the same indexer the getter uses, so a setter on a row in Deleted state
                ' fails at that read before SetField runs.
                SetField(Me(Me.dtIMP_072.PerditaCrediti_BilColumn), value, Me.dtIMP_072.PerditaCrediti_BilColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload shares its name with the property above and differs only in the Boolean
        ''' parameter. A call such as PerditaCrediti_Bil(True) resolves here and can never be the
        ''' target of an assignment.
        ''' </summary>
        Public ReadOnly Property PerditaCrediti_Bil(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PerditaCrediti_BilColumn), Me.dtIMP_072.PerditaCrediti_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bil and Fis sit in separate columns with separate setters. Storing 1500 in
        ''' PerditaCrediti_Bil and then 1200 here leaves the Bil column at 1500.
        ''' </summary>
        Public Property PerditaCrediti_Fis() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PerditaCrediti_FisColumn), Me.dtIMP_072.PerditaCrediti_FisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' value is Int64, so a Decimal amount beyond the Int64 range fails in the caller's
                ' conversion and never reaches this line.
                SetField(Me(Me.dtIMP_072.PerditaCrediti_FisColumn), value, Me.dtIMP_072.PerditaCrediti_FisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditaCrediti_Fis(ByVal bolNegative As Boolean) As Int64
            Get
                ' This reads the same column as PerditaCrediti_Fis without arguments. Passing
                ' False here gives exactly the value of that plain getter.
                Return GetFieldlong(Me(Me.dtIMP_072.PerditaCrediti_FisColumn), Me.dtIMP_072.PerditaCrediti_FisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes of this amount touch only the UtilFondo_Bil column. No other field of
        ''' the row is read to produce the result.
        ''' </summary>
        Public Property UtilFondo_Bil() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.UtilFondo_BilColumn), Me.dtIMP_072.UtilFondo_BilColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' When a Double or Decimal is assigned with Option Strict off, VB rounds it to
                ' Int64 half to even before this line runs, so 2.5 is stored as 2 and 3.5 as 4.
                SetField(Me(Me.dtIMP_072.UtilFondo_BilColumn), value, Me.dtIMP_072.UtilFondo_BilColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtilFondo_Bil(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.UtilFondo_BilColumn), Me.dtIMP_072.UtilFondo_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdNoRil_Bil and PerdNoRil_Fis form another Bil/Fis pair on two independent columns,
        ''' with the same getter, setter and bolNegative form as PerditaCrediti.
        ''' </summary>
        Public Property PerdNoRil_Bil() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PerdNoRil_BilColumn), Me.dtIMP_072.PerdNoRil_BilColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField receives the column name from the same handle the getter uses, so reads
                ' and writes of this amount always name one field.
                SetField(Me(Me.dtIMP_072.PerdNoRil_BilColumn), value, Me.dtIMP_072.PerdNoRil_BilColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoRil_Bil(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PerdNoRil_BilColumn), Me.dtIMP_072.PerdNoRil_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdNoRil_Fis() As Int64
            Get
                ' The plain getter is fixed to False. A caller that holds a bolNegative value from
                ' elsewhere has to use the overload below rather than this property.
                Return GetFieldlong(Me(Me.dtIMP_072.PerdNoRil_FisColumn), Me.dtIMP_072.PerdNoRil_FisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtIMP_072.PerdNoRil_FisColumn), value, Me.dtIMP_072.PerdNoRil_FisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoRil_Fis(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PerdNoRil_FisColumn), Me.dtIMP_072.PerdNoRil_FisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditaDed adds a third column, PerditaDed_Diff. With Bil set to 1500 and Fis to 1200,
        ''' PerditaDed_Diff still returns whatever it held before, not 300, until it is assigned
        ''' directly.
        ''' </summary>
        Public Property PerditaDed_Bil() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PerditaDed_BilColumn), Me.dtIMP_072.PerditaDed_BilColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Assigning a new amount here leaves PerditaDed_Diff untouched, so a difference
                ' stored earlier no longer matches one computed from the new amount.
                SetField(Me(Me.dtIMP_072.PerditaDed_BilColumn), value, Me.dtIMP_072.PerditaDed_BilColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditaDed_Bil(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PerditaDed_BilColumn), Me.dtIMP_072.PerditaDed_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerditaDed_Fis() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PerditaDed_FisColumn), Me.dtIMP_072.PerditaDed_FisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The same holds on the Fis side. Changing this column does not recompute
                ' PerditaDed_Diff.
                SetField(Me(Me.dtIMP_072.PerditaDed_FisColumn), value, Me.dtIMP_072.PerditaDed_FisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditaDed_Fis(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PerditaDed_FisColumn), Me.dtIMP_072.PerditaDed_FisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing in this class derives PerditaDed_Diff from PerditaDed_Bil and PerditaDed_Fis. It
        ''' is read and written like any other column.
        ''' </summary>
        Public Property PerditaDed_Diff() As Int64
            Get
                ' The getter returns the stored column as it is. A Diff equal to Bil minus Fis
                ' exists only where a caller has assigned that result.
                Return GetFieldlong(Me(Me.dtIMP_072.PerditaDed_DiffColumn), Me.dtIMP_072.PerditaDed_DiffColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Any Int64 is accepted, including negative numbers and values that do not match
                ' Bil minus Fis. The only sign parameter these accessors offer is bolNegative, on
                ' the read side.
                SetField(Me(Me.dtIMP_072.PerditaDed_DiffColumn), value, Me.dtIMP_072.PerditaDed_DiffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditaDed_Diff(ByVal bolNegative As Boolean) As Int64
            Get
                ' With bolNegative the same Diff column is read. The flag never causes Bil or Fis
                ' to be consulted.
                Return GetFieldlong(Me(Me.dtIMP_072.PerditaDed_DiffColumn), Me.dtIMP_072.PerditaDed_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SvalCred_Bil() As Int64
            Get
                ' SvalCred repeats the Bil, Fis and Diff layout of PerditaDed, with one column
                ' each.
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCred_BilColumn), Me.dtIMP_072.SvalCred_BilColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writing here changes only SvalCred_Bil, and SvalCred_Diff keeps its earlier
                ' value.
                SetField(Me(Me.dtIMP_072.SvalCred_BilColumn), value, Me.dtIMP_072.SvalCred_BilColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SvalCred_Bil(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCred_BilColumn), Me.dtIMP_072.SvalCred_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SvalCred_Fis() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCred_FisColumn), Me.dtIMP_072.SvalCred_FisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The same holds for the Fis side. No write in this group reaches another column.
                SetField(Me(Me.dtIMP_072.SvalCred_FisColumn), value, Me.dtIMP_072.SvalCred_FisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SvalCred_Fis(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCred_FisColumn), Me.dtIMP_072.SvalCred_FisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SvalCred_Diff is stored as its own column, like PerditaDed_Diff. Setting SvalCred_Bil or
        ''' SvalCred_Fis through this class does not compute it.
        ''' </summary>
        Public Property SvalCred_Diff() As Int64
            Get
                ' The getter reads only SvalCred_DiffColumn. Neither SvalCred_Bil nor SvalCred_Fis
                ' takes part in the result.
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCred_DiffColumn), Me.dtIMP_072.SvalCred_DiffColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' value goes to SetField unchanged. No range or consistency check against the Bil
                ' and Fis columns happens here.
                SetField(Me(Me.dtIMP_072.SvalCred_DiffColumn), value, Me.dtIMP_072.SvalCred_DiffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SvalCred_Diff(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCred_DiffColumn), Me.dtIMP_072.SvalCred_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SvalCredFin is a third Bil, Fis and Diff group, kept on its own columns apart from the
        ''' SvalCred group that shares its stem.
        ''' </summary>
        Public Property SvalCredFin_Bil() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCredFin_BilColumn), Me.dtIMP_072.SvalCredFin_BilColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Setting SvalCredFin_Bil does not touch SvalCred_Bil. The two names refer to
                ' distinct columns despite the shared prefix.
                SetField(Me(Me.dtIMP_072.SvalCredFin_BilColumn), value, Me.dtIMP_072.SvalCredFin_BilColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SvalCredFin_Bil(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCredFin_BilColumn), Me.dtIMP_072.SvalCredFin_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SvalCredFin_Fis() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCredFin_FisColumn), Me.dtIMP_072.SvalCredFin_FisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Only the SvalCredFin_Fis column changes here.
                SetField(Me(Me.dtIMP_072.SvalCredFin_FisColumn), value, Me.dtIMP_072.SvalCredFin_FisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SvalCredFin_Fis(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCredFin_FisColumn), Me.dtIMP_072.SvalCredFin_FisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SvalCredFin_Diff is also an independent column. This class holds no subtraction linking
        ''' it to the SvalCredFin_Bil and SvalCredFin_Fis amounts.
        ''' </summary>
        Public Property SvalCredFin_Diff() As Int64
            Get
                ' With SvalCredFin_Bil at 400 and SvalCredFin_Fis at 250, this still returns the
                ' stored Diff. It reads 150 only if 150 was assigned.
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCredFin_DiffColumn), Me.dtIMP_072.SvalCredFin_DiffColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtIMP_072.SvalCredFin_DiffColumn), value, Me.dtIMP_072.SvalCredFin_DiffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SvalCredFin_Diff(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.SvalCredFin_DiffColumn), Me.dtIMP_072.SvalCredFin_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totale_Diff is not summed here from the other difference columns. Whatever value was
        ''' last assigned is what both getters read.
        ''' </summary>
        Public Property Totale_Diff() As Int64
            Get
                ' Totale_Diff is read from its own column. After PerditaDed_Diff 300,
                ' SvalCred_Diff 200 and SvalCredFin_Diff 100, it does not return 600 unless 600
                ' was stored.
                Return GetFieldlong(Me(Me.dtIMP_072.Totale_DiffColumn), Me.dtIMP_072.Totale_DiffColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Assigning a total here does not spread it back over the three Diff columns, and
                ' each of them keeps its value.
                SetField(Me(Me.dtIMP_072.Totale_DiffColumn), value, Me.dtIMP_072.Totale_DiffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Totale_Diff(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flagged read uses the same Totale_Diff column. Only the option given to
                ' GetFieldlong changes.
                Return GetFieldlong(Me(Me.dtIMP_072.Totale_DiffColumn), Me.dtIMP_072.Totale_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The three PlusvRat columns c1 to c3 are separate values. This class enforces no order or
        ''' total across them.
        ''' </summary>
        Public Property PlusvRat_c1() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PlusvRat_c1Column), Me.dtIMP_072.PlusvRat_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Storing an amount in PlusvRat_c1 does not shift or fill PlusvRat_c2 or
                ' PlusvRat_c3.
                SetField(Me(Me.dtIMP_072.PlusvRat_c1Column), value, Me.dtIMP_072.PlusvRat_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvRat_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PlusvRat_c1Column), Me.dtIMP_072.PlusvRat_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvRat_c2() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PlusvRat_c2Column), Me.dtIMP_072.PlusvRat_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' c2 is written on its own. A caller splitting an amount across c1 to c3 has to
                ' make each assignment itself.
                SetField(Me(Me.dtIMP_072.PlusvRat_c2Column), value, Me.dtIMP_072.PlusvRat_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvRat_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PlusvRat_c2Column), Me.dtIMP_072.PlusvRat_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvRat_c3() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PlusvRat_c3Column), Me.dtIMP_072.PlusvRat_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The same holds for c3. No sum of the three columns is kept anywhere in this
                ' class.
                SetField(Me(Me.dtIMP_072.PlusvRat_c3Column), value, Me.dtIMP_072.PlusvRat_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvRat_c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.PlusvRat_c3Column), Me.dtIMP_072.PlusvRat_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' QuotaPlusv_c1 and QuotaPlusv_c2 are plain columns. Nothing here ties them to the
        ''' PlusvRat instalments.
        ''' </summary>
        Public Property QuotaPlusv_c1() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.QuotaPlusv_c1Column), Me.dtIMP_072.QuotaPlusv_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The written value is stored as given, and nothing here checks it against the
                ' PlusvRat amounts.
                SetField(Me(Me.dtIMP_072.QuotaPlusv_c1Column), value, Me.dtIMP_072.QuotaPlusv_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaPlusv_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.QuotaPlusv_c1Column), Me.dtIMP_072.QuotaPlusv_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuotaPlusv_c2() As Int64
            Get
                Return GetFieldlong(Me(Me.dtIMP_072.QuotaPlusv_c2Column), Me.dtIMP_072.QuotaPlusv_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' QuotaPlusv_c2 is set independently of QuotaPlusv_c1, so writing one leaves the
                ' other as it was.
                SetField(Me(Me.dtIMP_072.QuotaPlusv_c2Column), value, Me.dtIMP_072.QuotaPlusv_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaPlusv_c2(ByVal bolNegative As Boolean) As Int64
            Get
                ' Whether True or False is passed, QuotaPlusv_c2 is the column read. The argument
                ' is forwarded to GetFieldlong as given.
                Return GetFieldlong(Me(Me.dtIMP_072.QuotaPlusv_c2Column), Me.dtIMP_072.QuotaPlusv_c2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
