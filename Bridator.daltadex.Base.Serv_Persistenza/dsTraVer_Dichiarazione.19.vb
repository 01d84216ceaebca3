' Adds further typed accessors to the `_F24_005Row` row class of the `dsTraVer_Dichiarazione`
' dataset, one per column of the table reached through `dtF24_005`. Each getter reads the raw cell
' through the `DataRow` indexer and hands it, with that column's name, to a conversion helper
' inherited from `DataRowBase`: `GetFieldString`, `GetFieldDec` or `GetFieldShort`. Each setter
' passes the current cell, the new value and the column name to `SetField` instead of assigning
' the cell itself. Every decimal column has two members: a read-write property and a read-only
' overload taking `bolNegative`, where the parameterless getter always passes `False`. The class
' declares no fields, so the row's own cells are the only state these members touch.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' String accessor whose result comes entirely from `GetFieldString`, so that helper alone
        ''' decides what callers get when the cell holds `DBNull`. The column object is looked up on
        ''' `dtF24_005` twice, once to index the cell and once for its name, and both lookups must
        ''' name the same column.
        ''' </summary>
        Public Property FILLER017() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.FILLER017Column), Me.dtF24_005.FILLER017Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' `SetField` receives the cell's current content as its first argument as well as
                ' the new value. Whatever storing the value involves therefore happens inside that
                ' inherited helper, not in this property.
                Me.SetField(Me(Me.dtF24_005.FILLER017Column), Value, Me.dtF24_005.FILLER017Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same string shape as `FILLER017`. To add a string column, copy this block and change all
        ''' three column references together, because a mismatch would read one column while
        ''' reporting another's name.
        ''' </summary>
        Public Property FILLER018() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.FILLER018Column), Me.dtF24_005.FILLER018Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.FILLER018Column), Value, Me.dtF24_005.FILLER018Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain string pass-through. The type is `String`, so no numeric or boolean conversion
        ''' happens here, whatever the content.
        ''' </summary>
        Public Property DebCompPA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.DebCompPAColumn), Me.dtF24_005.DebCompPAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.DebCompPAColumn), Value, Me.dtF24_005.DebCompPAColumn.ColumnName)
            End Set
        End Property

        Public Property TrasAccontoTASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.TrasAccontoTASIColumn), Me.dtF24_005.TrasAccontoTASIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.TrasAccontoTASIColumn), Value, Me.dtF24_005.TrasAccontoTASIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same two-helper pattern as the other string columns. It reads and writes only
        ''' `TrasIMUTerDecretoColumn` and has no link to the neighbouring string properties.
        ''' </summary>
        Public Property TrasIMUTerDecreto() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.TrasIMUTerDecretoColumn), Me.dtF24_005.TrasIMUTerDecretoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.TrasIMUTerDecretoColumn), Value, Me.dtF24_005.TrasIMUTerDecretoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter calls `GetFieldDec` with `bolNegative` fixed to `False`, so it
        ''' always returns exactly what `IntDiv2015(False)` returns. Callers needing the other
        ''' treatment must use the overload below.
        ''' </summary>
        Public Property [IntDiv2015]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntDiv2015Column), Me.dtF24_005.IntDiv2015Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Only this parameterless form is writable, because the `bolNegative` overload is
                ' read-only. Every assignment goes through this setter, whichever flag readers
                ' later use.
                Me.SetField(Me(Me.dtF24_005.IntDiv2015Column), Value, Me.dtF24_005.IntDiv2015Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of the same property name, told apart by its `Boolean` argument. `IntDiv2015`
        ''' with no argument binds to the read-write form, while `IntDiv2015(True)` binds here, and
        ''' the flag is forwarded unchanged to `GetFieldDec`.
        ''' </summary>
        Public ReadOnly Property [IntDiv2015](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntDiv2015Column), Me.dtF24_005.IntDiv2015Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' `Short`-typed, so a caller can only assign values from -32768 to 32767. The getter
        ''' relies on `GetFieldShort` to turn the stored cell into a `Short`.
        ''' </summary>
        Public Property [GiorniDiv2015]() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.GiorniDiv2015Column), Me.dtF24_005.GiorniDiv2015Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtF24_005.GiorniDiv2015Column), Value, Me.dtF24_005.GiorniDiv2015Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Exposed as `String`, not `Date`. No parsing or format check happens in this accessor,
        ''' and callers supply and receive the text as stored.
        ''' </summary>
        Public Property DatRavv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.DatRavvColumn), Me.dtF24_005.DatRavvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.DatRavvColumn), Value, Me.dtF24_005.DatRavvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column read and written through the shared helpers. It has no defaults or
        ''' validation of its own.
        ''' </summary>
        Public Property RavvPVC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.RavvPVCColumn), Me.dtF24_005.RavvPVCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.RavvPVCColumn), Value, Me.dtF24_005.RavvPVCColumn.ColumnName)
            End Set
        End Property

        Public Property TrasAccoIMIIMIS() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.TrasAccoIMIIMISColumn), Me.dtF24_005.TrasAccoIMIIMISColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.TrasAccoIMIIMISColumn), Value, Me.dtF24_005.TrasAccoIMIIMISColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Repeats the `IntDiv2015` pair for `IntDiv2016Column`. The `GiorniDiv2016` property below
        ''' sits on a separate column, so setting one never changes the other.
        ''' </summary>
        Public Property [IntDiv2016]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntDiv2016Column), Me.dtF24_005.IntDiv2016Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtF24_005.IntDiv2016Column), Value, Me.dtF24_005.IntDiv2016Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion that forwards `bolNegative` to `GetFieldDec`. `IntDiv2016` alone is
        ''' equivalent to calling this with `False`.
        ''' </summary>
        Public ReadOnly Property [IntDiv2016](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntDiv2016Column), Me.dtF24_005.IntDiv2016Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' `Short` accessor for its own column. A value past the `Short` range fails when it is
        ''' converted at the call site, before `SetField` is ever reached.
        ''' </summary>
        Public Property [GiorniDiv2016]() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.GiorniDiv2016Column), Me.dtF24_005.GiorniDiv2016Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtF24_005.GiorniDiv2016Column), Value, Me.dtF24_005.GiorniDiv2016Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' `CodiceZFU`, `NumPerZFU` and `CodFisZFU` are independent string columns. Nothing in
        ''' these accessors keeps them consistent with each other, so callers must set them
        ''' together.
        ''' </summary>
        Public Property CodiceZFU() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.CodiceZFUColumn), Me.dtF24_005.CodiceZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.CodiceZFUColumn), Value, Me.dtF24_005.CodiceZFUColumn.ColumnName)
            End Set
        End Property

        Public Property NumPerZFU() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.NumPerZFUColumn), Me.dtF24_005.NumPerZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.NumPerZFUColumn), Value, Me.dtF24_005.NumPerZFUColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisZFU() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.CodFisZFUColumn), Me.dtF24_005.CodFisZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.CodFisZFUColumn), Value, Me.dtF24_005.CodFisZFUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Also a `String` rather than a `Date`. Any ordering or comparison of these values is done
        ''' on text by the caller.
        ''' </summary>
        Public Property DataVersamento() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.DataVersamentoColumn), Me.dtF24_005.DataVersamentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.DataVersamentoColumn), Value, Me.dtF24_005.DataVersamentoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' `QuadroZFUIrpef` and `QuadroZFUIrap` below are separate string columns with identical
        ''' handling. Only the column object differs.
        ''' </summary>
        Public Property QuadroZFUIrpef() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.QuadroZFUIrpefColumn), Me.dtF24_005.QuadroZFUIrpefColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.QuadroZFUIrpefColumn), Value, Me.dtF24_005.QuadroZFUIrpefColumn.ColumnName)
            End Set
        End Property

        Public Property QuadroZFUIrap() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.QuadroZFUIrapColumn), Me.dtF24_005.QuadroZFUIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.QuadroZFUIrapColumn), Value, Me.dtF24_005.QuadroZFUIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third repetition of the decimal pair, bound to `IntDiv2017Column`. The getter passes
        ''' `False` exactly as the 2015 and 2016 versions do.
        ''' </summary>
        Public Property [IntDiv2017]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntDiv2017Column), Me.dtF24_005.IntDiv2017Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtF24_005.IntDiv2017Column), Value, Me.dtF24_005.IntDiv2017Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload. Writes to this column must go through the parameterless `IntDiv2017`
        ''' property.
        ''' </summary>
        Public ReadOnly Property [IntDiv2017](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntDiv2017Column), Me.dtF24_005.IntDiv2017Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [GiorniDiv2017]() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.GiorniDiv2017Column), Me.dtF24_005.GiorniDiv2017Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtF24_005.GiorniDiv2017Column), Value, Me.dtF24_005.GiorniDiv2017Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as `String`, while `TrimConsDeb` below is `Short`. The two are read through
        ''' different helpers and reach callers as different types.
        ''' </summary>
        Public Property AnnoConsDeb() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.AnnoConsDebColumn), Me.dtF24_005.AnnoConsDebColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.AnnoConsDebColumn), Value, Me.dtF24_005.AnnoConsDebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses `GetFieldShort`, so callers receive a numeric value, unlike the string year stored
        ''' next to it.
        ''' </summary>
        Public Property TrimConsDeb() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.TrimConsDebColumn), Me.dtF24_005.TrimConsDebColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtF24_005.TrimConsDebColumn), Value, Me.dtF24_005.TrimConsDebColumn.ColumnName)
            End Set
        End Property

        Public Property RataGenerata() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.RataGenerataColumn), Me.dtF24_005.RataGenerataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.RataGenerataColumn), Value, Me.dtF24_005.RataGenerataColumn.ColumnName)
            End Set
        End Property

        Public Property DebitoRavv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.DebitoRavvColumn), Me.dtF24_005.DebitoRavvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.DebitoRavvColumn), Value, Me.dtF24_005.DebitoRavvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' `String`, not `Boolean`. This accessor does no interpretation, so readers compare the
        ''' stored text themselves.
        ''' </summary>
        Public Property Frozen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.FrozenColumn), Me.dtF24_005.FrozenColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.FrozenColumn), Value, Me.dtF24_005.FrozenColumn.ColumnName)
            End Set
        End Property

        Public Property DatPreInt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.DatPreIntColumn), Me.dtF24_005.DatPreIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.DatPreIntColumn), Value, Me.dtF24_005.DatPreIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String pass-through with the same read and write pattern as the other string columns.
        ''' </summary>
        Public Property TrasDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.TrasDicColumn), Me.dtF24_005.TrasDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.TrasDicColumn), Value, Me.dtF24_005.TrasDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Also a `String` despite holding a yes/no style state. The helpers store and return the
        ''' text unchanged by this property.
        ''' </summary>
        Public Property EseguitoRavvZero() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.EseguitoRavvZeroColumn), Me.dtF24_005.EseguitoRavvZeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.EseguitoRavvZeroColumn), Value, Me.dtF24_005.EseguitoRavvZeroColumn.ColumnName)
            End Set
        End Property

        Public Property PerRavvZero() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.PerRavvZeroColumn), Me.dtF24_005.PerRavvZeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_005.PerRavvZeroColumn), Value, Me.dtF24_005.PerRavvZeroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Fourth repetition of the decimal pair, on `IntDiv2018Column`. Each year is a separate
        ''' column, so adding a year means adding both a read-write and a read-only member.
        ''' </summary>
        Public Property [IntDiv2018]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntDiv2018Column), Me.dtF24_005.IntDiv2018Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtF24_005.IntDiv2018Column), Value, Me.dtF24_005.IntDiv2018Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [IntDiv2018](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntDiv2018Column), Me.dtF24_005.IntDiv2018Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' `Short` accessor paired by position with `IntDiv2018`, but stored independently.
        ''' </summary>
        Public Property [GiorniDiv2018]() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.GiorniDiv2018Column), Me.dtF24_005.GiorniDiv2018Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtF24_005.GiorniDiv2018Column), Value, Me.dtF24_005.GiorniDiv2018Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal column not tied to a year that follows the same scheme: the parameterless getter
        ''' passes `False` to `GetFieldDec` and only this form has a setter.
        ''' </summary>
        Public Property E_ImpDovLiqP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.E_ImpDovLiqPColumn), Me.dtF24_005.E_ImpDovLiqPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtF24_005.E_ImpDovLiqPColumn), Value, Me.dtF24_005.E_ImpDovLiqPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload forwarding the caller's `bolNegative` to `GetFieldDec`.
        ''' `E_ImpDovLiqP(False)` returns the same value as the parameterless property.
        ''' </summary>
        Public ReadOnly Property E_ImpDovLiqP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.E_ImpDovLiqPColumn), Me.dtF24_005.E_ImpDovLiqPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' `Short` column read through `GetFieldShort`. Callers receive the stored code as a
        ''' number, and this accessor gives it no meaning.
        ''' </summary>
        Public Property MetodoCalcIva() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.MetodoCalcIvaColumn), Me.dtF24_005.MetodoCalcIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtF24_005.MetodoCalcIvaColumn), Value, Me.dtF24_005.MetodoCalcIvaColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
