Imports System.ComponentModel
Imports System.Data.Common
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_072
    Inherits DataSetBase
    Partial Public Class _740_072Row
        Inherits DataRowBase
        ''' <summary>
        ''' Each amount comes as a pair: this read-write property and a read-only overload that
        ''' takes bolNegative. The plain getter is the overload called with False, so any change to
        ''' how a column is read has to be made in both.
        ''' </summary>
        Public Property Rim92_92b_93_94 As Long
            Get
                ' Me(column) reads the current version of the cell. An unset field arrives as
                ' DBNull.Value rather than Nothing. On a row already deleted, this throws
                ' DeletedRowInaccessibleException before GetFieldlong is reached.
                Return GetFieldlong(Me(dt740_072.Rim92_92b_93_94Column), dt740_072.Rim92_92b_93_94Column.ColumnName, False)
            End Get
            Set
                ' The current cell value is read first and handed to SetField together with the
                ' new value, so writing to a deleted row fails the same way a read does. The
                ' setter takes no flag, so Value is passed on as given, whatever its sign.
                SetField(Me(dt740_072.Rim92_92b_93_94Column), Value, dt740_072.Rim92_92b_93_94Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the flag overloads carry this attribute. With Just My Code on, the debugger steps
        ''' over them, while the plain getters and setters can still be stepped into.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property Rim92_92b_93_94(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload is ReadOnly, so an assignment always resolves to the parameterless
                ' property. VB accepts both under one name because their parameter lists differ.
                Return GetFieldlong(Me(dt740_072.Rim92_92b_93_94Column), dt740_072.Rim92_92b_93_94Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every Long amount from here on repeats the same pair. When adding or renaming one, the
        ''' overload must name the same column as the plain property, because nothing checks that
        ''' the two match.
        ''' </summary>
        Public Property AltriInt As Long
            Get
                ' GetFieldlong is spelled with a lower-case l, but VB names are case-insensitive,
                ' so it binds to the same base method that the other partial file calls
                ' GetFieldLong. Me(...) is shorthand for the default Me.Item(...) used there.
                ' Passing False makes AltriInt return the same as AltriInt(False).
                Return GetFieldlong(Me(dt740_072.AltriIntColumn), dt740_072.AltriIntColumn.ColumnName, False)
            End Get
            Set
                ' Set has no parameter list, so VB supplies an implicit Value of the property's
                ' type, here Long. An Integer or Short that a caller assigns is widened to Long
                ' before it reaches SetField.
                SetField(Me(dt740_072.AltriIntColumn), Value, dt740_072.AltriIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The attribute is placed on each overload one by one. A new flag overload added without
        ''' it will be stepped into by the debugger, while its neighbours are not.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property AltriInt(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded untouched. This getter applies no sign logic of its
                ' own, so whatever the flag changes is decided inside GetFieldlong.
                Return GetFieldlong(Me(dt740_072.AltriIntColumn), dt740_072.AltriIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BarArt is the only text field. It has no bolNegative overload, and GetFieldString takes
        ''' no flag.
        ''' </summary>
        Public Property BarArt As String
            Get
                ' The column name comes from the same BarArtColumn object as the cell, so the two
                ' arguments stay in step as long as both use one column reference.
                Return GetFieldString(Me(dt740_072.BarArtColumn), dt740_072.BarArtColumn.ColumnName)
            End Get
            Set
                ' Value is a String here. A caller assigning Nothing passes Nothing straight to
                ' SetField, which decides what the cell then holds.
                SetField(Me(dt740_072.BarArtColumn), Value, dt740_072.BarArtColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TotOnPas is a stored column like the others. For example, setting TotOnPasDed to 300 and
        ''' TotOnPasInd to 200 does not make this getter return 500. It returns whatever was last
        ''' written to its own column.
        ''' </summary>
        Public Property TotOnPas As Long
            Get
                ' dt740_072 is dereferenced twice per call, once for the cell and once for the
                ' name. If it were Nothing, the first access would throw NullReferenceException
                ' before any base method runs.
                Return GetFieldlong(Me(dt740_072.TotOnPasColumn), dt740_072.TotOnPasColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.TotOnPasColumn), Value, dt740_072.TotOnPasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A call written as TotOnPas() with empty parentheses still resolves to the parameterless
        ''' property, not to this one, because bolNegative is required here and not Optional.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property TotOnPas(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.TotOnPasColumn), dt740_072.TotOnPasColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotRicComp and TotRicNoTas each use their own column, and reading one never touches the
        ''' other's cell.
        ''' </summary>
        Public Property TotRicComp As Long
            Get
                Return GetFieldlong(Me(dt740_072.TotRicCompColumn), dt740_072.TotRicCompColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.TotRicCompColumn), Value, dt740_072.TotRicCompColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property TotRicComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.TotRicCompColumn), dt740_072.TotRicCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRicNoTas As Long
            Get
                Return GetFieldlong(Me(dt740_072.TotRicNoTasColumn), dt740_072.TotRicNoTasColumn.ColumnName, False)
            End Get
            Set
                ' The current cell is passed first, the value second and the column name third.
                ' The setters in the other partial file use the same order, so a change to
                ' SetField's parameter order must be carried through all of them.
                SetField(Me(dt740_072.TotRicNoTasColumn), Value, dt740_072.TotRicNoTasColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property TotRicNoTas(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.TotRicNoTasColumn), dt740_072.TotRicNoTasColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RappDed is Decimal rather than Long so the ratio can keep a fractional part. It is read
        ''' through GetFieldDec, with the same bolNegative pairing as the Long amounts.
        ''' </summary>
        Public Property RappDed As Decimal
            Get
                ' False here makes RappDed and RappDed(False) return the same Decimal, which
                ' matches the default of the Long amounts.
                Return GetFieldDec(Me(dt740_072.RappDedColumn), dt740_072.RappDedColumn.ColumnName, False)
            End Get
            Set
                ' Value is Decimal. A Long such as 1 widens to 1D with no loss, while a Double
                ' needs an explicit CDec when Option Strict is On, because Double to Decimal is a
                ' narrowing conversion.
                SetField(Me(dt740_072.RappDedColumn), Value, dt740_072.RappDedColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property RappDed(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Both forms return Decimal, so code can switch between RappDed and RappDed(True)
                ' without any conversion.
                Return GetFieldDec(Me(dt740_072.RappDedColumn), dt740_072.RappDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotOnPasDed As Long
            Get
                Return GetFieldlong(Me(dt740_072.TotOnPasDedColumn), dt740_072.TotOnPasDedColumn.ColumnName, False)
            End Get
            Set
                ' Writing TotOnPasDed does not touch TotOnPas or TotOnPasInd. Each setter changes
                ' only the cell named by its own column.
                SetField(Me(dt740_072.TotOnPasDedColumn), Value, dt740_072.TotOnPasDedColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property TotOnPasDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.TotOnPasDedColumn), dt740_072.TotOnPasDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotOnPasInd As Long
            Get
                Return GetFieldlong(Me(dt740_072.TotOnPasIndColumn), dt740_072.TotOnPasIndColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.TotOnPasIndColumn), Value, dt740_072.TotOnPasIndColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property TotOnPasInd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.TotOnPasIndColumn), dt740_072.TotOnPasIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing in this class links IntArt_96_61 to another column. Setting it to 60 leaves
        ''' IntTOT and AltriInt exactly as they were.
        ''' </summary>
        Public Property IntArt_96_61 As Long
            Get
                Return GetFieldlong(Me(dt740_072.IntArt_96_61Column), dt740_072.IntArt_96_61Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.IntArt_96_61Column), Value, dt740_072.IntArt_96_61Column.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property IntArt_96_61(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.IntArt_96_61Column), dt740_072.IntArt_96_61Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IntTOT, OneriTOT and MinusvTOT are stored in their own columns, and nothing here
        ''' recomputes them from their components. Setting a component leaves the matching total
        ''' unchanged until the total is set as well.
        ''' </summary>
        Public Property IntTOT As Long
            Get
                ' The stored total is read like any single amount, with False by default. Reading
                ' it does not look at any other cell of the row.
                Return GetFieldlong(Me(dt740_072.IntTOTColumn), dt740_072.IntTOTColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.IntTOTColumn), Value, dt740_072.IntTOTColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property IntTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.IntTOTColumn), dt740_072.IntTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpIndedTOT is a stored total that the summary above does not name, but it behaves the
        ''' same way: nothing here fills it from OneriInded or from any other column.
        ''' </summary>
        Public Property ImpIndedTOT As Long
            Get
                Return GetFieldlong(Me(dt740_072.ImpIndedTOTColumn), dt740_072.ImpIndedTOTColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.ImpIndedTOTColumn), Value, dt740_072.ImpIndedTOTColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ImpIndedTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.ImpIndedTOTColumn), dt740_072.ImpIndedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Because _740_072Row is partial, these properties share one class with those of the other
        ''' file. A second OneriInded with the same parameter list in either file would fail to
        ''' compile as a duplicate definition.
        ''' </summary>
        Public Property OneriInded As Long
            Get
                Return GetFieldlong(Me(dt740_072.OneriIndedColumn), dt740_072.OneriIndedColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.OneriIndedColumn), Value, dt740_072.OneriIndedColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property OneriInded(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.OneriIndedColumn), dt740_072.OneriIndedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OneriDedRedd As Long
            Get
                Return GetFieldlong(Me(dt740_072.OneriDedReddColumn), dt740_072.OneriDedReddColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.OneriDedReddColumn), Value, dt740_072.OneriDedReddColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property OneriDedRedd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.OneriDedReddColumn), dt740_072.OneriDedReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OneriAltro As Long
            Get
                Return GetFieldlong(Me(dt740_072.OneriAltroColumn), dt740_072.OneriAltroColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.OneriAltroColumn), Value, dt740_072.OneriAltroColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property OneriAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.OneriAltroColumn), dt740_072.OneriAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Oneri_c1 As Long
            Get
                Return GetFieldlong(Me(dt740_072.Oneri_c1Column), dt740_072.Oneri_c1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.Oneri_c1Column), Value, dt740_072.Oneri_c1Column.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property Oneri_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.Oneri_c1Column), dt740_072.Oneri_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OneriTOT As Long
            Get
                Return GetFieldlong(Me(dt740_072.OneriTOTColumn), dt740_072.OneriTOTColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.OneriTOTColumn), Value, dt740_072.OneriTOTColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property OneriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.OneriTOTColumn), dt740_072.OneriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeseArt164 As Long
            Get
                Return GetFieldlong(Me(dt740_072.SpeseArt164Column), dt740_072.SpeseArt164Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.SpeseArt164Column), Value, dt740_072.SpeseArt164Column.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property SpeseArt164(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.SpeseArt164Column), dt740_072.SpeseArt164Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreMinusv As Long
            Get
                Return GetFieldlong(Me(dt740_072.AltreMinusvColumn), dt740_072.AltreMinusvColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.AltreMinusvColumn), Value, dt740_072.AltreMinusvColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property AltreMinusv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.AltreMinusvColumn), dt740_072.AltreMinusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Despite its name, MinusvNeg is read with False like every other plain amount. The name
        ''' does not change how the column is read. Only an explicit MinusvNeg(True) passes the
        ''' flag.
        ''' </summary>
        Public Property MinusvNeg As Long
            Get
                Return GetFieldlong(Me(dt740_072.MinusvNegColumn), dt740_072.MinusvNegColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.MinusvNegColumn), Value, dt740_072.MinusvNegColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MinusvNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.MinusvNegColumn), dt740_072.MinusvNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' MinusvTOT accepts any Long it is given. The setter does not compare it with AltreMinusv,
        ''' MinusvNeg or MinusvEsenti, so a total that disagrees with them is stored as given.
        ''' </summary>
        Public Property MinusvTOT As Long
            Get
                Return GetFieldlong(Me(dt740_072.MinusvTOTColumn), dt740_072.MinusvTOTColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.MinusvTOTColumn), Value, dt740_072.MinusvTOTColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MinusvTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.MinusvTOTColumn), dt740_072.MinusvTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' MinusvEsenti is declared after MinusvTOT, and declaration order has no effect. Each
        ''' property touches only its own cell, so callers can set these fields in any order.
        ''' </summary>
        Public Property MinusvEsenti As Long
            Get
                Return GetFieldlong(Me(dt740_072.MinusvEsentiColumn), dt740_072.MinusvEsentiColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.MinusvEsentiColumn), Value, dt740_072.MinusvEsentiColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MinusvEsenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_072.MinusvEsentiColumn), dt740_072.MinusvEsentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A new amount added after this one needs both parts: a plain property that passes False,
        ''' and a read-only overload that passes bolNegative and carries the debugger attribute.
        ''' </summary>
        Public Property AmmNoDedBeniMat As Long
            Get
                Return GetFieldlong(Me(dt740_072.AmmNoDedBeniMatColumn), dt740_072.AmmNoDedBeniMatColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_072.AmmNoDedBeniMatColumn), Value, dt740_072.AmmNoDedBeniMatColumn.ColumnName)
            End Set
        End Property

        <DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property AmmNoDedBeniMat(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every overload here, it reads the cell afresh on each call. The row object
                ' caches no value, so a write made through the setter or directly on the cell
                ' shows on the next read.
                Return GetFieldlong(Me(dt740_072.AmmNoDedBeniMatColumn), dt740_072.AmmNoDedBeniMatColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
