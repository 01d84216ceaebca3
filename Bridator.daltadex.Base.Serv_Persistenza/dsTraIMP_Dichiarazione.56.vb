Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_280Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount follows one pattern: a read-write property that reads with bolNegative fixed
        ''' to False, and a read-only overload of the same name where the caller chooses. A new
        ''' amount column needs both forms, and both must name the same column or the plain and
        ''' optioned reads will disagree.
        ''' </summary>
        Public Property Accantonamenti_Ind() As Long
            Get
                ' Me(column) is the DataRow indexer, so the raw value is fetched before
                ' GetFieldlong sees it. On a deleted row that fetch throws, whatever the helper
                ' would do with the value.
                Return GetFieldlong(Me(dtIMP_280.Accantonamenti_IndColumn), dtIMP_280.Accantonamenti_IndColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write goes through the base SetField helper rather than assigning Me(column)
                ' directly. Whatever the helper applies on store therefore applies to every column
                ' here, and a direct assignment elsewhere would skip it.
                SetField(Of Long)(Me(dtIMP_280.Accantonamenti_IndColumn), Value, dtIMP_280.Accantonamenti_IndColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so writes always use the parameterless form. bolNegative is
        ''' handed to GetFieldlong unchanged, so Accantonamenti_Ind(False) returns the same as
        ''' Accantonamenti_Ind.
        ''' </summary>
        Public ReadOnly Property Accantonamenti_Ind(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes straight through, so this read adds only the column and the
                ' True/False choice. Nothing here keeps a cached copy, so two calls of
                ' Accantonamenti_Ind(True) with no write in between read the same cell both times.
                Return GetFieldlong(Me(dtIMP_280.Accantonamenti_IndColumn), dtIMP_280.Accantonamenti_IndColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long here and Int64 in the other part of this class are one type in Visual Basic, so
        ''' amounts from either part can be added or compared without conversion.
        ''' </summary>
        Public Property OneriDiversi() As Long
            Get
                ' Like every plain amount getter, this one passes False as the third argument, so
                ' OneriDiversi and OneriDiversi(False) make the identical GetFieldlong call.
                Return GetFieldlong(Me(dtIMP_280.OneriDiversiColumn), dtIMP_280.OneriDiversiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The explicit (Of Long) fixes the helper's type argument. A caller assigning an
                ' Integer such as 500 has it widened to Long at the property call, before SetField
                ' runs, so no digits are lost on the way in.
                SetField(Of Long)(Me(dtIMP_280.OneriDiversiColumn), Value, dtIMP_280.OneriDiversiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OneriDiversi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.OneriDiversiColumn), dtIMP_280.OneriDiversiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GestioneFinCalc is a stored column like the rest. Neither its getter nor its setter
        ''' works anything out from InteressiFinCalc or other columns, so whoever fills it must
        ''' write the figure they computed.
        ''' </summary>
        Public Property GestioneFinCalc() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.GestioneFinCalcColumn), dtIMP_280.GestioneFinCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.GestioneFinCalcColumn), Value, dtIMP_280.GestioneFinCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GestioneFinCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.GestioneFinCalcColumn), dtIMP_280.GestioneFinCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' InteressiFinCalc and GestioneFinCalc are written by separate setters. Changing one
        ''' leaves the other as it was until a caller updates it too.
        ''' </summary>
        Public Property InteressiFinCalc() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.InteressiFinCalcColumn), dtIMP_280.InteressiFinCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.InteressiFinCalcColumn), Value, dtIMP_280.InteressiFinCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property InteressiFinCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.InteressiFinCalcColumn), dtIMP_280.InteressiFinCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ValBeniStr follows the same pair pattern. The plain getter, the setter and the optioned
        ''' getter all name ValBeniStrColumn, which keeps every read and write on one cell.
        ''' </summary>
        Public Property ValBeniStr() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.ValBeniStrColumn), dtIMP_280.ValBeniStrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.ValBeniStrColumn), Value, dtIMP_280.ValBeniStrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValBeniStr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.ValBeniStrColumn), dtIMP_280.ValBeniStrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing in Quadratura checks other columns. A value assigned here is stored whether or
        ''' not the other amounts in the row agree with it, so any balancing check belongs to the
        ''' caller.
        ''' </summary>
        Public Property Quadratura() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.QuadraturaColumn), dtIMP_280.QuadraturaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.QuadraturaColumn), Value, dtIMP_280.QuadraturaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Quadratura(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.QuadraturaColumn), dtIMP_280.QuadraturaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reddito is stored, not summed. Assigning it does not read Ricavi or any cost column, and
        ''' changing those later leaves Reddito as it was.
        ''' </summary>
        Public Property Reddito() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.RedditoColumn), dtIMP_280.RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.RedditoColumn), Value, dtIMP_280.RedditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
            Get
                ' Reddito(True) and Reddito differ only in the third argument. Both fetch the cell
                ' through the row indexer in the same way before GetFieldlong applies the option.
                Return GetFieldlong(Me(dtIMP_280.RedditoColumn), dtIMP_280.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TerFabbImpo and TerFabbImpo_Flag are separate columns too, and each setter writes only
        ''' its own.
        ''' </summary>
        Public Property TerFabbImpo() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.TerFabbImpoColumn), dtIMP_280.TerFabbImpoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.TerFabbImpoColumn), Value, dtIMP_280.TerFabbImpoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amounts get this optioned read and flags do not. TerFabbImpo can be read with
        ''' bolNegative True, while TerFabbImpo_Flag always comes back through its single getter.
        ''' </summary>
        Public ReadOnly Property TerFabbImpo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.TerFabbImpoColumn), dtIMP_280.TerFabbImpoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Flags are Short and read through GetFieldShort, which takes no negative option. That is
        ''' why flags have no Boolean overload and amounts do.
        ''' </summary>
        Public Property TerFabbImpo_Flag() As Short
            Get
                ' Unlike the amount getters, this read has no third argument. Changing a flag
                ' column to Long would mean moving it to GetFieldlong and choosing a bolNegative
                ' value.
                Return GetFieldShort(Me(dtIMP_280.TerFabbImpo_FlagColumn), dtIMP_280.TerFabbImpo_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value is already a Short when SetField sees it, so any narrowing happens at
                ' the call site. For example, an Integer holding 40000 needs CShort, which throws
                ' OverflowException under default overflow checking because Short holds only
                ' -32768 to 32767.
                SetField(Of Short)(Me(dtIMP_280.TerFabbImpo_FlagColumn), Value, dtIMP_280.TerFabbImpo_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PerdCreditiDed keeps its own flag, PerdCredDed_Flag, in a separate column. Writing one
        ''' does not touch the other, so callers keep the pair consistent themselves.
        ''' </summary>
        Public Property PerdCreditiDed() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.PerdCreditiDedColumn), dtIMP_280.PerdCreditiDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.PerdCreditiDedColumn), Value, dtIMP_280.PerdCreditiDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdCreditiDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.PerdCreditiDedColumn), dtIMP_280.PerdCreditiDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdCredDed_Flag() As Short
            Get
                ' The flag read passes only the cell and the column name. This matches the
                ' two-argument GetFieldShort call used for every Short column in this row.
                Return GetFieldShort(Me(dtIMP_280.PerdCredDed_FlagColumn), dtIMP_280.PerdCredDed_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Setting this flag and PerdCreditiDed takes two separate assignments, in whatever
                ' order the caller chooses. Between them, the row holds the first new value
                ' alongside the old value of the other column.
                SetField(Of Short)(Me(dtIMP_280.PerdCredDed_FlagColumn), Value, dtIMP_280.PerdCredDed_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AltriCompPosDaRed and AltriCompNegDaRed are two columns, each with its own pair of
        ''' properties. Neither reads the other, so any net of the two is worked out outside this
        ''' row class.
        ''' </summary>
        Public Property AltriCompPosDaRed() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriCompPosDaRedColumn), dtIMP_280.AltriCompPosDaRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.AltriCompPosDaRedColumn), Value, dtIMP_280.AltriCompPosDaRedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriCompPosDaRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriCompPosDaRedColumn), dtIMP_280.AltriCompPosDaRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The bolNegative overload below is the only place a caller can choose the option for this
        ''' column. The plain getter and the setter always work without it.
        ''' </summary>
        Public Property AltriCompNegDaRed() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriCompNegDaRedColumn), dtIMP_280.AltriCompNegDaRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.AltriCompNegDaRedColumn), Value, dtIMP_280.AltriCompNegDaRedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriCompNegDaRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriCompNegDaRedColumn), dtIMP_280.AltriCompNegDaRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ErogLibDaContab, ErogLibInded and ErogLibDed are three independent columns. Nothing here
        ''' makes the last two add up to the first, so a caller that changes one must update the
        ''' others itself.
        ''' </summary>
        Public Property ErogLibDaContab() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.ErogLibDaContabColumn), dtIMP_280.ErogLibDaContabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.ErogLibDaContabColumn), Value, dtIMP_280.ErogLibDaContabColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibDaContab(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.ErogLibDaContabColumn), dtIMP_280.ErogLibDaContabColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibInded() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.ErogLibIndedColumn), dtIMP_280.ErogLibIndedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.ErogLibIndedColumn), Value, dtIMP_280.ErogLibIndedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibInded(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.ErogLibIndedColumn), dtIMP_280.ErogLibIndedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibDed() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.ErogLibDedColumn), dtIMP_280.ErogLibDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.ErogLibDedColumn), Value, dtIMP_280.ErogLibDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.ErogLibDedColumn), dtIMP_280.ErogLibDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This flag has only the plain Short getter and setter, with no optioned overload, in line
        ''' with the other Short columns of the row.
        ''' </summary>
        Public Property IntPass_Ind_Flag() As Short
            Get
                Return GetFieldShort(Me(dtIMP_280.IntPass_Ind_FlagColumn), dtIMP_280.IntPass_Ind_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(dtIMP_280.IntPass_Ind_FlagColumn), Value, dtIMP_280.IntPass_Ind_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' EsIniBeniDistrutti and BeniDistrAggio each map to their own column. As with the rest,
        ''' their setters change only that one cell and leave the other unchanged.
        ''' </summary>
        Public Property EsIniBeniDistrutti() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.EsIniBeniDistruttiColumn), dtIMP_280.EsIniBeniDistruttiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.EsIniBeniDistruttiColumn), Value, dtIMP_280.EsIniBeniDistruttiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsIniBeniDistrutti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.EsIniBeniDistruttiColumn), dtIMP_280.EsIniBeniDistruttiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BeniDistrAggio() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.BeniDistrAggioColumn), dtIMP_280.BeniDistrAggioColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.BeniDistrAggioColumn), Value, dtIMP_280.BeniDistrAggioColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BeniDistrAggio(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.BeniDistrAggioColumn), dtIMP_280.BeniDistrAggioColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Maggiorazioni and Trasferimenti keep the standard pair. Both can therefore be read with
        ''' bolNegative set, unlike AccTFRFondi further down.
        ''' </summary>
        Public Property Maggiorazioni() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.MaggiorazioniColumn), dtIMP_280.MaggiorazioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.MaggiorazioniColumn), Value, dtIMP_280.MaggiorazioniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Maggiorazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.MaggiorazioniColumn), dtIMP_280.MaggiorazioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Trasferimenti() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.TrasferimentiColumn), dtIMP_280.TrasferimentiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.TrasferimentiColumn), Value, dtIMP_280.TrasferimentiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Trasferimenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.TrasferimentiColumn), dtIMP_280.TrasferimentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' MinusvalenzeF23 reads and writes its single column. Its value is never adjusted here by
        ''' other amounts in the row, so it changes only when this setter is called.
        ''' </summary>
        Public Property MinusvalenzeF23() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.MinusvalenzeF23Column), dtIMP_280.MinusvalenzeF23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dtIMP_280.MinusvalenzeF23Column), Value, dtIMP_280.MinusvalenzeF23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MinusvalenzeF23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.MinusvalenzeF23Column), dtIMP_280.MinusvalenzeF23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other amounts, AccTFRFondi has only the plain form, so every read through
        ''' this row uses bolNegative False. A read with the option set needs GetFieldlong called
        ''' with this column directly.
        ''' </summary>
        Public Property AccTFRFondi() As Long
            Get
                ' The hard-coded False means every read of AccTFRFondi through this class returns
                ' what GetFieldlong gives for that option. Adding a same-named overload taking a
                ' Boolean, as the other amounts have, would leave this parameterless form behaving
                ' exactly as now.
                Return GetFieldlong(Me(dtIMP_280.AccTFRFondiColumn), dtIMP_280.AccTFRFondiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like every setter in this row, this one writes one column through SetField. No
                ' assignment in either part of _IMP_280Row triggers a write to a second column.
                SetField(Of Long)(Me(dtIMP_280.AccTFRFondiColumn), Value, dtIMP_280.AccTFRFondiColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
