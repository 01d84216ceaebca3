' Typed accessors for the _IMP_072Row rows of the dsTraIMP_Dichiarazione dataset, mapping each
' column of the dtIMP_072 table onto a Long or Short property. Every read fetches the raw cell
' through the row's DataColumn indexer and hands it, with the column name, to a base-class
' converter: GetFieldlong for amounts and GetFieldShort for flags. Every write passes the current
' cell value, the new value and the column name to SetField in DataRowBase. Most Long columns come
' in pairs: a read-write property whose reads always pass False as the negative flag, and a
' read-only overload that forwards a caller-chosen bolNegative. The properties share no state
' beyond the row's own cells and need no particular call order.
Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Plain form of the OneriInded pair; VB picks it when no argument is given, so OneriInded
        ''' and OneriInded(False) make the identical GetFieldlong call.
        ''' </summary>
        Public Property OneriInded() As Long
            Get
                ' Me(column) yields the raw stored object, not a Long; converting it, including
                ' any empty cell, is left entirely to GetFieldlong.
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.OneriIndedColumn), Me.dtIMP_072.OneriIndedColumn.ColumnName, False)
            End Get
            Set
                ' SetField receives the current cell value as well as the new Long, plus the
                ' column name; nothing here checks or adjusts the value before it is handed over.
                MyBase.SetField(Me(Me.dtIMP_072.OneriIndedColumn), value, Me.dtIMP_072.OneriIndedColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only because the extra argument only changes how the stored value is read; writes
        ''' always go through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property OneriInded(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged, so how True alters the result is decided
                ' only by GetFieldlong, the same way for every amount column in this row.
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.OneriIndedColumn), Me.dtIMP_072.OneriIndedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as OneriInded but bound to OneriDedReddColumn; copying a pair means
        ''' changing the column reference in all three places.
        ''' </summary>
        Public Property OneriDedRedd() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.OneriDedReddColumn), Me.dtIMP_072.OneriDedReddColumn.ColumnName, False)
            End Get
            Set
                ' The column object and the column name passed here must name the same column, or
                ' the cell read and the name SetField gets would disagree.
                MyBase.SetField(Me(Me.dtIMP_072.OneriDedReddColumn), value, Me.dtIMP_072.OneriDedReddColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' OneriDedRedd(True) reaches this overload; OneriDedRedd with no argument reaches the
        ''' read-write property.
        ''' </summary>
        Public ReadOnly Property OneriDedRedd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.OneriDedReddColumn), Me.dtIMP_072.OneriDedReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' OneriAltro stores its own amount; no property here derives it from the other Oneri
        ''' columns.
        ''' </summary>
        Public Property OneriAltro() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.OneriAltroColumn), Me.dtIMP_072.OneriAltroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.OneriAltroColumn), value, Me.dtIMP_072.OneriAltroColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards bolNegative for the OneriAltro column, like every other amount overload in this
        ''' row.
        ''' </summary>
        Public ReadOnly Property OneriAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.OneriAltroColumn), Me.dtIMP_072.OneriAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Amount column with the _c1 suffix, held and converted exactly like the named Oneri
        ''' columns.
        ''' </summary>
        Public Property Oneri_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.Oneri_c1Column), Me.dtIMP_072.Oneri_c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.Oneri_c1Column), value, Me.dtIMP_072.Oneri_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Oneri_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.Oneri_c1Column), Me.dtIMP_072.Oneri_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' OneriTOT is stored like any other column; no property here computes it from OneriInded,
        ''' OneriDedRedd, OneriAltro or Oneri_c1, so setting those leaves OneriTOT unchanged.
        ''' </summary>
        Public Property OneriTOT() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.OneriTOTColumn), Me.dtIMP_072.OneriTOTColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.OneriTOTColumn), value, Me.dtIMP_072.OneriTOTColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reads OneriTOT through GetFieldlong with the caller's bolNegative, no differently from
        ''' its parts.
        ''' </summary>
        Public ReadOnly Property OneriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.OneriTOTColumn), Me.dtIMP_072.OneriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' DiCuiLeasing is independent of OneriTOT in this code: writing one never touches the
        ''' other.
        ''' </summary>
        Public Property DiCuiLeasing() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.DiCuiLeasingColumn), Me.dtIMP_072.DiCuiLeasingColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.DiCuiLeasingColumn), value, Me.dtIMP_072.DiCuiLeasingColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiCuiLeasing(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.DiCuiLeasingColumn), Me.dtIMP_072.DiCuiLeasingColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long accessor pattern, bound to SpeseArt164Column.
        ''' </summary>
        Public Property SpeseArt164() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.SpeseArt164Column), Me.dtIMP_072.SpeseArt164Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.SpeseArt164Column), value, Me.dtIMP_072.SpeseArt164Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeseArt164(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.SpeseArt164Column), Me.dtIMP_072.SpeseArt164Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AltreMinusv reads and writes its own cell; nothing here links it to MinusvTOT.
        ''' </summary>
        Public Property AltreMinusv() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AltreMinusvColumn), Me.dtIMP_072.AltreMinusvColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AltreMinusvColumn), value, Me.dtIMP_072.AltreMinusvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreMinusv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AltreMinusvColumn), Me.dtIMP_072.AltreMinusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' DiCuiAreaFinanz is checked against no other column by this class; any relation between
        ''' amounts is kept elsewhere.
        ''' </summary>
        Public Property DiCuiAreaFinanz() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.DiCuiAreaFinanzColumn), Me.dtIMP_072.DiCuiAreaFinanzColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.DiCuiAreaFinanzColumn), value, Me.dtIMP_072.DiCuiAreaFinanzColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiCuiAreaFinanz(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.DiCuiAreaFinanzColumn), Me.dtIMP_072.DiCuiAreaFinanzColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' MinusvNeg holds a Long like the others; any sign the name suggests is not enforced by
        ''' the setter, which stores whatever value it is given.
        ''' </summary>
        Public Property MinusvNeg() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.MinusvNegColumn), Me.dtIMP_072.MinusvNegColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.MinusvNegColumn), value, Me.dtIMP_072.MinusvNegColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' With bolNegative the stored MinusvNeg value is still read through GetFieldlong, so its
        ''' effect here matches every other column.
        ''' </summary>
        Public ReadOnly Property MinusvNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.MinusvNegColumn), Me.dtIMP_072.MinusvNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' MinusvTOT is a stored column, not a computed sum: after changing the Minusv amounts it
        ''' keeps whatever value was last written to it.
        ''' </summary>
        Public Property MinusvTOT() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.MinusvTOTColumn), Me.dtIMP_072.MinusvTOTColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.MinusvTOTColumn), value, Me.dtIMP_072.MinusvTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MinusvTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.MinusvTOTColumn), Me.dtIMP_072.MinusvTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long accessor pattern, bound to MinusvEsentiColumn.
        ''' </summary>
        Public Property MinusvEsenti() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.MinusvEsentiColumn), Me.dtIMP_072.MinusvEsentiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.MinusvEsentiColumn), value, Me.dtIMP_072.MinusvEsentiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MinusvEsenti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.MinusvEsentiColumn), Me.dtIMP_072.MinusvEsentiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AmmNoDed102bis follows the same read-write plus bolNegative pattern as the Oneri
        ''' columns.
        ''' </summary>
        Public Property AmmNoDed102bis() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AmmNoDed102bisColumn), Me.dtIMP_072.AmmNoDed102bisColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AmmNoDed102bisColumn), value, Me.dtIMP_072.AmmNoDed102bisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AmmNoDed102bis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AmmNoDed102bisColumn), Me.dtIMP_072.AmmNoDed102bisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AmmNoDed_c1 is another stored amount, read and written through its own column only.
        ''' </summary>
        Public Property AmmNoDed_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AmmNoDed_c1Column), Me.dtIMP_072.AmmNoDed_c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AmmNoDed_c1Column), value, Me.dtIMP_072.AmmNoDed_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AmmNoDed_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AmmNoDed_c1Column), Me.dtIMP_072.AmmNoDed_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long accessor pattern, bound to AmmNoDed104Column.
        ''' </summary>
        Public Property AmmNoDed104() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AmmNoDed104Column), Me.dtIMP_072.AmmNoDed104Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AmmNoDed104Column), value, Me.dtIMP_072.AmmNoDed104Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AmmNoDed104(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AmmNoDed104Column), Me.dtIMP_072.AmmNoDed104Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AltriAmmoInded is stored independently of FlagAmmInded; the flag's value does not gate
        ''' reads or writes of this amount.
        ''' </summary>
        Public Property AltriAmmoInded() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AltriAmmoIndedColumn), Me.dtIMP_072.AltriAmmoIndedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AltriAmmoIndedColumn), value, Me.dtIMP_072.AltriAmmoIndedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriAmmoInded(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AltriAmmoIndedColumn), Me.dtIMP_072.AltriAmmoIndedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short flag column: GetFieldShort takes no sign argument, so there is no bolNegative
        ''' overload for it.
        ''' </summary>
        Public Property FlagAmmInded() As Short
            Get
                ' The raw cell and column name are all GetFieldShort receives; converting an empty
                ' cell is left to that method.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_072.FlagAmmIndedColumn), Me.dtIMP_072.FlagAmmIndedColumn.ColumnName)
            End Get
            Set
                ' The Short is stored through the same SetField used for the Long amounts, with
                ' the current cell value passed alongside.
                MyBase.SetField(Me(Me.dtIMP_072.FlagAmmIndedColumn), value, Me.dtIMP_072.FlagAmmIndedColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' AmmNoDedTOT is stored, not summed: no property here derives it from AmmNoDed102bis,
        ''' AmmNoDed_c1, AmmNoDed104 or AltriAmmoInded.
        ''' </summary>
        Public Property AmmNoDedTOT() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AmmNoDedTOTColumn), Me.dtIMP_072.AmmNoDedTOTColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AmmNoDedTOTColumn), value, Me.dtIMP_072.AmmNoDedTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AmmNoDedTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AmmNoDedTOTColumn), Me.dtIMP_072.AmmNoDedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' First of three VariazExArt amount columns, each with its own cell and the usual
        ''' bolNegative overload.
        ''' </summary>
        Public Property VariazExArt_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.VariazExArt_c1Column), Me.dtIMP_072.VariazExArt_c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.VariazExArt_c1Column), value, Me.dtIMP_072.VariazExArt_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VariazExArt_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.VariazExArt_c1Column), Me.dtIMP_072.VariazExArt_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long accessor pattern, bound to VariazExArt_c2Column.
        ''' </summary>
        Public Property VariazExArt_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.VariazExArt_c2Column), Me.dtIMP_072.VariazExArt_c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.VariazExArt_c2Column), value, Me.dtIMP_072.VariazExArt_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VariazExArt_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.VariazExArt_c2Column), Me.dtIMP_072.VariazExArt_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long accessor pattern, bound to VariazExArt_c3Column.
        ''' </summary>
        Public Property VariazExArt_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.VariazExArt_c3Column), Me.dtIMP_072.VariazExArt_c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.VariazExArt_c3Column), value, Me.dtIMP_072.VariazExArt_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VariazExArt_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.VariazExArt_c3Column), Me.dtIMP_072.VariazExArt_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short flag read with GetFieldShort, so it has no bolNegative overload, like
        ''' FlagAmmInded.
        ''' </summary>
        Public Property FlagExArt118e123() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIMP_072.FlagExArt118e123Column), Me.dtIMP_072.FlagExArt118e123Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.FlagExArt118e123Column), value, Me.dtIMP_072.FlagExArt118e123Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Only a parameterless form of VariazExArt_TOT is defined in this class, so its reads
        ''' always pass False to GetFieldlong; like the other totals it is stored rather than summed
        ''' from the _c1 to _c3 columns.
        ''' </summary>
        Public Overloads Property VariazExArt_TOT() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.VariazExArt_TOTColumn), Me.dtIMP_072.VariazExArt_TOTColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.VariazExArt_TOTColumn), value, Me.dtIMP_072.VariazExArt_TOTColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
