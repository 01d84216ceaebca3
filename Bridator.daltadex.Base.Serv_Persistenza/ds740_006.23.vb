Partial Public Class ds740_006
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each Long amount comes as a pair: this read-write property, and a read-only overload of
        ''' the same name that takes bolNegative. Writes can only go through this form, because the
        ''' overload has no setter.
        ''' </summary>
        Public Property NumAttiDisp_3() As Long
            Get
                ' The plain getter always passes False. NumAttiDisp_3 and NumAttiDisp_3(False)
                ' therefore return the same value, and the same holds for every pair below.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.NumAttiDisp_3Column), Me.dt740_006.NumAttiDisp_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the value currently held in the row, read through the column
                ' indexer, then the new value, then the column name. The name is taken from the
                ' column object rather than written as a literal, so it follows the table schema.
                MyBase.SetField(MyBase.Item(Me.dt740_006.NumAttiDisp_3Column), value, Me.dt740_006.NumAttiDisp_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that want negative amounts treated differently choose that here. The handling
        ''' itself is done by GetFieldlong, so this overload only forwards the caller's flag.
        ''' </summary>
        Public ReadOnly Property NumAttiDisp_3(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same column object and column name as the parameterless getter,
                ' and only the third argument differs. When a column is swapped or renamed, change
                ' both members of the pair together, or the two forms will read different fields.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.NumAttiDisp_3Column), Me.dt740_006.NumAttiDisp_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Minusvalenze_3 follows the paired shape. Reads and writes both resolve
        ''' Minusvalenze_3Column through dt740_006, so that table reference must be set before any
        ''' member of this row is touched.
        ''' </summary>
        Public Property Minusvalenze_3() As Long
            Get
                ' MyBase.Item(column) reads the row's current version. On a row that has been
                ' deleted from its table, this getter therefore throws before GetFieldlong is
                ' reached.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.Minusvalenze_3Column), Me.dt740_006.Minusvalenze_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current value is read before SetField runs, so the deleted-row failure
                ' applies to writes as well. The exception comes from the indexer, not from
                ' SetField.
                MyBase.SetField(MyBase.Item(Me.dt740_006.Minusvalenze_3Column), value, Me.dt740_006.Minusvalenze_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between the two forms by argument count. Minusvalenze_3 with no argument binds
        ''' to the read-write property, and only a call with one Boolean argument lands here.
        ''' </summary>
        Public ReadOnly Property Minusvalenze_3(ByVal bolNegative As Boolean) As Long
            Get
                ' Under Option Strict Off an Integer argument is converted to Boolean first.
                ' Minusvalenze_3(0) then reads as False and Minusvalenze_3(2) as True; under
                ' Option Strict On such calls do not compile.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.Minusvalenze_3Column), Me.dt740_006.Minusvalenze_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The negative flag never reaches SetField, so it cannot change what is stored. Writing
        ''' -500 here stores -500 whichever read form is used later.
        ''' </summary>
        Public Property Dividendi_4() As Long
            Get
                ' Dividendi_4Column is fetched twice, once for the value and once for its name, so
                ' both arguments to GetFieldlong always describe the same column.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.Dividendi_4Column), Me.dt740_006.Dividendi_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Integer or Short values widen to Long without loss. Assigning the Integer 1200
                ' stores 1200.
                MyBase.SetField(MyBase.Item(Me.dt740_006.Dividendi_4Column), value, Me.dt740_006.Dividendi_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Dividendi_4(ByVal bolNegative As Boolean) As Long
            Get
                ' Only this form lets a caller pass True; every other read of Dividendi_4 in this
                ' row goes through the parameterless getter with False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.Dividendi_4Column), Me.dt740_006.Dividendi_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text columns go through GetFieldString, which takes no negative flag. For that reason
        ''' String properties have no bolNegative overload.
        ''' </summary>
        Public Property VarCriteriVal() As String
            Get
                ' GetFieldString receives the raw cell value and the column name. How a null cell
                ' comes back is decided there, not in this getter.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_006.VarCriteriValColumn), Me.dt740_006.VarCriteriValColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A Nothing assigned here is forwarded to SetField unchanged. The accessor neither
                ' trims nor length-checks the text, so any limit on the column is applied, if at
                ' all, by the table or SetField.
                MyBase.SetField(MyBase.Item(Me.dt740_006.VarCriteriValColumn), value, Me.dt740_006.VarCriteriValColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short columns, counts and flags alike, go through GetFieldShort without a negative flag.
        ''' No overload exists for them either.
        ''' </summary>
        Public Property NumModErrCont() As Short
            Get
                ' GetFieldShort takes only the cell value and the column name, so this getter
                ' offers no way to ask for different handling of negative counts.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_006.NumModErrContColumn), Me.dt740_006.NumModErrContColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Short holds -32768 to 32767. Under Option Strict Off, assigning the Integer
                ' 40000 raises an OverflowException during conversion, before this setter runs;
                ' under Option Strict On it needs an explicit cast to compile.
                MyBase.SetField(MyBase.Item(Me.dt740_006.NumModErrContColumn), value, Me.dt740_006.NumModErrContColumn.ColumnName)
            End Set
        End Property

        Public Property RendNozionale() As Long
            Get
                ' RendNozionale is read like every other Long amount here, so RendNozionale and
                ' RendNozionale(False) give the same figure.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.RendNozionaleColumn), Me.dt740_006.RendNozionaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Under Option Strict Off, a Double or Decimal assigned here is converted to Long
                ' with round-half-to-even. 12.5 is stored as 12 and 13.5 as 14, so callers that
                ' need other rounding must round before assigning.
                MyBase.SetField(MyBase.Item(Me.dt740_006.RendNozionaleColumn), value, Me.dt740_006.RendNozionaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RendNozionale(ByVal bolNegative As Boolean) As Long
            Get
                ' RendNozionale(True) differs from the parameterless read only through whatever
                ' GetFieldlong does with the flag; the column read is identical.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.RendNozionaleColumn), Me.dt740_006.RendNozionaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DiffArrotondamento is a stored amount like the others. No accessor in this row computes
        ''' it from other columns; it holds whatever was last written to its column.
        ''' </summary>
        Public Property DiffArrotondamento() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.DiffArrotondamentoColumn), Me.dt740_006.DiffArrotondamentoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_006.DiffArrotondamentoColumn), value, Me.dt740_006.DiffArrotondamentoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffArrotondamento(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.DiffArrotondamentoColumn), Me.dt740_006.DiffArrotondamentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BILANCI_PN_Tot is not summed from any other column by this class. Changing the amounts
        ''' it may relate to leaves this value untouched until it is written here.
        ''' </summary>
        Public Property BILANCI_PN_Tot() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_PN_TotColumn), Me.dt740_006.BILANCI_PN_TotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Long is 64-bit, so no Long argument can overflow this setter. A Decimal above
                ' 9,223,372,036,854,775,807 fails at conversion instead.
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_PN_TotColumn), value, Me.dt740_006.BILANCI_PN_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_PN_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_PN_TotColumn), Me.dt740_006.BILANCI_PN_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RisSinistriPerPrec() As Long
            Get
                ' RisSinistriPerPrec is read with the flag fixed at False; code that needs the
                ' other handling must call the overload that follows.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.RisSinistriPerPrecColumn), Me.dt740_006.RisSinistriPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_006.RisSinistriPerPrecColumn), value, Me.dt740_006.RisSinistriPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisSinistriPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.RisSinistriPerPrecColumn), Me.dt740_006.RisSinistriPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CorrIVA holds one stored figure. No accessor in this row adds it to or subtracts it from
        ''' other amounts.
        ''' </summary>
        Public Property CorrIVA() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.CorrIVAColumn), Me.dt740_006.CorrIVAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_006.CorrIVAColumn), value, Me.dt740_006.CorrIVAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CorrIVA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.CorrIVAColumn), Me.dt740_006.CorrIVAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddEsenteZFU and ReddZFUDicuiColl are separate columns. No accessor here checks that
        ''' one stays within the other, so each setter accepts any Long regardless of the other's
        ''' value.
        ''' </summary>
        Public Property ReddEsenteZFU() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ReddEsenteZFUColumn), Me.dt740_006.ReddEsenteZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_006.ReddEsenteZFUColumn), value, Me.dt740_006.ReddEsenteZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEsenteZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ReddEsenteZFUColumn), Me.dt740_006.ReddEsenteZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddZFUDicuiColl() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ReddZFUDicuiCollColumn), Me.dt740_006.ReddZFUDicuiCollColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing ReddZFUDicuiColl does not touch ReddEsenteZFU; callers keeping the two
                ' consistent must set both.
                MyBase.SetField(MyBase.Item(Me.dt740_006.ReddZFUDicuiCollColumn), value, Me.dt740_006.ReddZFUDicuiCollColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddZFUDicuiColl(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ReddZFUDicuiCollColumn), Me.dt740_006.ReddZFUDicuiCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FontiRinno() As String
            Get
                ' The getter does no case or whitespace normalisation, so comparisons on
                ' FontiRinno must allow for text stored exactly as it was written.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_006.FontiRinnoColumn), Me.dt740_006.FontiRinnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_006.FontiRinnoColumn), value, Me.dt740_006.FontiRinnoColumn.ColumnName)
            End Set
        End Property

        Public Property RegForfSucc() As String
            Get
                ' RegForfSucc is read the same way as FontiRinno: the value and column name only,
                ' with no flag and no overload.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_006.RegForfSuccColumn), Me.dt740_006.RegForfSuccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with every String setter here, the assigned text goes straight to SetField.
                MyBase.SetField(MyBase.Item(Me.dt740_006.RegForfSuccColumn), value, Me.dt740_006.RegForfSuccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This flag is held as a Short rather than a Boolean. The setter passes any Short value
        ''' straight to SetField, and this accessor applies no range check of its own.
        ''' </summary>
        Public Property FlagAmmInded() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_006.FlagAmmIndedColumn), Me.dt740_006.FlagAmmIndedColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike F130_Art167 in the other partial declaration of this row, which refuses
                ' values outside 0, 1 and 2, this setter has no value test. A 5 written here is
                ' passed on.
                MyBase.SetField(MyBase.Item(Me.dt740_006.FlagAmmIndedColumn), value, Me.dt740_006.FlagAmmIndedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AltriAmmoInded sits beside FlagAmmInded, but neither accessor reads or writes the
        ''' other's column; setting the flag leaves this amount unchanged.
        ''' </summary>
        Public Property AltriAmmoInded() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.AltriAmmoIndedColumn), Me.dt740_006.AltriAmmoIndedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_006.AltriAmmoIndedColumn), value, Me.dt740_006.AltriAmmoIndedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriAmmoInded(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload reads AltriAmmoIndedColumn exactly as the getter above does; only
                ' the flag argument is the caller's.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.AltriAmmoIndedColumn), Me.dt740_006.AltriAmmoIndedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PlusvPartEs_DivSucc and PlusvPartEs_BlackLis are independent columns, and no accessor
        ''' here combines them.
        ''' </summary>
        Public Property PlusvPartEs_DivSucc() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.PlusvPartEs_DivSuccColumn), Me.dt740_006.PlusvPartEs_DivSuccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_006.PlusvPartEs_DivSuccColumn), value, Me.dt740_006.PlusvPartEs_DivSuccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvPartEs_DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.PlusvPartEs_DivSuccColumn), Me.dt740_006.PlusvPartEs_DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This name ends in BlackLis while DivEsclusi_BlackList ends in BlackList. Code that
        ''' builds these property or column names by pattern must use each spelling as it stands.
        ''' </summary>
        Public Property PlusvPartEs_BlackLis() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.PlusvPartEs_BlackLisColumn), Me.dt740_006.PlusvPartEs_BlackLisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_006.PlusvPartEs_BlackLisColumn), value, Me.dt740_006.PlusvPartEs_BlackLisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvPartEs_BlackLis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.PlusvPartEs_BlackLisColumn), Me.dt740_006.PlusvPartEs_BlackLisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DivEsclusi_DivSucc and DivEsclusi_BlackList follow the same paired layout as the
        ''' PlusvPartEs columns, each with its own column object.
        ''' </summary>
        Public Property DivEsclusi_DivSucc() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.DivEsclusi_DivSuccColumn), Me.dt740_006.DivEsclusi_DivSuccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_006.DivEsclusi_DivSuccColumn), value, Me.dt740_006.DivEsclusi_DivSuccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DivEsclusi_DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.DivEsclusi_DivSuccColumn), Me.dt740_006.DivEsclusi_DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DivEsclusi_BlackList() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.DivEsclusi_BlackListColumn), Me.dt740_006.DivEsclusi_BlackListColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes are stored as given with no sign check, so a negative amount is kept
                ' negative in the column.
                MyBase.SetField(MyBase.Item(Me.dt740_006.DivEsclusi_BlackListColumn), value, Me.dt740_006.DivEsclusi_BlackListColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DivEsclusi_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.DivEsclusi_BlackListColumn), Me.dt740_006.DivEsclusi_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like FlagAmmInded, this is a Short passed straight to SetField with no range check in
        ''' the accessor.
        ''' </summary>
        Public Property FlagDedArt66c5() As Short
            Get
                ' FlagDedArt66c5 is read through GetFieldShort like the other flags, so what a
                ' null cell returns is decided there.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_006.FlagDedArt66c5Column), Me.dt740_006.FlagDedArt66c5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_006.FlagDedArt66c5Column), value, Me.dt740_006.FlagDedArt66c5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DedForfAut is an independent amount; setting FlagDedArt66c5 above does not clear or fill
        ''' it.
        ''' </summary>
        Public Property DedForfAut() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.DedForfAutColumn), Me.dt740_006.DedForfAutColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_006.DedForfAutColumn), value, Me.dt740_006.DedForfAutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedForfAut(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.DedForfAutColumn), Me.dt740_006.DedForfAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a Short flag with the same handling as the other flags. The matching amount is
        ''' DedAutoRegione, which is stored in its own column below and is not derived from this
        ''' flag here.
        ''' </summary>
        Public Property FlagDedRegione() As Short
            Get
                ' As with the other flag columns, the Short value is returned as stored, and
                ' callers must decide how to treat values other than 0 and 1.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_006.FlagDedRegioneColumn), Me.dt740_006.FlagDedRegioneColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_006.FlagDedRegioneColumn), value, Me.dt740_006.FlagDedRegioneColumn.ColumnName)
            End Set
        End Property

        Public Property DedAutoRegione() As Long
            Get
                ' DedAutoRegione is read with False like the other amounts; the paired overload
                ' below is the only way to pass True.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.DedAutoRegioneColumn), Me.dt740_006.DedAutoRegioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_006.DedAutoRegioneColumn), value, Me.dt740_006.DedAutoRegioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedAutoRegione(ByVal bolNegative As Boolean) As Long
            Get
                ' Both forms read DedAutoRegioneColumn, so renaming that column means changing
                ' this line and the getter above together.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.DedAutoRegioneColumn), Me.dt740_006.DedAutoRegioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other Long amounts, this one has no bolNegative overload. Its value can only
        ''' be read with the flag fixed at False. Reading it any other way needs a read-only
        ''' overload like the ones beside the other amounts.
        ''' </summary>
        Public Property AV_ImpEstereC2() As Long
            Get
                ' A read-only overload taking bolNegative for this column is declared in the other
                ' partial declaration of _740_006Row. AV_ImpEstereC2(True) therefore compiles and
                ' resolves there, while this getter always passes False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.AV_ImpEstereC2Column), Me.dt740_006.AV_ImpEstereC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' All writes to AV_ImpEstereC2 must go through this setter, since the overload in
                ' the other partial declaration is read-only.
                MyBase.SetField(MyBase.Item(Me.dt740_006.AV_ImpEstereC2Column), value, Me.dt740_006.AV_ImpEstereC2Column.ColumnName)
            End Set
        End Property

    End Class
End Class
