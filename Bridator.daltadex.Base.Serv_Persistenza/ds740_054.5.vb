Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_054
    Inherits DataSetBase

    Partial Public Class _740_054Row
        Inherits DataRowBase

        ''' <summary>
        ''' String columns are read and written without any flag. Only the Long amount columns have
        ''' a bolNegative overload.
        ''' </summary>
        Public Property PartArt13_Ires() As String
            Get
                ' Both arguments come from the one PartArt13_IresColumn property of the table.
                ' Me(...) reads the cell through the row's default indexer, and ColumnName is read
                ' at call time, so the name the helper receives matches the column actually read.
                Return GetFieldString(Me(Me.dt740_054.PartArt13_IresColumn), Me.dt740_054.PartArt13_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value is passed on exactly as the String it arrived as. This setter tests
                ' nothing, so any checking or conversion, including for empty or Nothing text, is
                ' left to the inherited SetField.
                SetField(Me(Me.dt740_054.PartArt13_IresColumn), Value, Me.dt740_054.PartArt13_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount accessors come in pairs. This read/write property always passes False as the
        ''' third argument of GetFieldlong. The ReadOnly overload with the same name forwards its
        ''' own flag instead. Any new amount column should follow the same pair, so both paths read
        ''' one column through one call.
        ''' </summary>
        Public Property ImpQuoRedTer_Ires() As Long
            Get
                ' The literal False here keeps this getter equal to ImpQuoRedTer_Ires(False). If
                ' it changes, the two stop agreeing.
                Return GetFieldlong(Me(Me.dt740_054.ImpQuoRedTer_IresColumn), Me.dt740_054.ImpQuoRedTer_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Because the parameter is declared as Long, an Integer argument widens without
                ' loss. A caller compiled with Option Strict Off may pass a Double, which is
                ' rounded to nearest with ties to even before this line runs. For example, 12.5 is
                ' stored as 12 and 13.5 as 14.
                SetField(Me(Me.dt740_054.ImpQuoRedTer_IresColumn), Value, Me.dt740_054.ImpQuoRedTer_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows this parameterised ReadOnly overload next to the parameterless read/write
        ''' property. There is no setter, so writes always go through the plain property and store
        ''' the value as given.
        ''' </summary>
        Public ReadOnly Property ImpQuoRedTer_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Overload resolution picks this form whenever a Boolean argument is supplied. So
                ' ImpQuoRedTer_Ires(True) always lands here and never reaches the parameterless
                ' getter, and the flag reaches GetFieldlong untouched.
                Return GetFieldlong(Me(Me.dt740_054.ImpQuoRedTer_IresColumn), Me.dt740_054.ImpQuoRedTer_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotAccCed is paired with the overload below, and both must name TotAccCedColumn. If one
        ''' of them pointed at another column, the two forms of the same property would return
        ''' different cells.
        ''' </summary>
        Public Property TotAccCed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotAccCedColumn), Me.dt740_054.TotAccCedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This writes only TotAccCedColumn. No related total in the row is recalculated
                ' here, so code that keeps sums consistent has to set those columns itself.
                SetField(Me(Me.dt740_054.TotAccCedColumn), Value, Me.dt740_054.TotAccCedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, it cannot be the target of an assignment. A line such
        ''' as TotAccCed(True) = x fails to compile, so writes must use the parameterless property.
        ''' </summary>
        Public ReadOnly Property TotAccCed(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing a Boolean variable lets one call site choose between both readings at
                ' run time, without an If around two different property calls.
                Return GetFieldlong(Me(Me.dt740_054.TotAccCedColumn), Me.dt740_054.TotAccCedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Counts are Short, so they range from -32768 to 32767. Under Option Strict Off, an
        ''' Integer or Long passed here is narrowed implicitly. A value such as 40000 raises
        ''' OverflowException at run time rather than failing to compile.
        ''' </summary>
        Public Property NumRS() As Short
            Get
                ' GetFieldShort takes no bolNegative argument, so this count is never read through
                ' the flag that the amount getters forward.
                Return GetFieldShort(Me(Me.dt740_054.NumRSColumn), Me.dt740_054.NumRSColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is already a Short when this line runs. Any narrowing from Integer or Long
                ' happens at the caller, so an out-of-range number fails there and never reaches
                ' SetField.
                SetField(Me(Me.dt740_054.NumRSColumn), Value, Me.dt740_054.NumRSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' BarISASezI and BarISASezII are two independent string columns. Nothing in these
        ''' accessors ties either one to the other or to the section counts kept elsewhere in the
        ''' row.
        ''' </summary>
        Public Property BarISASezI() As String
            Get
                ' The text comes straight from GetFieldString, with no trimming or padding in this
                ' accessor. Any formatting of the stored string is up to the helper or the caller.
                Return GetFieldString(Me(Me.dt740_054.BarISASezIColumn), Me.dt740_054.BarISASezIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_054.BarISASezIColumn), Value, Me.dt740_054.BarISASezIColumn.ColumnName)
            End Set
        End Property

        Public Property BarISASezII() As String
            Get
                Return GetFieldString(Me(Me.dt740_054.BarISASezIIColumn), Me.dt740_054.BarISASezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_054.BarISASezIIColumn), Value, Me.dt740_054.BarISASezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TotReddCassaPrevI and TotReddCassaPrevII are separate columns from TotReddCassaPrev in
        ''' the other part of this class. Setting any one of the three leaves the others unchanged.
        ''' </summary>
        Public Property TotReddCassaPrevI() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIColumn), Me.dt740_054.TotReddCassaPrevIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotReddCassaPrevIColumn), Value, Me.dt740_054.TotReddCassaPrevIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as the property above. The parameterless getter is exactly this overload
        ''' called with False.
        ''' </summary>
        Public ReadOnly Property TotReddCassaPrevI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIColumn), Me.dt740_054.TotReddCassaPrevIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotReddCassaPrevII() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIIColumn), Me.dt740_054.TotReddCassaPrevIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotReddCassaPrevIIColumn), Value, Me.dt740_054.TotReddCassaPrevIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddCassaPrevII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIIColumn), Me.dt740_054.TotReddCassaPrevIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotImpSostScomputoI and TotImpSostScomputoII use the same Long accessor pair.
        ''' TotImpSostScomputo is a column of its own, and no accessor here derives one of these
        ''' values from the others.
        ''' </summary>
        Public Property TotImpSostScomputoI() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotImpSostScomputoIColumn), Me.dt740_054.TotImpSostScomputoIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotImpSostScomputoIColumn), Value, Me.dt740_054.TotImpSostScomputoIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpSostScomputoI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotImpSostScomputoIColumn), Me.dt740_054.TotImpSostScomputoIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpSostScomputoII() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotImpSostScomputoIIColumn), Me.dt740_054.TotImpSostScomputoIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotImpSostScomputoIIColumn), Value, Me.dt740_054.TotImpSostScomputoIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpSostScomputoII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotImpSostScomputoIIColumn), Me.dt740_054.TotImpSostScomputoIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddGestSpett, ReddAttComm and ReddPrevDiv are three further independent amount columns.
        ''' Each accessor pair touches exactly one column.
        ''' </summary>
        Public Property ReddGestSpett() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.ReddGestSpettColumn), Me.dt740_054.ReddGestSpettColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.ReddGestSpettColumn), Value, Me.dt740_054.ReddGestSpettColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddGestSpett(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.ReddGestSpettColumn), Me.dt740_054.ReddGestSpettColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddAttComm() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.ReddAttCommColumn), Me.dt740_054.ReddAttCommColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.ReddAttCommColumn), Value, Me.dt740_054.ReddAttCommColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddAttComm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.ReddAttCommColumn), Me.dt740_054.ReddAttCommColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddPrevDiv() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.ReddPrevDivColumn), Me.dt740_054.ReddPrevDivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.ReddPrevDivColumn), Value, Me.dt740_054.ReddPrevDivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPrevDiv(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded untouched, so whatever GetFieldlong does with True applies
                ' identically to every amount column in this row.
                Return GetFieldlong(Me(Me.dt740_054.ReddPrevDivColumn), Me.dt740_054.ReddPrevDivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The b, c and d suffixes are distinct columns of their own. Renaming one of them changes
        ''' both the column reference and the column name passed to the helper, because each
        ''' accessor derives both from the same Column property.
        ''' </summary>
        Public Property TotReddCassaPrevIb() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIbColumn), Me.dt740_054.TotReddCassaPrevIbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotReddCassaPrevIbColumn), Value, Me.dt740_054.TotReddCassaPrevIbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddCassaPrevIb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIbColumn), Me.dt740_054.TotReddCassaPrevIbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotReddCassaPrevIc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIcColumn), Me.dt740_054.TotReddCassaPrevIcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotReddCassaPrevIcColumn), Value, Me.dt740_054.TotReddCassaPrevIcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddCassaPrevIc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIcColumn), Me.dt740_054.TotReddCassaPrevIcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotReddCassaPrevId() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIdColumn), Me.dt740_054.TotReddCassaPrevIdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotReddCassaPrevIdColumn), Value, Me.dt740_054.TotReddCassaPrevIdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddCassaPrevId(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIdColumn), Me.dt740_054.TotReddCassaPrevIdColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The IIb, IIc and IId columns mirror Ib, Ic and Id for the second section. Adding another
        ''' suffix needs a matching Column property on dt740_054 for both sections, or the new
        ''' accessors will not compile.
        ''' </summary>
        Public Property TotReddCassaPrevIIb() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIIbColumn), Me.dt740_054.TotReddCassaPrevIIbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotReddCassaPrevIIbColumn), Value, Me.dt740_054.TotReddCassaPrevIIbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddCassaPrevIIb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIIbColumn), Me.dt740_054.TotReddCassaPrevIIbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotReddCassaPrevIIc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIIcColumn), Me.dt740_054.TotReddCassaPrevIIcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotReddCassaPrevIIcColumn), Value, Me.dt740_054.TotReddCassaPrevIIcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddCassaPrevIIc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIIcColumn), Me.dt740_054.TotReddCassaPrevIIcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotReddCassaPrevIId() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIIdColumn), Me.dt740_054.TotReddCassaPrevIIdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotReddCassaPrevIIdColumn), Value, Me.dt740_054.TotReddCassaPrevIIdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddCassaPrevIId(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotReddCassaPrevIIdColumn), Me.dt740_054.TotReddCassaPrevIIdColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the second Short count in the row. The overflow rule for NumRS applies here as
        ''' well.
        ''' </summary>
        Public Property CP3NumMod() As Short
            Get
                ' The count is returned as Short. In caller code, CP3NumMod + 1 is computed as
                ' Integer because the literal 1 is an Integer, so the sum itself cannot overflow.
                Return GetFieldShort(Me(Me.dt740_054.CP3NumModColumn), Me.dt740_054.CP3NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Assigning that Integer sum back narrows it to Short. Starting from 32767,
                ' CP3NumMod = CP3NumMod + 1 throws OverflowException under Option Strict Off and
                ' fails to compile without CShort under Option Strict On.
                SetField(Me(Me.dt740_054.CP3NumModColumn), Value, Me.dt740_054.CP3NumModColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The amount for this section is stored as a Long, separately from the CP3NumMod count.
        ''' Setting one never updates the other.
        ''' </summary>
        Public Property CP3TotImp() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.CP3TotImpColumn), Me.dt740_054.CP3TotImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.CP3TotImpColumn), Value, Me.dt740_054.CP3TotImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CP3TotImp(False) and CP3TotImp return the value from the identical GetFieldlong call.
        ''' </summary>
        Public ReadOnly Property CP3TotImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.CP3TotImpColumn), Me.dt740_054.CP3TotImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotRedditoCPB_I and TotRedditoCPB_II form another I/II pair of Long columns. They use
        ''' the same accessors as TotReddCassaPrevI and TotReddCassaPrevII, and neither value is
        ''' derived from the other.
        ''' </summary>
        Public Property TotRedditoCPB_I() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotRedditoCPB_IColumn), Me.dt740_054.TotRedditoCPB_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotRedditoCPB_IColumn), Value, Me.dt740_054.TotRedditoCPB_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedditoCPB_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotRedditoCPB_IColumn), Me.dt740_054.TotRedditoCPB_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRedditoCPB_II() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotRedditoCPB_IIColumn), Me.dt740_054.TotRedditoCPB_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_054.TotRedditoCPB_IIColumn), Value, Me.dt740_054.TotRedditoCPB_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedditoCPB_II(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_054.TotRedditoCPB_IIColumn), Me.dt740_054.TotRedditoCPB_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a plain string field with no negative-flag overload, like PartArt13_Ires and the
        ''' BarISA columns.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc is read like the other strings in this row. Nothing in this class
                ' generates or checks its content, so a read returns whatever GetFieldString
                ' yields for the stored cell.
                Return GetFieldString(Me(Me.dt740_054.Sys_NumArcColumn), Me.dt740_054.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This setter follows the same single SetField path as every other setter here.
                ' The class raises no notification and recalculates nothing after the write, so
                ' any dependent values must be updated by the caller.
                SetField(Me(Me.dt740_054.Sys_NumArcColumn), Value, Me.dt740_054.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
